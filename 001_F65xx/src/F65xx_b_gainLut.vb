Imports System.IO

''' <summary>
''' Contains methods for reading a gain mapping lookup table file and checking the validity of its entries as Rev B.
''' </summary>
Public Class f65xx_b_gainLut

    Private _lutFileName As String = ""

    Private lut As Dictionary(Of UInt32, f65xx_b_gainLutEntry)


    Dim parent As Form

    ''' <summary>
    ''' Contains the number of entries in the lookup table
    ''' </summary>
    ''' <value>read/write,  <c>UInt32</c> </value>
    ''' <returns>An <c>UInt32</c> containing the number of entries in the lookup table</returns>
    Public Property lutSize As UInt32 = 0

    Private Const COLUMN_COUNT As UInt32 = 3
    Private Const ROW_COUNT As UInt32 = 128

    ''' <summary>
    ''' Reads the gain mapping lookup table file in response to a call to write or set the property.
    ''' </summary>
    Public Property lutFileName As String
        Get
            Return _lutFileName
        End Get
        Set(value As String)

            Dim lineNumber As UInt32 = 0
            Dim dataNumber As UInt32 = 0
            ' This is checked before the Try, so a missing file throws to the caller.
            If Not FileIO.FileSystem.FileExists(value) Then
                Throw New Exception("LUT File Not Found" & vbCrLf & value)

            End If
            ' Failures are shown in a message box, not rethrown. The table, file name and size
            ' change only after the row count passes, so a failed load keeps the previous table.
            Try
                Dim lut_ As New Dictionary(Of UInt32, f65xx_b_gainLutEntry)
                Dim reader As StreamReader = New StreamReader(value)
                Dim newLine As String
                Do
                    lineNumber += 1
                    newLine = reader.ReadLine()
                    If Not (IsNothing(newLine)) Then
                        If Not newLine.StartsWith("//") Then
                            If Not newLine.StartsWith("#") Then
                                If Not newLine = "" Then
                                    ' Comment lines, blank lines and lines without a comma are
                                    ' skipped and not counted.
                                    If newLine.Contains(",") Then
                                        Dim values() As String = newLine.Split(","c)
                                        If Not IsNothing(values) Then
                                            If values.Length <> COLUMN_COUNT Then
                                                Throw New Exception(String.Format("Incorrect number of columns. For gain mapping table each row must contain exactly {0} columns.", COLUMN_COUNT))
                                            End If
                                            ' Rows are counted before the fields are parsed, so
                                            ' every three-column row counts toward the 128.
                                            dataNumber += 1

                                            Dim index As UInt32
                                            Dim VGA_SET As UInt16
                                            Dim DR_SET_MSB As UInt16
                                            ' A field that fails to parse silently becomes 0, so a
                                            ' bad index writes entry 0. A repeated index
                                            ' overwrites the earlier row.
                                            UInt32.TryParse(values(0), index)
                                            UInt16.TryParse(values(1), VGA_SET)
                                            UInt16.TryParse(values(2), DR_SET_MSB)
                                            Dim gain As New f65xx_b_gainLutEntry(VGA_SET, DR_SET_MSB)
                                            lut_(index) = gain
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Loop Until newLine Is Nothing
                reader.Close()
                If (dataNumber <> ROW_COUNT) Then
                    Throw New Exception(String.Format("Incorrect number of rows. For gain mapping each file must contain {0} rows.", ROW_COUNT))
                End If
                _lutFileName = value
                ' This counts distinct indexes, so a file with exactly 128 rows still gives
                ' lutSize below 128 if indexes repeat.
                lutSize = lut_.Count
                lut = lut_
            Catch ex As Exception
                Using New CenteredMessageBox(parent)
                    MessageBox.Show(String.Format("Exception in loading 7 to 9 bit gain lookup table on line number {0}." & vbCrLf &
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
        ' This is set before lutFileName, because its setter needs it for the error message box.
        parent = parentForm
        lutFileName = fileName
    End Sub

    ''' <summary>
    ''' Creates an instance of the class with no initial values.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Given an index, returns the lookup table entry.
    ''' </summary>
    ''' <param name="index">The index of the lookup table entry to retrieve.</param>
    ''' <returns>The lookup table entry at the given index.</returns>
    Public Function GetLookupTableEntry(ByRef index As UInt32) As f65xx_b_gainLutEntry

        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If

        ' This assumes keys run from 0 to lutSize minus 1. With gaps, an index below lutSize can
        ' still be missing and throws below.
        If (index >= lutSize) Then
            Throw New Exception("Invalid lookup table index")
        End If


        If (lut.ContainsKey(index)) Then
            Return lut(index)
        Else
            Throw New Exception("Invalid lookup table index")
        End If


    End Function

    Public Function Contains(ByRef index As UInt32) As Boolean
        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If

        ' Indexes at or above lutSize throw rather than return False.
        If (index >= lutSize) Then
            Throw New Exception("Invalid lookup table index")
        End If

        If (lut.ContainsKey(index)) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function LookupFirstIndexByValues(ByRef values As f65xx_b_gainLutEntry) As UInt32
        If (lutSize = 0) Then
            Throw New Exception("Invalid lookup table")
        End If


        ' This returns the first match in dictionary enumeration order, which Dictionary does not
        ' define as ascending index. Several indexes may share one pair. No match throws rather
        ' than returning a sentinel.
        For Each key As UInt32 In lut.Keys
            If lut(key).VGA_SET = values.VGA_SET AndAlso lut(key).DR_SET_MSB = values.DR_SET_MSB Then
                Return key
            End If
        Next

        Throw New Exception("Invalid index for lookup table")

    End Function
End Class
