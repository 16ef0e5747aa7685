Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.clearAllBtn = New System.Windows.Forms.Button
        Me.PortsGrpBox = New System.Windows.Forms.GroupBox
        Me.Port12Text = New System.Windows.Forms.TextBox
        Me.Port12ChkBox = New System.Windows.Forms.CheckBox
        Me.portsLabel = New System.Windows.Forms.Label
        Me.Port11Text = New System.Windows.Forms.TextBox
        Me.Port11ChkBox = New System.Windows.Forms.CheckBox
        Me.Port10Text = New System.Windows.Forms.TextBox
        Me.Port10ChkBox = New System.Windows.Forms.CheckBox
        Me.Port9Text = New System.Windows.Forms.TextBox
        Me.Port8Text = New System.Windows.Forms.TextBox
        Me.Port8ChkBox = New System.Windows.Forms.CheckBox
        Me.Port14Text = New System.Windows.Forms.TextBox
        Me.Port7Text = New System.Windows.Forms.TextBox
        Me.Port13Text = New System.Windows.Forms.TextBox
        Me.Port6Text = New System.Windows.Forms.TextBox
        Me.Port5Text = New System.Windows.Forms.TextBox
        Me.Port7ChkBox = New System.Windows.Forms.CheckBox
        Me.Port4Text = New System.Windows.Forms.TextBox
        Me.Port1Text = New System.Windows.Forms.TextBox
        Me.Port3Text = New System.Windows.Forms.TextBox
        Me.Port1ChkBox = New System.Windows.Forms.CheckBox
        Me.Port6ChkBox = New System.Windows.Forms.CheckBox
        Me.Port2Text = New System.Windows.Forms.TextBox
        Me.Port5ChkBox = New System.Windows.Forms.CheckBox
        Me.Port9ChkBox = New System.Windows.Forms.CheckBox
        Me.Port4ChkBox = New System.Windows.Forms.CheckBox
        Me.Port13ChkBox = New System.Windows.Forms.CheckBox
        Me.Port14ChkBox = New System.Windows.Forms.CheckBox
        Me.Port3ChkBox = New System.Windows.Forms.CheckBox
        Me.Port2ChkBox = New System.Windows.Forms.CheckBox
        Me.ActBtnGrpBox = New System.Windows.Forms.GroupBox
        Me.ABtn18Text = New System.Windows.Forms.TextBox
        Me.BtnLabel = New System.Windows.Forms.Label
        Me.ABtn15Text = New System.Windows.Forms.TextBox
        Me.ABtn1ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn12Text = New System.Windows.Forms.TextBox
        Me.ABtn18ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn16Text = New System.Windows.Forms.TextBox
        Me.ABtn17ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn5Text = New System.Windows.Forms.TextBox
        Me.ABtn16ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn8Text = New System.Windows.Forms.TextBox
        Me.ABtn15ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn11Text = New System.Windows.Forms.TextBox
        Me.ABtn14ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn14Text = New System.Windows.Forms.TextBox
        Me.ABtn13ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn17Text = New System.Windows.Forms.TextBox
        Me.ABtn12ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn9Text = New System.Windows.Forms.TextBox
        Me.ABtn11ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn6Text = New System.Windows.Forms.TextBox
        Me.ABtn10ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn4Text = New System.Windows.Forms.TextBox
        Me.ABtn9ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn7Text = New System.Windows.Forms.TextBox
        Me.ABtn8ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn10Text = New System.Windows.Forms.TextBox
        Me.ABtn7ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn13Text = New System.Windows.Forms.TextBox
        Me.ABtn6ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn3Text = New System.Windows.Forms.TextBox
        Me.ABtn5ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn2Text = New System.Windows.Forms.TextBox
        Me.ABtn4ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn1Text = New System.Windows.Forms.TextBox
        Me.ABtn3ChkBox = New System.Windows.Forms.CheckBox
        Me.ABtn2ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtnGrpBox = New System.Windows.Forms.GroupBox
        Me.DBtn18Text = New System.Windows.Forms.TextBox
        Me.DbtnLabel = New System.Windows.Forms.Label
        Me.DBtn15Text = New System.Windows.Forms.TextBox
        Me.DBtn01ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn12Text = New System.Windows.Forms.TextBox
        Me.DBtn18ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn16Text = New System.Windows.Forms.TextBox
        Me.DBtn17ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn5Text = New System.Windows.Forms.TextBox
        Me.DBtn16ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn8Text = New System.Windows.Forms.TextBox
        Me.DBtn15ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn11Text = New System.Windows.Forms.TextBox
        Me.DBtn14ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn14Text = New System.Windows.Forms.TextBox
        Me.DBtn13ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn17Text = New System.Windows.Forms.TextBox
        Me.DBtn12ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn9Text = New System.Windows.Forms.TextBox
        Me.DBtn11ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn6Text = New System.Windows.Forms.TextBox
        Me.DBtn10ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn4Text = New System.Windows.Forms.TextBox
        Me.DBtn09ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn7Text = New System.Windows.Forms.TextBox
        Me.DBtn08ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn10Text = New System.Windows.Forms.TextBox
        Me.DBtn07ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn13Text = New System.Windows.Forms.TextBox
        Me.DBtn06ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn3Text = New System.Windows.Forms.TextBox
        Me.DBtn05ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn2Text = New System.Windows.Forms.TextBox
        Me.DBtn04ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn1Text = New System.Windows.Forms.TextBox
        Me.DBtn03ChkBox = New System.Windows.Forms.CheckBox
        Me.DBtn02ChkBox = New System.Windows.Forms.CheckBox
        Me.TimerGrpBox = New System.Windows.Forms.GroupBox
        Me.MinLabel = New System.Windows.Forms.Label
        Me.SecondsLabel = New System.Windows.Forms.Label
        Me.timerMinVal = New System.Windows.Forms.TextBox
        Me.BtnTimerLabel = New System.Windows.Forms.Label
        Me.timerSecVal = New System.Windows.Forms.TextBox
        Me.TestLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.NullBtn = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.LedFlashGrpBox = New System.Windows.Forms.GroupBox
        Me.FlasherLabel = New System.Windows.Forms.Label
        Me.LedFlashOptions = New System.Windows.Forms.ListBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SirenTonesGrpBox = New System.Windows.Forms.GroupBox
        Me.SirenLabel = New System.Windows.Forms.Label
        Me.SirenOptions = New System.Windows.Forms.ListBox
        Me.SetBtnGrpBox = New System.Windows.Forms.GroupBox
        Me.BtnTypeLabel = New System.Windows.Forms.Label
        Me.StdMode = New System.Windows.Forms.RadioButton
        Me.ManMode = New System.Windows.Forms.RadioButton
        Me.ActBtnTab = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.InputGrpBox = New System.Windows.Forms.GroupBox
        Me.InputSelectBox = New System.Windows.Forms.ListBox
        Me.InputLabel = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripBtn = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripBtn = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripBtn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrgToolStripBtn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusBar = New System.Windows.Forms.ToolStripStatusLabel
        Me.Panel_9_18 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Panel_6_8 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Panel_19_21 = New System.Windows.Forms.Panel
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Panel_sirens = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.miniLight8 = New System.Windows.Forms.PictureBox
        Me.miniLight7 = New System.Windows.Forms.PictureBox
        Me.miniLight6 = New System.Windows.Forms.PictureBox
        Me.miniLight5 = New System.Windows.Forms.PictureBox
        Me.miniLight4 = New System.Windows.Forms.PictureBox
        Me.miniLight3 = New System.Windows.Forms.PictureBox
        Me.miniLight2 = New System.Windows.Forms.PictureBox
        Me.miniLight1 = New System.Windows.Forms.PictureBox
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage3.SuspendLayout()
        Me.PortsGrpBox.SuspendLayout()
        Me.ActBtnGrpBox.SuspendLayout()
        Me.DBtnGrpBox.SuspendLayout()
        Me.TimerGrpBox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.LedFlashGrpBox.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SirenTonesGrpBox.SuspendLayout()
        Me.SetBtnGrpBox.SuspendLayout()
        Me.ActBtnTab.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.InputGrpBox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel_9_18.SuspendLayout()
        Me.Panel_6_8.SuspendLayout()
        Me.Panel_19_21.SuspendLayout()
        Me.Panel_sirens.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage3.Controls.Add(Me.clearAllBtn)
        Me.TabPage3.Controls.Add(Me.PortsGrpBox)
        Me.TabPage3.Controls.Add(Me.ActBtnGrpBox)
        Me.TabPage3.Controls.Add(Me.DBtnGrpBox)
        Me.TabPage3.Controls.Add(Me.TimerGrpBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 39)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(992, 264)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Buttons 9-18"
        '
        'clearAllBtn
        '
        Me.clearAllBtn.Location = New System.Drawing.Point(555, 232)
        Me.clearAllBtn.Name = "clearAllBtn"
        Me.clearAllBtn.Size = New System.Drawing.Size(80, 26)
        Me.clearAllBtn.TabIndex = 273
        Me.clearAllBtn.Text = "Clear All"
        Me.clearAllBtn.UseVisualStyleBackColor = True
        '
        'PortsGrpBox
        '
        Me.PortsGrpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PortsGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PortsGrpBox.Controls.Add(Me.Port12Text)
        Me.PortsGrpBox.Controls.Add(Me.Port12ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.portsLabel)
        Me.PortsGrpBox.Controls.Add(Me.Port11Text)
        Me.PortsGrpBox.Controls.Add(Me.Port11ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port10Text)
        Me.PortsGrpBox.Controls.Add(Me.Port10ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port9Text)
        Me.PortsGrpBox.Controls.Add(Me.Port8Text)
        Me.PortsGrpBox.Controls.Add(Me.Port8ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port14Text)
        Me.PortsGrpBox.Controls.Add(Me.Port7Text)
        Me.PortsGrpBox.Controls.Add(Me.Port13Text)
        Me.PortsGrpBox.Controls.Add(Me.Port6Text)
        Me.PortsGrpBox.Controls.Add(Me.Port5Text)
        Me.PortsGrpBox.Controls.Add(Me.Port7ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port4Text)
        Me.PortsGrpBox.Controls.Add(Me.Port1Text)
        Me.PortsGrpBox.Controls.Add(Me.Port3Text)
        Me.PortsGrpBox.Controls.Add(Me.Port1ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port6ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port2Text)
        Me.PortsGrpBox.Controls.Add(Me.Port5ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port9ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port4ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port13ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port14ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port3ChkBox)
        Me.PortsGrpBox.Controls.Add(Me.Port2ChkBox)
        Me.PortsGrpBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PortsGrpBox.Location = New System.Drawing.Point(229, 25)
        Me.PortsGrpBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PortsGrpBox.Name = "PortsGrpBox"
        Me.PortsGrpBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PortsGrpBox.Size = New System.Drawing.Size(217, 215)
        Me.PortsGrpBox.TabIndex = 270
        Me.PortsGrpBox.TabStop = False
        '
        'Port12Text
        '
        Me.Port12Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port12Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port12Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port12Text.Location = New System.Drawing.Point(135, 154)
        Me.Port12Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port12Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port12Text.MaxLength = 15
        Me.Port12Text.Name = "Port12Text"
        Me.Port12Text.ReadOnly = True
        Me.Port12Text.Size = New System.Drawing.Size(68, 17)
        Me.Port12Text.TabIndex = 83
        Me.Port12Text.Text = "Output 12"
        '
        'Port12ChkBox
        '
        Me.Port12ChkBox.AutoSize = True
        Me.Port12ChkBox.Location = New System.Drawing.Point(114, 154)
        Me.Port12ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port12ChkBox.Name = "Port12ChkBox"
        Me.Port12ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port12ChkBox.TabIndex = 39
        Me.Port12ChkBox.UseVisualStyleBackColor = True
        '
        'portsLabel
        '
        Me.portsLabel.AutoSize = True
        Me.portsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portsLabel.ForeColor = System.Drawing.Color.Red
        Me.portsLabel.Location = New System.Drawing.Point(63, -1)
        Me.portsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.portsLabel.Name = "portsLabel"
        Me.portsLabel.Size = New System.Drawing.Size(88, 20)
        Me.portsLabel.TabIndex = 6
        Me.portsLabel.Text = "Set Ports"
        '
        'Port11Text
        '
        Me.Port11Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port11Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port11Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port11Text.Location = New System.Drawing.Point(35, 155)
        Me.Port11Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port11Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port11Text.MaxLength = 15
        Me.Port11Text.Name = "Port11Text"
        Me.Port11Text.ReadOnly = True
        Me.Port11Text.Size = New System.Drawing.Size(67, 17)
        Me.Port11Text.TabIndex = 81
        Me.Port11Text.Text = "Output 11"
        '
        'Port11ChkBox
        '
        Me.Port11ChkBox.AutoSize = True
        Me.Port11ChkBox.Location = New System.Drawing.Point(14, 155)
        Me.Port11ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port11ChkBox.Name = "Port11ChkBox"
        Me.Port11ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port11ChkBox.TabIndex = 41
        Me.Port11ChkBox.UseVisualStyleBackColor = True
        '
        'Port10Text
        '
        Me.Port10Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port10Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port10Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port10Text.Location = New System.Drawing.Point(133, 129)
        Me.Port10Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port10Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port10Text.MaxLength = 15
        Me.Port10Text.Name = "Port10Text"
        Me.Port10Text.ReadOnly = True
        Me.Port10Text.Size = New System.Drawing.Size(69, 17)
        Me.Port10Text.TabIndex = 82
        Me.Port10Text.Text = "Output 10"
        '
        'Port10ChkBox
        '
        Me.Port10ChkBox.AutoSize = True
        Me.Port10ChkBox.Location = New System.Drawing.Point(114, 130)
        Me.Port10ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port10ChkBox.Name = "Port10ChkBox"
        Me.Port10ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port10ChkBox.TabIndex = 42
        Me.Port10ChkBox.UseVisualStyleBackColor = True
        '
        'Port9Text
        '
        Me.Port9Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port9Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port9Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port9Text.Location = New System.Drawing.Point(36, 129)
        Me.Port9Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port9Text.MaximumSize = New System.Drawing.Size(125, 20)
        Me.Port9Text.MaxLength = 15
        Me.Port9Text.MinimumSize = New System.Drawing.Size(72, 15)
        Me.Port9Text.Name = "Port9Text"
        Me.Port9Text.ReadOnly = True
        Me.Port9Text.Size = New System.Drawing.Size(72, 18)
        Me.Port9Text.TabIndex = 86
        Me.Port9Text.Text = "Output 9"
        '
        'Port8Text
        '
        Me.Port8Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port8Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port8Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port8Text.Location = New System.Drawing.Point(135, 105)
        Me.Port8Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port8Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port8Text.MaxLength = 15
        Me.Port8Text.Name = "Port8Text"
        Me.Port8Text.ReadOnly = True
        Me.Port8Text.Size = New System.Drawing.Size(61, 17)
        Me.Port8Text.TabIndex = 80
        Me.Port8Text.Text = "Output 8"
        '
        'Port8ChkBox
        '
        Me.Port8ChkBox.AutoSize = True
        Me.Port8ChkBox.Location = New System.Drawing.Point(114, 106)
        Me.Port8ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port8ChkBox.Name = "Port8ChkBox"
        Me.Port8ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port8ChkBox.TabIndex = 43
        Me.Port8ChkBox.UseVisualStyleBackColor = True
        '
        'Port14Text
        '
        Me.Port14Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port14Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port14Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port14Text.Location = New System.Drawing.Point(137, 178)
        Me.Port14Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port14Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port14Text.MaxLength = 15
        Me.Port14Text.MinimumSize = New System.Drawing.Size(72, 15)
        Me.Port14Text.Name = "Port14Text"
        Me.Port14Text.ReadOnly = True
        Me.Port14Text.Size = New System.Drawing.Size(72, 17)
        Me.Port14Text.TabIndex = 85
        Me.Port14Text.Text = "Output 14"
        '
        'Port7Text
        '
        Me.Port7Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port7Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port7Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port7Text.Location = New System.Drawing.Point(37, 104)
        Me.Port7Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port7Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port7Text.MaxLength = 15
        Me.Port7Text.Name = "Port7Text"
        Me.Port7Text.ReadOnly = True
        Me.Port7Text.Size = New System.Drawing.Size(61, 17)
        Me.Port7Text.TabIndex = 79
        Me.Port7Text.Text = "Output 7"
        '
        'Port13Text
        '
        Me.Port13Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port13Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port13Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port13Text.Location = New System.Drawing.Point(38, 180)
        Me.Port13Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port13Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port13Text.MaxLength = 15
        Me.Port13Text.MinimumSize = New System.Drawing.Size(72, 15)
        Me.Port13Text.Name = "Port13Text"
        Me.Port13Text.ReadOnly = True
        Me.Port13Text.Size = New System.Drawing.Size(72, 17)
        Me.Port13Text.TabIndex = 74
        Me.Port13Text.Text = "Output 13"
        '
        'Port6Text
        '
        Me.Port6Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port6Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port6Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port6Text.Location = New System.Drawing.Point(135, 80)
        Me.Port6Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port6Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port6Text.MaxLength = 15
        Me.Port6Text.Name = "Port6Text"
        Me.Port6Text.ReadOnly = True
        Me.Port6Text.Size = New System.Drawing.Size(61, 17)
        Me.Port6Text.TabIndex = 78
        Me.Port6Text.Text = "Output 6"
        '
        'Port5Text
        '
        Me.Port5Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port5Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port5Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port5Text.Location = New System.Drawing.Point(37, 78)
        Me.Port5Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port5Text.MaximumSize = New System.Drawing.Size(98, 20)
        Me.Port5Text.MaxLength = 15
        Me.Port5Text.MinimumSize = New System.Drawing.Size(72, 15)
        Me.Port5Text.Name = "Port5Text"
        Me.Port5Text.ReadOnly = True
        Me.Port5Text.Size = New System.Drawing.Size(72, 18)
        Me.Port5Text.TabIndex = 68
        Me.Port5Text.Text = "Output 5"
        '
        'Port7ChkBox
        '
        Me.Port7ChkBox.AutoSize = True
        Me.Port7ChkBox.Location = New System.Drawing.Point(14, 104)
        Me.Port7ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port7ChkBox.Name = "Port7ChkBox"
        Me.Port7ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port7ChkBox.TabIndex = 40
        Me.Port7ChkBox.UseVisualStyleBackColor = True
        '
        'Port4Text
        '
        Me.Port4Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port4Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port4Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port4Text.Location = New System.Drawing.Point(135, 55)
        Me.Port4Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port4Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port4Text.MaxLength = 15
        Me.Port4Text.Name = "Port4Text"
        Me.Port4Text.ReadOnly = True
        Me.Port4Text.Size = New System.Drawing.Size(61, 17)
        Me.Port4Text.TabIndex = 77
        Me.Port4Text.Text = "Output 4"
        '
        'Port1Text
        '
        Me.Port1Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port1Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port1Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port1Text.Location = New System.Drawing.Point(36, 26)
        Me.Port1Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port1Text.MaxLength = 30
        Me.Port1Text.Name = "Port1Text"
        Me.Port1Text.ReadOnly = True
        Me.Port1Text.Size = New System.Drawing.Size(70, 18)
        Me.Port1Text.TabIndex = 64
        Me.Port1Text.Text = "Output 1"
        '
        'Port3Text
        '
        Me.Port3Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port3Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port3Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port3Text.Location = New System.Drawing.Point(35, 53)
        Me.Port3Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port3Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port3Text.MaxLength = 15
        Me.Port3Text.Name = "Port3Text"
        Me.Port3Text.ReadOnly = True
        Me.Port3Text.Size = New System.Drawing.Size(61, 17)
        Me.Port3Text.TabIndex = 76
        Me.Port3Text.Text = "Output 3"
        '
        'Port1ChkBox
        '
        Me.Port1ChkBox.Location = New System.Drawing.Point(14, 27)
        Me.Port1ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port1ChkBox.Name = "Port1ChkBox"
        Me.Port1ChkBox.Size = New System.Drawing.Size(20, 20)
        Me.Port1ChkBox.TabIndex = 34
        Me.Port1ChkBox.UseVisualStyleBackColor = True
        '
        'Port6ChkBox
        '
        Me.Port6ChkBox.AutoSize = True
        Me.Port6ChkBox.Location = New System.Drawing.Point(114, 80)
        Me.Port6ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port6ChkBox.Name = "Port6ChkBox"
        Me.Port6ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port6ChkBox.TabIndex = 38
        Me.Port6ChkBox.UseVisualStyleBackColor = True
        '
        'Port2Text
        '
        Me.Port2Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Port2Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Port2Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port2Text.Location = New System.Drawing.Point(135, 27)
        Me.Port2Text.Margin = New System.Windows.Forms.Padding(4)
        Me.Port2Text.MaximumSize = New System.Drawing.Size(72, 17)
        Me.Port2Text.MaxLength = 15
        Me.Port2Text.Name = "Port2Text"
        Me.Port2Text.ReadOnly = True
        Me.Port2Text.Size = New System.Drawing.Size(61, 17)
        Me.Port2Text.TabIndex = 75
        Me.Port2Text.Text = "Output 2"
        '
        'Port5ChkBox
        '
        Me.Port5ChkBox.AutoSize = True
        Me.Port5ChkBox.Location = New System.Drawing.Point(14, 79)
        Me.Port5ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port5ChkBox.Name = "Port5ChkBox"
        Me.Port5ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port5ChkBox.TabIndex = 38
        Me.Port5ChkBox.UseVisualStyleBackColor = True
        '
        'Port9ChkBox
        '
        Me.Port9ChkBox.AutoSize = True
        Me.Port9ChkBox.Location = New System.Drawing.Point(14, 128)
        Me.Port9ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port9ChkBox.Name = "Port9ChkBox"
        Me.Port9ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port9ChkBox.TabIndex = 43
        Me.Port9ChkBox.UseVisualStyleBackColor = True
        '
        'Port4ChkBox
        '
        Me.Port4ChkBox.AutoSize = True
        Me.Port4ChkBox.Location = New System.Drawing.Point(114, 54)
        Me.Port4ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port4ChkBox.Name = "Port4ChkBox"
        Me.Port4ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port4ChkBox.TabIndex = 37
        Me.Port4ChkBox.UseVisualStyleBackColor = True
        '
        'Port13ChkBox
        '
        Me.Port13ChkBox.AutoSize = True
        Me.Port13ChkBox.Location = New System.Drawing.Point(14, 180)
        Me.Port13ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port13ChkBox.Name = "Port13ChkBox"
        Me.Port13ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port13ChkBox.TabIndex = 49
        Me.Port13ChkBox.UseVisualStyleBackColor = True
        '
        'Port14ChkBox
        '
        Me.Port14ChkBox.AutoSize = True
        Me.Port14ChkBox.Location = New System.Drawing.Point(114, 178)
        Me.Port14ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port14ChkBox.Name = "Port14ChkBox"
        Me.Port14ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port14ChkBox.TabIndex = 48
        Me.Port14ChkBox.UseVisualStyleBackColor = True
        '
        'Port3ChkBox
        '
        Me.Port3ChkBox.AutoSize = True
        Me.Port3ChkBox.Location = New System.Drawing.Point(14, 53)
        Me.Port3ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port3ChkBox.Name = "Port3ChkBox"
        Me.Port3ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port3ChkBox.TabIndex = 36
        Me.Port3ChkBox.UseVisualStyleBackColor = True
        '
        'Port2ChkBox
        '
        Me.Port2ChkBox.AutoSize = True
        Me.Port2ChkBox.Location = New System.Drawing.Point(114, 28)
        Me.Port2ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Port2ChkBox.Name = "Port2ChkBox"
        Me.Port2ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.Port2ChkBox.TabIndex = 35
        Me.Port2ChkBox.UseVisualStyleBackColor = True
        '
        'ActBtnGrpBox
        '
        Me.ActBtnGrpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ActBtnGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ActBtnGrpBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn18Text)
        Me.ActBtnGrpBox.Controls.Add(Me.BtnLabel)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn15Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn1ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn12Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn18ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn16Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn17ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn5Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn16ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn8Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn15ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn11Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn14ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn14Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn13ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn17Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn12ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn9Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn11ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn6Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn10ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn4Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn9ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn7Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn8ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn10Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn7ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn13Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn6ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn3Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn5ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn2Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn4ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn1Text)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn3ChkBox)
        Me.ActBtnGrpBox.Controls.Add(Me.ABtn2ChkBox)
        Me.ActBtnGrpBox.Location = New System.Drawing.Point(461, 25)
        Me.ActBtnGrpBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ActBtnGrpBox.Name = "ActBtnGrpBox"
        Me.ActBtnGrpBox.Padding = New System.Windows.Forms.Padding(4)
        Me.ActBtnGrpBox.Size = New System.Drawing.Size(254, 202)
        Me.ActBtnGrpBox.TabIndex = 271
        Me.ActBtnGrpBox.TabStop = False
        '
        'ABtn18Text
        '
        Me.ABtn18Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn18Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn18Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn18Text.Location = New System.Drawing.Point(201, 169)
        Me.ABtn18Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn18Text.Name = "ABtn18Text"
        Me.ABtn18Text.ReadOnly = True
        Me.ABtn18Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn18Text.TabIndex = 119
        Me.ABtn18Text.Text = "Btn 18"
        '
        'BtnLabel
        '
        Me.BtnLabel.AutoSize = True
        Me.BtnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLabel.ForeColor = System.Drawing.Color.Red
        Me.BtnLabel.Location = New System.Drawing.Point(69, -1)
        Me.BtnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BtnLabel.Name = "BtnLabel"
        Me.BtnLabel.Size = New System.Drawing.Size(127, 20)
        Me.BtnLabel.TabIndex = 6
        Me.BtnLabel.Text = "Assign Button"
        '
        'ABtn15Text
        '
        Me.ABtn15Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn15Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn15Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn15Text.Location = New System.Drawing.Point(201, 142)
        Me.ABtn15Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn15Text.Name = "ABtn15Text"
        Me.ABtn15Text.ReadOnly = True
        Me.ABtn15Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn15Text.TabIndex = 118
        Me.ABtn15Text.Text = "Btn 15"
        '
        'ABtn1ChkBox
        '
        Me.ABtn1ChkBox.AutoSize = True
        Me.ABtn1ChkBox.Location = New System.Drawing.Point(16, 28)
        Me.ABtn1ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn1ChkBox.Name = "ABtn1ChkBox"
        Me.ABtn1ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn1ChkBox.TabIndex = 84
        Me.ABtn1ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn12Text
        '
        Me.ABtn12Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn12Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn12Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn12Text.Location = New System.Drawing.Point(201, 115)
        Me.ABtn12Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn12Text.Name = "ABtn12Text"
        Me.ABtn12Text.ReadOnly = True
        Me.ABtn12Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn12Text.TabIndex = 117
        Me.ABtn12Text.Text = "Btn 12"
        '
        'ABtn18ChkBox
        '
        Me.ABtn18ChkBox.AutoSize = True
        Me.ABtn18ChkBox.Location = New System.Drawing.Point(179, 171)
        Me.ABtn18ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn18ChkBox.Name = "ABtn18ChkBox"
        Me.ABtn18ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn18ChkBox.TabIndex = 95
        Me.ABtn18ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn16Text
        '
        Me.ABtn16Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn16Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn16Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn16Text.Location = New System.Drawing.Point(39, 171)
        Me.ABtn16Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn16Text.Name = "ABtn16Text"
        Me.ABtn16Text.ReadOnly = True
        Me.ABtn16Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn16Text.TabIndex = 116
        Me.ABtn16Text.Text = "Btn 16"
        '
        'ABtn17ChkBox
        '
        Me.ABtn17ChkBox.AutoSize = True
        Me.ABtn17ChkBox.Location = New System.Drawing.Point(98, 171)
        Me.ABtn17ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn17ChkBox.Name = "ABtn17ChkBox"
        Me.ABtn17ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn17ChkBox.TabIndex = 96
        Me.ABtn17ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn5Text
        '
        Me.ABtn5Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn5Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn5Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn5Text.Location = New System.Drawing.Point(121, 55)
        Me.ABtn5Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn5Text.Name = "ABtn5Text"
        Me.ABtn5Text.ReadOnly = True
        Me.ABtn5Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn5Text.TabIndex = 115
        Me.ABtn5Text.Text = "Btn 5"
        '
        'ABtn16ChkBox
        '
        Me.ABtn16ChkBox.AutoSize = True
        Me.ABtn16ChkBox.Location = New System.Drawing.Point(16, 171)
        Me.ABtn16ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn16ChkBox.Name = "ABtn16ChkBox"
        Me.ABtn16ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn16ChkBox.TabIndex = 100
        Me.ABtn16ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn8Text
        '
        Me.ABtn8Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn8Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn8Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn8Text.Location = New System.Drawing.Point(121, 85)
        Me.ABtn8Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn8Text.Name = "ABtn8Text"
        Me.ABtn8Text.ReadOnly = True
        Me.ABtn8Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn8Text.TabIndex = 114
        Me.ABtn8Text.Text = "Btn 8"
        '
        'ABtn15ChkBox
        '
        Me.ABtn15ChkBox.AutoSize = True
        Me.ABtn15ChkBox.Location = New System.Drawing.Point(179, 144)
        Me.ABtn15ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn15ChkBox.Name = "ABtn15ChkBox"
        Me.ABtn15ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn15ChkBox.TabIndex = 101
        Me.ABtn15ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn11Text
        '
        Me.ABtn11Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn11Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn11Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn11Text.Location = New System.Drawing.Point(121, 115)
        Me.ABtn11Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn11Text.Name = "ABtn11Text"
        Me.ABtn11Text.ReadOnly = True
        Me.ABtn11Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn11Text.TabIndex = 113
        Me.ABtn11Text.Text = "Btn 11"
        '
        'ABtn14ChkBox
        '
        Me.ABtn14ChkBox.AutoSize = True
        Me.ABtn14ChkBox.Location = New System.Drawing.Point(98, 144)
        Me.ABtn14ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn14ChkBox.Name = "ABtn14ChkBox"
        Me.ABtn14ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn14ChkBox.TabIndex = 97
        Me.ABtn14ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn14Text
        '
        Me.ABtn14Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn14Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn14Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn14Text.Location = New System.Drawing.Point(121, 142)
        Me.ABtn14Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn14Text.Name = "ABtn14Text"
        Me.ABtn14Text.ReadOnly = True
        Me.ABtn14Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn14Text.TabIndex = 112
        Me.ABtn14Text.Text = "Btn 14"
        '
        'ABtn13ChkBox
        '
        Me.ABtn13ChkBox.AutoSize = True
        Me.ABtn13ChkBox.Location = New System.Drawing.Point(16, 144)
        Me.ABtn13ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn13ChkBox.Name = "ABtn13ChkBox"
        Me.ABtn13ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn13ChkBox.TabIndex = 99
        Me.ABtn13ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn17Text
        '
        Me.ABtn17Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn17Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn17Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn17Text.Location = New System.Drawing.Point(121, 169)
        Me.ABtn17Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn17Text.Name = "ABtn17Text"
        Me.ABtn17Text.ReadOnly = True
        Me.ABtn17Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn17Text.TabIndex = 111
        Me.ABtn17Text.Text = "Btn 17"
        '
        'ABtn12ChkBox
        '
        Me.ABtn12ChkBox.AutoSize = True
        Me.ABtn12ChkBox.Location = New System.Drawing.Point(179, 117)
        Me.ABtn12ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn12ChkBox.Name = "ABtn12ChkBox"
        Me.ABtn12ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn12ChkBox.TabIndex = 98
        Me.ABtn12ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn9Text
        '
        Me.ABtn9Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn9Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn9Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn9Text.Location = New System.Drawing.Point(201, 85)
        Me.ABtn9Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn9Text.Name = "ABtn9Text"
        Me.ABtn9Text.ReadOnly = True
        Me.ABtn9Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn9Text.TabIndex = 110
        Me.ABtn9Text.Text = "Btn 9"
        '
        'ABtn11ChkBox
        '
        Me.ABtn11ChkBox.AutoSize = True
        Me.ABtn11ChkBox.Location = New System.Drawing.Point(98, 117)
        Me.ABtn11ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn11ChkBox.Name = "ABtn11ChkBox"
        Me.ABtn11ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn11ChkBox.TabIndex = 94
        Me.ABtn11ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn6Text
        '
        Me.ABtn6Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn6Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn6Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn6Text.Location = New System.Drawing.Point(201, 55)
        Me.ABtn6Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn6Text.Name = "ABtn6Text"
        Me.ABtn6Text.ReadOnly = True
        Me.ABtn6Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn6Text.TabIndex = 109
        Me.ABtn6Text.Text = "Btn 6"
        '
        'ABtn10ChkBox
        '
        Me.ABtn10ChkBox.AutoSize = True
        Me.ABtn10ChkBox.Location = New System.Drawing.Point(16, 117)
        Me.ABtn10ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn10ChkBox.Name = "ABtn10ChkBox"
        Me.ABtn10ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn10ChkBox.TabIndex = 93
        Me.ABtn10ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn4Text
        '
        Me.ABtn4Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn4Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn4Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn4Text.Location = New System.Drawing.Point(39, 55)
        Me.ABtn4Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn4Text.Name = "ABtn4Text"
        Me.ABtn4Text.ReadOnly = True
        Me.ABtn4Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn4Text.TabIndex = 108
        Me.ABtn4Text.Text = "Btn 4"
        '
        'ABtn9ChkBox
        '
        Me.ABtn9ChkBox.AutoSize = True
        Me.ABtn9ChkBox.Location = New System.Drawing.Point(179, 86)
        Me.ABtn9ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn9ChkBox.Name = "ABtn9ChkBox"
        Me.ABtn9ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn9ChkBox.TabIndex = 92
        Me.ABtn9ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn7Text
        '
        Me.ABtn7Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn7Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn7Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn7Text.Location = New System.Drawing.Point(39, 85)
        Me.ABtn7Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn7Text.Name = "ABtn7Text"
        Me.ABtn7Text.ReadOnly = True
        Me.ABtn7Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn7Text.TabIndex = 107
        Me.ABtn7Text.Text = "Btn 7"
        '
        'ABtn8ChkBox
        '
        Me.ABtn8ChkBox.AutoSize = True
        Me.ABtn8ChkBox.Location = New System.Drawing.Point(98, 86)
        Me.ABtn8ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn8ChkBox.Name = "ABtn8ChkBox"
        Me.ABtn8ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn8ChkBox.TabIndex = 91
        Me.ABtn8ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn10Text
        '
        Me.ABtn10Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn10Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn10Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn10Text.Location = New System.Drawing.Point(39, 117)
        Me.ABtn10Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn10Text.Name = "ABtn10Text"
        Me.ABtn10Text.ReadOnly = True
        Me.ABtn10Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn10Text.TabIndex = 106
        Me.ABtn10Text.Text = "Btn 10"
        '
        'ABtn7ChkBox
        '
        Me.ABtn7ChkBox.AutoSize = True
        Me.ABtn7ChkBox.Location = New System.Drawing.Point(16, 86)
        Me.ABtn7ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn7ChkBox.Name = "ABtn7ChkBox"
        Me.ABtn7ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn7ChkBox.TabIndex = 90
        Me.ABtn7ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn13Text
        '
        Me.ABtn13Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn13Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn13Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn13Text.Location = New System.Drawing.Point(39, 142)
        Me.ABtn13Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn13Text.Name = "ABtn13Text"
        Me.ABtn13Text.ReadOnly = True
        Me.ABtn13Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn13Text.TabIndex = 105
        Me.ABtn13Text.Text = "Btn 13"
        '
        'ABtn6ChkBox
        '
        Me.ABtn6ChkBox.AutoSize = True
        Me.ABtn6ChkBox.Location = New System.Drawing.Point(179, 56)
        Me.ABtn6ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn6ChkBox.Name = "ABtn6ChkBox"
        Me.ABtn6ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn6ChkBox.TabIndex = 89
        Me.ABtn6ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn3Text
        '
        Me.ABtn3Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn3Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn3Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn3Text.Location = New System.Drawing.Point(201, 25)
        Me.ABtn3Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn3Text.Name = "ABtn3Text"
        Me.ABtn3Text.ReadOnly = True
        Me.ABtn3Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn3Text.TabIndex = 104
        Me.ABtn3Text.Text = "Btn 3"
        '
        'ABtn5ChkBox
        '
        Me.ABtn5ChkBox.AutoSize = True
        Me.ABtn5ChkBox.Location = New System.Drawing.Point(98, 56)
        Me.ABtn5ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn5ChkBox.Name = "ABtn5ChkBox"
        Me.ABtn5ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn5ChkBox.TabIndex = 88
        Me.ABtn5ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn2Text
        '
        Me.ABtn2Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn2Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn2Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn2Text.Location = New System.Drawing.Point(121, 27)
        Me.ABtn2Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn2Text.Name = "ABtn2Text"
        Me.ABtn2Text.ReadOnly = True
        Me.ABtn2Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn2Text.TabIndex = 103
        Me.ABtn2Text.Text = "Btn 2"
        '
        'ABtn4ChkBox
        '
        Me.ABtn4ChkBox.AutoSize = True
        Me.ABtn4ChkBox.Location = New System.Drawing.Point(16, 56)
        Me.ABtn4ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn4ChkBox.Name = "ABtn4ChkBox"
        Me.ABtn4ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn4ChkBox.TabIndex = 87
        Me.ABtn4ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn1Text
        '
        Me.ABtn1Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ABtn1Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ABtn1Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABtn1Text.Location = New System.Drawing.Point(39, 27)
        Me.ABtn1Text.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn1Text.Name = "ABtn1Text"
        Me.ABtn1Text.ReadOnly = True
        Me.ABtn1Text.Size = New System.Drawing.Size(45, 18)
        Me.ABtn1Text.TabIndex = 102
        Me.ABtn1Text.Text = "Btn 1"
        '
        'ABtn3ChkBox
        '
        Me.ABtn3ChkBox.AutoSize = True
        Me.ABtn3ChkBox.Location = New System.Drawing.Point(179, 28)
        Me.ABtn3ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn3ChkBox.Name = "ABtn3ChkBox"
        Me.ABtn3ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn3ChkBox.TabIndex = 86
        Me.ABtn3ChkBox.UseVisualStyleBackColor = True
        '
        'ABtn2ChkBox
        '
        Me.ABtn2ChkBox.AutoSize = True
        Me.ABtn2ChkBox.Location = New System.Drawing.Point(98, 28)
        Me.ABtn2ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ABtn2ChkBox.Name = "ABtn2ChkBox"
        Me.ABtn2ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.ABtn2ChkBox.TabIndex = 85
        Me.ABtn2ChkBox.UseVisualStyleBackColor = True
        '
        'DBtnGrpBox
        '
        Me.DBtnGrpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DBtnGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DBtnGrpBox.Controls.Add(Me.DBtn18Text)
        Me.DBtnGrpBox.Controls.Add(Me.DbtnLabel)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn15Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn01ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn12Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn18ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn16Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn17ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn5Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn16ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn8Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn15ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn11Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn14ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn14Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn13ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn17Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn12ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn9Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn11ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn6Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn10ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn4Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn09ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn7Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn08ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn10Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn07ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn13Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn06ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn3Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn05ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn2Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn04ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn1Text)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn03ChkBox)
        Me.DBtnGrpBox.Controls.Add(Me.DBtn02ChkBox)
        Me.DBtnGrpBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DBtnGrpBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DBtnGrpBox.Location = New System.Drawing.Point(729, 25)
        Me.DBtnGrpBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtnGrpBox.Name = "DBtnGrpBox"
        Me.DBtnGrpBox.Padding = New System.Windows.Forms.Padding(4)
        Me.DBtnGrpBox.Size = New System.Drawing.Size(251, 215)
        Me.DBtnGrpBox.TabIndex = 272
        Me.DBtnGrpBox.TabStop = False
        '
        'DBtn18Text
        '
        Me.DBtn18Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn18Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn18Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn18Text.Location = New System.Drawing.Point(198, 169)
        Me.DBtn18Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn18Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn18Text.MaxLength = 12
        Me.DBtn18Text.Name = "DBtn18Text"
        Me.DBtn18Text.ReadOnly = True
        Me.DBtn18Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn18Text.TabIndex = 119
        Me.DBtn18Text.Text = "Btn 18"
        '
        'DbtnLabel
        '
        Me.DbtnLabel.AutoSize = True
        Me.DbtnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbtnLabel.ForeColor = System.Drawing.Color.Red
        Me.DbtnLabel.Location = New System.Drawing.Point(56, -1)
        Me.DbtnLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DbtnLabel.Name = "DbtnLabel"
        Me.DbtnLabel.Size = New System.Drawing.Size(148, 20)
        Me.DbtnLabel.TabIndex = 6
        Me.DbtnLabel.Text = "Unassign Button"
        '
        'DBtn15Text
        '
        Me.DBtn15Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn15Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn15Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn15Text.Location = New System.Drawing.Point(198, 142)
        Me.DBtn15Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn15Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn15Text.MaxLength = 12
        Me.DBtn15Text.Name = "DBtn15Text"
        Me.DBtn15Text.ReadOnly = True
        Me.DBtn15Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn15Text.TabIndex = 118
        Me.DBtn15Text.Text = "Btn 15"
        '
        'DBtn01ChkBox
        '
        Me.DBtn01ChkBox.AutoSize = True
        Me.DBtn01ChkBox.Location = New System.Drawing.Point(12, 30)
        Me.DBtn01ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn01ChkBox.Name = "DBtn01ChkBox"
        Me.DBtn01ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn01ChkBox.TabIndex = 84
        Me.DBtn01ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn12Text
        '
        Me.DBtn12Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn12Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn12Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn12Text.Location = New System.Drawing.Point(198, 115)
        Me.DBtn12Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn12Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn12Text.MaxLength = 12
        Me.DBtn12Text.Name = "DBtn12Text"
        Me.DBtn12Text.ReadOnly = True
        Me.DBtn12Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn12Text.TabIndex = 117
        Me.DBtn12Text.Text = "Btn 12"
        '
        'DBtn18ChkBox
        '
        Me.DBtn18ChkBox.AutoSize = True
        Me.DBtn18ChkBox.Location = New System.Drawing.Point(176, 171)
        Me.DBtn18ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn18ChkBox.Name = "DBtn18ChkBox"
        Me.DBtn18ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn18ChkBox.TabIndex = 95
        Me.DBtn18ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn16Text
        '
        Me.DBtn16Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn16Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn16Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn16Text.Location = New System.Drawing.Point(35, 171)
        Me.DBtn16Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn16Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn16Text.MaxLength = 12
        Me.DBtn16Text.Name = "DBtn16Text"
        Me.DBtn16Text.ReadOnly = True
        Me.DBtn16Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn16Text.TabIndex = 116
        Me.DBtn16Text.Text = "Btn 16"
        '
        'DBtn17ChkBox
        '
        Me.DBtn17ChkBox.AutoSize = True
        Me.DBtn17ChkBox.Location = New System.Drawing.Point(93, 171)
        Me.DBtn17ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn17ChkBox.Name = "DBtn17ChkBox"
        Me.DBtn17ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn17ChkBox.TabIndex = 96
        Me.DBtn17ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn5Text
        '
        Me.DBtn5Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn5Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn5Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn5Text.Location = New System.Drawing.Point(116, 55)
        Me.DBtn5Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn5Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn5Text.MaxLength = 12
        Me.DBtn5Text.Name = "DBtn5Text"
        Me.DBtn5Text.ReadOnly = True
        Me.DBtn5Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn5Text.TabIndex = 115
        Me.DBtn5Text.Text = "Btn 5"
        '
        'DBtn16ChkBox
        '
        Me.DBtn16ChkBox.AutoSize = True
        Me.DBtn16ChkBox.Location = New System.Drawing.Point(12, 173)
        Me.DBtn16ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn16ChkBox.Name = "DBtn16ChkBox"
        Me.DBtn16ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn16ChkBox.TabIndex = 100
        Me.DBtn16ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn8Text
        '
        Me.DBtn8Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn8Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn8Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn8Text.Location = New System.Drawing.Point(116, 85)
        Me.DBtn8Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn8Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn8Text.MaxLength = 12
        Me.DBtn8Text.Name = "DBtn8Text"
        Me.DBtn8Text.ReadOnly = True
        Me.DBtn8Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn8Text.TabIndex = 114
        Me.DBtn8Text.Text = "Btn 8"
        '
        'DBtn15ChkBox
        '
        Me.DBtn15ChkBox.AutoSize = True
        Me.DBtn15ChkBox.Location = New System.Drawing.Point(176, 144)
        Me.DBtn15ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn15ChkBox.Name = "DBtn15ChkBox"
        Me.DBtn15ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn15ChkBox.TabIndex = 101
        Me.DBtn15ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn11Text
        '
        Me.DBtn11Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn11Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn11Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn11Text.Location = New System.Drawing.Point(116, 115)
        Me.DBtn11Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn11Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn11Text.MaxLength = 12
        Me.DBtn11Text.Name = "DBtn11Text"
        Me.DBtn11Text.ReadOnly = True
        Me.DBtn11Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn11Text.TabIndex = 113
        Me.DBtn11Text.Text = "Btn 11"
        '
        'DBtn14ChkBox
        '
        Me.DBtn14ChkBox.AutoSize = True
        Me.DBtn14ChkBox.Location = New System.Drawing.Point(93, 144)
        Me.DBtn14ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn14ChkBox.Name = "DBtn14ChkBox"
        Me.DBtn14ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn14ChkBox.TabIndex = 97
        Me.DBtn14ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn14Text
        '
        Me.DBtn14Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn14Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn14Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn14Text.Location = New System.Drawing.Point(116, 142)
        Me.DBtn14Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn14Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn14Text.MaxLength = 12
        Me.DBtn14Text.Name = "DBtn14Text"
        Me.DBtn14Text.ReadOnly = True
        Me.DBtn14Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn14Text.TabIndex = 112
        Me.DBtn14Text.Text = "Btn 14"
        '
        'DBtn13ChkBox
        '
        Me.DBtn13ChkBox.AutoSize = True
        Me.DBtn13ChkBox.Location = New System.Drawing.Point(12, 146)
        Me.DBtn13ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn13ChkBox.Name = "DBtn13ChkBox"
        Me.DBtn13ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn13ChkBox.TabIndex = 99
        Me.DBtn13ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn17Text
        '
        Me.DBtn17Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn17Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn17Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn17Text.Location = New System.Drawing.Point(116, 169)
        Me.DBtn17Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn17Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn17Text.MaxLength = 12
        Me.DBtn17Text.Name = "DBtn17Text"
        Me.DBtn17Text.ReadOnly = True
        Me.DBtn17Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn17Text.TabIndex = 111
        Me.DBtn17Text.Text = "Btn 17"
        '
        'DBtn12ChkBox
        '
        Me.DBtn12ChkBox.AutoSize = True
        Me.DBtn12ChkBox.Location = New System.Drawing.Point(176, 117)
        Me.DBtn12ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn12ChkBox.Name = "DBtn12ChkBox"
        Me.DBtn12ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn12ChkBox.TabIndex = 98
        Me.DBtn12ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn9Text
        '
        Me.DBtn9Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn9Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn9Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn9Text.Location = New System.Drawing.Point(198, 85)
        Me.DBtn9Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn9Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn9Text.MaxLength = 12
        Me.DBtn9Text.Name = "DBtn9Text"
        Me.DBtn9Text.ReadOnly = True
        Me.DBtn9Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn9Text.TabIndex = 110
        Me.DBtn9Text.Text = "Btn 9"
        '
        'DBtn11ChkBox
        '
        Me.DBtn11ChkBox.AutoSize = True
        Me.DBtn11ChkBox.Location = New System.Drawing.Point(93, 117)
        Me.DBtn11ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn11ChkBox.Name = "DBtn11ChkBox"
        Me.DBtn11ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn11ChkBox.TabIndex = 94
        Me.DBtn11ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn6Text
        '
        Me.DBtn6Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn6Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn6Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn6Text.Location = New System.Drawing.Point(198, 55)
        Me.DBtn6Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn6Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn6Text.MaxLength = 12
        Me.DBtn6Text.Name = "DBtn6Text"
        Me.DBtn6Text.ReadOnly = True
        Me.DBtn6Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn6Text.TabIndex = 109
        Me.DBtn6Text.Text = "Btn 6"
        '
        'DBtn10ChkBox
        '
        Me.DBtn10ChkBox.AutoSize = True
        Me.DBtn10ChkBox.Location = New System.Drawing.Point(12, 119)
        Me.DBtn10ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn10ChkBox.Name = "DBtn10ChkBox"
        Me.DBtn10ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn10ChkBox.TabIndex = 93
        Me.DBtn10ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn4Text
        '
        Me.DBtn4Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn4Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn4Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn4Text.Location = New System.Drawing.Point(35, 55)
        Me.DBtn4Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn4Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn4Text.MaxLength = 12
        Me.DBtn4Text.Name = "DBtn4Text"
        Me.DBtn4Text.ReadOnly = True
        Me.DBtn4Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn4Text.TabIndex = 108
        Me.DBtn4Text.Text = "Btn 4"
        '
        'DBtn09ChkBox
        '
        Me.DBtn09ChkBox.AutoSize = True
        Me.DBtn09ChkBox.Location = New System.Drawing.Point(176, 86)
        Me.DBtn09ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn09ChkBox.Name = "DBtn09ChkBox"
        Me.DBtn09ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn09ChkBox.TabIndex = 92
        Me.DBtn09ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn7Text
        '
        Me.DBtn7Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn7Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn7Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn7Text.Location = New System.Drawing.Point(35, 85)
        Me.DBtn7Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn7Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn7Text.MaxLength = 12
        Me.DBtn7Text.Name = "DBtn7Text"
        Me.DBtn7Text.ReadOnly = True
        Me.DBtn7Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn7Text.TabIndex = 107
        Me.DBtn7Text.Text = "Btn 7"
        '
        'DBtn08ChkBox
        '
        Me.DBtn08ChkBox.AutoSize = True
        Me.DBtn08ChkBox.Location = New System.Drawing.Point(93, 86)
        Me.DBtn08ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn08ChkBox.Name = "DBtn08ChkBox"
        Me.DBtn08ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn08ChkBox.TabIndex = 91
        Me.DBtn08ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn10Text
        '
        Me.DBtn10Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn10Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn10Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn10Text.Location = New System.Drawing.Point(35, 117)
        Me.DBtn10Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn10Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn10Text.MaxLength = 12
        Me.DBtn10Text.Name = "DBtn10Text"
        Me.DBtn10Text.ReadOnly = True
        Me.DBtn10Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn10Text.TabIndex = 106
        Me.DBtn10Text.Text = "Btn 10"
        '
        'DBtn07ChkBox
        '
        Me.DBtn07ChkBox.AutoSize = True
        Me.DBtn07ChkBox.Location = New System.Drawing.Point(12, 88)
        Me.DBtn07ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn07ChkBox.Name = "DBtn07ChkBox"
        Me.DBtn07ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn07ChkBox.TabIndex = 90
        Me.DBtn07ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn13Text
        '
        Me.DBtn13Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn13Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn13Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn13Text.Location = New System.Drawing.Point(35, 142)
        Me.DBtn13Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn13Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn13Text.MaxLength = 12
        Me.DBtn13Text.Name = "DBtn13Text"
        Me.DBtn13Text.ReadOnly = True
        Me.DBtn13Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn13Text.TabIndex = 105
        Me.DBtn13Text.Text = "Btn 13"
        '
        'DBtn06ChkBox
        '
        Me.DBtn06ChkBox.AutoSize = True
        Me.DBtn06ChkBox.Location = New System.Drawing.Point(176, 56)
        Me.DBtn06ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn06ChkBox.Name = "DBtn06ChkBox"
        Me.DBtn06ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn06ChkBox.TabIndex = 89
        Me.DBtn06ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn3Text
        '
        Me.DBtn3Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn3Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn3Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn3Text.Location = New System.Drawing.Point(198, 25)
        Me.DBtn3Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn3Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn3Text.MaxLength = 12
        Me.DBtn3Text.Name = "DBtn3Text"
        Me.DBtn3Text.ReadOnly = True
        Me.DBtn3Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn3Text.TabIndex = 104
        Me.DBtn3Text.Text = "Btn 3"
        '
        'DBtn05ChkBox
        '
        Me.DBtn05ChkBox.AutoSize = True
        Me.DBtn05ChkBox.Location = New System.Drawing.Point(93, 56)
        Me.DBtn05ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn05ChkBox.Name = "DBtn05ChkBox"
        Me.DBtn05ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn05ChkBox.TabIndex = 88
        Me.DBtn05ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn2Text
        '
        Me.DBtn2Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn2Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn2Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn2Text.Location = New System.Drawing.Point(116, 27)
        Me.DBtn2Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn2Text.MaximumSize = New System.Drawing.Size(45, 15)
        Me.DBtn2Text.MaxLength = 12
        Me.DBtn2Text.Name = "DBtn2Text"
        Me.DBtn2Text.ReadOnly = True
        Me.DBtn2Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn2Text.TabIndex = 103
        Me.DBtn2Text.Text = "Btn 2"
        '
        'DBtn04ChkBox
        '
        Me.DBtn04ChkBox.AutoSize = True
        Me.DBtn04ChkBox.Location = New System.Drawing.Point(12, 58)
        Me.DBtn04ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn04ChkBox.Name = "DBtn04ChkBox"
        Me.DBtn04ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn04ChkBox.TabIndex = 87
        Me.DBtn04ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn1Text
        '
        Me.DBtn1Text.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DBtn1Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DBtn1Text.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBtn1Text.Location = New System.Drawing.Point(35, 27)
        Me.DBtn1Text.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn1Text.MaximumSize = New System.Drawing.Size(72, 15)
        Me.DBtn1Text.MaxLength = 12
        Me.DBtn1Text.Name = "DBtn1Text"
        Me.DBtn1Text.ReadOnly = True
        Me.DBtn1Text.Size = New System.Drawing.Size(45, 15)
        Me.DBtn1Text.TabIndex = 102
        Me.DBtn1Text.Text = "Btn 1"
        '
        'DBtn03ChkBox
        '
        Me.DBtn03ChkBox.AutoSize = True
        Me.DBtn03ChkBox.Location = New System.Drawing.Point(176, 28)
        Me.DBtn03ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn03ChkBox.Name = "DBtn03ChkBox"
        Me.DBtn03ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn03ChkBox.TabIndex = 86
        Me.DBtn03ChkBox.UseVisualStyleBackColor = True
        '
        'DBtn02ChkBox
        '
        Me.DBtn02ChkBox.AutoSize = True
        Me.DBtn02ChkBox.Location = New System.Drawing.Point(93, 28)
        Me.DBtn02ChkBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DBtn02ChkBox.Name = "DBtn02ChkBox"
        Me.DBtn02ChkBox.Size = New System.Drawing.Size(18, 17)
        Me.DBtn02ChkBox.TabIndex = 85
        Me.DBtn02ChkBox.UseVisualStyleBackColor = True
        '
        'TimerGrpBox
        '
        Me.TimerGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TimerGrpBox.Controls.Add(Me.MinLabel)
        Me.TimerGrpBox.Controls.Add(Me.SecondsLabel)
        Me.TimerGrpBox.Controls.Add(Me.timerMinVal)
        Me.TimerGrpBox.Controls.Add(Me.BtnTimerLabel)
        Me.TimerGrpBox.Controls.Add(Me.timerSecVal)
        Me.TimerGrpBox.Location = New System.Drawing.Point(11, 134)
        Me.TimerGrpBox.Name = "TimerGrpBox"
        Me.TimerGrpBox.Size = New System.Drawing.Size(205, 107)
        Me.TimerGrpBox.TabIndex = 269
        Me.TimerGrpBox.TabStop = False
        '
        'MinLabel
        '
        Me.MinLabel.AutoSize = True
        Me.MinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.MinLabel.Location = New System.Drawing.Point(11, 68)
        Me.MinLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MinLabel.Name = "MinLabel"
        Me.MinLabel.Size = New System.Drawing.Size(57, 17)
        Me.MinLabel.TabIndex = 96
        Me.MinLabel.Text = "Minutes"
        '
        'SecondsLabel
        '
        Me.SecondsLabel.AutoSize = True
        Me.SecondsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.SecondsLabel.Location = New System.Drawing.Point(11, 36)
        Me.SecondsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SecondsLabel.Name = "SecondsLabel"
        Me.SecondsLabel.Size = New System.Drawing.Size(63, 17)
        Me.SecondsLabel.TabIndex = 93
        Me.SecondsLabel.Text = "Seconds"
        '
        'timerMinVal
        '
        Me.timerMinVal.CausesValidation = False
        Me.timerMinVal.Location = New System.Drawing.Point(78, 65)
        Me.timerMinVal.Margin = New System.Windows.Forms.Padding(4)
        Me.timerMinVal.MaximumSize = New System.Drawing.Size(67, 22)
        Me.timerMinVal.MaxLength = 3
        Me.timerMinVal.MinimumSize = New System.Drawing.Size(67, 22)
        Me.timerMinVal.Name = "timerMinVal"
        Me.timerMinVal.Size = New System.Drawing.Size(67, 22)
        Me.timerMinVal.TabIndex = 95
        Me.timerMinVal.Tag = "0"
        '
        'BtnTimerLabel
        '
        Me.BtnTimerLabel.AutoSize = True
        Me.BtnTimerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTimerLabel.ForeColor = System.Drawing.Color.Red
        Me.BtnTimerLabel.Location = New System.Drawing.Point(29, -1)
        Me.BtnTimerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BtnTimerLabel.Name = "BtnTimerLabel"
        Me.BtnTimerLabel.Size = New System.Drawing.Size(152, 20)
        Me.BtnTimerLabel.TabIndex = 268
        Me.BtnTimerLabel.Text = "Set Button Timer"
        '
        'timerSecVal
        '
        Me.timerSecVal.CausesValidation = False
        Me.timerSecVal.Location = New System.Drawing.Point(78, 32)
        Me.timerSecVal.Margin = New System.Windows.Forms.Padding(4)
        Me.timerSecVal.MaximumSize = New System.Drawing.Size(67, 22)
        Me.timerSecVal.MaxLength = 3
        Me.timerSecVal.MinimumSize = New System.Drawing.Size(67, 22)
        Me.timerSecVal.Name = "timerSecVal"
        Me.timerSecVal.Size = New System.Drawing.Size(67, 22)
        Me.timerSecVal.TabIndex = 90
        Me.timerSecVal.Tag = "0"
        '
        'TestLabel
        '
        Me.TestLabel.AutoSize = True
        Me.TestLabel.Location = New System.Drawing.Point(701, 104)
        Me.TestLabel.Name = "TestLabel"
        Me.TestLabel.Size = New System.Drawing.Size(0, 17)
        Me.TestLabel.TabIndex = 121
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.NullBtn)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.LedFlashGrpBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(992, 264)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Buttons 6-8"
        '
        'NullBtn
        '
        Me.NullBtn.Enabled = False
        Me.NullBtn.Location = New System.Drawing.Point(98, 10)
        Me.NullBtn.Name = "NullBtn"
        Me.NullBtn.Size = New System.Drawing.Size(75, 23)
        Me.NullBtn.TabIndex = 258
        Me.NullBtn.Text = "Null Btn"
        Me.NullBtn.UseVisualStyleBackColor = True
        Me.NullBtn.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Controls.Add(Me.Button29)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.Button28)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Button27)
        Me.Panel2.Controls.Add(Me.Button25)
        Me.Panel2.Controls.Add(Me.Button26)
        Me.Panel2.Location = New System.Drawing.Point(7, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(82, 246)
        Me.Panel2.TabIndex = 257
        '
        'Button22
        '
        Me.Button22.Enabled = False
        Me.Button22.Location = New System.Drawing.Point(3, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 249
        Me.Button22.Text = "Button22"
        Me.Button22.UseVisualStyleBackColor = True
        Me.Button22.Visible = False
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.Location = New System.Drawing.Point(3, 206)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 23)
        Me.Button29.TabIndex = 256
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = True
        Me.Button29.Visible = False
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.Location = New System.Drawing.Point(3, 32)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(75, 23)
        Me.Button23.TabIndex = 250
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = True
        Me.Button23.Visible = False
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Location = New System.Drawing.Point(3, 177)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(75, 23)
        Me.Button28.TabIndex = 255
        Me.Button28.Text = "Button28"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Button28.Visible = False
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.Location = New System.Drawing.Point(3, 61)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 251
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Visible = False
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.Location = New System.Drawing.Point(3, 148)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 254
        Me.Button27.Text = "Button27"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.Visible = False
        '
        'Button25
        '
        Me.Button25.Enabled = False
        Me.Button25.Location = New System.Drawing.Point(3, 90)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(75, 23)
        Me.Button25.TabIndex = 252
        Me.Button25.Text = "Button25"
        Me.Button25.UseVisualStyleBackColor = True
        Me.Button25.Visible = False
        '
        'Button26
        '
        Me.Button26.Enabled = False
        Me.Button26.Location = New System.Drawing.Point(3, 119)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 253
        Me.Button26.Text = "Button26"
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button26.Visible = False
        '
        'LedFlashGrpBox
        '
        Me.LedFlashGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LedFlashGrpBox.Controls.Add(Me.FlasherLabel)
        Me.LedFlashGrpBox.Controls.Add(Me.LedFlashOptions)
        Me.LedFlashGrpBox.Location = New System.Drawing.Point(356, 15)
        Me.LedFlashGrpBox.Name = "LedFlashGrpBox"
        Me.LedFlashGrpBox.Size = New System.Drawing.Size(266, 232)
        Me.LedFlashGrpBox.TabIndex = 248
        Me.LedFlashGrpBox.TabStop = False
        '
        'FlasherLabel
        '
        Me.FlasherLabel.AutoSize = True
        Me.FlasherLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlasherLabel.ForeColor = System.Drawing.Color.Red
        Me.FlasherLabel.Location = New System.Drawing.Point(48, -1)
        Me.FlasherLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FlasherLabel.Name = "FlasherLabel"
        Me.FlasherLabel.Size = New System.Drawing.Size(167, 20)
        Me.FlasherLabel.TabIndex = 0
        Me.FlasherLabel.Text = "Set Traffic Advisor"
        '
        'LedFlashOptions
        '
        Me.LedFlashOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedFlashOptions.FormattingEnabled = True
        Me.LedFlashOptions.ItemHeight = 20
        Me.LedFlashOptions.Items.AddRange(New Object() {"None", "Left Arrow ", "Right Arrow ", "Center Out", "Warn One/One", "Warn Half/Half", "Warn Cluster"})
        Me.LedFlashOptions.Location = New System.Drawing.Point(26, 48)
        Me.LedFlashOptions.Margin = New System.Windows.Forms.Padding(4)
        Me.LedFlashOptions.Name = "LedFlashOptions"
        Me.LedFlashOptions.Size = New System.Drawing.Size(214, 164)
        Me.LedFlashOptions.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.SirenTonesGrpBox)
        Me.TabPage1.Controls.Add(Me.SetBtnGrpBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 39)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(992, 264)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Buttons 1-5"
        '
        'SirenTonesGrpBox
        '
        Me.SirenTonesGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SirenTonesGrpBox.Controls.Add(Me.SirenLabel)
        Me.SirenTonesGrpBox.Controls.Add(Me.SirenOptions)
        Me.SirenTonesGrpBox.Location = New System.Drawing.Point(430, 21)
        Me.SirenTonesGrpBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SirenTonesGrpBox.Name = "SirenTonesGrpBox"
        Me.SirenTonesGrpBox.Padding = New System.Windows.Forms.Padding(4)
        Me.SirenTonesGrpBox.Size = New System.Drawing.Size(372, 214)
        Me.SirenTonesGrpBox.TabIndex = 247
        Me.SirenTonesGrpBox.TabStop = False
        '
        'SirenLabel
        '
        Me.SirenLabel.AutoSize = True
        Me.SirenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SirenLabel.ForeColor = System.Drawing.Color.Red
        Me.SirenLabel.Location = New System.Drawing.Point(119, -1)
        Me.SirenLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SirenLabel.Name = "SirenLabel"
        Me.SirenLabel.Size = New System.Drawing.Size(144, 20)
        Me.SirenLabel.TabIndex = 5
        Me.SirenLabel.Text = "Set Siren Tones"
        '
        'SirenOptions
        '
        Me.SirenOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SirenOptions.FormattingEnabled = True
        Me.SirenOptions.ItemHeight = 20
        Me.SirenOptions.Items.AddRange(New Object() {"None", "Wail", "Yelp", "Phaser", "Horn", "Hi-Lo", "Radio Rebroadcast"})
        Me.SirenOptions.Location = New System.Drawing.Point(11, 43)
        Me.SirenOptions.Margin = New System.Windows.Forms.Padding(4)
        Me.SirenOptions.Name = "SirenOptions"
        Me.SirenOptions.Size = New System.Drawing.Size(349, 144)
        Me.SirenOptions.TabIndex = 4
        '
        'SetBtnGrpBox
        '
        Me.SetBtnGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SetBtnGrpBox.Controls.Add(Me.BtnTypeLabel)
        Me.SetBtnGrpBox.Controls.Add(Me.StdMode)
        Me.SetBtnGrpBox.Controls.Add(Me.ManMode)
        Me.SetBtnGrpBox.Location = New System.Drawing.Point(189, 21)
        Me.SetBtnGrpBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SetBtnGrpBox.Name = "SetBtnGrpBox"
        Me.SetBtnGrpBox.Padding = New System.Windows.Forms.Padding(4)
        Me.SetBtnGrpBox.Size = New System.Drawing.Size(200, 214)
        Me.SetBtnGrpBox.TabIndex = 248
        Me.SetBtnGrpBox.TabStop = False
        '
        'BtnTypeLabel
        '
        Me.BtnTypeLabel.AutoSize = True
        Me.BtnTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTypeLabel.ForeColor = System.Drawing.Color.Red
        Me.BtnTypeLabel.Location = New System.Drawing.Point(29, -1)
        Me.BtnTypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BtnTypeLabel.Name = "BtnTypeLabel"
        Me.BtnTypeLabel.Size = New System.Drawing.Size(144, 20)
        Me.BtnTypeLabel.TabIndex = 89
        Me.BtnTypeLabel.Text = "Set Button Type"
        '
        'StdMode
        '
        Me.StdMode.AutoSize = True
        Me.StdMode.Checked = True
        Me.StdMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdMode.Location = New System.Drawing.Point(7, 70)
        Me.StdMode.Margin = New System.Windows.Forms.Padding(4)
        Me.StdMode.Name = "StdMode"
        Me.StdMode.Size = New System.Drawing.Size(80, 24)
        Me.StdMode.TabIndex = 91
        Me.StdMode.TabStop = True
        Me.StdMode.Text = "On/Off"
        Me.StdMode.UseVisualStyleBackColor = True
        '
        'ManMode
        '
        Me.ManMode.AutoSize = True
        Me.ManMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManMode.Location = New System.Drawing.Point(7, 97)
        Me.ManMode.Margin = New System.Windows.Forms.Padding(4)
        Me.ManMode.Name = "ManMode"
        Me.ManMode.Size = New System.Drawing.Size(130, 24)
        Me.ManMode.TabIndex = 92
        Me.ManMode.Text = "Manual Mode"
        Me.ManMode.UseVisualStyleBackColor = True
        '
        'ActBtnTab
        '
        Me.ActBtnTab.Controls.Add(Me.TabPage1)
        Me.ActBtnTab.Controls.Add(Me.TabPage2)
        Me.ActBtnTab.Controls.Add(Me.TabPage3)
        Me.ActBtnTab.Controls.Add(Me.TabPage4)
        Me.ActBtnTab.Controls.Add(Me.TabPage5)
        Me.ActBtnTab.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActBtnTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActBtnTab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ActBtnTab.ItemSize = New System.Drawing.Size(199, 35)
        Me.ActBtnTab.Location = New System.Drawing.Point(0, 410)
        Me.ActBtnTab.Margin = New System.Windows.Forms.Padding(4)
        Me.ActBtnTab.MaximumSize = New System.Drawing.Size(1000, 307)
        Me.ActBtnTab.MinimumSize = New System.Drawing.Size(1000, 307)
        Me.ActBtnTab.Name = "ActBtnTab"
        Me.ActBtnTab.SelectedIndex = 0
        Me.ActBtnTab.ShowToolTips = True
        Me.ActBtnTab.Size = New System.Drawing.Size(1000, 307)
        Me.ActBtnTab.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.ActBtnTab.TabIndex = 21
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 39)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(992, 264)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Slide Positions 1-3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(614, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 18)
        Me.Label14.TabIndex = 265
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage5.Controls.Add(Me.InputGrpBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 39)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(992, 264)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Inputs 1-8"
        '
        'InputGrpBox
        '
        Me.InputGrpBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputGrpBox.Controls.Add(Me.InputSelectBox)
        Me.InputGrpBox.Controls.Add(Me.InputLabel)
        Me.InputGrpBox.Location = New System.Drawing.Point(11, 13)
        Me.InputGrpBox.Name = "InputGrpBox"
        Me.InputGrpBox.Size = New System.Drawing.Size(214, 137)
        Me.InputGrpBox.TabIndex = 270
        Me.InputGrpBox.TabStop = False
        '
        'InputSelectBox
        '
        Me.InputSelectBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputSelectBox.FormattingEnabled = True
        Me.InputSelectBox.ItemHeight = 20
        Me.InputSelectBox.Items.AddRange(New Object() {"Input 1", "Input 2", "Input 3", "Horn Ring", "Park Kill ", "Input 4", "Dim Backlight", "Ignition"})
        Me.InputSelectBox.Location = New System.Drawing.Point(7, 22)
        Me.InputSelectBox.Name = "InputSelectBox"
        Me.InputSelectBox.Size = New System.Drawing.Size(201, 104)
        Me.InputSelectBox.TabIndex = 1
        '
        'InputLabel
        '
        Me.InputLabel.AutoSize = True
        Me.InputLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputLabel.ForeColor = System.Drawing.Color.Red
        Me.InputLabel.Location = New System.Drawing.Point(50, -1)
        Me.InputLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InputLabel.Name = "InputLabel"
        Me.InputLabel.Size = New System.Drawing.Size(109, 20)
        Me.InputLabel.TabIndex = 0
        Me.InputLabel.Text = "Select Input"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripBtn, Me.OpenToolStripBtn, Me.SaveToolStripBtn, Me.ToolStripButton8, Me.ToolStripSeparator2, Me.PrgToolStripBtn, Me.ToolStripSeparator1})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(1)
        Me.ToolStrip1.MaximumSize = New System.Drawing.Size(273, 37)
        Me.ToolStrip1.MinimumSize = New System.Drawing.Size(233, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(260, 37)
        Me.ToolStrip1.TabIndex = 235
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripBtn
        '
        Me.NewToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripBtn.Image = CType(resources.GetObject("NewToolStripBtn.Image"), System.Drawing.Image)
        Me.NewToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripBtn.Name = "NewToolStripBtn"
        Me.NewToolStripBtn.Size = New System.Drawing.Size(23, 34)
        Me.NewToolStripBtn.ToolTipText = "New Config File"
        '
        'OpenToolStripBtn
        '
        Me.OpenToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripBtn.Image = CType(resources.GetObject("OpenToolStripBtn.Image"), System.Drawing.Image)
        Me.OpenToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripBtn.Name = "OpenToolStripBtn"
        Me.OpenToolStripBtn.Size = New System.Drawing.Size(23, 34)
        Me.OpenToolStripBtn.ToolTipText = "Open Config File"
        '
        'SaveToolStripBtn
        '
        Me.SaveToolStripBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripBtn.Image = CType(resources.GetObject("SaveToolStripBtn.Image"), System.Drawing.Image)
        Me.SaveToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripBtn.Name = "SaveToolStripBtn"
        Me.SaveToolStripBtn.Size = New System.Drawing.Size(23, 34)
        Me.SaveToolStripBtn.ToolTipText = "Save Config"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 34)
        Me.ToolStripButton8.ToolTipText = "About IXLATO IntelliSiren™"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'PrgToolStripBtn
        '
        Me.PrgToolStripBtn.Enabled = False
        Me.PrgToolStripBtn.Image = CType(resources.GetObject("PrgToolStripBtn.Image"), System.Drawing.Image)
        Me.PrgToolStripBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrgToolStripBtn.Name = "PrgToolStripBtn"
        Me.PrgToolStripBtn.Size = New System.Drawing.Size(135, 34)
        Me.PrgToolStripBtn.Text = "Program Device"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Window
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBar})
        Me.StatusStrip1.Location = New System.Drawing.Point(396, 0)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(620, 37)
        Me.StatusStrip1.TabIndex = 248
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusBar
        '
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(50, 32)
        Me.StatusBar.Text = "Ready"
        '
        'Panel_9_18
        '
        Me.Panel_9_18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel_9_18.Controls.Add(Me.Button18)
        Me.Panel_9_18.Controls.Add(Me.Button17)
        Me.Panel_9_18.Controls.Add(Me.Button16)
        Me.Panel_9_18.Controls.Add(Me.Button15)
        Me.Panel_9_18.Controls.Add(Me.Button14)
        Me.Panel_9_18.Controls.Add(Me.Button13)
        Me.Panel_9_18.Controls.Add(Me.Button12)
        Me.Panel_9_18.Controls.Add(Me.Button11)
        Me.Panel_9_18.Controls.Add(Me.Button10)
        Me.Panel_9_18.Controls.Add(Me.Button9)
        Me.Panel_9_18.Location = New System.Drawing.Point(420, 205)
        Me.Panel_9_18.Name = "Panel_9_18"
        Me.Panel_9_18.Size = New System.Drawing.Size(541, 168)
        Me.Panel_9_18.TabIndex = 260
        '
        'Button18
        '
        Me.Button18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.BackgroundImage = My.Resources.Resources.btn18
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Blue
        Me.Button18.Location = New System.Drawing.Point(450, 95)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 62)
        Me.Button18.TabIndex = 244
        Me.Button18.Text = "Button 18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = My.Resources.Resources.btn17
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Blue
        Me.Button17.Location = New System.Drawing.Point(340, 95)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 62)
        Me.Button17.TabIndex = 243
        Me.Button17.Text = "Button 17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = My.Resources.Resources.btn16
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Blue
        Me.Button16.Location = New System.Drawing.Point(230, 95)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 62)
        Me.Button16.TabIndex = 242
        Me.Button16.Text = "Button 16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.BackgroundImage = My.Resources.Resources.btn15
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Blue
        Me.Button15.Location = New System.Drawing.Point(120, 95)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 62)
        Me.Button15.TabIndex = 241
        Me.Button15.Text = "Button 15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.BackgroundImage = My.Resources.Resources.btn14
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Blue
        Me.Button14.Location = New System.Drawing.Point(11, 95)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 62)
        Me.Button14.TabIndex = 240
        Me.Button14.Text = "Button 14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = My.Resources.Resources.btn13
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Blue
        Me.Button13.Location = New System.Drawing.Point(449, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 62)
        Me.Button13.TabIndex = 239
        Me.Button13.Text = "Button 13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = My.Resources.Resources.btn12
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Blue
        Me.Button12.Location = New System.Drawing.Point(339, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 62)
        Me.Button12.TabIndex = 238
        Me.Button12.Text = "Button 12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Blue
        Me.Button11.Location = New System.Drawing.Point(229, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 62)
        Me.Button11.TabIndex = 237
        Me.Button11.Text = "Button 11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = My.Resources.Resources.btn10
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Blue
        Me.Button10.Location = New System.Drawing.Point(120, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 62)
        Me.Button10.TabIndex = 236
        Me.Button10.Text = "Button 10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = My.Resources.Resources.btn9
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Blue
        Me.Button9.Location = New System.Drawing.Point(10, 7)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 62)
        Me.Button9.TabIndex = 235
        Me.Button9.Text = "Button 9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel_6_8
        '
        Me.Panel_6_8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel_6_8.Controls.Add(Me.Button8)
        Me.Panel_6_8.Controls.Add(Me.Button6)
        Me.Panel_6_8.Controls.Add(Me.Button7)
        Me.Panel_6_8.Location = New System.Drawing.Point(631, 107)
        Me.Panel_6_8.Name = "Panel_6_8"
        Me.Panel_6_8.Size = New System.Drawing.Size(317, 69)
        Me.Panel_6_8.TabIndex = 261
        '
        'Button8
        '
        Me.Button8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = My.Resources.Resources.btn8
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(226, 14)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 46)
        Me.Button8.TabIndex = 227
        Me.Button8.Text = "Button 8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.btn6
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Blue
        Me.Button6.Location = New System.Drawing.Point(10, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 46)
        Me.Button6.TabIndex = 225
        Me.Button6.Text = "Button 6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.btn7
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(119, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 46)
        Me.Button7.TabIndex = 226
        Me.Button7.Text = "Button 7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel_19_21
        '
        Me.Panel_19_21.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel_19_21.Controls.Add(Me.Button21)
        Me.Panel_19_21.Controls.Add(Me.Button19)
        Me.Panel_19_21.Controls.Add(Me.Button20)
        Me.Panel_19_21.Location = New System.Drawing.Point(51, 312)
        Me.Panel_19_21.Name = "Panel_19_21"
        Me.Panel_19_21.Size = New System.Drawing.Size(252, 66)
        Me.Panel_19_21.TabIndex = 262
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Blue
        Me.Button21.Location = New System.Drawing.Point(171, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(70, 45)
        Me.Button21.TabIndex = 249
        Me.Button21.Text = "M3"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = My.Resources.Resources.btn19
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Blue
        Me.Button19.Location = New System.Drawing.Point(12, 10)
        Me.Button19.Margin = New System.Windows.Forms.Padding(4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(70, 45)
        Me.Button19.TabIndex = 248
        Me.Button19.Text = "M1"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.BackgroundImage = My.Resources.Resources.btn20
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Blue
        Me.Button20.Location = New System.Drawing.Point(92, 10)
        Me.Button20.Margin = New System.Windows.Forms.Padding(4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(70, 45)
        Me.Button20.TabIndex = 247
        Me.Button20.Text = "M2"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel_sirens
        '
        Me.Panel_sirens.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel_sirens.Controls.Add(Me.Button5)
        Me.Panel_sirens.Controls.Add(Me.Button4)
        Me.Panel_sirens.Controls.Add(Me.Button3)
        Me.Panel_sirens.Controls.Add(Me.Button2)
        Me.Panel_sirens.Controls.Add(Me.Button1)
        Me.Panel_sirens.Location = New System.Drawing.Point(42, 70)
        Me.Panel_sirens.Name = "Panel_sirens"
        Me.Panel_sirens.Size = New System.Drawing.Size(265, 199)
        Me.Panel_sirens.TabIndex = 263
        '
        'Button5
        '
        Me.Button5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.btn5
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(180, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 62)
        Me.Button5.TabIndex = 226
        Me.Button5.Text = "Button 5 Siren"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.btn4
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(5, 132)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 62)
        Me.Button4.TabIndex = 225
        Me.Button4.Text = "Button 4 Siren"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = My.Resources.Resources.btn3
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(93, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 62)
        Me.Button3.TabIndex = 224
        Me.Button3.Text = "Button 3 Siren"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(181, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 62)
        Me.Button2.TabIndex = 223
        Me.Button2.Text = "Button 2 Siren"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(4, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 62)
        Me.Button1.TabIndex = 222
        Me.Button1.Text = "Button 1 Siren"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(247, 0)
        Me.ToolStrip2.Margin = New System.Windows.Forms.Padding(1)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(154, 37)
        Me.ToolStrip2.TabIndex = 264
        Me.ToolStrip2.Text = "Device Status:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(101, 32)
        Me.ToolStripStatusLabel2.Text = "Device Status:"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.no
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 32)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.hyperlinkedLogo
        Me.PictureBox2.Location = New System.Drawing.Point(374, 63)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(212, 113)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 257
        Me.PictureBox2.TabStop = False
        '
        'miniLight8
        '
        Me.miniLight8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight8.Location = New System.Drawing.Point(923, 75)
        Me.miniLight8.Name = "miniLight8"
        Me.miniLight8.Size = New System.Drawing.Size(28, 15)
        Me.miniLight8.TabIndex = 256
        Me.miniLight8.TabStop = False
        '
        'miniLight7
        '
        Me.miniLight7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight7.Location = New System.Drawing.Point(881, 75)
        Me.miniLight7.Name = "miniLight7"
        Me.miniLight7.Size = New System.Drawing.Size(28, 15)
        Me.miniLight7.TabIndex = 255
        Me.miniLight7.TabStop = False
        '
        'miniLight6
        '
        Me.miniLight6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight6.Location = New System.Drawing.Point(839, 75)
        Me.miniLight6.Name = "miniLight6"
        Me.miniLight6.Size = New System.Drawing.Size(28, 15)
        Me.miniLight6.TabIndex = 254
        Me.miniLight6.TabStop = False
        '
        'miniLight5
        '
        Me.miniLight5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight5.Location = New System.Drawing.Point(797, 75)
        Me.miniLight5.Name = "miniLight5"
        Me.miniLight5.Size = New System.Drawing.Size(28, 15)
        Me.miniLight5.TabIndex = 253
        Me.miniLight5.TabStop = False
        '
        'miniLight4
        '
        Me.miniLight4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight4.Location = New System.Drawing.Point(754, 75)
        Me.miniLight4.Name = "miniLight4"
        Me.miniLight4.Size = New System.Drawing.Size(28, 15)
        Me.miniLight4.TabIndex = 252
        Me.miniLight4.TabStop = False
        '
        'miniLight3
        '
        Me.miniLight3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight3.Location = New System.Drawing.Point(712, 75)
        Me.miniLight3.Name = "miniLight3"
        Me.miniLight3.Size = New System.Drawing.Size(28, 15)
        Me.miniLight3.TabIndex = 251
        Me.miniLight3.TabStop = False
        '
        'miniLight2
        '
        Me.miniLight2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight2.Location = New System.Drawing.Point(670, 75)
        Me.miniLight2.Name = "miniLight2"
        Me.miniLight2.Size = New System.Drawing.Size(28, 15)
        Me.miniLight2.TabIndex = 250
        Me.miniLight2.TabStop = False
        '
        'miniLight1
        '
        Me.miniLight1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.miniLight1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.miniLight1.Location = New System.Drawing.Point(628, 75)
        Me.miniLight1.Name = "miniLight1"
        Me.miniLight1.Size = New System.Drawing.Size(28, 15)
        Me.miniLight1.TabIndex = 249
        Me.miniLight1.TabStop = False
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Enabled = False
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(59, 24)
        Me.NewToolStripButton.Text = "&New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(65, 24)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(60, 24)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(135, 24)
        Me.ToolStripButton1.Text = "Program Device"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(61, 24)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(97, 24)
        Me.ToolStripButton2.Text = "About IXLATO"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-2, 38)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(1000, 400)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1000, 365)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(58, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 15)
        Me.PictureBox3.TabIndex = 265
        Me.PictureBox3.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(92, 275)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(170, 31)
        Me.Panel1.TabIndex = 266
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 20)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "OFF"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(129, 11)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(28, 15)
        Me.PictureBox5.TabIndex = 267
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(94, 11)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 15)
        Me.PictureBox4.TabIndex = 266
        Me.PictureBox4.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(997, 717)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.Panel_sirens)
        Me.Controls.Add(Me.Panel_19_21)
        Me.Controls.Add(Me.Panel_6_8)
        Me.Controls.Add(Me.Panel_9_18)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.miniLight8)
        Me.Controls.Add(Me.miniLight7)
        Me.Controls.Add(Me.miniLight6)
        Me.Controls.Add(Me.miniLight5)
        Me.Controls.Add(Me.miniLight4)
        Me.Controls.Add(Me.miniLight3)
        Me.Controls.Add(Me.miniLight2)
        Me.Controls.Add(Me.miniLight1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ActBtnTab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1019, 768)
        Me.MinimumSize = New System.Drawing.Size(1010, 768)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXLATO IntelliSiren™"
        Me.TabPage3.ResumeLayout(False)
        Me.PortsGrpBox.ResumeLayout(False)
        Me.PortsGrpBox.PerformLayout()
        Me.ActBtnGrpBox.ResumeLayout(False)
        Me.ActBtnGrpBox.PerformLayout()
        Me.DBtnGrpBox.ResumeLayout(False)
        Me.DBtnGrpBox.PerformLayout()
        Me.TimerGrpBox.ResumeLayout(False)
        Me.TimerGrpBox.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.LedFlashGrpBox.ResumeLayout(False)
        Me.LedFlashGrpBox.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.SirenTonesGrpBox.ResumeLayout(False)
        Me.SirenTonesGrpBox.PerformLayout()
        Me.SetBtnGrpBox.ResumeLayout(False)
        Me.SetBtnGrpBox.PerformLayout()
        Me.ActBtnTab.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.InputGrpBox.ResumeLayout(False)
        Me.InputGrpBox.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel_9_18.ResumeLayout(False)
        Me.Panel_6_8.ResumeLayout(False)
        Me.Panel_19_21.ResumeLayout(False)
        Me.Panel_sirens.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
