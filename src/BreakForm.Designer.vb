<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BreakForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BreakForm))
        Me.LFormName = New System.Windows.Forms.Label()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.PBCloseL = New System.Windows.Forms.PictureBox()
        Me.PBCloseH = New System.Windows.Forms.PictureBox()
        Me.PBBack = New System.Windows.Forms.PictureBox()
        Me.BOkey = New System.Windows.Forms.Button()
        Me.TReferash = New System.Windows.Forms.Timer(Me.components)
        Me.LLtextS = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LLBreakT = New System.Windows.Forms.Label()
        Me.PBCloseD = New System.Windows.Forms.PictureBox()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LFormName
        '
        Me.LFormName.AutoSize = True
        Me.LFormName.Location = New System.Drawing.Point(23, 6)
        Me.LFormName.Name = "LFormName"
        Me.LFormName.Size = New System.Drawing.Size(68, 13)
        Me.LFormName.TabIndex = 8
        Me.LFormName.Text = "Safety Break"
        '
        'PBLogo
        '
        Me.PBLogo.Image = CType(resources.GetObject("PBLogo.Image"), System.Drawing.Image)
        Me.PBLogo.Location = New System.Drawing.Point(3, 3)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(20, 20)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBLogo.TabIndex = 9
        Me.PBLogo.TabStop = False
        '
        'PBCloseL
        '
        Me.PBCloseL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseL.BackColor = System.Drawing.Color.Transparent
        Me.PBCloseL.Image = CType(resources.GetObject("PBCloseL.Image"), System.Drawing.Image)
        Me.PBCloseL.Location = New System.Drawing.Point(305, 0)
        Me.PBCloseL.Name = "PBCloseL"
        Me.PBCloseL.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCloseL.TabIndex = 7
        Me.PBCloseL.TabStop = False
        '
        'PBCloseH
        '
        Me.PBCloseH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseH.Image = CType(resources.GetObject("PBCloseH.Image"), System.Drawing.Image)
        Me.PBCloseH.Location = New System.Drawing.Point(305, 0)
        Me.PBCloseH.Name = "PBCloseH"
        Me.PBCloseH.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseH.TabIndex = 6
        Me.PBCloseH.TabStop = False
        Me.PBCloseH.Visible = False
        '
        'PBBack
        '
        Me.PBBack.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PBBack.Location = New System.Drawing.Point(0, 25)
        Me.PBBack.Name = "PBBack"
        Me.PBBack.Size = New System.Drawing.Size(350, 125)
        Me.PBBack.TabIndex = 10
        Me.PBBack.TabStop = False
        '
        'BOkey
        '
        Me.BOkey.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BOkey.Enabled = False
        Me.BOkey.Location = New System.Drawing.Point(263, 115)
        Me.BOkey.Name = "BOkey"
        Me.BOkey.Size = New System.Drawing.Size(75, 23)
        Me.BOkey.TabIndex = 11
        Me.BOkey.Text = "Okey"
        Me.BOkey.UseVisualStyleBackColor = True
        '
        'TReferash
        '
        '
        'LLtextS
        '
        Me.LLtextS.AutoSize = True
        Me.LLtextS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LLtextS.Location = New System.Drawing.Point(74, 66)
        Me.LLtextS.Name = "LLtextS"
        Me.LLtextS.Size = New System.Drawing.Size(108, 13)
        Me.LLtextS.TabIndex = 12
        Me.LLtextS.Text = "The break will end in "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox1.Image = My.Resources.Resources.Safey_Break_B
        Me.PictureBox1.Location = New System.Drawing.Point(12, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'LLBreakT
        '
        Me.LLBreakT.AutoSize = True
        Me.LLBreakT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LLBreakT.Location = New System.Drawing.Point(175, 66)
        Me.LLBreakT.Name = "LLBreakT"
        Me.LLBreakT.Size = New System.Drawing.Size(39, 13)
        Me.LLBreakT.TabIndex = 16
        Me.LLBreakT.Text = "Label2"
        '
        'PBCloseD
        '
        Me.PBCloseD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseD.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PBCloseD.Image = CType(resources.GetObject("PBCloseD.Image"), System.Drawing.Image)
        Me.PBCloseD.Location = New System.Drawing.Point(305, 0)
        Me.PBCloseD.Name = "PBCloseD"
        Me.PBCloseD.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCloseD.TabIndex = 17
        Me.PBCloseD.TabStop = False
        '
        'BreakForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 150)
        Me.Controls.Add(Me.PBCloseL)
        Me.Controls.Add(Me.PBCloseD)
        Me.Controls.Add(Me.LLBreakT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LLtextS)
        Me.Controls.Add(Me.BOkey)
        Me.Controls.Add(Me.PBBack)
        Me.Controls.Add(Me.PBLogo)
        Me.Controls.Add(Me.LFormName)
        Me.Controls.Add(Me.PBCloseH)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BreakForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SBBreak"
        Me.TopMost = True
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PBLogo As PictureBox
    Friend WithEvents LFormName As Label
    Friend WithEvents PBCloseL As PictureBox
    Friend WithEvents PBCloseH As PictureBox
    Friend WithEvents PBBack As PictureBox
    Friend WithEvents BOkey As Button
    Friend WithEvents TReferash As Timer
    Friend WithEvents LLtextS As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LLBreakT As Label
    Friend WithEvents PBCloseD As PictureBox
End Class
