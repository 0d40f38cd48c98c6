' Collects the fixed data for a family of 8-channel beamforming ICs behind an FTDI MPSSE SPI link:
' a descriptive text block per part number, the SPI pin bit positions and idle levels, the port
' direction masks and the channel-number constants. It also holds the interface and
' board-configuration fields for two separate links, a main one and a level-shifted one. The class
' implements INotifyPropertyChanged, so bound views can follow property changes. Four register
' events report a written value, a read value, or a failure of either, so listeners can react to
' each outcome on its own.
Imports System.ComponentModel
Imports System.Reflection

Partial Public Class F65xx
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "Device Constants"
    ''' <summary>
    ''' Type value stored next to bindingFlag; the System.Reflection import points to member lookups
    ''' by name on this type.
    ''' </summary>
    Private meType As Type
    ''' <summary>
    ''' Covers instance members of any visibility but no Shared ones, so a lookup with these flags
    ''' reaches private backing fields as well as public properties; dropping NonPublic would hide
    ''' the private ones.
    ''' </summary>
    Private Const bindingFlag As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    ''' <summary>
    ''' Public Const values are copied into referencing assemblies when those are built, so changing
    ''' this needs them rebuilt too.
    ''' </summary>
    Public Const DEBUG As Boolean = True
    ''' <summary>
    ''' Per-bit direction values: a 1 bit makes a pin an output and a 0 bit makes it an input, as
    ''' the port masks below show.
    ''' </summary>
    Public Const DIRECTION_OUTPUT As Byte = 1
    Public Const DIRECTION_INPUT As Byte = 0
    ''' <summary>
    ''' Default SPI clock of 1 MHz, well under the 50 MHz maximum in the info strings.
    ''' </summary>
    Public Const DEFAULT_SPI_MPSSE_CLOCK_RATE_MHZ As Double = 1
    ''' <summary>
    ''' Part name, then vbCrLf, then lines split by vbLf alone; a double vbLf leaves a blank line
    ''' between the supply, SPI and feature groups.
    ''' </summary>
    Public Const F6521R1_DEVICE_INFO As String = "F6521R1" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                                "Ku-Band SATCOM" & vbLf &
                                                "13.75GHz - 14.5GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Same text as F6521R1_DEVICE_INFO except for the name on the first line.
    ''' </summary>
    Public Const F6521_DEVICE_INFO As String = "F6521" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                                "Ku-Band SATCOM" & vbLf &
                                                "13.75GHz - 14.5GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Text of the two F6521 strings without the name line, so "F6521" &amp; vbCrLf &amp;
    ''' F6521x_BASE_INFO gives exactly F6521_DEVICE_INFO.
    ''' </summary>
    Public Const F6521x_BASE_INFO As String = "8-Ch Tx Active Beamforming IC" & vbLf &
                                                "Ku-Band SATCOM" & vbLf &
                                                "13.75GHz - 14.5GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Differs from the F6521 texts only in the band line, 27.5GHz - 31GHz.
    ''' </summary>
    Public Const F6522R1_DEVICE_INFO As String = "F6522R1" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                               "Ku-Band SATCOM" & vbLf &
                                               "27.5GHz - 31GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Matches F6522R1_DEVICE_INFO apart from the name line.
    ''' </summary>
    Public Const F6522_DEVICE_INFO As String = "F6522" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                               "Ku-Band SATCOM" & vbLf &
                                               "27.5GHz - 31GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Name-free F6522 text; prefixing "F6522R1" &amp; vbCrLf rebuilds F6522R1_DEVICE_INFO.
    ''' </summary>
    Public Const F6522x_BASE_INFO As String = "8-Ch Tx Active Beamforming IC" & vbLf &
                                               "Ku-Band SATCOM" & vbLf &
                                               "27.5GHz - 31GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Same text again with the wider 13.75GHz - 17.3GHz band line.
    ''' </summary>
    Public Const F6513_DEVICE_INFO As String = "F6513" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                               "Ku-Band SATCOM" & vbLf &
                                               "13.75GHz - 17.3GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"

    ''' <summary>
    ''' Identical to F6513_DEVICE_INFO after the first line.
    ''' </summary>
    Public Const F6513R1_DEVICE_INFO As String = "F6513R1" & vbCrLf &
                                                "8-Ch Tx Active Beamforming IC" & vbLf &
                                               "Ku-Band SATCOM" & vbLf &
                                               "13.75GHz - 17.3GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"


    ''' <summary>
    ''' Unlike the other two base strings, this one is Private, so it can only be used inside this
    ''' class.
    ''' </summary>
    Private Const F6513x_BASE_INFO As String = "8-Ch Tx Active Beamforming IC" & vbLf &
                                                "Ku-Band SATCOM" & vbLf &
                                               "13.75GHz - 17.3GHz" & vbLf & vbLf &
                                                "Single Supply Operation" & vbLf &
                                                "VDD = 2.1 to 2.5 V" & vbLf & vbLf &
                                                "SPI (Serial Peripheral Interface)" & vbLf &
                                                "5-bit Address" & vbLf &
                                                "50MHz Maximum Clock Rate" & vbLf &
                                                "1.8V Digital Logic" & vbLf & vbLf &
                                                "Integrated Temperature Sensor" & vbLf &
                                                "Integrated RF Power Sensors" & vbLf &
                                                "Programmable Beam-state Memory" & vbLf &
                                                "Fast Beam Steering"
