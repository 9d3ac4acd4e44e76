''' <summary>
''' Shows the work time left in SafetyBreak.WorkT and lets the user end it early with the Yes button
''' or dismiss the form with the No button. A timer refreshes the label and closes the form once the
''' time runs out. Dragging the form, its title label or its logo moves the borderless window.
''' </summary>
Public Class WorkForm
    Dim Drag1 As Boolean = False
    Dim Mousex1, Mousey1 As Integer
    Dim FormClose As Boolean = False
    Public WTBYes As Boolean = False
    Private Sub WorkForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TReferash.Enabled = True

    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's corner. For example, cursor X 500 with Left 450
    ''' stores 50, so moving the cursor to 600 sets Left to 550.
    ''' </summary>
    Private Sub WorkForm_MouseDown() Handles MyBase.MouseDown
        Drag1 = True
        Mousex1 = Cursor.Position.X - Me.Left
        Mousey1 = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub workform_MouseMove() Handles Me.MouseMove
        If Drag1 Then
            Me.Top = Cursor.Position.Y - Mousey1
            Me.Left = Cursor.Position.X - Mousex1
        End If
    End Sub
    Private Sub workform_MouseUp() Handles MyBase.MouseUp
        Drag1 = False
    End Sub

    ''' <summary>
    ''' The label and logo forward their mouse events to the form's handlers so they can drag the
    ''' form too.
    ''' </summary>
    Private Sub LFormName_MouseDown(sender As Object, e As MouseEventArgs) Handles LFormName.MouseDown
        WorkForm_MouseDown()
    End Sub

    Private Sub LFormName_MouseUp(sender As Object, e As MouseEventArgs) Handles LFormName.MouseUp
        workform_MouseUp()
    End Sub

    Private Sub LFormName_MouseMove(sender As Object, e As MouseEventArgs) Handles LFormName.MouseMove
        workform_MouseMove()
    End Sub

    Private Sub PBLogo_MouseDown(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseDown
        WorkForm_MouseDown()
    End Sub

    Private Sub PBLogo_MouseMove(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseMove
        workform_MouseMove()
    End Sub

    Private Sub PBLogo_MouseUp(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseUp
        workform_MouseUp()
    End Sub

    Private Sub PBCloseH_Click(sender As Object, e As EventArgs) Handles PBCloseH.Click

        Close()

    End Sub

    ''' <summary>
    ''' Two picture boxes act as one close button, with H shown while the pointer is over it and L
    ''' otherwise.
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

    Private Sub TReferash_Tick(sender As Object, e As EventArgs) Handles TReferash.Tick

        ' Integer division shows whole minutes, so 125 shows "2 Min". Values from 2 to 59 show
        ' seconds, and 1 or less ends and closes the form.
        If SafetyBreak.WorkT >= 60 Then
            LLWorkT.Text = Fix(SafetyBreak.WorkT \ 60) & " Min"

        ElseIf SafetyBreak.WorkT > 1 Then
            LLWorkT.Text = SafetyBreak.WorkT & " secend"

        ElseIf SafetyBreak.WorkT <= 1 Then
            LLWorkT.Text = "Ended"
            Close()
        End If

    End Sub

    Private Sub BNo_Click(sender As Object, e As EventArgs) Handles BNo.Click

        Close()
    End Sub

    Private Sub BYes_Click(sender As Object, e As EventArgs) Handles BYes.Click
        ' Setting WorkT to 1 puts it in the timer's ended range. WTBYes records that Yes, not No
        ' or the timer, closed the form.
        SafetyBreak.WorkT = 1
        WTBYes = True
        Close()
    End Sub
End Class
