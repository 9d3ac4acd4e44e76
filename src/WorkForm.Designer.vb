<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WorkForm))
        Me.LFormName = New System.Windows.Forms.Label()
        Me.BYes = New System.Windows.Forms.Button()
        Me.BNo = New System.Windows.Forms.Button()
        Me.LBreakWSI = New System.Windows.Forms.Label()
        Me.LDoYou = New System.Windows.Forms.Label()
        Me.LLWorkT = New System.Windows.Forms.Label()
        Me.TReferash = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.PBCloseL = New System.Windows.Forms.PictureBox()
        Me.PBCloseH = New System.Windows.Forms.PictureBox()
        Me.PBBack = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LFormName
        '
        Me.LFormName.AutoSize = True
        Me.LFormName.Location = New System.Drawing.Point(23, 6)
        Me.LFormName.Name = "LFormName"
        Me.LFormName.Size = New System.Drawing.Size(68, 13)
        Me.LFormName.TabIndex = 4
        Me.LFormName.Text = "Safety Break"
        '
        'BYes
        '
        Me.BYes.Location = New System.Drawing.Point(182, 115)
        Me.BYes.Name = "BYes"
        Me.BYes.Size = New System.Drawing.Size(75, 23)
        Me.BYes.TabIndex = 6
        Me.BYes.Text = "Yes"
        Me.BYes.UseVisualStyleBackColor = True
        '
        'BNo
        '
        Me.BNo.Location = New System.Drawing.Point(263, 115)
        Me.BNo.Name = "BNo"
        Me.BNo.Size = New System.Drawing.Size(75, 23)
        Me.BNo.TabIndex = 7
        Me.BNo.Text = "No"
        Me.BNo.UseVisualStyleBackColor = True
        '
        'LBreakWSI
        '
        Me.LBreakWSI.AutoSize = True
        Me.LBreakWSI.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LBreakWSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBreakWSI.Location = New System.Drawing.Point(74, 55)
        Me.LBreakWSI.Name = "LBreakWSI"
        Me.LBreakWSI.Size = New System.Drawing.Size(86, 13)
        Me.LBreakWSI.TabIndex = 12
        Me.LBreakWSI.Text = "Break will start in"
        '
        'LDoYou
        '
        Me.LDoYou.AutoSize = True
        Me.LDoYou.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LDoYou.Location = New System.Drawing.Point(92, 75)
        Me.LDoYou.Name = "LDoYou"
        Me.LDoYou.Size = New System.Drawing.Size(185, 13)
        Me.LDoYou.TabIndex = 13
        Me.LDoYou.Text = "Do you want to take your break now?"
        '
        'LLWorkT
        '
        Me.LLWorkT.AutoSize = True
        Me.LLWorkT.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LLWorkT.Location = New System.Drawing.Point(156, 55)
        Me.LLWorkT.Name = "LLWorkT"
        Me.LLWorkT.Size = New System.Drawing.Size(39, 13)
        Me.LLWorkT.TabIndex = 15
        Me.LLWorkT.Text = "Label3"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'PBLogo
        '
        Me.PBLogo.Image = CType(resources.GetObject("PBLogo.Image"), System.Drawing.Image)
        Me.PBLogo.Location = New System.Drawing.Point(3, 3)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(20, 20)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBLogo.TabIndex = 5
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
        Me.PBCloseL.TabIndex = 3
        Me.PBCloseL.TabStop = False
        '
        'PBCloseH
        '
        Me.PBCloseH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseH.Image = CType(resources.GetObject("PBCloseH.Image"), System.Drawing.Image)
        Me.PBCloseH.Location = New System.Drawing.Point(305, 0)
        Me.PBCloseH.Name = "PBCloseH"
        Me.PBCloseH.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseH.TabIndex = 2
        Me.PBCloseH.TabStop = False
        Me.PBCloseH.Visible = False
        '
        'PBBack
        '
        Me.PBBack.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PBBack.Location = New System.Drawing.Point(0, 25)
        Me.PBBack.Name = "PBBack"
        Me.PBBack.Size = New System.Drawing.Size(350, 125)
        Me.PBBack.TabIndex = 11
        Me.PBBack.TabStop = False
        '
        'WorkForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 150)
        Me.Controls.Add(Me.LLWorkT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LDoYou)
        Me.Controls.Add(Me.LBreakWSI)
        Me.Controls.Add(Me.BNo)
        Me.Controls.Add(Me.BYes)
        Me.Controls.Add(Me.PBLogo)
        Me.Controls.Add(Me.LFormName)
        Me.Controls.Add(Me.PBCloseL)
        Me.Controls.Add(Me.PBCloseH)
        Me.Controls.Add(Me.PBBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WorkForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SBWork"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PBCloseL As PictureBox
    Friend WithEvents PBCloseH As PictureBox
    Friend WithEvents PBLogo As PictureBox
    Friend WithEvents LFormName As Label
    Friend WithEvents BYes As Button
    Friend WithEvents BNo As Button
    Friend WithEvents PBBack As PictureBox
    Friend WithEvents LBreakWSI As Label
    Friend WithEvents LDoYou As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LLWorkT As Label
    Friend WithEvents TReferash As System.Windows.Forms.Timer
End Class
