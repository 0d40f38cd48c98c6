Option Strict On

''' <summary>
''' One sync group: a master control with its DUT bit field, and the child control/field pairs that
''' follow the master while the group's sync check box is checked. Controls are held by name.
''' </summary>
Public Class controlSync

    ''' <summary>
    ''' A control name and the DUT bit field it writes.
    ''' </summary>
    Public Class ControlFieldPair

        Public ReadOnly Property controlNameString As String

        Public ReadOnly Property dutBitFieldName As String

        Public Sub New(controlName As String, fieldName As String)
            controlNameString = controlName
            dutBitFieldName = fieldName
        End Sub

    End Class

    Private ReadOnly masterPair As ControlFieldPair
    Private ReadOnly childPairs As New List(Of ControlFieldPair)

    ''' <summary>
    ''' Creates the group with its master control and the master's bit field.
    ''' </summary>
    Public Sub New(controlName As String, fieldName As String)
        masterPair = New ControlFieldPair(controlName, fieldName)
    End Sub

    ''' <summary>
    ''' Adds a child control and its bit field. Children are kept in the order added.
    ''' </summary>
    Public Sub AddControlFieldPair(controlName As String, fieldName As String)
        childPairs.Add(New ControlFieldPair(controlName, fieldName))
    End Sub

    ''' <summary>
    ''' The name of the master control.
    ''' </summary>
    Public Function GetMasterControl() As String
        Return masterPair.controlNameString
    End Function

    ''' <summary>
    ''' The bit field of the master control.
    ''' </summary>
    Public Function GetMasterFieldName() As String
        Return masterPair.dutBitFieldName
    End Function

    ''' <summary>
    ''' A new list of the child control names, without the master.
    ''' </summary>
    Public Function GetChildControlNames() As List(Of String)
        Return childPairs.Select(Function(pair) pair.controlNameString).ToList()
    End Function

    ''' <summary>
    ''' A new list of the child bit fields, without the master's, in the order of the children.
    ''' </summary>
    Public Function GetChildControlFields() As List(Of String)
        Return childPairs.Select(Function(pair) pair.dutBitFieldName).ToList()
    End Function

    ''' <summary>
    ''' A new list of the child control/field pairs, without the master.
    ''' </summary>
    Public Function GetChildControlFieldPairs() As List(Of ControlFieldPair)
        Return New List(Of ControlFieldPair)(childPairs)
    End Function

End Class
