Partial Class allInOneResult
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label152
        '
        Me.Label152.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label152.Location = New System.Drawing.Point(3, 5)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(102, 19)
        Me.Label152.TabIndex = 14
        Me.Label152.Text = "Wrong Typed :"
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 1
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Label153, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label154, 0, 1)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(390, 243)
        Me.TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(219, 59)
        Me.TableLayoutPanel24.TabIndex = 33
        '
        'Label153
        '
        Me.Label153.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(50, 3)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(166, 19)
        Me.Label153.TabIndex = 30
        Me.Label153.Text = "Total Marks In English :"
        '
        'Label154
        '
        Me.Label154.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(42, 35)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(174, 15)
        Me.Label154.TabIndex = 31
        Me.Label154.Text = "= 25 - (Total Mistakes * 0.0833)"
        '
        'rrb_grossSpeed
        '
        Me.rrb_grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrb_grossSpeed.AutoSize = True
        Me.rrb_grossSpeed.Location = New System.Drawing.Point(613, 255)
        Me.rrb_grossSpeed.Name = "rrb_grossSpeed"
        Me.rrb_grossSpeed.Size = New System.Drawing.Size(67, 19)
        Me.rrb_grossSpeed.TabIndex = 34
        Me.rrb_grossSpeed.Text = "38 wpm."
        '
        'rrb_netSpeed
        '
        Me.rrb_netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrb_netSpeed.AutoSize = True
        Me.rrb_netSpeed.Location = New System.Drawing.Point(243, 309)
        Me.rrb_netSpeed.Name = "rrb_netSpeed"
        Me.rrb_netSpeed.Size = New System.Drawing.Size(67, 19)
        Me.rrb_netSpeed.TabIndex = 35
        Me.rrb_netSpeed.Text = "42 wpm."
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
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(85, 197)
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
        Me.keystrokeCount.Location = New System.Drawing.Point(569, 33)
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
        Me.Label3.Location = New System.Drawing.Point(407, 33)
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
        Me.Label6.Location = New System.Drawing.Point(57, 89)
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
        Me.backspaceCount.Location = New System.Drawing.Point(190, 89)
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
        Me.Label2.Location = New System.Drawing.Point(83, 61)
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
        Me.correctWord.Location = New System.Drawing.Point(190, 61)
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
        Me.Label11.Location = New System.Drawing.Point(51, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 19)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Total typed words :"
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
        Me.applicationName.Size = New System.Drawing.Size(852, 95)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(858, 661)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(399, 636)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(60, 23)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.ixraliatyping.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.tableLayout)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 98)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(852, 534)
        Me.Panel1.TabIndex = 3
        '
        'tableLayout
        '
        Me.tableLayout.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.tableLayout.ColumnCount = 1
        Me.tableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tableLayout.Controls.Add(Me.errorInstructionTableLayout, 0, 4)
        Me.tableLayout.Controls.Add(Me.TabControl1, 0, 1)
        Me.tableLayout.Controls.Add(Me.tableLayoutRTB, 0, 2)
        Me.tableLayout.Controls.Add(Me.nextParagraph1, 0, 0)
        Me.tableLayout.Controls.Add(Me.nextParagraph2, 0, 5)
        Me.tableLayout.Controls.Add(Me.TableLayoutPanel2, 0, 3)
        Me.tableLayout.Location = New System.Drawing.Point(13, 3)
        Me.tableLayout.Name = "tableLayout"
        Me.tableLayout.RowCount = 6
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.tableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tableLayout.Size = New System.Drawing.Size(805, 1510)
        Me.tableLayout.TabIndex = 5
        '
        'errorInstructionTableLayout
        '
        Me.errorInstructionTableLayout.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.errorInstructionTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.errorInstructionTableLayout.ColumnCount = 2
        Me.errorInstructionTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.errorInstructionTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 526.0!))
        Me.errorInstructionTableLayout.Controls.Add(Me.Label27, 0, 7)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label10, 1, 3)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label44, 0, 3)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label15, 0, 8)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label21, 1, 4)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label37, 1, 2)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label36, 1, 1)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label26, 0, 2)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label23, 0, 1)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label28, 1, 0)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label31, 0, 0)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label33, 0, 6)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label34, 0, 5)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label35, 0, 4)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label38, 1, 5)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label43, 1, 6)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label49, 1, 8)
        Me.errorInstructionTableLayout.Controls.Add(Me.Label51, 1, 7)
        Me.errorInstructionTableLayout.Location = New System.Drawing.Point(41, 1173)
        Me.errorInstructionTableLayout.Name = "errorInstructionTableLayout"
        Me.errorInstructionTableLayout.RowCount = 9
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.errorInstructionTableLayout.Size = New System.Drawing.Size(723, 284)
        Me.errorInstructionTableLayout.TabIndex = 31
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(23, 206)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(158, 23)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Extra Added Words"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label10.Location = New System.Drawing.Point(207, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(508, 19)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "All spacing mistake will be converted to blue colour (ex. Keyboard -> Key board)"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(4, 80)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(195, 23)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Spacing Mistakes Type 2"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Red
        Me.Label15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(5, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 23)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Ommited Word Mistake"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(207, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(495, 19)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "All capitalization mistake will be converted to blue colour with Bold styling."
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label37.Location = New System.Drawing.Point(207, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(474, 19)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "All spacing mistake will be converted to blue colour (ex. I have -> Ihave)"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label36.Location = New System.Drawing.Point(207, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(314, 19)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "All wrong typed words will be converted to red."
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(4, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(195, 23)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Spacing Mistakes Type 1"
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
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(14, 165)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(175, 23)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Transpostion Mistake"
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(17, 132)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(169, 23)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "Punctuation Mistake"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(9, 106)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(186, 23)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Capitalization Mistake"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label38.Location = New System.Drawing.Point(207, 134)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(495, 19)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "All punctuation mistakes will be converted to blue colour with Italic styling."
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label43.Location = New System.Drawing.Point(207, 158)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(478, 38)
        Me.Label43.TabIndex = 39
        Me.Label43.Text = "All transposition mistake will be converted to blue colour with underline styling" & _
            ". (ex. keyboard -> ekyboard)"
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label49.Location = New System.Drawing.Point(207, 242)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(506, 38)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "All ommited words mistake will be converted to red background colour. (ex. I live" & _
            " in India. -> I live India. )"
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label51.Location = New System.Drawing.Point(207, 199)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(493, 38)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "All extra added words which is not given in paragraph will be converted to corssed" & _
            " line with red colour."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(797, 394)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(789, 362)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Mostly Exams"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.01685!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.5618!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.3831!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.78768!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.backspaceCount, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.correctWord, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.totalTypedWords, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 2, 2)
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
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.keystrokeCount, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.accuracy, 3, 3)
        Me.TableLayoutPanel5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 10)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(777, 250)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(487, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 19)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Accuracy :"
        '
        'totalTypedWords
        '
        Me.totalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.totalTypedWords.AutoSize = True
        Me.totalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWords.Location = New System.Drawing.Point(190, 33)
        Me.totalTypedWords.Name = "totalTypedWords"
        Me.totalTypedWords.Size = New System.Drawing.Size(118, 19)
        Me.totalTypedWords.TabIndex = 27
        Me.totalTypedWords.Text = "totalTypedWords"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(452, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Incorrect word :"
        '
        'incorrectWord
        '
        Me.incorrectWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.incorrectWord.AutoSize = True
        Me.incorrectWord.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incorrectWord.ForeColor = System.Drawing.Color.Red
        Me.incorrectWord.Location = New System.Drawing.Point(569, 61)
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
        Me.timeTaken.Location = New System.Drawing.Point(569, 5)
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
        Me.Label8.Location = New System.Drawing.Point(474, 5)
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
        Me.Label1.Location = New System.Drawing.Point(79, 5)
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
        Me.duration.Location = New System.Drawing.Point(190, 5)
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
        Me.Label4.Location = New System.Drawing.Point(476, 197)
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
        Me.Panel2.Location = New System.Drawing.Point(187, 165)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(197, 84)
        Me.Panel2.TabIndex = 28
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.netKsPerHour)
        Me.Panel3.Controls.Add(Me.netKsPerMin)
        Me.Panel3.Controls.Add(Me.netSpeed)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(566, 165)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(210, 84)
        Me.Panel3.TabIndex = 29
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
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(185, 51)
        Me.TableLayoutPanel6.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(84, 3)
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
        Me.Label17.Location = New System.Drawing.Point(30, 28)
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
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(385, 113)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(180, 51)
        Me.TableLayoutPanel7.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(25, 28)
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
        Me.Label19.Location = New System.Drawing.Point(91, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 19)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Net speed :"
        '
        'grossSpeedFiveChar
        '
        Me.grossSpeedFiveChar.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeedFiveChar.AutoSize = True
        Me.grossSpeedFiveChar.Location = New System.Drawing.Point(190, 129)
        Me.grossSpeedFiveChar.Name = "grossSpeedFiveChar"
        Me.grossSpeedFiveChar.Size = New System.Drawing.Size(67, 19)
        Me.grossSpeedFiveChar.TabIndex = 34
        Me.grossSpeedFiveChar.Text = "38 wpm."
        '
        'netSpeedFiveChar
        '
        Me.netSpeedFiveChar.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeedFiveChar.AutoSize = True
        Me.netSpeedFiveChar.Location = New System.Drawing.Point(569, 129)
        Me.netSpeedFiveChar.Name = "netSpeedFiveChar"
        Me.netSpeedFiveChar.Size = New System.Drawing.Size(67, 19)
        Me.netSpeedFiveChar.TabIndex = 35
        Me.netSpeedFiveChar.Text = "42 wpm."
        '
        'accuracy
        '
        Me.accuracy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.accuracy.AutoSize = True
        Me.accuracy.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracy.Location = New System.Drawing.Point(569, 89)
        Me.accuracy.Name = "accuracy"
        Me.accuracy.Size = New System.Drawing.Size(66, 19)
        Me.accuracy.TabIndex = 17
        Me.accuracy.Text = "accuracy"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(789, 362)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "SSC Pattern"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.29381!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.57732!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.00516!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.38144!))
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_accuracy, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel21, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_errorPercentage, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel8, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel12, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_effectiveKSCount, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_totalMistakeKSCount, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label32, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label40, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_totalTypedWords, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_timeTaken, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label62, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label71, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_duration, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel19, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_grossSpeed, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.ssc_netSpeed, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label94, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel20, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel14, 3, 1)
        Me.TableLayoutPanel4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(777, 354)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'ssc_accuracy
        '
        Me.ssc_accuracy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ssc_accuracy.AutoSize = True
        Me.ssc_accuracy.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ssc_accuracy.Location = New System.Drawing.Point(551, 256)
        Me.ssc_accuracy.Name = "ssc_accuracy"
        Me.ssc_accuracy.Size = New System.Drawing.Size(60, 19)
        Me.ssc_accuracy.TabIndex = 30
        Me.ssc_accuracy.Text = "Label53"
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 1
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.Label122, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.Label123, 0, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(386, 238)
        Me.TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 2
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(161, 55)
        Me.TableLayoutPanel21.TabIndex = 35
        '
        'Label122
        '
        Me.Label122.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(12, 33)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(146, 14)
        Me.Label122.TabIndex = 31
        Me.Label122.Text = "Accuracy % = 100 - Error (%)"
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(58, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 19)
        Me.Label123.TabIndex = 21
        Me.Label123.Text = "Accuracy (%) :"
        '
        'ssc_errorPercentage
        '
        Me.ssc_errorPercentage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ssc_errorPercentage.AutoSize = True
        Me.ssc_errorPercentage.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ssc_errorPercentage.Location = New System.Drawing.Point(176, 256)
        Me.ssc_errorPercentage.Name = "ssc_errorPercentage"
        Me.ssc_errorPercentage.Size = New System.Drawing.Size(60, 19)
        Me.ssc_errorPercentage.TabIndex = 29
        Me.ssc_errorPercentage.Text = "Label53"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label12, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(1, 238)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(171, 55)
        Me.TableLayoutPanel8.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(25, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(143, 28)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "= (Total Mistake KS Count ÷ Total KS Count) x 100"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(18, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 19)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Error Percentage (%) :"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label18, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(386, 185)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(161, 52)
        Me.TableLayoutPanel9.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(36, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 28)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "= Total KS Count - Total Mistake KS Count"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(24, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 19)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Effective KS Count :"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label24, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(1, 185)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(171, 52)
        Me.TableLayoutPanel12.TabIndex = 33
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 25)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 28)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "= Full Mistake KS Count + (Half Mistake KS Count ÷ 2)"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(165, 19)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Total Mistake KS Count :"
        '
        'ssc_effectiveKSCount
        '
        Me.ssc_effectiveKSCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ssc_effectiveKSCount.AutoSize = True
        Me.ssc_effectiveKSCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ssc_effectiveKSCount.Location = New System.Drawing.Point(551, 201)
        Me.ssc_effectiveKSCount.Name = "ssc_effectiveKSCount"
        Me.ssc_effectiveKSCount.Size = New System.Drawing.Size(60, 19)
        Me.ssc_effectiveKSCount.TabIndex = 28
    End Sub
    End Class
