' Holds the per-instance state of a register-level driver that talks to a chip over an FTDI MPSSE
' SPI link. The constructor prepares the device structures, builds two board configurations for
' the two interfaces of a dual-channel 2232H part, opens the I/O layer with them, and only then
' applies defaults. A fixed register map assigns byte addresses 0 to 104 to named read-only
' properties, and _RegPropertyNames repeats those names as strings. A large set of public Integer
' fields with a pvt_ prefix caches one value per named bit field. settingsFileFields lists names
' that mostly match those fields with the prefix removed.
Option Infer On
Option Strict On
Imports System.ComponentModel
Imports F65xxB_DLL.SystemCommands
Imports F65xxB_DLL.FtdiMpsseSpi
Imports F65xxB_DLL.MpsseSpiBoardConfigData
Imports F65xxB_DLL.FTD2XX.FTDI
Imports F65xxB_DLL.FTD2XX
Imports F65xxB_DLL.IDTftdi
Imports F65xxB_DLL.IDTftdi.FtdiConverters
Imports System.IO
Imports System.Threading
Partial Public Class F65xx
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Runs three steps in a fixed order. Field initializers run before these statements, so any
    ''' value SetDefaultValue assigns replaces the initial values declared below. Each F65xx builds
    ''' its own configuration objects and makes its own instantiateIoInterface call.
    ''' </summary>
    Public Sub New()

        'Instantiate a common FTDI communication object, which all 3 instances
        'of Device 1, Device 2 and 3 will point to
        'This also ensures that we will have 3 completely independent and thread-safe instances of the FTDI class
        defineDeviceStructures()
        ' First interface: model FT_DEVICE_2232H, the "A" description value, and no serial number
        ' pinned. FT_SPECIFY_SERIAL_NUMBER is False, so FT_DESIRED_SERIAL is left empty and is not
        ' the selection key.
        Dim device1config = New FTDI_BOARD_CONFIGURATION With {.FT_MODEL = F65xxB_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H, .FT_DESCRIPTION = FT_ZALNORIA_DESCRIPTION.DUAL_RS232_HS_A, .FT_SPECIFY_SERIAL_NUMBER = False, .FT_DESIRED_SERIAL = ""}
        ' Differs from device1config only in the description value ("B" instead of "A"). The
        ' description is therefore the only setting that tells the two interfaces apart. Changing
        ' either description changes which interface each configuration refers to.
        Dim device2config = New FTDI_BOARD_CONFIGURATION With {.FT_MODEL = F65xxB_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_2232H, .FT_DESCRIPTION = FT_ZALNORIA_DESCRIPTION.DUAL_RS232_HS_B, .FT_SPECIFY_SERIAL_NUMBER = False, .FT_DESIRED_SERIAL = ""}
        ' Both configurations are passed together, A first and then B. Keep this order if
        ' instantiateIoInterface binds its parameters by position.
        instantiateIoInterface(device1config, device2config)

        'Set default value of various member variables
        SetDefaultValue()
    End Sub


    ' Unique Identifier
    Private idValue As Guid = Guid.NewGuid()


    ''' <summary>
    ''' These are bit positions, not masks. Both are public and mutable, so a caller can reassign
    ''' them after construction. Any code that reads them sees the current value, not necessarily 2
    ''' and 0.
    ''' </summary>
    Public TRIGGER_GPIO_BIT_NUMBER As Integer = 2
    ''' <summary>
    ''' Bit position 0 for reset, paired with TRIGGER_GPIO_BIT_NUMBER above. The two fields must
    ''' hold different positions so that the two signals do not share one bit.
    ''' </summary>
    Public RESET_GPIO_BIT_NUMBER As Integer = 0


    'definition of DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE value
    Private _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE As Byte = 255
    'definition of DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE Data Direction
    Private _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR As Byte = 255


    ''' <summary>
    ''' Public flag that starts False. No code shown here sets it, and HasValidDriverHandle does not
    ''' read it.
    ''' </summary>
    Public IsOpen As Boolean = False

    ''' <summary>
    ''' True while the FTDI driver answers, whether or not a board is open.
    ''' </summary>
    Public Function HasValidDriverHandle() As Boolean
        ' Receives the device count through the ByRef argument. The count is discarded, and only
        ' the status code decides the result. With no board attached but a working driver, the
        ' result is still True.
        Dim deviceCount As UInt32 = 0
        ' Builds a throwaway FTDI object on every call instead of using the instance's open
        ' interfaces. The check does not touch an open connection and is independent of IsOpen.
        ' Any status other than FT_OK returns False.
        Return New FTDI().GetNumberOfDevices(deviceCount) = FT_STATUS.FT_OK
    End Function

    'Knowledge od RESET state:
    '1=chip is out of Reset
    '0=chip is in reset
    'It takes about 13.5ms for chip to emerge from Reset
    Public RESET_IDLE_STATE As Boolean = True

    'This is a list of all the property names in class F65xx that correspond to
    'register addresses. In other words, list of properties whose names start with _REG
    Private _RegPropertyNames As New List(Of String) From {"REG_ADC_CTRL_ADDR", "REG_ADC_TEST_ADDR", "REG_CHIP_ID_VER_ADDR", "REG_CH_BIAS_1_ADDR", "REG_CH_BIAS_2_ADDR", "REG_CH_BIAS_3_ADDR", "REG_CH_BIAS_4_ADDR", "REG_CH_BIAS_5_ADDR", "REG_CH_BIAS_6_ADDR", "REG_CH_BIAS_7_ADDR", "REG_CH_BIAS_8_ADDR", "REG_CH_CTRL_1_ADDR", "REG_CH_CTRL_2_ADDR", "REG_CH_CTRL_3_ADDR", "REG_CH_CTRL_4_ADDR", "REG_CH_CTRL_5_ADDR", "REG_CH_CTRL_6_ADDR", "REG_CH_CTRL_7_ADDR", "REG_CH_CTRL_8_ADDR", "REG_CH_DATA_1_ADDR", "REG_CH_DATA_2_ADDR", "REG_CH_DATA_3_ADDR", "REG_CH_DATA_4_ADDR", "REG_CH_DATA_5_ADDR", "REG_CH_DATA_6_ADDR", "REG_CH_DATA_7_ADDR", "REG_CH_DATA_8_ADDR", "REG_CH_MISC_CTRL_1_ADDR", "REG_CH_MISC_CTRL_2_ADDR", "REG_CH_MISC_CTRL_3_ADDR", "REG_CH_MISC_CTRL_4_ADDR", "REG_CH_MISC_CTRL_5_ADDR", "REG_CH_MISC_CTRL_6_ADDR", "REG_CH_MISC_CTRL_7_ADDR", "REG_CH_MISC_CTRL_8_ADDR", "REG_CH_SET_1_ADDR", "REG_CH_SET_2_ADDR", "REG_CH_SET_3_ADDR", "REG_CH_SET_4_ADDR", "REG_CH_SET_5_ADDR", "REG_CH_SET_6_ADDR", "REG_CH_SET_7_ADDR", "REG_CH_SET_8_ADDR", "REG_CH_SPARE1_1_ADDR", "REG_CH_SPARE1_2_ADDR", "REG_CH_SPARE1_3_ADDR", "REG_CH_SPARE1_4_ADDR", "REG_CH_SPARE1_5_ADDR", "REG_CH_SPARE1_6_ADDR", "REG_CH_SPARE1_7_ADDR", "REG_CH_SPARE1_8_ADDR", "REG_CLK_CTRL_ADDR", "REG_COMM_SPARE_1_ADDR", "REG_COMM_SPARE_2_ADDR", "REG_COMM_SPARE_3_ADDR", "REG_COMM_SPARE_4_ADDR", "REG_COMM_SPARE_5_ADDR", "REG_COMM_SPARE_6_ADDR", "REG_COMM_SPARE_7_ADDR", "REG_COMM_SPARE_8_ADDR", "REG_CRC_RESULT_ADDR", "REG_CTRL_CFG_ADDR", "REG_MO_MEM_ACT_ADDR", "REG_PCM_CTRL_ADDR", "REG_PCM_DATA_1_ADDR", "REG_PCM_DATA_2_ADDR", "REG_PCM_DATA_3_ADDR", "REG_PDET_CTRL_1_ADDR", "REG_PDET_CTRL_2_ADDR", "REG_PDET_CTRL_3_ADDR", "REG_PDET_CTRL_4_ADDR", "REG_PDET_CTRL_5_ADDR", "REG_PDET_CTRL_6_ADDR", "REG_PDET_CTRL_7_ADDR", "REG_PDET_CTRL_8_ADDR", "REG_PTAT_BIAS_CFG_ADDR", "REG_SCRATCH_ADDR", "REG_TEMP_DATA_ADDR", "REG_TEST_CTRL_ADDR", "REG_TEST_MUX_ADDR", "REG_TMUX_DATA_1_ADDR", "REG_TMUX_DATA_10_ADDR", "REG_TMUX_DATA_11_ADDR", "REG_TMUX_DATA_12_ADDR", "REG_TMUX_DATA_13_ADDR", "REG_TMUX_DATA_14_ADDR", "REG_TMUX_DATA_15_ADDR", "REG_TMUX_DATA_16_ADDR", "REG_TMUX_DATA_2_ADDR", "REG_TMUX_DATA_3_ADDR", "REG_TMUX_DATA_4_ADDR", "REG_TMUX_DATA_5_ADDR", "REG_TMUX_DATA_6_ADDR", "REG_TMUX_DATA_7_ADDR", "REG_TMUX_DATA_8_ADDR", "REG_TMUX_DATA_9_ADDR"}

    'NOTE: Setting the register address myself because F6537 register values appear to be out of order
    Public ReadOnly Property REG_ADC_CTRL_ADDR As Byte = CByte(6)
    ''' <summary>
    ''' Auto-implemented ReadOnly properties can only be changed by the class's own constructors.
    ''' Each property name here also appears as a string in _RegPropertyNames. Adding or renaming an
    ''' address means updating that list too.
    ''' </summary>
    Public ReadOnly Property REG_ADC_TEST_ADDR As Byte = CByte(10)
    ''' <summary>
    ''' Global registers use addresses 0 to 11: CTRL_CFG 0, PTAT_BIAS_CFG 1, SCRATCH 2, MO_MEM_ACT
    ''' 3, CHIP_ID_VER 4, CLK_CTRL 5, ADC_CTRL 6, TEST_CTRL 7, CRC_RESULT 8, TEST_MUX 9, ADC_TEST 10
    ''' and TEMP_DATA 11.
    ''' </summary>
    Public ReadOnly Property REG_CHIP_ID_VER_ADDR As Byte = CByte(4)
    ''' <summary>
    ''' Each channel n owns an 8-address window that starts at 29 + 8n. BIAS takes offset 0 of that
    ''' window. For example, channel 1 gives 37 and channel 8 gives 29 + 64 = 93.
    ''' </summary>
    Public ReadOnly Property REG_CH_BIAS_1_ADDR As Byte = CByte(37)
    ''' <summary>
    ''' Channel 2's window runs from 45 to 52.
    ''' </summary>
    Public ReadOnly Property REG_CH_BIAS_2_ADDR As Byte = CByte(45)
    Public ReadOnly Property REG_CH_BIAS_3_ADDR As Byte = CByte(53)
    Public ReadOnly Property REG_CH_BIAS_4_ADDR As Byte = CByte(61)
    ''' <summary>
    ''' Channel 5: 29 + 40 = 69. The window covers 69 to 76.
    ''' </summary>
    Public ReadOnly Property REG_CH_BIAS_5_ADDR As Byte = CByte(69)
    Public ReadOnly Property REG_CH_BIAS_6_ADDR As Byte = CByte(77)
    Public ReadOnly Property REG_CH_BIAS_7_ADDR As Byte = CByte(85)
    ''' <summary>
    ''' Channel 8's BIAS is at 93. Its window ends at 100, the highest per-channel address.
    ''' </summary>
    Public ReadOnly Property REG_CH_BIAS_8_ADDR As Byte = CByte(93)
    ''' <summary>
    ''' CH_CTRL is offset 1 in the channel window, 30 + 8n. Channel 1 is 38 and channel 8 is 94.
    ''' </summary>
    Public ReadOnly Property REG_CH_CTRL_1_ADDR As Byte = CByte(38)
    Public ReadOnly Property REG_CH_CTRL_2_ADDR As Byte = CByte(46)
    Public ReadOnly Property REG_CH_CTRL_3_ADDR As Byte = CByte(54)
    Public ReadOnly Property REG_CH_CTRL_4_ADDR As Byte = CByte(62)
    ''' <summary>
    ''' Channel 5: 30 + 40 = 70, one above REG_CH_BIAS_5_ADDR.
    ''' </summary>
    Public ReadOnly Property REG_CH_CTRL_5_ADDR As Byte = CByte(70)
    Public ReadOnly Property REG_CH_CTRL_6_ADDR As Byte = CByte(78)
    Public ReadOnly Property REG_CH_CTRL_7_ADDR As Byte = CByte(86)
    Public ReadOnly Property REG_CH_CTRL_8_ADDR As Byte = CByte(94)
    ''' <summary>
    ''' CH_DATA_n is 11 + n, a contiguous run from 12 to 19 placed just after TEMP_DATA at 11. It
    ''' sits outside the per-channel windows.
    ''' </summary>
    Public ReadOnly Property REG_CH_DATA_1_ADDR As Byte = CByte(12)
    Public ReadOnly Property REG_CH_DATA_2_ADDR As Byte = CByte(13)
    Public ReadOnly Property REG_CH_DATA_3_ADDR As Byte = CByte(14)
    Public ReadOnly Property REG_CH_DATA_4_ADDR As Byte = CByte(15)
    ''' <summary>
    ''' Channel 5: 11 + 5 = 16.
    ''' </summary>
    Public ReadOnly Property REG_CH_DATA_5_ADDR As Byte = CByte(16)
    Public ReadOnly Property REG_CH_DATA_6_ADDR As Byte = CByte(17)
    Public ReadOnly Property REG_CH_DATA_7_ADDR As Byte = CByte(18)
    ''' <summary>
    ''' Channel 8 ends the CH_DATA run at 19. TMUX_DATA starts at 20.
    ''' </summary>
    Public ReadOnly Property REG_CH_DATA_8_ADDR As Byte = CByte(19)
    ''' <summary>
    ''' MISC_CTRL is offset 3 in the channel window, 32 + 8n. Channel 1 is 40 and channel 8 is 96.
    ''' </summary>
    Public ReadOnly Property REG_CH_MISC_CTRL_1_ADDR As Byte = CByte(40)
    Public ReadOnly Property REG_CH_MISC_CTRL_2_ADDR As Byte = CByte(48)
    Public ReadOnly Property REG_CH_MISC_CTRL_3_ADDR As Byte = CByte(56)
    Public ReadOnly Property REG_CH_MISC_CTRL_4_ADDR As Byte = CByte(64)
    ''' <summary>
    ''' Channel 5: 32 + 40 = 72.
    ''' </summary>
    Public ReadOnly Property REG_CH_MISC_CTRL_5_ADDR As Byte = CByte(72)
    Public ReadOnly Property REG_CH_MISC_CTRL_6_ADDR As Byte = CByte(80)
    Public ReadOnly Property REG_CH_MISC_CTRL_7_ADDR As Byte = CByte(88)
    Public ReadOnly Property REG_CH_MISC_CTRL_8_ADDR As Byte = CByte(96)
    ''' <summary>
    ''' CH_SET is offset 2 in the channel window, 31 + 8n. Channel 1 is 39 and channel 8 is 95.
    ''' </summary>
    Public ReadOnly Property REG_CH_SET_1_ADDR As Byte = CByte(39)
    Public ReadOnly Property REG_CH_SET_2_ADDR As Byte = CByte(47)
    Public ReadOnly Property REG_CH_SET_3_ADDR As Byte = CByte(55)
    Public ReadOnly Property REG_CH_SET_4_ADDR As Byte = CByte(63)
    ''' <summary>
    ''' Channel 5: 31 + 40 = 71.
    ''' </summary>
    Public ReadOnly Property REG_CH_SET_5_ADDR As Byte = CByte(71)
    Public ReadOnly Property REG_CH_SET_6_ADDR As Byte = CByte(79)
    Public ReadOnly Property REG_CH_SET_7_ADDR As Byte = CByte(87)
    Public ReadOnly Property REG_CH_SET_8_ADDR As Byte = CByte(95)
    ''' <summary>
    ''' SPARE1 is offset 5 in the channel window, 34 + 8n. Channel 1 is 42 and channel 8 is 98. No
    ''' property here uses offset 6 (43, 51 … 99).
    ''' </summary>
    Public ReadOnly Property REG_CH_SPARE1_1_ADDR As Byte = CByte(42)
    Public ReadOnly Property REG_CH_SPARE1_2_ADDR As Byte = CByte(50)
    Public ReadOnly Property REG_CH_SPARE1_3_ADDR As Byte = CByte(58)
    Public ReadOnly Property REG_CH_SPARE1_4_ADDR As Byte = CByte(66)
    ''' <summary>
    ''' Channel 5: 34 + 40 = 74.
    ''' </summary>
    Public ReadOnly Property REG_CH_SPARE1_5_ADDR As Byte = CByte(74)
    Public ReadOnly Property REG_CH_SPARE1_6_ADDR As Byte = CByte(82)
    Public ReadOnly Property REG_CH_SPARE1_7_ADDR As Byte = CByte(90)
    Public ReadOnly Property REG_CH_SPARE1_8_ADDR As Byte = CByte(98)
    ''' <summary>
    ''' Global clock control at 5, between CHIP_ID_VER at 4 and ADC_CTRL at 6.
    ''' </summary>
    Public ReadOnly Property REG_CLK_CTRL_ADDR As Byte = CByte(5)
    ''' <summary>
    ''' COMM_SPARE is offset 7, the last slot of each channel window, 36 + 8n. Channel 1 is 44 and
    ''' channel 8 is 100.
    ''' </summary>
    Public ReadOnly Property REG_COMM_SPARE_1_ADDR As Byte = CByte(44)
    Public ReadOnly Property REG_COMM_SPARE_2_ADDR As Byte = CByte(52)
    Public ReadOnly Property REG_COMM_SPARE_3_ADDR As Byte = CByte(60)
    Public ReadOnly Property REG_COMM_SPARE_4_ADDR As Byte = CByte(68)
    ''' <summary>
    ''' Channel 5: 36 + 40 = 76. That is the top of the 69 to 76 window.
    ''' </summary>
    Public ReadOnly Property REG_COMM_SPARE_5_ADDR As Byte = CByte(76)
    Public ReadOnly Property REG_COMM_SPARE_6_ADDR As Byte = CByte(84)
    Public ReadOnly Property REG_COMM_SPARE_7_ADDR As Byte = CByte(92)
    Public ReadOnly Property REG_COMM_SPARE_8_ADDR As Byte = CByte(100)
    ''' <summary>
    ''' CRC result at 8. It matches the pvt_CRC_RESULT cache field.
    ''' </summary>
    Public ReadOnly Property REG_CRC_RESULT_ADDR As Byte = CByte(8)
    ''' <summary>
    ''' Address 0 is the lowest in the map. It corresponds to the first group of cached fields
    ''' (RSV_GLOBAL through MB_R_SEL order in settingsFileFields starts here).
    ''' </summary>
    Public ReadOnly Property REG_CTRL_CFG_ADDR As Byte = CByte(0)
    ''' <summary>
    ''' Address 3, between SCRATCH at 2 and CHIP_ID_VER at 4.
    ''' </summary>
    Public ReadOnly Property REG_MO_MEM_ACT_ADDR As Byte = CByte(3)
    ''' <summary>
    ''' PCM registers use 101 to 104, just above the last channel window, which ends at 100. These
    ''' are the highest addresses in the map.
    ''' </summary>
    Public ReadOnly Property REG_PCM_CTRL_ADDR As Byte = CByte(101)
    ''' <summary>
    ''' PCM_DATA_n is 101 + n. That gives 102, 103 and 104 for n = 1, 2 and 3.
    ''' </summary>
    Public ReadOnly Property REG_PCM_DATA_1_ADDR As Byte = CByte(102)
    Public ReadOnly Property REG_PCM_DATA_2_ADDR As Byte = CByte(103)
    Public ReadOnly Property REG_PCM_DATA_3_ADDR As Byte = CByte(104)
    ''' <summary>
    ''' PDET_CTRL is offset 4 in the channel window, 33 + 8n. Channel 1 is 41 and channel 8 is 97.
    ''' </summary>
    Public ReadOnly Property REG_PDET_CTRL_1_ADDR As Byte = CByte(41)
    Public ReadOnly Property REG_PDET_CTRL_2_ADDR As Byte = CByte(49)
    Public ReadOnly Property REG_PDET_CTRL_3_ADDR As Byte = CByte(57)
    Public ReadOnly Property REG_PDET_CTRL_4_ADDR As Byte = CByte(65)
    ''' <summary>
    ''' Channel 5: 33 + 40 = 73.
    ''' </summary>
    Public ReadOnly Property REG_PDET_CTRL_5_ADDR As Byte = CByte(73)
    Public ReadOnly Property REG_PDET_CTRL_6_ADDR As Byte = CByte(81)
    Public ReadOnly Property REG_PDET_CTRL_7_ADDR As Byte = CByte(89)
    Public ReadOnly Property REG_PDET_CTRL_8_ADDR As Byte = CByte(97)
    ''' <summary>
    ''' Address 1. The PTAT and MB_ fields cached below share this name prefix in
    ''' settingsFileFields.
    ''' </summary>
    Public ReadOnly Property REG_PTAT_BIAS_CFG_ADDR As Byte = CByte(1)
    ''' <summary>
    ''' Address 2. It pairs with the pvt_SCRATCH cache field.
    ''' </summary>
    Public ReadOnly Property REG_SCRATCH_ADDR As Byte = CByte(2)
    ''' <summary>
    ''' Address 11, the last global register before CH_DATA_1 at 12.
    ''' </summary>
    Public ReadOnly Property REG_TEMP_DATA_ADDR As Byte = CByte(11)
    ''' <summary>
    ''' Address 7, between ADC_CTRL at 6 and CRC_RESULT at 8.
    ''' </summary>
    Public ReadOnly Property REG_TEST_CTRL_ADDR As Byte = CByte(7)
    ''' <summary>
    ''' Address 9, between CRC_RESULT at 8 and ADC_TEST at 10.
    ''' </summary>
    Public ReadOnly Property REG_TEST_MUX_ADDR As Byte = CByte(9)
    ''' <summary>
    ''' TMUX_DATA_n is 19 + n, a contiguous run from 20 to 35. The properties are declared in
    ''' string-sorted order, not numeric order. TMUX_DATA_10 (29) follows TMUX_DATA_1 (20), and
    ''' TMUX_DATA_2 (21) only comes after TMUX_DATA_16.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_1_ADDR As Byte = CByte(20)
    ''' <summary>
    ''' 19 + 10 = 29.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_10_ADDR As Byte = CByte(29)
    Public ReadOnly Property REG_TMUX_DATA_11_ADDR As Byte = CByte(30)
    Public ReadOnly Property REG_TMUX_DATA_12_ADDR As Byte = CByte(31)
    Public ReadOnly Property REG_TMUX_DATA_13_ADDR As Byte = CByte(32)
    Public ReadOnly Property REG_TMUX_DATA_14_ADDR As Byte = CByte(33)
    Public ReadOnly Property REG_TMUX_DATA_15_ADDR As Byte = CByte(34)
    ''' <summary>
    ''' TMUX_DATA_16 at 35 ends the run. Address 36 is left unassigned before channel 1's window at
    ''' 37.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_16_ADDR As Byte = CByte(35)
    ''' <summary>
    ''' Numeric order resumes here: 19 + 2 = 21.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_2_ADDR As Byte = CByte(21)
    Public ReadOnly Property REG_TMUX_DATA_3_ADDR As Byte = CByte(22)
    Public ReadOnly Property REG_TMUX_DATA_4_ADDR As Byte = CByte(23)
    Public ReadOnly Property REG_TMUX_DATA_5_ADDR As Byte = CByte(24)
    Public ReadOnly Property REG_TMUX_DATA_6_ADDR As Byte = CByte(25)
    Public ReadOnly Property REG_TMUX_DATA_7_ADDR As Byte = CByte(26)
    Public ReadOnly Property REG_TMUX_DATA_8_ADDR As Byte = CByte(27)
    ''' <summary>
    ''' 19 + 9 = 28. This is the last property declared, though not the highest address.
    ''' </summary>
    Public ReadOnly Property REG_TMUX_DATA_9_ADDR As Byte = CByte(28)

    ''' <summary>
    ''' Default device variant for a new instance. It is a public field, so callers can change it
    ''' after construction without any validation here.
    ''' </summary>
    Public pvt_device As F65XX_DEVICE = F65XX_DEVICE.F6522
    'Default clock frequency for read and write operations
    Public pvt_clockFrequencyMHz As Double = 1
    'Clock frequency for read operation
    Public pvt_readClockFrequencyMHz As Double = 1
    'Clock frequency for write operation
    Public pvt_writeClockFrequencyMHz As Double = 1
    ''' <summary>
    ''' Unsigned, so it cannot go negative. It starts at 3, and callers can overwrite it freely.
    ''' </summary>
    Public rxQueueLength As UInteger = 3UI


    ''' <summary>
    ''' From here down, each public Integer caches the value of one named field, grouped by register
    ''' in the same order as settingsFileFields. Despite the pvt_ prefix, all are public and
    ''' writable from outside. No range check limits them to their field width.
    ''' </summary>
    Public pvt_RSV_GLOBAL As Integer = 0
    Public pvt_GLOBAL_PWD As Integer = 0
    Public pvt_SCAN_MODE As Integer = 0
    Public pvt_SA_INDEX As Integer = 0
    Public pvt_RSV_PTAT_15_12 As Integer = 0
    Public pvt_MB_PT2_SLOPE As Integer = 0
    Public pvt_MB_PT2_EN As Integer = 0
    Public pvt_MB_PT_ADJ As Integer = 0
    Public pvt_RSV_PTAT_4 As Integer = 0
    Public pvt_MB_EN As Integer = 0
    Public pvt_RSV_PTAT_2 As Integer = 0
    ''' <summary>
    ''' The only cache field in the global group initialized to 1. All the others start at 0, unless
    ''' SetDefaultValue later reassigns them.
    ''' </summary>
    Public pvt_MB_BG_SEL As Integer = 1
    Public pvt_MB_R_SEL As Integer = 0
    Public pvt_SCRATCH As Integer = 0
    ''' <summary>
    ''' Start of the ACTIVE_ group. Its settings-file names sit right after SCRATCH, in the same
    ''' order.
    ''' </summary>
    Public pvt_ACTIVE_MODE As Integer = 0
    Public pvt_ACTIVE_LUT_STATE As Integer = 0
    Public pvt_RSV_ACTIVE As Integer = 0
    ''' <summary>
    ''' Start of the chip-identity group (MASK_VER through RSV_CHIP_ID_VER). It lines up with the
    ''' CHIP_ID_VER address at 4.
    ''' </summary>
    Public pvt_MASK_VER As Integer = 0
    Public pvt_CHIP_ID As Integer = 0
    Public pvt_FREQ_BAND As Integer = 0
    Public pvt_TX_RX_TRX As Integer = 0
    Public pvt_NUM_CHANNELS As Integer = 0
    Public pvt_RSV_CHIP_ID_VER As Integer = 0
    ''' <summary>
    ''' Clock-control group. Its reserved field is named RSV_CLK_CTRL both here and in
    ''' settingsFileFields.
    ''' </summary>
    Public pvt_RSV_CLK_CTRL As Integer = 0
    Public pvt_BASE_CLK_CTRL As Integer = 0
    Public pvt_ADC_CLK_HIGH As Integer = 0
    Public pvt_ADC_CLK_LOW As Integer = 0
    ''' <summary>
    ''' In settingsFileFields the matching entry is spelled RSV_ADC_CTRL, without the trailing 2.
    ''' Lookups that add the pvt_ prefix by name will not pair these two.
    ''' </summary>
    Public pvt_RSV_ADC_CTRL2 As Integer = 0
    Public pvt_OSC_FREQ As Integer = 0
    Public pvt_OSC_EN As Integer = 0
    ''' <summary>
    ''' Single TEST_MUX selector, separate from the sixteen numbered TEST_MUXn fields below.
    ''' </summary>
    Public pvt_TEST_MUX As Integer = 0
    Public pvt_TEMP As Integer = 0
    ''' <summary>
    ''' PDET flags are declared from 8 down to 1, the same descending order used in
    ''' settingsFileFields.
    ''' </summary>
    Public pvt_PDET_8 As Integer = 0
    Public pvt_PDET_7 As Integer = 0
    Public pvt_PDET_6 As Integer = 0
    Public pvt_PDET_5 As Integer = 0
    Public pvt_PDET_4 As Integer = 0
    Public pvt_PDET_3 As Integer = 0
    Public pvt_PDET_2 As Integer = 0
    Public pvt_PDET_1 As Integer = 0
    ''' <summary>
    ''' The settings-file entry for this field is TEST_CTRL_RSV, with the words in a different order
    ''' than this field's suffix.
    ''' </summary>
    Public pvt_RSV_TEST_CTRL As Integer = 0
    Public pvt_SRAM_DONE As Integer = 0
    Public pvt_SRAM_ERR As Integer = 0
    Public pvt_IO_TEST As Integer = 0
    Public pvt_SRAM_CRC As Integer = 0
    Public pvt_SRAM_BIST As Integer = 0
    Public pvt_SRAM_INIT As Integer = 0
    ''' <summary>
    ''' Cached CRC result. Its register address is REG_CRC_RESULT_ADDR, 8.
    ''' </summary>
    Public pvt_CRC_RESULT As Integer = 0
    ''' <summary>
    ''' The sixteen TEST_MUX fields are also declared in descending order, 16 to 1, matching
    ''' settingsFileFields.
    ''' </summary>
    Public pvt_TEST_MUX16 As Integer = 0
    Public pvt_TEST_MUX15 As Integer = 0
    Public pvt_TEST_MUX14 As Integer = 0
    Public pvt_TEST_MUX13 As Integer = 0
    Public pvt_TEST_MUX12 As Integer = 0
    Public pvt_TEST_MUX11 As Integer = 0
    Public pvt_TEST_MUX10 As Integer = 0
    Public pvt_TEST_MUX9 As Integer = 0
    Public pvt_TEST_MUX8 As Integer = 0
    Public pvt_TEST_MUX7 As Integer = 0
    Public pvt_TEST_MUX6 As Integer = 0
    Public pvt_TEST_MUX5 As Integer = 0
    Public pvt_TEST_MUX4 As Integer = 0
    Public pvt_TEST_MUX3 As Integer = 0
    Public pvt_TEST_MUX2 As Integer = 0
    Public pvt_TEST_MUX1 As Integer = 0
    ''' <summary>
    ''' ADC test group: reserved bits, analog-out select and enable, TD_LSB, chopper enable and
    ''' ADC_I_X2.
    ''' </summary>
    Public pvt_RSV_ADC_TEST As Integer = 0
    Public pvt_AOUT_SEL As Integer = 0
    Public pvt_AOUT_EN As Integer = 0
    Public pvt_TD_LSB As Integer = 0
    Public pvt_CHOPPER_EN As Integer = 0
    Public pvt_ADC_I_X2 As Integer = 0
    ''' <summary>
    ''' Each measured value has a triplet of reserved bits, a done flag and data. Here that is the
    ''' temperature, which corresponds to REG_TEMP_DATA_ADDR (11).
    ''' </summary>
    Public pvt_RSV_TEMP As Integer = 0
    Public pvt_ADC_DONE_TEMP As Integer = 0
    Public pvt_DATA_TEMP As Integer = 0
    ''' <summary>
    ''' For indices 1 to 8 the PDET and TMUX triplets alternate: PDET_1, TMUX_1, PDET_2, TMUX_2 and
    ''' so on. The settings-file list uses the same interleaving.
    ''' </summary>
    Public pvt_RSV_PDET_1 As Integer = 0
    Public pvt_ADC_DONE_PDET_1 As Integer = 0
    Public pvt_DATA_PDET_1 As Integer = 0
    Public pvt_RSV_TMUX_1 As Integer = 0
    Public pvt_ADC_DONE_TMUX_1 As Integer = 0
    ''' <summary>
    ''' Data for TMUX_DATA_1, whose register is at 20.
    ''' </summary>
    Public pvt_DATA_TMUX_1 As Integer = 0
    Public pvt_RSV_PDET_2 As Integer = 0
    Public pvt_ADC_DONE_PDET_2 As Integer = 0
    Public pvt_DATA_PDET_2 As Integer = 0
    Public pvt_RSV_TMUX_2 As Integer = 0
    Public pvt_ADC_DONE_TMUX_2 As Integer = 0
    Public pvt_DATA_TMUX_2 As Integer = 0
    Public pvt_RSV_PDET_3 As Integer = 0
    Public pvt_ADC_DONE_PDET_3 As Integer = 0
    Public pvt_DATA_PDET_3 As Integer = 0
    Public pvt_RSV_TMUX_3 As Integer = 0
    Public pvt_ADC_DONE_TMUX_3 As Integer = 0
    Public pvt_DATA_TMUX_3 As Integer = 0
    Public pvt_RSV_PDET_4 As Integer = 0
    Public pvt_ADC_DONE_PDET_4 As Integer = 0
    Public pvt_DATA_PDET_4 As Integer = 0
    Public pvt_RSV_TMUX_4 As Integer = 0
    Public pvt_ADC_DONE_TMUX_4 As Integer = 0
    Public pvt_DATA_TMUX_4 As Integer = 0
    Public pvt_RSV_PDET_5 As Integer = 0
    Public pvt_ADC_DONE_PDET_5 As Integer = 0
    Public pvt_DATA_PDET_5 As Integer = 0
    Public pvt_RSV_TMUX_5 As Integer = 0
    Public pvt_ADC_DONE_TMUX_5 As Integer = 0
    Public pvt_DATA_TMUX_5 As Integer = 0
    Public pvt_RSV_PDET_6 As Integer = 0
    Public pvt_ADC_DONE_PDET_6 As Integer = 0
    Public pvt_DATA_PDET_6 As Integer = 0
    Public pvt_RSV_TMUX_6 As Integer = 0
    Public pvt_ADC_DONE_TMUX_6 As Integer = 0
    Public pvt_DATA_TMUX_6 As Integer = 0
    Public pvt_RSV_PDET_7 As Integer = 0
    Public pvt_ADC_DONE_PDET_7 As Integer = 0
    Public pvt_DATA_PDET_7 As Integer = 0
    Public pvt_RSV_TMUX_7 As Integer = 0
    Public pvt_ADC_DONE_TMUX_7 As Integer = 0
    Public pvt_DATA_TMUX_7 As Integer = 0
    Public pvt_RSV_PDET_8 As Integer = 0
    Public pvt_ADC_DONE_PDET_8 As Integer = 0
    ''' <summary>
    ''' Data for PDET 8, the last PDET triplet. After this point only TMUX triplets remain.
    ''' </summary>
    Public pvt_DATA_PDET_8 As Integer = 0
    Public pvt_RSV_TMUX_8 As Integer = 0
    Public pvt_ADC_DONE_TMUX_8 As Integer = 0
    Public pvt_DATA_TMUX_8 As Integer = 0
    ''' <summary>
    ''' TMUX 9 to 16 have no PDET partner, so these triplets follow each other directly. TMUX_16's
    ''' register is at 35.
    ''' </summary>
    Public pvt_RSV_TMUX_9 As Integer = 0
    Public pvt_ADC_DONE_TMUX_9 As Integer = 0
    Public pvt_DATA_TMUX_9 As Integer = 0
    Public pvt_RSV_TMUX_10 As Integer = 0
    Public pvt_ADC_DONE_TMUX_10 As Integer = 0
    Public pvt_DATA_TMUX_10 As Integer = 0
    Public pvt_RSV_TMUX_11 As Integer = 0
    Public pvt_ADC_DONE_TMUX_11 As Integer = 0
    Public pvt_DATA_TMUX_11 As Integer = 0
    Public pvt_RSV_TMUX_12 As Integer = 0
    Public pvt_ADC_DONE_TMUX_12 As Integer = 0
    Public pvt_DATA_TMUX_12 As Integer = 0
    Public pvt_RSV_TMUX_13 As Integer = 0
    Public pvt_ADC_DONE_TMUX_13 As Integer = 0
    Public pvt_DATA_TMUX_13 As Integer = 0
    Public pvt_RSV_TMUX_14 As Integer = 0
    Public pvt_ADC_DONE_TMUX_14 As Integer = 0
    Public pvt_DATA_TMUX_14 As Integer = 0
    Public pvt_RSV_TMUX_15 As Integer = 0
    Public pvt_ADC_DONE_TMUX_15 As Integer = 0
    Public pvt_DATA_TMUX_15 As Integer = 0
    Public pvt_RSV_TMUX_16 As Integer = 0
    Public pvt_ADC_DONE_TMUX_16 As Integer = 0
    ''' <summary>
    ''' Last TMUX data field. It corresponds to address 19 + 16 = 35.
    ''' </summary>
    Public pvt_DATA_TMUX_16 As Integer = 0
    Public pvt_PA_BIAS_1 As Integer = 0
    Public pvt_DR_BIAS_1 As Integer = 0
    Public pvt_PS_BIAS_1 As Integer = 0
    Public pvt_VGA1_BIAS_1 As Integer = 0
    ''' <summary>
    ''' The first five fields of a channel group share the CH_BIAS name prefix with
    ''' REG_CH_BIAS_n_ADDR (37 for channel 1).
    ''' </summary>
    Public pvt_CH_BIAS_1 As Integer = 0
    Public pvt_PA_MODE_1 As Integer = 0
    Public pvt_RSV_CTRL_1 As Integer = 0
    Public pvt_PA_PT_BG_1 As Integer = 0
    ''' <summary>
    ''' DR_SET is split across fields. The low part is here, and DR_SET_MSB_n and DR_MSB_VGA_SET_n
    ''' appear later in the group. Any code that combines or splits the value must treat them as a
    ''' set.
    ''' </summary>
    Public pvt_DR_SET_LSB_1 As Integer = 0
    Public pvt_PS_MODE_1 As Integer = 0
    Public pvt_PS_TRIM_1 As Integer = 0
    Public pvt_CH_MODE_1 As Integer = 0
    Public pvt_DR_MODE_1 As Integer = 0
    Public pvt_VGA1_MODE_1 As Integer = 0
    Public pvt_PA_EN_1 As Integer = 0
    Public pvt_DR_EN_1 As Integer = 0
    Public pvt_PS_EN_1 As Integer = 0
    Public pvt_VGA1_EN_1 As Integer = 0
    ''' <summary>
    ''' Start of the SET-related fields for channel 1, which line up by name with REG_CH_SET_1_ADDR
    ''' (39).
    ''' </summary>
    Public pvt_PS_SET_1 As Integer = 0
    Public pvt_DR_SET_MSB_1 As Integer = 0
    ''' <summary>
    ''' DR_MSB_VGA_SET_n has a cache field in every channel but no matching entry in
    ''' settingsFileFields. Code driven by that list will not reach it.
    ''' </summary>
    Public pvt_DR_MSB_VGA_SET_1 As Integer = 0
    Public pvt_VGA_SET_1 As Integer = 0
    ''' <summary>
    ''' Channel power-down, followed by the reserved MISC_CTRL bits. REG_CH_MISC_CTRL_1_ADDR is 40.
    ''' </summary>
    Public pvt_CH_PWD_1 As Integer = 0
    Public pvt_RSV_MISC_CTRL_1 As Integer = 0
    ''' <summary>
    ''' PDET control fields for channel 1, which line up by name with REG_PDET_CTRL_1_ADDR (41).
    ''' </summary>
    Public pvt_RSV_PDET_CTRL_1 As Integer = 0
    Public pvt_PDET_ATEST_1 As Integer = 0
    Public pvt_PDET_VCM_BIAS_1 As Integer = 0
    Public pvt_PDET_IBIAS_1 As Integer = 0
    Public pvt_PDET_EN_1 As Integer = 0
    ''' <summary>
    ''' Channel 1's spare field. Its register name pairs with REG_CH_SPARE1_1_ADDR (42).
    ''' </summary>
    Public pvt_RSV_SPARE_1 As Integer = 0
    ''' <summary>
    ''' Channel 2 repeats the same 30-field layout. Its register window is 45 to 52.
    ''' </summary>
    Public pvt_PA_BIAS_2 As Integer = 0
    Public pvt_DR_BIAS_2 As Integer = 0
    Public pvt_PS_BIAS_2 As Integer = 0
    Public pvt_VGA1_BIAS_2 As Integer = 0
    Public pvt_CH_BIAS_2 As Integer = 0
    Public pvt_PA_MODE_2 As Integer = 0
    Public pvt_RSV_CTRL_2 As Integer = 0
    Public pvt_PA_PT_BG_2 As Integer = 0
    Public pvt_DR_SET_LSB_2 As Integer = 0
    Public pvt_PS_MODE_2 As Integer = 0
    Public pvt_PS_TRIM_2 As Integer = 0
    Public pvt_CH_MODE_2 As Integer = 0
    Public pvt_DR_MODE_2 As Integer = 0
    Public pvt_VGA1_MODE_2 As Integer = 0
    Public pvt_PA_EN_2 As Integer = 0
    Public pvt_DR_EN_2 As Integer = 0
    Public pvt_PS_EN_2 As Integer = 0
    Public pvt_VGA1_EN_2 As Integer = 0
    Public pvt_PS_SET_2 As Integer = 0
    Public pvt_DR_SET_MSB_2 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_2 As Integer = 0
    Public pvt_VGA_SET_2 As Integer = 0
    Public pvt_CH_PWD_2 As Integer = 0
    Public pvt_RSV_MISC_CTRL_2 As Integer = 0
    Public pvt_RSV_PDET_CTRL_2 As Integer = 0
    Public pvt_PDET_ATEST_2 As Integer = 0
    Public pvt_PDET_VCM_BIAS_2 As Integer = 0
    Public pvt_PDET_IBIAS_2 As Integer = 0
    Public pvt_PDET_EN_2 As Integer = 0
    Public pvt_RSV_SPARE_2 As Integer = 0
    ''' <summary>
    ''' Channel 3 repeats the same 30-field layout. Its register window is 53 to 60.
    ''' </summary>
    Public pvt_PA_BIAS_3 As Integer = 0
    Public pvt_DR_BIAS_3 As Integer = 0
    Public pvt_PS_BIAS_3 As Integer = 0
    Public pvt_VGA1_BIAS_3 As Integer = 0
    Public pvt_CH_BIAS_3 As Integer = 0
    Public pvt_PA_MODE_3 As Integer = 0
    Public pvt_RSV_CTRL_3 As Integer = 0
    Public pvt_PA_PT_BG_3 As Integer = 0
    Public pvt_DR_SET_LSB_3 As Integer = 0
    Public pvt_PS_MODE_3 As Integer = 0
    Public pvt_PS_TRIM_3 As Integer = 0
    Public pvt_CH_MODE_3 As Integer = 0
    Public pvt_DR_MODE_3 As Integer = 0
    Public pvt_VGA1_MODE_3 As Integer = 0
    Public pvt_PA_EN_3 As Integer = 0
    Public pvt_DR_EN_3 As Integer = 0
    Public pvt_PS_EN_3 As Integer = 0
    Public pvt_VGA1_EN_3 As Integer = 0
    Public pvt_PS_SET_3 As Integer = 0
    Public pvt_DR_SET_MSB_3 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_3 As Integer = 0
    Public pvt_VGA_SET_3 As Integer = 0
    Public pvt_CH_PWD_3 As Integer = 0
    Public pvt_RSV_MISC_CTRL_3 As Integer = 0
    Public pvt_RSV_PDET_CTRL_3 As Integer = 0
    Public pvt_PDET_ATEST_3 As Integer = 0
    Public pvt_PDET_VCM_BIAS_3 As Integer = 0
    Public pvt_PDET_IBIAS_3 As Integer = 0
    Public pvt_PDET_EN_3 As Integer = 0
    Public pvt_RSV_SPARE_3 As Integer = 0
    ''' <summary>
    ''' Channel 4 repeats the same 30-field layout. Its register window is 61 to 68.
    ''' </summary>
    Public pvt_PA_BIAS_4 As Integer = 0
    Public pvt_DR_BIAS_4 As Integer = 0
    Public pvt_PS_BIAS_4 As Integer = 0
    Public pvt_VGA1_BIAS_4 As Integer = 0
    Public pvt_CH_BIAS_4 As Integer = 0
    Public pvt_PA_MODE_4 As Integer = 0
    Public pvt_RSV_CTRL_4 As Integer = 0
    Public pvt_PA_PT_BG_4 As Integer = 0
    Public pvt_DR_SET_LSB_4 As Integer = 0
    Public pvt_PS_MODE_4 As Integer = 0
    Public pvt_PS_TRIM_4 As Integer = 0
    Public pvt_CH_MODE_4 As Integer = 0
    Public pvt_DR_MODE_4 As Integer = 0
    Public pvt_VGA1_MODE_4 As Integer = 0
    Public pvt_PA_EN_4 As Integer = 0
    Public pvt_DR_EN_4 As Integer = 0
    Public pvt_PS_EN_4 As Integer = 0
    Public pvt_VGA1_EN_4 As Integer = 0
    Public pvt_PS_SET_4 As Integer = 0
    Public pvt_DR_SET_MSB_4 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_4 As Integer = 0
    Public pvt_VGA_SET_4 As Integer = 0
    Public pvt_CH_PWD_4 As Integer = 0
    Public pvt_RSV_MISC_CTRL_4 As Integer = 0
    Public pvt_RSV_PDET_CTRL_4 As Integer = 0
    Public pvt_PDET_ATEST_4 As Integer = 0
    Public pvt_PDET_VCM_BIAS_4 As Integer = 0
    Public pvt_PDET_IBIAS_4 As Integer = 0
    Public pvt_PDET_EN_4 As Integer = 0
    Public pvt_RSV_SPARE_4 As Integer = 0
    ''' <summary>
    ''' Channel 5 repeats the same 30-field layout. Its register window is 69 to 76.
    ''' </summary>
    Public pvt_PA_BIAS_5 As Integer = 0
    Public pvt_DR_BIAS_5 As Integer = 0
    Public pvt_PS_BIAS_5 As Integer = 0
    Public pvt_VGA1_BIAS_5 As Integer = 0
    Public pvt_CH_BIAS_5 As Integer = 0
    Public pvt_PA_MODE_5 As Integer = 0
    Public pvt_RSV_CTRL_5 As Integer = 0
    Public pvt_PA_PT_BG_5 As Integer = 0
    Public pvt_DR_SET_LSB_5 As Integer = 0
    Public pvt_PS_MODE_5 As Integer = 0
    Public pvt_PS_TRIM_5 As Integer = 0
    Public pvt_CH_MODE_5 As Integer = 0
    Public pvt_DR_MODE_5 As Integer = 0
    Public pvt_VGA1_MODE_5 As Integer = 0
    Public pvt_PA_EN_5 As Integer = 0
    Public pvt_DR_EN_5 As Integer = 0
    Public pvt_PS_EN_5 As Integer = 0
    Public pvt_VGA1_EN_5 As Integer = 0
    Public pvt_PS_SET_5 As Integer = 0
    Public pvt_DR_SET_MSB_5 As Integer = 0
    ''' <summary>
    ''' From channel 5 on, VGA_SET_n is declared before DR_MSB_VGA_SET_n, the reverse of channels 1
    ''' to 4. Declaration order of fields does not change their values.
    ''' </summary>
    Public pvt_VGA_SET_5 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_5 As Integer = 0
    Public pvt_CH_PWD_5 As Integer = 0
    Public pvt_RSV_MISC_CTRL_5 As Integer = 0
    Public pvt_RSV_PDET_CTRL_5 As Integer = 0
    Public pvt_PDET_ATEST_5 As Integer = 0
    Public pvt_PDET_VCM_BIAS_5 As Integer = 0
    Public pvt_PDET_IBIAS_5 As Integer = 0
    Public pvt_PDET_EN_5 As Integer = 0
    Public pvt_RSV_SPARE_5 As Integer = 0
    ''' <summary>
    ''' Channel 6 repeats the same 30-field layout. Its register window is 77 to 84.
    ''' </summary>
    Public pvt_PA_BIAS_6 As Integer = 0
    Public pvt_DR_BIAS_6 As Integer = 0
    Public pvt_PS_BIAS_6 As Integer = 0
    Public pvt_VGA1_BIAS_6 As Integer = 0
    Public pvt_CH_BIAS_6 As Integer = 0
    Public pvt_PA_MODE_6 As Integer = 0
    Public pvt_RSV_CTRL_6 As Integer = 0
    Public pvt_PA_PT_BG_6 As Integer = 0
    Public pvt_DR_SET_LSB_6 As Integer = 0
    Public pvt_PS_MODE_6 As Integer = 0
    Public pvt_PS_TRIM_6 As Integer = 0
    Public pvt_CH_MODE_6 As Integer = 0
    Public pvt_DR_MODE_6 As Integer = 0
    Public pvt_VGA1_MODE_6 As Integer = 0
    Public pvt_PA_EN_6 As Integer = 0
    Public pvt_DR_EN_6 As Integer = 0
    Public pvt_PS_EN_6 As Integer = 0
    Public pvt_VGA1_EN_6 As Integer = 0
    Public pvt_PS_SET_6 As Integer = 0
    Public pvt_DR_SET_MSB_6 As Integer = 0
    Public pvt_VGA_SET_6 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_6 As Integer = 0
    Public pvt_CH_PWD_6 As Integer = 0
    Public pvt_RSV_MISC_CTRL_6 As Integer = 0
    Public pvt_RSV_PDET_CTRL_6 As Integer = 0
    Public pvt_PDET_ATEST_6 As Integer = 0
    Public pvt_PDET_VCM_BIAS_6 As Integer = 0
    Public pvt_PDET_IBIAS_6 As Integer = 0
    Public pvt_PDET_EN_6 As Integer = 0
    Public pvt_RSV_SPARE_6 As Integer = 0
    ''' <summary>
    ''' Channel 7 repeats the same 30-field layout. Its register window is 85 to 92.
    ''' </summary>
    Public pvt_PA_BIAS_7 As Integer = 0
    Public pvt_DR_BIAS_7 As Integer = 0
    Public pvt_PS_BIAS_7 As Integer = 0
    Public pvt_VGA1_BIAS_7 As Integer = 0
    Public pvt_CH_BIAS_7 As Integer = 0
    Public pvt_PA_MODE_7 As Integer = 0
    Public pvt_RSV_CTRL_7 As Integer = 0
    Public pvt_PA_PT_BG_7 As Integer = 0
    Public pvt_DR_SET_LSB_7 As Integer = 0
    Public pvt_PS_MODE_7 As Integer = 0
    Public pvt_PS_TRIM_7 As Integer = 0
    Public pvt_CH_MODE_7 As Integer = 0
    Public pvt_DR_MODE_7 As Integer = 0
    Public pvt_VGA1_MODE_7 As Integer = 0
    Public pvt_PA_EN_7 As Integer = 0
    Public pvt_DR_EN_7 As Integer = 0
    Public pvt_PS_EN_7 As Integer = 0
    Public pvt_VGA1_EN_7 As Integer = 0
    Public pvt_PS_SET_7 As Integer = 0
    Public pvt_DR_SET_MSB_7 As Integer = 0
    Public pvt_VGA_SET_7 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_7 As Integer = 0
    Public pvt_CH_PWD_7 As Integer = 0
    Public pvt_RSV_MISC_CTRL_7 As Integer = 0
    Public pvt_RSV_PDET_CTRL_7 As Integer = 0
    Public pvt_PDET_ATEST_7 As Integer = 0
    Public pvt_PDET_VCM_BIAS_7 As Integer = 0
    Public pvt_PDET_IBIAS_7 As Integer = 0
    Public pvt_PDET_EN_7 As Integer = 0
    Public pvt_RSV_SPARE_7 As Integer = 0
    ''' <summary>
    ''' Channel 8 repeats the same 30-field layout. Its register window is 93 to 100.
    ''' </summary>
    Public pvt_PA_BIAS_8 As Integer = 0
    Public pvt_DR_BIAS_8 As Integer = 0
    Public pvt_PS_BIAS_8 As Integer = 0
    Public pvt_VGA1_BIAS_8 As Integer = 0
    Public pvt_CH_BIAS_8 As Integer = 0
    Public pvt_PA_MODE_8 As Integer = 0
    Public pvt_RSV_CTRL_8 As Integer = 0
    Public pvt_PA_PT_BG_8 As Integer = 0
    Public pvt_DR_SET_LSB_8 As Integer = 0
    Public pvt_PS_MODE_8 As Integer = 0
    Public pvt_PS_TRIM_8 As Integer = 0
    Public pvt_CH_MODE_8 As Integer = 0
    Public pvt_DR_MODE_8 As Integer = 0
    Public pvt_VGA1_MODE_8 As Integer = 0
    Public pvt_PA_EN_8 As Integer = 0
    Public pvt_DR_EN_8 As Integer = 0
    Public pvt_PS_EN_8 As Integer = 0
    Public pvt_VGA1_EN_8 As Integer = 0
    Public pvt_PS_SET_8 As Integer = 0
    Public pvt_DR_SET_MSB_8 As Integer = 0
    Public pvt_VGA_SET_8 As Integer = 0
    Public pvt_DR_MSB_VGA_SET_8 As Integer = 0
    Public pvt_CH_PWD_8 As Integer = 0
    Public pvt_RSV_MISC_CTRL_8 As Integer = 0
    Public pvt_RSV_PDET_CTRL_8 As Integer = 0
    Public pvt_PDET_ATEST_8 As Integer = 0
    Public pvt_PDET_VCM_BIAS_8 As Integer = 0
    Public pvt_PDET_IBIAS_8 As Integer = 0
    Public pvt_PDET_EN_8 As Integer = 0
    Public pvt_RSV_SPARE_8 As Integer = 0
    ''' <summary>
    ''' One reserved spare per channel. Each pairs by name with REG_COMM_SPARE_n_ADDR, 36 + 8n.
    ''' </summary>
    Public pvt_RSV_COMM_SPARE_1 As Integer = 0
    Public pvt_RSV_COMM_SPARE_2 As Integer = 0
    Public pvt_RSV_COMM_SPARE_3 As Integer = 0
    Public pvt_RSV_COMM_SPARE_4 As Integer = 0
    Public pvt_RSV_COMM_SPARE_5 As Integer = 0
    Public pvt_RSV_COMM_SPARE_6 As Integer = 0
    Public pvt_RSV_COMM_SPARE_7 As Integer = 0
    Public pvt_RSV_COMM_SPARE_8 As Integer = 0
    ''' <summary>
    ''' PCM control fields (reserved bits, clock divider, channel select, start). They pair with
    ''' REG_PCM_CTRL_ADDR at 101.
    ''' </summary>
    Public pvt_RSV_PCM_CTRL As Integer = 0
    Public pvt_PCM_CLK_DIV As Integer = 0
    Public pvt_PCM_CH_SEL As Integer = 0
    Public pvt_PCM_START As Integer = 0
    ''' <summary>
    ''' Each PCM data register has a reserved part and a data part. The three pairs correspond to
    ''' addresses 102 to 104.
    ''' </summary>
    Public pvt_RSV_PCM_DATA_1 As Integer = 0
    Public pvt_PCM_DATA_1 As Integer = 0
    Public pvt_RSV_PCM_DATA_2 As Integer = 0
    Public pvt_PCM_DATA_2 As Integer = 0
    Public pvt_RSV_PCM_DATA_3 As Integer = 0
    ''' <summary>
    ''' Last cache field. It is also the last name in settingsFileFields.
    ''' </summary>
    Public pvt_PCM_DATA_3 As Integer = 0

    ''' <summary>
    ''' Off by default. It is a public flag that any caller can switch on.
    ''' </summary>
    Public READBACK_EVERY_WRITE As Boolean = False
    ' Chip address of a device on the SPI bus
    Public chipAddress As Integer = 0
    ' Chip select line of device on the SPI bus
    ' chipSelect variable may have the value
    ' Cs0
    ' Cs1
    ' Cs2
    ' BothCs0AndCs1
    ' BothCs0AndCs2
    ' AllCs - 
    ' Consult the enum ChipSelect
    Public chipSelect As ChipSelect = ChipSelect.Cs0


    ' Create reference to settings file variables and matching property names
    Public settingsFileFields As New List(Of String) From {"RSV_GLOBAL", "GLOBAL_PWD", "SCAN_MODE", "SA_INDEX", "RSV_PTAT_15_12", "MB_PT2_SLOPE", "MB_PT2_EN", "MB_PT_ADJ", "RSV_PTAT_4", "MB_EN", "RSV_PTAT_2", "MB_BG_SEL", "MB_R_SEL", "SCRATCH", "ACTIVE_MODE", "ACTIVE_LUT_STATE", "RSV_ACTIVE", "MASK_VER", "CHIP_ID", "FREQ_BAND", "TX_RX_TRX", "NUM_CHANNELS", "RSV_CHIP_ID_VER", "RSV_CLK_CTRL", "BASE_CLK_CTRL", "ADC_CLK_HIGH", "ADC_CLK_LOW", "RSV_ADC_CTRL", "OSC_FREQ", "OSC_EN", "TEST_MUX", "TEMP", "PDET_8", "PDET_7", "PDET_6", "PDET_5", "PDET_4", "PDET_3", "PDET_2", "PDET_1", "TEST_CTRL_RSV", "SRAM_DONE", "SRAM_ERR", "IO_TEST", "SRAM_CRC", "SRAM_BIST", "SRAM_INIT", "CRC_RESULT", "TEST_MUX16", "TEST_MUX15", "TEST_MUX14", "TEST_MUX13", "TEST_MUX12", "TEST_MUX11", "TEST_MUX10", "TEST_MUX9", "TEST_MUX8", "TEST_MUX7", "TEST_MUX6", "TEST_MUX5", "TEST_MUX4", "TEST_MUX3", "TEST_MUX2", "TEST_MUX1", "RSV_ADC_TEST", "AOUT_SEL", "AOUT_EN", "TD_LSB", "CHOPPER_EN", "ADC_I_X2", "RSV_TEMP", "ADC_DONE_TEMP", "DATA_TEMP", "RSV_PDET_1", "ADC_DONE_PDET_1", "DATA_PDET_1", "RSV_TMUX_1", "ADC_DONE_TMUX_1", "DATA_TMUX_1", "RSV_PDET_2", "ADC_DONE_PDET_2", "DATA_PDET_2", "RSV_TMUX_2", "ADC_DONE_TMUX_2", "DATA_TMUX_2", "RSV_PDET_3", "ADC_DONE_PDET_3", "DATA_PDET_3", "RSV_TMUX_3", "ADC_DONE_TMUX_3", "DATA_TMUX_3", "RSV_PDET_4", "ADC_DONE_PDET_4", "DATA_PDET_4", "RSV_TMUX_4", "ADC_DONE_TMUX_4", "DATA_TMUX_4", "RSV_PDET_5", "ADC_DONE_PDET_5", "DATA_PDET_5", "RSV_TMUX_5", "ADC_DONE_TMUX_5", "DATA_TMUX_5", "RSV_PDET_6", "ADC_DONE_PDET_6", "DATA_PDET_6", "RSV_TMUX_6", "ADC_DONE_TMUX_6", "DATA_TMUX_6", "RSV_PDET_7", "ADC_DONE_PDET_7", "DATA_PDET_7", "RSV_TMUX_7", "ADC_DONE_TMUX_7", "DATA_TMUX_7", "RSV_PDET_8", "ADC_DONE_PDET_8", "DATA_PDET_8", "RSV_TMUX_8", "ADC_DONE_TMUX_8", "DATA_TMUX_8", "RSV_TMUX_9", "ADC_DONE_TMUX_9", "DATA_TMUX_9", "RSV_TMUX_10", "ADC_DONE_TMUX_10", "DATA_TMUX_10", "RSV_TMUX_11", "ADC_DONE_TMUX_11", "DATA_TMUX_11", "RSV_TMUX_12", "ADC_DONE_TMUX_12", "DATA_TMUX_12", "RSV_TMUX_13", "ADC_DONE_TMUX_13", "DATA_TMUX_13", "RSV_TMUX_14", "ADC_DONE_TMUX_14", "DATA_TMUX_14", "RSV_TMUX_15", "ADC_DONE_TMUX_15", "DATA_TMUX_15", "RSV_TMUX_16", "ADC_DONE_TMUX_16", "DATA_TMUX_16", "PA_BIAS_1", "DR_BIAS_1", "PS_BIAS_1", "VGA1_BIAS_1", "CH_BIAS_1", "PA_MODE_1", "RSV_CTRL_1", "PA_PT_BG_1", "DR_SET_LSB_1", "PS_MODE_1", "PS_TRIM_1", "CH_MODE_1", "DR_MODE_1", "VGA1_MODE_1", "PA_EN_1", "DR_EN_1", "PS_EN_1", "VGA1_EN_1", "PS_SET_1", "DR_SET_MSB_1", "VGA_SET_1", "CH_PWD_1", "RSV_MISC_CTRL_1", "RSV_PDET_CTRL_1", "PDET_ATEST_1", "PDET_VCM_BIAS_1", "PDET_IBIAS_1", "PDET_EN_1", "RSV_SPARE_1", "PA_BIAS_2", "DR_BIAS_2", "PS_BIAS_2", "VGA1_BIAS_2", "CH_BIAS_2", "PA_MODE_2", "RSV_CTRL_2", "PA_PT_BG_2", "DR_SET_LSB_2", "PS_MODE_2", "PS_TRIM_2", "CH_MODE_2", "DR_MODE_2", "VGA1_MODE_2", "PA_EN_2", "DR_EN_2", "PS_EN_2", "VGA1_EN_2", "PS_SET_2", "DR_SET_MSB_2", "VGA_SET_2", "CH_PWD_2", "RSV_MISC_CTRL_2", "RSV_PDET_CTRL_2", "PDET_ATEST_2", "PDET_VCM_BIAS_2", "PDET_IBIAS_2", "PDET_EN_2", "RSV_SPARE_2", "PA_BIAS_3", "DR_BIAS_3", "PS_BIAS_3", "VGA1_BIAS_3", "CH_BIAS_3", "PA_MODE_3", "RSV_CTRL_3", "PA_PT_BG_3", "DR_SET_LSB_3", "PS_MODE_3", "PS_TRIM_3", "CH_MODE_3", "DR_MODE_3", "VGA1_MODE_3", "PA_EN_3", "DR_EN_3", "PS_EN_3", "VGA1_EN_3", "PS_SET_3", "DR_SET_MSB_3", "VGA_SET_3", "CH_PWD_3", "RSV_MISC_CTRL_3", "RSV_PDET_CTRL_3", "PDET_ATEST_3", "PDET_VCM_BIAS_3", "PDET_IBIAS_3", "PDET_EN_3", "RSV_SPARE_3", "PA_BIAS_4", "DR_BIAS_4", "PS_BIAS_4", "VGA1_BIAS_4", "CH_BIAS_4", "PA_MODE_4", "RSV_CTRL_4", "PA_PT_BG_4", "DR_SET_LSB_4", "PS_MODE_4", "PS_TRIM_4", "CH_MODE_4", "DR_MODE_4", "VGA1_MODE_4", "PA_EN_4", "DR_EN_4", "PS_EN_4", "VGA1_EN_4", "PS_SET_4", "DR_SET_MSB_4", "VGA_SET_4", "CH_PWD_4", "RSV_MISC_CTRL_4", "RSV_PDET_CTRL_4", "PDET_ATEST_4", "PDET_VCM_BIAS_4", "PDET_IBIAS_4", "PDET_EN_4", "RSV_SPARE_4", "PA_BIAS_5", "DR_BIAS_5", "PS_BIAS_5", "VGA1_BIAS_5", "CH_BIAS_5", "PA_MODE_5", "RSV_CTRL_5", "PA_PT_BG_5", "DR_SET_LSB_5", "PS_MODE_5", "PS_TRIM_5", "CH_MODE_5", "DR_MODE_5", "VGA1_MODE_5", "PA_EN_5", "DR_EN_5", "PS_EN_5", "VGA1_EN_5", "PS_SET_5", "DR_SET_MSB_5", "VGA_SET_5", "CH_PWD_5", "RSV_MISC_CTRL_5", "RSV_PDET_CTRL_5", "PDET_ATEST_5", "PDET_VCM_BIAS_5", "PDET_IBIAS_5", "PDET_EN_5", "RSV_SPARE_5", "PA_BIAS_6", "DR_BIAS_6", "PS_BIAS_6", "VGA1_BIAS_6", "CH_BIAS_6", "PA_MODE_6", "RSV_CTRL_6", "PA_PT_BG_6", "DR_SET_LSB_6", "PS_MODE_6", "PS_TRIM_6", "CH_MODE_6", "DR_MODE_6", "VGA1_MODE_6", "PA_EN_6", "DR_EN_6", "PS_EN_6", "VGA1_EN_6", "PS_SET_6", "DR_SET_MSB_6", "VGA_SET_6", "CH_PWD_6", "RSV_MISC_CTRL_6", "RSV_PDET_CTRL_6", "PDET_ATEST_6", "PDET_VCM_BIAS_6", "PDET_IBIAS_6", "PDET_EN_6", "RSV_SPARE_6", "PA_BIAS_7", "DR_BIAS_7", "PS_BIAS_7", "VGA1_BIAS_7", "CH_BIAS_7", "PA_MODE_7", "RSV_CTRL_7", "PA_PT_BG_7", "DR_SET_LSB_7", "PS_MODE_7", "PS_TRIM_7", "CH_MODE_7", "DR_MODE_7", "VGA1_MODE_7", "PA_EN_7", "DR_EN_7", "PS_EN_7", "VGA1_EN_7", "PS_SET_7", "DR_SET_MSB_7", "VGA_SET_7", "CH_PWD_7", "RSV_MISC_CTRL_7", "RSV_PDET_CTRL_7", "PDET_ATEST_7", "PDET_VCM_BIAS_7", "PDET_IBIAS_7", "PDET_EN_7", "RSV_SPARE_7", "PA_BIAS_8", "DR_BIAS_8", "PS_BIAS_8", "VGA1_BIAS_8", "CH_BIAS_8", "PA_MODE_8", "RSV_CTRL_8", "PA_PT_BG_8", "DR_SET_LSB_8", "PS_MODE_8", "PS_TRIM_8", "CH_MODE_8", "DR_MODE_8", "VGA1_MODE_8", "PA_EN_8", "DR_EN_8", "PS_EN_8", "VGA1_EN_8", "PS_SET_8", "DR_SET_MSB_8", "VGA_SET_8", "CH_PWD_8", "RSV_MISC_CTRL_8", "RSV_PDET_CTRL_8", "PDET_ATEST_8", "PDET_VCM_BIAS_8", "PDET_IBIAS_8", "PDET_EN_8", "RSV_SPARE_8", "RSV_COMM_SPARE_1", "RSV_COMM_SPARE_2", "RSV_COMM_SPARE_3", "RSV_COMM_SPARE_4", "RSV_COMM_SPARE_5", "RSV_COMM_SPARE_6", "RSV_COMM_SPARE_7", "RSV_COMM_SPARE_8", "RSV_PCM_CTRL", "PCM_CLK_DIV", "PCM_CH_SEL", "PCM_START", "RSV_PCM_DATA_1", "PCM_DATA_1", "RSV_PCM_DATA_2", "PCM_DATA_2", "RSV_PCM_DATA_3", "PCM_DATA_3"}

End Class 'F65xx
