Imports System.IO
Imports Escalator_Calculator
Imports Values = Escalator_Calculator.frmMain.AppSettings

''' <summary>
''' Each test class instance gets a fresh file name in the temp folder, so tests that write project
''' files do not share one.
''' </summary>
Public Class ProjectFileTests

    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ecf")

    <Fact>
    Public Sub SaveAsWritesTheProjectAndNamesTheWindowAfterIt()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.CalculatedMain()
                   ' The save dialog is answered with the temp path. The file then holds one value
                   ' per line, the window title shows the path in brackets, and RichTextBox1 holds
                   ' the path.
                   Answer(ChooseFile(path))
                   main.SaveToolStripMenuItem1.PerformClick()
                   Dim lines() As String = File.ReadAllLines(path)
                   Assert.Equal(17, lines.Length)
                   Assert.Equal({"0.5", "2", "0.4", "3600"}, lines.Take(4))
                   Assert.Equal("9.81", lines(16))
                   Assert.Equal(path, main.RichTextBox1.Text)
                   Assert.Equal("Escalator Calculator [" & path & "]", main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsksForAPathOnceThenWritesTheSameFile()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.CalculatedMain()
                   Answer(ChooseFile(path))
                   ' Only this first save is answered. The menu Save that follows has no queued
                   ' answer, so it passes only if it writes to the remembered path without asking
                   ' again.
                   main.ToolStripButton3.PerformClick()
                   Assert.Equal("0.5", File.ReadLines(path).First())
                   Values._speed = 0.7
                   main.SaveToolStripMenuItem.PerformClick()
                   Assert.Equal("0.7", File.ReadLines(path).First())
                   File.Delete(path)
                   ' A folder now stands where the file was, so the next save fails. The failure
                   ' shows as one message box with the program's title, and the test closes it
                   ' with OK.
                   Directory.CreateDirectory(path)
                   Dim shown As New List(Of String)
                   Answer(NoteAndPressOK(shown))
                   main.SaveToolStripMenuItem.PerformClick()
                   Directory.Delete(path)
                   Assert.Equal({"Escalator Calculator"}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenReadsTheFileAfterTheSaveQuestion()
        File.WriteAllLines(path, {"0.6", "3", "0.5", "7200", "5", "35", "200", "1.2", "6", "40", "15", "25", "2500", "80", "85", "95", "9.8"})
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.CalculatedMain()
                   ' No answers the save question, so the opened file's values replace the ones
                   ' entered. The results stay hidden and Save stays disabled until a new
                   ' calculation, after which Save writes to the opened file without asking.
                   Answer(Press("No"), ChooseFile(path))
                   main.ToolStripButton2.PerformClick()
                   Assert.Equal({0.6, 3, 0.5, 7200, 85, 95, 9.8}, {Values._speed, Values._zaribT, Values._Depth, Values._timeValue, Values._stepProcess, Values._gearProcess, Values._ground})
                   Assert.False(main.GroupBox1.Visible OrElse main.ToolStripButton3.Enabled)
                   Values._speed = 0.9
                   main.ToolStripButton5.PerformClick()
                   main.ToolStripButton3.PerformClick()
                   Assert.Equal("0.9", File.ReadLines(path).First())
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenStopsReadingAtALineThatIsNotANumber()
        ' The third line is not a number, so only the first two values are read. Depth and
        ' timeValue keep the values from EnterGoodValues, and the queued answers close the dialogs
        ' that show.
        File.WriteAllLines(path, {"0.6", "3", "x", "7200"})
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.ShowMain()
                   MainWindowTests.EnterGoodValues()
                   Answer(Press("Yes"), ChooseFile(path), Press("OK"))
                   main.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal({0.6, 3, 0.4, 3600}, {Values._speed, Values._zaribT, Values._Depth, Values._timeValue})
               End Sub)
    End Sub

    <Fact>
    Public Sub NewSavesOnYesThenResetsTheValuesAndCancelStops()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.CalculatedMain()
                   ' Cancel on the question, or Cancel in the save dialog after Yes, stops New, so
                   ' the values and results stay.
                   Answer(Press("Cancel"))
                   main.ToolStripButton1.PerformClick()
                   Assert.True(Values._speed = 0.5 AndAlso main.GroupBox1.Visible)
                   Answer(Press("Yes"), Press("Cancel"))
                   main.ToolStripButton1.PerformClick()
                   Assert.True(Values._speed = 0.5 AndAlso main.GroupBox1.Visible)
                   Answer(Press("Yes"), ChooseFile(path))
                   main.NewToolStripMenuItem.PerformClick()
                   Assert.Equal("0.5", File.ReadLines(path).First())
                   ' After the save, New zeroes speed, zaribT and gearProcess but leaves the
                   ' others checked here unchanged. It hides the results, disables Save and Print,
                   ' and starts Timer4 again.
                   Assert.Equal({0, 0, 0.4, 3600, 5, 3000, 75, 0, 9.81}, {Values._speed, Values._zaribT, Values._Depth, Values._timeValue, Values._piecePower, Values._knobPower, Values._personWeight, Values._gearProcess, Values._ground})
                   Assert.False(main.GroupBox1.Visible OrElse main.ToolStripButton3.Enabled OrElse main.PrintToolStripMenuItem.Enabled)
                   Assert.True(main.Timer4.Enabled)
                   Dim other As String = path & ".ecf"
                   MainWindowTests.EnterGoodValues()
                   main.ToolStripButton5.PerformClick()
                   ' A save after New asks for a path again, so New drops the remembered file.
                   Answer(ChooseFile(other))
                   main.ToolStripButton3.PerformClick()
                   Assert.True(File.Exists(other))
               End Sub)
    End Sub

End Class
