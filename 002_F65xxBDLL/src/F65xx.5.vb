' Builds the host-side model of an F65xx chip for the partial F65xx class. It declares a table of
' one-byte register addresses, one settable Byte or UShort property for each named bit field, a
' few clock and link settings, and a constructor that connects two FtdiMpsseSpi objects. The
' constructor calls defineDeviceStructures first, then stores both interface references, then
' calls SetDefaultValue, so that last call already sees both interfaces. The code here does not
' talk to hardware or pack fields into register words. The auto-properties raise no
' PropertyChanged event on their own, even though the class declares INotifyPropertyChanged. Field
' widths appear only in the trailing comments, and the Byte and UShort types do not enforce them.
Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged


#Region "HELPER CONSTANTS FOR F65XX VARIABLES - Default Values"

    ''' <summary>
    ''' Both idle defaults are &amp;HFF, with every bit of the byte set. They are plain instance
    ''' fields rather than Const or ReadOnly, so each F65xx instance holds its own copy, and code
    ''' inside the class can change that copy.
    ''' </summary>
    Private _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Byte = &HFF
    Private _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Byte = &HFF

#End Region    'HELPER CONSTANTS FOR F65XX VARIABLES - Default Values

#Region "F65xx PUBLIC MEMBERS"

    ''' <summary>
    ''' Guid.NewGuid runs in the field initializer, so each instance gets a fresh identifier before
    ''' the constructor body starts. ReadOnly keeps that identifier fixed for the lifetime of the
    ''' object, so it can tell apart two F65xx objects built on the same pair of interfaces.
    ''' </summary>
    Public ReadOnly idValue As System.Guid = System.Guid.NewGuid

#End Region

