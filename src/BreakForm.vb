''' <summary>
''' A break countdown window that reads SafetyBreak.BreakT on each TReferash tick and shows the
''' remaining time, enabling the OK button only when BreakT drops below 1. Pressing on the form, the
''' title label or the logo drags the window through one shared drag flag and offset pair. Both the
''' close picture and OK call Close and then SafetyBreak.SRound, and OK also shows SafetyBreak and
''' restores it to normal size.
''' </summary>
Public Class BreakForm


    ''' <summary>
    ''' Set on mouse down and cleared on mouse up; mouse move repositions the form only while it is
    ''' True.
    ''' </summary>
    Dim Drag1 As Boolean
    Dim Mousex1 As Integer
    Dim Mousey1 As Integer

    Dim FormClose As Boolean = False

    Private Sub BreakForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' OK is disabled here and again in Shown, so it stays locked until a tick finds BreakT
        ' below 1.
        TReferash.Enabled = True
        BOkey.Enabled = False
    End Sub

    Private Sub BreakForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        BOkey.Enabled = False
    End Sub

    Private Sub breakForm_MouseDown() Handles Me.MouseDown
        Drag1 = True
        ' The offset keeps the grab point fixed: cursor X 500 with Left 420 gives 80, so a later
        ' cursor X of 600 sets Left to 520.
        Mousex1 = Cursor.Position.X - Me.Left
        Mousey1 = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Breakform_MouseMove() Handles Me.MouseMove
        If Drag1 Then
            Me.Top = Cursor.Position.Y - Mousey1
            Me.Left = Cursor.Position.X - Mousex1
        End If
    End Sub

    Private Sub Breakform_MouseUp() Handles Me.MouseUp
        Drag1 = False
    End Sub

    ''' <summary>
    ''' The label and logo cover part of the form, so they forward to the form's handlers to make
    ''' dragging work from them too.
    ''' </summary>
    Private Sub LFormName_MouseDown(sender As Object, e As MouseEventArgs) Handles LFormName.MouseDown
        breakForm_MouseDown()
    End Sub

    Private Sub LFormName_MouseUp(sender As Object, e As MouseEventArgs) Handles LFormName.MouseUp
        Breakform_MouseUp()
    End Sub

    Private Sub LFormName_MouseMove(sender As Object, e As MouseEventArgs) Handles LFormName.MouseMove
        Breakform_MouseMove()
    End Sub

    Private Sub PBLogo_MouseDown(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseDown
        breakForm_MouseDown()
    End Sub

    Private Sub PBLogo_MouseMove(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseMove
        Breakform_MouseMove()
    End Sub

    Private Sub PBLogo_MouseUp(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseUp
        Breakform_MouseUp()
    End Sub

    Private Sub PBCloseH_Click(sender As Object, e As EventArgs) Handles PBCloseH.Click
        Close()
        My.Forms.SafetyBreak.SRound()
    End Sub

    Private Sub PBCloseH_MouseLeave(sender As Object, e As EventArgs) Handles PBCloseH.MouseLeave
        ' PBCloseL and PBCloseH are swapped as a hover effect on the close button.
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

    Private Sub PBCloseD_MouseLeave(sender As Object, e As EventArgs) Handles PBCloseD.MouseLeave
        PBCloseD.Visible = False
        PBCloseL.Visible = True
    End Sub

    Private Sub TReferash_Tick(sender As Object, e As EventArgs) Handles TReferash.Tick
        ' Integer division already drops the remainder, so BreakT 150 shows "2 Min".
        If My.Forms.SafetyBreak.BreakT >= 60 Then
            BOkey.Enabled = False
            ' PBCloseD is shown while the countdown runs and hidden once it ends.
            PBCloseD.Visible = True
            LLBreakT.Text = Fix(My.Forms.SafetyBreak.BreakT \ 60) & " Min"
        ElseIf My.Forms.SafetyBreak.BreakT >= 1 Then
            BOkey.Enabled = False
            PBCloseD.Visible = True
            LLBreakT.Text = My.Forms.SafetyBreak.BreakT & " secend"
        Else
            ' This branch runs on every tick once BreakT is below 1, so these settings are
            ' reapplied each time.
            LLBreakT.Location = New Point(150, 66)
            LLtextS.Text = "Your Break has"
            LLBreakT.Text = "Ended"
            BOkey.Enabled = True
            PBCloseD.Visible = False
        End If
    End Sub

    Private Sub BOkey_Click(sender As Object, e As EventArgs) Handles BOkey.Click
        Close()
        My.Forms.SafetyBreak.SRound()
        My.Forms.SafetyBreak.Show()
        My.Forms.SafetyBreak.WindowState = FormWindowState.Normal
    End Sub

End Class
