Partial Class mpHighcourtResult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mpHighcourtResult))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.websiteLinkLabel = New WebsiteLinkLabel
        Me.applicationName = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.errorInstructionTableLayout = New System.Windows.Forms.TableLayoutPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.extraSpaceAdded = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.extraTypedWords = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.ommitedWords = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.label = New System.Windows.Forms.Label
        Me.incorrectWord = New System.Windows.Forms.Label
        Me.correctWord = New System.Windows.Forms.Label
        Me.keystrokeCount = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.userName = New System.Windows.Forms.Label
        Me.duration = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.backspaceCount = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.grossSpeed = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.netSpeed = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.accuracy = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.timeTaken = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.totalWords = New System.Windows.Forms.Label
        Me.nextParagraph2 = New System.Windows.Forms.Button
        Me.tabControl = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label68 = New System.Windows.Forms.Label
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.ag3NegativeForBackspace = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.ag3NegativeForIncorrect = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.ag3TotalMistakes = New System.Windows.Forms.Label
        Me.ag3ExtraTypedWord = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.ag3OmmitedWord = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.ag3WrongTyped = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.ag3Marks = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Label62 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.ag3TotalMarks = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label11 = New System.Windows.Forms.Label
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.jjaNegativeForBackspace = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.jjaNegativeForIncorrect = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label69 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.jjaMarks = New System.Windows.Forms.Label
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label84 = New System.Windows.Forms.Label
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.jjaTotalMarks = New System.Windows.Forms.Label
        Me.nextParagraph1 = New System.Windows.Forms.Button
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.ag3GivenContent = New System.Windows.Forms.RichTextBox
        Me.ag3UserResponse = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel
        Me.ag3Marks_Method2 = New System.Windows.Forms.Label
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.Label95 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.wrongTypedMistakes = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.ommitedWordsMistakes = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.extraWordAdditionMistakes = New System.Windows.Forms.Label
        Me.totalMistakes = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.extraSpaceAddedMistakes = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label41 = New System.Windows.Forms.Label
        Me.ag3NegativeMarksForIncorrect_Method2 = New System.Windows.Forms.Label
        Me.ag3TotalMarks_Method2 = New System.Windows.Forms.Label
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.ag3NegativeMarksForBackspace_Method2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ag3ExtraSpace = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.jjaExtraSpace = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.jjaTotalMistakes = New System.Windows.Forms.Label
        Me.jjaExtraTypedWord = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.jjaOmmitedWord = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.jjaWrongTyped = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.errorInstructionTableLayout.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.websiteLinkLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 450)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 427)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(794, 23)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.tutorsite.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.applicationName.Size = New System.Drawing.Size(794, 67)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 354)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.errorInstructionTableLayout, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.nextParagraph2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.tabControl, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.nextParagraph1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel7, 0, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 435.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 207.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(771, 1317)
        Me.TableLayoutPanel2.TabIndex = 1
        Me.TableLayoutPanel2.TabStop = True
        '
        'errorInstructionTableLayout
        '
        Me.errorInstructionTableLayout.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.errorInstructionTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.errorInstructionTableLayout.ColumnCount = 2
        Me.errorInstructionTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.errorInstructionTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 528.0!))
        Me.errorInstructionTableLayout.Controls.Add(Me.Label8, 1, 3)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label4, 0, 3)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label27, 0, 2)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label15, 0, 4)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label13, 1, 1)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label23, 0, 1)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label28, 1, 0)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label31, 0, 0)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label20, 1, 4)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label22, 1, 2)
        Me.errorInstructionTableLayout.Location = New System.Drawing.Point(24, 1080)
        Me.errorInstructionTableLayout.Name = "errorInstructionTableLayout"
        Me.errorInstructionTableLayout.RowCount = 5
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.Size = New System.Drawing.Size(723, 187)
        Me.errorInstructionTableLayout.TabIndex = 103
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Location = New System.Drawing.Point(207, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(464, 38)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "All Extra spaces will be highlighted with red background in user typed paragraph. " & _
            "(ex. I      live in India. -> I (Red Background) live India. )"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(49, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 23)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Extra Spaces"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(23, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(158, 23)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Extra Added Words"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(5, 149)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 23)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Ommited Word Mistake"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(207, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(314, 19)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "All wrong typed words will be converted to red."
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(39, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(125, 23)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Wrongly Typed"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label28.Location = New System.Drawing.Point(207, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(295, 19)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "All correct words will be converted to green."
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Green
        Me.Label31.Location = New System.Drawing.Point(41, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(122, 23)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Correct Words"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Location = New System.Drawing.Point(207, 141)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(506, 38)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "All ommited words mistake will be converted to red background colour. (ex. I live " & _
            "in India. -> I live India. )"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Location = New System.Drawing.Point(207, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(493, 38)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "All extra added words which is not given in paragraph will be converted to crosse" & _
            "d line with red colour."
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.05407!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.32374!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.46043!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.05407!))
        Me.TableLayoutPanel4.Controls.Add(Me.extraSpaceAdded, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label101, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.extraTypedWords, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label50, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.ommitedWords, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.label, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.incorrectWord, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.correctWord, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.keystrokeCount, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.userName, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.duration, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.backspaceCount, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.grossSpeed, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.netSpeed, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.accuracy, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.timeTaken, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.totalWords, 3, 4)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(37, 45)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(696, 219)
        Me.TableLayoutPanel4.TabIndex = 102
        '
        'extraSpaceAdded
        '
        Me.extraSpaceAdded.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.extraSpaceAdded.AutoSize = True
        Me.extraSpaceAdded.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraSpaceAdded.ForeColor = System.Drawing.Color.Red
        Me.extraSpaceAdded.Location = New System.Drawing.Point(178, 128)
        Me.extraSpaceAdded.Name = "extraSpaceAdded"
        Me.extraSpaceAdded.Size = New System.Drawing.Size(144, 23)
        Me.extraSpaceAdded.TabIndex = 33
        Me.extraSpaceAdded.Text = "extraSpaceAdded"
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(65, 128)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(106, 23)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "Extra space :"
        '
        'extraTypedWords
        '
        Me.extraTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.extraTypedWords.AutoSize = True
        Me.extraTypedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraTypedWords.ForeColor = System.Drawing.Color.Red
        Me.extraTypedWords.Location = New System.Drawing.Point(524, 97)
        Me.extraTypedWords.Name = "extraTypedWords"
        Me.extraTypedWords.Size = New System.Drawing.Size(146, 23)
        Me.extraTypedWords.TabIndex = 31
        Me.extraTypedWords.Text = "extraTypedWords"
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(366, 97)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(151, 23)
        Me.Label50.TabIndex = 30
        Me.Label50.Text = "Extra typed word :"
        '
        'ommitedWords
        '
        Me.ommitedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ommitedWords.AutoSize = True
        Me.ommitedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ommitedWords.ForeColor = System.Drawing.Color.Red
        Me.ommitedWords.Location = New System.Drawing.Point(178, 97)
        Me.ommitedWords.Name = "ommitedWords"
        Me.ommitedWords.Size = New System.Drawing.Size(130, 23)
        Me.ommitedWords.TabIndex = 29
        Me.ommitedWords.Text = "ommitedWords"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(35, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Ommited word :"
        '
        'label
        '
        Me.label.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.label.AutoSize = True
        Me.label.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label.Location = New System.Drawing.Point(107, 4)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(64, 23)
        Me.label.TabIndex = 4
        Me.label.Text = "Name :"
        '
        'incorrectWord
        '
        Me.incorrectWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord.AutoSize = True
        Me.incorrectWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord.Location = New System.Drawing.Point(524, 66)
        Me.incorrectWord.Name = "incorrectWord"
        Me.incorrectWord.Size = New System.Drawing.Size(122, 23)
        Me.incorrectWord.TabIndex = 12
        Me.incorrectWord.Text = "incorrectWord"
        '
        'correctWord
        '
        Me.correctWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.correctWord.AutoSize = True
        Me.correctWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.correctWord.ForeColor = System.Drawing.Color.Green
        Me.correctWord.Location = New System.Drawing.Point(178, 66)
        Me.correctWord.Name = "correctWord"
        Me.correctWord.Size = New System.Drawing.Size(108, 23)
        Me.correctWord.TabIndex = 15
        Me.correctWord.Text = "correctWord"
        '
        'keystrokeCount
        '
        Me.keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.keystrokeCount.AutoSize = True
        Me.keystrokeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount.Location = New System.Drawing.Point(524, 35)
        Me.keystrokeCount.Name = "keystrokeCount"
        Me.keystrokeCount.Size = New System.Drawing.Size(82, 23)
        Me.keystrokeCount.TabIndex = 3
        Me.keystrokeCount.Text = "keyCount"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(429, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Duration :"
        '
        'userName
        '
        Me.userName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.userName.AutoSize = True
        Me.userName.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userName.Location = New System.Drawing.Point(178, 4)
        Me.userName.Name = "userName"
        Me.userName.Size = New System.Drawing.Size(89, 23)
        Me.userName.TabIndex = 5
        Me.userName.Text = "userName"
        '
        'duration
        '
        Me.duration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.duration.AutoSize = True
        Me.duration.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duration.Location = New System.Drawing.Point(524, 4)
        Me.duration.Name = "duration"
        Me.duration.Size = New System.Drawing.Size(77, 23)
        Me.duration.TabIndex = 9
        Me.duration.Text = "duration"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(50, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 23)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Correct word :"
        '
        'backspaceCount
        '
        Me.backspaceCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.backspaceCount.AutoSize = True
        Me.backspaceCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspaceCount.Location = New System.Drawing.Point(178, 35)
        Me.backspaceCount.Name = "backspaceCount"
        Me.backspaceCount.Size = New System.Drawing.Size(92, 23)
        Me.backspaceCount.TabIndex = 21
        Me.backspaceCount.Text = "backCount"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(382, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Incorrect word :"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Backspace count :"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(374, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 23)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Keystroke count :"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(55, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 23)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Gross speed :"
        '
        'grossSpeed
        '
        Me.grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed.AutoSize = True
        Me.grossSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed.Location = New System.Drawing.Point(178, 191)
        Me.grossSpeed.Name = "grossSpeed"
        Me.grossSpeed.Size = New System.Drawing.Size(101, 23)
        Me.grossSpeed.TabIndex = 7
        Me.grossSpeed.Text = "grossSpeed"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(416, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 23)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Net speed :"
        '
        'netSpeed
        '
        Me.netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed.AutoSize = True
        Me.netSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed.Location = New System.Drawing.Point(524, 191)
        Me.netSpeed.Name = "netSpeed"
        Me.netSpeed.Size = New System.Drawing.Size(86, 23)
        Me.netSpeed.TabIndex = 10
        Me.netSpeed.Text = "netSpeed"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(428, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 23)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Accuracy :"
        '
        'accuracy
        '
        Me.accuracy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy.AutoSize = True
        Me.accuracy.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy.Location = New System.Drawing.Point(524, 159)
        Me.accuracy.Name = "accuracy"
        Me.accuracy.Size = New System.Drawing.Size(78, 23)
        Me.accuracy.TabIndex = 17
        Me.accuracy.Text = "accuracy"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(69, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 23)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Time taken :"
        '
        'timeTaken
        '
        Me.timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.timeTaken.AutoSize = True
        Me.timeTaken.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken.Location = New System.Drawing.Point(178, 159)
        Me.timeTaken.Name = "timeTaken"
        Me.timeTaken.Size = New System.Drawing.Size(89, 23)
        Me.timeTaken.TabIndex = 19
        Me.timeTaken.Text = "timeTaken"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(409, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 23)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Total words :"
        '
        'totalWords
        '
        Me.totalWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalWords.AutoSize = True
        Me.totalWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalWords.Location = New System.Drawing.Point(524, 128)
        Me.totalWords.Name = "totalWords"
        Me.totalWords.Size = New System.Drawing.Size(96, 23)
        Me.totalWords.TabIndex = 27
        Me.totalWords.Text = "totalWords"
        '
        'nextParagraph2
        '
        Me.nextParagraph2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph2.Location = New System.Drawing.Point(637, 1281)
        Me.nextParagraph2.Name = "nextParagraph2"
        Me.nextParagraph2.Size = New System.Drawing.Size(130, 33)
        Me.nextParagraph2.TabIndex = 6
        Me.nextParagraph2.TabStop = False
        Me.nextParagraph2.Text = "Next Paragraph"
        Me.nextParagraph2.UseVisualStyleBackColor = True
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.TabPage4)
        Me.tabControl.Controls.Add(Me.TabPage5)
        Me.tabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabControl.Location = New System.Drawing.Point(4, 276)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(763, 429)
        Me.tabControl.TabIndex = 12
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(755, 397)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "MP Highcourt AG3"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label68, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 320.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(749, 391)
        Me.TableLayoutPanel3.TabIndex = 15
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Mangal", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(3, 323)
        Me.Label68.Margin = New System.Windows.Forms.Padding(3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(737, 64)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = resources.GetString("Label68.Text")
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 438.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ag3NegativeForBackspace, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ag3NegativeForIncorrect, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel9, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ag3Marks, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel15, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ag3TotalMarks, 1, 3)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(71, 7)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(607, 306)
        Me.TableLayoutPanel6.TabIndex = 13
        '
        'ag3NegativeForBackspace
        '
        Me.ag3NegativeForBackspace.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3NegativeForBackspace.AutoSize = True
        Me.ag3NegativeForBackspace.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3NegativeForBackspace.ForeColor = System.Drawing.Color.Red
        Me.ag3NegativeForBackspace.Location = New System.Drawing.Point(547, 204)
        Me.ag3NegativeForBackspace.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3NegativeForBackspace.Name = "ag3NegativeForBackspace"
        Me.ag3NegativeForBackspace.Size = New System.Drawing.Size(49, 19)
        Me.ag3NegativeForBackspace.TabIndex = 13
        Me.ag3NegativeForBackspace.Text = "00000"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Location = New System.Drawing.Point(4, 190)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(432, 47)
        Me.Panel3.TabIndex = 8
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Location = New System.Drawing.Point(284, 61)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(126, 48)
        Me.Panel4.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(80, 9)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 22)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "0"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Location = New System.Drawing.Point(-3, 61)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(288, 48)
        Me.Panel5.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label25.Location = New System.Drawing.Point(3, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(214, 17)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 9)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 18)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Marks"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label29.Location = New System.Drawing.Point(3, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(181, 19)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "(-0.10 for each backspace)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 6)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(204, 19)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Negative marks for backspace"
        '
        'ag3NegativeForIncorrect
        '
        Me.ag3NegativeForIncorrect.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3NegativeForIncorrect.AutoSize = True
        Me.ag3NegativeForIncorrect.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3NegativeForIncorrect.ForeColor = System.Drawing.Color.Red
        Me.ag3NegativeForIncorrect.Location = New System.Drawing.Point(555, 113)
        Me.ag3NegativeForIncorrect.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3NegativeForIncorrect.Name = "ag3NegativeForIncorrect"
        Me.ag3NegativeForIncorrect.Size = New System.Drawing.Size(41, 19)
        Me.ag3NegativeForIncorrect.TabIndex = 10
        Me.ag3NegativeForIncorrect.Text = "0000"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Location = New System.Drawing.Point(4, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(432, 52)
        Me.Panel6.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Location = New System.Drawing.Point(284, 61)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(126, 48)
        Me.Panel7.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(80, 9)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 22)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "0"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Location = New System.Drawing.Point(-3, 61)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(288, 48)
        Me.Panel8.TabIndex = 4
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label38.Location = New System.Drawing.Point(3, 27)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(214, 17)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 9)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 18)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Marks"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label40.Location = New System.Drawing.Point(3, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(81, 19)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Marks = 50"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(3, 8)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 19)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Marks"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ag3ExtraSpace)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.Label45)
        Me.Panel9.Controls.Add(Me.ag3TotalMistakes)
        Me.Panel9.Controls.Add(Me.ag3ExtraTypedWord)
        Me.Panel9.Controls.Add(Me.Label58)
        Me.Panel9.Controls.Add(Me.ag3OmmitedWord)
        Me.Panel9.Controls.Add(Me.Label57)
        Me.Panel9.Controls.Add(Me.ag3WrongTyped)
        Me.Panel9.Controls.Add(Me.Label56)
        Me.Panel9.Controls.Add(Me.Label48)
        Me.Panel9.Controls.Add(Me.Label52)
        Me.Panel9.Location = New System.Drawing.Point(4, 63)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(432, 120)
        Me.Panel9.TabIndex = 6
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label32.Location = New System.Drawing.Point(363, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 13)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "_______"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label45.Location = New System.Drawing.Point(347, 95)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 19)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "="
        '
        'ag3TotalMistakes
        '
        Me.ag3TotalMistakes.AutoSize = True
        Me.ag3TotalMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3TotalMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ag3TotalMistakes.Location = New System.Drawing.Point(366, 93)
        Me.ag3TotalMistakes.Name = "ag3TotalMistakes"
        Me.ag3TotalMistakes.Size = New System.Drawing.Size(30, 23)
        Me.ag3TotalMistakes.TabIndex = 30
        Me.ag3TotalMistakes.Text = "00"
        '
        'ag3ExtraTypedWord
        '
        Me.ag3ExtraTypedWord.AutoSize = True
        Me.ag3ExtraTypedWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3ExtraTypedWord.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ag3ExtraTypedWord.Location = New System.Drawing.Point(366, 46)
        Me.ag3ExtraTypedWord.Name = "ag3ExtraTypedWord"
        Me.ag3ExtraTypedWord.Size = New System.Drawing.Size(30, 23)
        Me.ag3ExtraTypedWord.TabIndex = 29
        Me.ag3ExtraTypedWord.Text = "00"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label58.Location = New System.Drawing.Point(235, 46)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(126, 19)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "Extra typed word :"
        '
        'ag3OmmitedWord
        '
        Me.ag3OmmitedWord.AutoSize = True
        Me.ag3OmmitedWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3OmmitedWord.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ag3OmmitedWord.Location = New System.Drawing.Point(366, 26)
        Me.ag3OmmitedWord.Name = "ag3OmmitedWord"
        Me.ag3OmmitedWord.Size = New System.Drawing.Size(30, 23)
        Me.ag3OmmitedWord.TabIndex = 27
        Me.ag3OmmitedWord.Text = "00"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label57.Location = New System.Drawing.Point(241, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 19)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "Ommited words :"
        '
        'ag3WrongTyped
        '
        Me.ag3WrongTyped.AutoSize = True
        Me.ag3WrongTyped.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3WrongTyped.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ag3WrongTyped.Location = New System.Drawing.Point(366, 6)
        Me.ag3WrongTyped.Name = "ag3WrongTyped"
        Me.ag3WrongTyped.Size = New System.Drawing.Size(30, 23)
        Me.ag3WrongTyped.TabIndex = 25
        Me.ag3WrongTyped.Text = "00"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label56.Location = New System.Drawing.Point(259, 7)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(102, 19)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "Wrong Typed :"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label48.Location = New System.Drawing.Point(3, 25)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(137, 19)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "(-0.5 for each word)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(3, 6)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(237, 19)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Negative Marks for incorrect words"
        '
        'ag3Marks
        '
        Me.ag3Marks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3Marks.AutoSize = True
        Me.ag3Marks.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3Marks.Location = New System.Drawing.Point(563, 20)
        Me.ag3Marks.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3Marks.Name = "ag3Marks"
        Me.ag3Marks.Size = New System.Drawing.Size(33, 19)
        Me.ag3Marks.TabIndex = 9
        Me.ag3Marks.Text = "000"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Panel31)
        Me.Panel15.Controls.Add(Me.Panel35)
        Me.Panel15.Controls.Add(Me.Label65)
        Me.Panel15.Controls.Add(Me.Label66)
        Me.Panel15.Location = New System.Drawing.Point(4, 244)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(432, 58)
        Me.Panel15.TabIndex = 8
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label62)
        Me.Panel31.Location = New System.Drawing.Point(284, 61)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(126, 48)
        Me.Panel31.TabIndex = 5
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(80, 9)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 22)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "0"
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Label63)
        Me.Panel35.Controls.Add(Me.Label64)
        Me.Panel35.Location = New System.Drawing.Point(-3, 61)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(288, 48)
        Me.Panel35.TabIndex = 4
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label63.Location = New System.Drawing.Point(3, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(214, 17)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(3, 9)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(51, 18)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Marks"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label65.Location = New System.Drawing.Point(3, 27)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(147, 19)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Maximum Marks (50)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 9)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(97, 19)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Total Marks *"
        '
        'ag3TotalMarks
        '
        Me.ag3TotalMarks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3TotalMarks.AutoSize = True
        Me.ag3TotalMarks.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3TotalMarks.Location = New System.Drawing.Point(506, 261)
        Me.ag3TotalMarks.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3TotalMarks.Name = "ag3TotalMarks"
        Me.ag3TotalMarks.Size = New System.Drawing.Size(90, 23)
        Me.ag3TotalMarks.TabIndex = 12
        Me.ag3TotalMarks.Text = "00000000"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(755, 397)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "MP Highcourt JJA"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel11, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 320.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(749, 391)
        Me.TableLayoutPanel5.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Mangal", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(3, 323)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(740, 48)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 438.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Panel10, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.jjaNegativeForBackspace, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel32, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.jjaNegativeForIncorrect, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel19, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.jjaMarks, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel28, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.jjaTotalMarks, 1, 3)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(71, 10)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 4
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(607, 299)
        Me.TableLayoutPanel11.TabIndex = 12
        '
        'jjaNegativeForBackspace
        '
        Me.jjaNegativeForBackspace.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.jjaNegativeForBackspace.AutoSize = True
        Me.jjaNegativeForBackspace.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaNegativeForBackspace.ForeColor = System.Drawing.Color.Red
        Me.jjaNegativeForBackspace.Location = New System.Drawing.Point(547, 204)
        Me.jjaNegativeForBackspace.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.jjaNegativeForBackspace.Name = "jjaNegativeForBackspace"
        Me.jjaNegativeForBackspace.Size = New System.Drawing.Size(49, 19)
        Me.jjaNegativeForBackspace.TabIndex = 13
        Me.jjaNegativeForBackspace.Text = "00000"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label93)
        Me.Panel32.Controls.Add(Me.Label94)
        Me.Panel32.Location = New System.Drawing.Point(4, 190)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(432, 47)
        Me.Panel32.TabIndex = 8
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label93.Location = New System.Drawing.Point(3, 25)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(181, 19)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "(-0.10 for each backspace)"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(3, 6)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(204, 19)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "Negative marks for backspace"
        '
        'jjaNegativeForIncorrect
        '
        Me.jjaNegativeForIncorrect.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.jjaNegativeForIncorrect.AutoSize = True
        Me.jjaNegativeForIncorrect.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaNegativeForIncorrect.ForeColor = System.Drawing.Color.Red
        Me.jjaNegativeForIncorrect.Location = New System.Drawing.Point(555, 113)
        Me.jjaNegativeForIncorrect.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.jjaNegativeForIncorrect.Name = "jjaNegativeForIncorrect"
        Me.jjaNegativeForIncorrect.Size = New System.Drawing.Size(41, 19)
        Me.jjaNegativeForIncorrect.TabIndex = 10
        Me.jjaNegativeForIncorrect.Text = "0000"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.Panel21)
        Me.Panel19.Controls.Add(Me.Label72)
        Me.Panel19.Controls.Add(Me.Label73)
        Me.Panel19.Location = New System.Drawing.Point(4, 4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(432, 52)
        Me.Panel19.TabIndex = 2
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label69)
        Me.Panel20.Location = New System.Drawing.Point(284, 61)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(126, 48)
        Me.Panel20.TabIndex = 5
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(80, 9)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(21, 22)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "0"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label70)
        Me.Panel21.Controls.Add(Me.Label71)
        Me.Panel21.Location = New System.Drawing.Point(-3, 61)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(288, 48)
        Me.Panel21.TabIndex = 4
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label70.Location = New System.Drawing.Point(3, 27)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(214, 17)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(3, 9)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(51, 18)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "Marks"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label72.Location = New System.Drawing.Point(3, 27)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(81, 19)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Marks = 40"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(3, 8)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 19)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Marks"
        '
        'jjaMarks
        '
        Me.jjaMarks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.jjaMarks.AutoSize = True
        Me.jjaMarks.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaMarks.Location = New System.Drawing.Point(563, 20)
        Me.jjaMarks.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.jjaMarks.Name = "jjaMarks"
        Me.jjaMarks.Size = New System.Drawing.Size(33, 19)
        Me.jjaMarks.TabIndex = 9
        Me.jjaMarks.Text = "000"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Controls.Add(Me.Label87)
        Me.Panel28.Controls.Add(Me.Label88)
        Me.Panel28.Location = New System.Drawing.Point(4, 244)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(432, 51)
        Me.Panel28.TabIndex = 8
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label84)
        Me.Panel29.Location = New System.Drawing.Point(284, 61)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(126, 48)
        Me.Panel29.TabIndex = 5
        '
        'Label84
        '
        Me.Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(80, 9)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(21, 22)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "0"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label85)
        Me.Panel30.Controls.Add(Me.Label86)
        Me.Panel30.Location = New System.Drawing.Point(-3, 61)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(288, 48)
        Me.Panel30.TabIndex = 4
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label85.Location = New System.Drawing.Point(3, 27)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(214, 17)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(3, 9)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(51, 18)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Marks"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label87.Location = New System.Drawing.Point(3, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(147, 19)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "Maximum Marks (40)"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(3, 9)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(97, 19)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Total Marks *"
        '
        'jjaTotalMarks
        '
        Me.jjaTotalMarks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.jjaTotalMarks.AutoSize = True
        Me.jjaTotalMarks.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaTotalMarks.Location = New System.Drawing.Point(506, 258)
        Me.jjaTotalMarks.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.jjaTotalMarks.Name = "jjaTotalMarks"
        Me.jjaTotalMarks.Size = New System.Drawing.Size(90, 23)
        Me.jjaTotalMarks.TabIndex = 12
        Me.jjaTotalMarks.Text = "00000000"
        '
        'nextParagraph1
        '
        Me.nextParagraph1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph1.Location = New System.Drawing.Point(637, 4)
        Me.nextParagraph1.Name = "nextParagraph1"
        Me.nextParagraph1.Size = New System.Drawing.Size(130, 34)
        Me.nextParagraph1.TabIndex = 7
        Me.nextParagraph1.TabStop = False
        Me.nextParagraph1.Text = "Next Paragraph"
        Me.nextParagraph1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ag3GivenContent, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ag3UserResponse, 0, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(26, 712)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(718, 348)
        Me.TableLayoutPanel7.TabIndex = 101
        '
        'ag3GivenContent
        '
        Me.ag3GivenContent.BackColor = System.Drawing.Color.White
        Me.ag3GivenContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ag3GivenContent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3GivenContent.Location = New System.Drawing.Point(4, 4)
        Me.ag3GivenContent.Name = "ag3GivenContent"
        Me.ag3GivenContent.ReadOnly = True
        Me.ag3GivenContent.ShortcutsEnabled = False
        Me.ag3GivenContent.Size = New System.Drawing.Size(710, 166)
        Me.ag3GivenContent.TabIndex = 0
        Me.ag3GivenContent.TabStop = False
        Me.ag3GivenContent.Text = ""
        '
        'ag3UserResponse
        '
        Me.ag3UserResponse.BackColor = System.Drawing.Color.White
        Me.ag3UserResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ag3UserResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3UserResponse.Location = New System.Drawing.Point(4, 177)
        Me.ag3UserResponse.Name = "ag3UserResponse"
        Me.ag3UserResponse.ReadOnly = True
        Me.ag3UserResponse.ShortcutsEnabled = False
        Me.ag3UserResponse.Size = New System.Drawing.Size(710, 167)
        Me.ag3UserResponse.TabIndex = 1
        Me.ag3UserResponse.TabStop = False
        Me.ag3UserResponse.Text = ""
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 438.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 173.0!))
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(71, 10)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 4
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(607, 299)
        Me.TableLayoutPanel13.TabIndex = 14
        '
        'ag3Marks_Method2
        '
        Me.ag3Marks_Method2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3Marks_Method2.AutoSize = True
        Me.ag3Marks_Method2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3Marks_Method2.Location = New System.Drawing.Point(562, 20)
        Me.ag3Marks_Method2.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3Marks_Method2.Name = "ag3Marks_Method2"
        Me.ag3Marks_Method2.Size = New System.Drawing.Size(33, 19)
        Me.ag3Marks_Method2.TabIndex = 9
        '
        'Panel39
        '
        Me.Panel39.Location = New System.Drawing.Point(4, 245)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(432, 50)
        Me.Panel39.TabIndex = 8
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(3, 9)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(161, 19)
        Me.Label99.TabIndex = 0
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label98.Location = New System.Drawing.Point(3, 27)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(147, 19)
        Me.Label98.TabIndex = 1
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Location = New System.Drawing.Point(-3, 61)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(288, 48)
        Me.Panel41.TabIndex = 4
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 9)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(51, 18)
        Me.Label97.TabIndex = 0
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label96.Location = New System.Drawing.Point(3, 27)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(214, 17)
        Me.Label96.TabIndex = 1
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Location = New System.Drawing.Point(284, 61)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(126, 48)
        Me.Panel40.TabIndex = 5
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(80, 9)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(21, 22)
        Me.Label95.TabIndex = 0
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(4, 63)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(432, 118)
        Me.Panel18.TabIndex = 6
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(3, 6)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(237, 19)
        Me.Label61.TabIndex = 0
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label59.Location = New System.Drawing.Point(3, 28)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(137, 19)
        Me.Label59.TabIndex = 1
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label119.Location = New System.Drawing.Point(274, 6)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(102, 19)
        Me.Label119.TabIndex = 28
        '
        'wrongTypedMistakes
        '
        Me.wrongTypedMistakes.AutoSize = True
        Me.wrongTypedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wrongTypedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.wrongTypedMistakes.Location = New System.Drawing.Point(380, 5)
        Me.wrongTypedMistakes.Name = "wrongTypedMistakes"
        Me.wrongTypedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.wrongTypedMistakes.TabIndex = 29
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label117.Location = New System.Drawing.Point(256, 26)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(120, 19)
        Me.Label117.TabIndex = 30
        '
        'ommitedWordsMistakes
        '
        Me.ommitedWordsMistakes.AutoSize = True
        Me.ommitedWordsMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ommitedWordsMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ommitedWordsMistakes.Location = New System.Drawing.Point(380, 26)
        Me.ommitedWordsMistakes.Name = "ommitedWordsMistakes"
        Me.ommitedWordsMistakes.Size = New System.Drawing.Size(30, 23)
        Me.ommitedWordsMistakes.TabIndex = 31
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label115.Location = New System.Drawing.Point(250, 47)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(126, 19)
        Me.Label115.TabIndex = 32
        '
        'extraWordAdditionMistakes
        '
        Me.extraWordAdditionMistakes.AutoSize = True
        Me.extraWordAdditionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraWordAdditionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.extraWordAdditionMistakes.Location = New System.Drawing.Point(380, 47)
        Me.extraWordAdditionMistakes.Name = "extraWordAdditionMistakes"
        Me.extraWordAdditionMistakes.Size = New System.Drawing.Size(30, 23)
        Me.extraWordAdditionMistakes.TabIndex = 33
        '
        'totalMistakes
        '
        Me.totalMistakes.AutoSize = True
        Me.totalMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.totalMistakes.Location = New System.Drawing.Point(381, 93)
        Me.totalMistakes.Name = "totalMistakes"
        Me.totalMistakes.Size = New System.Drawing.Size(30, 23)
        Me.totalMistakes.TabIndex = 34
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label112.Location = New System.Drawing.Point(360, 95)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(17, 19)
        Me.Label112.TabIndex = 35
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label111.Location = New System.Drawing.Point(379, 82)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 13)
        Me.Label111.TabIndex = 36
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label53.Location = New System.Drawing.Point(240, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 19)
        Me.Label53.TabIndex = 37
        '
        'extraSpaceAddedMistakes
        '
        Me.extraSpaceAddedMistakes.AutoSize = True
        Me.extraSpaceAddedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraSpaceAddedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.extraSpaceAddedMistakes.Location = New System.Drawing.Point(380, 70)
        Me.extraSpaceAddedMistakes.Name = "extraSpaceAddedMistakes"
        Me.extraSpaceAddedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.extraSpaceAddedMistakes.TabIndex = 38
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 52)
        Me.Panel2.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 8)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(49, 19)
        Me.Label51.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label49.Location = New System.Drawing.Point(3, 27)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(81, 19)
        Me.Label49.TabIndex = 1
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(-3, 61)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(288, 48)
        Me.Panel17.TabIndex = 4
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(3, 9)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(51, 18)
        Me.Label44.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label42.Location = New System.Drawing.Point(3, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(214, 17)
        Me.Label42.TabIndex = 1
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(284, 61)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(126, 48)
        Me.Panel16.TabIndex = 5
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(80, 9)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(21, 22)
        Me.Label41.TabIndex = 0
        '
        'ag3NegativeMarksForIncorrect_Method2
        '
        Me.ag3NegativeMarksForIncorrect_Method2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3NegativeMarksForIncorrect_Method2.AutoSize = True
        Me.ag3NegativeMarksForIncorrect_Method2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3NegativeMarksForIncorrect_Method2.ForeColor = System.Drawing.Color.Red
        Me.ag3NegativeMarksForIncorrect_Method2.Location = New System.Drawing.Point(554, 112)
        Me.ag3NegativeMarksForIncorrect_Method2.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3NegativeMarksForIncorrect_Method2.Name = "ag3NegativeMarksForIncorrect_Method2"
        Me.ag3NegativeMarksForIncorrect_Method2.Size = New System.Drawing.Size(41, 19)
        Me.ag3NegativeMarksForIncorrect_Method2.TabIndex = 10
        '
        'ag3TotalMarks_Method2
        '
        Me.ag3TotalMarks_Method2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3TotalMarks_Method2.AutoSize = True
        Me.ag3TotalMarks_Method2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3TotalMarks_Method2.Location = New System.Drawing.Point(505, 258)
        Me.ag3TotalMarks_Method2.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3TotalMarks_Method2.Name = "ag3TotalMarks_Method2"
        Me.ag3TotalMarks_Method2.Size = New System.Drawing.Size(90, 23)
        Me.ag3TotalMarks_Method2.TabIndex = 12
        '
        'Panel42
        '
        Me.Panel42.Location = New System.Drawing.Point(4, 188)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(432, 49)
        Me.Panel42.TabIndex = 13
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 6)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(204, 19)
        Me.Label37.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label36.Location = New System.Drawing.Point(3, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(181, 19)
        Me.Label36.TabIndex = 1
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(-3, 61)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(288, 48)
        Me.Panel44.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 9)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 18)
        Me.Label35.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(3, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(214, 17)
        Me.Label21.TabIndex = 1
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(284, 61)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(126, 48)
        Me.Panel43.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(80, 9)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 22)
        Me.Label19.TabIndex = 0
        '
        'ag3NegativeMarksForBackspace_Method2
        '
        Me.ag3NegativeMarksForBackspace_Method2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ag3NegativeMarksForBackspace_Method2.AutoSize = True
        Me.ag3NegativeMarksForBackspace_Method2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3NegativeMarksForBackspace_Method2.ForeColor = System.Drawing.Color.Red
        Me.ag3NegativeMarksForBackspace_Method2.Location = New System.Drawing.Point(546, 203)
        Me.ag3NegativeMarksForBackspace_Method2.Margin = New System.Windows.Forms.Padding(3, 0, 18, 0)
        Me.ag3NegativeMarksForBackspace_Method2.Name = "ag3NegativeMarksForBackspace_Method2"
        Me.ag3NegativeMarksForBackspace_Method2.Size = New System.Drawing.Size(49, 19)
        Me.ag3NegativeMarksForBackspace_Method2.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Mangal", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(3, 323)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(737, 64)
        Me.Label10.TabIndex = 15
        '
        'ag3ExtraSpace
        '
        Me.ag3ExtraSpace.AutoSize = True
        Me.ag3ExtraSpace.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3ExtraSpace.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ag3ExtraSpace.Location = New System.Drawing.Point(366, 65)
        Me.ag3ExtraSpace.Name = "ag3ExtraSpace"
        Me.ag3ExtraSpace.Size = New System.Drawing.Size(30, 23)
        Me.ag3ExtraSpace.TabIndex = 34
        Me.ag3ExtraSpace.Text = "00"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label47.Location = New System.Drawing.Point(225, 65)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 19)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Extra space added :"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.jjaExtraSpace)
        Me.Panel10.Controls.Add(Me.Label33)
        Me.Panel10.Controls.Add(Me.Label46)
        Me.Panel10.Controls.Add(Me.Label54)
        Me.Panel10.Controls.Add(Me.jjaTotalMistakes)
        Me.Panel10.Controls.Add(Me.jjaExtraTypedWord)
        Me.Panel10.Controls.Add(Me.Label67)
        Me.Panel10.Controls.Add(Me.jjaOmmitedWord)
        Me.Panel10.Controls.Add(Me.Label75)
        Me.Panel10.Controls.Add(Me.jjaWrongTyped)
        Me.Panel10.Controls.Add(Me.Label77)
        Me.Panel10.Controls.Add(Me.Label78)
        Me.Panel10.Controls.Add(Me.Label79)
        Me.Panel10.Location = New System.Drawing.Point(4, 63)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(432, 120)
        Me.Panel10.TabIndex = 14
        '
        'jjaExtraSpace
        '
        Me.jjaExtraSpace.AutoSize = True
        Me.jjaExtraSpace.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaExtraSpace.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.jjaExtraSpace.Location = New System.Drawing.Point(366, 65)
        Me.jjaExtraSpace.Name = "jjaExtraSpace"
        Me.jjaExtraSpace.Size = New System.Drawing.Size(30, 23)
        Me.jjaExtraSpace.TabIndex = 34
        Me.jjaExtraSpace.Text = "00"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(225, 65)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(136, 19)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Extra space added :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label46.Location = New System.Drawing.Point(363, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(42, 13)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "_______"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label54.Location = New System.Drawing.Point(347, 95)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 19)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "="
        '
        'jjaTotalMistakes
        '
        Me.jjaTotalMistakes.AutoSize = True
        Me.jjaTotalMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaTotalMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.jjaTotalMistakes.Location = New System.Drawing.Point(366, 93)
        Me.jjaTotalMistakes.Name = "jjaTotalMistakes"
        Me.jjaTotalMistakes.Size = New System.Drawing.Size(30, 23)
        Me.jjaTotalMistakes.TabIndex = 30
        Me.jjaTotalMistakes.Text = "00"
        '
        'jjaExtraTypedWord
        '
        Me.jjaExtraTypedWord.AutoSize = True
        Me.jjaExtraTypedWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaExtraTypedWord.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.jjaExtraTypedWord.Location = New System.Drawing.Point(366, 46)
        Me.jjaExtraTypedWord.Name = "jjaExtraTypedWord"
        Me.jjaExtraTypedWord.Size = New System.Drawing.Size(30, 23)
        Me.jjaExtraTypedWord.TabIndex = 29
        Me.jjaExtraTypedWord.Text = "00"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label67.Location = New System.Drawing.Point(235, 46)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(126, 19)
        Me.Label67.TabIndex = 28
        Me.Label67.Text = "Extra typed word :"
        '
        'jjaOmmitedWord
        '
        Me.jjaOmmitedWord.AutoSize = True
        Me.jjaOmmitedWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaOmmitedWord.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.jjaOmmitedWord.Location = New System.Drawing.Point(366, 26)
        Me.jjaOmmitedWord.Name = "jjaOmmitedWord"
        Me.jjaOmmitedWord.Size = New System.Drawing.Size(30, 23)
        Me.jjaOmmitedWord.TabIndex = 27
        Me.jjaOmmitedWord.Text = "00"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label75.Location = New System.Drawing.Point(241, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(120, 19)
        Me.Label75.TabIndex = 26
        Me.Label75.Text = "Ommited words :"
        '
        'jjaWrongTyped
        '
        Me.jjaWrongTyped.AutoSize = True
        Me.jjaWrongTyped.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jjaWrongTyped.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.jjaWrongTyped.Location = New System.Drawing.Point(366, 6)
        Me.jjaWrongTyped.Name = "jjaWrongTyped"
        Me.jjaWrongTyped.Size = New System.Drawing.Size(30, 23)
        Me.jjaWrongTyped.TabIndex = 25
        Me.jjaWrongTyped.Text = "00"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label77.Location = New System.Drawing.Point(259, 7)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(102, 19)
        Me.Label77.TabIndex = 24
        Me.Label77.Text = "Wrong Typed :"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label78.Location = New System.Drawing.Point(3, 25)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(137, 19)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "(-0.5 for each word)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(3, 6)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(237, 19)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "Negative Marks for incorrect words"
        '
        'mpHighcourtResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mpHighcourtResult"
        Me.Text = "mpHighcourtResult"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.errorInstructionTableLayout.ResumeLayout(False)
        Me.errorInstructionTableLayout.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.tabControl.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