#Region "F65xx CONSTRUCTOR"

    ''' <summary>
    ''' ByRef has no visible effect here, because the body only copies the two references into
    ''' IoInterface and IoInterfaceLevShift and never reassigns the parameters. If a caller passes
    ''' Nothing, Nothing is stored as is, because nothing here checks the arguments.
    ''' </summary>
    Public Sub New(ByRef ftdiObject As FtdiMpsseSpi, ByRef ftdiLevShifterObject As FtdiMpsseSpi)
        ' VB runs the field and auto-property initializers, including idValue and every register
        ' default below, before this line. This call runs before the two interface references are
        ' assigned, so it sees IoInterface and IoInterfaceLevShift as they were before this
        ' constructor set them.
        defineDeviceStructures()
        IoInterface = ftdiObject
        IoInterfaceLevShift = ftdiLevShifterObject
        ' This call comes last, after both references are stored, so anything it does through
        ' IoInterface or IoInterfaceLevShift uses the objects passed to this constructor. If it is
        ' moved above the two assignments, it would work with interfaces that are not yet set.
        SetDefaultValue()
    End Sub

#End Region

#Region "F65xx DEVICE SPECIFIC MEMBERS"

    ' This value differs within and between devices, we'll update this globally though and know all into ADC_CTRL
    Public ReadOnly Property REG_ADC_CTRL_ADDR As Byte = &H6
    ''' <summary>
    ''' A ReadOnly auto-property can only be assigned by its initializer or by a constructor of this
    ''' class, so each address is fixed once an instance exists. The single global registers take
    ''' every address from &amp;H0 to &amp;HB, one each, and the per-channel data starts right after
    ''' them at &amp;HC.
    ''' </summary>
    Public ReadOnly Property REG_ADC_TEST_ADDR As Byte = &HA
    Public ReadOnly Property REG_CHIP_ID_VER_ADDR As Byte = &H4

    ''' <summary>
    ''' Each channel n has an eight-address block whose base is &amp;H25 + 8*(n-1). Within the
    ''' block, BIAS is at the base, CTRL at +1, SET at +2, MISC_CTRL at +3, PDET_CTRL at +4, SPARE1
    ''' at +5 and COMM_SPARE at +7. For channel 8 the base is &amp;H25 + 56 = &amp;H5D, which
    ''' matches REG_CH_BIAS_8_ADDR.
    ''' </summary>
    Public ReadOnly Property REG_CH_BIAS_1_ADDR As Byte = &H25
    Public ReadOnly Property REG_CH_BIAS_2_ADDR As Byte = &H2D
    Public ReadOnly Property REG_CH_BIAS_3_ADDR As Byte = &H35
    Public ReadOnly Property REG_CH_BIAS_4_ADDR As Byte = &H3D
    Public ReadOnly Property REG_CH_BIAS_5_ADDR As Byte = &H45
    Public ReadOnly Property REG_CH_BIAS_6_ADDR As Byte = &H4D
    Public ReadOnly Property REG_CH_BIAS_7_ADDR As Byte = &H55
    Public ReadOnly Property REG_CH_BIAS_8_ADDR As Byte = &H5D

    ''' <summary>
    ''' Each CTRL address is one above that channel's BIAS address: channel 1 gives &amp;H25 + 1 =
    ''' &amp;H26, and channel 8 gives &amp;H5D + 1 = &amp;H5E. Any edit to one group must keep the
    ''' +8 step between channels in every group, or the per-channel blocks will overlap.
    ''' </summary>
    Public ReadOnly Property REG_CH_CTRL_1_ADDR As Byte = &H26
    Public ReadOnly Property REG_CH_CTRL_2_ADDR As Byte = &H2E
    Public ReadOnly Property REG_CH_CTRL_3_ADDR As Byte = &H36
    Public ReadOnly Property REG_CH_CTRL_4_ADDR As Byte = &H3E
    Public ReadOnly Property REG_CH_CTRL_5_ADDR As Byte = &H46
    Public ReadOnly Property REG_CH_CTRL_6_ADDR As Byte = &H4E
    Public ReadOnly Property REG_CH_CTRL_7_ADDR As Byte = &H56
    Public ReadOnly Property REG_CH_CTRL_8_ADDR As Byte = &H5E

    ''' <summary>
    ''' The channel data addresses are &amp;HB + n, so they run contiguously from &amp;HC to
    ''' &amp;H13, directly after REG_TEMP_DATA_ADDR at &amp;HB. REG_TMUX_DATA_1_ADDR continues the
    ''' run at &amp;H14.
    ''' </summary>
    Public ReadOnly Property REG_CH_DATA_1_ADDR As Byte = &HC
    Public ReadOnly Property REG_CH_DATA_2_ADDR As Byte = &HD
    Public ReadOnly Property REG_CH_DATA_3_ADDR As Byte = &HE
    Public ReadOnly Property REG_CH_DATA_4_ADDR As Byte = &HF
    Public ReadOnly Property REG_CH_DATA_5_ADDR As Byte = &H10
    Public ReadOnly Property REG_CH_DATA_6_ADDR As Byte = &H11
    Public ReadOnly Property REG_CH_DATA_7_ADDR As Byte = &H12
    Public ReadOnly Property REG_CH_DATA_8_ADDR As Byte = &H13

    ''' <summary>
    ''' MISC_CTRL is at base + 3 of each channel block. For example, channel 3 has base &amp;H35, so
    ''' &amp;H35 + 3 = &amp;H38.
    ''' </summary>
    Public ReadOnly Property REG_CH_MISC_CTRL_1_ADDR As Byte = &H28
    Public ReadOnly Property REG_CH_MISC_CTRL_2_ADDR As Byte = &H30
    Public ReadOnly Property REG_CH_MISC_CTRL_3_ADDR As Byte = &H38
    Public ReadOnly Property REG_CH_MISC_CTRL_4_ADDR As Byte = &H40
    Public ReadOnly Property REG_CH_MISC_CTRL_5_ADDR As Byte = &H48
    Public ReadOnly Property REG_CH_MISC_CTRL_6_ADDR As Byte = &H50
    Public ReadOnly Property REG_CH_MISC_CTRL_7_ADDR As Byte = &H58
    Public ReadOnly Property REG_CH_MISC_CTRL_8_ADDR As Byte = &H60

    ''' <summary>
    ''' SET is at base + 2. For example, channel 2 has base &amp;H2D, so &amp;H2D + 2 = &amp;H2F,
    ''' which lies between its CTRL at &amp;H2E and its MISC_CTRL at &amp;H30.
    ''' </summary>
    Public ReadOnly Property REG_CH_SET_1_ADDR As Byte = &H27
    Public ReadOnly Property REG_CH_SET_2_ADDR As Byte = &H2F
    Public ReadOnly Property REG_CH_SET_3_ADDR As Byte = &H37
    Public ReadOnly Property REG_CH_SET_4_ADDR As Byte = &H3F
    Public ReadOnly Property REG_CH_SET_5_ADDR As Byte = &H47
    Public ReadOnly Property REG_CH_SET_6_ADDR As Byte = &H4F
    Public ReadOnly Property REG_CH_SET_7_ADDR As Byte = &H57
    Public ReadOnly Property REG_CH_SET_8_ADDR As Byte = &H5F

    ''' <summary>
    ''' SPARE1 is at base + 5. Channel 1 gives &amp;H25 + 5 = &amp;H2A, and each later channel adds
    ''' 8, reaching &amp;H62 for channel 8.
    ''' </summary>
    Public ReadOnly Property REG_CH_SPARE1_1_ADDR As Byte = &H2A
    Public ReadOnly Property REG_CH_SPARE1_2_ADDR As Byte = &H32
    Public ReadOnly Property REG_CH_SPARE1_3_ADDR As Byte = &H3A
    Public ReadOnly Property REG_CH_SPARE1_4_ADDR As Byte = &H42
    Public ReadOnly Property REG_CH_SPARE1_5_ADDR As Byte = &H4A
    Public ReadOnly Property REG_CH_SPARE1_6_ADDR As Byte = &H52
    Public ReadOnly Property REG_CH_SPARE1_7_ADDR As Byte = &H5A
    Public ReadOnly Property REG_CH_SPARE1_8_ADDR As Byte = &H62

    Public ReadOnly Property REG_CLK_CTRL_ADDR As Byte = &H5

    ''' <summary>
    ''' COMM_SPARE is at base + 7, the last address of each channel block. For channel 5, &amp;H45 +
    ''' 7 = &amp;H4C, and channel 8 ends the channel area at &amp;H64.
    ''' </summary>
    Public ReadOnly Property REG_COMM_SPARE_1_ADDR As Byte = &H2C
    Public ReadOnly Property REG_COMM_SPARE_2_ADDR As Byte = &H34
    Public ReadOnly Property REG_COMM_SPARE_3_ADDR As Byte = &H3C
    Public ReadOnly Property REG_COMM_SPARE_4_ADDR As Byte = &H44
    Public ReadOnly Property REG_COMM_SPARE_5_ADDR As Byte = &H4C
    Public ReadOnly Property REG_COMM_SPARE_6_ADDR As Byte = &H54
    Public ReadOnly Property REG_COMM_SPARE_7_ADDR As Byte = &H5C
    Public ReadOnly Property REG_COMM_SPARE_8_ADDR As Byte = &H64

    ''' <summary>
    ''' These three global addresses fill &amp;H8, &amp;H0 and &amp;H3 within the &amp;H0 to &amp;HB
    ''' global range. They are listed by name, not by address order.
    ''' </summary>
    Public ReadOnly Property REG_CRC_RESULT_ADDR As Byte = &H8
    Public ReadOnly Property REG_CTRL_CFG_ADDR As Byte = &H0
    Public ReadOnly Property REG_MO_MEM_ACT_ADDR As Byte = &H3

    ''' <summary>
    ''' The PCM registers start at &amp;H65, directly after channel 8's COMM_SPARE at &amp;H64. They
    ''' take four consecutive addresses: one control register and three data registers, ending at
    ''' &amp;H68.
    ''' </summary>
    Public ReadOnly Property REG_PCM_CTRL_ADDR As Byte = &H65
    Public ReadOnly Property REG_PCM_DATA_1_ADDR As Byte = &H66
    Public ReadOnly Property REG_PCM_DATA_2_ADDR As Byte = &H67
    Public ReadOnly Property REG_PCM_DATA_3_ADDR As Byte = &H68

    ''' <summary>
    ''' PDET_CTRL is at base + 4. For channel 7, &amp;H55 + 4 = &amp;H59, and channel 8 gives
    ''' &amp;H61.
    ''' </summary>
    Public ReadOnly Property REG_PDET_CTRL_1_ADDR As Byte = &H29
    Public ReadOnly Property REG_PDET_CTRL_2_ADDR As Byte = &H31
    Public ReadOnly Property REG_PDET_CTRL_3_ADDR As Byte = &H39
    Public ReadOnly Property REG_PDET_CTRL_4_ADDR As Byte = &H41
    Public ReadOnly Property REG_PDET_CTRL_5_ADDR As Byte = &H49
    Public ReadOnly Property REG_PDET_CTRL_6_ADDR As Byte = &H51
    Public ReadOnly Property REG_PDET_CTRL_7_ADDR As Byte = &H59
    Public ReadOnly Property REG_PDET_CTRL_8_ADDR As Byte = &H61

    ''' <summary>
    ''' Together with the other global entries, these fill addresses &amp;H1, &amp;H2, &amp;HB,
    ''' &amp;H7 and &amp;H9. No two properties in the table share an address.
    ''' </summary>
    Public ReadOnly Property REG_PTAT_BIAS_CFG_ADDR As Byte = &H1
    Public ReadOnly Property REG_SCRATCH_ADDR As Byte = &H2
    Public ReadOnly Property REG_TEMP_DATA_ADDR As Byte = &HB
    Public ReadOnly Property REG_TEST_CTRL_ADDR As Byte = &H7
    Public ReadOnly Property REG_TEST_MUX_ADDR As Byte = &H9


    ''' <summary>
    ''' The TMUX data addresses are &amp;H13 + n, running from &amp;H14 to &amp;H23. The
    ''' declarations are sorted as text (1, then 10 to 16, then 2 to 9), but each address still
    ''' follows its index, so n = 10 gives &amp;H1D and n = 9 gives &amp;H1C.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_1_ADDR As Byte = &H14
    Public ReadOnly Property REG_TMUX_DATA_10_ADDR As Byte = &H1D
    Public ReadOnly Property REG_TMUX_DATA_11_ADDR As Byte = &H1E
    Public ReadOnly Property REG_TMUX_DATA_12_ADDR As Byte = &H1F
    Public ReadOnly Property REG_TMUX_DATA_13_ADDR As Byte = &H20
    Public ReadOnly Property REG_TMUX_DATA_14_ADDR As Byte = &H21
    Public ReadOnly Property REG_TMUX_DATA_15_ADDR As Byte = &H22
    Public ReadOnly Property REG_TMUX_DATA_16_ADDR As Byte = &H23
    Public ReadOnly Property REG_TMUX_DATA_2_ADDR As Byte = &H15
    Public ReadOnly Property REG_TMUX_DATA_3_ADDR As Byte = &H16
    Public ReadOnly Property REG_TMUX_DATA_4_ADDR As Byte = &H17
    Public ReadOnly Property REG_TMUX_DATA_5_ADDR As Byte = &H18
    Public ReadOnly Property REG_TMUX_DATA_6_ADDR As Byte = &H19
    Public ReadOnly Property REG_TMUX_DATA_7_ADDR As Byte = &H1A
    Public ReadOnly Property REG_TMUX_DATA_8_ADDR As Byte = &H1B
    Public ReadOnly Property REG_TMUX_DATA_9_ADDR As Byte = &H1C

