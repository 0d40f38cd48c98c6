Option Strict On

Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Centers the message box shown inside a Using block on the owner form:
''' <code>
''' Using New CenteredMessageBox(Me)
'''     MessageBox.Show("...")
''' End Using
''' </code>
''' A short timer runs while the box's own message loop runs and moves the first box it finds.
''' Under Mono the box is a managed Form, found in Application.OpenForms; under the .NET Framework it
''' is a native dialog of the "#32770" class, found among the windows of this thread. Nothing is
''' moved when the owner is Nothing, hidden or minimized.
''' </summary>
Public Class CenteredMessageBox
    Implements IDisposable

    ' The timer gives up after this many ticks (about two seconds of the box's message loop).
    Private Const MAX_TRIES As Integer = 200
    Private Const NATIVE_DIALOG_CLASS As String = "#32770"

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
        Dim found As Boolean
        If IsRunningOnMono() Then
            found = CenterManagedBox()
        Else
            found = CenterNativeBox()
        End If
        If found OrElse tries >= MAX_TRIES Then StopTimer()
    End Sub

    ' Mono: the box is a Form that was not open when this object was made.
    Private Function CenterManagedBox() As Boolean
        For Each openForm As Form In Application.OpenForms
            If openForm IsNot owner AndAlso Not formsBefore.Contains(openForm) AndAlso openForm.Visible Then
                openForm.Location = CenteredLocation(openForm.Size)
                Return True
            End If
        Next
        Return False
    End Function

    ' .NET Framework: the box is a native dialog window of this thread.
    Private Function CenterNativeBox() As Boolean
        Dim dialog As IntPtr = IntPtr.Zero
        Try
            EnumThreadWindows(GetCurrentThreadId(),
                Function(hWnd As IntPtr, lParam As IntPtr) As Boolean
                    Dim className As New StringBuilder(16)
                    GetClassName(hWnd, className, className.Capacity)
                    If className.ToString() = NATIVE_DIALOG_CLASS AndAlso IsWindowVisible(hWnd) Then
                        dialog = hWnd
                        Return False
                    End If
                    Return True
                End Function, IntPtr.Zero)
            If dialog = IntPtr.Zero Then Return False
            Dim bounds As RECT
            GetWindowRect(dialog, bounds)
            Dim size As New Size(bounds.Right - bounds.Left, bounds.Bottom - bounds.Top)
            Dim location As Point = CenteredLocation(size)
            MoveWindow(dialog, location.X, location.Y, size.Width, size.Height, True)
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
            ' No Win32 window functions here: the box stays where the system put it.
        End Try
        Return True
    End Function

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

    Private Shared Function IsRunningOnMono() As Boolean
        Return Type.GetType("Mono.Runtime") IsNot Nothing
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

#Region "Win32"

    Private Delegate Function EnumThreadWndProc(hWnd As IntPtr, lParam As IntPtr) As Boolean

    <StructLayout(LayoutKind.Sequential)>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

    <DllImport("user32.dll")>
    Private Shared Function EnumThreadWindows(threadId As Integer, callback As EnumThreadWndProc, lParam As IntPtr) As Boolean
    End Function

    <DllImport("kernel32.dll")>
    Private Shared Function GetCurrentThreadId() As Integer
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Unicode)>
    Private Shared Function GetClassName(hWnd As IntPtr, className As StringBuilder, maxCount As Integer) As Integer
    End Function

    <DllImport("user32.dll")>
    Private Shared Function IsWindowVisible(hWnd As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function GetWindowRect(hWnd As IntPtr, ByRef rect As RECT) As Boolean
    End Function

    <DllImport("user32.dll")>
    Private Shared Function MoveWindow(hWnd As IntPtr, x As Integer, y As Integer, width As Integer, height As Integer, repaint As Boolean) As Boolean
    End Function

#End Region

End Class
