Imports System.IO
Imports F65xxB_DLL

''' <summary>
''' Contains methods for reading a fast beam steering lookup table file and checking the validity of its entries.
''' </summary>
Public Class f65xx_b_FastBeamSteeringLut

    Private _lutFileName As String = ""

    Private lut As Dictionary(Of UInt32, Dictionary(Of UInt32, LutEntry))


    Dim parent As Form

    ''' <summary>
    ''' Contains the number of entries in the lookup table
    ''' </summary>
    ''' <value>read/write,  <c>UInt32</c> </value>
    ''' <returns>An <c>UInt32</c> containing the number of entries in the lookup table</returns>
    Public Property lutSize As UInt32 = 0

    Private Const COLUMN_COUNT As UInt32 = 6
    Private Const ROW_COUNT As UInt32 = 1024

    ''' <summary>
    ''' Reads the fast beam steering lookup table file in response to a call to write or set the property.
    ''' </summary>
    Public Property lutFileName As String
        Get
            Return _lutFileName
        End Get
        Set(value As String)
            Dim lineNumber As UInt32 = 0
            Dim dataNumber As UInt32 = 0
            ' This is thrown before the Try, so a missing file reaches the caller instead of the
            ' message box.
            If Not FileIO.FileSystem.FileExists(value) Then
                Throw New Exception("LUT File Not Found" & vbCrLf & value)

            End If
            ' Failures below are shown in a message box and not rethrown. The table, file name and
            ' size change only after all checks pass, so a failed load keeps the previous table.
            Try
                Dim lut_ As New Dictionary(Of UInt32, Dictionary(Of UInt32, LutEntry))

                For i As UInt32 = 1 To 8
                    lut_(i) = New Dictionary(Of UInt32, LutEntry)
                Next

                Dim reader As StreamReader = New StreamReader(value)
                Dim newLine As String
                Do
                    ' Every physical line is counted, comments and blanks included, so the
                    ' reported number matches the file. A row-count error reports one past the
                    ' last line.
                    lineNumber += 1
                    newLine = reader.ReadLine()
                    If Not (IsNothing(newLine)) Then
                        ' Lines starting with // or #, empty lines and lines without a comma are
                        ' skipped and not counted.
                        If Not newLine.StartsWith("//") Then
                            If Not newLine.StartsWith("#") Then
                                If Not newLine = "" Then
                                    If newLine.Contains(",") Then
                                        Dim values() As String = newLine.Split(","c)
                                        If Not IsNothing(values) Then

                                            If values.Length <> COLUMN_COUNT Then
                                                Throw New Exception(String.Format("Incorrect number of columns. For FBS each row must contain exactly {0} columns.", COLUMN_COUNT))
                                            End If

                                            ' Rows are counted before parsing, so rows dropped at
                                            ' the parse check or overwritten as duplicates still
                                            ' count toward the 1024.
                                            dataNumber += 1

                                            Dim uiIndex As UInt32
                                            ' Index, driver MSB and attenuation must parse.
                                            ' Channel, phase and power-down fall back to 0 on
                                            ' failure. Byte fields accept only 0 to 255.
                                            Dim indexOk As Boolean = UInt32.TryParse(values(0), uiIndex)
                                            Dim uiChannel As UInt32
                                            UInt32.TryParse(values(1), uiChannel)
                                            Dim bPhase As Byte
                                            Byte.TryParse(values(2), bPhase)
                                            Dim bDriverMsb As Byte
                                            Dim driverOk As Boolean = Byte.TryParse(values(3), bDriverMsb)
                                            Dim bAttenuation As Byte
                                            Dim attenuationOk As Boolean = Byte.TryParse(values(4), bAttenuation)
                                            Dim bChPd As Byte
                                            Byte.TryParse(values(5), bChPd)

                                            If indexOk AndAlso attenuationOk AndAlso driverOk Then
                                                Dim tempLutEntry As New LutEntry
                                                tempLutEntry.phaseValue = bPhase
                                                tempLutEntry.driverSetMsb = bDriverMsb
                                                tempLutEntry.gainValue = bAttenuation
                                                tempLutEntry.chPwd = bChPd


                                                ' Only channels 1 to 8 exist. Any other channel,
                                                ' including 0 from an unparsable column, raises
                                                ' KeyNotFoundException and fails the whole load. A
                                                ' repeated channel and index overwrites the earlier
                                                ' row.
                                                lut_(uiChannel)(uiIndex) = tempLutEntry
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Loop Until newLine Is Nothing
                reader.Close()
                If (dataNumber <> ROW_COUNT) Then
                    Throw New Exception(String.Format("Incorrect number of rows. For FBS each file must contain excatly {0} rows.", ROW_COUNT))
                End If
                _lutFileName = value
                ' lut_ always holds the eight channel dictionaries, so after a successful load
                ' lutSize is 8, the channel count, not the 1024 rows.
                lutSize = lut_.Count
                lut = lut_
            Catch ex As Exception
                Using New CenteredMessageBox(parent)
                    MessageBox.Show(String.Format("Exception in loading fast beam steering lookup table on line number {0}." & vbCrLf &
                                    "{1}" & vbCrLf &
                                    "{2}", lineNumber, value, ex.Message))
                End Using
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Initializes the lookup table file
    ''' </summary>
    ''' <param name="fileName">A string reference containing the full path to the lookup table file.</param>
    ''' <param name='parentForm'>The parent form object that can be used as a base for a centered message box.</param>
    Public Sub New(ByRef fileName As String, parentForm As Form)
        ' This must be set before lutFileName, because its setter uses it for the error message
        ' box.
        parent = parentForm
        lutFileName = fileName
    End Sub

    ''' <summary>
    ''' Creates an instance of the class with no initial values.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Given a channel and index, returns the lookup table entry.
    ''' </summary>
    ''' <param name="index">The index of the lookup table entry to retrieve.</param>
    ''' <param name="channel">The channel of the lookup table entry to retrieve.</param>
    ''' <returns>The lookup table entry at the given index.</returns>
    Public Function GetLookupTableEntry(ByRef index As Byte, ByRef channel As Byte) As LutEntry

        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If

        ' lutSize is 8, so channels above 8 are rejected here, while channel 0 falls through to
        ' the key check.
        If (channel > lutSize) Then
            Throw New Exception("Invalid lookup table index")
        End If

        If (lut.ContainsKey(channel) AndAlso lut(channel).ContainsKey(index)) Then
            Return lut(channel)(index)
        Else
            Throw New Exception("Invalid lookup table index")
        End If


    End Function

    Public Function Contains(ByRef index As UInt32, ByRef channel As UInt32) As Boolean
        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If

        ' lutSize is 8, the channel count, so as in GetLookupTableEntry channels above 8 are
        ' rejected here.
        If (channel > lutSize) Then
            Throw New Exception("Invalid lookup table index")
        End If

        If (lut.ContainsKey(channel) AndAlso lut(channel).ContainsKey(index)) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' This only replaces an existing entry. A channel or index not loaded from the file throws.
    ''' </summary>
    Public Sub Update(ByRef index As UInt32, ByRef channel As UInt32, ByRef newLutEntry As LutEntry)
        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If

        If (lut.ContainsKey(channel) = False) Then
            Throw New Exception("Invalid channel in the FBS table.")
        End If

        If (lut(channel).ContainsKey(index)) = False Then
            Throw New Exception("Invalid index in the FBS table.")
        End If

        Try
            lut(channel)(index) = newLutEntry

        Catch
            Throw New Exception("Invalid lookup table index")
        End Try

    End Sub

End Class
