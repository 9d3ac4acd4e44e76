''' <summary>
''' A tray-resident form that counts a work period down and then a break period, repeating for a
''' chosen number of rounds. Settings hold each preset's lengths in seconds, while the numeric
''' controls show minutes; FSetting fills the controls from settings, and SettingSave and the manual
''' ValueChanged handlers write them back. Set picks the lengths through SetToStart and keeps copies
''' in RWorkT and RBreakT. Start enables TWorkT, whose tick shows BreakForm and enables TBreakT when
''' the work count reaches zero, and SRound reloads the copies for each round. Closing only hides
''' the window unless an Exit menu item has set FormClose.
''' </summary>
Public Class SafetyBreak

    Dim Time1 As String
    Dim Date1 As String
    ''' <summary>
    ''' Drag1 and the cursor offset from the form's corner let the form follow the mouse; e.g.
    ''' cursor X 500 with Left 420 stores 80, so moving the cursor to 600 puts Left at 520.
    ''' </summary>
    Dim Drag1 As Boolean
    Dim Mousex1, Mousey1 As Integer

    ''' <summary>
    ''' WorkT and BreakT are the seconds still left, kept as strings that VB converts for
    ''' arithmetic; RWorkT and RBreakT are the lengths saved at Set and reloaded for each round.
    ''' </summary>
    Public WorkT, BreakT, RWorkT, RBreakT As String
    ''' <summary>
    ''' Seconds of the selected preset, used only for the summary labels.
    ''' </summary>
    Dim WorkTshow, BreakTshow As String
    ''' <summary>
    ''' Holds this placeholder text until Set stores a count, and BStartStop_Click refuses to start
    ''' while it is still there.
    ''' </summary>
    Dim Round As String = "Num of Round(s)"
    ''' <summary>
    ''' False makes both close paths hide to the tray; only the Exit menu items set it.
    ''' </summary>
    Dim FormClose As Boolean = False

    ''' <summary>
    ''' Settings store seconds, and Fix(x / 60) truncates to whole minutes for the controls, e.g.
    ''' 2700 gives 45.
    ''' </summary>
    Sub FSetting()
        NUDWManual.Value = Fix(My.Settings.SWManual / 60)
        NUDBManual.Value = Fix(My.Settings.SBManual / 60)

        NUDWProgress.Value = Fix(My.Settings.SWProgress / 60)
        NUDBProgress.Value = Fix(My.Settings.SBProgress / 60)
        NUDWSmart.Value = Fix(My.Settings.SWSmart / 60)
        NUDBSmart.Value = Fix(My.Settings.SBSmart / 60)
        NUDWEconomic.Value = Fix(My.Settings.SWEconomic / 60)
        NUDBEconomic.Value = Fix(My.Settings.SBEconomic / 60)

        NUDRound.Value = My.Settings.SRound
    End Sub
    ''' <summary>
    ''' Starts the next round by reloading the counts saved at Set and stopping the break timer, whose
    ''' last tick can still be due when the break window is closed. When no rounds are left it stops
    ''' both timers, restores the round count and the counts, and returns the buttons to the stopped
    ''' state.
    ''' </summary>
    Sub SRound()

        ' With a count of 2, Start's call leaves 1 and runs round one, the next call leaves 0 and
        ' runs round two, and the third takes the stop branch, so a count of N gives N rounds.
        If Round > 0 Then
            Round = Round - 1
            WorkT = RWorkT
            BreakT = RBreakT
            LLiveBreakT.Text = Fix(BreakT \ 60) & " Min"
            TBreakT.Enabled = False
            TWorkT.Enabled = True

        ElseIf Round <= 0 Then
            TWorkT.Enabled = False
            TBreakT.Enabled = False

            WorkT = RWorkT
            BreakT = RBreakT

            ' Because Round again equals the saved count, the next Start calls SRound and begins a
            ' full cycle.
            Round = My.Settings.SRound

            LLiveWorkT.Text = Fix(WorkT \ 60) & " Min Paused"
            LLiveBreakT.Text = Fix(BreakT \ 60) & " Min Paused"

            BStartStop.Text = "Start"
            BSet.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Only the manual choice reads the controls and also saves them; the presets use stored
    ''' seconds. If no option is checked, WorkT and BreakT keep their old values.
    ''' </summary>
    Sub SetToStart()

        If RBManual.Checked = True Then

            ' Minutes to seconds, e.g. 25 gives 1500.
            WorkT = NUDWManual.Value * 60
            BreakT = NUDBManual.Value * 60
            My.Settings.SWManual = NUDWManual.Value * 60
            My.Settings.SBManual = NUDBManual.Value * 60

        ElseIf RBProgress.Checked = True Then
            WorkT = My.Settings.SWProgress
            BreakT = My.Settings.SBProgress
        ElseIf RBSmart.Checked = True Then
            WorkT = My.Settings.SWSmart
            BreakT = My.Settings.SBSmart
        ElseIf RBEconomic.Checked = True Then
            WorkT = My.Settings.SWEconomic
            BreakT = My.Settings.SBEconomic

        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LiveTime.Enabled = True
        ' InitializeComponent's NUDWManual and NUDBManual values raise ValueChanged, which wrote the
        ' designer's minutes over the loaded settings, so the saved ones are read again first.
        My.Settings.Reload()
        FSetting()
        ' Seeded here because LiveTime_Tick's manual branch leaves the manual summary values
        ' alone.
        WorkTshow = NUDWManual.Value * 60
        BreakTshow = NUDBManual.Value * 60

    End Sub

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancelling the close keeps the form and its timers alive in the tray.
        If FormClose = False Then
            e.Cancel = True
            Me.Hide()
            Me.WindowState = FormWindowState.Minimized
        ElseIf FormClose = True Then
            ' Mono leaves the tray icon out of the form's components, so it is not disposed with
            ' the form; left in a system tray, its finalizer fails once the display is closed.
            NIcon1.Visible = False
        End If


    End Sub

    Private Sub Form1_MouseDown() Handles MyBase.MouseDown
        Drag1 = True  'Sets drag to true so that MouseMove will work
        Mousex1 = Cursor.Position.X - Me.Left
        Mousey1 = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Form1_MouseMove() Handles Me.MouseMove
        If Drag1 Then
            Me.Top = Cursor.Position.Y - Mousey1
            Me.Left = Cursor.Position.X - Mousex1
        End If
    End Sub

    Private Sub Form1_MouseUp() Handles Me.MouseUp
        Drag1 = False
    End Sub

    ''' <summary>
    ''' The label and the logo forward to the form's handlers so the window can be dragged by them
    ''' too; the offsets use screen coordinates, so the control that was clicked does not matter.
    ''' </summary>
    Private Sub LFormName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LFormName.MouseDown
        Form1_MouseDown()
    End Sub
    Private Sub LFormName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LFormName.MouseUp
        Form1_MouseUp()
    End Sub
    Private Sub LFormName_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LFormName.MouseMove
        Form1_MouseMove()
    End Sub
    Private Sub PBLogo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBLogo.MouseDown
        Form1_MouseDown()
    End Sub
    Private Sub PBLogo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBLogo.MouseMove
        Form1_MouseMove()
    End Sub
    Private Sub PBLogo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBLogo.MouseUp
        Form1_MouseUp()
    End Sub

    Private Sub LiveTime_Tick(sender As Object, e As EventArgs) Handles LiveTime.Tick
        Time1 = DateTime.Now.ToString("HH:mm:ss")
        Date1 = DateTime.Now.ToString("dd/MM/yyyy")
        Llivetime.Text = Time1 : Llivedate.Text = Date1
        ' The manual branch is empty because the manual summary values are set by the numeric
        ' controls' ValueChanged and by RBManual_CheckedChanged.
        If RBManual.Checked = True Then
        ElseIf RBProgress.Checked = True Then
            WorkTshow = My.Settings.SWProgress
            BreakTshow = My.Settings.SBProgress
        ElseIf RBSmart.Checked = True Then
            WorkTshow = My.Settings.SWSmart
            BreakTshow = My.Settings.SBSmart
        ElseIf RBEconomic.Checked = True Then
            WorkTshow = My.Settings.SWEconomic
            BreakTshow = My.Settings.SBEconomic

        End If

        ' Seconds to whole minutes with integer division, e.g. 2700 gives "45 Min".
        LWorkRBC.Text = Fix(WorkTshow \ 60) & " Min"
            LBreakRBC.Text = Fix(BreakTshow \ 60) & " Min"
            LRoundRBC.Text = My.Settings.SRound & " Round(s)"

        ' Shows the rounds left, or the placeholder text before Set.
        LLRound.Text = Round
    End Sub

    ''' <summary>
    ''' Each tick removes one second. At 60 or more the label shows truncated minutes, e.g. 119
    ''' gives "1 Min"; below that it shows the seconds.
    ''' </summary>
    Private Sub TWorkT_Tick(sender As Object, e As EventArgs) Handles TWorkT.Tick

        If WorkT >= 60 Then
            WorkT -= 1
            LLiveWorkT.Text = Fix(WorkT / 60) & " Min"
        ElseIf WorkT <= 60 And WorkT > 0 Then
            WorkT -= 1
            LLiveWorkT.Text = WorkT & " secend"


        ElseIf WorkT <= 0 Or WorkForm.WTBYes = True Then
            TWorkT.Stop() : BreakForm.Show() : TBreakT.Enabled = True

        End If

        ' Opens WorkForm when six minutes (360 s) are left, tested after the decrement, and closes
        ' it once the work count is spent.
        If WorkT = 360 Or WorkT = 359 Then
            WorkForm.Show()

        ElseIf WorkT <= 0 Then
            WorkForm.Close()

        End If

    End Sub

    Private Sub TBreakT_Tick(sender As Object, e As EventArgs) Handles TBreakT.Tick

        ' Called on every tick, so the break window reappears whenever it has been hidden.
        BreakForm.Show()
        If BreakT >= 60 Then
            BreakT -= 1
            LLiveBreakT.Text = Fix(BreakT / 60) & " Min"


        ElseIf BreakT <= 60 And BreakT > 0 Then
            BreakT -= 1
            LLiveBreakT.Text = BreakT & " secend"


        ElseIf BreakT <= 0 Then
            ' The break timer stops itself at zero and the next round is left to SRound.
            TBreakT.Stop()

        End If

    End Sub

    ''' <summary>
    ''' Same hide-or-exit choice as the Closing handler.
    ''' </summary>
    Private Sub PBCloseH_Click(sender As Object, e As EventArgs) Handles PBCloseH.Click

        If FormClose = False Then
            Me.Hide()
            Me.WindowState = FormWindowState.Minimized
        ElseIf FormClose = True Then
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' The two close images swap so that the highlighted one shows while the pointer is over the
    ''' button.
    ''' </summary>
    Private Sub PBCloseH_MouseLeave(sender As Object, e As EventArgs) Handles PBCloseH.MouseLeave

        PBCloseH.Visible = False
        PBCloseL.Visible = True


    End Sub
    Private Sub PBCloseL_MouseHover(sender As Object, e As EventArgs) Handles PBCloseL.MouseHover

        PBCloseH.Visible = True
        PBCloseL.Visible = False

    End Sub
    Private Sub PBCloseL_MouseMove(sender As Object, e As MouseEventArgs) Handles PBCloseL.MouseMove
        PBCloseH.Visible = True
        PBCloseL.Visible = False
    End Sub
    ''' <summary>
    ''' Setting FormClose first lets the Closing handler allow the close and hide the tray icon.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        FormClose = True
        Application.Exit()
    End Sub

    Private Sub NIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub NIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NIcon1.MouseClick

        If e.Button = Windows.Forms.MouseButtons.Left Then ' Left-click
            Me.Show()
            Me.WindowState = FormWindowState.Normal
        Else
            ' Don't do anything
        End If

    End Sub

    Private Sub TSMIOpen_Click_1(sender As Object, e As EventArgs) Handles TSMIOpen.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub TSMIExit_Click_1(sender As Object, e As EventArgs) Handles TSMIExit.Click
        FormClose = True
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Fires both when manual is checked and when it is unchecked. In the second case the next
    ''' LiveTime tick replaces these values with the newly checked preset's.
    ''' </summary>
    Private Sub RBManual_CheckedChanged(sender As Object, e As EventArgs) Handles RBManual.CheckedChanged
        WorkTshow = NUDWManual.Value * 60
         BreakTshow = NUDBManual.Value * 60

        If RBManual.Checked = True Then
            GBManual.Enabled = True
        Else
            GBManual.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The button's text doubles as the run state.
    ''' </summary>
    Sub BStartStop_Click(sender As Object, e As EventArgs) Handles BStartStop.Click

        If BStartStop.Text = "Start" Then
            If Round <> "Num of Round(s)" Then
                ' Round equals the full count only before the first round, so SRound starts round
                ' one; otherwise the paused counts resume unchanged.
                If Round = My.Settings.SRound Then
                    SRound()
                Else

                End If

                TWorkT.Enabled = True
                BStartStop.Text = "Stop"
                LLiveWorkT.Text = Fix(WorkT \ 60) & " Min"
                LLiveBreakT.Text = Fix(BreakT \ 60) & " Min"
                BSet.Enabled = False
            End If

        ElseIf BStartStop.Text = "Stop" Then
            ' Pausing stops both timers but keeps WorkT and BreakT, so Start continues from where
            ' it stopped.
            TWorkT.Enabled = False
            TBreakT.Enabled = False


            If WorkT >= 60 Then
                LLiveWorkT.Text = Fix(WorkT \ 60) & " Min Paused"
            Else
                LLiveWorkT.Text = WorkT & " secend Paused"
            End If

            If BreakT >= 60 Then
                LLiveBreakT.Text = Fix(BreakT \ 60) & " Min Paused"
            Else
                LLiveBreakT.Text = BreakT & " secend Paused"
            End If

            BStartStop.Text = "Start"

            BSet.Enabled = True
            ' Both prompt windows close so they do not stay up while the timers are paused.
            WorkForm.Close()
            BreakForm.Close()

        End If

    End Sub
    ''' <summary>
    ''' Reloads the lengths, saves the copies that SRound restores, and resets Round so that the
    ''' next Start begins a fresh cycle.
    ''' </summary>
    Private Sub BSet_Click(sender As Object, e As EventArgs) Handles BSet.Click

        BSet.Text = "Reset"
        SetToStart()
        RWorkT = WorkT
        RBreakT = BreakT

        Round = My.Settings.SRound
        LLRound.Text = Round

        LLiveWorkT.Text = Fix(WorkT \ 60) & " Min Paused"
        LLiveBreakT.Text = Fix(BreakT \ 60) & " Min Paused"
    End Sub
    Private Sub SettingSave_Click(sender As Object, e As EventArgs) Handles SettingSave.Click

        ' Manual lengths are not written here because their ValueChanged handlers already save
        ' them.
        My.Settings.SWProgress = NUDWProgress.Value * 60
        My.Settings.SBProgress = NUDBProgress.Value * 60
        My.Settings.SWSmart = NUDWSmart.Value * 60
        My.Settings.SBSmart = NUDBSmart.Value * 60
        My.Settings.SWEconomic = NUDWEconomic.Value * 60
        My.Settings.SBEconomic = NUDBEconomic.Value * 60
        My.Settings.SRound = NUDRound.Value

    End Sub
    ''' <summary>
    ''' Values are in seconds, e.g. 1800 is 30 minutes; FSetting then shows them in the controls as
    ''' minutes.
    ''' </summary>
    Private Sub SettingDefault_Click(sender As Object, e As EventArgs) Handles SettingDefault.Click


        My.Settings.SWProgress = 1800 'x60
        My.Settings.SBProgress = 60 'x60
        My.Settings.SWSmart = 2700 'x60
        My.Settings.SBSmart = 300 'x60
        My.Settings.SWEconomic = 3600
        My.Settings.SBEconomic = 300
        My.Settings.SRound = 1

        FSetting()

    End Sub

    Private Sub AboutB_Click(sender As Object, e As EventArgs) Handles AboutB.Click
        AboutSB.Show()

    End Sub
    ''' <summary>
    ''' Same hover image swap as the close button, applied to the About button.
    ''' </summary>
    Private Sub AboutB_MouseLeave(sender As Object, e As EventArgs) Handles AboutB.MouseLeave

        AboutB.Visible = False
        AboutG.Visible = True

    End Sub
    Private Sub AboutG_MouseHover(sender As Object, e As EventArgs) Handles AboutG.MouseHover

        AboutB.Visible = True
        AboutG.Visible = False

    End Sub
    Private Sub aboutG_MouseMove(sender As Object, e As MouseEventArgs) Handles AboutG.MouseMove

        AboutB.Visible = True
        AboutG.Visible = False

    End Sub
    ''' <summary>
    ''' Each change is saved in seconds at once and updates the manual summary.
    ''' </summary>
    Private Sub NUDWManual_ValueChanged(sender As Object, e As EventArgs) Handles NUDWManual.ValueChanged

        WorkTshow = NUDWManual.Value * 60
        My.Settings.SWManual = NUDWManual.Value * 60

    End Sub
    Private Sub NUDBManual_ValueChanged(sender As Object, e As EventArgs) Handles NUDBManual.ValueChanged

        BreakTshow = NUDBManual.Value * 60
        My.Settings.SBManual = NUDBManual.Value * 60

    End Sub
End Class
