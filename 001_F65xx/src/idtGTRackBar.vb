Option Strict On

Imports System.Globalization

''' <summary>
''' The GUI's track bar: a gTrackBar with a text box beside the track that shows the value. A value
''' typed into the box is applied when Enter is pressed or the box loses focus, and Escape puts the
''' shown value back. A typed value is limited to minValue..maxValue, and text that is not a number
''' of TextBoxDataType is discarded. Every change of Value raises ValueChanged.
''' </summary>
Public Class idtGTRackBar
    Inherits gTrackBar

    ''' <summary>
    ''' How the text box shows and reads the value: Int as a whole number, Float as a decimal one.
    ''' </summary>
    Public Enum eTextBoxDataType
        Int
        Float
    End Enum

    ' Gap in pixels between the track area and the text box.
    Private Const TEXT_BOX_GAP As Integer = 4

    Private WithEvents valueTextBox As TextBox
    Private _textBoxSize As Size = New Size(30, 20)
    Private _textBoxDataType As eTextBoxDataType = eTextBoxDataType.Int
    Private _textBoxFormatString As String = ""
    Private _textBoxStringPrepend As String = ""

    Public Sub New()
        MyBase.New()
        valueTextBox = New TextBox()
        valueTextBox.Size = _textBoxSize
        valueTextBox.TextAlign = HorizontalAlignment.Center
        Controls.Add(valueTextBox)
        ShowValue()
    End Sub

#Region "Text box properties"

    ''' <summary>
    ''' The font of the value text box.
    ''' </summary>
    Public Property TextBoxFont As Font
        Get
            Return valueTextBox.Font
        End Get
        Set(value As Font)
            valueTextBox.Font = value
            PerformLayout()
        End Set
    End Property

    ''' <summary>
    ''' The text colour of the value text box.
    ''' </summary>
    Public Property textBoxForeColor As Color
        Get
            Return valueTextBox.ForeColor
        End Get
        Set(value As Color)
            valueTextBox.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' The alignment of the text in the value text box.
    ''' </summary>
    Public Property textBoxAlignment As HorizontalAlignment
        Get
            Return valueTextBox.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            valueTextBox.TextAlign = value
        End Set
    End Property

    ''' <summary>
    ''' The Name of the value text box. Nothing leaves it unnamed, so Controls.Find never returns it.
    ''' </summary>
    Public Property textBoxName As String
        Get
            Return valueTextBox.Name
        End Get
        Set(value As String)
            valueTextBox.Name = If(value, "")
        End Set
    End Property

    ''' <summary>
    ''' The size of the value text box. A single-line text box takes its height from its font, so
    ''' mainly the width counts. The track uses the rest of the control.
    ''' </summary>
    Public Property TextBoxSize As Size
        Get
            Return _textBoxSize
        End Get
        Set(value As Size)
            _textBoxSize = value
            valueTextBox.Size = value
            PerformLayout()
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Whether the text box shows and accepts whole or decimal numbers.
    ''' </summary>
    Public Property TextBoxDataType As eTextBoxDataType
        Get
            Return _textBoxDataType
        End Get
        Set(value As eTextBoxDataType)
            _textBoxDataType = value
            ShowValue()
        End Set
    End Property

    ''' <summary>
    ''' The .NET format string for the shown number; an empty string uses the default format.
    ''' </summary>
    Public Property textBoxformatString As String
        Get
            Return _textBoxFormatString
        End Get
        Set(value As String)
            _textBoxFormatString = If(value, "")
            ShowValue()
        End Set
    End Property

    ''' <summary>
    ''' Text shown in front of the number, for example a unit prefix. Typed text may include or omit it.
    ''' </summary>
    Public Property textBoxStringPrepend As String
        Get
            Return _textBoxStringPrepend
        End Get
        Set(value As String)
            _textBoxStringPrepend = If(value, "")
            ShowValue()
        End Set
    End Property

#End Region

