Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.buttonOK = New System.Windows.Forms.Button()
        Me.ContactUs = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_DATOM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_AutomaticDataAcquisition = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_ManualDataAcquisition = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_ScanMode_Standard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_ScanMode_Integral = New System.Windows.Forms.ToolStripMenuItem()
        Me.Measurement_AngleSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XraySourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Initialize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePassword = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetShutter = New System.Windows.Forms.ToolStripMenuItem()
        Me.HardwareResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogbookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Logbook_Update = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools_Logbook_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Shutdown = New System.Windows.Forms.ToolStripMenuItem()
        Me.Caution1 = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveDataFileAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveTitleAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.loopTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CWDLY = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.input_Panel = New System.Windows.Forms.Panel()
        Me.ip1_title = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.inputBox2a = New System.Windows.Forms.TextBox()
        Me.inputBox1a = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblSampleName = New System.Windows.Forms.Label()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.inputBox8 = New System.Windows.Forms.TextBox()
        Me.inputBox9 = New System.Windows.Forms.TextBox()
        Me.lblSource = New System.Windows.Forms.Label()
        Me.lblStartAngle = New System.Windows.Forms.Label()
        Me.lblStopAngle = New System.Windows.Forms.Label()
        Me.lblStepSize = New System.Windows.Forms.Label()
        Me.lblStepTime = New System.Windows.Forms.Label()
        Me.lblIntensity = New System.Windows.Forms.Label()
        Me.inputBox3 = New System.Windows.Forms.TextBox()
        Me.inputBox4 = New System.Windows.Forms.TextBox()
        Me.inputBox5 = New System.Windows.Forms.TextBox()
        Me.inputBox6 = New System.Windows.Forms.TextBox()
        Me.iPanel1_label1 = New System.Windows.Forms.Label()
        Me.iPanel1_label4 = New System.Windows.Forms.Label()
        Me.iPanel1_label3 = New System.Windows.Forms.Label()
        Me.iPanel1_label2 = New System.Windows.Forms.Label()
        Me.inputBox1 = New System.Windows.Forms.TextBox()
        Me.inputBox2 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LTitle1 = New System.Windows.Forms.Label()
        Me.Title1 = New System.Windows.Forms.TextBox()
        Me.XT11 = New System.Windows.Forms.Label()
        Me.XT10 = New System.Windows.Forms.Label()
        Me.XT9 = New System.Windows.Forms.Label()
        Me.XT8 = New System.Windows.Forms.Label()
        Me.XT7 = New System.Windows.Forms.Label()
        Me.XT6 = New System.Windows.Forms.Label()
        Me.XT5 = New System.Windows.Forms.Label()
        Me.XT4 = New System.Windows.Forms.Label()
        Me.XT3 = New System.Windows.Forms.Label()
        Me.XT2 = New System.Windows.Forms.Label()
        Me.XT1 = New System.Windows.Forms.Label()
        Me.YR11 = New System.Windows.Forms.Label()
        Me.YR10 = New System.Windows.Forms.Label()
        Me.YR9 = New System.Windows.Forms.Label()
        Me.YR8 = New System.Windows.Forms.Label()
        Me.YR7 = New System.Windows.Forms.Label()
        Me.YR6 = New System.Windows.Forms.Label()
        Me.YR5 = New System.Windows.Forms.Label()
        Me.YR4 = New System.Windows.Forms.Label()
        Me.YR3 = New System.Windows.Forms.Label()
        Me.YR2 = New System.Windows.Forms.Label()
        Me.YR1 = New System.Windows.Forms.Label()
        Me.graph_annotation = New System.Windows.Forms.Label()
        Me.XB11 = New System.Windows.Forms.Label()
        Me.XB10 = New System.Windows.Forms.Label()
        Me.XB9 = New System.Windows.Forms.Label()
        Me.XB8 = New System.Windows.Forms.Label()
        Me.XB6 = New System.Windows.Forms.Label()
        Me.XB7 = New System.Windows.Forms.Label()
        Me.XB5 = New System.Windows.Forms.Label()
        Me.XB4 = New System.Windows.Forms.Label()
        Me.XB3 = New System.Windows.Forms.Label()
        Me.XB2 = New System.Windows.Forms.Label()
        Me.XB1 = New System.Windows.Forms.Label()
        Me.YL11 = New System.Windows.Forms.Label()
        Me.YL10 = New System.Windows.Forms.Label()
        Me.YL9 = New System.Windows.Forms.Label()
        Me.YL8 = New System.Windows.Forms.Label()
        Me.YL7 = New System.Windows.Forms.Label()
        Me.YL6 = New System.Windows.Forms.Label()
        Me.YL5 = New System.Windows.Forms.Label()
        Me.YL4 = New System.Windows.Forms.Label()
        Me.YL3 = New System.Windows.Forms.Label()
        Me.YL2 = New System.Windows.Forms.Label()
        Me.YL1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.oPanel1 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.outputBox1a = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.opb_sm = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.opb_xraysource = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.opb_sh = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.opb_iv = New System.Windows.Forms.Label()
        Me.opb_tr = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.opb_chi = New System.Windows.Forms.Label()
        Me.opb_phi = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.outputBox2 = New System.Windows.Forms.Label()
        Me.outputBox3 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.OutPutBox11 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.opb_alert = New System.Windows.Forms.ListBox()
        Me.outputBox1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.caution_off = New System.Windows.Forms.Label()
        Me.caution_on = New System.Windows.Forms.Label()
        Me.xBulbOff = New System.Windows.Forms.PictureBox()
        Me.xBulbOn = New System.Windows.Forms.PictureBox()
        Me.Banner = New System.Windows.Forms.PictureBox()
        Me.startProgram = New System.Windows.Forms.Label()
        Me.stopProgram = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hide_panel = New System.Windows.Forms.Panel()
        Me.btn_hide_panel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.input_Panel.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.oPanel1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.xBulbOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xBulbOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Banner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hide_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'buttonOK
        '
        Me.buttonOK.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonOK.ForeColor = System.Drawing.Color.Black
        Me.buttonOK.Location = New System.Drawing.Point(88, 376)
        Me.buttonOK.Name = "buttonOK"
        Me.buttonOK.Size = New System.Drawing.Size(100, 24)
        Me.buttonOK.TabIndex = 319
        Me.buttonOK.Text = "OK"
        Me.buttonOK.UseVisualStyleBackColor = True
        '
        'ContactUs
        '
        Me.ContactUs.ForeColor = System.Drawing.Color.Black
        Me.ContactUs.Name = "ContactUs"
        Me.ContactUs.Size = New System.Drawing.Size(81, 20)
        Me.ContactUs.Text = "Contact Us"
        '
        'Measurement
        '
        Me.Measurement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Measurement_DATOM, Me.Measurement_AutomaticDataAcquisition, Me.Measurement_ManualDataAcquisition, Me.ScanToolStripMenuItem, Me.Measurement_AngleSetting})
        Me.Measurement.ForeColor = System.Drawing.Color.Black
        Me.Measurement.Name = "Measurement"
        Me.Measurement.Size = New System.Drawing.Size(96, 20)
        Me.Measurement.Text = "Measurement"
        '
        'Measurement_DATOM
        '
        Me.Measurement_DATOM.Name = "Measurement_DATOM"
        Me.Measurement_DATOM.Size = New System.Drawing.Size(227, 22)
        Me.Measurement_DATOM.Text = "DATOM"
        '
        'Measurement_AutomaticDataAcquisition
        '
        Me.Measurement_AutomaticDataAcquisition.CheckOnClick = True
        Me.Measurement_AutomaticDataAcquisition.Name = "Measurement_AutomaticDataAcquisition"
        Me.Measurement_AutomaticDataAcquisition.Size = New System.Drawing.Size(227, 22)
        Me.Measurement_AutomaticDataAcquisition.Text = "Automatic Data Acquisition"
        '
        'Measurement_ManualDataAcquisition
        '
        Me.Measurement_ManualDataAcquisition.CheckOnClick = True
        Me.Measurement_ManualDataAcquisition.Name = "Measurement_ManualDataAcquisition"
        Me.Measurement_ManualDataAcquisition.Size = New System.Drawing.Size(227, 22)
        Me.Measurement_ManualDataAcquisition.Text = "Manual Data Acquisition"
        '
        'ScanToolStripMenuItem
        '
        Me.ScanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Measurement_ScanMode_Standard, Me.Measurement_ScanMode_Integral})
        Me.ScanToolStripMenuItem.Name = "ScanToolStripMenuItem"
        Me.ScanToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ScanToolStripMenuItem.Text = "Scan Mode"
        '
        'Measurement_ScanMode_Standard
        '
        Me.Measurement_ScanMode_Standard.Checked = True
        Me.Measurement_ScanMode_Standard.CheckOnClick = True
        Me.Measurement_ScanMode_Standard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Measurement_ScanMode_Standard.Name = "Measurement_ScanMode_Standard"
        Me.Measurement_ScanMode_Standard.Size = New System.Drawing.Size(126, 22)
        Me.Measurement_ScanMode_Standard.Text = "Standard"
        '
        'Measurement_ScanMode_Integral
        '
        Me.Measurement_ScanMode_Integral.CheckOnClick = True
        Me.Measurement_ScanMode_Integral.Name = "Measurement_ScanMode_Integral"
        Me.Measurement_ScanMode_Integral.Size = New System.Drawing.Size(126, 22)
        Me.Measurement_ScanMode_Integral.Text = "Integral"
        '
        'Measurement_AngleSetting
        '
        Me.Measurement_AngleSetting.CheckOnClick = True
        Me.Measurement_AngleSetting.Name = "Measurement_AngleSetting"
        Me.Measurement_AngleSetting.Size = New System.Drawing.Size(227, 22)
        Me.Measurement_AngleSetting.Text = "Angle Setting"
        '
        'CrToolStripMenuItem
        '
        Me.CrToolStripMenuItem.Name = "CrToolStripMenuItem"
        Me.CrToolStripMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.CrToolStripMenuItem.Text = "Cr"
        '
        'XraySourceToolStripMenuItem
        '
        Me.XraySourceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuToolStripMenuItem, Me.CrToolStripMenuItem, Me.FeToolStripMenuItem, Me.CoToolStripMenuItem, Me.MoToolStripMenuItem})
        Me.XraySourceToolStripMenuItem.Name = "XraySourceToolStripMenuItem"
        Me.XraySourceToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.XraySourceToolStripMenuItem.Text = "X-ray Source"
        '
        'CuToolStripMenuItem
        '
        Me.CuToolStripMenuItem.Checked = True
        Me.CuToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CuToolStripMenuItem.Name = "CuToolStripMenuItem"
        Me.CuToolStripMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.CuToolStripMenuItem.Text = "Cu"
        '
        'FeToolStripMenuItem
        '
        Me.FeToolStripMenuItem.Name = "FeToolStripMenuItem"
        Me.FeToolStripMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.FeToolStripMenuItem.Text = "Fe"
        '
        'CoToolStripMenuItem
        '
        Me.CoToolStripMenuItem.Name = "CoToolStripMenuItem"
        Me.CoToolStripMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.CoToolStripMenuItem.Text = "Co"
        '
        'MoToolStripMenuItem
        '
        Me.MoToolStripMenuItem.Name = "MoToolStripMenuItem"
        Me.MoToolStripMenuItem.Size = New System.Drawing.Size(90, 22)
        Me.MoToolStripMenuItem.Text = "Mo"
        '
        'Initialize
        '
        Me.Initialize.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XraySourceToolStripMenuItem, Me.ChangePassword, Me.ResetShutter, Me.HardwareResetToolStripMenuItem, Me.AlignmentToolStripMenuItem, Me.LogbookToolStripMenuItem})
        Me.Initialize.ForeColor = System.Drawing.Color.Black
        Me.Initialize.Name = "Initialize"
        Me.Initialize.Size = New System.Drawing.Size(49, 20)
        Me.Initialize.Text = "Tools"
        '
        'ChangePassword
        '
        Me.ChangePassword.CheckOnClick = True
        Me.ChangePassword.Enabled = False
        Me.ChangePassword.Name = "ChangePassword"
        Me.ChangePassword.Size = New System.Drawing.Size(176, 22)
        Me.ChangePassword.Text = "Change Password"
        '
        'ResetShutter
        '
        Me.ResetShutter.CheckOnClick = True
        Me.ResetShutter.Enabled = False
        Me.ResetShutter.Name = "ResetShutter"
        Me.ResetShutter.Size = New System.Drawing.Size(176, 22)
        Me.ResetShutter.Text = "X-ray Shutter"
        '
        'HardwareResetToolStripMenuItem
        '
        Me.HardwareResetToolStripMenuItem.Enabled = False
        Me.HardwareResetToolStripMenuItem.Name = "HardwareResetToolStripMenuItem"
        Me.HardwareResetToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.HardwareResetToolStripMenuItem.Text = "Hardware Reset"
        '
        'AlignmentToolStripMenuItem
        '
        Me.AlignmentToolStripMenuItem.Name = "AlignmentToolStripMenuItem"
        Me.AlignmentToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AlignmentToolStripMenuItem.Text = "Alignment"
        '
        'LogbookToolStripMenuItem
        '
        Me.LogbookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Logbook_Update, Me.Tools_Logbook_Print})
        Me.LogbookToolStripMenuItem.Name = "LogbookToolStripMenuItem"
        Me.LogbookToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LogbookToolStripMenuItem.Text = "Logbook"
        '
        'Tool_Logbook_Update
        '
        Me.Tool_Logbook_Update.Name = "Tool_Logbook_Update"
        Me.Tool_Logbook_Update.Size = New System.Drawing.Size(114, 22)
        Me.Tool_Logbook_Update.Text = "Update"
        '
        'Tools_Logbook_Print
        '
        Me.Tools_Logbook_Print.Name = "Tools_Logbook_Print"
        Me.Tools_Logbook_Print.Size = New System.Drawing.Size(114, 22)
        Me.Tools_Logbook_Print.Text = "Print"
        '
        'Shutdown
        '
        Me.Shutdown.Name = "Shutdown"
        Me.Shutdown.Size = New System.Drawing.Size(177, 22)
        Me.Shutdown.Text = "Shutdown"
        '
        'Caution1
        '
        Me.Caution1.BackColor = System.Drawing.Color.Transparent
        Me.Caution1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Caution1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caution1.ForeColor = System.Drawing.Color.Black
        Me.Caution1.Location = New System.Drawing.Point(325, 674)
        Me.Caution1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Caution1.Name = "Caution1"
        Me.Caution1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Caution1.Size = New System.Drawing.Size(929, 90)
        Me.Caution1.TabIndex = 328
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveDataFileAs, Me.SaveTitleAs, Me.Shutdown})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(38, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'SaveDataFileAs
        '
        Me.SaveDataFileAs.Name = "SaveDataFileAs"
        Me.SaveDataFileAs.Size = New System.Drawing.Size(177, 22)
        Me.SaveDataFileAs.Text = "Save Data File  ..."
        '
        'SaveTitleAs
        '
        Me.SaveTitleAs.Name = "SaveTitleAs"
        Me.SaveTitleAs.Size = New System.Drawing.Size(177, 22)
        Me.SaveTitleAs.Text = "Save Title As ..."
        '
        'CWDLY
        '
        Me.CWDLY.AcceptsReturn = True
        Me.CWDLY.BackColor = System.Drawing.SystemColors.Window
        Me.CWDLY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CWDLY.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CWDLY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CWDLY.Location = New System.Drawing.Point(4, 396)
        Me.CWDLY.Margin = New System.Windows.Forms.Padding(4)
        Me.CWDLY.MaxLength = 0
        Me.CWDLY.Name = "CWDLY"
        Me.CWDLY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CWDLY.Size = New System.Drawing.Size(48, 20)
        Me.CWDLY.TabIndex = 329
        Me.CWDLY.Text = "CWdly"
        Me.CWDLY.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.Measurement, Me.Initialize, Me.ContactUs})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1584, 24)
        Me.MenuStrip1.Stretch = False
        Me.MenuStrip1.TabIndex = 330
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'input_Panel
        '
        Me.input_Panel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.input_Panel.Controls.Add(Me.ip1_title)
        Me.input_Panel.Controls.Add(Me.GroupBox9)
        Me.input_Panel.Controls.Add(Me.buttonOK)
        Me.input_Panel.Controls.Add(Me.iPanel1_label1)
        Me.input_Panel.Controls.Add(Me.iPanel1_label4)
        Me.input_Panel.Controls.Add(Me.iPanel1_label3)
        Me.input_Panel.Controls.Add(Me.iPanel1_label2)
        Me.input_Panel.Controls.Add(Me.CWDLY)
        Me.input_Panel.Location = New System.Drawing.Point(40, 90)
        Me.input_Panel.Name = "input_Panel"
        Me.input_Panel.Size = New System.Drawing.Size(280, 420)
        Me.input_Panel.TabIndex = 368
        '
        'ip1_title
        '
        Me.ip1_title.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ip1_title.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip1_title.ForeColor = System.Drawing.Color.Blue
        Me.ip1_title.Location = New System.Drawing.Point(0, 0)
        Me.ip1_title.Name = "ip1_title"
        Me.ip1_title.Size = New System.Drawing.Size(280, 26)
        Me.ip1_title.TabIndex = 346
        Me.ip1_title.Text = "Input Parameters"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.inputBox2a)
        Me.GroupBox9.Controls.Add(Me.inputBox1a)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.lblSampleName)
        Me.GroupBox9.Controls.Add(Me.lblClient)
        Me.GroupBox9.Controls.Add(Me.inputBox8)
        Me.GroupBox9.Controls.Add(Me.inputBox9)
        Me.GroupBox9.Controls.Add(Me.lblSource)
        Me.GroupBox9.Controls.Add(Me.lblStartAngle)
        Me.GroupBox9.Controls.Add(Me.lblStopAngle)
        Me.GroupBox9.Controls.Add(Me.lblStepSize)
        Me.GroupBox9.Controls.Add(Me.lblStepTime)
        Me.GroupBox9.Controls.Add(Me.lblIntensity)
        Me.GroupBox9.Controls.Add(Me.inputBox3)
        Me.GroupBox9.Controls.Add(Me.inputBox4)
        Me.GroupBox9.Controls.Add(Me.inputBox5)
        Me.GroupBox9.Controls.Add(Me.inputBox6)
        Me.GroupBox9.Location = New System.Drawing.Point(15, 130)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(250, 240)
        Me.GroupBox9.TabIndex = 363
        Me.GroupBox9.TabStop = False
        '
        'inputBox2a
        '
        Me.inputBox2a.AcceptsReturn = True
        Me.inputBox2a.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox2a.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox2a.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox2a.ForeColor = System.Drawing.Color.Black
        Me.inputBox2a.Location = New System.Drawing.Point(150, 43)
        Me.inputBox2a.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox2a.MaxLength = 0
        Me.inputBox2a.Multiline = True
        Me.inputBox2a.Name = "inputBox2a"
        Me.inputBox2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox2a.Size = New System.Drawing.Size(80, 26)
        Me.inputBox2a.TabIndex = 379
        '
        'inputBox1a
        '
        Me.inputBox1a.AcceptsReturn = True
        Me.inputBox1a.AcceptsTab = True
        Me.inputBox1a.AutoCompleteCustomSource.AddRange(New String() {"5.00", "10.00", "15.00", "20.00", "25.00", "30.00"})
        Me.inputBox1a.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.inputBox1a.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.inputBox1a.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox1a.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox1a.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox1a.ForeColor = System.Drawing.Color.Black
        Me.inputBox1a.Location = New System.Drawing.Point(150, 18)
        Me.inputBox1a.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox1a.MaxLength = 0
        Me.inputBox1a.Multiline = True
        Me.inputBox1a.Name = "inputBox1a"
        Me.inputBox1a.ReadOnly = True
        Me.inputBox1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox1a.Size = New System.Drawing.Size(80, 26)
        Me.inputBox1a.TabIndex = 364
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label6.Location = New System.Drawing.Point(115, 46)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 20)
        Me.Label6.TabIndex = 377
        Me.Label6.Text = "(2q)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label15.Location = New System.Drawing.Point(115, 21)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 20)
        Me.Label15.TabIndex = 364
        Me.Label15.Text = "(2q)"
        '
        'lblSampleName
        '
        Me.lblSampleName.BackColor = System.Drawing.Color.Transparent
        Me.lblSampleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSampleName.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleName.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSampleName.Location = New System.Drawing.Point(22, 201)
        Me.lblSampleName.Name = "lblSampleName"
        Me.lblSampleName.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.lblSampleName.Size = New System.Drawing.Size(129, 26)
        Me.lblSampleName.TabIndex = 373
        Me.lblSampleName.Text = "Sample Name"
        Me.lblSampleName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.Transparent
        Me.lblClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClient.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblClient.Location = New System.Drawing.Point(22, 174)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.lblClient.Size = New System.Drawing.Size(129, 26)
        Me.lblClient.TabIndex = 374
        Me.lblClient.Text = "Client"
        Me.lblClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'inputBox8
        '
        Me.inputBox8.AcceptsReturn = True
        Me.inputBox8.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox8.ForeColor = System.Drawing.Color.Black
        Me.inputBox8.Location = New System.Drawing.Point(150, 174)
        Me.inputBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox8.MaxLength = 0
        Me.inputBox8.Multiline = True
        Me.inputBox8.Name = "inputBox8"
        Me.inputBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox8.Size = New System.Drawing.Size(80, 26)
        Me.inputBox8.TabIndex = 372
        '
        'inputBox9
        '
        Me.inputBox9.AcceptsReturn = True
        Me.inputBox9.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox9.ForeColor = System.Drawing.Color.Black
        Me.inputBox9.Location = New System.Drawing.Point(150, 201)
        Me.inputBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox9.MaxLength = 0
        Me.inputBox9.Multiline = True
        Me.inputBox9.Name = "inputBox9"
        Me.inputBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox9.Size = New System.Drawing.Size(80, 26)
        Me.inputBox9.TabIndex = 371
        '
        'lblSource
        '
        Me.lblSource.BackColor = System.Drawing.Color.Transparent
        Me.lblSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSource.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSource.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSource.Location = New System.Drawing.Point(22, 147)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(129, 26)
        Me.lblSource.TabIndex = 359
        Me.lblSource.Text = "Source"
        Me.lblSource.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStartAngle
        '
        Me.lblStartAngle.BackColor = System.Drawing.Color.Transparent
        Me.lblStartAngle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStartAngle.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartAngle.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStartAngle.Location = New System.Drawing.Point(22, 18)
        Me.lblStartAngle.Name = "lblStartAngle"
        Me.lblStartAngle.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblStartAngle.Size = New System.Drawing.Size(129, 26)
        Me.lblStartAngle.TabIndex = 364
        Me.lblStartAngle.Text = "Start Angle "
        Me.lblStartAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStopAngle
        '
        Me.lblStopAngle.BackColor = System.Drawing.Color.Transparent
        Me.lblStopAngle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStopAngle.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopAngle.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStopAngle.Location = New System.Drawing.Point(22, 43)
        Me.lblStopAngle.Name = "lblStopAngle"
        Me.lblStopAngle.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.lblStopAngle.Size = New System.Drawing.Size(129, 26)
        Me.lblStopAngle.TabIndex = 363
        Me.lblStopAngle.Text = "Stop Angle"
        Me.lblStopAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepSize
        '
        Me.lblStepSize.BackColor = System.Drawing.Color.Transparent
        Me.lblStepSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStepSize.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepSize.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStepSize.Location = New System.Drawing.Point(22, 68)
        Me.lblStepSize.Name = "lblStepSize"
        Me.lblStepSize.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.lblStepSize.Size = New System.Drawing.Size(129, 26)
        Me.lblStepSize.TabIndex = 362
        Me.lblStepSize.Text = "Step Size"
        Me.lblStepSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepTime
        '
        Me.lblStepTime.BackColor = System.Drawing.Color.Transparent
        Me.lblStepTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStepTime.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepTime.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblStepTime.Location = New System.Drawing.Point(22, 93)
        Me.lblStepTime.Name = "lblStepTime"
        Me.lblStepTime.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.lblStepTime.Size = New System.Drawing.Size(129, 26)
        Me.lblStepTime.TabIndex = 361
        Me.lblStepTime.Text = "Step Time"
        Me.lblStepTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblIntensity
        '
        Me.lblIntensity.BackColor = System.Drawing.Color.Transparent
        Me.lblIntensity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIntensity.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntensity.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblIntensity.Location = New System.Drawing.Point(22, 120)
        Me.lblIntensity.Name = "lblIntensity"
        Me.lblIntensity.Size = New System.Drawing.Size(129, 26)
        Me.lblIntensity.TabIndex = 360
        Me.lblIntensity.Text = "Intensity"
        Me.lblIntensity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'inputBox3
        '
        Me.inputBox3.AcceptsReturn = True
        Me.inputBox3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox3.ForeColor = System.Drawing.Color.Black
        Me.inputBox3.Location = New System.Drawing.Point(150, 68)
        Me.inputBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox3.MaxLength = 0
        Me.inputBox3.Multiline = True
        Me.inputBox3.Name = "inputBox3"
        Me.inputBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox3.Size = New System.Drawing.Size(80, 26)
        Me.inputBox3.TabIndex = 357
        '
        'inputBox4
        '
        Me.inputBox4.AcceptsReturn = True
        Me.inputBox4.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox4.ForeColor = System.Drawing.Color.Black
        Me.inputBox4.Location = New System.Drawing.Point(150, 93)
        Me.inputBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox4.MaxLength = 0
        Me.inputBox4.Multiline = True
        Me.inputBox4.Name = "inputBox4"
        Me.inputBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox4.Size = New System.Drawing.Size(80, 26)
        Me.inputBox4.TabIndex = 356
        '
        'inputBox5
        '
        Me.inputBox5.AcceptsReturn = True
        Me.inputBox5.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox5.ForeColor = System.Drawing.Color.Black
        Me.inputBox5.Location = New System.Drawing.Point(150, 120)
        Me.inputBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox5.MaxLength = 0
        Me.inputBox5.Multiline = True
        Me.inputBox5.Name = "inputBox5"
        Me.inputBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox5.Size = New System.Drawing.Size(80, 26)
        Me.inputBox5.TabIndex = 355
        '
        'inputBox6
        '
        Me.inputBox6.AcceptsReturn = True
        Me.inputBox6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.inputBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inputBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox6.ForeColor = System.Drawing.Color.Black
        Me.inputBox6.Location = New System.Drawing.Point(150, 147)
        Me.inputBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox6.MaxLength = 0
        Me.inputBox6.Multiline = True
        Me.inputBox6.Name = "inputBox6"
        Me.inputBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox6.Size = New System.Drawing.Size(80, 26)
        Me.inputBox6.TabIndex = 354
        Me.inputBox6.Text = "1.54051"
        '
        'iPanel1_label1
        '
        Me.iPanel1_label1.AutoSize = True
        Me.iPanel1_label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iPanel1_label1.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.iPanel1_label1.Location = New System.Drawing.Point(38, 50)
        Me.iPanel1_label1.Name = "iPanel1_label1"
        Me.iPanel1_label1.Size = New System.Drawing.Size(72, 16)
        Me.iPanel1_label1.TabIndex = 362
        Me.iPanel1_label1.Text = "Operation"
        '
        'iPanel1_label4
        '
        Me.iPanel1_label4.AutoSize = True
        Me.iPanel1_label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iPanel1_label4.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.iPanel1_label4.Location = New System.Drawing.Point(38, 110)
        Me.iPanel1_label4.Name = "iPanel1_label4"
        Me.iPanel1_label4.Size = New System.Drawing.Size(205, 16)
        Me.iPanel1_label4.TabIndex = 361
        Me.iPanel1_label4.Text = "2 Theta / Theta Synchronous"
        '
        'iPanel1_label3
        '
        Me.iPanel1_label3.AutoSize = True
        Me.iPanel1_label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iPanel1_label3.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.iPanel1_label3.Location = New System.Drawing.Point(38, 90)
        Me.iPanel1_label3.Name = "iPanel1_label3"
        Me.iPanel1_label3.Size = New System.Drawing.Size(166, 16)
        Me.iPanel1_label3.TabIndex = 360
        Me.iPanel1_label3.Text = "Standard Sample Holder"
        '
        'iPanel1_label2
        '
        Me.iPanel1_label2.AutoSize = True
        Me.iPanel1_label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iPanel1_label2.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.iPanel1_label2.Location = New System.Drawing.Point(38, 70)
        Me.iPanel1_label2.Name = "iPanel1_label2"
        Me.iPanel1_label2.Size = New System.Drawing.Size(141, 16)
        Me.iPanel1_label2.TabIndex = 359
        Me.iPanel1_label2.Text = "XRD Measurement"
        '
        'inputBox1
        '
        Me.inputBox1.AcceptsReturn = True
        Me.inputBox1.AcceptsTab = True
        Me.inputBox1.AutoCompleteCustomSource.AddRange(New String() {"5.00", "10.00", "15.00", "20.00", "25.00", "30.00"})
        Me.inputBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.inputBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.inputBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.inputBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox1.ForeColor = System.Drawing.Color.LightGray
        Me.inputBox1.Location = New System.Drawing.Point(115, 13)
        Me.inputBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox1.MaxLength = 0
        Me.inputBox1.Multiline = True
        Me.inputBox1.Name = "inputBox1"
        Me.inputBox1.ReadOnly = True
        Me.inputBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox1.Size = New System.Drawing.Size(47, 15)
        Me.inputBox1.TabIndex = 353
        '
        'inputBox2
        '
        Me.inputBox2.AcceptsReturn = True
        Me.inputBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.inputBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.inputBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.inputBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputBox2.ForeColor = System.Drawing.Color.LightGray
        Me.inputBox2.Location = New System.Drawing.Point(165, 13)
        Me.inputBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.inputBox2.MaxLength = 0
        Me.inputBox2.Multiline = True
        Me.inputBox2.Name = "inputBox2"
        Me.inputBox2.ReadOnly = True
        Me.inputBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inputBox2.Size = New System.Drawing.Size(47, 15)
        Me.inputBox2.TabIndex = 358
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.LTitle1)
        Me.Panel1.Controls.Add(Me.Title1)
        Me.Panel1.Controls.Add(Me.XT11)
        Me.Panel1.Controls.Add(Me.XT10)
        Me.Panel1.Controls.Add(Me.XT9)
        Me.Panel1.Controls.Add(Me.XT8)
        Me.Panel1.Controls.Add(Me.XT7)
        Me.Panel1.Controls.Add(Me.XT6)
        Me.Panel1.Controls.Add(Me.XT5)
        Me.Panel1.Controls.Add(Me.XT4)
        Me.Panel1.Controls.Add(Me.XT3)
        Me.Panel1.Controls.Add(Me.XT2)
        Me.Panel1.Controls.Add(Me.XT1)
        Me.Panel1.Controls.Add(Me.YR11)
        Me.Panel1.Controls.Add(Me.YR10)
        Me.Panel1.Controls.Add(Me.YR9)
        Me.Panel1.Controls.Add(Me.YR8)
        Me.Panel1.Controls.Add(Me.YR7)
        Me.Panel1.Controls.Add(Me.YR6)
        Me.Panel1.Controls.Add(Me.YR5)
        Me.Panel1.Controls.Add(Me.YR4)
        Me.Panel1.Controls.Add(Me.YR3)
        Me.Panel1.Controls.Add(Me.YR2)
        Me.Panel1.Controls.Add(Me.YR1)
        Me.Panel1.Controls.Add(Me.graph_annotation)
        Me.Panel1.Controls.Add(Me.XB11)
        Me.Panel1.Controls.Add(Me.XB10)
        Me.Panel1.Controls.Add(Me.XB9)
        Me.Panel1.Controls.Add(Me.XB8)
        Me.Panel1.Controls.Add(Me.XB6)
        Me.Panel1.Controls.Add(Me.XB7)
        Me.Panel1.Controls.Add(Me.XB5)
        Me.Panel1.Controls.Add(Me.XB4)
        Me.Panel1.Controls.Add(Me.XB3)
        Me.Panel1.Controls.Add(Me.XB2)
        Me.Panel1.Controls.Add(Me.XB1)
        Me.Panel1.Controls.Add(Me.YL11)
        Me.Panel1.Controls.Add(Me.YL10)
        Me.Panel1.Controls.Add(Me.YL9)
        Me.Panel1.Controls.Add(Me.YL8)
        Me.Panel1.Controls.Add(Me.YL7)
        Me.Panel1.Controls.Add(Me.YL6)
        Me.Panel1.Controls.Add(Me.YL5)
        Me.Panel1.Controls.Add(Me.YL4)
        Me.Panel1.Controls.Add(Me.YL3)
        Me.Panel1.Controls.Add(Me.YL2)
        Me.Panel1.Controls.Add(Me.YL1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(325, 90)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(929, 581)
        Me.Panel1.TabIndex = 369
        '
        'LTitle1
        '
        Me.LTitle1.BackColor = System.Drawing.Color.Transparent
        Me.LTitle1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTitle1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LTitle1.Location = New System.Drawing.Point(0, 0)
        Me.LTitle1.Name = "LTitle1"
        Me.LTitle1.Size = New System.Drawing.Size(929, 27)
        Me.LTitle1.TabIndex = 320
        Me.LTitle1.Text = "Example Analytics"
        Me.LTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Title1
        '
        Me.Title1.AcceptsReturn = True
        Me.Title1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Title1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Title1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title1.ForeColor = System.Drawing.SystemColors.Info
        Me.Title1.Location = New System.Drawing.Point(1, 1)
        Me.Title1.Margin = New System.Windows.Forms.Padding(4)
        Me.Title1.MaxLength = 0
        Me.Title1.Name = "Title1"
        Me.Title1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Title1.Size = New System.Drawing.Size(1027, 19)
        Me.Title1.TabIndex = 319
        Me.Title1.Text = "."
        Me.Title1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'XT11
        '
        Me.XT11.BackColor = System.Drawing.Color.Transparent
        Me.XT11.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT11.ForeColor = System.Drawing.SystemColors.Info
        Me.XT11.Location = New System.Drawing.Point(842, 40)
        Me.XT11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT11.Name = "XT11"
        Me.XT11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT11.Size = New System.Drawing.Size(44, 15)
        Me.XT11.TabIndex = 318
        Me.XT11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT10
        '
        Me.XT10.BackColor = System.Drawing.Color.Transparent
        Me.XT10.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT10.ForeColor = System.Drawing.SystemColors.Info
        Me.XT10.Location = New System.Drawing.Point(762, 40)
        Me.XT10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT10.Name = "XT10"
        Me.XT10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT10.Size = New System.Drawing.Size(44, 15)
        Me.XT10.TabIndex = 317
        Me.XT10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT9
        '
        Me.XT9.BackColor = System.Drawing.Color.Transparent
        Me.XT9.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT9.ForeColor = System.Drawing.SystemColors.Info
        Me.XT9.Location = New System.Drawing.Point(682, 40)
        Me.XT9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT9.Name = "XT9"
        Me.XT9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT9.Size = New System.Drawing.Size(44, 15)
        Me.XT9.TabIndex = 316
        Me.XT9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT8
        '
        Me.XT8.BackColor = System.Drawing.Color.Transparent
        Me.XT8.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT8.ForeColor = System.Drawing.SystemColors.Info
        Me.XT8.Location = New System.Drawing.Point(602, 40)
        Me.XT8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT8.Name = "XT8"
        Me.XT8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT8.Size = New System.Drawing.Size(44, 15)
        Me.XT8.TabIndex = 315
        Me.XT8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT7
        '
        Me.XT7.BackColor = System.Drawing.Color.Transparent
        Me.XT7.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT7.ForeColor = System.Drawing.SystemColors.Info
        Me.XT7.Location = New System.Drawing.Point(522, 40)
        Me.XT7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT7.Name = "XT7"
        Me.XT7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT7.Size = New System.Drawing.Size(44, 15)
        Me.XT7.TabIndex = 314
        Me.XT7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT6
        '
        Me.XT6.BackColor = System.Drawing.Color.Transparent
        Me.XT6.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT6.ForeColor = System.Drawing.SystemColors.Info
        Me.XT6.Location = New System.Drawing.Point(442, 40)
        Me.XT6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT6.Name = "XT6"
        Me.XT6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT6.Size = New System.Drawing.Size(44, 15)
        Me.XT6.TabIndex = 313
        Me.XT6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT5
        '
        Me.XT5.BackColor = System.Drawing.Color.Transparent
        Me.XT5.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT5.ForeColor = System.Drawing.SystemColors.Info
        Me.XT5.Location = New System.Drawing.Point(362, 40)
        Me.XT5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT5.Name = "XT5"
        Me.XT5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT5.Size = New System.Drawing.Size(44, 15)
        Me.XT5.TabIndex = 312
        Me.XT5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT4
        '
        Me.XT4.BackColor = System.Drawing.Color.Transparent
        Me.XT4.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT4.ForeColor = System.Drawing.SystemColors.Info
        Me.XT4.Location = New System.Drawing.Point(282, 40)
        Me.XT4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT4.Name = "XT4"
        Me.XT4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT4.Size = New System.Drawing.Size(44, 15)
        Me.XT4.TabIndex = 311
        Me.XT4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT3
        '
        Me.XT3.BackColor = System.Drawing.Color.Transparent
        Me.XT3.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT3.ForeColor = System.Drawing.SystemColors.Info
        Me.XT3.Location = New System.Drawing.Point(202, 40)
        Me.XT3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT3.Name = "XT3"
        Me.XT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT3.Size = New System.Drawing.Size(44, 15)
        Me.XT3.TabIndex = 310
        Me.XT3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT2
        '
        Me.XT2.BackColor = System.Drawing.Color.Transparent
        Me.XT2.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT2.ForeColor = System.Drawing.SystemColors.Info
        Me.XT2.Location = New System.Drawing.Point(122, 40)
        Me.XT2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT2.Name = "XT2"
        Me.XT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT2.Size = New System.Drawing.Size(44, 15)
        Me.XT2.TabIndex = 309
        Me.XT2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XT1
        '
        Me.XT1.BackColor = System.Drawing.Color.Transparent
        Me.XT1.Cursor = System.Windows.Forms.Cursors.Default
        Me.XT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XT1.ForeColor = System.Drawing.SystemColors.Info
        Me.XT1.Location = New System.Drawing.Point(42, 40)
        Me.XT1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XT1.Name = "XT1"
        Me.XT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XT1.Size = New System.Drawing.Size(44, 15)
        Me.XT1.TabIndex = 308
        Me.XT1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'YR11
        '
        Me.YR11.BackColor = System.Drawing.Color.Transparent
        Me.YR11.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR11.ForeColor = System.Drawing.SystemColors.Info
        Me.YR11.Location = New System.Drawing.Point(869, 56)
        Me.YR11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR11.Name = "YR11"
        Me.YR11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR11.Size = New System.Drawing.Size(50, 15)
        Me.YR11.TabIndex = 307
        Me.YR11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR10
        '
        Me.YR10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR10.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR10.ForeColor = System.Drawing.SystemColors.Info
        Me.YR10.Location = New System.Drawing.Point(869, 99)
        Me.YR10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR10.Name = "YR10"
        Me.YR10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR10.Size = New System.Drawing.Size(50, 15)
        Me.YR10.TabIndex = 306
        Me.YR10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR9
        '
        Me.YR9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR9.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR9.ForeColor = System.Drawing.SystemColors.Info
        Me.YR9.Location = New System.Drawing.Point(869, 145)
        Me.YR9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR9.Name = "YR9"
        Me.YR9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR9.Size = New System.Drawing.Size(50, 15)
        Me.YR9.TabIndex = 305
        Me.YR9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR8
        '
        Me.YR8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR8.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR8.ForeColor = System.Drawing.SystemColors.Info
        Me.YR8.Location = New System.Drawing.Point(869, 191)
        Me.YR8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR8.Name = "YR8"
        Me.YR8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR8.Size = New System.Drawing.Size(50, 15)
        Me.YR8.TabIndex = 304
        Me.YR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR7
        '
        Me.YR7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR7.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR7.ForeColor = System.Drawing.SystemColors.Info
        Me.YR7.Location = New System.Drawing.Point(869, 237)
        Me.YR7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR7.Name = "YR7"
        Me.YR7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR7.Size = New System.Drawing.Size(50, 15)
        Me.YR7.TabIndex = 303
        Me.YR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR6
        '
        Me.YR6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR6.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR6.ForeColor = System.Drawing.SystemColors.Info
        Me.YR6.Location = New System.Drawing.Point(869, 283)
        Me.YR6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR6.Name = "YR6"
        Me.YR6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR6.Size = New System.Drawing.Size(50, 15)
        Me.YR6.TabIndex = 302
        Me.YR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR5
        '
        Me.YR5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR5.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR5.ForeColor = System.Drawing.SystemColors.Info
        Me.YR5.Location = New System.Drawing.Point(869, 329)
        Me.YR5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR5.Name = "YR5"
        Me.YR5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR5.Size = New System.Drawing.Size(50, 15)
        Me.YR5.TabIndex = 301
        Me.YR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR4
        '
        Me.YR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR4.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR4.ForeColor = System.Drawing.SystemColors.Info
        Me.YR4.Location = New System.Drawing.Point(869, 375)
        Me.YR4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR4.Name = "YR4"
        Me.YR4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR4.Size = New System.Drawing.Size(50, 15)
        Me.YR4.TabIndex = 300
        Me.YR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR3
        '
        Me.YR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR3.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR3.ForeColor = System.Drawing.SystemColors.Info
        Me.YR3.Location = New System.Drawing.Point(869, 421)
        Me.YR3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR3.Name = "YR3"
        Me.YR3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR3.Size = New System.Drawing.Size(50, 15)
        Me.YR3.TabIndex = 299
        Me.YR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR2
        '
        Me.YR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR2.ForeColor = System.Drawing.SystemColors.Info
        Me.YR2.Location = New System.Drawing.Point(869, 467)
        Me.YR2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR2.Name = "YR2"
        Me.YR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR2.Size = New System.Drawing.Size(50, 15)
        Me.YR2.TabIndex = 298
        Me.YR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YR1
        '
        Me.YR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.YR1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YR1.ForeColor = System.Drawing.SystemColors.Info
        Me.YR1.Location = New System.Drawing.Point(869, 510)
        Me.YR1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YR1.Name = "YR1"
        Me.YR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YR1.Size = New System.Drawing.Size(50, 15)
        Me.YR1.TabIndex = 297
        Me.YR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'graph_annotation
        '
        Me.graph_annotation.BackColor = System.Drawing.Color.Transparent
        Me.graph_annotation.Cursor = System.Windows.Forms.Cursors.Default
        Me.graph_annotation.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.graph_annotation.ForeColor = System.Drawing.Color.White
        Me.graph_annotation.Location = New System.Drawing.Point(64, 555)
        Me.graph_annotation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.graph_annotation.Name = "graph_annotation"
        Me.graph_annotation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.graph_annotation.Size = New System.Drawing.Size(801, 20)
        Me.graph_annotation.TabIndex = 296
        Me.graph_annotation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB11
        '
        Me.XB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB11.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB11.ForeColor = System.Drawing.SystemColors.Info
        Me.XB11.Location = New System.Drawing.Point(842, 524)
        Me.XB11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB11.Name = "XB11"
        Me.XB11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB11.Size = New System.Drawing.Size(44, 15)
        Me.XB11.TabIndex = 295
        Me.XB11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB10
        '
        Me.XB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB10.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB10.ForeColor = System.Drawing.SystemColors.Info
        Me.XB10.Location = New System.Drawing.Point(762, 524)
        Me.XB10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB10.Name = "XB10"
        Me.XB10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB10.Size = New System.Drawing.Size(44, 15)
        Me.XB10.TabIndex = 294
        Me.XB10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB9
        '
        Me.XB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB9.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB9.ForeColor = System.Drawing.SystemColors.Info
        Me.XB9.Location = New System.Drawing.Point(682, 524)
        Me.XB9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB9.Name = "XB9"
        Me.XB9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB9.Size = New System.Drawing.Size(44, 15)
        Me.XB9.TabIndex = 293
        Me.XB9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB8
        '
        Me.XB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB8.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB8.ForeColor = System.Drawing.SystemColors.Info
        Me.XB8.Location = New System.Drawing.Point(602, 524)
        Me.XB8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB8.Name = "XB8"
        Me.XB8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB8.Size = New System.Drawing.Size(44, 15)
        Me.XB8.TabIndex = 292
        Me.XB8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB6
        '
        Me.XB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB6.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB6.ForeColor = System.Drawing.SystemColors.Info
        Me.XB6.Location = New System.Drawing.Point(442, 524)
        Me.XB6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB6.Name = "XB6"
        Me.XB6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB6.Size = New System.Drawing.Size(44, 15)
        Me.XB6.TabIndex = 291
        Me.XB6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB7
        '
        Me.XB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB7.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB7.ForeColor = System.Drawing.SystemColors.Info
        Me.XB7.Location = New System.Drawing.Point(522, 524)
        Me.XB7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB7.Name = "XB7"
        Me.XB7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB7.Size = New System.Drawing.Size(44, 15)
        Me.XB7.TabIndex = 290
        Me.XB7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB5
        '
        Me.XB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB5.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB5.ForeColor = System.Drawing.SystemColors.Info
        Me.XB5.Location = New System.Drawing.Point(362, 524)
        Me.XB5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB5.Name = "XB5"
        Me.XB5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB5.Size = New System.Drawing.Size(44, 15)
        Me.XB5.TabIndex = 289
        Me.XB5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB4
        '
        Me.XB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB4.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB4.ForeColor = System.Drawing.SystemColors.Info
        Me.XB4.Location = New System.Drawing.Point(282, 524)
        Me.XB4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB4.Name = "XB4"
        Me.XB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB4.Size = New System.Drawing.Size(44, 15)
        Me.XB4.TabIndex = 288
        Me.XB4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB3
        '
        Me.XB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB3.ForeColor = System.Drawing.SystemColors.Info
        Me.XB3.Location = New System.Drawing.Point(202, 524)
        Me.XB3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB3.Name = "XB3"
        Me.XB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB3.Size = New System.Drawing.Size(44, 15)
        Me.XB3.TabIndex = 287
        Me.XB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB2
        '
        Me.XB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB2.ForeColor = System.Drawing.SystemColors.Info
        Me.XB2.Location = New System.Drawing.Point(122, 524)
        Me.XB2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB2.Name = "XB2"
        Me.XB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB2.Size = New System.Drawing.Size(44, 15)
        Me.XB2.TabIndex = 286
        Me.XB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XB1
        '
        Me.XB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.XB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.XB1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XB1.ForeColor = System.Drawing.SystemColors.Info
        Me.XB1.Location = New System.Drawing.Point(42, 524)
        Me.XB1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.XB1.Name = "XB1"
        Me.XB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XB1.Size = New System.Drawing.Size(44, 15)
        Me.XB1.TabIndex = 285
        Me.XB1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'YL11
        '
        Me.YL11.BackColor = System.Drawing.Color.Transparent
        Me.YL11.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL11.ForeColor = System.Drawing.SystemColors.Info
        Me.YL11.Location = New System.Drawing.Point(11, 56)
        Me.YL11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL11.Name = "YL11"
        Me.YL11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL11.Size = New System.Drawing.Size(50, 15)
        Me.YL11.TabIndex = 284
        Me.YL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL10
        '
        Me.YL10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL10.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL10.ForeColor = System.Drawing.SystemColors.Info
        Me.YL10.Location = New System.Drawing.Point(11, 99)
        Me.YL10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL10.Name = "YL10"
        Me.YL10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL10.Size = New System.Drawing.Size(50, 15)
        Me.YL10.TabIndex = 283
        Me.YL10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL9
        '
        Me.YL9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL9.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL9.ForeColor = System.Drawing.SystemColors.Info
        Me.YL9.Location = New System.Drawing.Point(11, 145)
        Me.YL9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL9.Name = "YL9"
        Me.YL9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL9.Size = New System.Drawing.Size(50, 15)
        Me.YL9.TabIndex = 282
        Me.YL9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL8
        '
        Me.YL8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL8.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL8.ForeColor = System.Drawing.SystemColors.Info
        Me.YL8.Location = New System.Drawing.Point(11, 191)
        Me.YL8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL8.Name = "YL8"
        Me.YL8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL8.Size = New System.Drawing.Size(50, 15)
        Me.YL8.TabIndex = 281
        Me.YL8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL7
        '
        Me.YL7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL7.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL7.ForeColor = System.Drawing.SystemColors.Info
        Me.YL7.Location = New System.Drawing.Point(11, 237)
        Me.YL7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL7.Name = "YL7"
        Me.YL7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL7.Size = New System.Drawing.Size(50, 15)
        Me.YL7.TabIndex = 280
        Me.YL7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL6
        '
        Me.YL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL6.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL6.ForeColor = System.Drawing.SystemColors.Info
        Me.YL6.Location = New System.Drawing.Point(11, 283)
        Me.YL6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL6.Name = "YL6"
        Me.YL6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL6.Size = New System.Drawing.Size(50, 15)
        Me.YL6.TabIndex = 279
        Me.YL6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL5
        '
        Me.YL5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL5.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL5.ForeColor = System.Drawing.SystemColors.Info
        Me.YL5.Location = New System.Drawing.Point(11, 329)
        Me.YL5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL5.Name = "YL5"
        Me.YL5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL5.Size = New System.Drawing.Size(50, 15)
        Me.YL5.TabIndex = 278
        Me.YL5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL4
        '
        Me.YL4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL4.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL4.ForeColor = System.Drawing.SystemColors.Info
        Me.YL4.Location = New System.Drawing.Point(11, 375)
        Me.YL4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL4.Name = "YL4"
        Me.YL4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL4.Size = New System.Drawing.Size(50, 15)
        Me.YL4.TabIndex = 277
        Me.YL4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL3
        '
        Me.YL3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL3.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL3.ForeColor = System.Drawing.SystemColors.Info
        Me.YL3.Location = New System.Drawing.Point(11, 421)
        Me.YL3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL3.Name = "YL3"
        Me.YL3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL3.Size = New System.Drawing.Size(50, 15)
        Me.YL3.TabIndex = 276
        Me.YL3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL2
        '
        Me.YL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL2.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL2.ForeColor = System.Drawing.SystemColors.Info
        Me.YL2.Location = New System.Drawing.Point(11, 467)
        Me.YL2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL2.Name = "YL2"
        Me.YL2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL2.Size = New System.Drawing.Size(50, 15)
        Me.YL2.TabIndex = 275
        Me.YL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YL1
        '
        Me.YL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.YL1.Cursor = System.Windows.Forms.Cursors.Default
        Me.YL1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YL1.ForeColor = System.Drawing.SystemColors.Info
        Me.YL1.Location = New System.Drawing.Point(11, 510)
        Me.YL1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.YL1.Name = "YL1"
        Me.YL1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YL1.Size = New System.Drawing.Size(50, 15)
        Me.YL1.TabIndex = 274
        Me.YL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(64, 60)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(801, 461)
        Me.PictureBox1.TabIndex = 269
        Me.PictureBox1.TabStop = False
        '
        'oPanel1
        '
        Me.oPanel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.oPanel1.Controls.Add(Me.GroupBox10)
        Me.oPanel1.Controls.Add(Me.GroupBox6)
        Me.oPanel1.Controls.Add(Me.Label28)
        Me.oPanel1.Location = New System.Drawing.Point(1271, 91)
        Me.oPanel1.Name = "oPanel1"
        Me.oPanel1.Size = New System.Drawing.Size(280, 581)
        Me.oPanel1.TabIndex = 370
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.outputBox1a)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.opb_sm)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.opb_xraysource)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.opb_sh)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.opb_iv)
        Me.GroupBox10.Controls.Add(Me.opb_tr)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.opb_chi)
        Me.GroupBox10.Controls.Add(Me.opb_phi)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.outputBox2)
        Me.GroupBox10.Controls.Add(Me.outputBox3)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.OutPutBox11)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Location = New System.Drawing.Point(7, 33)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(266, 320)
        Me.GroupBox10.TabIndex = 351
        Me.GroupBox10.TabStop = False
        '
        'outputBox1a
        '
        Me.outputBox1a.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.outputBox1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.outputBox1a.Cursor = System.Windows.Forms.Cursors.No
        Me.outputBox1a.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputBox1a.ForeColor = System.Drawing.Color.Black
        Me.outputBox1a.Location = New System.Drawing.Point(177, 15)
        Me.outputBox1a.Name = "outputBox1a"
        Me.outputBox1a.Size = New System.Drawing.Size(80, 26)
        Me.outputBox1a.TabIndex = 430
        Me.outputBox1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label9.Location = New System.Drawing.Point(148, 125)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 20)
        Me.Label9.TabIndex = 379
        Me.Label9.Text = "(c)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label8.Location = New System.Drawing.Point(148, 154)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 20)
        Me.Label8.TabIndex = 379
        Me.Label8.Text = "(f)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label7.Location = New System.Drawing.Point(149, 44)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 20)
        Me.Label7.TabIndex = 429
        Me.Label7.Text = "(q)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label5.Location = New System.Drawing.Point(141, 17)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 20)
        Me.Label5.TabIndex = 365
        Me.Label5.Text = "(2q)"
        '
        'opb_sm
        '
        Me.opb_sm.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_sm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_sm.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_sm.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_sm.ForeColor = System.Drawing.Color.Black
        Me.opb_sm.Location = New System.Drawing.Point(177, 177)
        Me.opb_sm.Name = "opb_sm"
        Me.opb_sm.Size = New System.Drawing.Size(80, 26)
        Me.opb_sm.TabIndex = 420
        Me.opb_sm.Text = "Standard"
        Me.opb_sm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(9, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 26)
        Me.Label10.TabIndex = 419
        Me.Label10.Text = "Scan Mode"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'opb_xraysource
        '
        Me.opb_xraysource.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_xraysource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_xraysource.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_xraysource.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_xraysource.ForeColor = System.Drawing.Color.Black
        Me.opb_xraysource.Location = New System.Drawing.Point(177, 258)
        Me.opb_xraysource.Name = "opb_xraysource"
        Me.opb_xraysource.Size = New System.Drawing.Size(80, 26)
        Me.opb_xraysource.TabIndex = 418
        Me.opb_xraysource.Text = "1.54051"
        Me.opb_xraysource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(9, 258)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(168, 26)
        Me.Label48.TabIndex = 417
        Me.Label48.Text = "X-ray Source"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'opb_sh
        '
        Me.opb_sh.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_sh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_sh.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_sh.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_sh.ForeColor = System.Drawing.Color.Black
        Me.opb_sh.Location = New System.Drawing.Point(177, 231)
        Me.opb_sh.Name = "opb_sh"
        Me.opb_sh.Size = New System.Drawing.Size(80, 26)
        Me.opb_sh.TabIndex = 415
        Me.opb_sh.Text = "Manual"
        Me.opb_sh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(9, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 26)
        Me.Label11.TabIndex = 413
        Me.Label11.Text = "Shutter"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'opb_iv
        '
        Me.opb_iv.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_iv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_iv.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_iv.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_iv.ForeColor = System.Drawing.Color.Black
        Me.opb_iv.Location = New System.Drawing.Point(177, 285)
        Me.opb_iv.Name = "opb_iv"
        Me.opb_iv.Size = New System.Drawing.Size(80, 26)
        Me.opb_iv.TabIndex = 410
        Me.opb_iv.Text = "Elegant"
        Me.opb_iv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'opb_tr
        '
        Me.opb_tr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_tr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_tr.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_tr.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_tr.ForeColor = System.Drawing.Color.Black
        Me.opb_tr.Location = New System.Drawing.Point(177, 204)
        Me.opb_tr.Name = "opb_tr"
        Me.opb_tr.Size = New System.Drawing.Size(80, 26)
        Me.opb_tr.TabIndex = 409
        Me.opb_tr.Text = "-"
        Me.opb_tr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(9, 285)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 26)
        Me.Label12.TabIndex = 408
        Me.Label12.Text = "Interface View"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(9, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(168, 26)
        Me.Label26.TabIndex = 407
        Me.Label26.Text = "Translation"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'opb_chi
        '
        Me.opb_chi.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_chi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_chi.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_chi.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_chi.ForeColor = System.Drawing.Color.Black
        Me.opb_chi.Location = New System.Drawing.Point(177, 123)
        Me.opb_chi.Name = "opb_chi"
        Me.opb_chi.Size = New System.Drawing.Size(80, 26)
        Me.opb_chi.TabIndex = 406
        Me.opb_chi.Text = "-"
        Me.opb_chi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'opb_phi
        '
        Me.opb_phi.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.opb_phi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_phi.Cursor = System.Windows.Forms.Cursors.No
        Me.opb_phi.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_phi.ForeColor = System.Drawing.Color.Black
        Me.opb_phi.Location = New System.Drawing.Point(177, 150)
        Me.opb_phi.Name = "opb_phi"
        Me.opb_phi.Size = New System.Drawing.Size(80, 26)
        Me.opb_phi.TabIndex = 405
        Me.opb_phi.Text = "-"
        Me.opb_phi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(9, 123)
        Me.Label45.Name = "Label45"
        Me.Label45.Padding = New System.Windows.Forms.Padding(0, 0, 24, 0)
        Me.Label45.Size = New System.Drawing.Size(168, 26)
        Me.Label45.TabIndex = 404
        Me.Label45.Text = "Chi"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Location = New System.Drawing.Point(9, 150)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(0, 0, 24, 0)
        Me.Label46.Size = New System.Drawing.Size(168, 26)
        Me.Label46.TabIndex = 403
        Me.Label46.Text = "Phi"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'outputBox2
        '
        Me.outputBox2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.outputBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.outputBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.outputBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputBox2.ForeColor = System.Drawing.Color.Black
        Me.outputBox2.Location = New System.Drawing.Point(177, 69)
        Me.outputBox2.Name = "outputBox2"
        Me.outputBox2.Size = New System.Drawing.Size(80, 26)
        Me.outputBox2.TabIndex = 402
        Me.outputBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'outputBox3
        '
        Me.outputBox3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.outputBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.outputBox3.Cursor = System.Windows.Forms.Cursors.No
        Me.outputBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputBox3.ForeColor = System.Drawing.Color.Black
        Me.outputBox3.Location = New System.Drawing.Point(177, 96)
        Me.outputBox3.Name = "outputBox3"
        Me.outputBox3.Size = New System.Drawing.Size(80, 26)
        Me.outputBox3.TabIndex = 401
        Me.outputBox3.Text = "0"
        Me.outputBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(9, 69)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(168, 26)
        Me.Label43.TabIndex = 400
        Me.Label43.Text = "d-Space"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(9, 96)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(168, 26)
        Me.Label44.TabIndex = 399
        Me.Label44.Text = "Counts / Second"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OutPutBox11
        '
        Me.OutPutBox11.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.OutPutBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutPutBox11.Cursor = System.Windows.Forms.Cursors.No
        Me.OutPutBox11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutPutBox11.ForeColor = System.Drawing.Color.Black
        Me.OutPutBox11.Location = New System.Drawing.Point(177, 42)
        Me.OutPutBox11.Name = "OutPutBox11"
        Me.OutPutBox11.Size = New System.Drawing.Size(80, 26)
        Me.OutPutBox11.TabIndex = 397
        Me.OutPutBox11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Location = New System.Drawing.Point(9, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(0, 0, 30, 0)
        Me.Label39.Size = New System.Drawing.Size(168, 26)
        Me.Label39.TabIndex = 396
        Me.Label39.Text = "2 Theta"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Candara", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(9, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Padding = New System.Windows.Forms.Padding(0, 0, 22, 0)
        Me.Label40.Size = New System.Drawing.Size(168, 26)
        Me.Label40.TabIndex = 395
        Me.Label40.Text = "Theta"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.opb_alert)
        Me.GroupBox6.Controls.Add(Me.outputBox1)
        Me.GroupBox6.Controls.Add(Me.inputBox2)
        Me.GroupBox6.Controls.Add(Me.inputBox1)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(7, 359)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(267, 210)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Logbook"
        '
        'opb_alert
        '
        Me.opb_alert.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.opb_alert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.opb_alert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opb_alert.ForeColor = System.Drawing.Color.Black
        Me.opb_alert.FormattingEnabled = True
        Me.opb_alert.HorizontalScrollbar = True
        Me.opb_alert.Location = New System.Drawing.Point(5, 32)
        Me.opb_alert.Name = "opb_alert"
        Me.opb_alert.ScrollAlwaysVisible = True
        Me.opb_alert.Size = New System.Drawing.Size(257, 171)
        Me.opb_alert.TabIndex = 393
        '
        'outputBox1
        '
        Me.outputBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.outputBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.outputBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputBox1.ForeColor = System.Drawing.Color.LightGray
        Me.outputBox1.Location = New System.Drawing.Point(215, 13)
        Me.outputBox1.Name = "outputBox1"
        Me.outputBox1.Size = New System.Drawing.Size(47, 15)
        Me.outputBox1.TabIndex = 398
        Me.outputBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(280, 26)
        Me.Label28.TabIndex = 350
        Me.Label28.Text = "Current Status"
        '
        'caution_off
        '
        Me.caution_off.Image = CType(resources.GetObject("caution_off.Image"), System.Drawing.Image)
        Me.caution_off.Location = New System.Drawing.Point(9, 557)
        Me.caution_off.Name = "caution_off"
        Me.caution_off.Size = New System.Drawing.Size(164, 120)
        Me.caution_off.TabIndex = 371
        '
        'caution_on
        '
        Me.caution_on.Image = CType(resources.GetObject("caution_on.Image"), System.Drawing.Image)
        Me.caution_on.Location = New System.Drawing.Point(4, 557)
        Me.caution_on.Name = "caution_on"
        Me.caution_on.Size = New System.Drawing.Size(174, 120)
        Me.caution_on.TabIndex = 372
        '
        'xBulbOff
        '
        Me.xBulbOff.BackgroundImage = CType(resources.GetObject("xBulbOff.BackgroundImage"), System.Drawing.Image)
        Me.xBulbOff.Location = New System.Drawing.Point(51, 536)
        Me.xBulbOff.Name = "xBulbOff"
        Me.xBulbOff.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.xBulbOff.Size = New System.Drawing.Size(86, 86)
        Me.xBulbOff.TabIndex = 374
        Me.xBulbOff.TabStop = False
        '
        'xBulbOn
        '
        Me.xBulbOn.Image = CType(resources.GetObject("xBulbOn.Image"), System.Drawing.Image)
        Me.xBulbOn.Location = New System.Drawing.Point(51, 536)
        Me.xBulbOn.Name = "xBulbOn"
        Me.xBulbOn.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.xBulbOn.Size = New System.Drawing.Size(86, 86)
        Me.xBulbOn.TabIndex = 373
        Me.xBulbOn.TabStop = False
        '
        'Banner
        '
        Me.Banner.BackColor = System.Drawing.Color.Red
        Me.Banner.Image = CType(resources.GetObject("Banner.Image"), System.Drawing.Image)
        Me.Banner.Location = New System.Drawing.Point(7, 699)
        Me.Banner.Margin = New System.Windows.Forms.Padding(4)
        Me.Banner.Name = "Banner"
        Me.Banner.Size = New System.Drawing.Size(28, 104)
        Me.Banner.TabIndex = 377
        Me.Banner.TabStop = False
        '
        'startProgram
        '
        Me.startProgram.BackColor = System.Drawing.Color.Black
        Me.startProgram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.startProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startProgram.ForeColor = System.Drawing.Color.Yellow
        Me.startProgram.Image = CType(resources.GetObject("startProgram.Image"), System.Drawing.Image)
        Me.startProgram.Location = New System.Drawing.Point(45, 711)
        Me.startProgram.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.startProgram.Name = "startProgram"
        Me.startProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.startProgram.Size = New System.Drawing.Size(120, 40)
        Me.startProgram.TabIndex = 378
        Me.startProgram.Text = "Start"
        Me.startProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'stopProgram
        '
        Me.stopProgram.BackColor = System.Drawing.Color.Black
        Me.stopProgram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stopProgram.ForeColor = System.Drawing.Color.Yellow
        Me.stopProgram.Image = CType(resources.GetObject("stopProgram.Image"), System.Drawing.Image)
        Me.stopProgram.Location = New System.Drawing.Point(45, 752)
        Me.stopProgram.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.stopProgram.Name = "stopProgram"
        Me.stopProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stopProgram.Size = New System.Drawing.Size(120, 40)
        Me.stopProgram.TabIndex = 375
        Me.stopProgram.Text = "Stop"
        Me.stopProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(35, 699)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 104)
        Me.Label3.TabIndex = 376
        '
        'hide_panel
        '
        Me.hide_panel.BackgroundImage = CType(resources.GetObject("hide_panel.BackgroundImage"), System.Drawing.Image)
        Me.hide_panel.Controls.Add(Me.btn_hide_panel)
        Me.hide_panel.Location = New System.Drawing.Point(220, 645)
        Me.hide_panel.Name = "hide_panel"
        Me.hide_panel.Size = New System.Drawing.Size(63, 61)
        Me.hide_panel.TabIndex = 379
        '
        'btn_hide_panel
        '
        Me.btn_hide_panel.BackColor = System.Drawing.Color.Transparent
        Me.btn_hide_panel.Location = New System.Drawing.Point(1541, 779)
        Me.btn_hide_panel.Name = "btn_hide_panel"
        Me.btn_hide_panel.Size = New System.Drawing.Size(40, 40)
        Me.btn_hide_panel.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1584, 822)
        Me.Controls.Add(Me.hide_panel)
        Me.Controls.Add(Me.Banner)
        Me.Controls.Add(Me.startProgram)
        Me.Controls.Add(Me.stopProgram)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.caution_off)
        Me.Controls.Add(Me.caution_on)
        Me.Controls.Add(Me.xBulbOff)
        Me.Controls.Add(Me.xBulbOn)
        Me.Controls.Add(Me.oPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.input_Panel)
        Me.Controls.Add(Me.Caution1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XPLORE v08.16d"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.input_Panel.ResumeLayout(False)
        Me.input_Panel.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.oPanel1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.xBulbOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xBulbOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Banner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hide_panel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
