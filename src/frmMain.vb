' Main window of an escalator calculator. Load sets a starting state: output boxes are read-only,
' save and print commands are disabled, result groups and diagrams are hidden, and PictureBox8 is
' shown with Timer4 running. Input values are edited through a property grid holding an
' AppSettings object. Button1 checks that every AppSettings input is positive and then runs
' Calculate, which derives capacity, incline length, passenger load, step geometry, chain force
' and motor power and writes them to the text boxes. A successful run shows the results and
' enables saving and printing, while a failed check hides and disables them again.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer controls declared WithEvents so that Handles clauses can bind to them; Timer4 is
    ''' started in Load, and Timer2, Timer3 and Timer4 are all stopped once Calculate runs.
    ''' </summary>
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents OtherProgramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnLineDrawingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHydraulicCalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DownloadCenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer

#Region "Time"
    ''' <summary>
    ''' Runs for as long as Timer1 is going, from Load onwards, refreshing the status-bar clock with
    ''' the current time of day on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ToolStripStatusLabel5.Text = TimeOfDay
    End Sub
#End Region


#Region "Close and ...."
    ''' <summary>
    ''' Asks for confirmation with No as the default button, so pressing Enter keeps the form open;
    ''' a Yes answer hides this window and shows frmEnd modally before the close goes on.
    ''' </summary>
    Private Sub frmMain_close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Any runtime error in the prompt or in frmEnd jumps to the label at the end, leaving
        ' e.Cancel as it stood, so the form still closes unless No had already cancelled it.
        On Error GoTo die

        Dim r As DialogResult
        r = MessageBox.Show("Are you sure you want to exit?", "Escalator Calculator", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If r = System.Windows.Forms.DialogResult.No Then
            e.Cancel = True
        Else
            Me.Hide()
            frmEnd.ShowDialog()
        End If

die:


    End Sub
#End Region

#Region "On load (delete textbox cursor)"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Output boxes are made read-only so results and echoed inputs can be selected and copied
        ' but not edited.
        TextBox1.ReadOnly = True
        TextBox2.ReadOnly = True
        TextBox3.ReadOnly = True
        TextBox4.ReadOnly = True
        TextBox15.ReadOnly = True
        TextBox16.ReadOnly = True
        TextBox17.ReadOnly = True
        TextBox21.ReadOnly = True
        TextBox20.ReadOnly = True
        TextBox19.ReadOnly = True
        TextBox18.ReadOnly = True
        TextBox24.ReadOnly = True
        TextBox23.ReadOnly = True
        TextBox22.ReadOnly = True
        TextBox7.ReadOnly = True
        TextBox6.ReadOnly = True
        TextBox5.ReadOnly = True
        TextBox14.ReadOnly = True
        TextBox13.ReadOnly = True
        TextBox12.ReadOnly = True
        TextBox11.ReadOnly = True
        TextBox10.ReadOnly = True
        TextBox9.ReadOnly = True
        TextBox8.ReadOnly = True
        TextBox31.ReadOnly = True
        TextBox30.ReadOnly = True
        TextBox29.ReadOnly = True
        TextBox28.ReadOnly = True
        TextBox27.ReadOnly = True
        TextBox26.ReadOnly = True
        TextBox25.ReadOnly = True
        TextBox35.ReadOnly = True
        TextBox34.ReadOnly = True
        TextBox33.ReadOnly = True
        TextBox32.ReadOnly = True

        ' Save and print stay disabled until Calculate has filled the output boxes; btn1_Click
        ' disables them again when validation fails.
        ToolStripButton4.Enabled = False
        ToolStripButton3.Enabled = False
        SaveToolStripMenuItem.Enabled = False
        SaveToolStripMenuItem1.Enabled = False
        PrintToolStripMenuItem.Enabled = False

        RichTextBox1.Visible = False
        Timer1.Start()

        ' Owned forms stay above this window and are minimized and closed along with it.
        Me.AddOwnedForm(contact)
        Me.AddOwnedForm(frmPrint)

        Me.AddOwnedForm(About)

        PictureBox5.Visible = False
        PictureBox6.Visible = False

        PictureBox8.Visible = True

        Timer4.Start()

        ' Result groups and diagram pictures start hidden and become visible only after a
        ' successful Calculate.
        GroupBox1.Visible = False
        GroupBox2.Visible = False

        GroupBox3.Visible = False

        GroupBox4.Visible = False

        GroupBox5.Visible = False

        GroupBox6.Visible = False
        GroupBox7.Visible = False

        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        RectangleShape1.Visible = False

        Me.Text = "Escalator Calculator"
        AutoScroll = True
        ' The grid edits a fresh AppSettings instance; Calculate and btn1_Click read the values
        ' through AppSettings members.
        Me.PropertyGrid1.SelectedObject = New AppSettings


    End Sub
#End Region

#Region "Calculate"

    ''' <summary>
    ''' Expects btn1_Click to have checked that all inputs are positive. It shows the results panel,
    ''' echoes the inputs and then computes the outputs in a fixed order: sinus and length feed the
    ''' passenger load, sinus feeds the step height, the step height feeds the step count, and the
    ''' step count feeds both the chain force and the motor power.
    ''' </summary>
    Public Sub Calculate(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Timer4 was started in Load; stopping it here, together with hiding PictureBox8 below,
        ' ends the pre-calculation display.
        Timer2.Stop()
        Timer3.Stop()
        Timer4.Stop()

        ToolStripButton4.Enabled = True
        ToolStripButton3.Enabled = True
        SaveToolStripMenuItem.Enabled = True
        SaveToolStripMenuItem1.Enabled = True
        PrintToolStripMenuItem.Enabled = True

        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox8.Visible = False

        GroupBox1.Visible = True
        GroupBox2.Visible = True
        GroupBox3.Visible = True
        GroupBox4.Visible = True
        GroupBox5.Visible = True
        GroupBox6.Visible = True
        GroupBox7.Visible = True

        PictureBox1.Visible = True
        PictureBox2.Visible = True
        PictureBox3.Visible = True
        PictureBox4.Visible = True
        RectangleShape1.Visible = True

        Beep()

        ' Inputs are copied into the output boxes as plain numbers; TextBox29 and TextBox25 are
        ' written again further down in the three-decimal format.
        TextBox1.Text = AppSettings._speed
        TextBox2.Text = AppSettings._zaribT
        TextBox3.Text = AppSettings._Depth
        TextBox20.Text = AppSettings._chainWeight
        TextBox19.Text = AppSettings._stepWeight
        TextBox24.Text = AppSettings._springPower
        TextBox7.Text = AppSettings._height
        TextBox6.Text = AppSettings._stepDegree
        TextBox14.Text = AppSettings._farStep
        TextBox16.Text = AppSettings._height
        TextBox11.Text = AppSettings._widthStep
        TextBox10.Text = AppSettings._piecePower
        TextBox31.Text = AppSettings._personWeight
        TextBox30.Text = AppSettings._ground
        TextBox29.Text = AppSettings._zaribT
        TextBox25.Text = AppSettings._speed

        TextBox35.Text = AppSettings._knobPower
        TextBox34.Text = AppSettings._stepProcess
        TextBox33.Text = AppSettings._gearProcess

        Dim capacity As Double
        Dim cosinus As Double, sinus As Double
        Dim length As Double
        Dim stepCount As Double
        Dim stepHeight As Double, passengersLoad As Double

        Dim chainForce As Double

        ' For example, speed 0.5, time value 3600, zaribT 1 and depth 0.4 give 0.5 × 3600 × 1 /
        ' 0.4 = 4500, shown as "4,500.000".
        capacity = (AppSettings._speed * AppSettings._timeValue * AppSettings._zaribT) / AppSettings._Depth
        TextBox4.Text = capacity
        ' The plain assignment is replaced at once by the formatted text: three decimals, a
        ' leading zero for values below one (TriState.True), default parentheses and grouping, and
        ' a trailing line break. Every output below follows this same two-step pattern.
        TextBox4.Text = FormatNumber(capacity, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' Degrees are converted to radians for Math.Sin and Math.Cos; btn1_Click rejects zero and
        ' negative angles before calling this method.
        sinus = Math.Sin(((AppSettings._stepDegree * Math.PI) / 180))
        cosinus = Math.Cos(((AppSettings._stepDegree * Math.PI) / 180))
        ' The horizontal length is height × cos / sin, which is height divided by the tangent.
        ' With height 6 and 30°, sin = 0.5 and cos ≈ 0.866, giving about 10.392.
        length = AppSettings._height * (cosinus / sinus)
        TextBox5.Text = length
        TextBox5.Text = FormatNumber(length, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' With step width 1, piece power 5000 and length 10.392, the load is about 51,962.
        passengersLoad = AppSettings._widthStep * AppSettings._piecePower * length
        TextBox8.Text = passengersLoad
        TextBox8.Text = FormatNumber(passengersLoad, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox9.Text = length
        TextBox9.Text = FormatNumber(length, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' The step spacing is multiplied by sinus and divided by 1000. Spacing 400 at 30° gives
        ' 400 × 0.5 / 1000 = 0.2, the step height that the count below divides by.
        stepHeight = (AppSettings._farStep * sinus) / 1000
        TextBox12.Text = stepHeight
        TextBox12.Text = FormatNumber(stepHeight, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' The same sine value is shown in three places: TextBox13, TextBox28 and TextBox21.
        TextBox13.Text = sinus
        TextBox13.Text = FormatNumber(sinus, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox28.Text = sinus
        TextBox28.Text = FormatNumber(sinus, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox21.Text = sinus
        TextBox21.Text = FormatNumber(sinus, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' Height is divided by the scaled step value. With height 6 and step height 0.2 this gives 30.
        stepCount = AppSettings._height / stepHeight
        ' The count is not rounded, so a fractional number of steps is displayed as computed.
        TextBox15.Text = stepCount
        TextBox15.Text = FormatNumber(stepCount, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox17.Text = stepHeight
        TextBox17.Text = FormatNumber(stepHeight, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox18.Text = passengersLoad
        TextBox18.Text = FormatNumber(passengersLoad, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox23.Text = stepCount
        TextBox23.Text = FormatNumber(stepCount, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' The chain and step weight load along the incline, the step load and the spring value are
        ' summed and then halved. For example, with step count 30, weights 10 and 20, sin 0.5,
        ' passengers' load 100 and spring 50, this gives (450 + 50 + 50) / 2 = 275.
        chainForce = ((stepCount * (AppSettings._chainWeight + AppSettings._stepWeight) * sinus) + (passengersLoad * sinus) + AppSettings._springPower) / 2
        TextBox22.Text = chainForce
        TextBox22.Text = FormatNumber(chainForce, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox29.Text = AppSettings._zaribT
        TextBox29.Text = FormatNumber(AppSettings._zaribT, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox27.Text = AppSettings._height
        TextBox27.Text = FormatNumber(AppSettings._height, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox26.Text = stepHeight
        TextBox26.Text = FormatNumber(stepHeight, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        TextBox25.Text = AppSettings._speed
        TextBox25.Text = FormatNumber(AppSettings._speed, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

        ' Person weight × ground value is multiplied by zaribT × sinus × step count × speed, and
        ' knob power is added. For example, 75 × 9.81 × (1 × 0.5 × 30 × 0.5) + 500 = 735.75 × 7.5
        ' + 500 = 6018.125.
        Dim loadTerm As Double = (((AppSettings._personWeight * AppSettings._ground * (AppSettings._zaribT * sinus * stepCount * AppSettings._speed))) + AppSettings._knobPower)
        ' Both efficiencies are entered as percentages and turned into fractions before scaling by
        ' 1000. Values 90 and 80 give 0.9 × 0.8 × 1000 = 720, so the example above yields a motor
        ' power of about 8.359.
        Dim efficiencyTerm As Double = ((AppSettings._stepProcess / 100) * (AppSettings._gearProcess / 100)) * 1000
        Dim motorPower As Double = loadTerm / efficiencyTerm
        TextBox32.Text = motorPower
        TextBox32.Text = FormatNumber(motorPower, 3, Microsoft.VisualBasic.TriState.True, Microsoft.VisualBasic.TriState.UseDefault, Microsoft.VisualBasic.TriState.UseDefault) & vbCrLf

    End Sub


#End Region

    ''' <summary>
    ''' Checks all seventeen AppSettings inputs used by Calculate. If any is zero or negative, it
    ''' hides the results and disables saving and printing, so output from an earlier run is neither
    ''' shown nor saved; otherwise it calls Calculate. Or evaluates every comparison rather than
    ''' stopping at the first failure, and the result does not depend on which one fails.
    ''' </summary>
    Public Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If AppSettings._speed <= 0 Or AppSettings._zaribT <= 0 Or AppSettings._Depth <= 0 Or AppSettings._timeValue <= 0 Or AppSettings._height <= 0 Or AppSettings._stepDegree <= 0 Or AppSettings._farStep <= 0 Or AppSettings._widthStep <= 0 Or AppSettings._piecePower <= 0 Or AppSettings._springPower <= 0 Or AppSettings._chainWeight <= 0 Or AppSettings._stepWeight <= 0 Or AppSettings._knobPower <= 0 Or AppSettings._personWeight <= 0 Or AppSettings._stepProcess <= 0 Or AppSettings._gearProcess <= 0 Or AppSettings._ground <= 0 Then
            ToolStripButton4.Enabled = False
            ToolStripButton3.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem1.Enabled = False
            PrintToolStripMenuItem.Enabled = False

            ' Only the result groups and the diagrams are hidden here; PictureBox5, PictureBox6
            ' and PictureBox8 are left as they are.
            GroupBox1.Visible = False
            GroupBox2.Visible = False
            GroupBox3.Visible = False
            GroupBox4.Visible = False
            GroupBox5.Visible = False
            GroupBox6.Visible = False
            GroupBox7.Visible = False

            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            RectangleShape1.Visible = False
            MessageBox.Show("Please correct the value(s).", "Escalator Calculator", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else
            Calculate(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' Sounds the system beep and does nothing else.
    ''' </summary>
    Private Sub form_c(ByVal Cancel As Integer)
        Beep()
    End Sub

End Class
