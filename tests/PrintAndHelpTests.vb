Imports System.IO
Imports Escalator_Calculator

''' <summary>
''' Covers printing, the About box, Contact Us and exit confirmation. The modal dialogs are answered
''' through the queued answers in the Ui module.
''' </summary>
Public Class PrintAndHelpTests

    ''' <summary>
    ''' Joins the text of every nested control with line feeds, so a single Contains check can
    ''' search the whole dialog.
    ''' </summary>
    Private Shared Function Texts(ByVal dialog As Form) As String
        Return String.Join(vbLf, Ui.Controls(dialog).Select(Function(c) c.Text))
    End Function

    <Fact>
    Public Sub PrintPreviewsTheResultsAndPrintsThemOnOK()
        ' Printing is checked through a printer that writes PDF files into a PDF folder under the
        ' user profile. The count taken beforehand lets the test spot the one new file.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim pdf As String = Nothing
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.CalculatedMain()
                   ' The toolbar button shows the preview and then the print dialog. Cancel leaves
                   ' the preview open without printing, and the later menu Print answered with OK
                   ' is the only print.
                   Answer(Press("Cancel"))
                   main.ToolStripButton4.PerformClick()
                   Assert.True(Forms.frmPrint.Visible)
                   Answer(Press("OK"))
                   main.PrintToolStripMenuItem.PerformClick()
                   ' The file can appear before it is complete, so the test waits until its
                   ' content ends with the PDF end marker.
                   Assert.True(WaitFor(Function() Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "*.pdf").Length > before, 30))
                   pdf = Directory.GetFiles(folder, "*.pdf").OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
                   Assert.True(WaitFor(Function() File.ReadAllText(pdf).TrimEnd().EndsWith("%%EOF"), 30))
               End Sub)
        ' This runs after Ui.Run has returned. It extracts the PDF's text to standard output and
        ' checks one caption and two results. The final count proves that the cancelled preview
        ' print wrote no file.
        Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text As String = pdftotext.StandardOutput.ReadToEnd()
        Assert.Contains("Capacity", text)
        Assert.Contains("9,000.000", text)
        Assert.Contains("19.495", text)
        Assert.Equal(before + 1, Directory.GetFiles(folder, "*.pdf").Length)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsInformationAndOKClosesIt()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.ShowMain()
                   Dim shown As String = Nothing
                   ' The texts are read before OK is pressed because pressing OK closes the About
                   ' form.
                   Answer(Sub(dialog)
                              shown = Texts(dialog)
                              Press("OK")(dialog)
                          End Sub)
                   main.AboutToolStripMenuItem.PerformClick()
                   Assert.Contains("Escalator Calculator", shown)
                   Assert.Contains("Version 1.0.0.0", shown)
                   Assert.Contains("developer-site.example", shown)
                   Assert.Contains("chain force and motor power", shown)
                   Assert.False(Forms.About.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContactUsShowsTheAddressesFromTheMenuAndTheToolBar()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.ShowMain()
                   Dim shown As New List(Of String)
                   ' One handler serves both dialogs. Each Answer call starts its own timer that
                   ' answers one dialog, so it is queued once per click.
                   Dim read As Action(Of Form) = Sub(dialog)
                                                      shown.Add(Texts(dialog))
                                                      Press("OK")(dialog)
                                                  End Sub
                   Answer(read)
                   main.ContactUsToolStripMenuItem.PerformClick()
                   Answer(read)
                   main.ToolStripButton6.PerformClick()
                   Assert.Equal(2, shown.Count)
                   Assert.All(shown, Sub(text) Assert.Contains("http://www.developer-site.example", text))
                   Assert.All(shown, Sub(text) Assert.Contains("http://www.vendor-portal.example", text))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAndClosingAskFirstAndNoKeepsTheWindow()
        Ui.Run(Sub()
                   Dim main As frmMain = MainWindowTests.ShowMain()
                   Dim asked As Integer = 0
                   ' Answering No both to the Exit item and to the window's own Close keeps the
                   ' window open and undisposed, and frmEnd never shows.
                   Dim no As Action(Of Form) = Sub(dialog)
                                                    asked += 1
                                                    Press("No")(dialog)
                                                End Sub
                   Answer(no)
                   main.ExitToolStripMenuItem.PerformClick()
                   Answer(no)
                   main.Close()
                   Assert.Equal(2, asked)
                   Assert.True(main.Visible AndAlso Not main.IsDisposed)
                   Assert.False(Forms.frmEnd.Visible)
               End Sub)
    End Sub

End Class
