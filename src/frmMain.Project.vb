' Keeps the escalator input values in shared fields, which AppSettings exposes to PropertyGrid1,
' and handles the main form's toolbar, menu, status bar and picture-rotation events. New and Open
' clear the screen and the shared fields. Open then fills the fields from a file, and Save and
' Save As write the same seventeen values back, one per line, in a fixed order that reading and
' writing must both keep. RichTextBox1.Text passes the current project's file path between these
' handlers, and an empty text means the project has no file yet. Three timers hand control to one
' another to cycle PictureBox5, PictureBox6 and PictureBox8.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so the Handles clauses below can attach to them, and
    ''' New and Open enable, disable, show or hide many of them together.
    ''' </summary>
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

    <System.ComponentModel.DefaultProperty("سرعت" & ChrW(&H200C) & ChrW(&H200C) & "پله" & ChrW(&H200C) & ChrW(&H200C) & "برقی")> _
Public Class AppSettings
        ''' <summary>
        ''' These backing fields are what project files store. ToolStripButton1_Click repeats the
        ''' initial values given here, so a change to one should be made in both places.
        ''' </summary>
        Public Shared _speed As Double
        Public Shared _zaribT As Double
        Public Shared _Depth As Double = 0.4
        ''' <summary>
        ''' _timeValue has no property, so the grid does not list it, yet it is saved, loaded and
        ''' reset along with the others.
        ''' </summary>
        Public Shared _timeValue As Double = 3600.0
        Public Shared _height As Double
        Public Shared _stepDegree As Double
        Public Shared _farStep As Double
        Public Shared _widthStep As Double
        Public Shared _piecePower As Double = 5.0
        Public Shared _springPower As Double
        Public Shared _chainWeight As Double
        Public Shared _stepWeight As Double
        Public Shared _knobPower As Double = 3000.0
        Public Shared _personWeight As Double = 75.0
        Public Shared _stepProcess As Double
        Public Shared _gearProcess As Double
        Public Shared _ground As Double = 9.81


        <System.ComponentModel.DefaultValueAttribute("")> _
        <System.ComponentModel.CategoryAttribute("ظرفیت جابجایی")> _
<System.ComponentModel.DescriptionAttribute("m/s")> _
        Public Property ai() As Double
            Get
                Return _speed
            End Get
            Set(ByVal Value As Double)
                _speed = Value
            End Set
        End Property


        <System.ComponentModel.DefaultValueAttribute("")> _
<System.ComponentModel.CategoryAttribute("ظرفیت جابجایی")> _
        Public Property aj() As Double
            Get
                Return _zaribT
            End Get
            Set(ByVal Value As Double)
                _zaribT = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("m")> _
<System.ComponentModel.CategoryAttribute("ظرفیت جابجایی")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ak() As Double
            Get
                Return _Depth
            End Get
            Set(ByVal Value As Double)
                _Depth = Value
            End Set
        End Property


        <System.ComponentModel.DescriptionAttribute("m")> _
<System.ComponentModel.CategoryAttribute("طول سایه پله برقی")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property al() As Double
            Get
                Return _height
            End Get
            Set(ByVal Value As Double)
                _height = Value
            End Set
        End Property


        <System.ComponentModel.DescriptionAttribute("degree")> _
