Partial Class examSelection
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(examSelection))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.helpButton = New System.Windows.Forms.Button()
        Me.settingsButton = New System.Windows.Forms.Button()
        Me.activateSoftware = New System.Windows.Forms.Button()
        Me.payNowButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.overallSoftwareRatingLbl = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.systemIdLbl = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.marqueeLbl = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RoundedGroupBox1 = New LorbeVia.RoundedGroupBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RoundedGroupBox15 = New LorbeVia.RoundedGroupBox()
        Me.liveTestBtn = New System.Windows.Forms.Button()
        Me.otherExamDictationBtn = New System.Windows.Forms.Button()
        Me.otherExamPrintModeBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreSetting_otherExam = New System.Windows.Forms.Button()
        Me.languageCB_otherExam = New System.Windows.Forms.ComboBox()
        Me.timeCB_otherExam = New System.Windows.Forms.ComboBox()
        Me.RoundedGroupBox16 = New LorbeVia.RoundedGroupBox()
        Me.uppclBtn = New System.Windows.Forms.Button()
        Me.upssscBtn = New System.Windows.Forms.Button()
        Me.upPoliceBtn = New System.Windows.Forms.Button()
        Me.upAllahabadHighcourtBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreSetting_up = New System.Windows.Forms.Button()
        Me.languageCB_up = New System.Windows.Forms.ComboBox()
        Me.timeCB_up = New System.Windows.Forms.ComboBox()
        Me.RoundedGroupBox6 = New LorbeVia.RoundedGroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RoundedGroupBox3 = New LorbeVia.RoundedGroupBox()
        Me.englishLearningPracticeBtn = New System.Windows.Forms.Button()
        Me.englishTestPracticeBtn = New System.Windows.Forms.Button()
        Me.RoundedGroupBox4 = New LorbeVia.RoundedGroupBox()
        Me.hindiMangalLearningPracticeBtn = New System.Windows.Forms.Button()
        Me.hindiMangalTestPracticeBtn = New System.Windows.Forms.Button()
        Me.RoundedGroupBox5 = New LorbeVia.RoundedGroupBox()
        Me.hindiKrutidevTestPracticeBtn = New System.Windows.Forms.Button()
        Me.hindiKrutidevLearningPracticeBtn = New System.Windows.Forms.Button()
        Me.RoundedGroupBox7 = New LorbeVia.RoundedGroupBox()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.RoundedGroupBox10 = New LorbeVia.RoundedGroupBox()
        Me.biharCivilCourtBtn = New System.Windows.Forms.Button()
        Me.biharBeltronBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreSetting_bihar = New System.Windows.Forms.Button()
        Me.languageCB_bihar = New System.Windows.Forms.ComboBox()
        Me.timeCB_bihar = New System.Windows.Forms.ComboBox()
        Me.RoundedGroupBox9 = New LorbeVia.RoundedGroupBox()
        Me.mpPoliceBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreSetting_MP = New System.Windows.Forms.Button()
        Me.languageCB_MP = New System.Windows.Forms.ComboBox()
        Me.timeCB_MP = New System.Windows.Forms.ComboBox()
        Me.mpHighcourtButton = New System.Windows.Forms.Button()
        Me.mpHighcourtJJABtn = New System.Windows.Forms.Button()
        Me.cpctButton = New System.Windows.Forms.Button()
        Me.RoundedGroupBox8 = New LorbeVia.RoundedGroupBox()
        Me.bsf = New System.Windows.Forms.Button()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreSetting_allIndia = New System.Windows.Forms.Button()
        Me.languageCB_allIndia = New System.Windows.Forms.ComboBox()
        Me.timeCB_allIndia = New System.Windows.Forms.ComboBox()
        Me.rrbNtpcButton = New System.Windows.Forms.Button()
        Me.sscButton = New System.Windows.Forms.Button()
        Me.otherExamButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.versionLbl = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.termsAndConditions = New System.Windows.Forms.LinkLabel()
        Me.disclamer = New System.Windows.Forms.LinkLabel()
        Me.website = New System.Windows.Forms.LinkLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.RoundedGroupBox1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.RoundedGroupBox15.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.RoundedGroupBox16.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.RoundedGroupBox6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.RoundedGroupBox3.SuspendLayout()
        Me.RoundedGroupBox4.SuspendLayout()
        Me.RoundedGroupBox5.SuspendLayout()
        Me.RoundedGroupBox7.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.RoundedGroupBox10.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.RoundedGroupBox9.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.RoundedGroupBox8.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(904, 581)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'applicationName
        '
        Me.applicationName.AutoSize = True
        Me.applicationName.BackColor = System.Drawing.Color.LightSeaGreen
        Me.applicationName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.applicationName.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applicationName.ForeColor = System.Drawing.Color.White
        Me.applicationName.Location = New System.Drawing.Point(3, 0)
        Me.applicationName.Name = "applicationName"
        Me.applicationName.Size = New System.Drawing.Size(898, 83)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 86)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(898, 466)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(898, 70)
        Me.TableLayoutPanel8.TabIndex = 8
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 167.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.helpButton, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.settingsButton, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.activateSoftware, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.payNowButton, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(898, 40)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'helpButton
        '
        Me.helpButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpButton.Location = New System.Drawing.Point(771, 3)
        Me.helpButton.Name = "helpButton"
        Me.helpButton.Size = New System.Drawing.Size(124, 34)
        Me.helpButton.TabIndex = 7
        Me.helpButton.TabStop = False
        Me.helpButton.Text = "Help"
        Me.helpButton.UseVisualStyleBackColor = True
        '
        'settingsButton
        '
        Me.settingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.settingsButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settingsButton.Location = New System.Drawing.Point(641, 3)
        Me.settingsButton.Name = "settingsButton"
        Me.settingsButton.Size = New System.Drawing.Size(124, 34)
        Me.settingsButton.TabIndex = 4
        Me.settingsButton.TabStop = False
        Me.settingsButton.Text = "Settings"
        Me.settingsButton.UseVisualStyleBackColor = True
        '
        'activateSoftware
        '
        Me.activateSoftware.Dock = System.Windows.Forms.DockStyle.Fill
        Me.activateSoftware.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activateSoftware.Location = New System.Drawing.Point(511, 3)
        Me.activateSoftware.Name = "activateSoftware"
        Me.activateSoftware.Size = New System.Drawing.Size(124, 34)
        Me.activateSoftware.TabIndex = 5
        Me.activateSoftware.TabStop = False
        Me.activateSoftware.Text = "Activate Software"
        Me.activateSoftware.UseVisualStyleBackColor = True
        '
        'payNowButton
        '
        Me.payNowButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.payNowButton.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payNowButton.ForeColor = System.Drawing.Color.Black
        Me.payNowButton.Location = New System.Drawing.Point(344, 3)
        Me.payNowButton.Name = "payNowButton"
        Me.payNowButton.Size = New System.Drawing.Size(161, 34)
        Me.payNowButton.TabIndex = 6
        Me.payNowButton.TabStop = False
        Me.payNowButton.Text = "How to activate?"
        Me.payNowButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 40)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Customer Support : 1234567890, 0987654321"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 222.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel1, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.systemIdLbl, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel4, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 40)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(898, 30)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.overallSoftwareRatingLbl)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(676, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(222, 30)
        Me.Panel1.TabIndex = 14
        '
        'overallSoftwareRatingLbl
        '
        Me.overallSoftwareRatingLbl.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.overallSoftwareRatingLbl.AutoSize = True
        Me.overallSoftwareRatingLbl.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.overallSoftwareRatingLbl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.overallSoftwareRatingLbl.Location = New System.Drawing.Point(3, 5)
        Me.overallSoftwareRatingLbl.Name = "overallSoftwareRatingLbl"
        Me.overallSoftwareRatingLbl.Size = New System.Drawing.Size(99, 19)
        Me.overallSoftwareRatingLbl.TabIndex = 10
        Me.overallSoftwareRatingLbl.Text = "Rating 4.4 / 5"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(108, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(111, 19)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Users Feedback"
        '
        'systemIdLbl
        '
        Me.systemIdLbl.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.systemIdLbl.AutoSize = True
        Me.systemIdLbl.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemIdLbl.Location = New System.Drawing.Point(3, 3)
        Me.systemIdLbl.Name = "systemIdLbl"
        Me.systemIdLbl.Size = New System.Drawing.Size(229, 23)
        Me.systemIdLbl.TabIndex = 13
        Me.systemIdLbl.Text = "User Id : 010120220101015"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.marqueeLbl)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(338, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(338, 30)
        Me.Panel4.TabIndex = 12
        '
        'marqueeLbl
        '
        Me.marqueeLbl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.marqueeLbl.AutoSize = True
        Me.marqueeLbl.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marqueeLbl.ForeColor = System.Drawing.Color.Black
        Me.marqueeLbl.Location = New System.Drawing.Point(29, 5)
        Me.marqueeLbl.Name = "marqueeLbl"
        Me.marqueeLbl.Size = New System.Drawing.Size(261, 23)
        Me.marqueeLbl.TabIndex = 0
        Me.marqueeLbl.Text = "marquee label to show message."
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 70)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(898, 396)
        Me.Panel5.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(881, 582)
        Me.Panel3.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RoundedGroupBox1, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RoundedGroupBox6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RoundedGroupBox7, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(881, 582)
        Me.TableLayoutPanel4.TabIndex = 9
        '
        'RoundedGroupBox1
        '
        Me.RoundedGroupBox1.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox1.BackgroundGradientColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox1.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox1.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox1.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox1.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox1.BorderThickness = 1.0!
        Me.RoundedGroupBox1.Controls.Add(Me.TableLayoutPanel9)
        Me.RoundedGroupBox1.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox1.GroupImage = Nothing
        Me.RoundedGroupBox1.GroupTitle = ""
        Me.RoundedGroupBox1.Location = New System.Drawing.Point(539, 3)
        Me.RoundedGroupBox1.Name = "RoundedGroupBox1"
        Me.RoundedGroupBox1.Padding = New System.Windows.Forms.Padding(3, 3, 7, 15)
        Me.RoundedGroupBox1.PaintGroupBox = False
        Me.RoundedGroupBox1.RoundCorners = 5
        Me.RoundedGroupBox1.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox1.ShadowControl = True
        Me.RoundedGroupBox1.ShadowThickness = 5
        Me.RoundedGroupBox1.ShadowTileThickness = 2
        Me.RoundedGroupBox1.Size = New System.Drawing.Size(339, 576)
        Me.RoundedGroupBox1.TabIndex = 9
        Me.RoundedGroupBox1.TabStop = False
        Me.RoundedGroupBox1.Text = "RoundedGroupBox1"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RoundedGroupBox15, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.RoundedGroupBox16, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 20)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(329, 541)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'RoundedGroupBox15
        '
        Me.RoundedGroupBox15.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox15.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox15.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox15.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox15.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox15.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox15.BorderThickness = 1.0!
        Me.RoundedGroupBox15.Controls.Add(Me.liveTestBtn)
        Me.RoundedGroupBox15.Controls.Add(Me.otherExamDictationBtn)
        Me.RoundedGroupBox15.Controls.Add(Me.otherExamPrintModeBtn)
        Me.RoundedGroupBox15.Controls.Add(Me.TableLayoutPanel15)
        Me.RoundedGroupBox15.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox15.GroupImage = Nothing
        Me.RoundedGroupBox15.GroupTitle = "Other Type of Exams"
        Me.RoundedGroupBox15.Location = New System.Drawing.Point(3, 183)
        Me.RoundedGroupBox15.Name = "RoundedGroupBox15"
        Me.RoundedGroupBox15.Padding = New System.Windows.Forms.Padding(10, 15, 10, 3)
        Me.RoundedGroupBox15.PaintGroupBox = False
        Me.RoundedGroupBox15.RoundCorners = 5
        Me.RoundedGroupBox15.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox15.ShadowControl = True
        Me.RoundedGroupBox15.ShadowThickness = 2
        Me.RoundedGroupBox15.ShadowTileThickness = 2
        Me.RoundedGroupBox15.Size = New System.Drawing.Size(323, 174)
        Me.RoundedGroupBox15.TabIndex = 1
        Me.RoundedGroupBox15.TabStop = False
        Me.RoundedGroupBox15.Text = "RoundedGroupBox15"
        '
        'liveTestBtn
        '
        Me.liveTestBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.liveTestBtn.BackgroundImage = My.Resources.Resources.liveTest
        Me.liveTestBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.liveTestBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.liveTestBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.liveTestBtn.Location = New System.Drawing.Point(185, 76)
        Me.liveTestBtn.Name = "liveTestBtn"
        Me.liveTestBtn.Size = New System.Drawing.Size(80, 90)
        Me.liveTestBtn.TabIndex = 10
        Me.liveTestBtn.TabStop = False
        Me.liveTestBtn.UseVisualStyleBackColor = True
        '
        'otherExamDictationBtn
        '
        Me.otherExamDictationBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.otherExamDictationBtn.BackgroundImage = My.Resources.Resources.dictation
        Me.otherExamDictationBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.otherExamDictationBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.otherExamDictationBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherExamDictationBtn.Location = New System.Drawing.Point(99, 77)
        Me.otherExamDictationBtn.Name = "otherExamDictationBtn"
        Me.otherExamDictationBtn.Size = New System.Drawing.Size(80, 90)
        Me.otherExamDictationBtn.TabIndex = 10
        Me.otherExamDictationBtn.TabStop = False
        Me.otherExamDictationBtn.UseVisualStyleBackColor = True
        '
        'otherExamPrintModeBtn
        '
        Me.otherExamPrintModeBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.otherExamPrintModeBtn.BackgroundImage = My.Resources.Resources.printMode
        Me.otherExamPrintModeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.otherExamPrintModeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.otherExamPrintModeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherExamPrintModeBtn.Location = New System.Drawing.Point(13, 76)
        Me.otherExamPrintModeBtn.Name = "otherExamPrintModeBtn"
        Me.otherExamPrintModeBtn.Size = New System.Drawing.Size(80, 90)
        Me.otherExamPrintModeBtn.TabIndex = 9
        Me.otherExamPrintModeBtn.TabStop = False
        Me.otherExamPrintModeBtn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.moreSetting_otherExam, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.languageCB_otherExam, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.timeCB_otherExam, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(10, 35)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(303, 34)
        Me.TableLayoutPanel15.TabIndex = 8
        '
        'moreSetting_otherExam
        '
        Me.moreSetting_otherExam.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreSetting_otherExam.Location = New System.Drawing.Point(189, 3)
        Me.moreSetting_otherExam.Name = "moreSetting_otherExam"
        Me.moreSetting_otherExam.Size = New System.Drawing.Size(53, 24)
        Me.moreSetting_otherExam.TabIndex = 8
        Me.moreSetting_otherExam.Text = "More..."
        Me.moreSetting_otherExam.UseVisualStyleBackColor = True
        '
        'languageCB_otherExam
        '
        Me.languageCB_otherExam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languageCB_otherExam.DropDownWidth = 120
        Me.languageCB_otherExam.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageCB_otherExam.FormattingEnabled = True
        Me.languageCB_otherExam.Location = New System.Drawing.Point(3, 3)
        Me.languageCB_otherExam.Name = "languageCB_otherExam"
        Me.languageCB_otherExam.Size = New System.Drawing.Size(87, 23)
        Me.languageCB_otherExam.TabIndex = 0
        '
        'timeCB_otherExam
        '
        Me.timeCB_otherExam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeCB_otherExam.DropDownWidth = 120
        Me.timeCB_otherExam.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCB_otherExam.FormattingEnabled = True
        Me.timeCB_otherExam.Location = New System.Drawing.Point(96, 3)
        Me.timeCB_otherExam.Name = "timeCB_otherExam"
        Me.timeCB_otherExam.Size = New System.Drawing.Size(87, 23)
        Me.timeCB_otherExam.TabIndex = 1
        '
        'RoundedGroupBox16
        '
        Me.RoundedGroupBox16.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox16.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox16.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox16.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox16.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox16.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox16.BorderThickness = 1.0!
        Me.RoundedGroupBox16.Controls.Add(Me.uppclBtn)
        Me.RoundedGroupBox16.Controls.Add(Me.upssscBtn)
        Me.RoundedGroupBox16.Controls.Add(Me.upPoliceBtn)
        Me.RoundedGroupBox16.Controls.Add(Me.upAllahabadHighcourtBtn)
        Me.RoundedGroupBox16.Controls.Add(Me.TableLayoutPanel16)
        Me.RoundedGroupBox16.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox16.GroupImage = Nothing
        Me.RoundedGroupBox16.GroupTitle = "UP Exams"
        Me.RoundedGroupBox16.Location = New System.Drawing.Point(3, 3)
        Me.RoundedGroupBox16.Name = "RoundedGroupBox16"
        Me.RoundedGroupBox16.Padding = New System.Windows.Forms.Padding(10, 15, 10, 3)
        Me.RoundedGroupBox16.PaintGroupBox = False
        Me.RoundedGroupBox16.RoundCorners = 5
        Me.RoundedGroupBox16.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox16.ShadowControl = True
        Me.RoundedGroupBox16.ShadowThickness = 2
        Me.RoundedGroupBox16.ShadowTileThickness = 2
        Me.RoundedGroupBox16.Size = New System.Drawing.Size(323, 174)
        Me.RoundedGroupBox16.TabIndex = 0
        Me.RoundedGroupBox16.TabStop = False
        Me.RoundedGroupBox16.Text = " "
        '
        'uppclBtn
        '
        Me.uppclBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.uppclBtn.BackgroundImage = My.Resources.Resources.uppcl
        Me.uppclBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.uppclBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.uppclBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uppclBtn.Location = New System.Drawing.Point(270, 76)
        Me.uppclBtn.Name = "uppclBtn"
        Me.uppclBtn.Size = New System.Drawing.Size(80, 90)
        Me.uppclBtn.TabIndex = 19
        Me.uppclBtn.TabStop = False
        Me.uppclBtn.UseVisualStyleBackColor = True
        '
        'upssscBtn
        '
        Me.upssscBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.upssscBtn.BackgroundImage = My.Resources.Resources.upsssc
        Me.upssscBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upssscBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.upssscBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upssscBtn.Location = New System.Drawing.Point(185, 76)
        Me.upssscBtn.Name = "upssscBtn"
        Me.upssscBtn.Size = New System.Drawing.Size(80, 90)
        Me.upssscBtn.TabIndex = 18
        Me.upssscBtn.TabStop = False
        Me.upssscBtn.UseVisualStyleBackColor = True
        '
        'upPoliceBtn
        '
        Me.upPoliceBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.upPoliceBtn.BackgroundImage = My.Resources.Resources.uppolice
        Me.upPoliceBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upPoliceBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.upPoliceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upPoliceBtn.Location = New System.Drawing.Point(99, 76)
        Me.upPoliceBtn.Name = "upPoliceBtn"
        Me.upPoliceBtn.Size = New System.Drawing.Size(80, 90)
        Me.upPoliceBtn.TabIndex = 17
        Me.upPoliceBtn.TabStop = False
        Me.upPoliceBtn.UseVisualStyleBackColor = True
        '
        'upAllahabadHighcourtBtn
        '
        Me.upAllahabadHighcourtBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.upAllahabadHighcourtBtn.BackgroundImage = My.Resources.Resources.allahabadHighcourt
        Me.upAllahabadHighcourtBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.upAllahabadHighcourtBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.upAllahabadHighcourtBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upAllahabadHighcourtBtn.Location = New System.Drawing.Point(13, 76)
        Me.upAllahabadHighcourtBtn.Name = "upAllahabadHighcourtBtn"
        Me.upAllahabadHighcourtBtn.Size = New System.Drawing.Size(80, 90)
        Me.upAllahabadHighcourtBtn.TabIndex = 16
        Me.upAllahabadHighcourtBtn.TabStop = False
        Me.upAllahabadHighcourtBtn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.moreSetting_up, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.languageCB_up, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.timeCB_up, 1, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(10, 35)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(303, 34)
        Me.TableLayoutPanel16.TabIndex = 8
        '
        'moreSetting_up
        '
        Me.moreSetting_up.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreSetting_up.Location = New System.Drawing.Point(189, 3)
        Me.moreSetting_up.Name = "moreSetting_up"
        Me.moreSetting_up.Size = New System.Drawing.Size(53, 24)
        Me.moreSetting_up.TabIndex = 8
        Me.moreSetting_up.Text = "More..."
        Me.moreSetting_up.UseVisualStyleBackColor = True
        '
        'languageCB_up
        '
        Me.languageCB_up.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languageCB_up.DropDownWidth = 120
        Me.languageCB_up.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageCB_up.FormattingEnabled = True
        Me.languageCB_up.Location = New System.Drawing.Point(3, 3)
        Me.languageCB_up.Name = "languageCB_up"
        Me.languageCB_up.Size = New System.Drawing.Size(87, 23)
        Me.languageCB_up.TabIndex = 0
        '
        'timeCB_up
        '
        Me.timeCB_up.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeCB_up.DropDownWidth = 120
        Me.timeCB_up.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCB_up.FormattingEnabled = True
        Me.timeCB_up.Location = New System.Drawing.Point(96, 3)
        Me.timeCB_up.Name = "timeCB_up"
        Me.timeCB_up.Size = New System.Drawing.Size(87, 23)
        Me.timeCB_up.TabIndex = 1
        '
        'RoundedGroupBox6
        '
        Me.RoundedGroupBox6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RoundedGroupBox6.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox6.BackgroundGradientColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox6.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox6.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox6.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox6.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox6.BorderThickness = 1.0!
        Me.RoundedGroupBox6.Controls.Add(Me.TableLayoutPanel7)
        Me.RoundedGroupBox6.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RoundedGroupBox6.GroupImage = Nothing
        Me.RoundedGroupBox6.GroupTitle = ""
        Me.RoundedGroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.RoundedGroupBox6.Name = "RoundedGroupBox6"
        Me.RoundedGroupBox6.Padding = New System.Windows.Forms.Padding(3, 3, 7, 15)
        Me.RoundedGroupBox6.PaintGroupBox = False
        Me.RoundedGroupBox6.RoundCorners = 5
        Me.RoundedGroupBox6.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox6.ShadowControl = True
        Me.RoundedGroupBox6.ShadowThickness = 5
        Me.RoundedGroupBox6.ShadowTileThickness = 2
        Me.RoundedGroupBox6.Size = New System.Drawing.Size(187, 576)
        Me.RoundedGroupBox6.TabIndex = 7
        Me.RoundedGroupBox6.TabStop = False
        Me.RoundedGroupBox6.Text = "RoundedGroupBox6"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RoundedGroupBox3, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RoundedGroupBox4, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.RoundedGroupBox5, 0, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 20)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(177, 541)
        Me.TableLayoutPanel7.TabIndex = 9
        '
        'RoundedGroupBox3
        '
        Me.RoundedGroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox3.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox3.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox3.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox3.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox3.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox3.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox3.BorderThickness = 1.0!
        Me.RoundedGroupBox3.Controls.Add(Me.englishLearningPracticeBtn)
        Me.RoundedGroupBox3.Controls.Add(Me.englishTestPracticeBtn)
        Me.RoundedGroupBox3.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RoundedGroupBox3.GroupImage = Nothing
        Me.RoundedGroupBox3.GroupTitle = "English Learning"
        Me.RoundedGroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.RoundedGroupBox3.Name = "RoundedGroupBox3"
        Me.RoundedGroupBox3.PaintGroupBox = False
        Me.RoundedGroupBox3.RoundCorners = 5
        Me.RoundedGroupBox3.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox3.ShadowControl = True
        Me.RoundedGroupBox3.ShadowThickness = 2
        Me.RoundedGroupBox3.ShadowTileThickness = 2
        Me.RoundedGroupBox3.Size = New System.Drawing.Size(171, 174)
        Me.RoundedGroupBox3.TabIndex = 9
        Me.RoundedGroupBox3.TabStop = False
        Me.RoundedGroupBox3.Text = "RoundedGroupBox3"
        '
        'englishLearningPracticeBtn
        '
        Me.englishLearningPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.englishLearningPracticeBtn.BackgroundImage = My.Resources.Resources.learningPractice
        Me.englishLearningPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.englishLearningPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.englishLearningPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.englishLearningPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.englishLearningPracticeBtn.Location = New System.Drawing.Point(8, 56)
        Me.englishLearningPracticeBtn.Name = "englishLearningPracticeBtn"
        Me.englishLearningPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.englishLearningPracticeBtn.TabIndex = 5
        Me.englishLearningPracticeBtn.TabStop = False
        Me.englishLearningPracticeBtn.UseVisualStyleBackColor = True
        '
        'englishTestPracticeBtn
        '
        Me.englishTestPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.englishTestPracticeBtn.BackgroundImage = My.Resources.Resources.examPractice
        Me.englishTestPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.englishTestPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.englishTestPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.englishTestPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.englishTestPracticeBtn.Location = New System.Drawing.Point(87, 56)
        Me.englishTestPracticeBtn.Name = "englishTestPracticeBtn"
        Me.englishTestPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.englishTestPracticeBtn.TabIndex = 6
        Me.englishTestPracticeBtn.TabStop = False
        Me.englishTestPracticeBtn.UseVisualStyleBackColor = True
        '
        'RoundedGroupBox4
        '
        Me.RoundedGroupBox4.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox4.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox4.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox4.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox4.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox4.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox4.BorderThickness = 1.0!
        Me.RoundedGroupBox4.Controls.Add(Me.hindiMangalLearningPracticeBtn)
        Me.RoundedGroupBox4.Controls.Add(Me.hindiMangalTestPracticeBtn)
        Me.RoundedGroupBox4.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RoundedGroupBox4.GroupImage = Nothing
        Me.RoundedGroupBox4.GroupTitle = "Hindi Learning"
        Me.RoundedGroupBox4.Location = New System.Drawing.Point(3, 183)
        Me.RoundedGroupBox4.Name = "RoundedGroupBox4"
        Me.RoundedGroupBox4.PaintGroupBox = False
        Me.RoundedGroupBox4.RoundCorners = 5
        Me.RoundedGroupBox4.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox4.ShadowControl = True
        Me.RoundedGroupBox4.ShadowThickness = 2
        Me.RoundedGroupBox4.ShadowTileThickness = 2
        Me.RoundedGroupBox4.Size = New System.Drawing.Size(171, 174)
        Me.RoundedGroupBox4.TabIndex = 10
        Me.RoundedGroupBox4.TabStop = False
        Me.RoundedGroupBox4.Text = "RoundedGroupBox4"
        '
        'hindiMangalLearningPracticeBtn
        '
        Me.hindiMangalLearningPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.hindiMangalLearningPracticeBtn.BackgroundImage = CType(resources.GetObject("hindiMangalLearningPracticeBtn.BackgroundImage"), System.Drawing.Image)
        Me.hindiMangalLearningPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hindiMangalLearningPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hindiMangalLearningPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hindiMangalLearningPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.hindiMangalLearningPracticeBtn.Location = New System.Drawing.Point(8, 57)
        Me.hindiMangalLearningPracticeBtn.Name = "hindiMangalLearningPracticeBtn"
        Me.hindiMangalLearningPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.hindiMangalLearningPracticeBtn.TabIndex = 5
        Me.hindiMangalLearningPracticeBtn.TabStop = False
        Me.hindiMangalLearningPracticeBtn.UseVisualStyleBackColor = True
        '
        'hindiMangalTestPracticeBtn
        '
        Me.hindiMangalTestPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.hindiMangalTestPracticeBtn.BackgroundImage = CType(resources.GetObject("hindiMangalTestPracticeBtn.BackgroundImage"), System.Drawing.Image)
        Me.hindiMangalTestPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hindiMangalTestPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hindiMangalTestPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hindiMangalTestPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.hindiMangalTestPracticeBtn.Location = New System.Drawing.Point(87, 57)
        Me.hindiMangalTestPracticeBtn.Name = "hindiMangalTestPracticeBtn"
        Me.hindiMangalTestPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.hindiMangalTestPracticeBtn.TabIndex = 6
        Me.hindiMangalTestPracticeBtn.TabStop = False
        Me.hindiMangalTestPracticeBtn.UseVisualStyleBackColor = True
        '
        'RoundedGroupBox5
        '
        Me.RoundedGroupBox5.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox5.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox5.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox5.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox5.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox5.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox5.BorderThickness = 1.0!
        Me.RoundedGroupBox5.Controls.Add(Me.hindiKrutidevTestPracticeBtn)
        Me.RoundedGroupBox5.Controls.Add(Me.hindiKrutidevLearningPracticeBtn)
        Me.RoundedGroupBox5.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RoundedGroupBox5.GroupImage = Nothing
        Me.RoundedGroupBox5.GroupTitle = "Hindi Krutidev Learning"
        Me.RoundedGroupBox5.Location = New System.Drawing.Point(3, 363)
        Me.RoundedGroupBox5.Name = "RoundedGroupBox5"
        Me.RoundedGroupBox5.PaintGroupBox = False
        Me.RoundedGroupBox5.RoundCorners = 5
        Me.RoundedGroupBox5.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox5.ShadowControl = True
        Me.RoundedGroupBox5.ShadowThickness = 2
        Me.RoundedGroupBox5.ShadowTileThickness = 2
        Me.RoundedGroupBox5.Size = New System.Drawing.Size(171, 175)
        Me.RoundedGroupBox5.TabIndex = 11
        Me.RoundedGroupBox5.TabStop = False
        Me.RoundedGroupBox5.Text = "RoundedGroupBox5"
        '
        'hindiKrutidevTestPracticeBtn
        '
        Me.hindiKrutidevTestPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.hindiKrutidevTestPracticeBtn.BackgroundImage = CType(resources.GetObject("hindiKrutidevTestPracticeBtn.BackgroundImage"), System.Drawing.Image)
        Me.hindiKrutidevTestPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hindiKrutidevTestPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hindiKrutidevTestPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hindiKrutidevTestPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.hindiKrutidevTestPracticeBtn.Location = New System.Drawing.Point(87, 57)
        Me.hindiKrutidevTestPracticeBtn.Name = "hindiKrutidevTestPracticeBtn"
        Me.hindiKrutidevTestPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.hindiKrutidevTestPracticeBtn.TabIndex = 6
        Me.hindiKrutidevTestPracticeBtn.TabStop = False
        Me.hindiKrutidevTestPracticeBtn.UseVisualStyleBackColor = True
        '
        'hindiKrutidevLearningPracticeBtn
        '
        Me.hindiKrutidevLearningPracticeBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.hindiKrutidevLearningPracticeBtn.BackgroundImage = CType(resources.GetObject("hindiKrutidevLearningPracticeBtn.BackgroundImage"), System.Drawing.Image)
        Me.hindiKrutidevLearningPracticeBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hindiKrutidevLearningPracticeBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hindiKrutidevLearningPracticeBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hindiKrutidevLearningPracticeBtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.hindiKrutidevLearningPracticeBtn.Location = New System.Drawing.Point(8, 57)
        Me.hindiKrutidevLearningPracticeBtn.Name = "hindiKrutidevLearningPracticeBtn"
        Me.hindiKrutidevLearningPracticeBtn.Size = New System.Drawing.Size(70, 80)
        Me.hindiKrutidevLearningPracticeBtn.TabIndex = 5
        Me.hindiKrutidevLearningPracticeBtn.TabStop = False
        Me.hindiKrutidevLearningPracticeBtn.UseVisualStyleBackColor = True
        '
        'RoundedGroupBox7
        '
        Me.RoundedGroupBox7.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox7.BackgroundGradientColor = System.Drawing.SystemColors.ControlLight
        Me.RoundedGroupBox7.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox7.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox7.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox7.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox7.BorderThickness = 1.0!
        Me.RoundedGroupBox7.Controls.Add(Me.TableLayoutPanel14)
        Me.RoundedGroupBox7.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox7.GroupImage = Nothing
        Me.RoundedGroupBox7.GroupTitle = ""
        Me.RoundedGroupBox7.Location = New System.Drawing.Point(196, 3)
        Me.RoundedGroupBox7.Name = "RoundedGroupBox7"
        Me.RoundedGroupBox7.Padding = New System.Windows.Forms.Padding(3, 3, 7, 15)
        Me.RoundedGroupBox7.PaintGroupBox = False
        Me.RoundedGroupBox7.RoundCorners = 5
        Me.RoundedGroupBox7.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox7.ShadowControl = True
        Me.RoundedGroupBox7.ShadowThickness = 5
        Me.RoundedGroupBox7.ShadowTileThickness = 2
        Me.RoundedGroupBox7.Size = New System.Drawing.Size(337, 576)
        Me.RoundedGroupBox7.TabIndex = 8
        Me.RoundedGroupBox7.TabStop = False
        Me.RoundedGroupBox7.Text = "RoundedGroupBox7"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.RoundedGroupBox10, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.RoundedGroupBox9, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.RoundedGroupBox8, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 20)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 3
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(327, 541)
        Me.TableLayoutPanel14.TabIndex = 0
        '
        'RoundedGroupBox10
        '
        Me.RoundedGroupBox10.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox10.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox10.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox10.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox10.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox10.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox10.BorderThickness = 1.0!
        Me.RoundedGroupBox10.Controls.Add(Me.biharCivilCourtBtn)
        Me.RoundedGroupBox10.Controls.Add(Me.biharBeltronBtn)
        Me.RoundedGroupBox10.Controls.Add(Me.TableLayoutPanel12)
        Me.RoundedGroupBox10.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox10.GroupImage = Nothing
        Me.RoundedGroupBox10.GroupTitle = "Bihar Exams"
        Me.RoundedGroupBox10.Location = New System.Drawing.Point(3, 363)
        Me.RoundedGroupBox10.Name = "RoundedGroupBox10"
        Me.RoundedGroupBox10.Padding = New System.Windows.Forms.Padding(10, 15, 10, 3)
        Me.RoundedGroupBox10.PaintGroupBox = False
        Me.RoundedGroupBox10.RoundCorners = 5
        Me.RoundedGroupBox10.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox10.ShadowControl = True
        Me.RoundedGroupBox10.ShadowThickness = 2
        Me.RoundedGroupBox10.ShadowTileThickness = 2
        Me.RoundedGroupBox10.Size = New System.Drawing.Size(321, 175)
        Me.RoundedGroupBox10.TabIndex = 1
        Me.RoundedGroupBox10.TabStop = False
        Me.RoundedGroupBox10.Text = "RoundedGroupBox10"
        '
        'biharCivilCourtBtn
        '
        Me.biharCivilCourtBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.biharCivilCourtBtn.BackgroundImage = My.Resources.Resources.biharCivilCourt
        Me.biharCivilCourtBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.biharCivilCourtBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.biharCivilCourtBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biharCivilCourtBtn.Location = New System.Drawing.Point(109, 72)
        Me.biharCivilCourtBtn.Name = "biharCivilCourtBtn"
        Me.biharCivilCourtBtn.Size = New System.Drawing.Size(80, 90)
        Me.biharCivilCourtBtn.TabIndex = 12
        Me.biharCivilCourtBtn.TabStop = False
        Me.biharCivilCourtBtn.UseVisualStyleBackColor = True
        '
        'biharBeltronBtn
        '
        Me.biharBeltronBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.biharBeltronBtn.BackgroundImage = My.Resources.Resources.biharBeltron
        Me.biharBeltronBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.biharBeltronBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.biharBeltronBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.biharBeltronBtn.Location = New System.Drawing.Point(13, 72)
        Me.biharBeltronBtn.Name = "biharBeltronBtn"
        Me.biharBeltronBtn.Size = New System.Drawing.Size(80, 90)
        Me.biharBeltronBtn.TabIndex = 11
        Me.biharBeltronBtn.TabStop = False
        Me.biharBeltronBtn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.moreSetting_bihar, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.languageCB_bihar, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.timeCB_bihar, 1, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(10, 35)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(301, 34)
        Me.TableLayoutPanel12.TabIndex = 9
        '
        'moreSetting_bihar
        '
        Me.moreSetting_bihar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreSetting_bihar.Location = New System.Drawing.Point(189, 3)
        Me.moreSetting_bihar.Name = "moreSetting_bihar"
        Me.moreSetting_bihar.Size = New System.Drawing.Size(53, 24)
        Me.moreSetting_bihar.TabIndex = 8
        Me.moreSetting_bihar.Text = "More..."
        Me.moreSetting_bihar.UseVisualStyleBackColor = True
        '
        'languageCB_bihar
        '
        Me.languageCB_bihar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languageCB_bihar.DropDownWidth = 120
        Me.languageCB_bihar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageCB_bihar.FormattingEnabled = True
        Me.languageCB_bihar.Location = New System.Drawing.Point(3, 3)
        Me.languageCB_bihar.Name = "languageCB_bihar"
        Me.languageCB_bihar.Size = New System.Drawing.Size(87, 23)
        Me.languageCB_bihar.TabIndex = 0
        '
        'timeCB_bihar
        '
        Me.timeCB_bihar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeCB_bihar.DropDownWidth = 120
        Me.timeCB_bihar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCB_bihar.FormattingEnabled = True
        Me.timeCB_bihar.Location = New System.Drawing.Point(96, 3)
        Me.timeCB_bihar.Name = "timeCB_bihar"
        Me.timeCB_bihar.Size = New System.Drawing.Size(87, 23)
        Me.timeCB_bihar.TabIndex = 1
        '
        'RoundedGroupBox9
        '
        Me.RoundedGroupBox9.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox9.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox9.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox9.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox9.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox9.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox9.BorderThickness = 1.0!
        Me.RoundedGroupBox9.Controls.Add(Me.mpPoliceBtn)
        Me.RoundedGroupBox9.Controls.Add(Me.TableLayoutPanel11)
        Me.RoundedGroupBox9.Controls.Add(Me.mpHighcourtButton)
        Me.RoundedGroupBox9.Controls.Add(Me.mpHighcourtJJABtn)
        Me.RoundedGroupBox9.Controls.Add(Me.cpctButton)
        Me.RoundedGroupBox9.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox9.GroupImage = Nothing
        Me.RoundedGroupBox9.GroupTitle = "MP Exams"
        Me.RoundedGroupBox9.Location = New System.Drawing.Point(3, 183)
        Me.RoundedGroupBox9.Name = "RoundedGroupBox9"
        Me.RoundedGroupBox9.Padding = New System.Windows.Forms.Padding(10, 15, 10, 3)
        Me.RoundedGroupBox9.PaintGroupBox = False
        Me.RoundedGroupBox9.RoundCorners = 5
        Me.RoundedGroupBox9.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox9.ShadowControl = True
        Me.RoundedGroupBox9.ShadowThickness = 2
        Me.RoundedGroupBox9.ShadowTileThickness = 2
        Me.RoundedGroupBox9.Size = New System.Drawing.Size(321, 174)
        Me.RoundedGroupBox9.TabIndex = 1
        Me.RoundedGroupBox9.TabStop = False
        Me.RoundedGroupBox9.Text = "RoundedGroupBox9"
        '
        'mpPoliceBtn
        '
        Me.mpPoliceBtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceBtn.BackgroundImage = My.Resources.Resources.mpPolice
        Me.mpPoliceBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mpPoliceBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mpPoliceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceBtn.Location = New System.Drawing.Point(271, 73)
        Me.mpPoliceBtn.Name = "mpPoliceBtn"
        Me.mpPoliceBtn.Size = New System.Drawing.Size(80, 90)
        Me.mpPoliceBtn.TabIndex = 9
        Me.mpPoliceBtn.TabStop = False
        Me.mpPoliceBtn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.moreSetting_MP, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.languageCB_MP, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.timeCB_MP, 1, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(10, 35)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(301, 34)
        Me.TableLayoutPanel11.TabIndex = 8
        '
        'moreSetting_MP
        '
        Me.moreSetting_MP.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreSetting_MP.Location = New System.Drawing.Point(189, 3)
        Me.moreSetting_MP.Name = "moreSetting_MP"
        Me.moreSetting_MP.Size = New System.Drawing.Size(53, 24)
        Me.moreSetting_MP.TabIndex = 8
        Me.moreSetting_MP.Text = "More..."
        Me.moreSetting_MP.UseVisualStyleBackColor = True
        '
        'languageCB_MP
        '
        Me.languageCB_MP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languageCB_MP.DropDownWidth = 120
        Me.languageCB_MP.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageCB_MP.FormattingEnabled = True
        Me.languageCB_MP.Location = New System.Drawing.Point(3, 3)
        Me.languageCB_MP.Name = "languageCB_MP"
        Me.languageCB_MP.Size = New System.Drawing.Size(87, 23)
        Me.languageCB_MP.TabIndex = 0
        '
        'timeCB_MP
        '
        Me.timeCB_MP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeCB_MP.DropDownWidth = 120
        Me.timeCB_MP.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCB_MP.FormattingEnabled = True
        Me.timeCB_MP.Location = New System.Drawing.Point(96, 3)
        Me.timeCB_MP.Name = "timeCB_MP"
        Me.timeCB_MP.Size = New System.Drawing.Size(87, 23)
        Me.timeCB_MP.TabIndex = 1
        '
        'mpHighcourtButton
        '
        Me.mpHighcourtButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpHighcourtButton.BackgroundImage = My.Resources.Resources.MP_Highcourt_logo1
        Me.mpHighcourtButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mpHighcourtButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mpHighcourtButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpHighcourtButton.Location = New System.Drawing.Point(13, 73)
        Me.mpHighcourtButton.Name = "mpHighcourtButton"
        Me.mpHighcourtButton.Size = New System.Drawing.Size(80, 90)
        Me.mpHighcourtButton.TabIndex = 1
        Me.mpHighcourtButton.TabStop = False
        Me.mpHighcourtButton.UseVisualStyleBackColor = True
        '
        'mpHighcourtJJABtn
        '
        Me.mpHighcourtJJABtn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpHighcourtJJABtn.BackgroundImage = My.Resources.Resources.MP_Highcourt_JJA
        Me.mpHighcourtJJABtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mpHighcourtJJABtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mpHighcourtJJABtn.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpHighcourtJJABtn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.mpHighcourtJJABtn.Location = New System.Drawing.Point(99, 73)
        Me.mpHighcourtJJABtn.Name = "mpHighcourtJJABtn"
        Me.mpHighcourtJJABtn.Size = New System.Drawing.Size(80, 90)
        Me.mpHighcourtJJABtn.TabIndex = 5
        Me.mpHighcourtJJABtn.TabStop = False
        Me.mpHighcourtJJABtn.UseVisualStyleBackColor = True
        '
        'cpctButton
        '
        Me.cpctButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cpctButton.BackgroundImage = My.Resources.Resources.CPCT_logo
        Me.cpctButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cpctButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cpctButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cpctButton.Location = New System.Drawing.Point(185, 73)
        Me.cpctButton.Name = "cpctButton"
        Me.cpctButton.Size = New System.Drawing.Size(80, 90)
        Me.cpctButton.TabIndex = 3
        Me.cpctButton.TabStop = False
        Me.cpctButton.UseVisualStyleBackColor = True
        '
        'RoundedGroupBox8
        '
        Me.RoundedGroupBox8.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox8.BackgroundGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox8.BackgroundGradientMode = LorbeVia.GroupBoxGradientMode.Horizontal
        Me.RoundedGroupBox8.BackgroundTileColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox8.BackgroundTileGradientColor = System.Drawing.SystemColors.ControlLightLight
        Me.RoundedGroupBox8.BorderColor = System.Drawing.Color.White
        Me.RoundedGroupBox8.BorderThickness = 1.0!
        Me.RoundedGroupBox8.Controls.Add(Me.bsf)
        Me.RoundedGroupBox8.Controls.Add(Me.TableLayoutPanel10)
        Me.RoundedGroupBox8.Controls.Add(Me.rrbNtpcButton)
        Me.RoundedGroupBox8.Controls.Add(Me.sscButton)
        Me.RoundedGroupBox8.Controls.Add(Me.otherExamButton)
        Me.RoundedGroupBox8.CustomGroupBoxColor = System.Drawing.Color.Red
        Me.RoundedGroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RoundedGroupBox8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoundedGroupBox8.GroupImage = Nothing
        Me.RoundedGroupBox8.GroupTitle = "All India Exams"
        Me.RoundedGroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.RoundedGroupBox8.Name = "RoundedGroupBox8"
        Me.RoundedGroupBox8.Padding = New System.Windows.Forms.Padding(10, 15, 10, 3)
        Me.RoundedGroupBox8.PaintGroupBox = False
        Me.RoundedGroupBox8.RoundCorners = 5
        Me.RoundedGroupBox8.ShadowColor = System.Drawing.Color.Gray
        Me.RoundedGroupBox8.ShadowControl = True
        Me.RoundedGroupBox8.ShadowThickness = 2
        Me.RoundedGroupBox8.ShadowTileThickness = 2
        Me.RoundedGroupBox8.Size = New System.Drawing.Size(321, 174)
        Me.RoundedGroupBox8.TabIndex = 0
        Me.RoundedGroupBox8.TabStop = False
        Me.RoundedGroupBox8.Text = " "
        '
        'bsf
        '
        Me.bsf.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsf.BackgroundImage = My.Resources.Resources.bsf
        Me.bsf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bsf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bsf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsf.Location = New System.Drawing.Point(185, 73)
        Me.bsf.Name = "bsf"
        Me.bsf.Size = New System.Drawing.Size(80, 90)
        Me.bsf.TabIndex = 8
        Me.bsf.TabStop = False
        Me.bsf.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.moreSetting_allIndia, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.languageCB_allIndia, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.timeCB_allIndia, 1, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(10, 35)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(301, 34)
        Me.TableLayoutPanel10.TabIndex = 7
        '
        'moreSetting_allIndia
        '
        Me.moreSetting_allIndia.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moreSetting_allIndia.Location = New System.Drawing.Point(189, 3)
        Me.moreSetting_allIndia.Name = "moreSetting_allIndia"
        Me.moreSetting_allIndia.Size = New System.Drawing.Size(53, 24)
        Me.moreSetting_allIndia.TabIndex = 8
        Me.moreSetting_allIndia.Text = "More..."
        Me.moreSetting_allIndia.UseVisualStyleBackColor = True
        '
        'languageCB_allIndia
        '
        Me.languageCB_allIndia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languageCB_allIndia.DropDownWidth = 120
        Me.languageCB_allIndia.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageCB_allIndia.FormattingEnabled = True
        Me.languageCB_allIndia.Location = New System.Drawing.Point(3, 3)
        Me.languageCB_allIndia.Name = "languageCB_allIndia"
        Me.languageCB_allIndia.Size = New System.Drawing.Size(87, 23)
        Me.languageCB_allIndia.TabIndex = 0
        '
        'timeCB_allIndia
        '
        Me.timeCB_allIndia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeCB_allIndia.DropDownWidth = 120
        Me.timeCB_allIndia.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeCB_allIndia.FormattingEnabled = True
        Me.timeCB_allIndia.Location = New System.Drawing.Point(96, 3)
        Me.timeCB_allIndia.Name = "timeCB_allIndia"
        Me.timeCB_allIndia.Size = New System.Drawing.Size(87, 23)
        Me.timeCB_allIndia.TabIndex = 1
        '
        'rrbNtpcButton
        '
        Me.rrbNtpcButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrbNtpcButton.BackgroundImage = My.Resources.Resources.RRB_NTPC
        Me.rrbNtpcButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rrbNtpcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rrbNtpcButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rrbNtpcButton.Location = New System.Drawing.Point(13, 73)
        Me.rrbNtpcButton.Name = "rrbNtpcButton"
        Me.rrbNtpcButton.Size = New System.Drawing.Size(80, 90)
        Me.rrbNtpcButton.TabIndex = 5
        Me.rrbNtpcButton.TabStop = False
        Me.rrbNtpcButton.UseVisualStyleBackColor = True
        '
        'sscButton
        '
        Me.sscButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.sscButton.BackgroundImage = My.Resources.Resources.SSC_icon
        Me.sscButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sscButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sscButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sscButton.Location = New System.Drawing.Point(99, 73)
        Me.sscButton.Name = "sscButton"
        Me.sscButton.Size = New System.Drawing.Size(80, 90)
        Me.sscButton.TabIndex = 6
        Me.sscButton.TabStop = False
        Me.sscButton.UseVisualStyleBackColor = True
        '
        'otherExamButton
        '
        Me.otherExamButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.otherExamButton.BackgroundImage = My.Resources.Resources.allInOne
        Me.otherExamButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.otherExamButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.otherExamButton.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherExamButton.ForeColor = System.Drawing.Color.MidnightBlue
        Me.otherExamButton.Location = New System.Drawing.Point(271, 72)
        Me.otherExamButton.Name = "otherExamButton"
        Me.otherExamButton.Size = New System.Drawing.Size(80, 90)
        Me.otherExamButton.TabIndex = 4
        Me.otherExamButton.TabStop = False
        Me.otherExamButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.versionLbl, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.website, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 555)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(904, 26)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'versionLbl
        '
        Me.versionLbl.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.versionLbl.AutoSize = True
        Me.versionLbl.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLbl.Location = New System.Drawing.Point(752, 3)
        Me.versionLbl.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.versionLbl.Name = "versionLbl"
        Me.versionLbl.Size = New System.Drawing.Size(149, 19)
        Me.versionLbl.TabIndex = 12
        Me.versionLbl.Text = "Version : 999.999.999"
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.Controls.Add(Me.termsAndConditions)
        Me.Panel2.Controls.Add(Me.disclamer)
        Me.Panel2.Location = New System.Drawing.Point(0, 2)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(220, 21)
        Me.Panel2.TabIndex = 4
        '
        'termsAndConditions
        '
        Me.termsAndConditions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.termsAndConditions.AutoSize = True
        Me.termsAndConditions.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.termsAndConditions.Location = New System.Drawing.Point(86, 2)
        Me.termsAndConditions.Name = "termsAndConditions"
        Me.termsAndConditions.Size = New System.Drawing.Size(136, 19)
        Me.termsAndConditions.TabIndex = 1
        Me.termsAndConditions.TabStop = True
        Me.termsAndConditions.Text = "Terms && Conditions"
        '
        'disclamer
        '
        Me.disclamer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.disclamer.AutoSize = True
        Me.disclamer.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.disclamer.Location = New System.Drawing.Point(9, 2)
        Me.disclamer.Name = "disclamer"
        Me.disclamer.Size = New System.Drawing.Size(78, 19)
        Me.disclamer.TabIndex = 0
        Me.disclamer.TabStop = True
        Me.disclamer.Text = "Discalimer"
        '
        'website
        '
        Me.website.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.website.AutoSize = True
        Me.website.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.website.Location = New System.Drawing.Point(398, 3)
        Me.website.Name = "website"
        Me.website.Size = New System.Drawing.Size(168, 19)
        Me.website.TabIndex = 13
        Me.website.TabStop = True
        Me.website.Text = "www.examsoftware.example"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 20
        '
        'examSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 581)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "examSelection"
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.RoundedGroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.RoundedGroupBox15.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.RoundedGroupBox16.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.RoundedGroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.RoundedGroupBox3.ResumeLayout(False)
        Me.RoundedGroupBox4.ResumeLayout(False)
        Me.RoundedGroupBox5.ResumeLayout(False)
        Me.RoundedGroupBox7.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.RoundedGroupBox10.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.RoundedGroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.RoundedGroupBox8.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
