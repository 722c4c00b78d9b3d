Public Class FutureProgressBar
    Inherits Control

    Private _progress As Double

    Public Property Color1 As Color
    Public Property Color2 As Color
    Public Property Current As Double
    Public Property Maximum As Double = 100
    Public Property Value As Object

    Public Property Progress As Double
        Get
            Return _progress
        End Get
        Set(ByVal value As Double)
            _progress = value
            Invalidate()
        End Set
    End Property

    ' Fills the part Progress / Maximum of the width, from the left, with a gradient from Color1 to Color2.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using brush As New LinearGradientBrush(ClientRectangle, Color1, Color2, LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(brush, 0, 0, CInt(Width * Progress / Maximum), Height)
        End Using
    End Sub
End Class
