' Stand-in for the dragonGL label control, an outside control library that can't be had here.
' It paints LabelText in LabelFont over a gradient, with only the members that ISIS Control uses.
Namespace dragonGL

    Public Class dragonGL
        Inherits Control

        Private _labelText As String = String.Empty
        Private _labelFont As Font = Control.DefaultFont
        Private _labelTextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _labelGradientColor1 As Color = Color.White
        Private _labelGradientColor2 As Color = Color.LightGray

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property LabelText As String
            Get
                Return _labelText
            End Get
            Set(value As String)
                _labelText = value
                Invalidate()
            End Set
        End Property

        Public Property LabelFont As Font
            Get
                Return _labelFont
            End Get
            Set(value As Font)
                _labelFont = value
                Invalidate()
            End Set
        End Property

        Public Property LabelTextAlignment As ContentAlignment
            Get
                Return _labelTextAlignment
            End Get
            Set(value As ContentAlignment)
                _labelTextAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor1 As Color
            Get
                Return _labelGradientColor1
            End Get
            Set(value As Color)
                _labelGradientColor1 = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor2 As Color
            Get
                Return _labelGradientColor2
            End Get
            Set(value As Color)
                _labelGradientColor2 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            GradientPainter.PaintGradient(e.Graphics, ClientRectangle, _labelGradientColor1, _labelGradientColor2)
            GradientPainter.PaintText(e.Graphics, ClientRectangle, _labelText, _labelFont, ForeColor, _labelTextAlignment)
        End Sub

    End Class

    ''' <summary>
    ''' Painting shared by the label and button stand-ins: a top-to-bottom gradient, and text or an
    ''' image placed at a ContentAlignment.
    ''' </summary>
    Friend Module GradientPainter

        Friend Sub PaintGradient(g As Graphics, bounds As Rectangle, color1 As Color, color2 As Color)
            If bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            Using brush As New LinearGradientBrush(bounds, color1, color2, LinearGradientMode.Vertical)
                g.FillRectangle(brush, bounds)
            End Using
        End Sub

        Friend Sub PaintText(g As Graphics, bounds As Rectangle, text As String, font As Font, color As Color, alignment As ContentAlignment)
            Using format As New StringFormat(), brush As New SolidBrush(color)
                format.Alignment = Placement(alignment, ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft, ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)
                format.LineAlignment = Placement(alignment, ContentAlignment.TopLeft Or ContentAlignment.TopCenter Or ContentAlignment.TopRight, ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)
                g.DrawString(text, font, brush, bounds, format)
            End Using
        End Sub

        Friend Sub PaintImage(g As Graphics, bounds As Rectangle, image As Image, alignment As ContentAlignment)
            Dim x As Integer = bounds.Left + CInt(Placement(alignment, ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft, ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) * (bounds.Width - image.Width) \ 2
            Dim y As Integer = bounds.Top + CInt(Placement(alignment, ContentAlignment.TopLeft Or ContentAlignment.TopCenter Or ContentAlignment.TopRight, ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) * (bounds.Height - image.Height) \ 2
            g.DrawImage(image, x, y, image.Width, image.Height)
        End Sub

        ''' <summary>
        ''' Near when the alignment is one of the near ones, Far when one of the far ones, else
        ''' Center (0, 2 and 1 as numbers).
        ''' </summary>
        Private Function Placement(alignment As ContentAlignment, near As ContentAlignment, far As ContentAlignment) As StringAlignment
            If (alignment And near) <> 0 Then Return StringAlignment.Near
            If (alignment And far) <> 0 Then Return StringAlignment.Far
            Return StringAlignment.Center
        End Function

    End Module

End Namespace
