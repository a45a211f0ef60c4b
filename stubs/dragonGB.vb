' Stand-in for the dragonGB button control, an outside control library that can't be had here.
' It paints ButtonText and ButtonImage over a gradient and raises Click, with only the members
' that ISIS Control uses.
Namespace dragonGB

    Public Class dragonGB
        Inherits Control

        Public Enum States
            Normal
        End Enum

        Private _buttonText As String = String.Empty
        Private _buttonFont As Font = Control.DefaultFont
        Private _buttonTextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _buttonImage As Image
        Private _buttonImageAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _buttonGradientColor1 As Color = Color.White
        Private _buttonGradientColor2 As Color = Color.LightGray

        Public Property ButtonState As States = States.Normal
        Public Property ButtonStateLock As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return _buttonText
            End Get
            Set(value As String)
                _buttonText = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonFont As Font
            Get
                Return _buttonFont
            End Get
            Set(value As Font)
                _buttonFont = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonTextAlignment As ContentAlignment
            Get
                Return _buttonTextAlignment
            End Get
            Set(value As ContentAlignment)
                _buttonTextAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImage As Image
            Get
                Return _buttonImage
            End Get
            Set(value As Image)
                _buttonImage = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImageAlignment As ContentAlignment
            Get
                Return _buttonImageAlignment
            End Get
            Set(value As ContentAlignment)
                _buttonImageAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor1 As Color
            Get
                Return _buttonGradientColor1
            End Get
            Set(value As Color)
                _buttonGradientColor1 = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor2 As Color
            Get
                Return _buttonGradientColor2
            End Get
            Set(value As Color)
                _buttonGradientColor2 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim bounds As Rectangle = ClientRectangle
            dragonGL.GradientPainter.PaintGradient(e.Graphics, bounds, _buttonGradientColor1, _buttonGradientColor2)
            If _buttonImage IsNot Nothing Then dragonGL.GradientPainter.PaintImage(e.Graphics, bounds, _buttonImage, _buttonImageAlignment)
            dragonGL.GradientPainter.PaintText(e.Graphics, bounds, _buttonText, _buttonFont, ForeColor, _buttonTextAlignment)
            ControlPaint.DrawBorder(e.Graphics, bounds, Color.Gray, ButtonBorderStyle.Solid)
        End Sub

    End Class

End Namespace
