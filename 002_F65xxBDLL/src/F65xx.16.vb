' Declares Byte-backed enumerations for SPI access modes, RF load modes and device variants, plus
' two plain structures for a LUT entry and a set of chip-identification values, then opens part of
' the F65xx class. The class part declares four delegate signatures for register read and write
' outcomes, and a protected routine that puts the modelled register fields back to one fixed set
' of defaults. Every assignment in that routine is a constant, repeated identically for each
' numbered channel, power detector or test-mux slot. RESET_IDLE_STATE is set first and through Me,
' while every other value goes to a pvt_-prefixed member.
Imports System.ComponentModel
#Region "Types"
''' <summary>
''' Values run from 0 through 7, so every mode fits in three bits, and the Byte backing lets a mode
''' be used directly as a byte.
''' </summary>
Public Enum F65XX_SPI_MODE As Byte
    LOCAL_REG_READ = &H0
    LOCAL_REG_WRITE = &H1
    GLOBAL_LUT_WRITE = &H2
    GLOBAL_REG_WRITE = &H3
    GLOBAL_FAST_BEAM_WRITE = &H4
    LOCAL_FAST_BEAM_WRITE = &H5
    LOCAL_LUT_WRITE = &H6
    LOCAL_LUT_READ = &H7
End Enum

''' <summary>
''' Bit 0 of each value picks the target (0 for fast beam steering, 1 for the RF channel register)
''' and bit 1 picks the timing (0 for immediate, 1 for delay), so RF_CHAN_REGISTER_DELAY is 3 with
''' both bits set. The members are declared out of numeric order, so code must not rely on
''' declaration order matching value order.
''' </summary>
Public Enum F65XX_RF_LOAD As Byte
    FAST_BEAM_STEERING_IMMEDIATE = &H0
    FAST_BEAM_STEERING_DELAY = &H2
    RF_CHAN_REGISTER_IMMEDIATE = &H1
    RF_CHAN_REGISTER_DELAY = &H3
End Enum

''' <summary>
''' Every nonzero value here is a distinct single bit (1, 2, 4, 8, 16, 32), but F6521R1 is 0, so a
''' bitwise test can never detect it and it must be compared for equality instead.
''' </summary>
Public Enum F65XX_DEVICE As Byte
    F6521R1 = &H0
    F6522R1 = &H1
    F6513R1 = &H2
    F6521 = &H4
    F6522 = &H8
    F6513 = &H10
    UNKNOWN = &H20
End Enum

''' <summary>
''' A set saved in a LUT
''' </summary>
Public Structure LutEntry
    ''' <summary>
    ''' The four values are kept as separate bytes, and the structure limits them only to Byte's
    ''' 0–255 range, not to any narrower register field width.
    ''' </summary>
    Public phaseValue As Byte
    Public driverSetMsb As Byte
    Public gainValue As Byte
    Public chPwd As Byte
End Structure

''' <summary>
''' The chip ID register values that identify one device type
''' </summary>
Public Structure DeviceOptions
    ''' <summary>
    ''' The first five fields share their names with the members zeroed under the CHIP_ID defaults
    ''' below. Because this is a value type and the enum is backed by 0, a new DeviceOptions has
    ''' DEVICE_TYPE equal to F6521R1 rather than UNKNOWN until it is set.
    ''' </summary>
    Public MASK_VER As UShort
    Public CHIP_ID As UShort
    Public TX_RX_TRX As UShort
    Public NUM_CHANNELS As UShort
    Public FREQ_BAND As UShort
    Public DEVICE_TYPE As F65XX_DEVICE
End Structure

#End Region

Partial Public Class F65xx
Implements INotifyPropertyChanged

#Region "Class Properties"
''' <summary>
''' The success delegates carry both the register address and its value, while the error delegates
''' carry only the address. Sender is typed as F65xx rather than Object, so any handler bound to
''' these must take that exact parameter type.
''' </summary>
Public Delegate Sub RegisterWrittenEventHandler(ByVal sender As F65xx, ByVal registerAddress As UInt32, ByVal registerValue As UInt32)
Public Delegate Sub RegisterWriteErrorEventHandler(ByVal sender As F65xx, ByVal registerAddress As UInt32)
Public Delegate Sub RegisterReadEventHandler(ByVal sender As F65xx, ByVal registerAddress As UInt32, ByVal registerValue As UInt32)
Public Delegate Sub RegisterReadErrorEventHandler(ByVal sender As F65xx, ByVal registerAddress As UInt32)

