' Stand-in for the third-party gTrackBar track bar control. The original control is not served
' by any package registry, so this small replacement provides only the members that the F65xx
' GUI sets or reads. It is written from those callers, not from the original source.
Option Strict On
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' A track bar with a rectangular slider and optional tick marks. The slider moves with the mouse
''' (drag the slider, click the track, turn the wheel) and with the keyboard (arrow keys, Page Up,
''' Page Down, Home, End). ValueChanged is raised whenever Value changes, by the user or by code.
''' </summary>
Public Class gTrackBar
    Inherits Control

    ''' <summary>
    ''' The side of the track the tick marks are drawn on. Down_Left is below a horizontal track and
    ''' left of a vertical one.
    ''' </summary>
    Public Enum eTickType
        None
        Up_Right
        Down_Left
        Both
    End Enum

    ''' <summary>
    ''' The divisor applied to Value when it is shown as a scaled number (see ScaledValue).
    ''' </summary>
    Public Enum eValueDivisor
        e1 = 1
        e10 = 10
        e100 = 100
        e1000 = 1000
    End Enum

    ''' <summary>
    ''' Raised after Value has changed, whether the user moved the slider or code set Value.
    ''' </summary>
    Public Event ValueChanged As EventHandler

    ' Thickness in pixels of the sunken groove the slider runs in.
    Private Const TRACK_THICKNESS As Integer = 4

    Private _value As Integer = 0
    Private _minValue As Integer = 0
    Private _maxValue As Integer = 10
    Private _changeSmall As Integer = 1
    Private _changeLarge As Integer = 5
    Private _changeIncrement As Integer = 1
    Private _orientation As Orientation = Orientation.Horizontal
    Private _sliderSize As Size = New Size(10, 20)
    Private _tickType As eTickType = eTickType.Down_Left
    Private _tickInterval As Integer = 1
    Private _tickOffset As Integer = 3
    Private _tickWidth As Integer = 7
    Private _tickThickness As Single = 1.0!
    Private _skipValues As Boolean = False
    Private _skippedValues As Integer() = Nothing
    Private _scaleFactor As Decimal = 1D
    Private _offsetValue As Decimal = 0D
    Private _valueDivisor As eValueDivisor = eValueDivisor.e1
    Private _toolTipHints As String = ""
    Private hintToolTip As ToolTip = Nothing

    ' True while the left button holds the slider. dragOffset keeps the grab point under the cursor.
    Private dragging As Boolean = False
    Private dragOffset As Integer = 0

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
        TabStop = True
    End Sub

    Protected Overrides ReadOnly Property DefaultSize As Size
        Get
            Return New Size(200, 36)
        End Get
    End Property

#Region "Properties"

    ''' <summary>
    ''' The slider position, from minValue to maxValue. Setting a value outside that range throws
    ''' ArgumentOutOfRangeException. ValueChanged is raised only when the value really changes.
    ''' </summary>
    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            If value < _minValue OrElse value > _maxValue Then
                Throw New ArgumentOutOfRangeException("Value", value, String.Format("Value must be between {0} and {1}.", _minValue, _maxValue))
            End If
            SetValueCore(value)
        End Set
    End Property

    ''' <summary>
    ''' The lowest value. Raising it above maxValue raises maxValue too, and a Value below it is
    ''' moved up to it.
    ''' </summary>
    Public Property minValue As Integer
        Get
            Return _minValue
        End Get
        Set(value As Integer)
            _minValue = value
            If _maxValue < value Then _maxValue = value
            If _value < value Then
                SetValueCore(value)
            Else
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The highest value. Lowering it below minValue lowers minValue too, and a Value above it is
    ''' moved down to it.
    ''' </summary>
    Public Property maxValue As Integer
        Get
            Return _maxValue
        End Get
        Set(value As Integer)
            _maxValue = value
            If _minValue > value Then _minValue = value
            If _value > value Then
                SetValueCore(value)
            Else
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The step of the arrow keys.
    ''' </summary>
    Public Property ChangeSmall As Integer
        Get
            Return _changeSmall
        End Get
        Set(value As Integer)
            _changeSmall = value
        End Set
    End Property

    ''' <summary>
    ''' The step of Page Up, Page Down and of a click on the track beside the slider.
    ''' </summary>
    Public Property ChangeLarge As Integer
        Get
            Return _changeLarge
        End Get
        Set(value As Integer)
            _changeLarge = value
        End Set
    End Property

    ''' <summary>
    ''' The step of one notch of the mouse wheel.
    ''' </summary>
    Public Property ChangeIncrement As Integer
        Get
            Return _changeIncrement
        End Get
        Set(value As Integer)
            _changeIncrement = value
        End Set
    End Property

    ''' <summary>
    ''' Horizontal tracks run from minValue at the left; vertical ones from minValue at the bottom.
    ''' </summary>
    Public Property Orientation As Orientation
        Get
            Return _orientation
        End Get
        Set(value As Orientation)
            _orientation = value
            GeometryChanged()
        End Set
    End Property

    ''' <summary>
    ''' The slider size for a horizontal track: Width along the track, Height across it. A vertical
    ''' track uses the same size turned a quarter turn.
    ''' </summary>
    Public Property SliderSize As Size
        Get
            Return _sliderSize
        End Get
        Set(value As Size)
            _sliderSize = value
            GeometryChanged()
        End Set
    End Property

    ''' <summary>
    ''' Which side of the track gets tick marks.
    ''' </summary>
    Public Property TickType As eTickType
        Get
            Return _tickType
        End Get
        Set(value As eTickType)
            _tickType = value
            GeometryChanged()
        End Set
    End Property

    ''' <summary>
    ''' A tick is drawn every TickInterval values from minValue, and always one at maxValue. Zero or
    ''' less draws no ticks.
    ''' </summary>
    Public Property TickInterval As Integer
        Get
            Return _tickInterval
        End Get
        Set(value As Integer)
            _tickInterval = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The gap in pixels between the slider edge and the tick marks.
    ''' </summary>
    Public Property TickOffset As Integer
        Get
            Return _tickOffset
        End Get
        Set(value As Integer)
            _tickOffset = value
            GeometryChanged()
        End Set
    End Property

    ''' <summary>
    ''' The length in pixels of each tick mark.
    ''' </summary>
    Public Property TickWidth As Integer
        Get
            Return _tickWidth
        End Get
        Set(value As Integer)
            _tickWidth = value
            GeometryChanged()
        End Set
    End Property

    ''' <summary>
    ''' The pen width of the tick marks.
    ''' </summary>
    Public Property TickThickness As Single
        Get
            Return _tickThickness
        End Get
        Set(value As Single)
            _tickThickness = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' When True, user moves pass over the values listed in SkippedValues.
    ''' </summary>
    Public Property SkipValues As Boolean
        Get
            Return _skipValues
        End Get
        Set(value As Boolean)
            _skipValues = value
        End Set
    End Property

    ''' <summary>
    ''' The values user moves pass over while SkipValues is True. Nothing means none.
    ''' </summary>
    Public Property SkippedValues As Integer()
        Get
            Return _skippedValues
        End Get
        Set(value As Integer())
            _skippedValues = value
        End Set
    End Property

    ''' <summary>
    ''' Multiplier of ScaledValue.
    ''' </summary>
    Public Property ScaleFactor As Decimal
        Get
            Return _scaleFactor
        End Get
        Set(value As Decimal)
            _scaleFactor = value
        End Set
    End Property

    ''' <summary>
    ''' Offset added by ScaledValue.
    ''' </summary>
    Public Property OffsetValue As Decimal
        Get
            Return _offsetValue
        End Get
        Set(value As Decimal)
            _offsetValue = value
        End Set
    End Property

    ''' <summary>
    ''' Divisor of ScaledValue. The property name keeps the spelling the callers use.
    ''' </summary>
    Public Property ValueDivisior As eValueDivisor
        Get
            Return _valueDivisor
        End Get
        Set(value As eValueDivisor)
            _valueDivisor = value
        End Set
    End Property

    ''' <summary>
    ''' Tool tip text shown while the mouse rests on the control. An empty string shows none.
    ''' </summary>
    Public Property ToolTipHints As String
        Get
            Return _toolTipHints
        End Get
        Set(value As String)
            _toolTipHints = If(value, "")
            If _toolTipHints.Length > 0 AndAlso hintToolTip Is Nothing Then
                hintToolTip = New ToolTip()
            End If
            If hintToolTip IsNot Nothing Then
                hintToolTip.SetToolTip(Me, _toolTipHints)
            End If
        End Set
    End Property

#End Region

#Region "Value helpers for derived controls"

    ''' <summary>
    ''' Raises ValueChanged. A derived control overrides this to follow the value.
    ''' </summary>
    Protected Overridable Sub OnValueChanged(e As EventArgs)
        RaiseEvent ValueChanged(Me, e)
    End Sub

    ''' <summary>
    ''' A raw value as a scaled number: rawValue * ScaleFactor / ValueDivisior + OffsetValue.
    ''' </summary>
    Protected Function ScaledValue(rawValue As Integer) As Decimal
        Return rawValue * _scaleFactor / CInt(_valueDivisor) + _offsetValue
    End Function

    ''' <summary>
    ''' The raw value nearest to a scaled number, the inverse of ScaledValue. With a ScaleFactor of
    ''' zero every raw value scales alike, so the current Value is returned. Throws
    ''' OverflowException for numbers too large to convert.
    ''' </summary>
    Protected Function RawValue(scaled As Decimal) As Integer
        If _scaleFactor = 0D Then Return _value
        Return CInt(Math.Round((scaled - _offsetValue) * CInt(_valueDivisor) / _scaleFactor, MidpointRounding.AwayFromZero))
    End Function

    ''' <summary>
    ''' Moves to newValue as a user move does: the value is limited to minValue..maxValue, and with
    ''' SkipValues on a skipped value is passed over in the direction of the move (or, when nothing
    ''' is left that way, in the other direction). ValueChanged is raised if the value changes.
    ''' </summary>
    Protected Sub SetValueFromUser(newValue As Integer)
        newValue = Math.Max(_minValue, Math.Min(_maxValue, newValue))
        If _skipValues AndAlso _skippedValues IsNot Nothing AndAlso Array.IndexOf(_skippedValues, newValue) >= 0 Then
            Dim direction As Integer = If(newValue >= _value, 1, -1)
            Dim allowed As Integer = FindAllowedValue(newValue, direction)
            If allowed < _minValue OrElse allowed > _maxValue Then
                allowed = FindAllowedValue(newValue, -direction)
            End If
            If allowed < _minValue OrElse allowed > _maxValue Then Return
            newValue = allowed
        End If
        SetValueCore(newValue)
    End Sub

    ' Steps from start in direction until a value that is not skipped; the result lies outside
    ' minValue..maxValue when there is none.
    Private Function FindAllowedValue(start As Integer, direction As Integer) As Integer
        Dim candidate As Integer = start
        Do While candidate >= _minValue AndAlso candidate <= _maxValue AndAlso Array.IndexOf(_skippedValues, candidate) >= 0
            candidate += direction
        Loop
        Return candidate
    End Function

    Private Sub SetValueCore(newValue As Integer)
        If newValue = _value Then Return
        _value = newValue
        Invalidate()
        OnValueChanged(EventArgs.Empty)
    End Sub

#End Region

#Region "Geometry"

    ''' <summary>
    ''' The area the track, slider and ticks are drawn in. A derived control that places something
    ''' beside the track returns a smaller rectangle.
    ''' </summary>
    Protected Overridable ReadOnly Property TrackBounds As Rectangle
        Get
            Return ClientRectangle
        End Get
    End Property

    ''' <summary>
    ''' The slider rectangle in client coordinates at the current Value.
    ''' </summary>
    Protected Function GetSliderBounds() As Rectangle
        Dim along As Integer = ValueToPixel(_value) - _sliderSize.Width \ 2
        Dim across As Integer = AcrossCenter() - _sliderSize.Height \ 2
        If IsHorizontal Then
            Return New Rectangle(along, across, _sliderSize.Width, _sliderSize.Height)
        End If
        Return New Rectangle(across, along, _sliderSize.Height, _sliderSize.Width)
    End Function

    Private ReadOnly Property IsHorizontal As Boolean
        Get
            Return _orientation = Orientation.Horizontal
        End Get
    End Property

    Private Sub GeometryChanged()
        PerformLayout()
        Invalidate()
    End Sub

    ' Pixel positions along the track of the slider centre at minValue and at maxValue. On a
    ' vertical track minValue is at the bottom, so startPx is then the larger number.
    Private Sub GetTrackEnds(ByRef startPx As Integer, ByRef endPx As Integer)
        Dim r As Rectangle = TrackBounds
        Dim half As Integer = _sliderSize.Width \ 2
        If IsHorizontal Then
            startPx = r.Left + half
            endPx = r.Right - _sliderSize.Width + half
        Else
            startPx = r.Bottom - _sliderSize.Width + half
            endPx = r.Top + half
        End If
    End Sub

    Private Function ValueToPixel(v As Integer) As Integer
        Dim startPx, endPx As Integer
        GetTrackEnds(startPx, endPx)
        If _maxValue = _minValue Then Return startPx
        Return startPx + CInt(Math.Round(CDbl(v - _minValue) * (endPx - startPx) / (_maxValue - _minValue)))
    End Function

    Private Function PixelToValue(px As Integer) As Integer
        Dim startPx, endPx As Integer
        GetTrackEnds(startPx, endPx)
        If endPx = startPx Then Return _minValue
        Dim v As Integer = _minValue + CInt(Math.Round(CDbl(px - startPx) * (_maxValue - _minValue) / (endPx - startPx)))
        Return Math.Max(_minValue, Math.Min(_maxValue, v))
    End Function

    ' The pixel position across the track of the slider centre. The slider and its ticks are
    ' centred as one block in TrackBounds.
    Private Function AcrossCenter() As Integer
        Dim r As Rectangle = TrackBounds
        Dim tickSpace As Integer = _tickOffset + _tickWidth
        Dim downLeft As Integer = If(_tickType = eTickType.Down_Left OrElse _tickType = eTickType.Both, tickSpace, 0)
        Dim upRight As Integer = If(_tickType = eTickType.Up_Right OrElse _tickType = eTickType.Both, tickSpace, 0)
        Dim block As Integer = upRight + _sliderSize.Height + downLeft
        If IsHorizontal Then
            Return r.Top + (r.Height - block) \ 2 + upRight + _sliderSize.Height \ 2
        End If
        Return r.Left + (r.Width - block) \ 2 + downLeft + _sliderSize.Height \ 2
    End Function

    Private Function AlongOf(p As Point) As Integer
        Return If(IsHorizontal, p.X, p.Y)
    End Function

