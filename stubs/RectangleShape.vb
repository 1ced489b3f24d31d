' Stand-in for Microsoft.VisualBasic.PowerPacks.RectangleShape, which cannot be had here:
' a plain control that draws a rectangle outline at its bounds.
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public Class RectangleShape
        Inherits System.Windows.Forms.Control

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class
End Namespace
