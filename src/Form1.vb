''' <summary>
''' Gives four labels a gold drop shadow by painting over them in their Paint events. Each handler
''' passes its label and paint arguments to DropShadow, which repaints the background, then the
''' offset shadow text, then the normal text.
''' </summary>
Public Class Form1
    Sub DropShadow(ByVal lbl As Label, ByVal e As PaintEventArgs, ByVal x As Integer, ByVal y As Integer, ByVal ShadowColor As Color)

        With e
            Using BackBrush As New SolidBrush(lbl.BackColor), ShadowBrush As New SolidBrush(ShadowColor), TextBrush As New SolidBrush(lbl.ForeColor)
                ' Filling the whole rectangle with the label's back colour first covers whatever
                ' was already painted there, so only the two strings below show.
                .Graphics.FillRectangle(BackBrush, lbl.DisplayRectangle)
                ' Drawn in the label's rectangle so that a fixed-size label's text wraps as the label's own does.
                .Graphics.DrawString(lbl.Text, lbl.Font, ShadowBrush, New RectangleF(x, y, lbl.DisplayRectangle.Width, lbl.DisplayRectangle.Height))
                ' Drawn last, at the unshifted rectangle, so the fore-colour text sits on top and
                ' the shadow shows only where it is offset.
                .Graphics.DrawString(lbl.Text, lbl.Font, TextBrush, lbl.DisplayRectangle)
            End Using
        End With
    End Sub

    Private Sub Label1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label1.Paint
    
        ' With x = 2 and y = 3 the shadow rectangle starts at (2, 3) with the label's own size. It
        ' therefore shows 2 pixels right and 3 down, and any part past the right or bottom edge is
        ' clipped.
        DropShadow(sender, e, 2, 3, Color.Gold)
    End Sub

    Private Sub Label2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label2.Paint
        DropShadow(sender, e, 2, 3, Color.Gold)
    End Sub
    Private Sub Label3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label3.Paint
        DropShadow(sender, e, 2, 3, Color.Gold)
    End Sub
    Private Sub Label4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Label4.Paint
        DropShadow(sender, e, 2, 3, Color.Gold)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