<System.ComponentModel.CategoryAttribute("طول سایه پله برقی")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property am() As Double
            Get
                Return _stepDegree
            End Get
            Set(ByVal Value As Double)
                _stepDegree = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("mm")> _
        <System.ComponentModel.CategoryAttribute("ارتفاع هر پله")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property an() As Double
            Get
                Return _farStep
            End Get
            Set(ByVal Value As Double)
                _farStep = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("m")> _
        <System.ComponentModel.CategoryAttribute("کل نیروی ناشی از وزن مسافرین")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ao() As Double
            Get
                Return _widthStep
            End Get
            Set(ByVal Value As Double)
                _widthStep = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("KN/m^2")> _
        <System.ComponentModel.CategoryAttribute("کل نیروی ناشی از وزن مسافرین")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ap() As Double
            Get
                Return _piecePower
            End Get
            Set(ByVal Value As Double)
                _piecePower = Value
            End Set
        End Property


        <System.ComponentModel.DescriptionAttribute("N")> _
        <System.ComponentModel.CategoryAttribute("نیروی وارده به هر زنجیر پله برقی")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property aq() As Double
            Get
                Return _springPower
            End Get
            Set(ByVal Value As Double)
                _springPower = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("N")> _
        <System.ComponentModel.CategoryAttribute("نیروی وارده به هر زنجیر پله برقی")> _
         <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ar() As Double
            Get
                Return _chainWeight
            End Get
            Set(ByVal Value As Double)
                _chainWeight = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("N")> _
        <System.ComponentModel.CategoryAttribute("نیروی وارده به هر زنجیر پله برقی")> _
         <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property at() As Double
            Get
                Return _stepWeight
            End Get
            Set(ByVal Value As Double)
                _stepWeight = Value
            End Set
        End Property


        <System.ComponentModel.DescriptionAttribute("Watt")> _
        <System.ComponentModel.CategoryAttribute("توان موتور")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property au() As Double
            Get
                Return _knobPower
            End Get
            Set(ByVal Value As Double)
                _knobPower = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("Kg")> _
        <System.ComponentModel.CategoryAttribute("توان موتور")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property av() As Double
            Get
                Return _personWeight
            End Get
            Set(ByVal Value As Double)
                _personWeight = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("%")> _
        <System.ComponentModel.CategoryAttribute("توان موتور")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property aw() As Double
            Get
                Return _stepProcess
            End Get
            Set(ByVal Value As Double)
                _stepProcess = Value
            End Set
        End Property

        <System.ComponentModel.DescriptionAttribute("%")> _
        <System.ComponentModel.CategoryAttribute("توان موتور")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ax() As Double
            Get
                Return _gearProcess
            End Get
            Set(ByVal Value As Double)
                _gearProcess = Value
            End Set
        End Property

        ''' <summary>
        ''' _ground starts at 9.81 and New sets it back to that value, while most other fields go
        ''' back to zero.
        ''' </summary>
        <System.ComponentModel.DescriptionAttribute("m/s^2")> _
        <System.ComponentModel.CategoryAttribute("توان موتور")> _
        <System.ComponentModel.DefaultValueAttribute("")> _
        Public Property ay() As Double
            Get
                Return _ground
            End Get
            Set(ByVal Value As Double)
                _ground = Value
            End Set
        End Property


    End Class
