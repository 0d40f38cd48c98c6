' Stand-in for FTDI's D2XX .NET wrapper (FTD2XX_NET) and for the hardware behind it: an FT2232H
' USB adapter board whose port B drives an F65xx beamformer chip over SPI (MPSSE) and whose port
' A carries the chip's reset and trigger lines. It is for machines without the FTDI driver or the
' board. Own code, written from what the F65xx library calls; only those members exist.
'
' Settings, read from the environment at each call that needs them:
'   F65XX_STUB_BOARDS         comma-separated base serials of the boards present. Unset: one board
'                             "FT65XX01". Empty or "none": no board. Each board shows two ports,
'                             "<base>A" and "<base>B", both FT_DEVICE_2232H.
'   F65XX_STUB_DEVICE         device answered by the chip ID register (default F6522).
'   F65XX_STUB_CHIP_ADDRESS   hardware chip address of the chip, 0-127 (default 0).
'   F65XX_STUB_TEMPERATURE_C  die temperature in degrees C for the TEMP conversion (default 25).
'   F65XX_STUB_PDET_CODE      10-bit code of the PDET and TEST_MUX conversions (default 512).
Option Strict On
Option Explicit On

Imports System.Collections.Generic
Imports System.Globalization

Namespace FTD2XX

    ''' <summary>
    ''' One port of an FTDI adapter, as FTDI's D2XX .NET wrapper shows it. Ports belong to the
    ''' simulated boards named by F65XX_STUB_BOARDS; their state is shared by every FTDI object.
    ''' </summary>
    Public Class FTDI

        ''' <summary>
        ''' Status returned by every call.
        ''' </summary>
        Public Enum FT_STATUS
            FT_OK = 0
            FT_INVALID_HANDLE = 1
            FT_DEVICE_NOT_FOUND = 2
            FT_DEVICE_NOT_OPENED = 3
            FT_IO_ERROR = 4
            FT_INSUFFICIENT_RESOURCES = 5
            FT_INVALID_PARAMETER = 6
        End Enum

        ''' <summary>
        ''' FTDI chip types.
        ''' </summary>
        Public Enum FT_DEVICE
            FT_DEVICE_BM = 0
            FT_DEVICE_AM = 1
            FT_DEVICE_100AX = 2
            FT_DEVICE_UNKNOWN = 3
            FT_DEVICE_2232 = 4
            FT_DEVICE_232R = 5
            FT_DEVICE_2232H = 6
            FT_DEVICE_4232H = 7
            FT_DEVICE_232H = 8
        End Enum

        ''' <summary>
        ''' One entry of the device list.
        ''' </summary>
        Public Class FT_DEVICE_INFO_NODE
            ''' <summary>Bit 0: port open, bit 1: high-speed USB.</summary>
            Public Flags As UInt32
            Public Type As FT_DEVICE
            ''' <summary>Vendor ID in the high word, product ID in the low word.</summary>
            Public ID As UInt32
            Public LocId As UInt32
            Public SerialNumber As String
            Public Description As String
        End Class

        Private Shared ReadOnly boards As New Dictionary(Of String, StubBoard)(StringComparer.Ordinal)
        Private Shared ReadOnly stateLock As New Object()

        ' The port this object has open, if any
        Private board As StubBoard
        Private port As Char
        Private mpsse As Boolean
        ' MPSSE bytes not yet decoded (an incomplete command) and bytes waiting to be read
        Private ReadOnly pending As New List(Of Byte)
        Private ReadOnly rx As New Queue(Of Byte)

        ''' <summary>
        ''' True while this object has a port open.
        ''' </summary>
        Public ReadOnly Property IsOpen As Boolean
            Get
                Return board IsNot Nothing
            End Get
        End Property

        ''' <summary>
        ''' Number of ports connected: two per board.
        ''' </summary>
        Public Function GetNumberOfDevices(ByRef devcount As UInt32) As FT_STATUS
            devcount = CUInt(2 * StubSettings.BoardSerials().Count)
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Fills devicelist (at least GetNumberOfDevices long) with every connected port.
        ''' </summary>
        Public Function GetDeviceList(devicelist As FT_DEVICE_INFO_NODE()) As FT_STATUS
            Dim serials As List(Of String) = StubSettings.BoardSerials()
            If devicelist Is Nothing OrElse devicelist.Length < 2 * serials.Count Then Return FT_STATUS.FT_INVALID_PARAMETER

            SyncLock stateLock
                For b As Integer = 0 To serials.Count - 1
                    For p As Integer = 0 To 1
                        Dim portName As Char = "AB"(p)
                        Dim node As New FT_DEVICE_INFO_NODE With {
                            .Flags = 2UI,
                            .Type = FT_DEVICE.FT_DEVICE_2232H,
                            .ID = &H4036010UI,
                            .LocId = CUInt((b + 1) * 16 + p + 1),
                            .SerialNumber = serials(b) & portName,
                            .Description = "Dual RS232-HS " & portName}
                        If boards.ContainsKey(serials(b)) AndAlso boards(serials(b)).IsPortOpen(portName) Then node.Flags = 3UI
                        devicelist(2 * b + p) = node
                    Next
                Next
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Opens the port with this serial ("&lt;base&gt;A" or "&lt;base&gt;B"). A port can be open in
        ''' one FTDI object at a time.
        ''' </summary>
        Public Function OpenBySerialNumber(serialnumber As String) As FT_STATUS
            If IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            If String.IsNullOrEmpty(serialnumber) OrElse serialnumber.Length < 2 Then Return FT_STATUS.FT_DEVICE_NOT_FOUND

            Dim baseSerial As String = serialnumber.Substring(0, serialnumber.Length - 1)
            Dim portName As Char = serialnumber(serialnumber.Length - 1)
            If (portName <> "A"c AndAlso portName <> "B"c) OrElse Not StubSettings.BoardSerials().Contains(baseSerial) Then
                Return FT_STATUS.FT_DEVICE_NOT_FOUND
            End If

            SyncLock stateLock
                If Not boards.ContainsKey(baseSerial) Then boards(baseSerial) = New StubBoard()
                Dim b As StubBoard = boards(baseSerial)
                If b.IsPortOpen(portName) Then Return FT_STATUS.FT_DEVICE_NOT_OPENED

                b.SetPortOpen(portName, True)
                board = b
                port = portName
                mpsse = False
                pending.Clear()
                rx.Clear()
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Closes the port.
        ''' </summary>
        Public Function Close() As FT_STATUS
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            SyncLock stateLock
                board.SetPortOpen(port, False)
                board = Nothing
                pending.Clear()
                rx.Clear()
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Mode 2 turns on the MPSSE command decoder; any other mode (0 = reset) turns it off and
        ''' written bytes are then dropped.
        ''' </summary>
        Public Function SetBitMode(ucMask As Byte, ucBitMode As Byte) As FT_STATUS
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            SyncLock stateLock
                mpsse = (ucBitMode = 2)
                pending.Clear()
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Sends bytes to the port. In MPSSE mode they are decoded as MPSSE commands.
        ''' </summary>
        Public Function Write(dataBuffer As Byte(), numBytesToWrite As Int32, ByRef numBytesWritten As UInt32) As FT_STATUS
            numBytesWritten = 0
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            If dataBuffer Is Nothing OrElse numBytesToWrite < 0 OrElse numBytesToWrite > dataBuffer.Length Then Return FT_STATUS.FT_INVALID_PARAMETER

            SyncLock stateLock
                If mpsse Then
                    For i As Integer = 0 To numBytesToWrite - 1
                        pending.Add(dataBuffer(i))
                    Next
                    Decode()
                End If
            End SyncLock
            numBytesWritten = CUInt(numBytesToWrite)
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Reads up to numBytesToRead received bytes; returns at once with what is there.
        ''' </summary>
        Public Function Read(dataBuffer As Byte(), numBytesToRead As UInt32, ByRef numBytesRead As UInt32) As FT_STATUS
            numBytesRead = 0
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            If dataBuffer Is Nothing OrElse numBytesToRead > dataBuffer.Length Then Return FT_STATUS.FT_INVALID_PARAMETER

            SyncLock stateLock
                Do While numBytesRead < numBytesToRead AndAlso rx.Count > 0
                    dataBuffer(CInt(numBytesRead)) = rx.Dequeue()
                    numBytesRead += 1UI
                Loop
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ''' <summary>
        ''' Number of received bytes waiting to be read.
        ''' </summary>
        Public Function GetRxBytesAvailable(ByRef RxQueue As UInt32) As FT_STATUS
            RxQueue = 0
            If Not IsOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            SyncLock stateLock
                RxQueue = CUInt(rx.Count)
            End SyncLock
            Return FT_STATUS.FT_OK
        End Function

        ' Decodes the complete MPSSE commands at the front of pending; an incomplete one waits
        ' for the next Write.
        Private Sub Decode()
            Dim i As Integer = 0
            Do While i < pending.Count
                Dim op As Byte = pending(i)
                Dim size As Integer
                Select Case op
                    Case &H80, &H82, &H86, &H13
                        size = 3
                    Case &H11, &H31
                        If pending.Count - i < 3 Then Exit Do
                        size = 3 + pending(i + 1) + (CInt(pending(i + 2)) << 8) + 1
                    Case &H84, &H85, &H87, &H8A, &H8B, &H8C, &H8D, &H96, &H97
                        size = 1
                    Case Else
                        ' Unknown opcode: the MPSSE answers "bad command" (0xFA, opcode)
                        rx.Enqueue(&HFA)
                        rx.Enqueue(op)
                        i += 1
                        Continue Do
                End Select
                If pending.Count - i < size Then Exit Do

                Select Case op
                    Case &H80
                        board.SetLowByte(port, pending(i + 1), pending(i + 2))
                    Case &H11
                        For k As Integer = i + 3 To i + size - 1
                            board.ClockByte(port, pending(k))
                        Next
                    Case &H31
                        For k As Integer = i + 3 To i + size - 1
                            rx.Enqueue(board.ClockByte(port, pending(k)))
                        Next
                    Case &H13
                        board.ClockBits(port, pending(i + 2), pending(i + 1) + 1)
                End Select
                ' 0x82 (high byte), 0x86 (divisor) and the one-byte settings change nothing the
                ' chip can see
                i += size
            Loop
            pending.RemoveRange(0, i)
        End Sub

    End Class

    ''' <summary>
    ''' One FT2232H board: port A drives the chip's reset (bit 0) and trigger (bit 2) lines, port B
    ''' is the SPI master with CS0 on bit 3 of the low byte.
    ''' </summary>
    Friend Class StubBoard
        Private Const CS0 As Byte = &H8
        Private Const RESET_BIT As Byte = &H1
        Private Const TRIGGER_BIT As Byte = &H4

        Public ReadOnly Chip As New StubChip()
        Private portAOpen As Boolean
        Private portBOpen As Boolean

        ' Port A: last driven level of the reset and trigger lines (-1: not driven yet), and the
        ' level the reset line left while a pulse is under way
        Private resetLevel As Integer = -1
        Private resetLeftLevel As Integer = -1
        Private triggerLevel As Integer = -1

        ' Port B: chip select and the frame clocked while it is low
        Private csLow As Boolean
        Private ReadOnly frame As New List(Of Byte)
        Private frameBits As Integer

        Public Function IsPortOpen(portName As Char) As Boolean
            Return If(portName = "A"c, portAOpen, portBOpen)
        End Function

        Public Sub SetPortOpen(portName As Char, open As Boolean)
            If portName = "A"c Then
                portAOpen = open
            Else
                portBOpen = open
                ' Closing releases chip select; a frame cut short is dropped
                If Not open Then csLow = False
            End If
        End Sub

        ''' <summary>
        ''' MPSSE 0x80: new value and direction of the low byte of a port.
        ''' </summary>
        Public Sub SetLowByte(portName As Char, value As Byte, direction As Byte)
            If portName = "A"c Then
                If (direction And RESET_BIT) <> 0 Then DriveReset(If((value And RESET_BIT) <> 0, 1, 0))
                If (direction And TRIGGER_BIT) <> 0 Then DriveTrigger(If((value And TRIGGER_BIT) <> 0, 1, 0))
                Return
            End If

            ' An undriven chip select is pulled high
            Dim low As Boolean = (direction And CS0) <> 0 AndAlso (value And CS0) = 0
            If low AndAlso Not csLow Then
                frame.Clear()
                frameBits = 0
            ElseIf csLow AndAlso Not low Then
                Chip.EndFrame(frame, frameBits)
            End If
            csLow = low
        End Sub

        ''' <summary>
        ''' Clocks one byte; returns what MISO carried during it.
        ''' </summary>
        Public Function ClockByte(portName As Char, mosi As Byte) As Byte
            If portName <> "B"c OrElse Not csLow Then Return 0
            Dim miso As Byte = Chip.MisoByte(frame)
            frame.Add(mosi)
            frameBits += 8
            Return miso
        End Function

        ''' <summary>
        ''' Clocks the count (1-8) most significant bits of mosi.
        ''' </summary>
        Public Sub ClockBits(portName As Char, mosi As Byte, count As Integer)
            If portName <> "B"c OrElse Not csLow Then Return
            frame.Add(CByte(mosi And ((&HFF << (8 - count)) And &HFF)))
            frameBits += count
        End Sub

        ' The first level driven is the idle level. A pulse (the line leaves its level and comes
        ' back) resets the chip.
        Private Sub DriveReset(level As Integer)
            If resetLevel >= 0 AndAlso level <> resetLevel Then
                If resetLeftLevel < 0 Then
                    resetLeftLevel = resetLevel
                ElseIf level = resetLeftLevel Then
                    resetLeftLevel = -1
                    Chip.Clear()
                End If
            End If
            resetLevel = level
        End Sub

        ' A rising edge of the trigger line applies a delayed fast-beam-steering load
        Private Sub DriveTrigger(level As Integer)
            If triggerLevel = 0 AndAlso level = 1 Then Chip.Trigger()
            triggerLevel = level
        End Sub
    End Class

    ''' <summary>
    ''' The F65xx chip: 128 16-bit registers and a LUT of 128 entries for each of channels 1-8.
    ''' Register and LUT layouts follow the F65xx library's read_/write_ routines.
    ''' </summary>
    Friend Class StubChip
        ' SPI command: mode in bits 7-5 of the first byte (F65XX_SPI_MODE)
        Private Const LOCAL_REG_READ As Integer = 0
        Private Const LOCAL_REG_WRITE As Integer = 1
        Private Const GLOBAL_LUT_WRITE As Integer = 2
        Private Const GLOBAL_REG_WRITE As Integer = 3
        Private Const GLOBAL_FAST_BEAM_WRITE As Integer = 4
        Private Const LOCAL_FAST_BEAM_WRITE As Integer = 5
        Private Const LOCAL_LUT_WRITE As Integer = 6
        Private Const LOCAL_LUT_READ As Integer = 7
        Private Const FAST_BEAM_STEERING_DELAY As Integer = 2

        ' Register addresses (F65xx.3.vb)
        Private Const REG_CTRL_CFG As Integer = 0
        Private Const REG_MO_MEM_ACT As Integer = 3
        Private Const REG_CHIP_ID_VER As Integer = 4
        Private Const REG_ADC_CTRL As Integer = 6
        Private Const REG_TEST_MUX As Integer = 9
        Private Const REG_TEMP_DATA As Integer = 11
        Private Const REG_CH_DATA_1 As Integer = 12
        Private Const REG_TMUX_DATA_1 As Integer = 20
        Private Const REG_CH_SET_1 As Integer = 39
        Private Const CHANNEL_STRIDE As Integer = 8

        ' ADC_CTRL bits: 0-7 PDET_1..8, 8 TEMP, 9 TEST_MUX, 10 OSC_EN; data registers: bit 10 done
        Private Const ADC_TEMP As Integer = &H100
        Private Const ADC_TEST_MUX As Integer = &H200
        Private Const ADC_OSC_EN As Integer = &H400
        Private Const ADC_DONE As Integer = &H400
        ' MO_MEM_ACT bits 5-12: ACTIVE_LUT_STATE
        Private Const ACTIVE_LUT_MASK As Integer = &H1FE0

        Private ReadOnly regs(127) As Integer
        ' Entry word: phase << 10 | driver MSB << 8 | gain << 1 | power, the layout of CH_SET
        Private ReadOnly lut(8, 127) As Integer
        Private pendingLutIndex As Integer = -1

        ''' <summary>
        ''' Reset: every register and LUT entry to 0.
        ''' </summary>
        Public Sub Clear()
            Array.Clear(regs, 0, regs.Length)
            Array.Clear(lut, 0, lut.Length)
            pendingLutIndex = -1
        End Sub

        ''' <summary>
        ''' MISO byte while byte number frame.Count is clocked; frame holds the bytes before it.
        ''' </summary>
        Public Function MisoByte(frame As List(Of Byte)) As Byte
            Dim index As Integer = frame.Count
            If index < 3 OrElse (frame(1) And &H7F) <> StubSettings.ChipAddress() Then Return 0

            Select Case frame(0) >> 5
                Case LOCAL_REG_READ
                    ' [cmd, chip, reg, hi, lo, hi, lo, ...]: consecutive registers
                    Dim k As Integer = index - 3
                    Dim value As Integer = ReadRegister((frame(2) + k \ 2) And &H7F)
                    Return CByte(If(k Mod 2 = 0, value >> 8, value And &HFF))
                Case LOCAL_LUT_READ
                    ' [&HE0 | channel, chip, index, entry hi, entry lo]
                    Dim channel As Integer = frame(0) And &HF
                    If channel < 1 OrElse channel > 8 OrElse index > 4 Then Return 0
                    Dim entry As Integer = lut(channel, frame(2) And &H7F)
                    Return CByte(If(index = 3, entry >> 8, entry And &HFF))
            End Select
            Return 0
        End Function

        ''' <summary>
        ''' Chip select rose: carry out the frame (bits: how many bits were clocked).
        ''' </summary>
        Public Sub EndFrame(frame As List(Of Byte), bits As Integer)
            If bits < 8 Then
                ' A short frame (WriteSpiBits) steps to the next LUT entry
                If bits > 0 Then LoadLut((ActiveLutIndex() + 1) Mod 128)
                Return
            End If

            Dim n As Integer = frame.Count
            Dim cmd As Integer = frame(0)
            Dim forMe As Boolean = n >= 2 AndAlso (frame(1) And &H7F) = StubSettings.ChipAddress()
            Select Case cmd >> 5
                Case LOCAL_REG_WRITE
                    If n >= 5 AndAlso forMe Then WriteRegisters(frame)
                Case GLOBAL_REG_WRITE
                    If n >= 5 Then WriteRegisters(frame)
                Case LOCAL_LUT_WRITE
                    ' [&HC0 | channel << 1, chip, index, phase << 2 | msb, gain << 1 | power]
                    If n >= 5 AndAlso forMe Then WriteLut((cmd >> 1) And &HF, frame(2), frame(3), frame(4))
                Case GLOBAL_LUT_WRITE
                    ' [&H40 | mode << 4 | channel, index, phase << 2 | msb, gain << 1 | power]
                    If n >= 4 Then WriteLut(cmd And &HF, frame(1), frame(2), frame(3))
                Case LOCAL_FAST_BEAM_WRITE
                    ' [&HA0 | rfLoad, chip, index << 1]
                    If n >= 3 AndAlso forMe Then
                        If (cmd And &H3) = FAST_BEAM_STEERING_DELAY Then
                            pendingLutIndex = frame(2) >> 1
                        Else
                            LoadLut(frame(2) >> 1)
                        End If
                    End If
                Case GLOBAL_FAST_BEAM_WRITE
                    ' [&H80 | toggle << 4 | subArrayEnable << 3 | subArrayIndex, index << 1]
                    If n >= 2 Then
                        If (cmd And &H8) <> 0 Then regs(REG_CTRL_CFG) = (regs(REG_CTRL_CFG) And Not &H7) Or (cmd And &H7)
                        LoadLut(frame(1) >> 1)
                    End If
            End Select
        End Sub

        ''' <summary>
        ''' Trigger line rose: apply a delayed fast-beam-steering load.
        ''' </summary>
        Public Sub Trigger()
            If pendingLutIndex >= 0 Then LoadLut(pendingLutIndex)
            pendingLutIndex = -1
        End Sub

        Private Function ReadRegister(address As Integer) As Integer
            If address = REG_CHIP_ID_VER Then Return ChipIdValue()
            Return regs(address)
        End Function

        ' [cmd, chip, reg, hi, lo, hi, lo, ...]: consecutive registers from reg
        Private Sub WriteRegisters(frame As List(Of Byte))
            For k As Integer = 0 To (frame.Count - 3) \ 2 - 1
                Dim address As Integer = (frame(2) + k) And &H7F
                Dim value As Integer = (CInt(frame(3 + 2 * k)) << 8) Or frame(4 + 2 * k)
                ' CHIP_ID_VER is read-only
                If address = REG_CHIP_ID_VER Then Continue For
                regs(address) = value
                If address = REG_ADC_CTRL AndAlso (value And ADC_OSC_EN) <> 0 Then Convert(value)
            Next
        End Sub

        Private Sub WriteLut(channel As Integer, index As Byte, phaseByte As Byte, gainByte As Byte)
            If channel < 1 OrElse channel > 8 Then Return
            lut(channel, index And &H7F) = (CInt(phaseByte) << 8) Or gainByte
        End Sub

        ' Loads LUT entry index of every channel into its CH_SET register and makes it the active one
        Private Sub LoadLut(index As Integer)
            For channel As Integer = 1 To 8
                regs(REG_CH_SET_1 + CHANNEL_STRIDE * (channel - 1)) = lut(channel, index)
            Next
            regs(REG_MO_MEM_ACT) = (regs(REG_MO_MEM_ACT) And Not ACTIVE_LUT_MASK) Or (index << 5)
        End Sub

        Private Function ActiveLutIndex() As Integer
            Return ((regs(REG_MO_MEM_ACT) And ACTIVE_LUT_MASK) >> 5) Mod 128
        End Function

        ' OSC_EN written 1: convert every source selected in ADC_CTRL (and REG_TEST_MUX)
        Private Sub Convert(adcCtrl As Integer)
            If (adcCtrl And ADC_TEMP) <> 0 Then regs(REG_TEMP_DATA) = ADC_DONE Or StubSettings.TemperatureCode()
            For n As Integer = 1 To 8
                If (adcCtrl And (1 << (n - 1))) <> 0 Then regs(REG_CH_DATA_1 + n - 1) = ADC_DONE Or StubSettings.PdetCode()
            Next
            If (adcCtrl And ADC_TEST_MUX) <> 0 Then
                For n As Integer = 1 To 16
                    If (regs(REG_TEST_MUX) And (1 << (n - 1))) <> 0 Then regs(REG_TMUX_DATA_1 + n - 1) = ADC_DONE Or StubSettings.PdetCode()
                Next
            End If
        End Sub

        ' CHIP_ID_VER: MASK_VER bits 12-15, CHIP_ID bits 8-11, FREQ_BAND bits 5-7 (TX_RX_TRX,
        ' NUM_CHANNELS and bit 0 are 0), per the DEVICES table of F65xx.2.vb
        Private Shared Function ChipIdValue() As Integer
            Dim maskVer, chipId, freqBand As Integer
            Select Case StubSettings.DeviceName()
                Case "F6521R1" : maskVer = 4 : chipId = 1 : freqBand = 1
                Case "F6522R1" : maskVer = 4 : chipId = 1 : freqBand = 2
                Case "F6513R1" : maskVer = 4 : chipId = 0 : freqBand = 3
                Case "F6521" : maskVer = 5 : chipId = 2 : freqBand = 1
                Case "F6522" : maskVer = 5 : chipId = 4 : freqBand = 2
                Case "F6513" : maskVer = 5 : chipId = 6 : freqBand = 3
                Case Else : Return 0
            End Select
            Return (maskVer << 12) Or (chipId << 8) Or (freqBand << 5)
        End Function
    End Class

    ''' <summary>
    ''' The environment settings of the stand-in.
    ''' </summary>
    Friend Module StubSettings

        ''' <summary>
        ''' Base serials of the boards present (F65XX_STUB_BOARDS).
        ''' </summary>
        Public Function BoardSerials() As List(Of String)
            Dim text As String = Environment.GetEnvironmentVariable("F65XX_STUB_BOARDS")
            Dim serials As New List(Of String)
            If text Is Nothing Then
                serials.Add("FT65XX01")
                Return serials
            End If
            If String.Equals(text.Trim(), "none", StringComparison.OrdinalIgnoreCase) Then Return serials
            For Each part As String In text.Split(","c)
                Dim serial As String = part.Trim()
                If serial.Length > 0 AndAlso Not serials.Contains(serial) Then serials.Add(serial)
            Next
            Return serials
        End Function

        ''' <summary>
        ''' Device answered by the chip ID register (F65XX_STUB_DEVICE, default F6522).
        ''' </summary>
        Public Function DeviceName() As String
            Dim text As String = Environment.GetEnvironmentVariable("F65XX_STUB_DEVICE")
            If String.IsNullOrWhiteSpace(text) Then Return "F6522"
            Return text.Trim().ToUpperInvariant()
        End Function

        ''' <summary>
        ''' Hardware address of the chip (F65XX_STUB_CHIP_ADDRESS, default 0).
        ''' </summary>
        Public Function ChipAddress() As Integer
            Return CInt(Math.Round(Number("F65XX_STUB_CHIP_ADDRESS", 0, 0, 127)))
        End Function

        ''' <summary>
        ''' TEMP code for F65XX_STUB_TEMPERATURE_C (default 25): the inverse of the GUI's
        ''' degrees = code * 0.8245 - 338.5, rounded, 0-1023.
        ''' </summary>
        Public Function TemperatureCode() As Integer
            Dim degrees As Double = Number("F65XX_STUB_TEMPERATURE_C", 25, -1000, 1000)
            Return CInt(Math.Max(0, Math.Min(1023, Math.Round((degrees + 338.5) / 0.8245))))
        End Function

        ''' <summary>
        ''' PDET / TEST_MUX code (F65XX_STUB_PDET_CODE, default 512, 0-1023).
        ''' </summary>
        Public Function PdetCode() As Integer
            Return CInt(Math.Round(Number("F65XX_STUB_PDET_CODE", 512, 0, 1023)))
        End Function

        ' A number from the environment, clamped; the default when unset or not a number
        Private Function Number(name As String, defaultValue As Double, low As Double, high As Double) As Double
            Dim value As Double
            If Not Double.TryParse(Environment.GetEnvironmentVariable(name), NumberStyles.Float, CultureInfo.InvariantCulture, value) Then
                Return defaultValue
            End If
            Return Math.Max(low, Math.Min(high, value))
        End Function
    End Module

End Namespace
