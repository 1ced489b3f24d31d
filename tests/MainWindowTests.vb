Imports Escalator_Calculator
Imports Values = Escalator_Calculator.frmMain.AppSettings

''' <summary>
''' Each test runs on its own thread through Ui.Run, so each gets a fresh default frmMain. Inputs
''' are set directly on the shared AppSettings fields instead of being typed into the window, so
''' every test starts from the values it assigns.
''' </summary>
Public Class MainWindowTests

    ''' <summary>Shows the thread's frmMain, as the splash screen does, and returns it.</summary>
    Friend Shared Function ShowMain() As frmMain
        ' Forms here is the current thread's set of default instances, so this shows the same
        ' frmMain that the later steps and assertions inspect.
        Forms.frmMain.Show()
        Return Forms.frmMain
    End Function

    ''' <summary>
    ''' Assigns all seventeen settings a set of values that the calculation accepts. The project
    ''' file tests expect a saved file to hold these same seventeen values in this order, from 0.5
    ''' first to 9.81 last.
    ''' </summary>
    Friend Shared Sub EnterGoodValues()
        Values._speed = 0.5 : Values._zaribT = 2 : Values._Depth = 0.4 : Values._timeValue = 3600
        Values._height = 6 : Values._stepDegree = 30 : Values._farStep = 400 : Values._widthStep = 1
        Values._piecePower = 5 : Values._springPower = 50 : Values._chainWeight = 10 : Values._stepWeight = 20
        Values._knobPower = 3000 : Values._personWeight = 75 : Values._stepProcess = 90 : Values._gearProcess = 80
        Values._ground = 9.81
    End Sub

    ''' <summary>
    ''' Leaves a frmMain with results already computed. The tests that need Save, Print or a
    ''' question about unsaved work build on this window.
    ''' </summary>
    Friend Shared Function CalculatedMain() As frmMain
        Dim main As frmMain = ShowMain()
        EnterGoodValues()
        main.ToolStripButton5.PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub CalculateFillsTheResultsAndEnablesSaveAndPrint()
        Ui.Run(Sub()
                   Dim main As frmMain = ShowMain()
                   EnterGoodValues()
                   ' The results are checked as exact strings: three decimals, a thousands
                   ' separator and a trailing line break. A change to the number format or to the
                   ' line ending fails these assertions even when the values are right.
                   main.CalculationToolStripMenuItem.PerformClick()
                   Assert.Equal("9,000.000" & vbCrLf, main.TextBox4.Text)
                   Assert.Equal("10.392" & vbCrLf, main.TextBox5.Text)
                   Assert.Equal("30.000" & vbCrLf, main.TextBox15.Text)
                   Assert.Equal("19.495" & vbCrLf, main.TextBox32.Text)
                   Assert.True(main.GroupBox7.Visible AndAlso main.PictureBox4.Visible)
                   Assert.True(main.SaveToolStripMenuItem.Enabled AndAlso main.SaveToolStripMenuItem1.Enabled AndAlso main.PrintToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AValueAtZeroIsRefusedAndHidesEarlierResults()
        Ui.Run(Sub()
                   Dim main As frmMain = CalculatedMain()
                   ' Depth is set after a successful calculation, so the assertions show that a
                   ' refused input also withdraws the earlier results. They also show that it
                   ' disables Save and Print again.
                   Values._Depth = 0
                   Dim shown As New List(Of String)
                   ' The answer is queued before the click because the message box is modal.
                   ' PerformClick returns only after the box is closed.
                   Answer(NoteAndPressOK(shown))
                   main.Button1.PerformClick()
                   Assert.Equal({"Escalator Calculator"}, shown)
                   Assert.False(main.GroupBox1.Visible OrElse main.PictureBox1.Visible)
                   Assert.False(main.ToolStripButton3.Enabled OrElse main.SaveToolStripMenuItem1.Enabled OrElse main.PrintToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarItemHidesAndShowsTheBarWithItsCheckMark()
        Ui.Run(Sub()
                   Dim main As frmMain = ShowMain()
                   ' The menu item toggles, so one click hides the bar and clears the check mark,
                   ' and the next click restores both.
                   main.StatusBarToolStripMenuItem.PerformClick()
                   Assert.False(main.StatusStrip1.Visible OrElse main.StatusBarToolStripMenuItem.Checked)
                   main.StatusBarToolStripMenuItem.PerformClick()
                   Assert.True(main.StatusStrip1.Visible AndAlso main.StatusBarToolStripMenuItem.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeOfDay()
        Ui.Run(Sub()
                   Dim main As frmMain = ShowMain()
                   ' The clock label is filled by a timer, so the wait pumps messages for up to
                   ' three seconds. The shown time must then lie no later than now and at most
                   ' three seconds behind it.
                   Assert.True(WaitFor(Function() main.ToolStripStatusLabel5.Text <> "", 3))
                   Assert.InRange((TimeOfDay - CDate(main.ToolStripStatusLabel5.Text)).TotalSeconds, 0, 3)
               End Sub)
    End Sub

    <Fact>
    Public Sub PicturesRotateUntilCalculateStopsThem()
        Ui.Run(Sub()
                   Dim main As frmMain = ShowMain()
                   ' PictureBox8 hides within five seconds while PictureBox6 shows and Timer3
                   ' runs, which shows the pictures changing on timers. Calculating stops all
                   ' three timers and hides the pictures.
                   Assert.True(WaitFor(Function() Not main.PictureBox8.Visible, 5))
                   Assert.True(main.PictureBox6.Visible AndAlso main.Timer3.Enabled)
                   EnterGoodValues()
                   main.ToolStripButton5.PerformClick()
                   Assert.False(main.Timer2.Enabled OrElse main.Timer3.Enabled OrElse main.Timer4.Enabled)
                   Assert.False(main.PictureBox5.Visible OrElse main.PictureBox6.Visible OrElse main.PictureBox8.Visible)
               End Sub)
    End Sub

End Class
