Partial Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lessonCB = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.highlighterCB = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.backspaceCB = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mistakesCB = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.timerLbl = New System.Windows.Forms.Label()
        Me.speedWPMLbl = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.speedCPMLbl = New System.Windows.Forms.Label()
        Me.ksphLbl = New System.Windows.Forms.Label()
        Me.pausePlayBtn = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.soundOnOff = New System.Windows.Forms.CheckBox()
        Me.keyboardHighlightOnOff = New System.Windows.Forms.CheckBox()
        Me.showKeyboard = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.paraContent = New System.Windows.Forms.RichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.aPlus = New System.Windows.Forms.Button()
        Me.fontSizeLbl = New System.Windows.Forms.Label()
        Me.aMinus = New System.Windows.Forms.Button()
        Me.totalTypedWordLbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.userContent = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.leftHand = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.tildeBtn = New System.Windows.Forms.Button()
        Me.oneBtn = New System.Windows.Forms.Button()
        Me.twoBtn = New System.Windows.Forms.Button()
        Me.threeBtn = New System.Windows.Forms.Button()
        Me.fourBtn = New System.Windows.Forms.Button()
        Me.fiveBtn = New System.Windows.Forms.Button()
        Me.sixBtn = New System.Windows.Forms.Button()
        Me.sevenBtn = New System.Windows.Forms.Button()
        Me.eightBtn = New System.Windows.Forms.Button()
        Me.nineBtn = New System.Windows.Forms.Button()
        Me.zeroBtn = New System.Windows.Forms.Button()
        Me.hyphenBtn = New System.Windows.Forms.Button()
        Me.plusBtn = New System.Windows.Forms.Button()
        Me.bkspcBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabBtn = New System.Windows.Forms.Button()
        Me.qBtn = New System.Windows.Forms.Button()
        Me.wBtn = New System.Windows.Forms.Button()
        Me.eBtn = New System.Windows.Forms.Button()
        Me.rBtn = New System.Windows.Forms.Button()
        Me.tBtn = New System.Windows.Forms.Button()
        Me.yBtn = New System.Windows.Forms.Button()
        Me.uBtn = New System.Windows.Forms.Button()
        Me.iBtn = New System.Windows.Forms.Button()
        Me.oBtn = New System.Windows.Forms.Button()
        Me.pBtn = New System.Windows.Forms.Button()
        Me.leftCurlyBtn = New System.Windows.Forms.Button()
        Me.rightCurlyBtn = New System.Windows.Forms.Button()
        Me.verticalLineBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.capsBtn = New System.Windows.Forms.Button()
        Me.aBtn = New System.Windows.Forms.Button()
        Me.sBtn = New System.Windows.Forms.Button()
        Me.dBtn = New System.Windows.Forms.Button()
        Me.fBtn = New System.Windows.Forms.Button()
        Me.gBtn = New System.Windows.Forms.Button()
        Me.hBtn = New System.Windows.Forms.Button()
        Me.jBtn = New System.Windows.Forms.Button()
        Me.kBtn = New System.Windows.Forms.Button()
        Me.lBtn = New System.Windows.Forms.Button()
        Me.semicolonBtn = New System.Windows.Forms.Button()
        Me.doubleQuoteBtn = New System.Windows.Forms.Button()
        Me.enterBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.leftShiftBtn = New System.Windows.Forms.Button()
        Me.zBtn = New System.Windows.Forms.Button()
        Me.xBtn = New System.Windows.Forms.Button()
        Me.cBtn = New System.Windows.Forms.Button()
        Me.vBtn = New System.Windows.Forms.Button()
        Me.bBtn = New System.Windows.Forms.Button()
        Me.nBtn = New System.Windows.Forms.Button()
        Me.mBtn = New System.Windows.Forms.Button()
        Me.leftAngularBtn = New System.Windows.Forms.Button()
        Me.rightAngularBtn = New System.Windows.Forms.Button()
        Me.questionMarkBtn = New System.Windows.Forms.Button()
        Me.rightShiftBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.leftCtrlBtn = New System.Windows.Forms.Button()
        Me.fnBtn = New System.Windows.Forms.Button()
        Me.leftAltBtn = New System.Windows.Forms.Button()
        Me.spaceBtn = New System.Windows.Forms.Button()
        Me.rightAltBtn = New System.Windows.Forms.Button()
        Me.rightCtrlBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.leftArrowBtn = New System.Windows.Forms.Button()
        Me.upArrowBtn = New System.Windows.Forms.Button()
        Me.downArrowBtn = New System.Windows.Forms.Button()
        Me.rightArrowBtn = New System.Windows.Forms.Button()
        Me.rightHand = New System.Windows.Forms.PictureBox()
        Me.infoLbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.leftHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rightHand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.websiteLinkLabel, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 729)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'applicationName
        '
        Me.applicationName.AutoSize = True
        Me.applicationName.BackColor = System.Drawing.Color.LightSeaGreen
        Me.applicationName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.applicationName.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applicationName.ForeColor = System.Drawing.Color.White
        Me.applicationName.Location = New System.Drawing.Point(3, 0)
        Me.applicationName.Name = "applicationName"
        Me.applicationName.Size = New System.Drawing.Size(1344, 40)
        Me.applicationName.TabIndex = 0
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 704)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(1344, 25)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.typingtutor.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel12, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.infoLbl, 0, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 43)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1344, 658)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 340.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Panel4, 2, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(1344, 30)
        Me.TableLayoutPanel12.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.mistakesCB)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.backspaceCB)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.highlighterCB)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lessonCB)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(734, 30)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lesson :"
        '
        'lessonCB
        '
        Me.lessonCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lessonCB.FormattingEnabled = True
        Me.lessonCB.Location = New System.Drawing.Point(50, 4)
        Me.lessonCB.Name = "lessonCB"
        Me.lessonCB.Size = New System.Drawing.Size(100, 21)
        Me.lessonCB.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(156, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Highlighter :"
        '
        'highlighterCB
        '
        Me.highlighterCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.highlighterCB.FormattingEnabled = True
        Me.highlighterCB.Location = New System.Drawing.Point(220, 4)
        Me.highlighterCB.Name = "highlighterCB"
        Me.highlighterCB.Size = New System.Drawing.Size(135, 21)
        Me.highlighterCB.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(361, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Backspace :"
        '
        'backspaceCB
        '
        Me.backspaceCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.backspaceCB.FormattingEnabled = True
        Me.backspaceCB.Location = New System.Drawing.Point(423, 4)
        Me.backspaceCB.Name = "backspaceCB"
        Me.backspaceCB.Size = New System.Drawing.Size(80, 21)
        Me.backspaceCB.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(509, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Mistakes :"
        '
        'mistakesCB
        '
        Me.mistakesCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mistakesCB.FormattingEnabled = True
        Me.mistakesCB.Location = New System.Drawing.Point(564, 4)
        Me.mistakesCB.Name = "mistakesCB"
        Me.mistakesCB.Size = New System.Drawing.Size(80, 21)
        Me.mistakesCB.TabIndex = 7
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pausePlayBtn)
        Me.Panel3.Controls.Add(Me.ksphLbl)
        Me.Panel3.Controls.Add(Me.speedCPMLbl)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.speedWPMLbl)
        Me.Panel3.Controls.Add(Me.timerLbl)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(734, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(340, 30)
        Me.Panel3.TabIndex = 1
        '
        'timerLbl
        '
        Me.timerLbl.AutoSize = True
        Me.timerLbl.Location = New System.Drawing.Point(62, 8)
        Me.timerLbl.Name = "timerLbl"
        Me.timerLbl.Size = New System.Drawing.Size(65, 13)
        Me.timerLbl.TabIndex = 0
        Me.timerLbl.Text = "Time : 00:00"
        '
        'speedWPMLbl
        '
        Me.speedWPMLbl.AutoSize = True
        Me.speedWPMLbl.Location = New System.Drawing.Point(148, 1)
        Me.speedWPMLbl.Name = "speedWPMLbl"
        Me.speedWPMLbl.Size = New System.Drawing.Size(76, 13)
        Me.speedWPMLbl.TabIndex = 1
        Me.speedWPMLbl.Text = "Speed : 0 wpm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(136, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(9, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "|"
        '
        'speedCPMLbl
        '
        Me.speedCPMLbl.AutoSize = True
        Me.speedCPMLbl.Location = New System.Drawing.Point(148, 15)
        Me.speedCPMLbl.Name = "speedCPMLbl"
        Me.speedCPMLbl.Size = New System.Drawing.Size(74, 13)
        Me.speedCPMLbl.TabIndex = 3
        Me.speedCPMLbl.Text = "Speed : 0 cpm"
        '
        'ksphLbl
        '
        Me.ksphLbl.AutoSize = True
        Me.ksphLbl.Location = New System.Drawing.Point(230, 8)
        Me.ksphLbl.Name = "ksphLbl"
        Me.ksphLbl.Size = New System.Drawing.Size(50, 13)
        Me.ksphLbl.TabIndex = 4
        Me.ksphLbl.Text = "KSPH : 0"
        '
        'pausePlayBtn
        '
        Me.pausePlayBtn.Location = New System.Drawing.Point(3, 3)
        Me.pausePlayBtn.Name = "pausePlayBtn"
        Me.pausePlayBtn.Size = New System.Drawing.Size(50, 24)
        Me.pausePlayBtn.TabIndex = 5
        Me.pausePlayBtn.Text = "Pause"
        Me.pausePlayBtn.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.showKeyboard)
        Me.Panel4.Controls.Add(Me.keyboardHighlightOnOff)
        Me.Panel4.Controls.Add(Me.soundOnOff)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1074, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(270, 30)
        Me.Panel4.TabIndex = 2
        '
        'soundOnOff
        '
        Me.soundOnOff.AutoSize = True
        Me.soundOnOff.Location = New System.Drawing.Point(3, 6)
        Me.soundOnOff.Name = "soundOnOff"
        Me.soundOnOff.Size = New System.Drawing.Size(57, 17)
        Me.soundOnOff.TabIndex = 0
        Me.soundOnOff.Text = "Sound"
        Me.soundOnOff.UseVisualStyleBackColor = True
        '
        'keyboardHighlightOnOff
        '
        Me.keyboardHighlightOnOff.AutoSize = True
        Me.keyboardHighlightOnOff.Location = New System.Drawing.Point(68, 6)
        Me.keyboardHighlightOnOff.Name = "keyboardHighlightOnOff"
        Me.keyboardHighlightOnOff.Size = New System.Drawing.Size(89, 17)
        Me.keyboardHighlightOnOff.TabIndex = 1
        Me.keyboardHighlightOnOff.Text = "Key Highlight"
        Me.keyboardHighlightOnOff.UseVisualStyleBackColor = True
        '
        'showKeyboard
        '
        Me.showKeyboard.AutoSize = True
        Me.showKeyboard.Checked = True
        Me.showKeyboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.showKeyboard.Location = New System.Drawing.Point(165, 6)
        Me.showKeyboard.Name = "showKeyboard"
        Me.showKeyboard.Size = New System.Drawing.Size(71, 17)
        Me.showKeyboard.TabIndex = 2
        Me.showKeyboard.Text = "Keyboard"
        Me.showKeyboard.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.paraContent, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.totalTypedWordLbl, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 30)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(1344, 180)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'paraContent
        '
        Me.paraContent.BackColor = System.Drawing.Color.White
        Me.paraContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.paraContent.Font = New System.Drawing.Font("Kruti Dev 010", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paraContent.Location = New System.Drawing.Point(3, 3)
        Me.paraContent.Name = "paraContent"
        Me.paraContent.Size = New System.Drawing.Size(1288, 154)
        Me.paraContent.TabIndex = 0
        Me.paraContent.Text = "Hkkjr esjk ns'k gSA"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.aMinus)
        Me.Panel2.Controls.Add(Me.fontSizeLbl)
        Me.Panel2.Controls.Add(Me.aPlus)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1294, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 160)
        Me.Panel2.TabIndex = 1
        '
        'aPlus
        '
        Me.aPlus.Location = New System.Drawing.Point(5, 3)
        Me.aPlus.Name = "aPlus"
        Me.aPlus.Size = New System.Drawing.Size(40, 26)
        Me.aPlus.TabIndex = 0
        Me.aPlus.Text = "A+"
        Me.aPlus.UseVisualStyleBackColor = True
        '
        'fontSizeLbl
        '
        Me.fontSizeLbl.Location = New System.Drawing.Point(5, 32)
        Me.fontSizeLbl.Name = "fontSizeLbl"
        Me.fontSizeLbl.Size = New System.Drawing.Size(40, 20)
        Me.fontSizeLbl.TabIndex = 1
        Me.fontSizeLbl.Text = "20"
        Me.fontSizeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aMinus
        '
        Me.aMinus.Location = New System.Drawing.Point(5, 55)
        Me.aMinus.Name = "aMinus"
        Me.aMinus.Size = New System.Drawing.Size(40, 26)
        Me.aMinus.TabIndex = 2
        Me.aMinus.Text = "A-"
        Me.aMinus.UseVisualStyleBackColor = True
        '
        'totalTypedWordLbl
        '
        Me.totalTypedWordLbl.AutoSize = True
        Me.totalTypedWordLbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.totalTypedWordLbl.Location = New System.Drawing.Point(3, 160)
        Me.totalTypedWordLbl.Name = "totalTypedWordLbl"
        Me.totalTypedWordLbl.Size = New System.Drawing.Size(1288, 20)
        Me.totalTypedWordLbl.TabIndex = 2
        Me.totalTypedWordLbl.Text = "Total Typed Word : 0/0"
        Me.totalTypedWordLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.userContent, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 210)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1344, 90)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'userContent
        '
        Me.userContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userContent.Font = New System.Drawing.Font("Kruti Dev 010", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userContent.Location = New System.Drawing.Point(3, 3)
        Me.userContent.Name = "userContent"
        Me.userContent.Size = New System.Drawing.Size(1338, 84)
        Me.userContent.TabIndex = 0
        Me.userContent.Text = ""
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.leftHand, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rightHand, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 300)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1344, 331)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'leftHand
        '
        Me.leftHand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.leftHand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftHand.Location = New System.Drawing.Point(3, 3)
        Me.leftHand.Name = "leftHand"
        Me.leftHand.Size = New System.Drawing.Size(195, 325)
        Me.leftHand.TabIndex = 0
        Me.leftHand.TabStop = False
        '
        'rightHand
        '
        Me.rightHand.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rightHand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightHand.Location = New System.Drawing.Point(1146, 3)
        Me.rightHand.Name = "rightHand"
        Me.rightHand.Size = New System.Drawing.Size(195, 325)
        Me.rightHand.TabIndex = 2
        Me.rightHand.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel7, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel8, 0, 4)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(201, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(942, 331)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 14
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.333!))
        Me.TableLayoutPanel9.Controls.Add(Me.tildeBtn, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.oneBtn, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.twoBtn, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.threeBtn, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.fourBtn, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.fiveBtn, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.sixBtn, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.sevenBtn, 7, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.eightBtn, 8, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.nineBtn, 9, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.zeroBtn, 10, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.hyphenBtn, 11, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.plusBtn, 12, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.bkspcBtn, 13, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(942, 66)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'tildeBtn
        '
        Me.tildeBtn.BackColor = System.Drawing.Color.Transparent
        Me.tildeBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tildeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tildeBtn.Location = New System.Drawing.Point(2, 2)
        Me.tildeBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.tildeBtn.Name = "tildeBtn"
        Me.tildeBtn.Size = New System.Drawing.Size(58, 62)
        Me.tildeBtn.TabIndex = 0
        Me.tildeBtn.Text = "~" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "`"
        Me.tildeBtn.UseVisualStyleBackColor = False
        '
        'oneBtn
        '
        Me.oneBtn.BackColor = System.Drawing.Color.Transparent
        Me.oneBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oneBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneBtn.Location = New System.Drawing.Point(64, 2)
        Me.oneBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.oneBtn.Name = "oneBtn"
        Me.oneBtn.Size = New System.Drawing.Size(58, 62)
        Me.oneBtn.TabIndex = 1
        Me.oneBtn.Text = "!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1"
        Me.oneBtn.UseVisualStyleBackColor = False
        '
        'twoBtn
        '
        Me.twoBtn.BackColor = System.Drawing.Color.Transparent
        Me.twoBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.twoBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.twoBtn.Location = New System.Drawing.Point(126, 2)
        Me.twoBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.twoBtn.Name = "twoBtn"
        Me.twoBtn.Size = New System.Drawing.Size(58, 62)
        Me.twoBtn.TabIndex = 2
        Me.twoBtn.Text = "@" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2"
        Me.twoBtn.UseVisualStyleBackColor = False
        '
        'threeBtn
        '
        Me.threeBtn.BackColor = System.Drawing.Color.Transparent
        Me.threeBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.threeBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.threeBtn.Location = New System.Drawing.Point(188, 2)
        Me.threeBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.threeBtn.Name = "threeBtn"
        Me.threeBtn.Size = New System.Drawing.Size(58, 62)
        Me.threeBtn.TabIndex = 3
        Me.threeBtn.Text = "#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3"
        Me.threeBtn.UseVisualStyleBackColor = False
        '
        'fourBtn
        '
        Me.fourBtn.BackColor = System.Drawing.Color.Transparent
        Me.fourBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fourBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fourBtn.Location = New System.Drawing.Point(250, 2)
        Me.fourBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.fourBtn.Name = "fourBtn"
        Me.fourBtn.Size = New System.Drawing.Size(58, 62)
        Me.fourBtn.TabIndex = 4
        Me.fourBtn.Text = "$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        Me.fourBtn.UseVisualStyleBackColor = False
        '
        'fiveBtn
        '
        Me.fiveBtn.BackColor = System.Drawing.Color.Transparent
        Me.fiveBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fiveBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fiveBtn.Location = New System.Drawing.Point(312, 2)
        Me.fiveBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.fiveBtn.Name = "fiveBtn"
        Me.fiveBtn.Size = New System.Drawing.Size(58, 62)
        Me.fiveBtn.TabIndex = 5
        Me.fiveBtn.Text = "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5"
        Me.fiveBtn.UseVisualStyleBackColor = False
        '
        'sixBtn
        '
        Me.sixBtn.BackColor = System.Drawing.Color.Transparent
        Me.sixBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sixBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sixBtn.Location = New System.Drawing.Point(374, 2)
        Me.sixBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.sixBtn.Name = "sixBtn"
        Me.sixBtn.Size = New System.Drawing.Size(58, 62)
        Me.sixBtn.TabIndex = 6
        Me.sixBtn.Text = "^" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6"
        Me.sixBtn.UseVisualStyleBackColor = False
        '
        'sevenBtn
        '
        Me.sevenBtn.BackColor = System.Drawing.Color.Transparent
        Me.sevenBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sevenBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sevenBtn.Location = New System.Drawing.Point(436, 2)
        Me.sevenBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.sevenBtn.Name = "sevenBtn"
        Me.sevenBtn.Size = New System.Drawing.Size(58, 62)
        Me.sevenBtn.TabIndex = 7
        Me.sevenBtn.Text = "&&" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7"
        Me.sevenBtn.UseVisualStyleBackColor = False
        '
        'eightBtn
        '
        Me.eightBtn.BackColor = System.Drawing.Color.Transparent
        Me.eightBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eightBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eightBtn.Location = New System.Drawing.Point(498, 2)
        Me.eightBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.eightBtn.Name = "eightBtn"
        Me.eightBtn.Size = New System.Drawing.Size(58, 62)
        Me.eightBtn.TabIndex = 8
        Me.eightBtn.Text = "*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8"
        Me.eightBtn.UseVisualStyleBackColor = False
        '
        'nineBtn
        '
        Me.nineBtn.BackColor = System.Drawing.Color.Transparent
        Me.nineBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nineBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nineBtn.Location = New System.Drawing.Point(560, 2)
        Me.nineBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.nineBtn.Name = "nineBtn"
        Me.nineBtn.Size = New System.Drawing.Size(58, 62)
        Me.nineBtn.TabIndex = 9
        Me.nineBtn.Text = "(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9"
        Me.nineBtn.UseVisualStyleBackColor = False
        '
        'zeroBtn
        '
        Me.zeroBtn.BackColor = System.Drawing.Color.Transparent
        Me.zeroBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zeroBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zeroBtn.Location = New System.Drawing.Point(622, 2)
        Me.zeroBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.zeroBtn.Name = "zeroBtn"
        Me.zeroBtn.Size = New System.Drawing.Size(58, 62)
        Me.zeroBtn.TabIndex = 10
        Me.zeroBtn.Text = ")" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0"
        Me.zeroBtn.UseVisualStyleBackColor = False
        '
        'hyphenBtn
        '
        Me.hyphenBtn.BackColor = System.Drawing.Color.Transparent
        Me.hyphenBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hyphenBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyphenBtn.Location = New System.Drawing.Point(684, 2)
        Me.hyphenBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.hyphenBtn.Name = "hyphenBtn"
        Me.hyphenBtn.Size = New System.Drawing.Size(58, 62)
        Me.hyphenBtn.TabIndex = 11
        Me.hyphenBtn.Text = "_" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        Me.hyphenBtn.UseVisualStyleBackColor = False
        '
        'plusBtn
        '
        Me.plusBtn.BackColor = System.Drawing.Color.Transparent
        Me.plusBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plusBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plusBtn.Location = New System.Drawing.Point(746, 2)
        Me.plusBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.plusBtn.Name = "plusBtn"
        Me.plusBtn.Size = New System.Drawing.Size(58, 62)
        Me.plusBtn.TabIndex = 12
        Me.plusBtn.Text = "+" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "="
        Me.plusBtn.UseVisualStyleBackColor = False
        '
        'bkspcBtn
        '
        Me.bkspcBtn.BackColor = System.Drawing.Color.Transparent
        Me.bkspcBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bkspcBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bkspcBtn.Location = New System.Drawing.Point(808, 2)
        Me.bkspcBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.bkspcBtn.Name = "bkspcBtn"
        Me.bkspcBtn.Size = New System.Drawing.Size(121, 62)
        Me.bkspcBtn.TabIndex = 13
        Me.bkspcBtn.Text = "Backspace"
        Me.bkspcBtn.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 14
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.tabBtn, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.qBtn, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.wBtn, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.eBtn, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.rBtn, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.tBtn, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.yBtn, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.uBtn, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.iBtn, 8, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.oBtn, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.pBtn, 10, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.leftCurlyBtn, 11, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.rightCurlyBtn, 12, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.verticalLineBtn, 13, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 66)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(942, 66)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'tabBtn
        '
        Me.tabBtn.BackColor = System.Drawing.Color.Transparent
        Me.tabBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabBtn.Location = New System.Drawing.Point(2, 2)
        Me.tabBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.tabBtn.Name = "tabBtn"
        Me.tabBtn.Size = New System.Drawing.Size(90, 62)
        Me.tabBtn.TabIndex = 0
        Me.tabBtn.Text = "Tab"
        Me.tabBtn.UseVisualStyleBackColor = False
        '
        'qBtn
        '
        Me.qBtn.BackColor = System.Drawing.Color.Transparent
        Me.qBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.qBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qBtn.Location = New System.Drawing.Point(96, 2)
        Me.qBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.qBtn.Name = "qBtn"
        Me.qBtn.Size = New System.Drawing.Size(58, 62)
        Me.qBtn.TabIndex = 1
        Me.qBtn.Text = "Q"
        Me.qBtn.UseVisualStyleBackColor = False
        '
        'wBtn
        '
        Me.wBtn.BackColor = System.Drawing.Color.Transparent
        Me.wBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wBtn.Location = New System.Drawing.Point(158, 2)
        Me.wBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.wBtn.Name = "wBtn"
        Me.wBtn.Size = New System.Drawing.Size(58, 62)
        Me.wBtn.TabIndex = 2
        Me.wBtn.Text = "W"
        Me.wBtn.UseVisualStyleBackColor = False
        '
        'eBtn
        '
        Me.eBtn.BackColor = System.Drawing.Color.Transparent
        Me.eBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eBtn.Location = New System.Drawing.Point(220, 2)
        Me.eBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.eBtn.Name = "eBtn"
        Me.eBtn.Size = New System.Drawing.Size(58, 62)
        Me.eBtn.TabIndex = 3
        Me.eBtn.Text = "E"
        Me.eBtn.UseVisualStyleBackColor = False
        '
        'rBtn
        '
        Me.rBtn.BackColor = System.Drawing.Color.Transparent
        Me.rBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rBtn.Location = New System.Drawing.Point(282, 2)
        Me.rBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rBtn.Name = "rBtn"
        Me.rBtn.Size = New System.Drawing.Size(58, 62)
        Me.rBtn.TabIndex = 4
        Me.rBtn.Text = "R"
        Me.rBtn.UseVisualStyleBackColor = False
        '
        'tBtn
        '
        Me.tBtn.BackColor = System.Drawing.Color.Transparent
        Me.tBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBtn.Location = New System.Drawing.Point(344, 2)
        Me.tBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.tBtn.Name = "tBtn"
        Me.tBtn.Size = New System.Drawing.Size(58, 62)
        Me.tBtn.TabIndex = 5
        Me.tBtn.Text = "T"
        Me.tBtn.UseVisualStyleBackColor = False
        '
        'yBtn
        '
        Me.yBtn.BackColor = System.Drawing.Color.Transparent
        Me.yBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.yBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yBtn.Location = New System.Drawing.Point(406, 2)
        Me.yBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.yBtn.Name = "yBtn"
        Me.yBtn.Size = New System.Drawing.Size(58, 62)
        Me.yBtn.TabIndex = 6
        Me.yBtn.Text = "Y"
        Me.yBtn.UseVisualStyleBackColor = False
        '
        'uBtn
        '
        Me.uBtn.BackColor = System.Drawing.Color.Transparent
        Me.uBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uBtn.Location = New System.Drawing.Point(468, 2)
        Me.uBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.uBtn.Name = "uBtn"
        Me.uBtn.Size = New System.Drawing.Size(58, 62)
        Me.uBtn.TabIndex = 7
        Me.uBtn.Text = "U"
        Me.uBtn.UseVisualStyleBackColor = False
        '
        'iBtn
        '
        Me.iBtn.BackColor = System.Drawing.Color.Transparent
        Me.iBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.iBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iBtn.Location = New System.Drawing.Point(530, 2)
        Me.iBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.iBtn.Name = "iBtn"
        Me.iBtn.Size = New System.Drawing.Size(58, 62)
        Me.iBtn.TabIndex = 8
        Me.iBtn.Text = "I"
        Me.iBtn.UseVisualStyleBackColor = False
        '
        'oBtn
        '
        Me.oBtn.BackColor = System.Drawing.Color.Transparent
        Me.oBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oBtn.Location = New System.Drawing.Point(592, 2)
        Me.oBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.oBtn.Name = "oBtn"
        Me.oBtn.Size = New System.Drawing.Size(58, 62)
        Me.oBtn.TabIndex = 9
        Me.oBtn.Text = "O"
        Me.oBtn.UseVisualStyleBackColor = False
        '
        'pBtn
        '
        Me.pBtn.BackColor = System.Drawing.Color.Transparent
        Me.pBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pBtn.Location = New System.Drawing.Point(654, 2)
        Me.pBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.pBtn.Name = "pBtn"
        Me.pBtn.Size = New System.Drawing.Size(58, 62)
        Me.pBtn.TabIndex = 10
        Me.pBtn.Text = "P"
        Me.pBtn.UseVisualStyleBackColor = False
        '
        'leftCurlyBtn
        '
        Me.leftCurlyBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftCurlyBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftCurlyBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftCurlyBtn.Location = New System.Drawing.Point(716, 2)
        Me.leftCurlyBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.leftCurlyBtn.Name = "leftCurlyBtn"
        Me.leftCurlyBtn.Size = New System.Drawing.Size(58, 62)
        Me.leftCurlyBtn.TabIndex = 11
        Me.leftCurlyBtn.Text = "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "["
        Me.leftCurlyBtn.UseVisualStyleBackColor = False
        '
        'rightCurlyBtn
        '
        Me.rightCurlyBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightCurlyBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightCurlyBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightCurlyBtn.Location = New System.Drawing.Point(778, 2)
        Me.rightCurlyBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rightCurlyBtn.Name = "rightCurlyBtn"
        Me.rightCurlyBtn.Size = New System.Drawing.Size(58, 62)
        Me.rightCurlyBtn.TabIndex = 12
        Me.rightCurlyBtn.Text = "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "]"
        Me.rightCurlyBtn.UseVisualStyleBackColor = False
        '
        'verticalLineBtn
        '
        Me.verticalLineBtn.BackColor = System.Drawing.Color.Transparent
        Me.verticalLineBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.verticalLineBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verticalLineBtn.Location = New System.Drawing.Point(840, 2)
        Me.verticalLineBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.verticalLineBtn.Name = "verticalLineBtn"
        Me.verticalLineBtn.Size = New System.Drawing.Size(90, 62)
        Me.verticalLineBtn.TabIndex = 13
        Me.verticalLineBtn.Text = "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\"
        Me.verticalLineBtn.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 13
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.capsBtn, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.aBtn, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.sBtn, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.dBtn, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.fBtn, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.gBtn, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.hBtn, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.jBtn, 7, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.kBtn, 8, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lBtn, 9, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.semicolonBtn, 10, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.doubleQuoteBtn, 11, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.enterBtn, 12, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 132)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(942, 66)
        Me.TableLayoutPanel6.TabIndex = 2
        '
        'capsBtn
        '
        Me.capsBtn.BackColor = System.Drawing.Color.Transparent
        Me.capsBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.capsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capsBtn.Location = New System.Drawing.Point(2, 2)
        Me.capsBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.capsBtn.Name = "capsBtn"
        Me.capsBtn.Size = New System.Drawing.Size(105, 62)
        Me.capsBtn.TabIndex = 0
        Me.capsBtn.Text = "Caps Lock"
        Me.capsBtn.UseVisualStyleBackColor = False
        '
        'aBtn
        '
        Me.aBtn.BackColor = System.Drawing.Color.Transparent
        Me.aBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aBtn.Location = New System.Drawing.Point(111, 2)
        Me.aBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.aBtn.Name = "aBtn"
        Me.aBtn.Size = New System.Drawing.Size(58, 62)
        Me.aBtn.TabIndex = 1
        Me.aBtn.Text = "A"
        Me.aBtn.UseVisualStyleBackColor = False
        '
        'sBtn
        '
        Me.sBtn.BackColor = System.Drawing.Color.Transparent
        Me.sBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sBtn.Location = New System.Drawing.Point(173, 2)
        Me.sBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.sBtn.Name = "sBtn"
        Me.sBtn.Size = New System.Drawing.Size(58, 62)
        Me.sBtn.TabIndex = 2
        Me.sBtn.Text = "S"
        Me.sBtn.UseVisualStyleBackColor = False
        '
        'dBtn
        '
        Me.dBtn.BackColor = System.Drawing.Color.Transparent
        Me.dBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dBtn.Location = New System.Drawing.Point(235, 2)
        Me.dBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.dBtn.Name = "dBtn"
        Me.dBtn.Size = New System.Drawing.Size(58, 62)
        Me.dBtn.TabIndex = 3
        Me.dBtn.Text = "D"
        Me.dBtn.UseVisualStyleBackColor = False
        '
        'fBtn
        '
        Me.fBtn.BackColor = System.Drawing.Color.Transparent
        Me.fBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fBtn.Location = New System.Drawing.Point(297, 2)
        Me.fBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.fBtn.Name = "fBtn"
        Me.fBtn.Size = New System.Drawing.Size(58, 62)
        Me.fBtn.TabIndex = 4
        Me.fBtn.Text = "F"
        Me.fBtn.UseVisualStyleBackColor = False
        '
        'gBtn
        '
        Me.gBtn.BackColor = System.Drawing.Color.Transparent
        Me.gBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gBtn.Location = New System.Drawing.Point(359, 2)
        Me.gBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.gBtn.Name = "gBtn"
        Me.gBtn.Size = New System.Drawing.Size(58, 62)
        Me.gBtn.TabIndex = 5
        Me.gBtn.Text = "G"
        Me.gBtn.UseVisualStyleBackColor = False
        '
        'hBtn
        '
        Me.hBtn.BackColor = System.Drawing.Color.Transparent
        Me.hBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hBtn.Location = New System.Drawing.Point(421, 2)
        Me.hBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.hBtn.Name = "hBtn"
        Me.hBtn.Size = New System.Drawing.Size(58, 62)
        Me.hBtn.TabIndex = 6
        Me.hBtn.Text = "H"
        Me.hBtn.UseVisualStyleBackColor = False
        '
        'jBtn
        '
        Me.jBtn.BackColor = System.Drawing.Color.Transparent
        Me.jBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jBtn.Location = New System.Drawing.Point(483, 2)
        Me.jBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.jBtn.Name = "jBtn"
        Me.jBtn.Size = New System.Drawing.Size(58, 62)
        Me.jBtn.TabIndex = 7
        Me.jBtn.Text = "J"
        Me.jBtn.UseVisualStyleBackColor = False
        '
        'kBtn
        '
        Me.kBtn.BackColor = System.Drawing.Color.Transparent
        Me.kBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kBtn.Location = New System.Drawing.Point(545, 2)
        Me.kBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.kBtn.Name = "kBtn"
        Me.kBtn.Size = New System.Drawing.Size(58, 62)
        Me.kBtn.TabIndex = 8
        Me.kBtn.Text = "K"
        Me.kBtn.UseVisualStyleBackColor = False
        '
        'lBtn
        '
        Me.lBtn.BackColor = System.Drawing.Color.Transparent
        Me.lBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lBtn.Location = New System.Drawing.Point(607, 2)
        Me.lBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.lBtn.Name = "lBtn"
        Me.lBtn.Size = New System.Drawing.Size(58, 62)
        Me.lBtn.TabIndex = 9
        Me.lBtn.Text = "L"
        Me.lBtn.UseVisualStyleBackColor = False
        '
        'semicolonBtn
        '
        Me.semicolonBtn.BackColor = System.Drawing.Color.Transparent
        Me.semicolonBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.semicolonBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.semicolonBtn.Location = New System.Drawing.Point(669, 2)
        Me.semicolonBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.semicolonBtn.Name = "semicolonBtn"
        Me.semicolonBtn.Size = New System.Drawing.Size(58, 62)
        Me.semicolonBtn.TabIndex = 10
        Me.semicolonBtn.Text = ":" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ";"
        Me.semicolonBtn.UseVisualStyleBackColor = False
        '
        'doubleQuoteBtn
        '
        Me.doubleQuoteBtn.BackColor = System.Drawing.Color.Transparent
        Me.doubleQuoteBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.doubleQuoteBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doubleQuoteBtn.Location = New System.Drawing.Point(731, 2)
        Me.doubleQuoteBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.doubleQuoteBtn.Name = "doubleQuoteBtn"
        Me.doubleQuoteBtn.Size = New System.Drawing.Size(58, 62)
        Me.doubleQuoteBtn.TabIndex = 11
        Me.doubleQuoteBtn.Text = """" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'"
        Me.doubleQuoteBtn.UseVisualStyleBackColor = False
        '
        'enterBtn
        '
        Me.enterBtn.BackColor = System.Drawing.Color.Transparent
        Me.enterBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.enterBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enterBtn.Location = New System.Drawing.Point(793, 2)
        Me.enterBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.enterBtn.Name = "enterBtn"
        Me.enterBtn.Size = New System.Drawing.Size(137, 62)
        Me.enterBtn.TabIndex = 12
        Me.enterBtn.Text = "Enter"
        Me.enterBtn.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 12
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.333!))
        Me.TableLayoutPanel7.Controls.Add(Me.leftShiftBtn, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.zBtn, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.xBtn, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.cBtn, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.vBtn, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.bBtn, 5, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.nBtn, 6, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.mBtn, 7, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.leftAngularBtn, 8, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rightAngularBtn, 9, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.questionMarkBtn, 10, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.rightShiftBtn, 11, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 198)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(942, 66)
        Me.TableLayoutPanel7.TabIndex = 3
        '
        'leftShiftBtn
        '
        Me.leftShiftBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftShiftBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftShiftBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftShiftBtn.Location = New System.Drawing.Point(2, 2)
        Me.leftShiftBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.leftShiftBtn.Name = "leftShiftBtn"
        Me.leftShiftBtn.Size = New System.Drawing.Size(137, 62)
        Me.leftShiftBtn.TabIndex = 0
        Me.leftShiftBtn.Text = "Shift"
        Me.leftShiftBtn.UseVisualStyleBackColor = False
        '
        'zBtn
        '
        Me.zBtn.BackColor = System.Drawing.Color.Transparent
        Me.zBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zBtn.Location = New System.Drawing.Point(143, 2)
        Me.zBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.zBtn.Name = "zBtn"
        Me.zBtn.Size = New System.Drawing.Size(58, 62)
        Me.zBtn.TabIndex = 1
        Me.zBtn.Text = "Z"
        Me.zBtn.UseVisualStyleBackColor = False
        '
        'xBtn
        '
        Me.xBtn.BackColor = System.Drawing.Color.Transparent
        Me.xBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xBtn.Location = New System.Drawing.Point(205, 2)
        Me.xBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.xBtn.Name = "xBtn"
        Me.xBtn.Size = New System.Drawing.Size(58, 62)
        Me.xBtn.TabIndex = 2
        Me.xBtn.Text = "X"
        Me.xBtn.UseVisualStyleBackColor = False
        '
        'cBtn
        '
        Me.cBtn.BackColor = System.Drawing.Color.Transparent
        Me.cBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBtn.Location = New System.Drawing.Point(267, 2)
        Me.cBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.cBtn.Name = "cBtn"
        Me.cBtn.Size = New System.Drawing.Size(58, 62)
        Me.cBtn.TabIndex = 3
        Me.cBtn.Text = "C"
        Me.cBtn.UseVisualStyleBackColor = False
        '
        'vBtn
        '
        Me.vBtn.BackColor = System.Drawing.Color.Transparent
        Me.vBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.vBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vBtn.Location = New System.Drawing.Point(329, 2)
        Me.vBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.vBtn.Name = "vBtn"
        Me.vBtn.Size = New System.Drawing.Size(58, 62)
        Me.vBtn.TabIndex = 4
        Me.vBtn.Text = "V"
        Me.vBtn.UseVisualStyleBackColor = False
        '
        'bBtn
        '
        Me.bBtn.BackColor = System.Drawing.Color.Transparent
        Me.bBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bBtn.Location = New System.Drawing.Point(391, 2)
        Me.bBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.bBtn.Name = "bBtn"
        Me.bBtn.Size = New System.Drawing.Size(58, 62)
        Me.bBtn.TabIndex = 5
        Me.bBtn.Text = "B"
        Me.bBtn.UseVisualStyleBackColor = False
        '
        'nBtn
        '
        Me.nBtn.BackColor = System.Drawing.Color.Transparent
        Me.nBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nBtn.Location = New System.Drawing.Point(453, 2)
        Me.nBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.nBtn.Name = "nBtn"
        Me.nBtn.Size = New System.Drawing.Size(58, 62)
        Me.nBtn.TabIndex = 6
        Me.nBtn.Text = "N"
        Me.nBtn.UseVisualStyleBackColor = False
        '
        'mBtn
        '
        Me.mBtn.BackColor = System.Drawing.Color.Transparent
        Me.mBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mBtn.Location = New System.Drawing.Point(515, 2)
        Me.mBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.mBtn.Name = "mBtn"
        Me.mBtn.Size = New System.Drawing.Size(58, 62)
        Me.mBtn.TabIndex = 7
        Me.mBtn.Text = "M"
        Me.mBtn.UseVisualStyleBackColor = False
        '
        'leftAngularBtn
        '
        Me.leftAngularBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftAngularBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftAngularBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftAngularBtn.Location = New System.Drawing.Point(577, 2)
        Me.leftAngularBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.leftAngularBtn.Name = "leftAngularBtn"
        Me.leftAngularBtn.Size = New System.Drawing.Size(58, 62)
        Me.leftAngularBtn.TabIndex = 8
        Me.leftAngularBtn.Text = "<" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ","
        Me.leftAngularBtn.UseVisualStyleBackColor = False
        '
        'rightAngularBtn
        '
        Me.rightAngularBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightAngularBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightAngularBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightAngularBtn.Location = New System.Drawing.Point(639, 2)
        Me.rightAngularBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rightAngularBtn.Name = "rightAngularBtn"
        Me.rightAngularBtn.Size = New System.Drawing.Size(58, 62)
        Me.rightAngularBtn.TabIndex = 9
        Me.rightAngularBtn.Text = ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        Me.rightAngularBtn.UseVisualStyleBackColor = False
        '
        'questionMarkBtn
        '
        Me.questionMarkBtn.BackColor = System.Drawing.Color.Transparent
        Me.questionMarkBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.questionMarkBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.questionMarkBtn.Location = New System.Drawing.Point(701, 2)
        Me.questionMarkBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.questionMarkBtn.Name = "questionMarkBtn"
        Me.questionMarkBtn.Size = New System.Drawing.Size(58, 62)
        Me.questionMarkBtn.TabIndex = 10
        Me.questionMarkBtn.Text = "?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/"
        Me.questionMarkBtn.UseVisualStyleBackColor = False
        '
        'rightShiftBtn
        '
        Me.rightShiftBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightShiftBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightShiftBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightShiftBtn.Location = New System.Drawing.Point(763, 2)
        Me.rightShiftBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rightShiftBtn.Name = "rightShiftBtn"
        Me.rightShiftBtn.Size = New System.Drawing.Size(168, 62)
        Me.rightShiftBtn.TabIndex = 11
        Me.rightShiftBtn.Text = "Shift"
        Me.rightShiftBtn.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 7
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.667!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.333!))
        Me.TableLayoutPanel8.Controls.Add(Me.leftCtrlBtn, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.fnBtn, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.leftAltBtn, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.spaceBtn, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rightAltBtn, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.rightCtrlBtn, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel13, 6, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 264)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(942, 66)
        Me.TableLayoutPanel8.TabIndex = 4
        '
        'leftCtrlBtn
        '
        Me.leftCtrlBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftCtrlBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftCtrlBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftCtrlBtn.Location = New System.Drawing.Point(2, 2)
        Me.leftCtrlBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.leftCtrlBtn.Name = "leftCtrlBtn"
        Me.leftCtrlBtn.Size = New System.Drawing.Size(90, 62)
        Me.leftCtrlBtn.TabIndex = 0
        Me.leftCtrlBtn.Text = "Ctrl"
        Me.leftCtrlBtn.UseVisualStyleBackColor = False
        '
        'fnBtn
        '
        Me.fnBtn.BackColor = System.Drawing.Color.Transparent
        Me.fnBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fnBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fnBtn.Location = New System.Drawing.Point(96, 2)
        Me.fnBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.fnBtn.Name = "fnBtn"
        Me.fnBtn.Size = New System.Drawing.Size(58, 62)
        Me.fnBtn.TabIndex = 1
        Me.fnBtn.Text = "Fn"
        Me.fnBtn.UseVisualStyleBackColor = False
        '
        'leftAltBtn
        '
        Me.leftAltBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftAltBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftAltBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftAltBtn.Location = New System.Drawing.Point(158, 2)
        Me.leftAltBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.leftAltBtn.Name = "leftAltBtn"
        Me.leftAltBtn.Size = New System.Drawing.Size(90, 62)
        Me.leftAltBtn.TabIndex = 2
        Me.leftAltBtn.Text = "Alt"
        Me.leftAltBtn.UseVisualStyleBackColor = False
        '
        'spaceBtn
        '
        Me.spaceBtn.BackColor = System.Drawing.Color.Transparent
        Me.spaceBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spaceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spaceBtn.Location = New System.Drawing.Point(252, 2)
        Me.spaceBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.spaceBtn.Name = "spaceBtn"
        Me.spaceBtn.Size = New System.Drawing.Size(372, 62)
        Me.spaceBtn.TabIndex = 3
        Me.spaceBtn.UseVisualStyleBackColor = False
        '
        'rightAltBtn
        '
        Me.rightAltBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightAltBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightAltBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightAltBtn.Location = New System.Drawing.Point(628, 2)
        Me.rightAltBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rightAltBtn.Name = "rightAltBtn"
        Me.rightAltBtn.Size = New System.Drawing.Size(90, 62)
        Me.rightAltBtn.TabIndex = 4
        Me.rightAltBtn.Text = "Alt"
        Me.rightAltBtn.UseVisualStyleBackColor = False
        '
        'rightCtrlBtn
        '
        Me.rightCtrlBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightCtrlBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightCtrlBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightCtrlBtn.Location = New System.Drawing.Point(722, 2)
        Me.rightCtrlBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.rightCtrlBtn.Name = "rightCtrlBtn"
        Me.rightCtrlBtn.Size = New System.Drawing.Size(90, 62)
        Me.rightCtrlBtn.TabIndex = 5
        Me.rightCtrlBtn.Text = "Ctrl"
        Me.rightCtrlBtn.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel13.Controls.Add(Me.leftArrowBtn, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.upArrowBtn, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.downArrowBtn, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.rightArrowBtn, 2, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(814, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(125, 66)
        Me.TableLayoutPanel13.TabIndex = 6
        '
        'leftArrowBtn
        '
        Me.leftArrowBtn.BackColor = System.Drawing.Color.Transparent
        Me.leftArrowBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.leftArrowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftArrowBtn.Location = New System.Drawing.Point(1, 1)
        Me.leftArrowBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.leftArrowBtn.Name = "leftArrowBtn"
        Me.TableLayoutPanel13.SetRowSpan(Me.leftArrowBtn, 2)
        Me.leftArrowBtn.Size = New System.Drawing.Size(39, 64)
        Me.leftArrowBtn.TabIndex = 0
        Me.leftArrowBtn.Text = "←"
        Me.leftArrowBtn.UseVisualStyleBackColor = False
        '
        'upArrowBtn
        '
        Me.upArrowBtn.BackColor = System.Drawing.Color.Transparent
        Me.upArrowBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.upArrowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upArrowBtn.Location = New System.Drawing.Point(42, 1)
        Me.upArrowBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.upArrowBtn.Name = "upArrowBtn"
        Me.upArrowBtn.Size = New System.Drawing.Size(39, 31)
        Me.upArrowBtn.TabIndex = 1
        Me.upArrowBtn.Text = "↑"
        Me.upArrowBtn.UseVisualStyleBackColor = False
        '
        'downArrowBtn
        '
        Me.downArrowBtn.BackColor = System.Drawing.Color.Transparent
        Me.downArrowBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.downArrowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.downArrowBtn.Location = New System.Drawing.Point(42, 34)
        Me.downArrowBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.downArrowBtn.Name = "downArrowBtn"
        Me.downArrowBtn.Size = New System.Drawing.Size(39, 31)
        Me.downArrowBtn.TabIndex = 2
        Me.downArrowBtn.Text = "↓"
        Me.downArrowBtn.UseVisualStyleBackColor = False
        '
        'rightArrowBtn
        '
        Me.rightArrowBtn.BackColor = System.Drawing.Color.Transparent
        Me.rightArrowBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rightArrowBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rightArrowBtn.Location = New System.Drawing.Point(83, 1)
        Me.rightArrowBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.rightArrowBtn.Name = "rightArrowBtn"
        Me.TableLayoutPanel13.SetRowSpan(Me.rightArrowBtn, 2)
        Me.rightArrowBtn.Size = New System.Drawing.Size(39, 64)
        Me.rightArrowBtn.TabIndex = 3
        Me.rightArrowBtn.Text = "→"
        Me.rightArrowBtn.UseVisualStyleBackColor = False
        '
        'infoLbl
        '
        Me.infoLbl.AutoSize = True
        Me.infoLbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.infoLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infoLbl.Location = New System.Drawing.Point(3, 631)
        Me.infoLbl.Name = "infoLbl"
        Me.infoLbl.Size = New System.Drawing.Size(1338, 27)
        Me.infoLbl.TabIndex = 4
        Me.infoLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.infoLbl.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'KrutidevKeyboardLayout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "KrutidevKeyboardLayout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Krutidev Keyboard Layout"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        CType(Me.leftHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rightHand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bkspcBtn As System.Windows.Forms.Button
    Friend WithEvents plusBtn As System.Windows.Forms.Button
    Friend WithEvents zeroBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents hyphenBtn As System.Windows.Forms.Button
    Friend WithEvents nineBtn As System.Windows.Forms.Button
    Friend WithEvents eightBtn As System.Windows.Forms.Button
    Friend WithEvents sevenBtn As System.Windows.Forms.Button
    Friend WithEvents sixBtn As System.Windows.Forms.Button
    Friend WithEvents fiveBtn As System.Windows.Forms.Button
    Friend WithEvents fourBtn As System.Windows.Forms.Button
    Friend WithEvents threeBtn As System.Windows.Forms.Button
    Friend WithEvents twoBtn As System.Windows.Forms.Button
    Friend WithEvents oneBtn As System.Windows.Forms.Button
    Friend WithEvents tildeBtn As System.Windows.Forms.Button
    Friend WithEvents verticalLineBtn As System.Windows.Forms.Button
    Friend WithEvents rightCurlyBtn As System.Windows.Forms.Button
    Friend WithEvents leftCurlyBtn As System.Windows.Forms.Button
    Friend WithEvents pBtn As System.Windows.Forms.Button
    Friend WithEvents oBtn As System.Windows.Forms.Button
    Friend WithEvents iBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents mistakesCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents backspaceCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents highlighterCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lessonCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents userContent As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents soundOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents keyboardHighlightOnOff As System.Windows.Forms.CheckBox
    Friend WithEvents showKeyboard As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents downArrowBtn As System.Windows.Forms.Button
    Friend WithEvents upArrowBtn As System.Windows.Forms.Button
    Friend WithEvents rightArrowBtn As System.Windows.Forms.Button
    Friend WithEvents leftArrowBtn As System.Windows.Forms.Button
    Friend WithEvents rightCtrlBtn As System.Windows.Forms.Button
    Friend WithEvents rightAltBtn As System.Windows.Forms.Button
    Friend WithEvents spaceBtn As System.Windows.Forms.Button
    Friend WithEvents leftAltBtn As System.Windows.Forms.Button
    Friend WithEvents fnBtn As System.Windows.Forms.Button
    Friend WithEvents leftCtrlBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rightShiftBtn As System.Windows.Forms.Button
    Friend WithEvents questionMarkBtn As System.Windows.Forms.Button
    Friend WithEvents rightAngularBtn As System.Windows.Forms.Button
    Friend WithEvents leftAngularBtn As System.Windows.Forms.Button
    Friend WithEvents mBtn As System.Windows.Forms.Button
    Friend WithEvents nBtn As System.Windows.Forms.Button
    Friend WithEvents bBtn As System.Windows.Forms.Button
    Friend WithEvents vBtn As System.Windows.Forms.Button
    Friend WithEvents cBtn As System.Windows.Forms.Button
    Friend WithEvents xBtn As System.Windows.Forms.Button
    Friend WithEvents zBtn As System.Windows.Forms.Button
    Friend WithEvents leftShiftBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents enterBtn As System.Windows.Forms.Button
    Friend WithEvents doubleQuoteBtn As System.Windows.Forms.Button
    Friend WithEvents semicolonBtn As System.Windows.Forms.Button
    Friend WithEvents lBtn As System.Windows.Forms.Button
    Friend WithEvents kBtn As System.Windows.Forms.Button
    Friend WithEvents jBtn As System.Windows.Forms.Button
End Class