''' <summary>
''' Resets every listed field in place and returns nothing, so calling it discards whatever values
''' the object held before. Each numbered group (channels 1–8, power detectors 1–8, test-mux slots
''' 1–16) receives the same constants for every index, so a change to one channel's default has to
''' be repeated for all of them to keep the channels alike.
''' </summary>
Protected Sub setDeviceDefaultsF6513R2()
    'Set  CONFIG_GLOBAL defaults
    Me.RESET_IDLE_STATE = True


    'Set ADC_DATA defaults
    pvt_OSC_EN = 0
    ' Every ADC_DATA member starts at 0.
    pvt_OSC_FREQ = 0
    pvt_PDET_1 = 0
    pvt_PDET_2 = 0
    pvt_PDET_3 = 0
    pvt_PDET_4 = 0
    pvt_PDET_5 = 0
    pvt_PDET_6 = 0
    pvt_PDET_7 = 0
    pvt_PDET_8 = 0
    pvt_RSV_ADC_CTRL2 = 0
    pvt_TEMP = 0
    pvt_TEST_MUX = 0

    'Set ADC_CTRL1 defaults
    pvt_ADC_I_X2 = 1
    ' In ADC_CTRL1 only ADC_I_X2 and CHOPPER_EN start at 1; the other members of the group start
    ' at 0.
    pvt_AOUT_EN = 0
    pvt_AOUT_SEL = 0
    pvt_CHOPPER_EN = 1
    pvt_RSV_ADC_TEST = 0
    pvt_TD_LSB = 0

    'Set CHIP_ID defaults
    pvt_CHIP_ID = 0
    ' All identification members are zeroed here and none is given a device-specific value, so
    ' they hold 0 until something else assigns them.
    pvt_FREQ_BAND = 0
    pvt_MASK_VER = 0
    pvt_NUM_CHANNELS = 0
    pvt_RSV_CHIP_ID_VER = 0
    pvt_TX_RX_TRX = 0

    'Set CH#_CTRL defaults
    pvt_CH_BIAS_1 = 3
    ' Each channel gets the same bias pattern: CH 3, DR 4, PA 5, PS 4 and VGA1 4.
    pvt_DR_BIAS_1 = 4
    pvt_PA_BIAS_1 = 5
    pvt_PS_BIAS_1 = 4
    pvt_VGA1_BIAS_1 = 4
    pvt_CH_BIAS_2 = 3
    pvt_DR_BIAS_2 = 4
    pvt_PA_BIAS_2 = 5
    pvt_PS_BIAS_2 = 4
    pvt_VGA1_BIAS_2 = 4
    pvt_CH_BIAS_3 = 3
    pvt_DR_BIAS_3 = 4
    pvt_PA_BIAS_3 = 5
    pvt_PS_BIAS_3 = 4
    pvt_VGA1_BIAS_3 = 4
    pvt_CH_BIAS_4 = 3
    pvt_DR_BIAS_4 = 4
    pvt_PA_BIAS_4 = 5
    pvt_PS_BIAS_4 = 4
    pvt_VGA1_BIAS_4 = 4
    pvt_CH_BIAS_5 = 3
    pvt_DR_BIAS_5 = 4
    pvt_PA_BIAS_5 = 5
    pvt_PS_BIAS_5 = 4
    pvt_VGA1_BIAS_5 = 4
    pvt_CH_BIAS_6 = 3
    pvt_DR_BIAS_6 = 4
    pvt_PA_BIAS_6 = 5
    pvt_PS_BIAS_6 = 4
    pvt_VGA1_BIAS_6 = 4
    pvt_CH_BIAS_7 = 3
    pvt_DR_BIAS_7 = 4
    pvt_PA_BIAS_7 = 5
    pvt_PS_BIAS_7 = 4
    pvt_VGA1_BIAS_7 = 4
    pvt_CH_BIAS_8 = 3
    pvt_DR_BIAS_8 = 4
    pvt_PA_BIAS_8 = 5
    pvt_PS_BIAS_8 = 4
    pvt_VGA1_BIAS_8 = 4

    'Set CH#_MODE defaults
    pvt_CH_MODE_1 = 1
    ' Enables and modes repeat per channel: CH_MODE, DR_EN, DR_MODE, PA_EN, PA_PT_BG, PS_EN,
    ' VGA1_EN and VGA1_MODE at 1, DR_SET_LSB at 3, and the remaining members at 0.
    pvt_DR_EN_1 = 1
    pvt_DR_MODE_1 = 1
    pvt_DR_SET_LSB_1 = 3
    pvt_PA_EN_1 = 1
    pvt_PA_MODE_1 = 0
    pvt_PA_PT_BG_1 = 1
    pvt_PS_EN_1 = 1
    pvt_PS_MODE_1 = 0
    pvt_PS_TRIM_1 = 0
    pvt_RSV_CTRL_1 = 0
    pvt_VGA1_EN_1 = 1
    pvt_VGA1_MODE_1 = 1
    pvt_CH_MODE_2 = 1
    pvt_DR_EN_2 = 1
    pvt_DR_MODE_2 = 1
    pvt_DR_SET_LSB_2 = 3
    pvt_PA_EN_2 = 1
    pvt_PA_MODE_2 = 0
    pvt_PA_PT_BG_2 = 1
    pvt_PS_EN_2 = 1
    pvt_PS_MODE_2 = 0
    pvt_PS_TRIM_2 = 0
    pvt_RSV_CTRL_2 = 0
    pvt_VGA1_EN_2 = 1
    pvt_VGA1_MODE_2 = 1
    pvt_CH_MODE_3 = 1
    pvt_DR_EN_3 = 1
    pvt_DR_MODE_3 = 1
    pvt_DR_SET_LSB_3 = 3
    pvt_PA_EN_3 = 1
    pvt_PA_MODE_3 = 0
    pvt_PA_PT_BG_3 = 1
    pvt_PS_EN_3 = 1
    pvt_PS_MODE_3 = 0
    pvt_PS_TRIM_3 = 0
    pvt_RSV_CTRL_3 = 0
    pvt_VGA1_EN_3 = 1
    pvt_VGA1_MODE_3 = 1
    pvt_CH_MODE_4 = 1
    pvt_DR_EN_4 = 1
    pvt_DR_MODE_4 = 1
    pvt_DR_SET_LSB_4 = 3
    pvt_PA_EN_4 = 1
    pvt_PA_MODE_4 = 0
    pvt_PA_PT_BG_4 = 1
    pvt_PS_EN_4 = 1
    pvt_PS_MODE_4 = 0
    pvt_PS_TRIM_4 = 0
    pvt_RSV_CTRL_4 = 0
    pvt_VGA1_EN_4 = 1
    pvt_VGA1_MODE_4 = 1
    pvt_CH_MODE_5 = 1
    pvt_DR_EN_5 = 1
    pvt_DR_MODE_5 = 1
    pvt_DR_SET_LSB_5 = 3
    pvt_PA_EN_5 = 1
    pvt_PA_MODE_5 = 0
    pvt_PA_PT_BG_5 = 1
    pvt_PS_EN_5 = 1
    pvt_PS_MODE_5 = 0
    pvt_PS_TRIM_5 = 0
    pvt_RSV_CTRL_5 = 0
    pvt_VGA1_EN_5 = 1
    pvt_VGA1_MODE_5 = 1
    pvt_CH_MODE_6 = 1
    pvt_DR_EN_6 = 1
    pvt_DR_MODE_6 = 1
    pvt_DR_SET_LSB_6 = 3
    pvt_PA_EN_6 = 1
    pvt_PA_MODE_6 = 0
    pvt_PA_PT_BG_6 = 1
    pvt_PS_EN_6 = 1
    pvt_PS_MODE_6 = 0
    pvt_PS_TRIM_6 = 0
    pvt_RSV_CTRL_6 = 0
    pvt_VGA1_EN_6 = 1
    pvt_VGA1_MODE_6 = 1
    pvt_CH_MODE_7 = 1
    pvt_DR_EN_7 = 1
    pvt_DR_MODE_7 = 1
    pvt_DR_SET_LSB_7 = 3
    pvt_PA_EN_7 = 1
    pvt_PA_MODE_7 = 0
    pvt_PA_PT_BG_7 = 1
    pvt_PS_EN_7 = 1
    pvt_PS_MODE_7 = 0
    pvt_PS_TRIM_7 = 0
    pvt_RSV_CTRL_7 = 0
    pvt_VGA1_EN_7 = 1
    pvt_VGA1_MODE_7 = 1
    pvt_CH_MODE_8 = 1
    pvt_DR_EN_8 = 1
    pvt_DR_MODE_8 = 1
    pvt_DR_SET_LSB_8 = 3
    pvt_PA_EN_8 = 1
    pvt_PA_MODE_8 = 0
    pvt_PA_PT_BG_8 = 1
    pvt_PS_EN_8 = 1
    pvt_PS_MODE_8 = 0
    pvt_PS_TRIM_8 = 0
    pvt_RSV_CTRL_8 = 0
    pvt_VGA1_EN_8 = 1
    pvt_VGA1_MODE_8 = 1

    'Set DATA_PDET# defaults
    pvt_ADC_DONE_PDET_1 = 0
    ' Status and data members for all eight power detectors start at 0.
    pvt_DATA_PDET_1 = 0
    pvt_RSV_PDET_1 = 0
    pvt_ADC_DONE_PDET_2 = 0
    pvt_DATA_PDET_2 = 0
    pvt_RSV_PDET_2 = 0
    pvt_ADC_DONE_PDET_3 = 0
    pvt_DATA_PDET_3 = 0
    pvt_RSV_PDET_3 = 0
    pvt_ADC_DONE_PDET_4 = 0
    pvt_DATA_PDET_4 = 0
    pvt_RSV_PDET_4 = 0
    pvt_ADC_DONE_PDET_5 = 0
    pvt_DATA_PDET_5 = 0
    pvt_RSV_PDET_5 = 0
    pvt_ADC_DONE_PDET_6 = 0
    pvt_DATA_PDET_6 = 0
    pvt_RSV_PDET_6 = 0
    pvt_ADC_DONE_PDET_7 = 0
    pvt_DATA_PDET_7 = 0
    pvt_RSV_PDET_7 = 0
    pvt_ADC_DONE_PDET_8 = 0
    pvt_DATA_PDET_8 = 0
    pvt_RSV_PDET_8 = 0

    'Set MISC_CTRL# defaults
    pvt_RSV_MISC_CTRL_1 = 0
    pvt_RSV_MISC_CTRL_2 = 0
    pvt_RSV_MISC_CTRL_3 = 0
    pvt_RSV_MISC_CTRL_4 = 0
    pvt_RSV_MISC_CTRL_5 = 0
    pvt_RSV_MISC_CTRL_6 = 0
    pvt_RSV_MISC_CTRL_7 = 0
    pvt_RSV_MISC_CTRL_8 = 0

    'Set PARA_PHASE_PWR# defaults
    pvt_CH_PWD_1 = 1
    ' Per channel, CH_PWD starts at 1, DR_SET_MSB at 3 (the same value DR_SET_LSB gets above),
    ' PS_SET at 0 and VGA_SET at 127.
    pvt_DR_SET_MSB_1 = 3
    pvt_PS_SET_1 = 0
    pvt_VGA_SET_1 = 127
    pvt_CH_PWD_2 = 1
    pvt_DR_SET_MSB_2 = 3
    pvt_PS_SET_2 = 0
    pvt_VGA_SET_2 = 127
    pvt_CH_PWD_3 = 1
    pvt_DR_SET_MSB_3 = 3
    pvt_PS_SET_3 = 0
    pvt_VGA_SET_3 = 127
    pvt_CH_PWD_4 = 1
    pvt_DR_SET_MSB_4 = 3
    pvt_PS_SET_4 = 0
    pvt_VGA_SET_4 = 127
    pvt_CH_PWD_5 = 1
    pvt_DR_SET_MSB_5 = 3
    pvt_PS_SET_5 = 0
    pvt_VGA_SET_5 = 127
    pvt_CH_PWD_6 = 1
    pvt_DR_SET_MSB_6 = 3
    pvt_PS_SET_6 = 0
    pvt_VGA_SET_6 = 127
    pvt_CH_PWD_7 = 1
    pvt_DR_SET_MSB_7 = 3
    pvt_PS_SET_7 = 0
    pvt_VGA_SET_7 = 127
    pvt_CH_PWD_8 = 1
    pvt_DR_SET_MSB_8 = 3
    pvt_PS_SET_8 = 0
    pvt_VGA_SET_8 = 127

    'Set RSV_CTRL# defaults
    pvt_RSV_SPARE_1 = 0
    pvt_RSV_SPARE_2 = 0
    pvt_RSV_SPARE_3 = 0
    pvt_RSV_SPARE_4 = 0
    pvt_RSV_SPARE_5 = 0
    pvt_RSV_SPARE_6 = 0
    pvt_RSV_SPARE_7 = 0
    pvt_RSV_SPARE_8 = 0

    'Set SPI_CTRL defaults
    pvt_ADC_CLK_HIGH = 3
    ' ADC_CLK_HIGH and BASE_CLK_CTRL are the only nonzero members of this group, at 3 and 11.
    pvt_ADC_CLK_LOW = 0
    pvt_BASE_CLK_CTRL = 11
    pvt_RSV_CLK_CTRL = 0
    pvt_RSV_COMM_SPARE_1 = 0
    pvt_RSV_COMM_SPARE_2 = 0
    pvt_RSV_COMM_SPARE_3 = 0
    pvt_RSV_COMM_SPARE_4 = 0
    pvt_RSV_COMM_SPARE_5 = 0
    pvt_RSV_COMM_SPARE_6 = 0
    pvt_RSV_COMM_SPARE_7 = 0
    pvt_RSV_COMM_SPARE_8 = 0

    'Set SPI_CRC_CHECK defaults
    pvt_CRC_RESULT = 0

    'Set SPI_GLOBAL_CTRL defaults
    pvt_GLOBAL_PWD = 1
    ' GLOBAL_PWD starts at 1, the same value given to each channel's CH_PWD above.
    pvt_RSV_GLOBAL = 0

    'Set SPI_READ_CTRL defaults
    pvt_SA_INDEX = 0
    pvt_SCAN_MODE = 0

    'Set SPI_STATUS defaults
    pvt_ACTIVE_LUT_STATE = 0
    pvt_ACTIVE_MODE = 0
    pvt_RSV_ACTIVE = 0

    'Set SPI_WDATA_CTRL defaults
    pvt_PCM_CH_SEL = 0
    pvt_PCM_CLK_DIV = 0
    pvt_PCM_START = 0
    pvt_RSV_PCM_CTRL = 0

    'Set SPI_WDATA_UW_PART1 defaults
    pvt_PCM_DATA_1 = 0
    pvt_RSV_PCM_DATA_1 = 0

    'Set SPI_WDATA_UW_PART2 defaults
    pvt_PCM_DATA_2 = 0
    pvt_RSV_PCM_DATA_2 = 0

    'Set SPI_WDATA_UW_PART3 defaults
    pvt_PCM_DATA_3 = 0
    pvt_RSV_PCM_DATA_3 = 0

    'Set PDET_ATEST defaults
    pvt_PDET_ATEST_1 = 0
    ' Each detector starts with PDET_EN at 0 while its two bias members are still set to 4.
    pvt_PDET_EN_1 = 0
    pvt_PDET_IBIAS_1 = 4
    pvt_PDET_VCM_BIAS_1 = 4
    pvt_RSV_PDET_CTRL_1 = 0
    pvt_PDET_ATEST_2 = 0
    pvt_PDET_EN_2 = 0
    pvt_PDET_IBIAS_2 = 4
    pvt_PDET_VCM_BIAS_2 = 4
    pvt_RSV_PDET_CTRL_2 = 0
    pvt_PDET_ATEST_3 = 0
    pvt_PDET_EN_3 = 0
    pvt_PDET_IBIAS_3 = 4
    pvt_PDET_VCM_BIAS_3 = 4
    pvt_RSV_PDET_CTRL_3 = 0
    pvt_PDET_ATEST_4 = 0
    pvt_PDET_EN_4 = 0
    pvt_PDET_IBIAS_4 = 4
    pvt_PDET_VCM_BIAS_4 = 4
    pvt_RSV_PDET_CTRL_4 = 0
    pvt_PDET_ATEST_5 = 0
    pvt_PDET_EN_5 = 0
    pvt_PDET_IBIAS_5 = 4
    pvt_PDET_VCM_BIAS_5 = 4
    pvt_RSV_PDET_CTRL_5 = 0
    pvt_PDET_ATEST_6 = 0
    pvt_PDET_EN_6 = 0
    pvt_PDET_IBIAS_6 = 4
    pvt_PDET_VCM_BIAS_6 = 4
    pvt_RSV_PDET_CTRL_6 = 0
    pvt_PDET_ATEST_7 = 0
    pvt_PDET_EN_7 = 0
    pvt_PDET_IBIAS_7 = 4
    pvt_PDET_VCM_BIAS_7 = 4
    pvt_RSV_PDET_CTRL_7 = 0
    pvt_PDET_ATEST_8 = 0
    pvt_PDET_EN_8 = 0
    pvt_PDET_IBIAS_8 = 4
    pvt_PDET_VCM_BIAS_8 = 4
    pvt_RSV_PDET_CTRL_8 = 0

    'Set PTAT_MB_BG defaults
    pvt_MB_BG_SEL = 1
    ' MB_BG_SEL starts at 1, MB_PT2_SLOPE and MB_PT_ADJ at 3, and every other member of this group
    ' at 0.
    pvt_MB_EN = 0
    pvt_MB_PT2_EN = 0
    pvt_MB_PT2_SLOPE = 3
    pvt_MB_PT_ADJ = 3
    pvt_MB_R_SEL = 0
    pvt_RSV_PTAT_15_12 = 0
    pvt_RSV_PTAT_2 = 0
    pvt_RSV_PTAT_4 = 0
    pvt_SCRATCH = 0

    'Set TEMP defaults
    pvt_ADC_DONE_TEMP = 0
    pvt_DATA_TEMP = 0
    pvt_RSV_TEMP = 0

    'Set TEST_CTRL defaults
    pvt_IO_TEST = 0
    pvt_RSV_TEST_CTRL = 0

    'Set TEST_SRAM_BIST defaults
    pvt_SRAM_BIST = 0

    'Set TEST_SRAM_CRC defaults
    pvt_SRAM_CRC = 0

    'Set TEST_SRAM_DONE defaults
    pvt_SRAM_DONE = 0

    'Set TEST_SRAM_ERR defaults
    pvt_SRAM_ERR = 0

    'Set TEST_SRAM_INIT defaults
    pvt_SRAM_INIT = 0

    'Set TEST_MUX defaults
    pvt_TEST_MUX1 = 0
    ' The slots are listed in text order (1, 10–16, then 2–9), which is harmless because each line
    ' is an independent constant assignment; all 16 are reset.
    pvt_TEST_MUX10 = 0
    pvt_TEST_MUX11 = 0
    pvt_TEST_MUX12 = 0
    pvt_TEST_MUX13 = 0
    pvt_TEST_MUX14 = 0
    pvt_TEST_MUX15 = 0
    pvt_TEST_MUX16 = 0
    pvt_TEST_MUX2 = 0
    pvt_TEST_MUX3 = 0
    pvt_TEST_MUX4 = 0
    pvt_TEST_MUX5 = 0
    pvt_TEST_MUX6 = 0
    pvt_TEST_MUX7 = 0
    pvt_TEST_MUX8 = 0
    pvt_TEST_MUX9 = 0

    'Set TMUX_DATA# defaults
    pvt_ADC_DONE_TMUX_1 = 0
    ' Each of the 16 test-mux readback slots has its done, data and reserved members reset to 0,
    ' in the same text order as the slots above.
    pvt_DATA_TMUX_1 = 0
    pvt_RSV_TMUX_1 = 0
    pvt_ADC_DONE_TMUX_10 = 0
    pvt_DATA_TMUX_10 = 0
    pvt_RSV_TMUX_10 = 0
    pvt_ADC_DONE_TMUX_11 = 0
    pvt_DATA_TMUX_11 = 0
    pvt_RSV_TMUX_11 = 0
    pvt_ADC_DONE_TMUX_12 = 0
    pvt_DATA_TMUX_12 = 0
    pvt_RSV_TMUX_12 = 0
    pvt_ADC_DONE_TMUX_13 = 0
    pvt_DATA_TMUX_13 = 0
    pvt_RSV_TMUX_13 = 0
    pvt_ADC_DONE_TMUX_14 = 0
    pvt_DATA_TMUX_14 = 0
    pvt_RSV_TMUX_14 = 0
    pvt_ADC_DONE_TMUX_15 = 0
    pvt_DATA_TMUX_15 = 0
    pvt_RSV_TMUX_15 = 0
    pvt_ADC_DONE_TMUX_16 = 0
    pvt_DATA_TMUX_16 = 0
    pvt_RSV_TMUX_16 = 0
    pvt_ADC_DONE_TMUX_2 = 0
    pvt_DATA_TMUX_2 = 0
    pvt_RSV_TMUX_2 = 0
    pvt_ADC_DONE_TMUX_3 = 0
    pvt_DATA_TMUX_3 = 0
    pvt_RSV_TMUX_3 = 0
    pvt_ADC_DONE_TMUX_4 = 0
    pvt_DATA_TMUX_4 = 0
    pvt_RSV_TMUX_4 = 0
    pvt_ADC_DONE_TMUX_5 = 0
    pvt_DATA_TMUX_5 = 0
    pvt_RSV_TMUX_5 = 0
    pvt_ADC_DONE_TMUX_6 = 0
    pvt_DATA_TMUX_6 = 0
    pvt_RSV_TMUX_6 = 0
    pvt_ADC_DONE_TMUX_7 = 0
    pvt_DATA_TMUX_7 = 0
    pvt_RSV_TMUX_7 = 0
    pvt_ADC_DONE_TMUX_8 = 0
    pvt_DATA_TMUX_8 = 0
    pvt_RSV_TMUX_8 = 0
    pvt_ADC_DONE_TMUX_9 = 0
    pvt_DATA_TMUX_9 = 0
    pvt_RSV_TMUX_9 = 0
End Sub

#End Region

End Class