#End Region

#Region "F65xx DEVICE PROPERTIES - User Configurable Values"

    ' Start with basic settings
    Public Property pvt_device As F65XX_DEVICE = F65XX_DEVICE.F6522  ' F6522 is the member of the F6521 layout so use it to build the structures.

    ' Note when we read 1 byte into a word we shift to not clobber other values - not used in the fancy structures readback here
    Public Property pvt_clockFrequencyMHz As Double = 1
    ''' <summary>
    ''' The read and write clocks start at the same 1 MHz as pvt_clockFrequencyMHz. Each is a
    ''' separate Double, so assigning one leaves the other two unchanged.
    ''' </summary>
    Public Property pvt_readClockFrequencyMHz As Double = 1
    Public Property pvt_writeClockFrequencyMHz As Double = 1

    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or change this value, while callers
    ''' outside the assembly cannot see it. It starts at 3.
    ''' </summary>
    Friend rxQueueLength As UInt32 = 3

#End Region

#Region "F65xx REGISTER AVAILABLE VALUES - Construct each from 1 byte - either fully or by Masking and Shifting"

    'Properties of each standard register:


#Region "REG_CTRL_CFG"

    ''' <summary>
    ''' According to the width comments, these four fields total 3+1+1+3 = 8 bits. The Byte type
    ''' does not limit a value to its width: pvt_SA_INDEX accepts 200 even though 3 bits only hold 0
    ''' to 7, so callers must stay within range.
    ''' </summary>
    Public Property pvt_RSV_GLOBAL As Byte = 0 '3 bit
    Public Property pvt_GLOBAL_PWD As Byte = 0 '1 bit
    Public Property pvt_SCAN_MODE As Byte = 0 '1 bit
    Public Property pvt_SA_INDEX As Byte = 0 '3 bit

#End Region    'REG_CTRL_CFG

#Region "REG_PTAT_BIAS_CFG"

    ''' <summary>
    ''' These fields follow the same pattern: one Byte per field, with the width given only in the
    ''' trailing comment. A 4-bit field such as pvt_MB_PT_ADJ holds 0 to 15, and a 1-bit enable
    ''' holds 0 or 1.
    ''' </summary>
    Public Property pvt_RSV_PTAT_15_12 As Byte = 0 '3 bit
    Public Property pvt_MB_PT2_SLOPE As Byte = 0 '3 bit
    Public Property pvt_MB_PT2_EN As Byte = 0 '1 bit
    Public Property pvt_MB_PT_ADJ As Byte = 0 '4 bit
    Public Property pvt_RSV_PTAT_4 As Byte = 0 '1 bit
    Public Property pvt_MB_EN As Byte = 0 '1 bit
    Public Property pvt_RSV_PTAT_2 As Byte = 0 '2 bit
    ''' <summary>
    ''' This default of 1 is the only nonzero initial value among the register-field properties
    ''' declared here. Every other field starts at 0.
    ''' </summary>
    Public Property pvt_MB_BG_SEL As Byte = 1 '1 bit
    Public Property pvt_MB_R_SEL As Byte = 0 '1 bit

