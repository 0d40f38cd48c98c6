Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged

    Public ReadOnly Property MASK_VER As UInt16
    Public ReadOnly Property CHIP_ID As UInt16
    Public ReadOnly Property FREQ_BAND As UInt16
    Public ReadOnly Property TX_RX_TRX As UInt16
    Public ReadOnly Property NUM_CHANNELS As UInt16
    Private Property TRIGGER_GPIO_BIT_NUMBER As Byte
    Private Property RESET_GPIO_BIT_NUMBER As Byte
    Public Property IsOpen As Boolean
    Public ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Byte
    Public ReadOnly Property DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Byte
    Private Property RESET_IDLE_STATE As Boolean
    ''' <summary>
    ''' Builds a new array on every read, so callers may change the result without affecting later
    ''' reads.
    ''' </summary>
    Public ReadOnly Property SUPPORTED_DEVICES As String()
        Get
            Dim dev As String() = New String() {}
            ' Starts at -1 so the first ReDim gives an array of length 1. If no name passes the
            ' filter, the empty array from the line above is returned rather than Nothing.
            Dim devIndex As Int32 = -1
            ' Enum.GetNames returns the names sorted by their underlying enum values, so the list
            ' follows that order rather than alphabetical order.
            For Each d As String In System.Enum.GetNames(GetType(F65XX_DEVICE))
                ' Leaves out names ending in R1 and names starting with UNKNOWN. The R1 entries in
                ' DEVICES therefore never appear in this list.
                If Not (d.EndsWith("R1") Or d.StartsWith("UNKNOWN")) Then
                    devIndex += 1
                    ' Grows the array by one slot for each name kept, keeping the earlier entries.
                    ReDim Preserve dev(devIndex)
                    dev(devIndex) = d.ToString()
                End If
            Next
            Return dev
        End Get
    End Property

    Public ReadOnly Property RegPropertyNames As List(Of String)

    Private ReadOnly Property REG_ADC_CTRL_ADDR As Byte
    Private ReadOnly Property REG_ADC_TEST_ADDR As Byte
    Private ReadOnly Property REG_CHIP_ID_VER_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_1_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_2_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_3_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_4_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_5_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_6_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_7_ADDR As Byte
    Private ReadOnly Property REG_CH_BIAS_8_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_1_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_2_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_3_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_4_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_5_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_6_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_7_ADDR As Byte
    Private ReadOnly Property REG_CH_CTRL_8_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_1_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_2_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_3_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_4_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_5_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_6_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_7_ADDR As Byte
    Private ReadOnly Property REG_CH_DATA_8_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_1_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_2_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_3_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_4_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_5_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_6_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_7_ADDR As Byte
    Private ReadOnly Property REG_CH_MISC_CTRL_8_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_1_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_2_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_3_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_4_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_5_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_6_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_7_ADDR As Byte
    Private ReadOnly Property REG_CH_SET_8_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_1_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_2_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_3_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_4_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_5_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_6_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_7_ADDR As Byte
    Private ReadOnly Property REG_CH_SPARE1_8_ADDR As Byte
    Private ReadOnly Property REG_CLK_CTRL_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_1_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_2_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_3_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_4_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_5_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_6_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_7_ADDR As Byte
    Private ReadOnly Property REG_COMM_SPARE_8_ADDR As Byte
    Private ReadOnly Property REG_CRC_RESULT_ADDR As Byte
    Private ReadOnly Property REG_CTRL_CFG_ADDR As Byte
    Private ReadOnly Property REG_MO_MEM_ACT_ADDR As Byte
    Private ReadOnly Property REG_PCM_CTRL_ADDR As Byte
    Private ReadOnly Property REG_PCM_DATA_1_ADDR As Byte
    Private ReadOnly Property REG_PCM_DATA_2_ADDR As Byte
    Private ReadOnly Property REG_PCM_DATA_3_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_1_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_2_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_3_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_4_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_5_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_6_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_7_ADDR As Byte
    Private ReadOnly Property REG_PDET_CTRL_8_ADDR As Byte
    Private ReadOnly Property REG_PTAT_BIAS_CFG_ADDR As Byte
    Private ReadOnly Property REG_SCRATCH_ADDR As Byte
    Private ReadOnly Property REG_TEMP_DATA_ADDR As Byte
    Private ReadOnly Property REG_TEST_CTRL_ADDR As Byte
    Private ReadOnly Property REG_TEST_MUX_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_1_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_10_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_11_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_12_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_13_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_14_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_15_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_16_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_2_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_3_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_4_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_5_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_6_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_7_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_8_ADDR As Byte
    Private ReadOnly Property REG_TMUX_DATA_9_ADDR As Byte
    Public Property READBACK_EVERY_WRITE As Boolean

    Public Property chipAddress As Byte
    Public Property chipSelect As FtdiMpsseSpi.ChipSelect

    ''' <summary>
    ''' Replaces DEVICES with a new six-entry table each time it is called. Any earlier table is
    ''' dropped.
    ''' </summary>
    Private Sub defineDeviceStructures()
        ' In VB, 5 is the upper bound, so the array has six slots, indices 0 to 5.
        DEVICES = New DeviceOptions(5) {}
        ' R1 variants use MASK_VER 4, the later variants MASK_VER 5. Every entry has TX_RX_TRX and
        ' NUM_CHANNELS set to 0.
        DEVICES(0) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 1, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 1, .DEVICE_TYPE = F65XX_DEVICE.F6521R1}
        ' F6521R1 and F6522R1 share MASK_VER 4 and CHIP_ID 1 and differ only in FREQ_BAND. Their
        ' mask version and chip ID alone cannot tell them apart.
        DEVICES(1) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 1, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 2, .DEVICE_TYPE = F65XX_DEVICE.F6522R1}
        DEVICES(2) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 0, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 3, .DEVICE_TYPE = F65XX_DEVICE.F6513R1}
        ' Each band appears once per mask version. For example, FREQ_BAND 1 is F6521R1 at version
        ' 4 and F6521 at version 5.
        DEVICES(3) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 2, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 1, .DEVICE_TYPE = F65XX_DEVICE.F6521}
        DEVICES(4) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 4, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 2, .DEVICE_TYPE = F65XX_DEVICE.F6522}
        DEVICES(5) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 6, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 3, .DEVICE_TYPE = F65XX_DEVICE.F6513}
    End Sub
End Class
