''' <summary>
''' Shows the splash screen, which brings up the main window within six seconds and then hides
''' itself.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SplashScreenShowsTheMainWindowAndHides()
        Ui.Run(Sub()
                   Forms.SplashScreen1.Show()
                   Assert.True(WaitFor(Function() Forms.frmMain.Visible, 6))
                   Assert.False(Forms.SplashScreen1.Visible)
               End Sub)
    End Sub

End Class