#End Region    'REG_PTAT_BIAS_CFG


#Region "REG_SCRATCH"
    ''' <summary>
    ''' The scratch value takes the whole byte, so any Byte value from 0 to 255 fits without
    ''' masking.
    ''' </summary>
    Public Property pvt_SCRATCH As Byte = 0
#End Region

#Region "REG_MO_MEM_ACT"
    ''' <summary>
    ''' These three fields total 1+2+5 = 8 bits, one byte. pvt_ACTIVE_LUT_STATE, at 2 bits, covers 0
    ''' to 3.
    ''' </summary>
    Public Property pvt_ACTIVE_MODE As Byte = 0 '1 bit
    Public Property pvt_ACTIVE_LUT_STATE As Byte = 0 '2 bit
    Public Property pvt_RSV_ACTIVE As Byte = 0 '5 bit
#End Region

#Region "REG_CHIP_ID_VER"
    'Chip ID/Version
    Public Property pvt_MASK_VER As Byte = 0 '2 bit
    ''' <summary>
    ''' At 3 bits, pvt_CHIP_ID covers 0 to 7. pvt_FREQ_BAND and pvt_NUM_CHANNELS, at 2 bits each,
    ''' cover 0 to 3. All of them start at 0 from their initializers.
    ''' </summary>
    Public Property pvt_CHIP_ID As Byte = 0 '3 bit
    Public Property pvt_FREQ_BAND As Byte = 0 '2 bit
    Public Property pvt_TX_RX_TRX As Byte = 0 '1 bit
    Public Property pvt_NUM_CHANNELS As Byte = 0 '2 bit
    Public Property pvt_RSV_CHIP_ID_VER As Byte = 0 '4 bit
#End Region

#Region "REG_CLK_CTRL"
    'Clock Control
    Public Property pvt_RSV_CLK_CTRL As Byte = 0 '7 bit
    ''' <summary>
    ''' pvt_BASE_CLK_CTRL is a single bit (0 or 1). The two ADC clock fields below are each a full 8
    ''' bits, so any Byte value is in range for them.
    ''' </summary>
    Public Property pvt_BASE_CLK_CTRL As Byte = 0 '1 bit
    Public Property pvt_ADC_CLK_HIGH As Byte = 0 '8 bits
    Public Property pvt_ADC_CLK_LOW As Byte = 0 '8 bits
#End Region

#Region "REG_ADC_CTRL"
    'ADC CTRL
    Public Property pvt_RSV_ADC_CTRL2 As Byte = 0 ' 15 bit
    ''' <summary>
    ''' Both oscillator fields are single bits, so 0 and 1 are their only in-range values.
    ''' </summary>
    Public Property pvt_OSC_FREQ As Byte = 0 '1 bit
    Public Property pvt_OSC_EN As Byte = 0 '1 bit
#End Region

#Region "REG_TEST_CTRL"
    'test_mux
    Public Property pvt_TEST_MUX As Byte = 0 '5 bit
    ''' <summary>
    ''' The temperature flag and the eight PDET flags are each stored as their own 1-bit Byte
    ''' property, not as one mask. Enabling channel 3, for example, means setting pvt_PDET_3 to 1,
    ''' not setting bit 2 of a shared value.
    ''' </summary>
    Public Property pvt_TEMP As Byte = 0 '1 bit
    Public Property pvt_PDET_8 As Byte = 0 '1 bit
    Public Property pvt_PDET_7 As Byte = 0 '1 bit
    Public Property pvt_PDET_6 As Byte = 0 '1 bit
    Public Property pvt_PDET_5 As Byte = 0 '1 bit
    Public Property pvt_PDET_4 As Byte = 0 '1 bit
    Public Property pvt_PDET_3 As Byte = 0 '1 bit
    Public Property pvt_PDET_2 As Byte = 0 '1 bit
    Public Property pvt_PDET_1 As Byte = 0 '1 bit
    Public Property pvt_RSV_TEST_CTRL As Byte = 0 '1 bit