#End Region


#Region "Private member variables"

    ''' <summary>
    ''' Public array left as Nothing until assigned; callers must check it before indexing.
    ''' </summary>
    Public DEVICES() As DeviceOptions
    ''' <summary>
    ''' Board configuration for the main link. It is paired with IoInterface, just as
    ''' IoLevelShifterConfiguration is paired with IoInterfaceLevShift.
    ''' </summary>
    Private IoConfiguration As F65xxB_DLL.IDTftdi.FTDI_BOARD_CONFIGURATION
    Private IoLevelShifterConfiguration As F65xxB_DLL.IDTftdi.FTDI_BOARD_CONFIGURATION


#Region "Trigger GPIO"

    ''' <summary>
    ''' Idle level for the trigger line: low.
    ''' </summary>
    Private Const GPIO_TRIGGER_DEFAULT As Byte = 0    '0x0000

    ''' <summary>
    ''' Idle level for the reset line: high.
    ''' </summary>
    Private Const GPIO_RESET_DEFAULT As Byte = 1

    ''' <summary>
    ''' Set at run time rather than declared Const; a Byte field starts at 0 until assigned.
    ''' </summary>
    Private PORT_C_IDLE_VALUE As Byte
    Private PORT_D_IDLE_VALUE As Byte


    ''' <summary>
    ''' Bit positions of the SPI pins within a port byte; the mask for a pin is 1 shifted left by
    ''' its number, e.g. CS0 at bit 3 gives 8.
    ''' </summary>
    Private Const SPI_CS0_BIT_NUMBER As Byte = 3
    Private Const SPI_MISO_BIT_NUMBER As Byte = 2
    Private Const SPI_MOSI_BIT_NUMBER As Byte = 1
    Private Const SPI_SCLK_BIT_NUMBER As Byte = 0

    ''' <summary>
    ''' Chip select idles high and the other SPI pins idle low; packed by bit number, these defaults
    ''' form the idle byte 8 (only bit 3 set).
    ''' </summary>
    Private Const SPI_CS0_DEFAULT As Byte = 1
    Private Const SPI_MISO_DEFAULT As Byte = 0          '0x0000
    Private Const SPI_MOSI_DEFAULT As Byte = 0          '0x0000
    Private Const SPI_SCLK_DEFAULT As Byte = 0          '0x0000

    ''' <summary>
    ''' 255 sets every bit to 1, making all eight port C pins outputs.
    ''' </summary>
    Private Const PORT_C_DIRECTION As Byte = 255  '0xFF
    ''' <summary>
    ''' 251 is binary 11111011: only bit 2 is clear, so MISO (SPI_MISO_BIT_NUMBER = 2) is the one
    ''' input and SCLK, MOSI and CS0 drive out.
    ''' </summary>
    Private Const PORT_D_DIRECTION As Byte = 251
    ''' <summary>
    ''' Low-bus idle value for the level-shifted link, with the same bit pattern as
    ''' PORT_D_DIRECTION: every bit high except bit 2.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_VALUE As Byte = 251
    ''' <summary>
    ''' All eight low-bus pins on the level-shifted link are outputs.
    ''' </summary>
    Public Const DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR As Byte = 255

    '*** Cn_write values indicate channel number. All low and high nibble addresses ***
    '*** are covered. ****
    Private Const CHAN1 As Byte = 1
    ''' <summary>
    ''' Each CHANn value equals n, running from 1 through 16.
    ''' </summary>
    Private Const CHAN2 As Byte = 2
    Private Const CHAN3 As Byte = 3
    Private Const CHAN4 As Byte = 4
    Private Const CHAN5 As Byte = 5
    Private Const CHAN6 As Byte = 6
    Private Const CHAN7 As Byte = 7
    Private Const CHAN8 As Byte = 8
    Private Const CHAN9 As Byte = 9
    Private Const CHAN10 As Byte = 10
    Private Const CHAN11 As Byte = 11
    Private Const CHAN12 As Byte = 12
    Private Const CHAN13 As Byte = 13
    Private Const CHAN14 As Byte = 14
    Private Const CHAN15 As Byte = 15
    Private Const CHAN16 As Byte = 16
#End Region

#Region "List of Addresses"

#End Region

    ''' <summary>
    ''' SPI link for the main board, and IoInterfaceLevShift below is the one for the level-shifted
    ''' board. Both stay Nothing until assigned.
    ''' </summary>
    Private IoInterface As F65xxB_DLL.FtdiMpsseSpi
    Private IoInterfaceLevShift As F65xxB_DLL.FtdiMpsseSpi

#Region "Register Properties and Backing Variables"


#End Region

#End Region


#Region "Properties"
#End Region

#Region "Variables"
#End Region

#Region "Event Declarations"
    ''' <summary>
    ''' Event required by INotifyPropertyChanged, which bound views use to refresh when a property
    ''' value changes.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Successes and failures come through separate events, so a listener can subscribe to errors
    ''' alone.
    ''' </summary>
    Public Event RegisterWritten As RegisterWrittenEventHandler
    Public Event RegisterWriteError As RegisterWriteErrorEventHandler
    Public Event RegisterRead As RegisterReadEventHandler
    Public Event RegisterReadError As RegisterReadErrorEventHandler
#End Region

End Class
