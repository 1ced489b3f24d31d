''' <summary>
''' Loading starts a 3000 ms timer whose first tick shows frmMain, disables the timer so it fires
''' only once, and hides this splash form.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        Timer1.Interval = 3000
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        My.Forms.frmMain.Show()
        Timer1.Enabled = False
        Me.Hide()
    End Sub
    
End Class