#Region "Value display and entry"

    Protected Overrides Sub OnValueChanged(e As EventArgs)
        ShowValue()
        MyBase.OnValueChanged(e)
    End Sub

    ' Writes the current value into the text box: the prepend text, then the scaled value in the
    ' chosen format.
    Private Sub ShowValue()
        If valueTextBox Is Nothing Then Return
        Dim shown As Decimal = ScaledValue(Value)
        Dim number As String
        If _textBoxDataType = eTextBoxDataType.Int Then
            number = CLng(Decimal.Round(shown, MidpointRounding.AwayFromZero)).ToString(_textBoxFormatString, CultureInfo.CurrentCulture)
        Else
            number = shown.ToString(_textBoxFormatString, CultureInfo.CurrentCulture)
        End If
        valueTextBox.Text = _textBoxStringPrepend & number
    End Sub

    ' Applies the typed text. A number outside the range goes to the nearest end; text that is not
    ' a number is dropped. Either way the box then shows the value the control holds.
    Private Sub CommitText()
        Dim text As String = valueTextBox.Text.Trim()
        Dim prepend As String = _textBoxStringPrepend.Trim()
        If prepend.Length > 0 AndAlso text.StartsWith(prepend, StringComparison.Ordinal) Then
            text = text.Substring(prepend.Length).Trim()
        End If

        Dim typed As Decimal
        Dim valid As Boolean
        If _textBoxDataType = eTextBoxDataType.Int Then
            Dim whole As Long
            valid = Long.TryParse(text, NumberStyles.Integer, CultureInfo.CurrentCulture, whole)
            typed = whole
        Else
            valid = Decimal.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, typed)
        End If

        If valid Then
            Dim raw As Integer
            Dim inRange As Boolean = True
            Try
                raw = RawValue(typed)
            Catch ex As OverflowException
                inRange = False
            End Try
            If inRange Then
                SetValueFromUser(raw)
            End If
        End If
        ShowValue()
    End Sub

    ' Enter applies the typed value, Escape restores the shown one. Returns True when handled.
    Private Function HandleTextBoxKey(keyCode As Keys) As Boolean
        If keyCode = Keys.Enter Then
            CommitText()
        ElseIf keyCode = Keys.Escape Then
            ShowValue()
        Else
            Return False
        End If
        valueTextBox.SelectAll()
        Return True
    End Function

    ''' <summary>
    ''' Enter and Escape in the text box are taken here before a form's accept or cancel button
    ''' can act on them.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        If valueTextBox.Focused AndAlso (keyData = Keys.Enter OrElse keyData = Keys.Escape) Then
            Return HandleTextBoxKey(keyData)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub valueTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles valueTextBox.KeyDown
        If e.Modifiers = Keys.None AndAlso HandleTextBoxKey(e.KeyCode) Then
            e.Handled = True
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub valueTextBox_Leave(sender As Object, e As EventArgs) Handles valueTextBox.Leave
        CommitText()
    End Sub

#End Region

#Region "Layout"

    ''' <summary>
    ''' The track leaves room for the text box: at the right of a horizontal track, below a
    ''' vertical one.
    ''' </summary>
    Protected Overrides ReadOnly Property TrackBounds As Rectangle
        Get
            Dim r As Rectangle = ClientRectangle
            If valueTextBox Is Nothing Then Return r
            If Orientation = Orientation.Horizontal Then
                r.Width = Math.Max(0, r.Width - _textBoxSize.Width - TEXT_BOX_GAP)
            Else
                r.Height = Math.Max(0, r.Height - valueTextBox.Height - TEXT_BOX_GAP)
            End If
            Return r
        End Get
    End Property

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        PlaceTextBox()
    End Sub

    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)
        PlaceTextBox()
    End Sub

    ' Puts the text box at the right edge level with the slider, or for a vertical track at the
    ' bottom edge under the slider, kept inside the control.
    Private Sub PlaceTextBox()
        If valueTextBox Is Nothing Then Return
        Dim slider As Rectangle = GetSliderBounds()
        Dim x, y As Integer
        If Orientation = Orientation.Horizontal Then
            x = ClientSize.Width - valueTextBox.Width
            y = slider.Top + (slider.Height - valueTextBox.Height) \ 2
        Else
            x = slider.Left + (slider.Width - valueTextBox.Width) \ 2
            y = ClientSize.Height - valueTextBox.Height
        End If
        x = Math.Max(0, Math.Min(x, ClientSize.Width - valueTextBox.Width))
        y = Math.Max(0, Math.Min(y, ClientSize.Height - valueTextBox.Height))
        valueTextBox.Location = New Point(x, y)
    End Sub

#End Region

End Class