#End Region

#Region "REG_TEST_MUX"

    'latched parameters
    Public Property pvt_SRAM_DONE As Byte = 0 '1 bit
    ''' <summary>
    ''' Apart from pvt_IO_TEST, which is 2 bits wide (0 to 3), each of these status fields is one
    ''' bit.
    ''' </summary>
    Public Property pvt_SRAM_ERR As Byte = 0 '1 bit
    Public Property pvt_IO_TEST As Byte = 0 '2 bit
    Public Property pvt_SRAM_CRC As Byte = 0 '1 bit
    Public Property pvt_SRAM_BIST As Byte = 0 '1 bit
    Public Property pvt_SRAM_INIT As Byte = 0 '1 bit

#End Region


#Region "REG_CRC_RESULT"
    'result of CRC checksum of entire local memory
    Public Property pvt_CRC_RESULT As Byte = 0 '8 bit
#End Region

#Region "REG_TMUX_DATA_1"

    ''' <summary>
    ''' The sixteen selector properties are declared from 16 down to 1 and have no width comment.
    ''' Each is a separate Byte that starts at 0.
    ''' </summary>
    Public Property pvt_TEST_MUX16 As Byte = 0
    Public Property pvt_TEST_MUX15 As Byte = 0
    Public Property pvt_TEST_MUX14 As Byte = 0
    Public Property pvt_TEST_MUX13 As Byte = 0
    Public Property pvt_TEST_MUX12 As Byte = 0
    Public Property pvt_TEST_MUX11 As Byte = 0
    Public Property pvt_TEST_MUX10 As Byte = 0
    Public Property pvt_TEST_MUX9 As Byte = 0
    Public Property pvt_TEST_MUX8 As Byte = 0
    Public Property pvt_TEST_MUX7 As Byte = 0
    Public Property pvt_TEST_MUX6 As Byte = 0
    Public Property pvt_TEST_MUX5 As Byte = 0
    Public Property pvt_TEST_MUX4 As Byte = 0
    Public Property pvt_TEST_MUX3 As Byte = 0
    Public Property pvt_TEST_MUX2 As Byte = 0
    Public Property pvt_TEST_MUX1 As Byte = 0

#End Region


