' Stand-in for the Owf.Controls.A1Panel control that the dialogs were drawn with (its library is not
' served here). A Panel that takes the properties the designer sets and paints its background from
' GradientStartColor to GradientEndColor inside a BorderColor border.
Imports System.Drawing.Drawing2D

Namespace Owf.Controls
    Public Class A1Panel
        Inherits Panel

        Public Property BorderColor As Color = Color.Gray
        Public Property GradientStartColor As Color = Color.White
        Public Property GradientEndColor As Color = Color.Gray
        Public Property Image As Image
        Public Property ImageLocation As Point
        Public Property RoundCornerRadius As Integer
        Public Property ShadowOffSet As Integer

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Using brush As New LinearGradientBrush(ClientRectangle, GradientStartColor, GradientEndColor, LinearGradientMode.Vertical),
                  pen As New Pen(BorderColor)
                e.Graphics.FillRectangle(brush, ClientRectangle)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class
End Namespace
