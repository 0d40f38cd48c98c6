Option Strict On

''' <summary>
''' Centers the message box shown inside a Using block on the owner form:
''' <code>
''' Using New CenteredMessageBox(Me)
'''     MessageBox.Show("...")
''' End Using
''' </code>
''' A short timer runs while the box's own message loop runs and moves the first form that was not
''' open before (under Mono the box is a managed Form, listed in Application.OpenForms). Nothing is
''' moved when the owner is Nothing, hidden or minimized.
''' </summary>
Public Class CenteredMessageBox
    Implements IDisposable

    ' The timer gives up after this many ticks (about two seconds of the box's message loop).
    Private Const MAX_TRIES As Integer = 200

    Private ReadOnly owner As Form
    Private ReadOnly formsBefore As New List(Of Form)
    Private WithEvents findTimer As System.Windows.Forms.Timer
    Private tries As Integer = 0

    Public Sub New(owner As Form)
        Me.owner = owner
        If owner Is Nothing OrElse owner.IsDisposed OrElse Not owner.Visible OrElse owner.WindowState = FormWindowState.Minimized Then
            Return
        End If
        For Each openForm As Form In Application.OpenForms
            formsBefore.Add(openForm)
        Next
        findTimer = New System.Windows.Forms.Timer()
        findTimer.Interval = 10
        findTimer.Start()
    End Sub

    Private Sub findTimer_Tick(sender As Object, e As EventArgs) Handles findTimer.Tick
        tries += 1
        For Each openForm As Form In Application.OpenForms
            If openForm IsNot owner AndAlso Not formsBefore.Contains(openForm) AndAlso openForm.Visible Then
                openForm.Location = CenteredLocation(openForm.Size)
                StopTimer()
                Return
            End If
        Next
        If tries >= MAX_TRIES Then StopTimer()
    End Sub

    ' The top-left corner that centers a box of boxSize on the owner, kept on the owner's screen.
    Private Function CenteredLocation(boxSize As Size) As Point
        Dim ownerBounds As Rectangle = owner.Bounds
        Dim area As Rectangle = Screen.FromControl(owner).WorkingArea
        Dim x As Integer = ownerBounds.Left + (ownerBounds.Width - boxSize.Width) \ 2
        Dim y As Integer = ownerBounds.Top + (ownerBounds.Height - boxSize.Height) \ 2
        x = Math.Max(area.Left, Math.Min(x, area.Right - boxSize.Width))
        y = Math.Max(area.Top, Math.Min(y, area.Bottom - boxSize.Height))
        Return New Point(x, y)
    End Function

    Private Sub StopTimer()
        If findTimer IsNot Nothing Then
            findTimer.Stop()
            findTimer.Dispose()
            findTimer = Nothing
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopTimer()
    End Sub

End Class
