' Stand-in for the dragonHSB horizontal slider, an outside control library that can't be had here.
' A slider over Double values with only the members that ISIS Control uses: the user drags or
' clicks it to move Value, which raises Scroll, and lets go, which raises EndScroll.
Namespace dragonHSB

    Public Class dragonHSB
        Inherits Control

        Private Const MinimumThumbWidth As Integer = 8

        Private _minimum As Double = 0.0
        Private _maximum As Double = 100.0
        Private _value As Double = 0.0
        Private _largeChange As Double = 10.0
        Private dragging As Boolean = False

        ''' <summary>Raised while the user drags or clicks the slider, after Value has followed.</summary>
        Public Event Scroll()
        ''' <summary>Raised when the user lets go of the slider.</summary>
        Public Event EndScroll()

        ''' <summary>The step that a dragged Value keeps to, counted from Minimum.</summary>
        Public Property SmallChange As Double = 1.0
        ''' <summary>The pointer's x position during the last drag or click.</summary>
        Public Property CursorPosition As Integer
        ''' <summary>The value under the pointer during the last drag or click.</summary>
        Public Property CursorValue As Double

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                Invalidate()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The thumb's share of the track is LargeChange over the whole range, as in a scroll bar.</summary>
        Public Property LargeChange As Double
            Get
                Return _largeChange
            End Get
            Set(value As Double)
                _largeChange = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Moves the thumb and raises no event. A value outside Minimum to Maximum throws, as a
        ''' scroll bar's does.
        ''' </summary>
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(value As Double)
                If value < _minimum OrElse value > _maximum Then
                    Throw New ArgumentOutOfRangeException(NameOf(Value), value, "Value must lie between Minimum and Maximum.")
                End If
                _value = value
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property ThumbWidth As Integer
            Get
                Dim range As Double = _maximum - _minimum + _largeChange
                If range <= 0 Then Return Width
                Return Math.Min(Width, Math.Max(MinimumThumbWidth, CInt(Width * _largeChange / range)))
            End Get
        End Property

        Private Function ThumbLeft() As Integer
            If _maximum <= _minimum Then Return 0
            Return CInt((Width - ThumbWidth) * (_value - _minimum) / (_maximum - _minimum))
        End Function

        ''' <summary>The value whose thumb is centred on x, kept to SmallChange steps and to the range.</summary>
        Private Function ValueAt(x As Integer) As Double
            Dim track As Integer = Width - ThumbWidth
            If track <= 0 OrElse _maximum <= _minimum Then Return _minimum
            Dim result As Double = _minimum + (x - ThumbWidth / 2) * (_maximum - _minimum) / track
            If SmallChange > 0 Then result = _minimum + Math.Round((result - _minimum) / SmallChange) * SmallChange
            Return Math.Max(_minimum, Math.Min(_maximum, result))
        End Function

        Private Sub Follow(x As Integer)
            CursorPosition = x
            CursorValue = ValueAt(x)
            _value = CursorValue
            Invalidate()
            RaiseEvent Scroll()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            dragging = True
            Capture = True
            Follow(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragging Then Follow(e.X)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not dragging Then Return
            dragging = False
            Capture = False
            RaiseEvent EndScroll()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.ControlLight)
            ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.SunkenOuter)
            ControlPaint.DrawButton(g, New Rectangle(ThumbLeft(), 0, ThumbWidth, Height), ButtonState.Normal)
        End Sub

    End Class

End Namespace