#Region "Toolbar"
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        ' Starts a blank project. When ToolStripButton3 is disabled it only asks for confirmation.
        ' Otherwise it offers to save first: No continues, Yes saves and then continues, and
        ' Cancel or closing the box stops here.
        Dim result As DialogResult
        On Error GoTo noproject
        If Me.ToolStripButton3.Enabled = False Then
            Dim response As MsgBoxResult = MsgBox("Are you sure you want to open a new project?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Escalator Calculator")
            If response = MsgBoxResult.Yes Then 'User chose Yes.
                Beep()
            Else
                ' User chose No.
                Exit Sub ' Exit
            End If
        Else
            ' Button2 is the default, so pressing Enter answers No and discards the changes.
            result = MessageBox.Show("Do you want to save your change?", "Escalator Calculator", MessageBoxButtons.YesNoCancel, _
MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            ' The No branch is empty on purpose and falls straight through to the reset below.
            If result = Windows.Forms.DialogResult.No Then
            ElseIf result = Windows.Forms.DialogResult.Yes Then
                ' Save handles its own errors and runs Save As when no path is set, so only the
                ' path left afterwards decides whether to go on.
                Me.ToolStripButton3_Click(sender, e)
                ' A cancelled Save As leaves the project without a path, and nothing is reset.
                If Me.RichTextBox1.Text = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End If

        ' PictureBox8 is shown first and Timer4 begins the picture rotation from that image, once
        ' the running rotation is stopped.
        Me.PictureBox8.Visible = True
        Me.Timer2.Stop()
        Me.Timer3.Stop()
        Me.Timer4.Start()
        ' Disabling ToolStripButton3 also creates the state in which the next New or Open asks for
        ' confirmation instead of offering to save.
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton3.Enabled = False
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem1.Enabled = False
        Me.PrintToolStripMenuItem.Enabled = False
        ' Making all three pictures visible lets Timer4's check on PictureBox8 pass on its next
        ' tick.
        Me.PictureBox5.Visible = True
        Me.PictureBox6.Visible = True
        Me.PictureBox8.Visible = True
        ' Hides the result panels and their pictures so nothing from the previous project stays on
        ' screen.
        Me.GroupBox1.Visible = False
        Me.GroupBox2.Visible = False
        Me.GroupBox3.Visible = False
        Me.GroupBox4.Visible = False
        Me.GroupBox5.Visible = False
        Me.GroupBox6.Visible = False
        Me.GroupBox7.Visible = False
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = False
        Me.RectangleShape1.Visible = False
        ' The new project has no file yet, so the next Save asks for one.
        Me.RichTextBox1.Text = ""
        ' These are the same values as the field initializers in AppSettings: zero for most
        ' fields, and 0.4, 3600, 5, 3000, 75 and 9.81 for the rest.
        AppSettings._speed = 0
        AppSettings._zaribT = 0
        AppSettings._Depth = 0.4
        AppSettings._timeValue = 3600
        AppSettings._height = 0
        AppSettings._stepDegree = 0
        AppSettings._farStep = 0
        AppSettings._widthStep = 0
        AppSettings._piecePower = 5
        AppSettings._springPower = 0
        AppSettings._chainWeight = 0
        AppSettings._stepWeight = 0
        AppSettings._knobPower = 3000
        AppSettings._personWeight = 75
        AppSettings._stepProcess = 0
        AppSettings._gearProcess = 0
        AppSettings._ground = 9.81
        ' The grid reads values through the properties, so it has to be refreshed before it shows
        ' the reset values.
        Me.PropertyGrid1.Refresh()
        Exit Sub
' Any runtime error in this handler jumps here and ends it without a message.
noproject:
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton5.Click
        ' The toolbar button and the menu item run the same calculation handler.
        Me.btn1_Click(sender, e)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub CalculationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalculationToolStripMenuItem.Click
        Me.btn1_Click(sender, e)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ContactUsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ContactUsToolStripMenuItem.Click
        ' ShowDialog is modal, so the main form waits until the contact form closes.
        My.Forms.contact.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        On Error GoTo noPrint
        ' Shows the print form first, then calls its Button2 handler directly as if that button
        ' had been clicked. Any error along the way is ignored.
        My.Forms.frmPrint.Show()
        My.Forms.frmPrint.Button2_Click(sender, e)
noPrint:
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' This menu entry reuses the toolbar print logic.
        Me.ToolStripButton4_Click(sender, e)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        ' Writes to the path held in RichTextBox1.Text. With no path yet, it runs Save As first,
        ' which picks a file, writes it and stores the path. The check below is then true, so the
        ' same values are written to that file a second time.
        Dim Writer As StreamWriter = Nothing
        ' An error while writing closes the file and is shown to the user.
        On Error GoTo noproject
        ' If Save As is cancelled, the path stays empty, the next check fails, and nothing is
        ' written.
        If Me.RichTextBox1.Text = "" Then
            Me.SaveToolStripMenuItem1_Click(sender, e)
        End If
        If Me.RichTextBox1.Text <> "" Then
            ' False overwrites any existing file instead of appending. WriteLine formats each
            ' Double in the current culture, and Open reads it back with CDbl, which uses the
            ' current culture too.
            Writer = New StreamWriter(Me.RichTextBox1.Text, False)
            ' The order of these seventeen lines is the file format. It must match Save As and the
            ' reads in ToolStripButton2_Click line for line.
            Writer.WriteLine(AppSettings._speed)
            Writer.WriteLine(AppSettings._zaribT)
            Writer.WriteLine(AppSettings._Depth)
            Writer.WriteLine(AppSettings._timeValue)
            Writer.WriteLine(AppSettings._height)
            Writer.WriteLine(AppSettings._stepDegree)
            Writer.WriteLine(AppSettings._farStep)
            Writer.WriteLine(AppSettings._widthStep)
            Writer.WriteLine(AppSettings._piecePower)
            Writer.WriteLine(AppSettings._springPower)
            Writer.WriteLine(AppSettings._chainWeight)
            Writer.WriteLine(AppSettings._stepWeight)
            Writer.WriteLine(AppSettings._knobPower)
            Writer.WriteLine(AppSettings._personWeight)
            Writer.WriteLine(AppSettings._stepProcess)
            Writer.WriteLine(AppSettings._gearProcess)
            Writer.WriteLine(AppSettings._ground)
            ' The title shows the path only after all seventeen values were written without error.
            Me.Text = "Escalator Calculator [" & Me.RichTextBox1.Text & "]"
            Writer.Close()
        End If
        Exit Sub
noproject:
        If Writer IsNot Nothing Then Writer.Dispose()
        MessageBox.Show(Err.Description, "Escalator Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        ' Gives the same confirm-or-save prompt as New. It then clears the screen and restarts the
        ' picture rotation before the file dialog opens, so cancelling the dialog still leaves the
        ' panels hidden and the save and print items disabled, while the values and path stay as
        ' they were.
        Dim result As DialogResult
        On Error GoTo noproject
        If Me.ToolStripButton3.Enabled = False Then
            Dim response As MsgBoxResult = MsgBox("Are you sure you want to open a new project?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Escalator Calculator")
            If response = MsgBoxResult.Yes Then 'User chose Yes.
            Else
                ' User chose No.
                Exit Sub ' Exit
            End If
        Else
            result = MessageBox.Show("Do you want to save your change?", "Escalator Calculator", MessageBoxButtons.YesNoCancel, _
MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = System.Windows.Forms.DialogResult.No Then
            ElseIf result = System.Windows.Forms.DialogResult.Yes Then
                Me.ToolStripButton3_Click(sender, e)
                If Me.RichTextBox1.Text = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End If
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton3.Enabled = False
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem1.Enabled = False
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PictureBox5.Visible = True
        Me.PictureBox6.Visible = True
        Me.PictureBox8.Visible = True
        Me.GroupBox1.Visible = False
        Me.GroupBox2.Visible = False
        Me.GroupBox3.Visible = False
        Me.GroupBox4.Visible = False
        Me.GroupBox5.Visible = False
        Me.GroupBox6.Visible = False
        Me.GroupBox7.Visible = False
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Visible = False
        Me.PictureBox3.Visible = False
        Me.PictureBox4.Visible = False
        Me.RectangleShape1.Visible = False
        Me.PictureBox8.Visible = True
        Me.Timer2.Stop()
        Me.Timer3.Stop()
        Me.Timer4.Start()
        Dim openFile As New OpenFileDialog()

        openFile.Filter = "ECF Files (*.ecf)|*.ecf|All Files (*.*)|*.*"
        openFile.FilterIndex = 1
        openFile.Multiselect = True

        ' Any dialog result other than Cancel is treated as a chosen file.
        If openFile.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            Dim myStream As Stream
            myStream = openFile.OpenFile()
            Using oReader As New StreamReader(myStream)
                ' Converts each line with CDbl in the order Save writes them. A line that is not a
                ' number raises an error that jumps to the message below, so the fields read
                ' before it keep their new values and the remaining fields keep their old ones.
                AppSettings._speed = CDbl(oReader.ReadLine())
                AppSettings._zaribT = CDbl(oReader.ReadLine())
                AppSettings._Depth = CDbl(oReader.ReadLine())
                AppSettings._timeValue = CDbl(oReader.ReadLine())
                AppSettings._height = CDbl(oReader.ReadLine())
                AppSettings._stepDegree = CDbl(oReader.ReadLine())
                AppSettings._farStep = CDbl(oReader.ReadLine())
                AppSettings._widthStep = CDbl(oReader.ReadLine())
                AppSettings._piecePower = CDbl(oReader.ReadLine())
                AppSettings._springPower = CDbl(oReader.ReadLine())
                AppSettings._chainWeight = CDbl(oReader.ReadLine())
                AppSettings._stepWeight = CDbl(oReader.ReadLine())
                AppSettings._knobPower = CDbl(oReader.ReadLine())
                AppSettings._personWeight = CDbl(oReader.ReadLine())
                AppSettings._stepProcess = CDbl(oReader.ReadLine())
                AppSettings._gearProcess = CDbl(oReader.ReadLine())
                AppSettings._ground = CDbl(oReader.ReadLine())
                ' Refreshing inside the Using block shows the loaded values once all seventeen
                ' have been read.
                Me.PropertyGrid1.Refresh()
            End Using
            myStream.Close()
            ' Save writes to the opened file from now on.
            Me.RichTextBox1.Text = openFile.FileName
        End If
        Exit Sub
noproject:
        ' Shows the error text, for example when a line cannot be converted or the file cannot be
        ' opened.
        MessageBox.Show(Err.Description, "Escalator Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Button2 is the default, so Enter answers No. On Yes, the main form is hidden rather than
        ' closed and frmEnd is shown modally. Any error simply ends the handler.
        Dim result As DialogResult
        On Error GoTo exitProject
        result = MessageBox.Show("Are you sure you want to exit?", "Escalator Calculator", MessageBoxButtons.YesNo, _
MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = System.Windows.Forms.DialogResult.Yes Then
            Me.Hide()
            My.Forms.frmEnd.ShowDialog()
        End If
exitProject:
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem.Click
        ' The Save menu item shares the toolbar save logic, including the Save As fallback when no
        ' path is set.
        Me.ToolStripButton3_Click(sender, e)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
        ' The Open menu item shares the toolbar open logic and its prompts.
        Me.ToolStripButton2_Click(sender, e)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.About.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub NewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click
        ' The New menu item shares the toolbar logic for starting a new project.
        Me.ToolStripButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Always asks for a file, even when a path is already set, then writes the values in the same
    ''' seventeen-line order as Save. RestoreDirectory puts the working directory back after the
    ''' dialog closes.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveToolStripMenuItem1.Click
        Dim saveFile As New SaveFileDialog()
        Dim Writer As StreamWriter = Nothing
        On Error GoTo noproject
        saveFile.Filter = "ECF Files (*.ecf)|*.ecf|All Files (*.*)|*.*"
        saveFile.FilterIndex = 1
        saveFile.RestoreDirectory = True

        ' Cancelling leaves the file, the path and the title untouched.
        If saveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Writer = New StreamWriter(saveFile.FileName, False)
            Writer.WriteLine(AppSettings._speed)
            Writer.WriteLine(AppSettings._zaribT)
            Writer.WriteLine(AppSettings._Depth)
            Writer.WriteLine(AppSettings._timeValue)
            Writer.WriteLine(AppSettings._height)
            Writer.WriteLine(AppSettings._stepDegree)
            Writer.WriteLine(AppSettings._farStep)
            Writer.WriteLine(AppSettings._widthStep)
            Writer.WriteLine(AppSettings._piecePower)
            Writer.WriteLine(AppSettings._springPower)
            Writer.WriteLine(AppSettings._chainWeight)
            Writer.WriteLine(AppSettings._stepWeight)
            Writer.WriteLine(AppSettings._knobPower)
            Writer.WriteLine(AppSettings._personWeight)
            Writer.WriteLine(AppSettings._stepProcess)
            Writer.WriteLine(AppSettings._gearProcess)
            Writer.WriteLine(AppSettings._ground)
            ' Storing the path here is what lets ToolStripButton3_Click see a non-empty path after
            ' calling this handler, and what sends later Saves to this file.
            Me.RichTextBox1.Text = saveFile.FileName
            Me.Text = "Escalator Calculator [" & Me.RichTextBox1.Text & "]"
            Writer.Close()
        End If
        Exit Sub
noproject:
        ' Disposing releases the file handle when an error stops writing part way through.
        If Writer IsNot Nothing Then Writer.Dispose()
        MessageBox.Show(Err.Description, "Escalator Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        My.Forms.contact.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
#End Region
#Region "StatusBar"
    '-----------------------------------------------------------------------------------------------------------
    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' Checked is flipped in both branches instead of being set from Visible, so the menu tick
        ' matches the bar only as long as the two started out matching.
        If Me.StatusStrip1.Visible = False Then
            Me.StatusStrip1.Visible = True
            Me.StatusBarToolStripMenuItem.Checked = Not StatusBarToolStripMenuItem.Checked
        Else
            Me.StatusStrip1.Visible = False
            Me.StatusBarToolStripMenuItem.Checked = Not StatusBarToolStripMenuItem.Checked
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripStatusLabel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel1.Click
        ' Process.Start with a web address opens it through the system's default handler, usually
        ' a browser. Several controls below open fixed pages the same way.
        Dim webURI As String = "http://www.vendor-portal.example"
        System.Diagnostics.Process.Start(webURI)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub ToolStripStatusLabel4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel4.Click
        Dim webURI As String = "http://www.developer-site.example"
        System.Diagnostics.Process.Start(webURI)
    End Sub
#End Region
#Region "PictureBoxPage"
    '-----------------------------------------------------------------------------------------------------------
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The three timers form a chain. Timer4 shows PictureBox6 and starts Timer3, Timer3 shows
        ' PictureBox5 and starts Timer2, and Timer2 shows PictureBox8 and starts Timer4. Each
        ' timer disables itself first, so it fires once per turn and only one timer of the chain
        ' runs at a time.
        Me.Timer2.Enabled = False
        ' The pictures are swapped only if the expected one is showing. If the pictures were
        ' changed elsewhere, they are left alone, but the chain still moves on.
        If (Me.PictureBox5.Visible) Then
            Me.PictureBox5.Visible = False
            Me.PictureBox6.Visible = False
            Me.PictureBox8.Visible = True
        End If
        ' The interval is set after a tick, so a timer's first wait uses whatever interval it
        ' already had, and every later turn waits 10000 ms, which is ten seconds.
        Me.Timer2.Interval = 10000
        Me.Timer4.Start()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Hides PictureBox6 and PictureBox8, shows PictureBox5 and hands the next turn to Timer2.
        Me.Timer3.Enabled = False
        If (Me.PictureBox6.Visible) Then
            Me.PictureBox6.Visible = False
            Me.PictureBox8.Visible = False
            Me.PictureBox5.Visible = True
        End If
        Me.Timer3.Interval = 10000
        Me.Timer2.Start()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Me.Timer4.Enabled = False
        ' For example, after New or Open make all three pictures visible, this tick leaves only
        ' PictureBox6 showing, and Timer3 takes the next turn.
        If (Me.PictureBox8.Visible) Then
            Me.PictureBox8.Visible = False
            Me.PictureBox5.Visible = False
            Me.PictureBox6.Visible = True
        End If
        Me.Timer4.Interval = 10000
        Me.Timer3.Start()
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click

        ' Clicking this picture opens a fixed web page in the default handler.
        Dim webURI As String = "http://www.vendor-portal.example"
        System.Diagnostics.Process.Start(webURI)
    End Sub
#End Region
#Region "Info"
    '-----------------------------------------------------------------------------------------------------------
    Private Sub TextBox37_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox37.Click
        ' Clicking the text box opens the same fixed page as PictureBox7 and
        ' ToolStripStatusLabel1.
        Dim webURI As String = "http://www.vendor-portal.example"
        System.Diagnostics.Process.Start(webURI)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub OnlineHydraulicCalcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHydraulicCalcToolStripMenuItem.Click
        ' This item and OnlineToolStripMenuItem open the same page.
        Dim webURI As String = "http://vendor-site.example/calc.asp"
        System.Diagnostics.Process.Start(webURI)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub OnlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineToolStripMenuItem.Click
        Dim webURI As String = "http://vendor-site.example/calc.asp"
        System.Diagnostics.Process.Start(webURI)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub OnLineDrawingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnLineDrawingToolStripMenuItem.Click
        ' Opens a fixed drawing page through the system's default handler.
        Dim webURI As String = "http://www.vendor-site.example/DRAWING.ASP"
        System.Diagnostics.Process.Start(webURI)
    End Sub
    '-----------------------------------------------------------------------------------------------------------
    Private Sub DownloadCenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadCenterToolStripMenuItem.Click
        ' Opens a fixed download page through the system's default handler.
        Dim webURI As String = " http://www.vendor-site.example/dc.asp"
        System.Diagnostics.Process.Start(webURI)
    End Sub
#End Region

End Class
