Imports System.Reflection
Imports System.Threading
Imports F65xxB_DLL.IDTftdi

Partial Public Class F65xx

#Region "USB Interface Board"

    ''' <summary>
    ''' Keeps the two board channel configurations and makes an SPI master for each. Nothing is
    ''' opened here; open() does that.
    ''' </summary>
    Private Sub instantiateIoInterface(ByRef ioConfig As FTDI_BOARD_CONFIGURATION, ByRef levShiftConfig As FTDI_BOARD_CONFIGURATION)
        IoConfiguration = ioConfig
        IoLevelShifterConfiguration = levShiftConfig
        IoInterface = New FtdiMpsseSpi()
        IoInterfaceLevShift = New FtdiMpsseSpi()
    End Sub

    ''' <summary>
    ''' Sets the member variables that depend on the device type to their defaults
    ''' </summary>
    Private Sub SetDefaultValue()
        meType = GetType(F65xx)
        SetDevice(pvt_device.ToString())
    End Sub

    ''' <summary>
    ''' Opens both channels of a board. The first configuration is the GPIO channel (reset and
    ''' trigger lines), the second the SPI channel to the chip.
    ''' </summary>
    ''' <param name="gpioConfig">Channel A of the board</param>
    ''' <param name="spiConfig">Channel B of the board</param>
    ''' <param name="configureClock">Set the SPI clock as well</param>
    Public Sub open(ByVal gpioConfig As FTDI_BOARD_CONFIGURATION, ByVal spiConfig As FTDI_BOARD_CONFIGURATION, ByVal configureClock As Boolean)
        Dim gpioSerial As String = gpioConfig.FT_DESIRED_SERIAL
        Dim spiSerial As String = spiConfig.FT_DESIRED_SERIAL

        ' Without a serial number the first board found is used.
        If Not gpioConfig.FT_SPECIFY_SERIAL_NUMBER OrElse Not spiConfig.FT_SPECIFY_SERIAL_NUMBER Then
            Dim boards As String() = GetSerialNumberArrayConfiguredDeviceType()
            If boards.Length = 0 Then Return
            If Not gpioConfig.FT_SPECIFY_SERIAL_NUMBER Then gpioSerial = boards(0) & "A"
            If Not spiConfig.FT_SPECIFY_SERIAL_NUMBER Then spiSerial = boards(0) & "B"
        End If

        If IoInterfaceLevShift.Open(gpioSerial, gpioLowByte(RESET_IDLE_STATE), DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR) AndAlso IoInterface.Open(spiSerial) Then
            IoInterfaceLevShift.SetDataBitsHighByte(_DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_VALUE, _DEFAULT_FT_MPSSE_LEV_SHIFT_HIGH_BUS_IDLE_DIR)
            If configureClock Then ClockFrequencyMHz = pvt_clockFrequencyMHz
            IsOpen = True
        Else
            close()
        End If
    End Sub

    ''' <summary>
    ''' Closes both channels of the board
    ''' </summary>
    Public Sub close()
        IoInterface.Close()
        IoInterfaceLevShift.Close()
        IsOpen = False
    End Sub

    ''' <summary>
    ''' Value of the GPIO channel's low byte: the idle levels with the reset line at the given level
    ''' </summary>
    Private Function gpioLowByte(ByVal resetLevel As Boolean) As Byte
        Dim resetMask As Byte = CByte(1 << RESET_GPIO_BIT_NUMBER)
        If resetLevel Then
            Return DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_VALUE Or resetMask
        End If
        Return DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_VALUE And Not resetMask
    End Function

    ''' <summary>
    ''' Pulses the chip's reset line and waits until the chip is out of reset
    ''' </summary>
    Public Sub ToggleResetLine()
        If Not IoInterfaceLevShift.IsOpen Then Return
        IoInterfaceLevShift.SetDataBitsLowByte(gpioLowByte(Not RESET_IDLE_STATE), DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR)
        Thread.Sleep(1)
        IoInterfaceLevShift.SetDataBitsLowByte(gpioLowByte(RESET_IDLE_STATE), DEFAULT_FT_MPSSE_LEV_SHIFT_LOW_BUS_IDLE_DIR)
        'It takes about 13.5ms for chip to emerge from Reset
        Thread.Sleep(15)
    End Sub

    ''' <summary>
    ''' Base serial numbers of the connected boards of the configured adapter type. The channels of
    ''' a board carry the base serial followed by "A" and "B".
    ''' </summary>
    Public Function GetSerialNumberArrayConfiguredDeviceType() As String()
        Dim serials As New List(Of String)
        For Each node As FTD2XX.FTDI.FT_DEVICE_INFO_NODE In FtdiMpsseSpi.GetDeviceList()
            If node.Type = IoConfiguration.FT_MODEL AndAlso node.SerialNumber.EndsWith("A") Then
                Dim baseSerial As String = node.SerialNumber.Substring(0, node.SerialNumber.Length - 1)
                If Not serials.Contains(baseSerial) Then serials.Add(baseSerial)
            End If
        Next
        Return serials.ToArray()
    End Function

    ''' <summary>
    ''' Number of connected boards of the configured adapter type
    ''' </summary>
    Public Sub GetNumberOfConnectedDevices(ByRef deviceCount As UInt32)
        deviceCount = CUInt(GetSerialNumberArrayConfiguredDeviceType().Length)
    End Sub

