<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SafetyBreak
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SafetyBreak))
        Me.LiveTime = New System.Windows.Forms.Timer(Me.components)
        Me.TWorkT = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TPTimer = New System.Windows.Forms.TabPage()
        Me.LRoundRBC = New System.Windows.Forms.Label()
        Me.LRound1 = New System.Windows.Forms.Label()
        Me.LBreak1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LLRound = New System.Windows.Forms.Label()
        Me.LRound = New System.Windows.Forms.Label()
        Me.LBreak = New System.Windows.Forms.Label()
        Me.LWork = New System.Windows.Forms.Label()
        Me.LLiveBreakT = New System.Windows.Forms.Label()
        Me.LLiveWorkT = New System.Windows.Forms.Label()
        Me.BSet = New System.Windows.Forms.Button()
        Me.LWork1 = New System.Windows.Forms.Label()
        Me.BStartStop = New System.Windows.Forms.Button()
        Me.LBreakRBC = New System.Windows.Forms.Label()
        Me.GBManual = New System.Windows.Forms.GroupBox()
        Me.NUDBManual = New System.Windows.Forms.NumericUpDown()
        Me.NUDWManual = New System.Windows.Forms.NumericUpDown()
        Me.LMBreak = New System.Windows.Forms.Label()
        Me.LMWork = New System.Windows.Forms.Label()
        Me.LWorkRBC = New System.Windows.Forms.Label()
        Me.RBEconomic = New System.Windows.Forms.RadioButton()
        Me.RBSmart = New System.Windows.Forms.RadioButton()
        Me.RBProgress = New System.Windows.Forms.RadioButton()
        Me.RBManual = New System.Windows.Forms.RadioButton()
        Me.TPSetting = New System.Windows.Forms.TabPage()
        Me.NUDRound = New System.Windows.Forms.NumericUpDown()
        Me.GBEconomic = New System.Windows.Forms.GroupBox()
        Me.NUDBEconomic = New System.Windows.Forms.NumericUpDown()
        Me.NUDWEconomic = New System.Windows.Forms.NumericUpDown()
        Me.LSEBreak = New System.Windows.Forms.Label()
        Me.LSEWork = New System.Windows.Forms.Label()
        Me.LSRound = New System.Windows.Forms.Label()
        Me.GBSmart = New System.Windows.Forms.GroupBox()
        Me.NUDBSmart = New System.Windows.Forms.NumericUpDown()
        Me.NUDWSmart = New System.Windows.Forms.NumericUpDown()
        Me.LSSBreak = New System.Windows.Forms.Label()
        Me.LSSWork = New System.Windows.Forms.Label()
        Me.GBProgress = New System.Windows.Forms.GroupBox()
        Me.NUDBProgress = New System.Windows.Forms.NumericUpDown()
        Me.NUDWProgress = New System.Windows.Forms.NumericUpDown()
        Me.LSPBreak = New System.Windows.Forms.Label()
        Me.LSPWork = New System.Windows.Forms.Label()
        Me.SettingDefault = New System.Windows.Forms.Button()
        Me.SettingSave = New System.Windows.Forms.Button()
        Me.Llivedate = New System.Windows.Forms.Label()
        Me.Llivetime = New System.Windows.Forms.Label()
        Me.LFormName = New System.Windows.Forms.Label()
        Me.CMStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.CMStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMIOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSS1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMIExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBreakT = New System.Windows.Forms.Timer(Me.components)
        Me.AboutG = New System.Windows.Forms.PictureBox()
        Me.AboutB = New System.Windows.Forms.PictureBox()
        Me.PBLogo = New System.Windows.Forms.PictureBox()
        Me.PBCloseL = New System.Windows.Forms.PictureBox()
        Me.PBCloseH = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TPTimer.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GBManual.SuspendLayout()
        CType(Me.NUDBManual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDWManual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPSetting.SuspendLayout()
        CType(Me.NUDRound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBEconomic.SuspendLayout()
        CType(Me.NUDBEconomic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDWEconomic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBSmart.SuspendLayout()
        CType(Me.NUDBSmart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDWSmart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBProgress.SuspendLayout()
        CType(Me.NUDBProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDWProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMStrip2.SuspendLayout()
        Me.CMStrip1.SuspendLayout()
        CType(Me.AboutG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AboutB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LiveTime
        '
        '
        'TWorkT
        '
        Me.TWorkT.Interval = 1000
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TPTimer)
        Me.TabControl1.Controls.Add(Me.TPSetting)
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 3)
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(356, 187)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TPTimer
        '
        Me.TPTimer.Controls.Add(Me.LRoundRBC)
        Me.TPTimer.Controls.Add(Me.LRound1)
        Me.TPTimer.Controls.Add(Me.LBreak1)
        Me.TPTimer.Controls.Add(Me.GroupBox1)
        Me.TPTimer.Controls.Add(Me.BSet)
        Me.TPTimer.Controls.Add(Me.LWork1)
        Me.TPTimer.Controls.Add(Me.BStartStop)
        Me.TPTimer.Controls.Add(Me.LBreakRBC)
        Me.TPTimer.Controls.Add(Me.GBManual)
        Me.TPTimer.Controls.Add(Me.LWorkRBC)
        Me.TPTimer.Controls.Add(Me.RBEconomic)
        Me.TPTimer.Controls.Add(Me.RBSmart)
        Me.TPTimer.Controls.Add(Me.RBProgress)
        Me.TPTimer.Controls.Add(Me.RBManual)
        Me.TPTimer.Location = New System.Drawing.Point(4, 24)
        Me.TPTimer.Name = "TPTimer"
        Me.TPTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.TPTimer.Size = New System.Drawing.Size(348, 159)
        Me.TPTimer.TabIndex = 0
        Me.TPTimer.Text = "   Timer"
        Me.TPTimer.UseVisualStyleBackColor = True
        '
        'LRoundRBC
        '
        Me.LRoundRBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LRoundRBC.AutoSize = True
        Me.LRoundRBC.Location = New System.Drawing.Point(251, 42)
        Me.LRoundRBC.Name = "LRoundRBC"
        Me.LRoundRBC.Size = New System.Drawing.Size(87, 13)
        Me.LRoundRBC.TabIndex = 14
        Me.LRoundRBC.Text = "Num of Round(s)"
        '
        'LRound1
        '
        Me.LRound1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LRound1.AutoSize = True
        Me.LRound1.Location = New System.Drawing.Point(188, 42)
        Me.LRound1.Name = "LRound1"
        Me.LRound1.Size = New System.Drawing.Size(50, 13)
        Me.LRound1.TabIndex = 13
        Me.LRound1.Text = "Round(s)"
        '
        'LBreak1
        '
        Me.LBreak1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LBreak1.AutoSize = True
        Me.LBreak1.Location = New System.Drawing.Point(188, 25)
        Me.LBreak1.Name = "LBreak1"
        Me.LBreak1.Size = New System.Drawing.Size(35, 13)
        Me.LBreak1.TabIndex = 10
        Me.LBreak1.Text = "Break"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.LLRound)
        Me.GroupBox1.Controls.Add(Me.LRound)
        Me.GroupBox1.Controls.Add(Me.LBreak)
        Me.GroupBox1.Controls.Add(Me.LWork)
        Me.GroupBox1.Controls.Add(Me.LLiveBreakT)
        Me.GroupBox1.Controls.Add(Me.LLiveWorkT)
        Me.GroupBox1.Location = New System.Drawing.Point(182, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(156, 66)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'LLRound
        '
        Me.LLRound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LLRound.AutoSize = True
        Me.LLRound.Location = New System.Drawing.Point(62, 45)
        Me.LLRound.Name = "LLRound"
        Me.LLRound.Size = New System.Drawing.Size(87, 13)
        Me.LLRound.TabIndex = 12
        Me.LLRound.Text = "Num of Round(s)"
        '
        'LRound
        '
        Me.LRound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LRound.AutoSize = True
        Me.LRound.Location = New System.Drawing.Point(6, 45)
        Me.LRound.Name = "LRound"
        Me.LRound.Size = New System.Drawing.Size(50, 13)
        Me.LRound.TabIndex = 11
        Me.LRound.Text = "Round(s)"
        '
        'LBreak
        '
        Me.LBreak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LBreak.AutoSize = True
        Me.LBreak.Location = New System.Drawing.Point(6, 28)
        Me.LBreak.Name = "LBreak"
        Me.LBreak.Size = New System.Drawing.Size(35, 13)
        Me.LBreak.TabIndex = 10
        Me.LBreak.Text = "Break"
        '
        'LWork
        '
        Me.LWork.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LWork.AutoSize = True
        Me.LWork.Location = New System.Drawing.Point(6, 11)
        Me.LWork.Name = "LWork"
        Me.LWork.Size = New System.Drawing.Size(33, 13)
        Me.LWork.TabIndex = 9
        Me.LWork.Text = "Work"
        '
        'LLiveBreakT
        '
        Me.LLiveBreakT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LLiveBreakT.AutoSize = True
        Me.LLiveBreakT.Location = New System.Drawing.Point(62, 28)
        Me.LLiveBreakT.Name = "LLiveBreakT"
        Me.LLiveBreakT.Size = New System.Drawing.Size(92, 13)
        Me.LLiveBreakT.TabIndex = 8
        Me.LLiveBreakT.Text = "Break Time in Min"
        '
        'LLiveWorkT
        '
        Me.LLiveWorkT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LLiveWorkT.AutoSize = True
        Me.LLiveWorkT.Location = New System.Drawing.Point(62, 11)
        Me.LLiveWorkT.Name = "LLiveWorkT"
        Me.LLiveWorkT.Size = New System.Drawing.Size(90, 13)
        Me.LLiveWorkT.TabIndex = 7
        Me.LLiveWorkT.Text = "Work Time in Min"
        '
        'BSet
        '
        Me.BSet.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BSet.Location = New System.Drawing.Point(182, 127)
        Me.BSet.Name = "BSet"
        Me.BSet.Size = New System.Drawing.Size(75, 23)
        Me.BSet.TabIndex = 11
        Me.BSet.Text = "Set"
        Me.BSet.UseVisualStyleBackColor = True
        '
        'LWork1
        '
        Me.LWork1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LWork1.AutoSize = True
        Me.LWork1.Location = New System.Drawing.Point(188, 8)
        Me.LWork1.Name = "LWork1"
        Me.LWork1.Size = New System.Drawing.Size(33, 13)
        Me.LWork1.TabIndex = 9
        Me.LWork1.Text = "Work"
        '
        'BStartStop
        '
        Me.BStartStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BStartStop.Location = New System.Drawing.Point(263, 127)
        Me.BStartStop.Name = "BStartStop"
        Me.BStartStop.Size = New System.Drawing.Size(75, 23)
        Me.BStartStop.TabIndex = 9
        Me.BStartStop.Text = "Start"
        Me.BStartStop.UseVisualStyleBackColor = True
        '
        'LBreakRBC
        '
        Me.LBreakRBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LBreakRBC.AutoSize = True
        Me.LBreakRBC.Location = New System.Drawing.Point(251, 25)
        Me.LBreakRBC.Name = "LBreakRBC"
        Me.LBreakRBC.Size = New System.Drawing.Size(61, 13)
        Me.LBreakRBC.TabIndex = 8
        Me.LBreakRBC.Text = "Break Time"
        '
        'GBManual
        '
        Me.GBManual.Controls.Add(Me.NUDBManual)
        Me.GBManual.Controls.Add(Me.NUDWManual)
        Me.GBManual.Controls.Add(Me.LMBreak)
        Me.GBManual.Controls.Add(Me.LMWork)
        Me.GBManual.Location = New System.Drawing.Point(28, 8)
        Me.GBManual.Name = "GBManual"
        Me.GBManual.Size = New System.Drawing.Size(150, 70)
        Me.GBManual.TabIndex = 6
        Me.GBManual.TabStop = False
        Me.GBManual.Text = "Manual"
        '
        'NUDBManual
        '
        Me.NUDBManual.Location = New System.Drawing.Point(69, 40)
        Me.NUDBManual.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDBManual.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDBManual.Name = "NUDBManual"
        Me.NUDBManual.Size = New System.Drawing.Size(75, 20)
        Me.NUDBManual.TabIndex = 3
        Me.NUDBManual.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDBManual.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'NUDWManual
        '
        Me.NUDWManual.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUDWManual.Location = New System.Drawing.Point(69, 14)
        Me.NUDWManual.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDWManual.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDWManual.Name = "NUDWManual"
        Me.NUDWManual.Size = New System.Drawing.Size(75, 20)
        Me.NUDWManual.TabIndex = 1
        Me.NUDWManual.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDWManual.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'LMBreak
        '
        Me.LMBreak.AutoSize = True
        Me.LMBreak.Location = New System.Drawing.Point(6, 42)
        Me.LMBreak.Name = "LMBreak"
        Me.LMBreak.Size = New System.Drawing.Size(35, 13)
        Me.LMBreak.TabIndex = 1
        Me.LMBreak.Text = "Break"
        '
        'LMWork
        '
        Me.LMWork.AutoSize = True
        Me.LMWork.Location = New System.Drawing.Point(6, 16)
        Me.LMWork.Name = "LMWork"
        Me.LMWork.Size = New System.Drawing.Size(33, 13)
        Me.LMWork.TabIndex = 0
        Me.LMWork.Text = "Work"
        '
        'LWorkRBC
        '
        Me.LWorkRBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LWorkRBC.AutoSize = True
        Me.LWorkRBC.Location = New System.Drawing.Point(251, 8)
        Me.LWorkRBC.Name = "LWorkRBC"
        Me.LWorkRBC.Size = New System.Drawing.Size(59, 13)
        Me.LWorkRBC.TabIndex = 7
        Me.LWorkRBC.Text = "Work Time"
        '
        'RBEconomic
        '
        Me.RBEconomic.AutoSize = True
        Me.RBEconomic.Location = New System.Drawing.Point(6, 130)
        Me.RBEconomic.Name = "RBEconomic"
        Me.RBEconomic.Size = New System.Drawing.Size(72, 17)
        Me.RBEconomic.TabIndex = 5
        Me.RBEconomic.Text = "Economic"
        Me.RBEconomic.UseVisualStyleBackColor = True
        '
        'RBSmart
        '
        Me.RBSmart.AutoSize = True
        Me.RBSmart.Location = New System.Drawing.Point(6, 107)
        Me.RBSmart.Name = "RBSmart"
        Me.RBSmart.Size = New System.Drawing.Size(52, 17)
        Me.RBSmart.TabIndex = 4
        Me.RBSmart.Text = "Smart"
        Me.RBSmart.UseVisualStyleBackColor = True
        '
        'RBProgress
        '
        Me.RBProgress.AutoSize = True
        Me.RBProgress.Location = New System.Drawing.Point(6, 84)
        Me.RBProgress.Name = "RBProgress"
        Me.RBProgress.Size = New System.Drawing.Size(66, 17)
        Me.RBProgress.TabIndex = 3
        Me.RBProgress.Text = "Progress"
        Me.RBProgress.UseVisualStyleBackColor = True
        '
        'RBManual
        '
        Me.RBManual.AutoSize = True
        Me.RBManual.Checked = True
        Me.RBManual.Location = New System.Drawing.Point(8, 6)
        Me.RBManual.Name = "RBManual"
        Me.RBManual.Size = New System.Drawing.Size(73, 17)
        Me.RBManual.TabIndex = 2
        Me.RBManual.TabStop = True
        Me.RBManual.Text = "                "
        Me.RBManual.UseVisualStyleBackColor = True
        '
        'TPSetting
        '
        Me.TPSetting.Controls.Add(Me.NUDRound)
        Me.TPSetting.Controls.Add(Me.GBEconomic)
        Me.TPSetting.Controls.Add(Me.LSRound)
        Me.TPSetting.Controls.Add(Me.GBSmart)
        Me.TPSetting.Controls.Add(Me.GBProgress)
        Me.TPSetting.Controls.Add(Me.SettingDefault)
        Me.TPSetting.Controls.Add(Me.SettingSave)
        Me.TPSetting.Location = New System.Drawing.Point(4, 24)
        Me.TPSetting.Name = "TPSetting"
        Me.TPSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.TPSetting.Size = New System.Drawing.Size(348, 159)
        Me.TPSetting.TabIndex = 1
        Me.TPSetting.Text = "Settings"
        Me.TPSetting.UseVisualStyleBackColor = True
        '
        'NUDRound
        '
        Me.NUDRound.Location = New System.Drawing.Point(251, 82)
        Me.NUDRound.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDRound.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDRound.Name = "NUDRound"
        Me.NUDRound.Size = New System.Drawing.Size(87, 20)
        Me.NUDRound.TabIndex = 14
        Me.NUDRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDRound.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GBEconomic
        '
        Me.GBEconomic.Controls.Add(Me.NUDBEconomic)
        Me.GBEconomic.Controls.Add(Me.NUDWEconomic)
        Me.GBEconomic.Controls.Add(Me.LSEBreak)
        Me.GBEconomic.Controls.Add(Me.LSEWork)
        Me.GBEconomic.Location = New System.Drawing.Point(182, 6)
        Me.GBEconomic.Name = "GBEconomic"
        Me.GBEconomic.Size = New System.Drawing.Size(156, 70)
        Me.GBEconomic.TabIndex = 22
        Me.GBEconomic.TabStop = False
        Me.GBEconomic.Text = "Economic"
        '
        'NUDBEconomic
        '
        Me.NUDBEconomic.Location = New System.Drawing.Point(69, 40)
        Me.NUDBEconomic.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDBEconomic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDBEconomic.Name = "NUDBEconomic"
        Me.NUDBEconomic.Size = New System.Drawing.Size(81, 20)
        Me.NUDBEconomic.TabIndex = 3
        Me.NUDBEconomic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDBEconomic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDWEconomic
        '
        Me.NUDWEconomic.Location = New System.Drawing.Point(69, 14)
        Me.NUDWEconomic.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDWEconomic.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDWEconomic.Name = "NUDWEconomic"
        Me.NUDWEconomic.Size = New System.Drawing.Size(81, 20)
        Me.NUDWEconomic.TabIndex = 1
        Me.NUDWEconomic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDWEconomic.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LSEBreak
        '
        Me.LSEBreak.AutoSize = True
        Me.LSEBreak.Location = New System.Drawing.Point(6, 42)
        Me.LSEBreak.Name = "LSEBreak"
        Me.LSEBreak.Size = New System.Drawing.Size(35, 13)
        Me.LSEBreak.TabIndex = 1
        Me.LSEBreak.Text = "Break"
        '
        'LSEWork
        '
        Me.LSEWork.AutoSize = True
        Me.LSEWork.Location = New System.Drawing.Point(6, 16)
        Me.LSEWork.Name = "LSEWork"
        Me.LSEWork.Size = New System.Drawing.Size(33, 13)
        Me.LSEWork.TabIndex = 0
        Me.LSEWork.Text = "Work"
        '
        'LSRound
        '
        Me.LSRound.AutoSize = True
        Me.LSRound.Location = New System.Drawing.Point(179, 84)
        Me.LSRound.Name = "LSRound"
        Me.LSRound.Size = New System.Drawing.Size(50, 13)
        Me.LSRound.TabIndex = 13
        Me.LSRound.Text = "Round(s)"
        '
        'GBSmart
        '
        Me.GBSmart.Controls.Add(Me.NUDBSmart)
        Me.GBSmart.Controls.Add(Me.NUDWSmart)
        Me.GBSmart.Controls.Add(Me.LSSBreak)
        Me.GBSmart.Controls.Add(Me.LSSWork)
        Me.GBSmart.Location = New System.Drawing.Point(8, 82)
        Me.GBSmart.Name = "GBSmart"
        Me.GBSmart.Size = New System.Drawing.Size(164, 70)
        Me.GBSmart.TabIndex = 7
        Me.GBSmart.TabStop = False
        Me.GBSmart.Text = "Smart"
        '
        'NUDBSmart
        '
        Me.NUDBSmart.Location = New System.Drawing.Point(78, 40)
        Me.NUDBSmart.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDBSmart.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDBSmart.Name = "NUDBSmart"
        Me.NUDBSmart.Size = New System.Drawing.Size(80, 20)
        Me.NUDBSmart.TabIndex = 3
        Me.NUDBSmart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDBSmart.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDWSmart
        '
        Me.NUDWSmart.Location = New System.Drawing.Point(78, 14)
        Me.NUDWSmart.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDWSmart.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDWSmart.Name = "NUDWSmart"
        Me.NUDWSmart.Size = New System.Drawing.Size(80, 20)
        Me.NUDWSmart.TabIndex = 1
        Me.NUDWSmart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDWSmart.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LSSBreak
        '
        Me.LSSBreak.AutoSize = True
        Me.LSSBreak.Location = New System.Drawing.Point(6, 42)
        Me.LSSBreak.Name = "LSSBreak"
        Me.LSSBreak.Size = New System.Drawing.Size(35, 13)
        Me.LSSBreak.TabIndex = 1
        Me.LSSBreak.Text = "Break"
        '
        'LSSWork
        '
        Me.LSSWork.AutoSize = True
        Me.LSSWork.Location = New System.Drawing.Point(6, 16)
        Me.LSSWork.Name = "LSSWork"
        Me.LSSWork.Size = New System.Drawing.Size(33, 13)
        Me.LSSWork.TabIndex = 0
        Me.LSSWork.Text = "Work"
        '
        'GBProgress
        '
        Me.GBProgress.Controls.Add(Me.NUDBProgress)
        Me.GBProgress.Controls.Add(Me.NUDWProgress)
        Me.GBProgress.Controls.Add(Me.LSPBreak)
        Me.GBProgress.Controls.Add(Me.LSPWork)
        Me.GBProgress.Location = New System.Drawing.Point(8, 6)
        Me.GBProgress.Name = "GBProgress"
        Me.GBProgress.Size = New System.Drawing.Size(164, 70)
        Me.GBProgress.TabIndex = 21
        Me.GBProgress.TabStop = False
        Me.GBProgress.Text = "Progress"
        '
        'NUDBProgress
        '
        Me.NUDBProgress.Location = New System.Drawing.Point(78, 40)
        Me.NUDBProgress.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDBProgress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDBProgress.Name = "NUDBProgress"
        Me.NUDBProgress.Size = New System.Drawing.Size(80, 20)
        Me.NUDBProgress.TabIndex = 3
        Me.NUDBProgress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDBProgress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUDWProgress
        '
        Me.NUDWProgress.Location = New System.Drawing.Point(78, 14)
        Me.NUDWProgress.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NUDWProgress.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDWProgress.Name = "NUDWProgress"
        Me.NUDWProgress.Size = New System.Drawing.Size(80, 20)
        Me.NUDWProgress.TabIndex = 1
        Me.NUDWProgress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUDWProgress.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LSPBreak
        '
        Me.LSPBreak.AutoSize = True
        Me.LSPBreak.Location = New System.Drawing.Point(6, 42)
        Me.LSPBreak.Name = "LSPBreak"
        Me.LSPBreak.Size = New System.Drawing.Size(35, 13)
        Me.LSPBreak.TabIndex = 1
        Me.LSPBreak.Text = "Break"
        '
        'LSPWork
        '
        Me.LSPWork.AutoSize = True
        Me.LSPWork.Location = New System.Drawing.Point(6, 16)
        Me.LSPWork.Name = "LSPWork"
        Me.LSPWork.Size = New System.Drawing.Size(33, 13)
        Me.LSPWork.TabIndex = 0
        Me.LSPWork.Text = "Work"
        '
        'SettingDefault
        '
        Me.SettingDefault.Location = New System.Drawing.Point(182, 127)
        Me.SettingDefault.Name = "SettingDefault"
        Me.SettingDefault.Size = New System.Drawing.Size(75, 23)
        Me.SettingDefault.TabIndex = 4
        Me.SettingDefault.Text = "Default"
        Me.SettingDefault.UseVisualStyleBackColor = True
        '
        'SettingSave
        '
        Me.SettingSave.Location = New System.Drawing.Point(263, 127)
        Me.SettingSave.Name = "SettingSave"
        Me.SettingSave.Size = New System.Drawing.Size(75, 23)
        Me.SettingSave.TabIndex = 3
        Me.SettingSave.Text = "Save"
        Me.SettingSave.UseVisualStyleBackColor = True
        '
        'Llivedate
        '
        Me.Llivedate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Llivedate.AutoSize = True
        Me.Llivedate.Location = New System.Drawing.Point(230, 30)
        Me.Llivedate.Name = "Llivedate"
        Me.Llivedate.Size = New System.Drawing.Size(65, 13)
        Me.Llivedate.TabIndex = 0
        Me.Llivedate.Text = "01/01/2020"
        '
        'Llivetime
        '
        Me.Llivetime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Llivetime.AutoSize = True
        Me.Llivetime.Location = New System.Drawing.Point(295, 30)
        Me.Llivetime.Name = "Llivetime"
        Me.Llivetime.Size = New System.Drawing.Size(49, 13)
        Me.Llivetime.TabIndex = 1
        Me.Llivetime.Text = "12:00:00"
        '
        'LFormName
        '
        Me.LFormName.AutoSize = True
        Me.LFormName.ContextMenuStrip = Me.CMStrip2
        Me.LFormName.Location = New System.Drawing.Point(26, 6)
        Me.LFormName.Name = "LFormName"
        Me.LFormName.Size = New System.Drawing.Size(68, 13)
        Me.LFormName.TabIndex = 2
        Me.LFormName.Text = "Safety Break"
        '
        'CMStrip2
        '
        Me.CMStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.CMStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.CMStrip2.Name = "CMStrip2"
        Me.CMStrip2.Size = New System.Drawing.Size(94, 26)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'NIcon1
        '
        Me.NIcon1.ContextMenuStrip = Me.CMStrip1
        Me.NIcon1.Icon = CType(resources.GetObject("NIcon1.Icon"), System.Drawing.Icon)
        Me.NIcon1.Text = "Safety Break"
        Me.NIcon1.Visible = True
        '
        'CMStrip1
        '
        Me.CMStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.CMStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMIOpen, Me.TSS1, Me.TSMIExit})
        Me.CMStrip1.Name = "CMStrip1"
        Me.CMStrip1.Size = New System.Drawing.Size(142, 54)
        '
        'TSMIOpen
        '
        Me.TSMIOpen.BackColor = System.Drawing.SystemColors.Control
        Me.TSMIOpen.Name = "TSMIOpen"
        Me.TSMIOpen.Size = New System.Drawing.Size(141, 22)
        Me.TSMIOpen.Text = "Open"
        '
        'TSS1
        '
        Me.TSS1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TSS1.Name = "TSS1"
        Me.TSS1.Size = New System.Drawing.Size(138, 6)
        '
        'TSMIExit
        '
        Me.TSMIExit.Name = "TSMIExit"
        Me.TSMIExit.Size = New System.Drawing.Size(141, 22)
        Me.TSMIExit.Text = "Exit                "
        '
        'TBreakT
        '
        Me.TBreakT.Interval = 1000
        '
        'AboutG
        '
        Me.AboutG.Image = My.Resources.Resources.InfoG
        Me.AboutG.Location = New System.Drawing.Point(275, 5)
        Me.AboutG.Name = "AboutG"
        Me.AboutG.Size = New System.Drawing.Size(16, 16)
        Me.AboutG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AboutG.TabIndex = 5
        Me.AboutG.TabStop = False
        '
        'AboutB
        '
        Me.AboutB.Image = CType(resources.GetObject("AboutB.Image"), System.Drawing.Image)
        Me.AboutB.Location = New System.Drawing.Point(275, 5)
        Me.AboutB.Name = "AboutB"
        Me.AboutB.Size = New System.Drawing.Size(16, 16)
        Me.AboutB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AboutB.TabIndex = 4
        Me.AboutB.TabStop = False
        '
        'PBLogo
        '
        Me.PBLogo.ContextMenuStrip = Me.CMStrip2
        Me.PBLogo.Image = CType(resources.GetObject("PBLogo.Image"), System.Drawing.Image)
        Me.PBLogo.Location = New System.Drawing.Point(3, 3)
        Me.PBLogo.Name = "PBLogo"
        Me.PBLogo.Size = New System.Drawing.Size(20, 20)
        Me.PBLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBLogo.TabIndex = 3
        Me.PBLogo.TabStop = False
        '
        'PBCloseL
        '
        Me.PBCloseL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseL.BackColor = System.Drawing.Color.Transparent
        Me.PBCloseL.Image = CType(resources.GetObject("PBCloseL.Image"), System.Drawing.Image)
        Me.PBCloseL.Location = New System.Drawing.Point(309, 0)
        Me.PBCloseL.Name = "PBCloseL"
        Me.PBCloseL.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBCloseL.TabIndex = 1
        Me.PBCloseL.TabStop = False
        '
        'PBCloseH
        '
        Me.PBCloseH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBCloseH.Image = CType(resources.GetObject("PBCloseH.Image"), System.Drawing.Image)
        Me.PBCloseH.Location = New System.Drawing.Point(309, 0)
        Me.PBCloseH.Name = "PBCloseH"
        Me.PBCloseH.Size = New System.Drawing.Size(45, 25)
        Me.PBCloseH.TabIndex = 0
        Me.PBCloseH.TabStop = False
        Me.PBCloseH.Visible = False
        '
        'SafetyBreak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(354, 211)
        Me.ContextMenuStrip = Me.CMStrip2
        Me.Controls.Add(Me.AboutG)
        Me.Controls.Add(Me.AboutB)
        Me.Controls.Add(Me.PBLogo)
        Me.Controls.Add(Me.Llivedate)
        Me.Controls.Add(Me.LFormName)
        Me.Controls.Add(Me.PBCloseL)
        Me.Controls.Add(Me.Llivetime)
        Me.Controls.Add(Me.PBCloseH)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SafetyBreak"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Safety Break"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TPTimer.ResumeLayout(False)
        Me.TPTimer.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GBManual.ResumeLayout(False)
        Me.GBManual.PerformLayout()
        CType(Me.NUDBManual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDWManual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPSetting.ResumeLayout(False)
        Me.TPSetting.PerformLayout()
        CType(Me.NUDRound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBEconomic.ResumeLayout(False)
        Me.GBEconomic.PerformLayout()
        CType(Me.NUDBEconomic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDWEconomic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBSmart.ResumeLayout(False)
        Me.GBSmart.PerformLayout()
        CType(Me.NUDBSmart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDWSmart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBProgress.ResumeLayout(False)
        Me.GBProgress.PerformLayout()
        CType(Me.NUDBProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDWProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMStrip2.ResumeLayout(False)
        Me.CMStrip1.ResumeLayout(False)
        CType(Me.AboutG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AboutB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCloseH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LiveTime As Timer
    Friend WithEvents TWorkT As Timer
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TPTimer As TabPage
    Friend WithEvents RBEconomic As RadioButton
    Friend WithEvents RBSmart As RadioButton
    Friend WithEvents RBProgress As RadioButton
    Friend WithEvents RBManual As RadioButton
    Friend WithEvents Llivetime As Label
    Friend WithEvents Llivedate As Label
    Friend WithEvents TPSetting As TabPage
    Friend WithEvents PBCloseH As PictureBox
    Friend WithEvents PBCloseL As PictureBox
    Friend WithEvents LFormName As Label
    Friend WithEvents NIcon1 As NotifyIcon
    Friend WithEvents TBreakT As Timer
    Friend WithEvents CMStrip1 As ContextMenuStrip
    Friend WithEvents TSMIOpen As ToolStripMenuItem
    Friend WithEvents TSS1 As ToolStripSeparator
    Friend WithEvents TSMIExit As ToolStripMenuItem
    Friend WithEvents LLiveWorkT As Label
    Friend WithEvents LLiveBreakT As Label
    Friend WithEvents BStartStop As Button
    Friend WithEvents GBManual As GroupBox
    Friend WithEvents NUDBManual As NumericUpDown
    Friend WithEvents NUDWManual As NumericUpDown
    Friend WithEvents LMBreak As Label
    Friend WithEvents LMWork As Label
    Friend WithEvents BSet As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LBreak As Label
    Friend WithEvents LWork As Label
    Friend WithEvents NUDRound As NumericUpDown
    Friend WithEvents LSRound As Label
    Friend WithEvents SettingDefault As Button
    Friend WithEvents SettingSave As Button
    Friend WithEvents GBEconomic As GroupBox
    Friend WithEvents NUDBEconomic As NumericUpDown
    Friend WithEvents NUDWEconomic As NumericUpDown
    Friend WithEvents LSEBreak As Label
    Friend WithEvents LSEWork As Label
    Friend WithEvents GBSmart As GroupBox
    Friend WithEvents NUDBSmart As NumericUpDown
    Friend WithEvents NUDWSmart As NumericUpDown
    Friend WithEvents LSSBreak As Label
    Friend WithEvents LSSWork As Label
    Friend WithEvents GBProgress As GroupBox
    Friend WithEvents NUDBProgress As NumericUpDown
    Friend WithEvents NUDWProgress As NumericUpDown
    Friend WithEvents LSPBreak As Label
    Friend WithEvents LSPWork As Label
    Friend WithEvents LBreak1 As Label
    Friend WithEvents LWork1 As Label
    Friend WithEvents LBreakRBC As Label
    Friend WithEvents LWorkRBC As Label
    Friend WithEvents LLRound As Label
    Friend WithEvents LRound As Label
    Friend WithEvents PBLogo As PictureBox
    Friend WithEvents CMStrip2 As ContextMenuStrip
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LRound1 As Label
    Friend WithEvents LRoundRBC As Label
    Friend WithEvents AboutB As PictureBox
    Friend WithEvents AboutG As PictureBox
End Class
