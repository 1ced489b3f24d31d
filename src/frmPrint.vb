Public Class frmPrint

    ''' <summary>
    ''' frmMain calls this directly after showing the form. The preview is drawn again from the
    ''' current results, then the print dialog asks for the printer and only OK prints. The preview
    ''' leaves its own print controller on the document, so printing sets the standard one.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        PrintPreviewControl1.InvalidatePreview()
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws frmMain's result panel as it stands: each group's caption, and its labels and boxes
    ''' where they lie in the group, with the groups placed as on the form. Points scaled by 0.72 make
    ''' hundredths of an inch, the unit of the page's margins; Mono's printing, which draws in
    ''' points whatever the unit, then places the page the same.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.ScaleTransform(0.72F, 0.72F)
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