#Region "REG_ADC_TEST"

    ''' <summary>
    ''' pvt_AOUT_SEL is 2 bits (0 to 3). The four flags after it are single bits.
    ''' </summary>
    Public Property pvt_RSV_ADC_TEST As Byte = 0 '10 bit
    Public Property pvt_AOUT_SEL As Byte = 0 '2 bit
    Public Property pvt_AOUT_EN As Byte = 0 '1 bit
    Public Property pvt_TD_LSB As Byte = 0 '1 bit
    Public Property pvt_CHOPPER_EN As Byte = 0 '1 bit
    Public Property pvt_ADC_I_X2 As Byte = 0 '1 bit

#End Region

#Region "REG_TEMP_DATA"
    'Temperature Data
    Public Property pvt_RSV_TEMP As Byte = 0 '4 bit
    ''' <summary>
    ''' The data registers share a 4+1+11 = 16-bit layout: a reserved nibble, a done flag and an
    ''' 11-bit reading.
    ''' </summary>
    Public Property pvt_ADC_DONE_TEMP As Byte = 0 '1 bit
    ''' <summary>
    ''' An 11-bit reading can reach 2^11 - 1 = 2047, which exceeds the Byte maximum of 255, so the
    ''' data part is a UShort. UShort goes up to 65535, so nothing here stops a value above 2047.
    ''' </summary>
    Public Property pvt_DATA_TEMP As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_1"
    'PDET1 Data
    Public Property pvt_RSV_PDET_1 As Byte = 0 '4 bit
    ''' <summary>
    ''' Each PDET and TMUX data group repeats the temperature layout exactly: reserved, done flag,
    ''' 11-bit UShort data. Only the index suffix changes.
    ''' </summary>
    Public Property pvt_ADC_DONE_PDET_1 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_1 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_1"
    'TMUX1 Data
    Public Property pvt_RSV_TMUX_1 As Byte = 0 '4 bit
    ''' <summary>
    ''' PDET and TMUX groups alternate by index up to 8. After that, only TMUX groups continue, up
    ''' to 16.
    ''' </summary>
    Public Property pvt_ADC_DONE_TMUX_1 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_1 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_2"
    'PDET2 Data
    Public Property pvt_RSV_PDET_2 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_2 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_2 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_2"
    'TMUX2 Data
    Public Property pvt_RSV_TMUX_2 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_2 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_2 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_3"
    'PDET3 Data
    Public Property pvt_RSV_PDET_3 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_3 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_3 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_3"
    'TMUX3 Data
    Public Property pvt_RSV_TMUX_3 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_3 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_3 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_4"
    'PDET4 Data
    Public Property pvt_RSV_PDET_4 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_4 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_4 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_4"
    'TMUX4 Data
    Public Property pvt_RSV_TMUX_4 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_4 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_4 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_5"
    'PDET5 Data
    Public Property pvt_RSV_PDET_5 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_5 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_5 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_5"
    'TMUX5 Data
    Public Property pvt_RSV_TMUX_5 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_5 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_5 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_6"
    'PDET6 Data
    Public Property pvt_RSV_PDET_6 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_6 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_6 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_6"
    'TMUX6 Data
    Public Property pvt_RSV_TMUX_6 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_6 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_6 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_7"
    'PDET7 Data
    Public Property pvt_RSV_PDET_7 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_7 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_7 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_7"
    'TMUX7 Data
    Public Property pvt_RSV_TMUX_7 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_7 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_7 As UShort = 0 '11 bit
#End Region

#Region "REG_PDET_DATA_8"
    'PDET8 Data
    Public Property pvt_RSV_PDET_8 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_PDET_8 As Byte = 0 '1 bit
    Public Property pvt_DATA_PDET_8 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_8"
    'TMUX8 Data
    Public Property pvt_RSV_TMUX_8 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_8 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_8 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_9"
    'TMUX9 Data
    Public Property pvt_RSV_TMUX_9 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_9 As Byte = 0 '1 bit
    ''' <summary>
    ''' TMUX groups 9 to 16 have no PDET partner. Their field names still follow the RSV, ADC_DONE,
    ''' DATA pattern, with the index as the suffix.
    ''' </summary>
    Public Property pvt_DATA_TMUX_9 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_10"
    'TMUX10 Data
    Public Property pvt_RSV_TMUX_10 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_10 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_10 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_11"
    'TMUX11 Data
    Public Property pvt_RSV_TMUX_11 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_11 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_11 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_12"
    'TMUX12 Data
    Public Property pvt_RSV_TMUX_12 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_12 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_12 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_13"
    'TMUX13 Data
    Public Property pvt_RSV_TMUX_13 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_13 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_13 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_14"
    'TMUX14 Data
    Public Property pvt_RSV_TMUX_14 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_14 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_14 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_15"
    'TMUX15 Data
    Public Property pvt_RSV_TMUX_15 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_15 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_15 As UShort = 0 '11 bit
#End Region

#Region "REG_TMUX_DATA_16"
    'TMUX16 Data
    Public Property pvt_RSV_TMUX_16 As Byte = 0 '4 bit
    Public Property pvt_ADC_DONE_TMUX_16 As Byte = 0 '1 bit
    Public Property pvt_DATA_TMUX_16 As UShort = 0 '11 bit
#End Region



#Region "REG_CH - CH_MISC_CTRL"
    'CH1 Control
    Public Property pvt_PA_BIAS_1 As Byte = 0 '1 bit
    ''' <summary>
    ''' The first channel's bias-related fields total 1+1+1+1+4+2+1+1 = 12 bits according to the
    ''' width comments. pvt_CH_BIAS_1, at 4 bits, covers 0 to 15, and pvt_PA_MODE_1, at 2 bits,
    ''' covers 0 to 3.
    ''' </summary>
    Public Property pvt_DR_BIAS_1 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_1 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_1 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_1 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_1 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_1 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_1 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    ''' <summary>
    ''' pvt_DR_SET_LSB_1 here and pvt_DR_SET_MSB_1 in the next group are independent properties.
    ''' Nothing in this code combines or splits them, so a caller that changes one must set the
    ''' other itself.
    ''' </summary>
    Public Property pvt_DR_SET_LSB_1 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_1 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_1 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_1 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_1 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_1 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_1 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_1 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    ''' <summary>
    ''' These fields total 1+1+3+5+1+4+1 = 16 bits. pvt_PS_SET_1 covers 0 to 7, pvt_DR_SET_MSB_1
    ''' covers 0 to 31, and pvt_VGA_SET_1 covers 0 to 15.
    ''' </summary>
    Public Property pvt_PS_EN_1 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_1 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_1 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_1 As Byte = 0 '5 bit
    Public Property pvt_DR_MSB_VGA_SET_1 As Byte = 0 '1 bit
    Public Property pvt_VGA_SET_1 As Byte = 0 '4 bit
    Public Property pvt_CH_PWD_1 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    ''' <summary>
    ''' There is only one reserved 6-bit field in this group, so the group holds values 0 to 63.
    ''' </summary>
    Public Property pvt_RSV_MISC_CTRL_1 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    ''' <summary>
    ''' These PDET control fields total 3+1+1+2+1 = 8 bits. pvt_PDET_IBIAS_1, at 2 bits, covers 0 to
    ''' 3.
    ''' </summary>
    Public Property pvt_RSV_PDET_CTRL_1 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_1 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_1 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_1 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_1 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    ''' <summary>
    ''' The spare value takes a whole byte, so any value from 0 to 255 is in range.
    ''' </summary>
    Public Property pvt_RSV_SPARE_1 As Byte = 0 ' 8 bit
#End Region


#Region "REG_CH - CH_CTRL_2"
    ''' <summary>
    ''' Channel 2 repeats channel 1's field set with suffix _2, and channels 3 to 8 do the same.
    ''' Adding or renaming a channel field therefore means changing all eight copies to keep them in
    ''' step.
    ''' </summary>
    Public Property pvt_PA_BIAS_2 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_2 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_2 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_2 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_2 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_2 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_2 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_2 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_2 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_2 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_2 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_2 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_2 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_2 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_2 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_2 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_2 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_2 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_2 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_2 As Byte = 0 '5 bit
    Public Property pvt_DR_MSB_VGA_SET_2 As Byte = 0 '1 bit
    Public Property pvt_VGA_SET_2 As Byte = 0 '4 bit
    Public Property pvt_CH_PWD_2 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_2 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_2 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_2 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_2 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_2 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_2 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_2 As Byte = 0 ' 8 bit