#End Region

#Region "Painting"

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        Dim startPx, endPx As Integer
        GetTrackEnds(startPx, endPx)
        Dim center As Integer = AcrossCenter()
        Dim grooveTop As Integer = center - TRACK_THICKNESS \ 2

        Dim groove As Rectangle
        If IsHorizontal Then
            groove = Rectangle.FromLTRB(startPx, grooveTop, endPx + 1, grooveTop + TRACK_THICKNESS)
        Else
            groove = Rectangle.FromLTRB(grooveTop, endPx, grooveTop + TRACK_THICKNESS, startPx + 1)
        End If
        ControlPaint.DrawBorder3D(g, groove, Border3DStyle.Sunken)

        If _tickType <> eTickType.None AndAlso _tickInterval > 0 AndAlso _tickWidth > 0 Then
            Using tickPen As New Pen(If(Enabled, ForeColor, SystemColors.GrayText), _tickThickness)
                Dim v As Integer = _minValue
                Do
                    DrawTick(g, tickPen, ValueToPixel(v), center)
                    If v >= _maxValue Then Exit Do
                    v = CInt(Math.Min(CLng(v) + _tickInterval, _maxValue))
                Loop
            End Using
        End If

        Dim slider As Rectangle = GetSliderBounds()
        Dim state As ButtonState = ButtonState.Normal
        If Not Enabled Then
            state = ButtonState.Inactive
        ElseIf dragging Then
            state = ButtonState.Pushed
        End If
        ControlPaint.DrawButton(g, slider, state)
        If Focused AndAlso ShowFocusCues Then
            ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(slider, -2, -2))
        End If
    End Sub

    ' Draws the tick marks of one value on the sides chosen by TickType.
    Private Sub DrawTick(g As Graphics, tickPen As Pen, along As Integer, center As Integer)
        Dim nearEdge As Integer = _sliderSize.Height \ 2 + _tickOffset
        ' Down is toward larger y on a horizontal track; Left is toward smaller x on a vertical one.
        Dim downLeftSign As Integer = If(IsHorizontal, 1, -1)
        If _tickType = eTickType.Down_Left OrElse _tickType = eTickType.Both Then
            DrawAcross(g, tickPen, along, center + downLeftSign * nearEdge, center + downLeftSign * (nearEdge + _tickWidth - 1))
        End If
        If _tickType = eTickType.Up_Right OrElse _tickType = eTickType.Both Then
            DrawAcross(g, tickPen, along, center - downLeftSign * nearEdge, center - downLeftSign * (nearEdge + _tickWidth - 1))
        End If
    End Sub

    Private Sub DrawAcross(g As Graphics, linePen As Pen, along As Integer, acrossFrom As Integer, acrossTo As Integer)
        If IsHorizontal Then
            g.DrawLine(linePen, along, acrossFrom, along, acrossTo)
        Else
            g.DrawLine(linePen, acrossFrom, along, acrossTo, along)
        End If
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnGotFocus(e As EventArgs)
        MyBase.OnGotFocus(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnLostFocus(e As EventArgs)
        MyBase.OnLostFocus(e)
        Invalidate()
    End Sub

#End Region

#Region "Mouse and keyboard"

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button <> MouseButtons.Left Then Return
        If CanFocus Then Focus()
        Dim along As Integer = AlongOf(e.Location)
        If GetSliderBounds().Contains(e.Location) Then
            dragging = True
            dragOffset = along - ValueToPixel(_value)
            Capture = True
            Invalidate()
        ElseIf TrackBounds.Contains(e.Location) Then
            ' A click beside the slider moves one large step toward the click, never past it.
            Dim clicked As Integer = PixelToValue(along)
            If clicked > _value Then
                SetValueFromUser(Math.Min(clicked, _value + _changeLarge))
            ElseIf clicked < _value Then
                SetValueFromUser(Math.Max(clicked, _value - _changeLarge))
            End If
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If dragging Then
            SetValueFromUser(PixelToValue(AlongOf(e.Location) - dragOffset))
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If dragging AndAlso e.Button = MouseButtons.Left Then
            dragging = False
            Capture = False
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseCaptureChanged(e As EventArgs)
        MyBase.OnMouseCaptureChanged(e)
        If dragging AndAlso Not Capture Then
            dragging = False
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
        MyBase.OnMouseWheel(e)
        If e.Delta <> 0 Then
            SetValueFromUser(_value + Math.Sign(e.Delta) * _changeIncrement)
        End If
        Dim handledArgs As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If handledArgs IsNot Nothing Then handledArgs.Handled = True
    End Sub

    Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
        Select Case keyData And Keys.KeyCode
            Case Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                Return True
        End Select
        Return MyBase.IsInputKey(keyData)
    End Function

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.Handled Then Return
        Select Case e.KeyCode
            Case Keys.Right, Keys.Up
                SetValueFromUser(_value + _changeSmall)
            Case Keys.Left, Keys.Down
                SetValueFromUser(_value - _changeSmall)
            Case Keys.PageUp
                SetValueFromUser(_value + _changeLarge)
            Case Keys.PageDown
                SetValueFromUser(_value - _changeLarge)
            Case Keys.Home
                SetValueFromUser(_minValue)
            Case Keys.End
                SetValueFromUser(_maxValue)
            Case Else
                Return
        End Select
        e.Handled = True
    End Sub

#End Region

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso hintToolTip IsNot Nothing Then
            hintToolTip.Dispose()
            hintToolTip = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
