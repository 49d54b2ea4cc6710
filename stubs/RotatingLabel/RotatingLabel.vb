' Stand-in for the outside control library's RotatingLabel (WindowsControlLibrary1): a Label that
' draws its text turned by rotationAngle degrees, clockwise as on screen (270 reads bottom to top),
' centred in the label. With quadrantMode the angle is taken to the nearest quarter turn.
Public Class RotatingLabel
    Inherits Label

    Private _rotationAngle As Integer
    Private _quadrantMode As Boolean

    Public Property rotationAngle() As Integer
        Get
            Return _rotationAngle
        End Get
        Set(ByVal value As Integer)
            _rotationAngle = value
            Invalidate()
        End Set
    End Property

    Public Property quadrantMode() As Boolean
        Get
            Return _quadrantMode
        End Get
        Set(ByVal value As Boolean)
            _quadrantMode = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim angle As Single = _rotationAngle Mod 360
        If _quadrantMode Then angle = CSng(Math.Round(angle / 90.0F) * 90) Mod 360

        Dim g As Graphics = e.Graphics
        Dim textSize As SizeF = g.MeasureString(Text, Font)
        Dim state As Drawing2D.GraphicsState = g.Save()
        Using brush As New SolidBrush(ForeColor)
            g.TranslateTransform(ClientSize.Width / 2.0F, ClientSize.Height / 2.0F)
            g.RotateTransform(angle)
            g.DrawString(Text, Font, brush, -textSize.Width / 2.0F, -textSize.Height / 2.0F)
        End Using
        g.Restore(state)
    End Sub

End Class
