Option Strict On

Imports System.IO

''' <summary>
''' Writes read/write log lines into a RichTextBox, one line per entry, in the columns Time Stamp,
''' RD/WR, SPI Addr, Device Field Name and Value (the form shows these headings above the box). An
''' entry is added only while the enable check box is checked. The entries since the last clear are
''' kept, so SaveLogFile writes all of them even when the box itself holds only the newest ones.
''' Entries may be added from any thread; they are written on the form's thread.
''' </summary>
Public Class LogWindow

    ''' <summary>
    ''' The kind of transfer an entry records.
    ''' </summary>
    Public Enum ReadWriteEnum
        READ
        WRITE
        READ_ERROR
        WRITE_ERROR
    End Enum

    ' Column widths in characters. With the box's 8.25 pt Courier New each column lines up under
    ' the heading labels above the box.
    Private Const TIME_STAMP_WIDTH As Integer = 20
    Private Const READ_WRITE_WIDTH As Integer = 10
    Private Const SPI_ADDRESS_WIDTH As Integer = 10
    Private Const FIELD_NAME_WIDTH As Integer = 22

    Private ReadOnly ownerForm As Form
    Private ReadOnly logTextBox As RichTextBox
    Private ReadOnly enableCheckBox As CheckBox
    Private ReadOnly logLines As New List(Of String)

    ''' <summary>
    ''' Logs into logBox while enableBox is checked. owner is used to reach the form's thread and
    ''' as the owner of the save dialog.
    ''' </summary>
    Public Sub New(owner As Form, logBox As RichTextBox, enableBox As CheckBox)
        ownerForm = owner
        logTextBox = logBox
        enableCheckBox = enableBox
    End Sub

    ''' <summary>
    ''' Adds a line with the time stamp and a free message.
    ''' </summary>
    Public Sub AddLogEntry(message As String)
        AddLine(TimeStampColumn() & OneLine(message))
    End Sub

    ''' <summary>
    ''' Adds a read or write of a device field or register with the value transferred.
    ''' </summary>
    Public Sub AddAddressedLogEntry(readWrite As ReadWriteEnum, chipAddress As Integer, fieldName As String, value As UShort)
        AddLine(AddressedLine(ReadWriteText(readWrite), chipAddress, fieldName) & String.Format("0x{0:X4} ({0})", value))
    End Sub

    ''' <summary>
    ''' Adds a read or write of a device field or register without a value, as for a failed transfer.
    ''' </summary>
    Public Sub AddAddressedLogEntry(readWrite As ReadWriteEnum, chipAddress As Integer, fieldName As String)
        AddLine(AddressedLine(ReadWriteText(readWrite), chipAddress, fieldName).TrimEnd())
    End Sub

    ''' <summary>
    ''' Adds a message about the device at chipAddress, such as the reason for an error.
    ''' </summary>
    Public Sub AddAddressedLogEntry(chipAddress As Integer, message As String)
        AddLine(AddressedLine("", chipAddress, OneLine(message)).TrimEnd())
    End Sub

    ''' <summary>
    ''' Returns the text after the first colon, trimmed, or the whole text when it has no colon.
    ''' Used to drop a prefix such as "Exception:" from an error message before it is logged.
    ''' </summary>
    Public Function RemoveTextUpToColon(text As String) As String
        If text Is Nothing Then Return ""
        Dim colon As Integer = text.IndexOf(":"c)
        If colon < 0 Then Return text
        Return text.Substring(colon + 1).Trim()
    End Function

    ''' <summary>
    ''' Empties the box and forgets the entries, so a later save starts from here.
    ''' </summary>
    Public Sub ClearLogDisplay()
        If ownerForm IsNot Nothing AndAlso ownerForm.InvokeRequired Then
            ownerForm.Invoke(New Action(AddressOf ClearLogDisplay))
            Return
        End If
        logLines.Clear()
        logTextBox.Clear()
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes the column headings and every entry since the last clear
    ''' to it as text. Nothing is written if the user cancels. File errors are thrown to the caller.
    ''' </summary>
    Public Sub SaveLogFile()
        Using dialog As New SaveFileDialog()
            dialog.Title = "Save Log File"
            dialog.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
            dialog.DefaultExt = "txt"
            dialog.AddExtension = True
            dialog.FileName = String.Format("{0}_{1:yyyyMMdd_HHmmss}.txt", logTextBox.Name, DateTime.Now)
            If dialog.ShowDialog(ownerForm) <> DialogResult.OK Then Return

            Dim fileLines As New List(Of String)
            fileLines.Add(HeadingLine())
            fileLines.AddRange(logLines)
            File.WriteAllLines(dialog.FileName, fileLines)
        End Using
    End Sub

    ' Appends one line to the kept entries and to the box, on the form's thread, if logging is on.
    ' When the box would pass its MaxLength, its oldest lines are dropped from the display.
    Private Sub AddLine(line As String)
        If ownerForm IsNot Nothing AndAlso ownerForm.InvokeRequired Then
            ownerForm.Invoke(New Action(Of String)(AddressOf AddLine), line)
            Return
        End If
        If Not enableCheckBox.Checked Then Return

        logLines.Add(line)
        Dim limit As Integer = logTextBox.MaxLength
        If limit > 0 AndAlso logTextBox.TextLength + line.Length + 1 > limit Then
            ' Refill the box with the newest lines that fit in three quarters of the limit, so
            ' this happens only now and then.
            Dim kept As New List(Of String)
            Dim length As Integer = 0
            For index As Integer = logLines.Count - 1 To 0 Step -1
                length += logLines(index).Length + 1
                If length > limit * 3 \ 4 AndAlso kept.Count > 0 Then Exit For
                kept.Insert(0, logLines(index))
            Next
            logTextBox.Text = String.Join(vbLf, kept) & vbLf
        Else
            logTextBox.AppendText(line & vbLf)
        End If
        logTextBox.SelectionStart = logTextBox.TextLength
        logTextBox.ScrollToCaret()
    End Sub

    Private Function AddressedLine(readWrite As String, chipAddress As Integer, fieldName As String) As String
        Return TimeStampColumn() &
            Centered(readWrite, READ_WRITE_WIDTH) &
            Centered(chipAddress.ToString(), SPI_ADDRESS_WIDTH) &
            " " & If(fieldName, "").PadRight(FIELD_NAME_WIDTH - 1) & " "
    End Function

    Private Function HeadingLine() As String
        Return Centered("Time Stamp", TIME_STAMP_WIDTH) &
            Centered("RD/WR", READ_WRITE_WIDTH) &
            Centered("SPI Addr", SPI_ADDRESS_WIDTH) &
            " " & "Device Field Name".PadRight(FIELD_NAME_WIDTH - 1) & " " &
            "Value"
    End Function

    Private Shared Function TimeStampColumn() As String
        Return Centered(DateTime.Now.ToString("HH:mm:ss.fff"), TIME_STAMP_WIDTH)
    End Function

    Private Shared Function ReadWriteText(readWrite As ReadWriteEnum) As String
        Select Case readWrite
            Case ReadWriteEnum.READ
                Return "RD"
            Case ReadWriteEnum.WRITE
                Return "WR"
            Case ReadWriteEnum.READ_ERROR
                Return "RD ERROR"
            Case Else
                Return "WR ERROR"
        End Select
    End Function

    ' Pads text on both sides to width; longer text is kept whole and followed by one space.
    Private Shared Function Centered(text As String, width As Integer) As String
        If text.Length >= width Then Return text & " "
        Dim left As Integer = (width - text.Length) \ 2
        Return text.PadLeft(text.Length + left).PadRight(width)
    End Function

    ' Log entries are single lines, so line breaks in a message become spaces.
    Private Shared Function OneLine(text As String) As String
        If text Is Nothing Then Return ""
        Return text.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
    End Function

End Class
