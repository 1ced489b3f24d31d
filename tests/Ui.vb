Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a thread of its own, as the program's UI thread: each thread has its
''' own default form instances (My.Forms), and the thread's forms are disposed when it ends.
''' </summary>
Friend Module Ui

    Private ReadOnly answering As New List(Of System.Windows.Forms.Timer)

    Friend ReadOnly Property Forms As Escalator_Calculator.My.MyProject.MyForms
        Get
            Return Escalator_Calculator.My.MyProject.Forms
        End Get
    End Property

    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         answering.ForEach(Sub(timer) timer.Dispose())
                                         answering.Clear()
                                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(60000) Then Throw New TimeoutException("The steps did not end within a minute.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Pumps the thread's messages until the condition holds or the time runs out.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Answers the modal dialogs that show next, one answer each, from a timer in their own message loop.</summary>
    Sub Answer(ByVal ParamArray answers() As Action(Of Form))
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim answered As Form = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        answering.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f IsNot answered)
                                   If dialog Is Nothing Then Return
                                   answered = dialog
                                   If pending.Count = 1 Then timer.Dispose()
                                   pending.Dequeue()(dialog)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Clicks the dialog's button that bears the text.</summary>
    Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(dialog) Controls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Function

    ''' <summary>Notes the dialog's title, then clicks its OK button.</summary>
    Function NoteAndPressOK(ByVal titles As List(Of String)) As Action(Of Form)
        Return Sub(dialog)
                   titles.Add(dialog.Text)
                   Press("OK")(dialog)
               End Sub
    End Function

    ''' <summary>Types the path into a file dialog's file name box and clicks its Save or Open button.</summary>
    Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim label As Label = Controls(dialog).OfType(Of Label).First(Function(l) l.Text = "File name:")
                   Controls(dialog).OfType(Of ComboBox).First(Function(c) Math.Abs(c.Top - label.Top) < 10).Text = path
                   Controls(dialog).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

End Module
