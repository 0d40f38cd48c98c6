Imports System.Reflection
Imports System.Threading
Imports F65xx

''' <summary>
''' Runs Form1 as the program does, on a thread of its own with a message loop, against the board
''' stand-in. Message boxes and file dialogs that open meanwhile (under Mono they are managed
''' forms) are answered from the queues below and their texts are kept in Messages.
''' </summary>
Friend Class FormHarness

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Where the message boxes stood on the screen: the middle of each.</summary>
    Public ReadOnly MessageCenters As New List(Of Point)
    Private ReadOnly seenBoxes As New HashSet(Of Form)
    ''' <summary>Other dialogs shown (title, then the text of their rich text box); each is closed.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    ''' <summary>Buttons to press in the next message boxes; OK when empty.</summary>
    Public ReadOnly MessageAnswers As New Queue(Of DialogResult)
    ''' <summary>File names to give the next file dialogs; Cancel when empty.</summary>
    Public ReadOnly FileAnswers As New Queue(Of String)

    Public Form As Form1

    ''' <summary>
    ''' Starts Form1 with the stand-in set to these boards, waits until the board list is shown,
    ''' runs the test and closes the form.
    ''' </summary>
    Public Shared Sub Run(test As Action(Of FormHarness), Optional boards As String = "FT65XX01", Optional device As String = Nothing)
        Environment.SetEnvironmentVariable("F65XX_STUB_BOARDS", boards)
        Environment.SetEnvironmentVariable("F65XX_STUB_DEVICE", device)
        Dim harness As New FormHarness()
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answerer.Tick, AddressOf harness.AnswerDialogs
                answerer.Start()
                Try
                    harness.Form = New Form1()
                    harness.Form.Show()
                    harness.WaitUntil(Function() CBool(harness.GetField("GUI_DISPLAYED")) AndAlso harness.Form.cbAdapterSerialNumbers.Items.Count > 0)
                    test(harness)
                Catch ex As Exception
                    failure = ex
                Finally
                    answerer.Stop()
                    If harness.Form IsNot Nothing Then
                        harness.Dut?.close()
                        harness.Form.Dispose()
                    End If
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Lets the form work (timers, events) until the condition holds or 10 s pass.</summary>
    Public Sub WaitUntil(condition As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        While Not condition() AndAlso watch.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>A private field of Form1, such as "dut" (WithEvents, so a property) or "gainLut".</summary>
    Public Function GetField(name As String) As Object
        Dim field = GetType(Form1).GetField(name, Flags)
        If field Is Nothing Then Return GetType(Form1).GetProperty(name, Flags).GetValue(Form)
        Return field.GetValue(Form)
    End Function

    ''' <summary>Brings the button's tab pages to the front, as a user would, and clicks it.</summary>
    Public Sub Click(button As Button)
        Dim parent As Control = button.Parent
        While parent IsNot Nothing
            Dim page = TryCast(parent, TabPage)
            If page IsNot Nothing AndAlso TypeOf page.Parent Is TabControl Then CType(page.Parent, TabControl).SelectedTab = page
            parent = parent.Parent
        End While
        button.PerformClick()
    End Sub

    ''' <summary>The device object Form1 works with.</summary>
    Public ReadOnly Property Dut As F65xxB_DLL.F65xx
        Get
            Return CType(GetField("dut"), F65xxB_DLL.F65xx)
        End Get
    End Property

    ''' <summary>Text of the BitField log window.</summary>
    Public ReadOnly Property BitFieldLog As String
        Get
            Return Form.txtBitFieldLog.Text
        End Get
    End Property

    Public Shared Function Center(bounds As Rectangle) As Point
        Return New Point(bounds.Left + bounds.Width \ 2, bounds.Top + bounds.Height \ 2)
    End Function

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) New Control() {c}.Concat(AllControls(c)))
    End Function

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim type As Type = open.GetType()
            If type.Name = "MessageBoxForm" Then
                ' A box is answered the second time it is seen, when it has been on screen a while
                If seenBoxes.Add(open) Then Continue For
                Messages.Add(CStr(type.GetField("msgbox_text", Flags).GetValue(open)))
                MessageCenters.Add(Center(open.Bounds))
                Dim buttons = CType(type.GetField("buttons", Flags).GetValue(open), Button())
                Dim wanted As DialogResult = If(MessageAnswers.Count > 0, MessageAnswers.Dequeue(), DialogResult.OK)
                buttons.First(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = wanted.ToString()).PerformClick()
            Else
                Dim ownerField = type.GetField("owner", Flags)
                Dim dialog = If(ownerField Is Nothing, Nothing, TryCast(ownerField.GetValue(open), FileDialog))
                If dialog Is Nothing Then
                    If open.Modal AndAlso ownerField Is Nothing Then
                        Dialogs.Add(open.Text & vbLf & String.Join(vbLf, AllControls(open).OfType(Of RichTextBox)().Select(Function(r) r.Text)))
                        open.Close()
                    End If
                    Continue For
                End If
                Dim dialogType As Type = GetType(FileDialog)
                If FileAnswers.Count > 0 Then
                    CType(dialogType.GetField("fileNameComboBox", Flags).GetValue(dialog), ComboBox).Text = FileAnswers.Dequeue()
                    CType(dialogType.GetField("openSaveButton", Flags).GetValue(dialog), Button).PerformClick()
                Else
                    CType(dialogType.GetField("cancelButton", Flags).GetValue(dialog), Button).PerformClick()
                End If
            End If
        Next
    End Sub

End Class
