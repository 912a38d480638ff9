Partial Class upResults
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(upResults))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.keystrokeCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.backspaceCount = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.correctWord = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.totalTypedWords = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.accuracy = New System.Windows.Forms.Label()
        Me.incorrectWord = New System.Windows.Forms.Label()
        Me.timeTaken = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.duration = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grossKsPerHour = New System.Windows.Forms.Label()
        Me.grossKsPerMin = New System.Windows.Forms.Label()
        Me.grossSpeed = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.netKsPerHour = New System.Windows.Forms.Label()
        Me.netKsPerMin = New System.Windows.Forms.Label()
        Me.netSpeed = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.grossSpeedFiveChar = New System.Windows.Forms.Label()
        Me.netSpeedFiveChar = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.keystrokeCount1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.backspaceCount1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.correctWord1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.totalTypedWords1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.accuracy1 = New System.Windows.Forms.Label()
        Me.incorrectWord1 = New System.Windows.Forms.Label()
        Me.timeTaken1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.duration1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.grossKsPerHour1 = New System.Windows.Forms.Label()
        Me.grossKsPerMin1 = New System.Windows.Forms.Label()
        Me.grossSpeed1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.netKsPerHour1 = New System.Windows.Forms.Label()
        Me.netKsPerMin1 = New System.Windows.Forms.Label()
        Me.netSpeed1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.grossSpeedFiveChar1 = New System.Windows.Forms.Label()
        Me.netSpeedFiveChar1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.keystrokeCount2 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.backspaceCount2 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.correctWord2 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.totalTypedWords2 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.accuracy2 = New System.Windows.Forms.Label()
        Me.incorrectWord2 = New System.Windows.Forms.Label()
        Me.timeTaken2 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.duration2 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.grossKsPerHour2 = New System.Windows.Forms.Label()
        Me.grossKsPerMin2 = New System.Windows.Forms.Label()
        Me.grossSpeed2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.netKsPerHour2 = New System.Windows.Forms.Label()
        Me.netKsPerMin2 = New System.Windows.Forms.Label()
        Me.netSpeed2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.grossSpeedFiveChar2 = New System.Windows.Forms.Label()
        Me.netSpeedFiveChar2 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.keystrokeCount3 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.backspaceCount3 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.correctWord3 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.totalTypedWords3 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.accuracy3 = New System.Windows.Forms.Label()
        Me.incorrectWord3 = New System.Windows.Forms.Label()
        Me.timeTaken3 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.duration3 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.grossKsPerHour3 = New System.Windows.Forms.Label()
        Me.grossKsPerMin3 = New System.Windows.Forms.Label()
        Me.grossSpeed3 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.netKsPerHour3 = New System.Windows.Forms.Label()
        Me.netKsPerMin3 = New System.Windows.Forms.Label()
        Me.netSpeed3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.grossSpeedFiveChar3 = New System.Windows.Forms.Label()
        Me.netSpeedFiveChar3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.whatToType = New System.Windows.Forms.RichTextBox()
        Me.whereToType = New System.Windows.Forms.RichTextBox()
        Me.nextParagraph1 = New System.Windows.Forms.Button()
        Me.nextParagraph2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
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
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 661)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(362, 636)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(60, 23)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.keyboardpractice.example"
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
        Me.applicationName.Size = New System.Drawing.Size(778, 95)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(778, 534)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.nextParagraph1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.nextParagraph2, 0, 3)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(9, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 310.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(739, 753)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(731, 304)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(723, 272)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "UP Police"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.01685!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5618!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3831!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78768!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.keystrokeCount, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.backspaceCount, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.correctWord, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.totalTypedWords, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.accuracy, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.incorrectWord, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.timeTaken, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label8, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.duration, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label4, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel2, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel3, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel6, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel7, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.grossSpeedFiveChar, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.netSpeedFiveChar, 3, 4)
        Me.TableLayoutPanel5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(7, 13)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(713, 250)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(70, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 19)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Gross speed :"
        '
        'keystrokeCount
        '
        Me.keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.keystrokeCount.AutoSize = True
        Me.keystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount.Location = New System.Drawing.Point(523, 89)
        Me.keystrokeCount.Name = "keystrokeCount"
        Me.keystrokeCount.Size = New System.Drawing.Size(68, 19)
        Me.keystrokeCount.TabIndex = 3
        Me.keystrokeCount.Text = "keyCount"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(361, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Total Keystroke count :"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Backspace count :"
        '
        'backspaceCount
        '
        Me.backspaceCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.backspaceCount.AutoSize = True
        Me.backspaceCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspaceCount.Location = New System.Drawing.Point(175, 89)
        Me.backspaceCount.Name = "backspaceCount"
        Me.backspaceCount.Size = New System.Drawing.Size(77, 19)
        Me.backspaceCount.TabIndex = 21
        Me.backspaceCount.Text = "backCount"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(68, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 19)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Correct word :"
        '
        'correctWord
        '
        Me.correctWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.correctWord.AutoSize = True
        Me.correctWord.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.correctWord.ForeColor = System.Drawing.Color.Green
        Me.correctWord.Location = New System.Drawing.Point(175, 61)
        Me.correctWord.Name = "correctWord"
        Me.correctWord.Size = New System.Drawing.Size(88, 19)
        Me.correctWord.TabIndex = 15
        Me.correctWord.Text = "correctWord"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(36, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 19)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Total typed words :"
        '
        'totalTypedWords
        '
        Me.totalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalTypedWords.AutoSize = True
        Me.totalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWords.Location = New System.Drawing.Point(175, 33)
        Me.totalTypedWords.Name = "totalTypedWords"
        Me.totalTypedWords.Size = New System.Drawing.Size(118, 19)
        Me.totalTypedWords.TabIndex = 27
        Me.totalTypedWords.Text = "totalTypedWords"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(441, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 19)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Accuracy :"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(406, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Incorrect word :"
        '
        'accuracy
        '
        Me.accuracy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy.AutoSize = True
        Me.accuracy.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy.Location = New System.Drawing.Point(523, 33)
        Me.accuracy.Name = "accuracy"
        Me.accuracy.Size = New System.Drawing.Size(66, 19)
        Me.accuracy.TabIndex = 17
        Me.accuracy.Text = "accuracy"
        '
        'incorrectWord
        '
        Me.incorrectWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord.AutoSize = True
        Me.incorrectWord.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord.Location = New System.Drawing.Point(523, 61)
        Me.incorrectWord.Name = "incorrectWord"
        Me.incorrectWord.Size = New System.Drawing.Size(100, 19)
        Me.incorrectWord.TabIndex = 12
        Me.incorrectWord.Text = "incorrectWord"
        '
        'timeTaken
        '
        Me.timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.timeTaken.AutoSize = True
        Me.timeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken.Location = New System.Drawing.Point(523, 5)
        Me.timeTaken.Name = "timeTaken"
        Me.timeTaken.Size = New System.Drawing.Size(75, 19)
        Me.timeTaken.TabIndex = 19
        Me.timeTaken.Text = "timeTaken"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(428, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 19)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Time taken :"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Test Duration :"
        '
        'duration
        '
        Me.duration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.duration.AutoSize = True
        Me.duration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duration.Location = New System.Drawing.Point(175, 5)
        Me.duration.Name = "duration"
        Me.duration.Size = New System.Drawing.Size(63, 19)
        Me.duration.TabIndex = 9
        Me.duration.Text = "duration"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(430, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 19)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Net speed :"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grossKsPerHour)
        Me.Panel2.Controls.Add(Me.grossKsPerMin)
        Me.Panel2.Controls.Add(Me.grossSpeed)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(172, 165)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(181, 84)
        Me.Panel2.TabIndex = 28
        '
        'grossKsPerHour
        '
        Me.grossKsPerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerHour.AutoSize = True
        Me.grossKsPerHour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerHour.Location = New System.Drawing.Point(3, 53)
        Me.grossKsPerHour.Name = "grossKsPerHour"
        Me.grossKsPerHour.Size = New System.Drawing.Size(166, 18)
        Me.grossKsPerHour.TabIndex = 9
        Me.grossKsPerHour.Text = "18000 keystroke per hour."
        '
        'grossKsPerMin
        '
        Me.grossKsPerMin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerMin.AutoSize = True
        Me.grossKsPerMin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerMin.Location = New System.Drawing.Point(3, 31)
        Me.grossKsPerMin.Name = "grossKsPerMin"
        Me.grossKsPerMin.Size = New System.Drawing.Size(155, 18)
        Me.grossKsPerMin.TabIndex = 8
        Me.grossKsPerMin.Text = "1000 keystroke per min."
        '
        'grossSpeed
        '
        Me.grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed.AutoSize = True
        Me.grossSpeed.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed.Location = New System.Drawing.Point(3, 8)
        Me.grossSpeed.Name = "grossSpeed"
        Me.grossSpeed.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeed.TabIndex = 7
        Me.grossSpeed.Text = "40 wpm."
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.netKsPerHour)
        Me.Panel3.Controls.Add(Me.netKsPerMin)
        Me.Panel3.Controls.Add(Me.netSpeed)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(520, 165)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(192, 84)
        Me.Panel3.TabIndex = 29
        '
        'netKsPerHour
        '
        Me.netKsPerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerHour.AutoSize = True
        Me.netKsPerHour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerHour.Location = New System.Drawing.Point(3, 53)
        Me.netKsPerHour.Name = "netKsPerHour"
        Me.netKsPerHour.Size = New System.Drawing.Size(166, 18)
        Me.netKsPerHour.TabIndex = 12
        Me.netKsPerHour.Text = "18000 keystroke per hour."
        '
        'netKsPerMin
        '
        Me.netKsPerMin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerMin.AutoSize = True
        Me.netKsPerMin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerMin.Location = New System.Drawing.Point(3, 31)
        Me.netKsPerMin.Name = "netKsPerMin"
        Me.netKsPerMin.Size = New System.Drawing.Size(155, 18)
        Me.netKsPerMin.TabIndex = 11
        Me.netKsPerMin.Text = "1000 keystroke per min."
        '
        'netSpeed
        '
        Me.netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed.AutoSize = True
        Me.netSpeed.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed.Location = New System.Drawing.Point(3, 8)
        Me.netSpeed.Name = "netSpeed"
        Me.netSpeed.Size = New System.Drawing.Size(67, 19)
        Me.netSpeed.TabIndex = 10
        Me.netSpeed.Text = "45 wpm."
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label17, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(1, 113)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(170, 51)
        Me.TableLayoutPanel6.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 19)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Gross speed :"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 19)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "(5 character = 1 word)"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label20, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(354, 113)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(165, 51)
        Me.TableLayoutPanel7.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(152, 19)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "(5 character = 1 word)"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(76, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 19)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Net speed :"
        '
        'grossSpeedFiveChar
        '
        Me.grossSpeedFiveChar.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeedFiveChar.AutoSize = True
        Me.grossSpeedFiveChar.Location = New System.Drawing.Point(175, 129)
        Me.grossSpeedFiveChar.Name = "grossSpeedFiveChar"
        Me.grossSpeedFiveChar.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeedFiveChar.TabIndex = 34
        Me.grossSpeedFiveChar.Text = "38 wpm."
        '
        'netSpeedFiveChar
        '
        Me.netSpeedFiveChar.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeedFiveChar.AutoSize = True
        Me.netSpeedFiveChar.Location = New System.Drawing.Point(523, 129)
        Me.netSpeedFiveChar.Name = "netSpeedFiveChar"
        Me.netSpeedFiveChar.Size = New System.Drawing.Size(67, 19)
        Me.netSpeedFiveChar.TabIndex = 35
        Me.netSpeedFiveChar.Text = "42 wpm."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(723, 272)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "UP PCL"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.01685!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5618!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3831!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78768!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.keystrokeCount1, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.backspaceCount1, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.correctWord1, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.totalTypedWords1, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label24, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label25, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.accuracy1, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.incorrectWord1, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.timeTaken1, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label29, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label30, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.duration1, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label32, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel8, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.grossSpeedFiveChar1, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.netSpeedFiveChar1, 3, 4)
        Me.TableLayoutPanel4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(5, 11)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(713, 250)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(70, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 19)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Gross speed :"
        '
        'keystrokeCount1
        '
        Me.keystrokeCount1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.keystrokeCount1.AutoSize = True
        Me.keystrokeCount1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount1.Location = New System.Drawing.Point(523, 89)
        Me.keystrokeCount1.Name = "keystrokeCount1"
        Me.keystrokeCount1.Size = New System.Drawing.Size(68, 19)
        Me.keystrokeCount1.TabIndex = 3
        Me.keystrokeCount1.Text = "keyCount"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(361, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 19)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Total Keystroke count :"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(42, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 19)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Backspace count :"
        '
        'backspaceCount1
        '
        Me.backspaceCount1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.backspaceCount1.AutoSize = True
        Me.backspaceCount1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspaceCount1.Location = New System.Drawing.Point(175, 89)
        Me.backspaceCount1.Name = "backspaceCount1"
        Me.backspaceCount1.Size = New System.Drawing.Size(77, 19)
        Me.backspaceCount1.TabIndex = 21
        Me.backspaceCount1.Text = "backCount"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(68, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 19)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Correct word :"
        '
        'correctWord1
        '
        Me.correctWord1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.correctWord1.AutoSize = True
        Me.correctWord1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.correctWord1.ForeColor = System.Drawing.Color.Green
        Me.correctWord1.Location = New System.Drawing.Point(175, 61)
        Me.correctWord1.Name = "correctWord1"
        Me.correctWord1.Size = New System.Drawing.Size(60, 19)
        Me.correctWord1.TabIndex = 15
        Me.correctWord1.Text = "Label21"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(36, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 19)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "Total typed words :"
        '
        'totalTypedWords1
        '
        Me.totalTypedWords1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalTypedWords1.AutoSize = True
        Me.totalTypedWords1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWords1.Location = New System.Drawing.Point(175, 33)
        Me.totalTypedWords1.Name = "totalTypedWords1"
        Me.totalTypedWords1.Size = New System.Drawing.Size(60, 19)
        Me.totalTypedWords1.TabIndex = 27
        Me.totalTypedWords1.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(441, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 19)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Accuracy :"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(406, 61)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 19)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "Incorrect word :"
        '
        'accuracy1
        '
        Me.accuracy1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy1.AutoSize = True
        Me.accuracy1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy1.Location = New System.Drawing.Point(523, 33)
        Me.accuracy1.Name = "accuracy1"
        Me.accuracy1.Size = New System.Drawing.Size(60, 19)
        Me.accuracy1.TabIndex = 17
        Me.accuracy1.Text = "Label26"
        '
        'incorrectWord1
        '
        Me.incorrectWord1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord1.AutoSize = True
        Me.incorrectWord1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord1.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord1.Location = New System.Drawing.Point(523, 61)
        Me.incorrectWord1.Name = "incorrectWord1"
        Me.incorrectWord1.Size = New System.Drawing.Size(60, 19)
        Me.incorrectWord1.TabIndex = 12
        Me.incorrectWord1.Text = "Label27"
        '
        'timeTaken1
        '
        Me.timeTaken1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.timeTaken1.AutoSize = True
        Me.timeTaken1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken1.Location = New System.Drawing.Point(523, 5)
        Me.timeTaken1.Name = "timeTaken1"
        Me.timeTaken1.Size = New System.Drawing.Size(75, 19)
        Me.timeTaken1.TabIndex = 19
        Me.timeTaken1.Text = "timeTaken"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(428, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 19)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Time taken :"
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(64, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 19)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Test Duration :"
        '
        'duration1
        '
        Me.duration1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.duration1.AutoSize = True
        Me.duration1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duration1.Location = New System.Drawing.Point(175, 5)
        Me.duration1.Name = "duration1"
        Me.duration1.Size = New System.Drawing.Size(63, 19)
        Me.duration1.TabIndex = 9
        Me.duration1.Text = "duration"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(430, 197)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(86, 19)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Net speed :"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.grossKsPerHour1)
        Me.Panel4.Controls.Add(Me.grossKsPerMin1)
        Me.Panel4.Controls.Add(Me.grossSpeed1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(172, 165)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(181, 84)
        Me.Panel4.TabIndex = 28
        '
        'grossKsPerHour1
        '
        Me.grossKsPerHour1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerHour1.AutoSize = True
        Me.grossKsPerHour1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerHour1.Location = New System.Drawing.Point(3, 53)
        Me.grossKsPerHour1.Name = "grossKsPerHour1"
        Me.grossKsPerHour1.Size = New System.Drawing.Size(166, 18)
        Me.grossKsPerHour1.TabIndex = 9
        Me.grossKsPerHour1.Text = "18000 keystroke per hour."
        '
        'grossKsPerMin1
        '
        Me.grossKsPerMin1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerMin1.AutoSize = True
        Me.grossKsPerMin1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerMin1.Location = New System.Drawing.Point(3, 31)
        Me.grossKsPerMin1.Name = "grossKsPerMin1"
        Me.grossKsPerMin1.Size = New System.Drawing.Size(155, 18)
        Me.grossKsPerMin1.TabIndex = 8
        Me.grossKsPerMin1.Text = "1000 keystroke per min."
        '
        'grossSpeed1
        '
        Me.grossSpeed1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed1.AutoSize = True
        Me.grossSpeed1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed1.Location = New System.Drawing.Point(3, 8)
        Me.grossSpeed1.Name = "grossSpeed1"
        Me.grossSpeed1.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeed1.TabIndex = 7
        Me.grossSpeed1.Text = "40 wpm."
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.netKsPerHour1)
        Me.Panel5.Controls.Add(Me.netKsPerMin1)
        Me.Panel5.Controls.Add(Me.netSpeed1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(520, 165)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(192, 84)
        Me.Panel5.TabIndex = 29
        '
        'netKsPerHour1
        '
        Me.netKsPerHour1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerHour1.AutoSize = True
        Me.netKsPerHour1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerHour1.Location = New System.Drawing.Point(3, 53)
        Me.netKsPerHour1.Name = "netKsPerHour1"
        Me.netKsPerHour1.Size = New System.Drawing.Size(166, 18)
        Me.netKsPerHour1.TabIndex = 12
        Me.netKsPerHour1.Text = "18000 keystroke per hour."
        '
        'netKsPerMin1
        '
        Me.netKsPerMin1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerMin1.AutoSize = True
        Me.netKsPerMin1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerMin1.Location = New System.Drawing.Point(3, 31)
        Me.netKsPerMin1.Name = "netKsPerMin1"
        Me.netKsPerMin1.Size = New System.Drawing.Size(155, 18)
        Me.netKsPerMin1.TabIndex = 11
        Me.netKsPerMin1.Text = "1000 keystroke per min."
        '
        'netSpeed1
        '
        Me.netSpeed1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed1.AutoSize = True
        Me.netSpeed1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed1.Location = New System.Drawing.Point(3, 8)
        Me.netSpeed1.Name = "netSpeed1"
        Me.netSpeed1.Size = New System.Drawing.Size(67, 19)
        Me.netSpeed1.TabIndex = 10
        Me.netSpeed1.Text = "45 wpm."
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label40, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(1, 113)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(170, 51)
        Me.TableLayoutPanel8.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(69, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 19)
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "Gross speed :"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(15, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 19)
        Me.Label40.TabIndex = 31
        Me.Label40.Text = "(5 character = 1 word)"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label42, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(354, 113)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(165, 51)
        Me.TableLayoutPanel9.TabIndex = 33
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(10, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(152, 19)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "(5 character = 1 word)"
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(76, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(86, 19)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "Net speed :"
        '
        'grossSpeedFiveChar1
        '
        Me.grossSpeedFiveChar1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeedFiveChar1.AutoSize = True
        Me.grossSpeedFiveChar1.Location = New System.Drawing.Point(175, 129)
        Me.grossSpeedFiveChar1.Name = "grossSpeedFiveChar1"
        Me.grossSpeedFiveChar1.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeedFiveChar1.TabIndex = 34
        Me.grossSpeedFiveChar1.Text = "38 wpm."
        '
        'netSpeedFiveChar1
        '
        Me.netSpeedFiveChar1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeedFiveChar1.AutoSize = True
        Me.netSpeedFiveChar1.Location = New System.Drawing.Point(523, 129)
        Me.netSpeedFiveChar1.Name = "netSpeedFiveChar1"
        Me.netSpeedFiveChar1.Size = New System.Drawing.Size(67, 19)
        Me.netSpeedFiveChar1.TabIndex = 35
        Me.netSpeedFiveChar1.Text = "42 wpm."
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(723, 272)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "UPSSSC"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 4
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.01685!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5618!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3831!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78768!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label45, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.keystrokeCount2, 3, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label47, 2, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label48, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.backspaceCount2, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label50, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.correctWord2, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label52, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.totalTypedWords2, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label54, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label55, 2, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.accuracy2, 3, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.incorrectWord2, 3, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.timeTaken2, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label59, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label60, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.duration2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label62, 2, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel6, 1, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel7, 3, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel11, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.TableLayoutPanel12, 2, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.grossSpeedFiveChar2, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.netSpeedFiveChar2, 3, 4)
        Me.TableLayoutPanel10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(5, 11)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 6
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(713, 250)
        Me.TableLayoutPanel10.TabIndex = 4
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(70, 197)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(98, 19)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "Gross speed :"
        '
        'keystrokeCount2
        '
        Me.keystrokeCount2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.keystrokeCount2.AutoSize = True
        Me.keystrokeCount2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount2.Location = New System.Drawing.Point(523, 89)
        Me.keystrokeCount2.Name = "keystrokeCount2"
        Me.keystrokeCount2.Size = New System.Drawing.Size(68, 19)
        Me.keystrokeCount2.TabIndex = 3
        Me.keystrokeCount2.Text = "keyCount"
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(361, 89)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(155, 19)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Total Keystroke count :"
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(42, 89)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(126, 19)
        Me.Label48.TabIndex = 6
        Me.Label48.Text = "Backspace count :"
        '
        'backspaceCount2
        '
        Me.backspaceCount2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.backspaceCount2.AutoSize = True
        Me.backspaceCount2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspaceCount2.Location = New System.Drawing.Point(175, 89)
        Me.backspaceCount2.Name = "backspaceCount2"
        Me.backspaceCount2.Size = New System.Drawing.Size(77, 19)
        Me.backspaceCount2.TabIndex = 21
        Me.backspaceCount2.Text = "backCount"
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Green
        Me.Label50.Location = New System.Drawing.Point(68, 61)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(100, 19)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "Correct word :"
        '
        'correctWord2
        '
        Me.correctWord2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.correctWord2.AutoSize = True
        Me.correctWord2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.correctWord2.ForeColor = System.Drawing.Color.Green
        Me.correctWord2.Location = New System.Drawing.Point(175, 61)
        Me.correctWord2.Name = "correctWord2"
        Me.correctWord2.Size = New System.Drawing.Size(60, 19)
        Me.correctWord2.TabIndex = 15
        Me.correctWord2.Text = "Label51"
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(36, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(132, 19)
        Me.Label52.TabIndex = 26
        Me.Label52.Text = "Total typed words :"
        '
        'totalTypedWords2
        '
        Me.totalTypedWords2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalTypedWords2.AutoSize = True
        Me.totalTypedWords2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWords2.Location = New System.Drawing.Point(175, 33)
        Me.totalTypedWords2.Name = "totalTypedWords2"
        Me.totalTypedWords2.Size = New System.Drawing.Size(60, 19)
        Me.totalTypedWords2.TabIndex = 27
        Me.totalTypedWords2.Text = "Label53"
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(441, 33)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(75, 19)
        Me.Label54.TabIndex = 14
        Me.Label54.Text = "Accuracy :"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(406, 61)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(110, 19)
        Me.Label55.TabIndex = 13
        Me.Label55.Text = "Incorrect word :"
        '
        'accuracy2
        '
        Me.accuracy2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy2.AutoSize = True
        Me.accuracy2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy2.Location = New System.Drawing.Point(523, 33)
        Me.accuracy2.Name = "accuracy2"
        Me.accuracy2.Size = New System.Drawing.Size(60, 19)
        Me.accuracy2.TabIndex = 17
        Me.accuracy2.Text = "Label56"
        '
        'incorrectWord2
        '
        Me.incorrectWord2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord2.AutoSize = True
        Me.incorrectWord2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord2.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord2.Location = New System.Drawing.Point(523, 61)
        Me.incorrectWord2.Name = "incorrectWord2"
        Me.incorrectWord2.Size = New System.Drawing.Size(60, 19)
        Me.incorrectWord2.TabIndex = 12
        Me.incorrectWord2.Text = "Label57"
        '
        'timeTaken2
        '
        Me.timeTaken2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.timeTaken2.AutoSize = True
        Me.timeTaken2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken2.Location = New System.Drawing.Point(523, 5)
        Me.timeTaken2.Name = "timeTaken2"
        Me.timeTaken2.Size = New System.Drawing.Size(60, 19)
        Me.timeTaken2.TabIndex = 19
        Me.timeTaken2.Text = "Label58"
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(428, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 19)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "Time taken :"
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(64, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 19)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Test Duration :"
        '
        'duration2
        '
        Me.duration2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.duration2.AutoSize = True
        Me.duration2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duration2.Location = New System.Drawing.Point(175, 5)
        Me.duration2.Name = "duration2"
        Me.duration2.Size = New System.Drawing.Size(60, 19)
        Me.duration2.TabIndex = 9
        Me.duration2.Text = "Label61"
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(430, 197)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(86, 19)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Net speed :"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.grossKsPerHour2)
        Me.Panel6.Controls.Add(Me.grossKsPerMin2)
        Me.Panel6.Controls.Add(Me.grossSpeed2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(172, 165)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(181, 84)
        Me.Panel6.TabIndex = 28
        '
        'grossKsPerHour2
        '
        Me.grossKsPerHour2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerHour2.AutoSize = True
        Me.grossKsPerHour2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerHour2.Location = New System.Drawing.Point(3, 53)
        Me.grossKsPerHour2.Name = "grossKsPerHour2"
        Me.grossKsPerHour2.Size = New System.Drawing.Size(166, 18)
        Me.grossKsPerHour2.TabIndex = 9
        Me.grossKsPerHour2.Text = "18000 keystroke per hour."
        '
        'grossKsPerMin2
        '
        Me.grossKsPerMin2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerMin2.AutoSize = True
        Me.grossKsPerMin2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerMin2.Location = New System.Drawing.Point(3, 31)
        Me.grossKsPerMin2.Name = "grossKsPerMin2"
        Me.grossKsPerMin2.Size = New System.Drawing.Size(155, 18)
        Me.grossKsPerMin2.TabIndex = 8
        Me.grossKsPerMin2.Text = "1000 keystroke per min."
        '
        'grossSpeed2
        '
        Me.grossSpeed2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed2.AutoSize = True
        Me.grossSpeed2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed2.Location = New System.Drawing.Point(3, 8)
        Me.grossSpeed2.Name = "grossSpeed2"
        Me.grossSpeed2.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeed2.TabIndex = 7
        Me.grossSpeed2.Text = "40 wpm."
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.netKsPerHour2)
        Me.Panel7.Controls.Add(Me.netKsPerMin2)
        Me.Panel7.Controls.Add(Me.netSpeed2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(520, 165)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(192, 84)
        Me.Panel7.TabIndex = 29
        '
        'netKsPerHour2
        '
        Me.netKsPerHour2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerHour2.AutoSize = True
        Me.netKsPerHour2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerHour2.Location = New System.Drawing.Point(3, 53)
        Me.netKsPerHour2.Name = "netKsPerHour2"
        Me.netKsPerHour2.Size = New System.Drawing.Size(166, 18)
        Me.netKsPerHour2.TabIndex = 12
        Me.netKsPerHour2.Text = "18000 keystroke per hour."
        '
        'netKsPerMin2
        '
        Me.netKsPerMin2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerMin2.AutoSize = True
        Me.netKsPerMin2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerMin2.Location = New System.Drawing.Point(3, 31)
        Me.netKsPerMin2.Name = "netKsPerMin2"
        Me.netKsPerMin2.Size = New System.Drawing.Size(155, 18)
        Me.netKsPerMin2.TabIndex = 11
        Me.netKsPerMin2.Text = "1000 keystroke per min."
        '
        'netSpeed2
        '
        Me.netSpeed2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed2.AutoSize = True
        Me.netSpeed2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed2.Location = New System.Drawing.Point(3, 8)
        Me.netSpeed2.Name = "netSpeed2"
        Me.netSpeed2.Size = New System.Drawing.Size(67, 19)
        Me.netSpeed2.TabIndex = 10
        Me.netSpeed2.Text = "45 wpm."
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label69, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label70, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(1, 113)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(170, 51)
        Me.TableLayoutPanel11.TabIndex = 32
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(69, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(98, 19)
        Me.Label69.TabIndex = 30
        Me.Label69.Text = "Gross speed :"
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(15, 28)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(152, 19)
        Me.Label70.TabIndex = 31
        Me.Label70.Text = "(5 character = 1 word)"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label71, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label72, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(354, 113)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(165, 51)
        Me.TableLayoutPanel12.TabIndex = 33
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(10, 28)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(152, 19)
        Me.Label71.TabIndex = 32
        Me.Label71.Text = "(5 character = 1 word)"
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(76, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(86, 19)
        Me.Label72.TabIndex = 31
        Me.Label72.Text = "Net speed :"
        '
        'grossSpeedFiveChar2
        '
        Me.grossSpeedFiveChar2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeedFiveChar2.AutoSize = True
        Me.grossSpeedFiveChar2.Location = New System.Drawing.Point(175, 129)
        Me.grossSpeedFiveChar2.Name = "grossSpeedFiveChar2"
        Me.grossSpeedFiveChar2.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeedFiveChar2.TabIndex = 34
        Me.grossSpeedFiveChar2.Text = "38 wpm."
        '
        'netSpeedFiveChar2
        '
        Me.netSpeedFiveChar2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeedFiveChar2.AutoSize = True
        Me.netSpeedFiveChar2.Location = New System.Drawing.Point(523, 129)
        Me.netSpeedFiveChar2.Name = "netSpeedFiveChar2"
        Me.netSpeedFiveChar2.Size = New System.Drawing.Size(67, 19)
        Me.netSpeedFiveChar2.TabIndex = 35
        Me.netSpeedFiveChar2.Text = "42 wpm."
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(723, 272)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Other UP Exams"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.01685!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5618!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3831!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78768!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label75, 0, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.keystrokeCount3, 3, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label77, 2, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label78, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.backspaceCount3, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label80, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.correctWord3, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label82, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.totalTypedWords3, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label84, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label85, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.accuracy3, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.incorrectWord3, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.timeTaken3, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label89, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label90, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.duration3, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label92, 2, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel8, 1, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel9, 3, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel14, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel15, 2, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.grossSpeedFiveChar3, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.netSpeedFiveChar3, 3, 4)
        Me.TableLayoutPanel13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(5, 11)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 6
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(713, 250)
        Me.TableLayoutPanel13.TabIndex = 4
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(70, 197)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(98, 19)
        Me.Label75.TabIndex = 20
        Me.Label75.Text = "Gross speed :"
        '
        'keystrokeCount3
        '
        Me.keystrokeCount3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.keystrokeCount3.AutoSize = True
        Me.keystrokeCount3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount3.Location = New System.Drawing.Point(523, 89)
        Me.keystrokeCount3.Name = "keystrokeCount3"
        Me.keystrokeCount3.Size = New System.Drawing.Size(68, 19)
        Me.keystrokeCount3.TabIndex = 3
        Me.keystrokeCount3.Text = "keyCount"
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(361, 89)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(155, 19)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "Total Keystroke count :"
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(42, 89)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(126, 19)
        Me.Label78.TabIndex = 6
        Me.Label78.Text = "Backspace count :"
        '
        'backspaceCount3
        '
        Me.backspaceCount3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.backspaceCount3.AutoSize = True
        Me.backspaceCount3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspaceCount3.Location = New System.Drawing.Point(175, 89)
        Me.backspaceCount3.Name = "backspaceCount3"
        Me.backspaceCount3.Size = New System.Drawing.Size(77, 19)
        Me.backspaceCount3.TabIndex = 21
        Me.backspaceCount3.Text = "backCount"
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Green
        Me.Label80.Location = New System.Drawing.Point(68, 61)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 19)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "Correct word :"
        '
        'correctWord3
        '
        Me.correctWord3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.correctWord3.AutoSize = True
        Me.correctWord3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.correctWord3.ForeColor = System.Drawing.Color.Green
        Me.correctWord3.Location = New System.Drawing.Point(175, 61)
        Me.correctWord3.Name = "correctWord3"
        Me.correctWord3.Size = New System.Drawing.Size(60, 19)
        Me.correctWord3.TabIndex = 15
        Me.correctWord3.Text = "Label81"
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(36, 33)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(132, 19)
        Me.Label82.TabIndex = 26
        Me.Label82.Text = "Total typed words :"
        '
        'totalTypedWords3
        '
        Me.totalTypedWords3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalTypedWords3.AutoSize = True
        Me.totalTypedWords3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWords3.Location = New System.Drawing.Point(175, 33)
        Me.totalTypedWords3.Name = "totalTypedWords3"
        Me.totalTypedWords3.Size = New System.Drawing.Size(60, 19)
        Me.totalTypedWords3.TabIndex = 27
        Me.totalTypedWords3.Text = "Label83"
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(441, 33)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(75, 19)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "Accuracy :"
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Red
        Me.Label85.Location = New System.Drawing.Point(406, 61)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(110, 19)
        Me.Label85.TabIndex = 13
        Me.Label85.Text = "Incorrect word :"
        '
        'accuracy3
        '
        Me.accuracy3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy3.AutoSize = True
        Me.accuracy3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy3.Location = New System.Drawing.Point(523, 33)
        Me.accuracy3.Name = "accuracy3"
        Me.accuracy3.Size = New System.Drawing.Size(60, 19)
        Me.accuracy3.TabIndex = 17
        Me.accuracy3.Text = "Label86"
        '
        'incorrectWord3
        '
        Me.incorrectWord3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord3.AutoSize = True
        Me.incorrectWord3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord3.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord3.Location = New System.Drawing.Point(523, 61)
        Me.incorrectWord3.Name = "incorrectWord3"
        Me.incorrectWord3.Size = New System.Drawing.Size(60, 19)
        Me.incorrectWord3.TabIndex = 12
        Me.incorrectWord3.Text = "Label87"
        '
        'timeTaken3
        '
        Me.timeTaken3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.timeTaken3.AutoSize = True
        Me.timeTaken3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken3.Location = New System.Drawing.Point(523, 5)
        Me.timeTaken3.Name = "timeTaken3"
        Me.timeTaken3.Size = New System.Drawing.Size(60, 19)
        Me.timeTaken3.TabIndex = 19
        Me.timeTaken3.Text = "Label88"
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(428, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(88, 19)
        Me.Label89.TabIndex = 16
        Me.Label89.Text = "Time taken :"
        '
        'Label90
        '
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(64, 5)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(104, 19)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Test Duration :"
        '
        'duration3
        '
        Me.duration3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.duration3.AutoSize = True
        Me.duration3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.duration3.Location = New System.Drawing.Point(175, 5)
        Me.duration3.Name = "duration3"
        Me.duration3.Size = New System.Drawing.Size(60, 19)
        Me.duration3.TabIndex = 9
        Me.duration3.Text = "Label91"
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(430, 197)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(86, 19)
        Me.Label92.TabIndex = 18
        Me.Label92.Text = "Net speed :"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.grossKsPerHour3)
        Me.Panel8.Controls.Add(Me.grossKsPerMin3)
        Me.Panel8.Controls.Add(Me.grossSpeed3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(172, 165)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(181, 84)
        Me.Panel8.TabIndex = 28
        '
        'grossKsPerHour3
        '
        Me.grossKsPerHour3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerHour3.AutoSize = True
        Me.grossKsPerHour3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerHour3.Location = New System.Drawing.Point(3, 53)
        Me.grossKsPerHour3.Name = "grossKsPerHour3"
        Me.grossKsPerHour3.Size = New System.Drawing.Size(166, 18)
        Me.grossKsPerHour3.TabIndex = 9
        Me.grossKsPerHour3.Text = "18000 keystroke per hour."
        '
        'grossKsPerMin3
        '
        Me.grossKsPerMin3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossKsPerMin3.AutoSize = True
        Me.grossKsPerMin3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossKsPerMin3.Location = New System.Drawing.Point(3, 31)
        Me.grossKsPerMin3.Name = "grossKsPerMin3"
        Me.grossKsPerMin3.Size = New System.Drawing.Size(155, 18)
        Me.grossKsPerMin3.TabIndex = 8
        Me.grossKsPerMin3.Text = "1000 keystroke per min."
        '
        'grossSpeed3
        '
        Me.grossSpeed3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed3.AutoSize = True
        Me.grossSpeed3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed3.Location = New System.Drawing.Point(3, 8)
        Me.grossSpeed3.Name = "grossSpeed3"
        Me.grossSpeed3.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeed3.TabIndex = 7
        Me.grossSpeed3.Text = "40 wpm."
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.netKsPerHour3)
        Me.Panel9.Controls.Add(Me.netKsPerMin3)
        Me.Panel9.Controls.Add(Me.netSpeed3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(520, 165)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(192, 84)
        Me.Panel9.TabIndex = 29
        '
        'netKsPerHour3
        '
        Me.netKsPerHour3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerHour3.AutoSize = True
        Me.netKsPerHour3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerHour3.Location = New System.Drawing.Point(3, 53)
        Me.netKsPerHour3.Name = "netKsPerHour3"
        Me.netKsPerHour3.Size = New System.Drawing.Size(166, 18)
        Me.netKsPerHour3.TabIndex = 12
        Me.netKsPerHour3.Text = "18000 keystroke per hour."
        '
        'netKsPerMin3
        '
        Me.netKsPerMin3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netKsPerMin3.AutoSize = True
        Me.netKsPerMin3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netKsPerMin3.Location = New System.Drawing.Point(3, 31)
        Me.netKsPerMin3.Name = "netKsPerMin3"
        Me.netKsPerMin3.Size = New System.Drawing.Size(155, 18)
        Me.netKsPerMin3.TabIndex = 11
        Me.netKsPerMin3.Text = "1000 keystroke per min."
        '
        'netSpeed3
        '
        Me.netSpeed3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed3.AutoSize = True
        Me.netSpeed3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed3.Location = New System.Drawing.Point(3, 8)
        Me.netSpeed3.Name = "netSpeed3"
        Me.netSpeed3.Size = New System.Drawing.Size(67, 19)
        Me.netSpeed3.TabIndex = 10
        Me.netSpeed3.Text = "45 wpm."
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label100, 0, 1)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(1, 113)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(170, 51)
        Me.TableLayoutPanel14.TabIndex = 32
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(69, 3)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(98, 19)
        Me.Label99.TabIndex = 30
        Me.Label99.Text = "Gross speed :"
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(15, 28)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(152, 19)
        Me.Label100.TabIndex = 31
        Me.Label100.Text = "(5 character = 1 word)"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label101, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label102, 0, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(354, 113)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(165, 51)
        Me.TableLayoutPanel15.TabIndex = 33
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(10, 28)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(152, 19)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "(5 character = 1 word)"
        '
        'Label102
        '
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(76, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(86, 19)
        Me.Label102.TabIndex = 31
        Me.Label102.Text = "Net speed :"
        '
        'grossSpeedFiveChar3
        '
        Me.grossSpeedFiveChar3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeedFiveChar3.AutoSize = True
        Me.grossSpeedFiveChar3.Location = New System.Drawing.Point(175, 129)
        Me.grossSpeedFiveChar3.Name = "grossSpeedFiveChar3"
        Me.grossSpeedFiveChar3.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeedFiveChar3.TabIndex = 34
        Me.grossSpeedFiveChar3.Text = "38 wpm."
        '
        'netSpeedFiveChar3
        '
        Me.netSpeedFiveChar3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeedFiveChar3.AutoSize = True
        Me.netSpeedFiveChar3.Location = New System.Drawing.Point(523, 129)
        Me.netSpeedFiveChar3.Name = "netSpeedFiveChar3"
        Me.netSpeedFiveChar3.Size = New System.Drawing.Size(67, 19)
        Me.netSpeedFiveChar3.TabIndex = 35
        Me.netSpeedFiveChar3.Text = "42 wpm."
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.whatToType, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.whereToType, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 356)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(731, 354)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'whatToType
        '
        Me.whatToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whatToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whatToType.Location = New System.Drawing.Point(3, 3)
        Me.whatToType.Name = "whatToType"
        Me.whatToType.Size = New System.Drawing.Size(725, 169)
        Me.whatToType.TabIndex = 0
        Me.whatToType.Text = ""
        '
        'whereToType
        '
        Me.whereToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whereToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whereToType.Location = New System.Drawing.Point(3, 178)
        Me.whereToType.Name = "whereToType"
        Me.whereToType.Size = New System.Drawing.Size(725, 173)
        Me.whereToType.TabIndex = 1
        Me.whereToType.Text = ""
        '
        'nextParagraph1
        '
        Me.nextParagraph1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph1.Location = New System.Drawing.Point(605, 4)
        Me.nextParagraph1.Name = "nextParagraph1"
        Me.nextParagraph1.Size = New System.Drawing.Size(130, 34)
        Me.nextParagraph1.TabIndex = 32
        Me.nextParagraph1.Text = "Next Paragraph"
        Me.nextParagraph1.UseVisualStyleBackColor = True
        '
        'nextParagraph2
        '
        Me.nextParagraph2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph2.Location = New System.Drawing.Point(605, 717)
        Me.nextParagraph2.Name = "nextParagraph2"
        Me.nextParagraph2.Size = New System.Drawing.Size(130, 34)
        Me.nextParagraph2.TabIndex = 33
        Me.nextParagraph2.Text = "Next Paragraph"
        Me.nextParagraph2.UseVisualStyleBackColor = True
        '
        'upResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 661)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "upResults"
        Me.Text = "upResults"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