#End Region


#Region "REG_CH - CH_CTRL_3"
    ''' <summary>
    ''' Channel 3 uses the same six groups (bias, SET, CTRL, MISC_CTRL, PDET_CTRL, SPARE1) with
    ''' suffix _3.
    ''' </summary>
    Public Property pvt_PA_BIAS_3 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_3 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_3 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_3 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_3 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_3 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_3 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_3 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_3 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_3 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_3 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_3 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_3 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_3 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_3 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_3 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_3 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_3 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_3 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_3 As Byte = 0 '5 bit
    Public Property pvt_DR_MSB_VGA_SET_3 As Byte = 0 '1 bit
    Public Property pvt_VGA_SET_3 As Byte = 0 '4 bit
    Public Property pvt_CH_PWD_3 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_3 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_3 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_3 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_3 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_3 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_3 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_3 As Byte = 0 ' 8 bit
#End Region


#Region "REG_CH - CH_CTRL_4"
    ''' <summary>
    ''' Channel 4 follows the same layout with suffix _4. Every value starts at 0.
    ''' </summary>
    Public Property pvt_PA_BIAS_4 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_4 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_4 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_4 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_4 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_4 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_4 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_4 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_4 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_4 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_4 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_4 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_4 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_4 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_4 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_4 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_4 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_4 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_4 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_4 As Byte = 0 '5 bit
    Public Property pvt_DR_MSB_VGA_SET_4 As Byte = 0 '1 bit
    Public Property pvt_VGA_SET_4 As Byte = 0 '4 bit
    Public Property pvt_CH_PWD_4 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_4 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_4 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_4 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_4 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_4 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_4 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_4 As Byte = 0 ' 8 bit
#End Region

#Region "REG_CH - CH_CTRL_5"
    ''' <summary>
    ''' Channels 5 to 8 keep the same fields as channels 1 to 4 with their own suffixes.
    ''' </summary>
    Public Property pvt_PA_BIAS_5 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_5 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_5 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_5 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_5 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_5 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_5 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_5 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_5 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_5 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_5 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_5 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_5 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_5 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_5 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_5 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_5 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_5 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_5 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_5 As Byte = 0 '5 bit
    ''' <summary>
    ''' In channels 5 to 8, pvt_VGA_SET is declared before pvt_DR_MSB_VGA_SET, the reverse of
    ''' channels 1 to 4. Each property stores its own value, so the order does not change what any
    ''' of them holds.
    ''' </summary>
    Public Property pvt_VGA_SET_5 As Byte = 0 '4 bit
    Public Property pvt_DR_MSB_VGA_SET_5 As Byte = 0 '1 bit
    Public Property pvt_CH_PWD_5 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_5 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_5 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_5 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_5 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_5 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_5 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_5 As Byte = 0 ' 8 bit
#End Region

#Region "REG_CH - CH_CTRL_6"
    ''' <summary>
    ''' Channel 6 has the same bias fields. pvt_CH_BIAS_6 covers 0 to 15.
    ''' </summary>
    Public Property pvt_PA_BIAS_6 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_6 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_6 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_6 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_6 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_6 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_6 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_6 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_6 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_6 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_6 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_6 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_6 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_6 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_6 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_6 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_6 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_6 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_6 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_6 As Byte = 0 '5 bit
    Public Property pvt_VGA_SET_6 As Byte = 0 '4 bit
    Public Property pvt_DR_MSB_VGA_SET_6 As Byte = 0 '1 bit
    Public Property pvt_CH_PWD_6 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_6 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_6 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_6 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_6 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_6 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_6 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_6 As Byte = 0 ' 8 bit
#End Region

