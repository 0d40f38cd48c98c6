Option Strict On
Option Explicit On

Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>
''' SPI master (mode 0, MSB first) over one port of an FTDI adapter in MPSSE mode, through
''' FTD2XX.FTDI. Low byte pins: SCLK bit 0, MOSI bit 1, MISO bit 2 (input), CS0 bit 3, CS1 bit 4,
''' CS2 bit 5; chip selects idle high. The clock comes from the 60 MHz base (divide-by-5 off).
''' </summary>
Public Class FtdiMpsseSpi

    ''' <summary>
    ''' Which chip select line(s) a transfer pulls low.
    ''' </summary>
    Public Enum ChipSelect
        Cs0
        Cs1
        Cs2
        BothCs0AndCs1
        BothCs0AndCs2
        AllCs
    End Enum

    ''' <summary>
    ''' FOUR_WIRE: data comes back on MISO while bytes go out on MOSI. THREE_WIRE (shared data
    ''' line) is not supported.
    ''' </summary>
    Public Enum SpiReadMode
        FOUR_WIRE
        THREE_WIRE
    End Enum

    ''' <summary>
    ''' High-byte pin of a read buffer enable (THREE_WIRE only).
    ''' </summary>
    Public Enum SpiReadBufferBit
        AC0
        AC1
        AC2
        AC3
        AC4
        AC5
        AC6
        AC7
    End Enum

    ''' <summary>
    ''' Level that enables the read buffer (THREE_WIRE only).
    ''' </summary>
    Public Enum SpiActiveReadBufferState
        READ_ACTIVE_HIGH
        READ_ACTIVE_LOW
    End Enum

    ''' <summary>
    ''' Data line of a bit write. Both send on MOSI.
    ''' </summary>
    Public Enum SpiWriteMode
        ONE_WIRE
        FOUR_WIRE
    End Enum

    ' MPSSE opcodes
    Private Const MPSSE_SET_LOW_BYTE As Byte = &H80
    Private Const MPSSE_SET_HIGH_BYTE As Byte = &H82
    Private Const MPSSE_LOOPBACK_OFF As Byte = &H85
    Private Const MPSSE_CLOCK_DIVISOR As Byte = &H86
    Private Const MPSSE_SEND_IMMEDIATE As Byte = &H87
    Private Const MPSSE_DIVIDE_BY_5_OFF As Byte = &H8A
    Private Const MPSSE_THREE_PHASE_OFF As Byte = &H8D
    Private Const MPSSE_ADAPTIVE_CLOCK_OFF As Byte = &H97
    Private Const MPSSE_BYTES_OUT As Integer = &H11
    Private Const MPSSE_BYTES_IN_OUT As Integer = &H31
    Private Const MPSSE_BITS_OUT As Byte = &H13
    Private Const MPSSE_BAD_COMMAND As Byte = &HFA
    Private Const MPSSE_SYNC_OPCODE As Byte = &HAA

    ' Low byte pins
    Private Const PIN_CS0 As Byte = &H8
    Private Const PIN_CS1 As Byte = &H10
    Private Const PIN_CS2 As Byte = &H20
    Private Const SPI_DIRECTION As Byte = &HFB
    Private Const SPI_IDLE As Byte = PIN_CS0 Or PIN_CS1 Or PIN_CS2

    Private Const BASE_CLOCK_MHZ As Double = 60.0
    Private Const MAX_BYTES_PER_COMMAND As Integer = 65536
    Private Const READ_TIMEOUT_MS As Integer = 1000

    Private ftdi As FTD2XX.FTDI
    Private ReadOnly ioLock As New Object()
    Private clockMHz As Double = 1.0
    ' Current low byte; chip selects are pulled low from it and put back high
    Private lowValue As Byte = SPI_IDLE
    Private lowDirection As Byte = SPI_DIRECTION

    ''' <summary>
    ''' Creates a closed interface; call Open.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' True while the FTDI port is open.
    ''' </summary>
    Public ReadOnly Property IsOpen As Boolean
        Get
            Return ftdi IsNot Nothing AndAlso ftdi.IsOpen
        End Get
    End Property

    ''' <summary>
    ''' Opens the FTDI port with this serial number, puts it in MPSSE mode, sets the clock and the
    ''' low byte to SPI idle (chip selects high). Returns False when the port is not there or does
    ''' not answer.
    ''' </summary>
    ''' <param name="serialNumber">Serial of the port, for example "FT65XX01B"</param>
    ''' <param name="idleValue">Low byte driven from the start, for a port used as GPIO</param>
    ''' <param name="idleDirection">Direction of the low byte pins (1 = output)</param>
    Public Function Open(serialNumber As String, Optional idleValue As Byte = SPI_IDLE, Optional idleDirection As Byte = SPI_DIRECTION) As Boolean
        SyncLock ioLock
            If IsOpen Then Close()

            Try
                ftdi = New FTD2XX.FTDI()
                If ftdi.OpenBySerialNumber(serialNumber) <> FTD2XX.FTDI.FT_STATUS.FT_OK Then
                    ftdi = Nothing
                    Return False
                End If

                ' Reset the bit mode, then MPSSE
                Check(ftdi.SetBitMode(0, 0))
                Check(ftdi.SetBitMode(0, 2))
                Thread.Sleep(50)
                DiscardInput()

                ' A bad opcode must come back as 0xFA and the opcode: proves the MPSSE is in step
                Send(New Byte() {MPSSE_SYNC_OPCODE, MPSSE_SEND_IMMEDIATE})
                Dim answer As Byte() = Receive(2)
                If answer(0) <> MPSSE_BAD_COMMAND OrElse answer(1) <> MPSSE_SYNC_OPCODE Then
                    Throw New IOException("MPSSE did not answer the sync command")
                End If

                lowValue = idleValue
                lowDirection = idleDirection
                Dim setup As New List(Of Byte) From {MPSSE_DIVIDE_BY_5_OFF, MPSSE_ADAPTIVE_CLOCK_OFF, MPSSE_THREE_PHASE_OFF, MPSSE_LOOPBACK_OFF}
                setup.AddRange(ClockCommand(clockMHz))
                setup.AddRange(New Byte() {MPSSE_SET_LOW_BYTE, lowValue, lowDirection})
                Send(setup.ToArray())
                Return True

            Catch ex As Exception
                ' Any failure after the port opened leaves it closed
                Close()
                Return False
            End Try
        End SyncLock
    End Function

    ''' <summary>
    ''' Closes the port (nothing happens when it is closed).
    ''' </summary>
    Public Sub Close()
        SyncLock ioLock
            If ftdi IsNot Nothing AndAlso ftdi.IsOpen Then ftdi.Close()
            ftdi = Nothing
        End SyncLock
    End Sub

    ''' <summary>
    ''' Sets the SPI clock to the highest frequency not above frequencyMHz (60 MHz / (2 * (1 +
    ''' divisor)), 30 MHz down to about 458 Hz). Kept while closed and sent on Open.
    ''' </summary>
    ''' <param name="frequencyMHz">Clock frequency in MHz, above 0</param>
    Public Sub SetClockFrequencyMHz(frequencyMHz As Double)
        If Not (frequencyMHz > 0) Then Throw New ArgumentOutOfRangeException(NameOf(frequencyMHz), "The clock frequency must be above 0 MHz.")
        SyncLock ioLock
            clockMHz = frequencyMHz
            If IsOpen Then Send(ClockCommand(frequencyMHz))
        End SyncLock
    End Sub

    ''' <summary>
    ''' Drives the low byte (ADBUS0-7) as GPIO: value and direction (1 = output). On the SPI port
    ''' keep SCLK/MOSI outputs, MISO input and the chip selects high.
    ''' </summary>
    Public Sub SetDataBitsLowByte(value As Byte, direction As Byte)
        SyncLock ioLock
            EnsureOpen()
            lowValue = value
            lowDirection = direction
            Send(New Byte() {MPSSE_SET_LOW_BYTE, value, direction})
        End SyncLock
    End Sub

    ''' <summary>
    ''' Drives the high byte (ACBUS0-7) as GPIO: value and direction (1 = output).
    ''' </summary>
    Public Sub SetDataBitsHighByte(value As Byte, direction As Byte)
        SyncLock ioLock
            EnsureOpen()
            Send(New Byte() {MPSSE_SET_HIGH_BYTE, value, direction})
        End SyncLock
    End Sub

    ''' <summary>
    ''' Clocks length bytes of buffer out on MOSI, MSB first.
    ''' </summary>
    ''' <param name="buffer">Bytes to send</param>
    ''' <param name="length">How many bytes of buffer to send</param>
    ''' <param name="cs">Chip select(s) pulled low around the transfer</param>
    ''' <param name="toggleChipSelect">True: pull cs low before and back high after. False: leave
    ''' the chip selects as they are.</param>
    ''' <param name="command">MPSSE opcode: &amp;H11 (bytes out) or &amp;H31 (bytes in and out; what
    ''' comes back is read and dropped)</param>
    Public Sub WriteSpiBytes(buffer As Byte(), length As Integer, cs As ChipSelect, Optional toggleChipSelect As Boolean = True, Optional command As Integer = &H11)
        If command <> MPSSE_BYTES_OUT AndAlso command <> MPSSE_BYTES_IN_OUT Then
            Throw New ArgumentException("Only &H11 and &H31 are supported.", NameOf(command))
        End If
        Transfer(buffer, length, cs, toggleChipSelect, command = MPSSE_BYTES_IN_OUT)
    End Sub

    ''' <summary>
    ''' Full duplex transfer: clocks length bytes out and returns the length bytes MISO carried
    ''' during them. Chip select is pulled low around the transfer.
    ''' </summary>
    ''' <param name="buffer">Bytes to send</param>
    ''' <param name="length">How many bytes of buffer to send</param>
    ''' <param name="cs">Chip select(s) pulled low around the transfer</param>
    ''' <param name="mode">FOUR_WIRE (THREE_WIRE is not supported)</param>
    ''' <param name="bit">Read buffer enable pin (THREE_WIRE only)</param>
    ''' <param name="readBufferDelayBytes">Bytes sent before the read buffer is enabled (THREE_WIRE
    ''' only)</param>
    ''' <param name="state">Read buffer enable level (THREE_WIRE only)</param>
    ''' <returns>One byte read for each byte sent</returns>
    Public Function WriteSpiBytesWithReadback(buffer As Byte(), length As Integer, cs As ChipSelect, mode As SpiReadMode, bit As SpiReadBufferBit, readBufferDelayBytes As Integer, state As SpiActiveReadBufferState) As Byte()
        If mode <> SpiReadMode.FOUR_WIRE Then Throw New NotSupportedException("Only FOUR_WIRE reads are supported.")
        Return Transfer(buffer, length, cs, True, True)
    End Function

    ''' <summary>
    ''' Clocks length bits out on MOSI, MSB first of each byte of buffer (MPSSE &amp;H13).
    ''' </summary>
    ''' <param name="buffer">Bits to send, 8 per byte</param>
    ''' <param name="length">Number of bits to send</param>
    ''' <param name="cs">Chip select(s) pulled low around the transfer</param>
    ''' <param name="toggleChipSelect">True: pull cs low before and back high after</param>
    ''' <param name="mode">Data line (both modes use MOSI)</param>
    Public Sub WriteSpiBits(buffer As Byte(), length As Integer, cs As ChipSelect, toggleChipSelect As Boolean, mode As SpiWriteMode)
        CheckBuffer(buffer, (length + 7) \ 8)
        SyncLock ioLock
            EnsureOpen()
            Dim commands As New List(Of Byte)
            If toggleChipSelect Then commands.AddRange(New Byte() {MPSSE_SET_LOW_BYTE, CByte(lowValue And Not CsPins(cs)), lowDirection})
            For i As Integer = 0 To (length + 7) \ 8 - 1
                Dim count As Integer = Math.Min(8, length - 8 * i)
                commands.AddRange(New Byte() {MPSSE_BITS_OUT, CByte(count - 1), buffer(i)})
            Next
            If toggleChipSelect Then commands.AddRange(New Byte() {MPSSE_SET_LOW_BYTE, CByte(lowValue Or CsPins(cs)), lowDirection})
            Send(commands.ToArray())
        End SyncLock
    End Sub

    ''' <summary>
    ''' Every FTDI port connected (Type, SerialNumber, Description); an empty array when there is
    ''' none or the driver is missing.
    ''' </summary>
    Public Shared Function GetDeviceList() As FTD2XX.FTDI.FT_DEVICE_INFO_NODE()
        Try
            Dim driver As New FTD2XX.FTDI()
            Dim count As UInt32 = 0
            If driver.GetNumberOfDevices(count) <> FTD2XX.FTDI.FT_STATUS.FT_OK OrElse count = 0 Then
                Return New FTD2XX.FTDI.FT_DEVICE_INFO_NODE() {}
            End If
            Dim nodes(CInt(count) - 1) As FTD2XX.FTDI.FT_DEVICE_INFO_NODE
            If driver.GetDeviceList(nodes) <> FTD2XX.FTDI.FT_STATUS.FT_OK Then
                Return New FTD2XX.FTDI.FT_DEVICE_INFO_NODE() {}
            End If
            Return nodes
        Catch ex As Exception
            Return New FTD2XX.FTDI.FT_DEVICE_INFO_NODE() {}
        End Try
    End Function

    ' Sends length bytes with chip select framing; with readBack returns what MISO carried
    Private Function Transfer(buffer As Byte(), length As Integer, cs As ChipSelect, toggleChipSelect As Boolean, readBack As Boolean) As Byte()
        CheckBuffer(buffer, length)
        SyncLock ioLock
            EnsureOpen()
            Dim commands As New List(Of Byte)
            If toggleChipSelect Then commands.AddRange(New Byte() {MPSSE_SET_LOW_BYTE, CByte(lowValue And Not CsPins(cs)), lowDirection})

            Dim opcode As Byte = CByte(If(readBack, MPSSE_BYTES_IN_OUT, MPSSE_BYTES_OUT))
            Dim offset As Integer = 0
            Do While offset < length
                Dim count As Integer = Math.Min(MAX_BYTES_PER_COMMAND, length - offset)
                ' Length - 1, low byte first
                commands.AddRange(New Byte() {opcode, CByte((count - 1) And &HFF), CByte((count - 1) >> 8)})
                For i As Integer = offset To offset + count - 1
                    commands.Add(buffer(i))
                Next
                offset += count
            Loop

            If toggleChipSelect Then commands.AddRange(New Byte() {MPSSE_SET_LOW_BYTE, CByte(lowValue Or CsPins(cs)), lowDirection})
            If readBack Then commands.Add(MPSSE_SEND_IMMEDIATE)
            Send(commands.ToArray())

            If Not readBack Then Return New Byte() {}
            Return Receive(length)
        End SyncLock
    End Function

    ' 0x86 with the divisor for the highest clock not above frequencyMHz
    Private Shared Function ClockCommand(frequencyMHz As Double) As Byte()
        Dim divisor As Integer = CInt(Math.Ceiling(BASE_CLOCK_MHZ / (2 * frequencyMHz) - 0.000001)) - 1
        divisor = Math.Max(0, Math.Min(&HFFFF, divisor))
        Return New Byte() {MPSSE_CLOCK_DIVISOR, CByte(divisor And &HFF), CByte(divisor >> 8)}
    End Function

    Private Shared Function CsPins(cs As ChipSelect) As Byte
        Select Case cs
            Case ChipSelect.Cs0 : Return PIN_CS0
            Case ChipSelect.Cs1 : Return PIN_CS1
            Case ChipSelect.Cs2 : Return PIN_CS2
            Case ChipSelect.BothCs0AndCs1 : Return PIN_CS0 Or PIN_CS1
            Case ChipSelect.BothCs0AndCs2 : Return PIN_CS0 Or PIN_CS2
            Case Else : Return PIN_CS0 Or PIN_CS1 Or PIN_CS2
        End Select
    End Function

    Private Shared Sub CheckBuffer(buffer As Byte(), length As Integer)
        If buffer Is Nothing Then Throw New ArgumentNullException(NameOf(buffer))
        If length < 0 OrElse length > buffer.Length Then Throw New ArgumentOutOfRangeException(NameOf(length))
    End Sub

    Private Sub EnsureOpen()
        If Not IsOpen Then Throw New InvalidOperationException("The FTDI port is not open.")
    End Sub

    Private Shared Sub Check(status As FTD2XX.FTDI.FT_STATUS)
        If status <> FTD2XX.FTDI.FT_STATUS.FT_OK Then Throw New IOException("FTDI call failed: " & status.ToString())
    End Sub

    Private Sub Send(data As Byte())
        Dim written As UInt32 = 0
        Check(ftdi.Write(data, data.Length, written))
        If written <> data.Length Then Throw New IOException("FTDI write incomplete")
    End Sub

    ' Reads exactly count bytes, waiting up to READ_TIMEOUT_MS for them
    Private Function Receive(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        If count = 0 Then Return result
        Dim available As UInt32 = 0
        Dim timer As Stopwatch = Stopwatch.StartNew()
        Do
            Check(ftdi.GetRxBytesAvailable(available))
            If available >= count Then Exit Do
            If timer.ElapsedMilliseconds > READ_TIMEOUT_MS Then Throw New IOException("FTDI read timed out")
            Thread.Sleep(1)
        Loop
        Dim got As UInt32 = 0
        Check(ftdi.Read(result, CUInt(count), got))
        If got <> count Then Throw New IOException("FTDI read incomplete")
        Return result
    End Function

    ' Drops whatever is waiting in the receive queue
    Private Sub DiscardInput()
        Dim available As UInt32 = 0
        Check(ftdi.GetRxBytesAvailable(available))
        If available > 0 Then
            Dim scrap(CInt(available) - 1) As Byte
            Dim got As UInt32 = 0
            Check(ftdi.Read(scrap, available, got))
        End If
    End Sub

End Class
