Public Class frmPrint

    ''' <summary>
    ''' frmMain calls this directly after showing the form. The preview is drawn again from the
    ''' current results, then the print dialog asks for the printer and only OK prints.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        PrintPreviewControl1.InvalidatePreview()
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws frmMain's result panel as it stands: each group's caption, and its labels and boxes
    ''' where they lie in the group, with the groups placed as on the form.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        With My.Forms.frmMain
            For Each box As GroupBox In New GroupBox() {.GroupBox1, .GroupBox2, .GroupBox3, .GroupBox4, .GroupBox5, .GroupBox6, .GroupBox7}
                Dim x As Single = e.MarginBounds.Left + box.Left - .GroupBox1.Left
                Dim y As Single = e.MarginBounds.Top + box.Top - .GroupBox1.Top
                e.Graphics.DrawString(box.Text, Me.Font, Brushes.Black, x, y)
                For Each c As Control In box.Controls
                    e.Graphics.DrawString(c.Text, Me.Font, Brushes.Black, x + c.Left, y + c.Top)
                Next
            Next
        End With
    End Sub

End Class
