Option Strict On

Imports System.Windows.Forms.VisualStyles

''' <summary>
''' A check box for a channel power-down bit. Checked holds the bit itself (True = powered down),
''' and the box is drawn the other way round, so the user sees a ticked box for an enabled channel
''' and an empty one for a powered-down channel. Clicking toggles Checked as usual and raises
''' CheckedChanged; only the drawing is inverted.
''' </summary>
Public Class InvertedCheckbox
    Inherits CheckBox

    ' Gap in pixels between the box and the text.
    Private Const TEXT_GAP As Integer = 3

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Dim g As Graphics = e.Graphics

        ' The visible box shows the channel as enabled, the opposite of Checked.
        Dim state As CheckBoxState
        If Checked Then
            state = If(Enabled, CheckBoxState.UncheckedNormal, CheckBoxState.UncheckedDisabled)
        Else
            state = If(Enabled, CheckBoxState.CheckedNormal, CheckBoxState.CheckedDisabled)
        End If

        Dim glyphSize As Size = CheckBoxRenderer.GetGlyphSize(g, state)
        Dim glyphLocation As New Point(Padding.Left, (ClientSize.Height - glyphSize.Height) \ 2)
        CheckBoxRenderer.DrawCheckBox(g, glyphLocation, state)

        Dim focusBounds As New Rectangle(glyphLocation, glyphSize)
        If Text.Length > 0 Then
            Dim textLeft As Integer = glyphLocation.X + glyphSize.Width + TEXT_GAP
            Dim textBounds As New Rectangle(textLeft, 0, Math.Max(0, ClientSize.Width - textLeft), ClientSize.Height)
            Dim textColor As Color = If(Enabled, ForeColor, SystemColors.GrayText)
            TextRenderer.DrawText(g, Text, Font, textBounds, textColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            focusBounds = textBounds
        End If
        If Focused AndAlso ShowFocusCues Then
            ControlPaint.DrawFocusRectangle(g, focusBounds)
        End If
    End Sub

End Class
