''' <summary>
''' Shows a closing form that, three seconds after loading, opens two web pages and then ends the
''' whole application.
''' </summary>
Public Class frmEnd

    Private Sub frmEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        Timer1.Interval = 3000 'units msec

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False 'One time only

        Dim url As String = "http://www.lifts.example"
        ' Each address is passed to the shell, which opens it with the default handler, typically
        ' the browser.
        Process.Start(url)

        Dim url2 As String = "http://www.vendor.example"
        Process.Start(url2)

        End 'End the whole application
    End Sub
End Class