#Region "REG_CH - CH_CTRL_7"
    ''' <summary>
    ''' Channel 7 follows the identical layout with suffix _7.
    ''' </summary>
    Public Property pvt_PA_BIAS_7 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_7 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_7 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_7 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_7 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_7 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_7 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_7 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_7 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_7 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_7 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_7 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_7 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_7 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_7 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_7 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_7 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_7 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_7 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_7 As Byte = 0 '5 bit
    Public Property pvt_VGA_SET_7 As Byte = 0 '4 bit
    Public Property pvt_DR_MSB_VGA_SET_7 As Byte = 0 '1 bit
    Public Property pvt_CH_PWD_7 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_7 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_7 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_7 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_7 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_7 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_7 As Byte = 0 '1 bit
#End Region


#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_7 As Byte = 0 ' 8 bit
#End Region

#Region "REG_CH - CH_CTRL_8"
    ''' <summary>
    ''' Channel 8 is the last channel block, whose addresses run from &amp;H5D to &amp;H64.
    ''' </summary>
    Public Property pvt_PA_BIAS_8 As Byte = 0 '1 bit
    Public Property pvt_DR_BIAS_8 As Byte = 0 '1 bit
    Public Property pvt_PS_BIAS_8 As Byte = 0 '1 bit
    Public Property pvt_VGA1_BIAS_8 As Byte = 0 '1 bit
    Public Property pvt_CH_BIAS_8 As Byte = 0 '4 bit
    Public Property pvt_PA_MODE_8 As Byte = 0 '2 bit
    Public Property pvt_RSV_CTRL_8 As Byte = 0 '1 bit
    Public Property pvt_PA_PT_BG_8 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_SET_"
    Public Property pvt_DR_SET_LSB_8 As Byte = 0 '2 bit
    Public Property pvt_PS_MODE_8 As Byte = 0 '2 bit
    Public Property pvt_PS_TRIM_8 As Byte = 0 '4 bit
    Public Property pvt_CH_MODE_8 As Byte = 0 '1 bit
    Public Property pvt_DR_MODE_8 As Byte = 0 '1 bit
    Public Property pvt_VGA1_MODE_8 As Byte = 0 '2 bit
    Public Property pvt_PA_EN_8 As Byte = 0 '1 bit
    Public Property pvt_DR_EN_8 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_CTRL_"
    Public Property pvt_PS_EN_8 As Byte = 0 '1 bit
    Public Property pvt_VGA1_EN_8 As Byte = 0 '1 bit
    Public Property pvt_PS_SET_8 As Byte = 0 '3 bit
    Public Property pvt_DR_SET_MSB_8 As Byte = 0 '5 bit
    Public Property pvt_VGA_SET_8 As Byte = 0 '4 bit
    Public Property pvt_DR_MSB_VGA_SET_8 As Byte = 0 '1 bit
    Public Property pvt_CH_PWD_8 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - CH_MISC_CTRL_"
    Public Property pvt_RSV_MISC_CTRL_8 As Byte = 0 '6 bit
#End Region

#Region "REG_CH - PDET_CTRL"
    Public Property pvt_RSV_PDET_CTRL_8 As Byte = 0 ' 3 bit
    Public Property pvt_PDET_ATEST_8 As Byte = 0 '1 bit
    Public Property pvt_PDET_VCM_BIAS_8 As Byte = 0 '1 bit
    Public Property pvt_PDET_IBIAS_8 As Byte = 0 '2 bit
    Public Property pvt_PDET_EN_8 As Byte = 0 '1 bit
#End Region

#Region "REG_CH - SPARE1"
    Public Property pvt_RSV_SPARE_8 As Byte = 0 ' 8 bit
#End Region

#Region "REG_COMM_SPARE_1"
    ''' <summary>
    ''' There is one property per COMM_SPARE address, from &amp;H2C to &amp;H64 in steps of 8. The
    ''' property for channel n pairs with REG_COMM_SPARE_n_ADDR.
    ''' </summary>
    Public Property pvt_RSV_COMM_SPARE_1 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_2"
    Public Property pvt_RSV_COMM_SPARE_2 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_3"
    Public Property pvt_RSV_COMM_SPARE_3 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_4"
    Public Property pvt_RSV_COMM_SPARE_4 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_5"
    Public Property pvt_RSV_COMM_SPARE_5 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_6"
    Public Property pvt_RSV_COMM_SPARE_6 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_7"
    Public Property pvt_RSV_COMM_SPARE_7 As Byte = 0     '16 bit
#End Region

#Region "REG_COMM_SPARE_8"
    Public Property pvt_RSV_COMM_SPARE_8 As Byte = 0    '16 bit
#End Region

#Region "REG_PCM_CTRL"
    ''' <summary>
    ''' The PCM control fields total 7+3+3+1 = 14 bits. pvt_PCM_CLK_DIV and pvt_PCM_CH_SEL, at 3
    ''' bits each, cover 0 to 7, and pvt_PCM_START is a single bit.
    ''' </summary>
    Public Property pvt_RSV_PCM_CTRL As Byte = 0 ' 7 bits
    Public Property pvt_PCM_CLK_DIV As Byte = 0 '3 bit
    Public Property pvt_PCM_CH_SEL As Byte = 0  '3 bit
    Public Property pvt_PCM_START As Byte = 0 ' 1 bit
#End Region

#Region "REG_PCM_DATA_1"
    ''' <summary>
    ''' Each PCM data group pairs a reserved byte with an 8-bit data byte. Both are plain Byte
    ''' properties that start at 0.
    ''' </summary>
    Public Property pvt_RSV_PCM_DATA_1 As Byte = 0 '8 bits
    Public Property pvt_PCM_DATA_1 As Byte = 0      '8 bits

#End Region

#Region "REG_PCM_DATA_2"
    ''' <summary>
    ''' The reserved bytes for PCM data 2 and 3 have no width comment. They follow the same pairing
    ''' as PCM data 1.
    ''' </summary>
    Public Property pvt_RSV_PCM_DATA_2 As Byte = 0
    Public Property pvt_PCM_DATA_2 As Byte = 0 '8 bits
#End Region

#Region "REG_PCM_DATA_3"
    Public Property pvt_RSV_PCM_DATA_3 As Byte = 0
    Public Property pvt_PCM_DATA_3 As Byte = 0      '8 bits

#End Region

#End Region

#Region "F65xx OTHER TOP LEVEL MEMBERS"

    ''' <summary>
    ''' chipAddress and chipSelect are public fields, not properties, so any code holding the
    ''' instance can change them directly, and the change is not announced through
    ''' INotifyPropertyChanged. They start as address 0 and FtdiMpsseSpi.ChipSelect.Cs0.
    ''' </summary>
    Public chipAddress As Byte = 0
    Public chipSelect As FtdiMpsseSpi.ChipSelect = FtdiMpsseSpi.ChipSelect.Cs0

    ' Used to display details about the current class object - only field in file and size.

#End Region

End Class