#End Region

#Region "Device type"

    ''' <summary>
    ''' Selects the device type and loads its default register values into this object
    ''' </summary>
    ''' <param name="deviceName">One of the F65XX_DEVICE names, such as "F6521"</param>
    Public Sub SetDevice(ByVal deviceName As String)
        pvt_device = CType([Enum].Parse(GetType(F65XX_DEVICE), deviceName), F65XX_DEVICE)
        Select Case pvt_device
            Case F65XX_DEVICE.F6521
                setDeviceDefaultsF6521R2()
            Case F65XX_DEVICE.F6522
                setDeviceDefaultsF6522R2()
            Case F65XX_DEVICE.F6513
                setDeviceDefaultsF6513R2()
            Case F65XX_DEVICE.F6521R1
                setDeviceDefaultsF6521()
            Case F65XX_DEVICE.F6522R1
                setDeviceDefaultsF6522()
            Case F65XX_DEVICE.F6513R1
                setDeviceDefaultsF6513()
        End Select
    End Sub

    ''' <summary>
    ''' The description text of a device type
    ''' </summary>
    Public Function getDeviceInfo(ByVal deviceName As String) As String
        Return CStr(meType.GetField(deviceName & "_DEVICE_INFO", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing))
    End Function

    ''' <summary>
    ''' Loads the selected device's defaults and writes every writable register to the chip
    ''' </summary>
    ''' <returns>The fields written, each register's list starting with its "REGISTER" entry</returns>
    Public Function ProgramDeviceDefaults() As List(Of KeyValuePair(Of String, UShort))
        Dim written As New List(Of KeyValuePair(Of String, UShort))
        SetDevice(pvt_device.ToString())

        written.AddRange(write_CTRL_CFG())
        written.AddRange(write_PTAT_BIAS_CFG())
        written.AddRange(write_SCRATCH())
        written.AddRange(write_CLK_CTRL())
        written.AddRange(write_ADC_CTRL())
        written.AddRange(write_TEST_CTRL())
        written.AddRange(write_TEST_MUX())
        written.AddRange(write_ADC_TEST())
        For channel As Byte = 1 To 8
            written.AddRange(write_CH_BIAS(channel))
            written.AddRange(write_CH_CTRL(channel))
            written.AddRange(write_CH_SET(channel))
            written.AddRange(write_CH_MISC_CTRL(channel))
            written.AddRange(write_PDET_CTRL(channel))
            written.AddRange(write_CH_SPARE(channel))
            written.AddRange(write_COMM_SPARE(channel))
        Next
        written.AddRange(write_PCM_CTRL())
        Return written
    End Function

#End Region

#Region "Access by name"

    ''' <summary>
    ''' True when the class has a register field of this name (held in pvt_name)
    ''' </summary>
    Private Function classVariableExists(ByVal fieldName As String) As Boolean
        Return meType.GetField("pvt_" & fieldName, bindingFlag) IsNot Nothing
    End Function

    ''' <summary>
    ''' Sets the stored value of a register field without writing the chip
    ''' </summary>
    Private Sub setClassVariableValue(ByVal fieldName As String, ByVal value As UShort)
        meType.GetField("pvt_" & fieldName, bindingFlag).SetValue(Me, CInt(value))
    End Sub

    ''' <summary>
    ''' The stored value of a register field, as last written or read
    ''' </summary>
    Public Function getClassVariableValue(ByVal fieldName As String) As UShort
        Return CUShort(meType.GetField("pvt_" & fieldName, bindingFlag).GetValue(Me))
    End Function

    ''' <summary>
    ''' The value of a property by name, such as a register address REG_*_ADDR
    ''' </summary>
    Public Function getPropertyValue(ByVal propertyName As String) As Object
        Return meType.GetProperty(propertyName, bindingFlag).GetValue(Me)
    End Function

#End Region

End Class
