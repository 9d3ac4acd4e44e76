' An About box that fills its labels from the assembly's metadata on load, swaps two close images
' for a hover effect, and moves the window when the user drags it. Drag state lives in three
' fields: mouse-down sets them, mouse-move uses them and mouse-up clears them. The label and logo
' handlers forward to the form's own handlers, so all three surfaces share that state. The OK
' button opens a web page and then closes the form.
Imports System.ComponentModel
Public Class AboutSB
    Private Sub PBCloseH_Click(sender As Object, e As EventArgs) Handles PBCloseH.Click
        Me.Close()
    End Sub

    Private Sub PBCloseH_MouseLeave(sender As Object, e As EventArgs) Handles PBCloseH.MouseLeave
        ' Leaving the highlighted image swaps back to the plain one, and the plain image's
        ' handlers do the reverse.
        PBCloseH.Visible = False
        PBCloseL.Visible = True
    End Sub

    Private Sub PBCloseL_MouseHover(sender As Object, e As EventArgs) Handles PBCloseL.MouseHover
        PBCloseH.Visible = True
        PBCloseL.Visible = False
    End Sub

    ''' <summary>
    ''' Repeats the hover swap because MouseHover fires only after the pointer rests, while
    ''' MouseMove reacts at once.
    ''' </summary>
    Private Sub PBCloseL_MouseMove(sender As Object, e As MouseEventArgs) Handles PBCloseL.MouseMove
        PBCloseH.Visible = True
        PBCloseL.Visible = False
    End Sub

    ''' <summary>
    ''' These hold the cursor's offset from the form's top-left corner in screen coordinates, taken
    ''' at mouse-down.
    ''' </summary>
    Dim Mousex1 As Integer
    Dim Mousey1 As Integer
    Dim Drag1 As Boolean
    Private Sub Form1_MouseDown() Handles MyBase.MouseDown
        Drag1 = True
        ' With the cursor at X=500 and Left=420 the offset is 80, so moving the cursor to 600 sets
        ' Left to 520 and the grab point stays under the cursor.
        Mousex1 = System.Windows.Forms.Cursor.Position.X - Me.Left
        Mousey1 = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Form1_MouseMove() Handles MyBase.MouseMove
        If Drag1 Then
            Me.Top = System.Windows.Forms.Cursor.Position.Y - Mousey1
            Me.Left = System.Windows.Forms.Cursor.Position.X - Mousex1
        End If
    End Sub

    Private Sub Form1_MouseUp() Handles MyBase.MouseUp
        Drag1 = False
    End Sub

    Private Sub LFormName_MouseDown(sender As Object, e As MouseEventArgs) Handles LFormName.MouseDown
        Form1_MouseDown()
    End Sub

    Private Sub LFormName_MouseUp(sender As Object, e As MouseEventArgs) Handles LFormName.MouseUp
        Form1_MouseUp()
    End Sub

    Private Sub LFormName_MouseMove(sender As Object, e As MouseEventArgs) Handles LFormName.MouseMove
        Form1_MouseMove()
    End Sub

    Private Sub PBLogo_MouseDown(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseDown
        Form1_MouseDown()
    End Sub

    Private Sub PBLogo_MouseMove(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseMove
        Form1_MouseMove()
    End Sub

    Private Sub PBLogo_MouseUp(sender As Object, e As MouseEventArgs) Handles PBLogo.MouseUp
        Form1_MouseUp()
    End Sub

    Private Sub AboutSB_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set the title of the form.
        Dim applicationTitle As String
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            ' Falls back to the assembly name without its extension when no title is set.
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' Mono on Linux no longer hands a URL to the desktop's opener, so it is given to xdg-open.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", "https://author.example")
        Else
            ' On other platforms the address itself is passed as the thing to start.
            System.Diagnostics.Process.Start("https://author.example")
        End If
        Me.Close()
    End Sub
End Class
