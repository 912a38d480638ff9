Partial Class allInOneResult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.rrb_extraWordMistakes.TabIndex = 20
        Me.rrb_extraWordMistakes.Text = "00"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label58.Location = New System.Drawing.Point(2, 46)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 38)
        Me.Label58.TabIndex = 19
        Me.Label58.Text = "Extra word" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "addition :"
        '
        'rrb_ommitedWordMistakes
        '
        Me.rrb_ommitedWordMistakes.AutoSize = True
        Me.rrb_ommitedWordMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rrb_ommitedWordMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.rrb_ommitedWordMistakes.Location = New System.Drawing.Point(121, 24)
        Me.rrb_ommitedWordMistakes.Name = "rrb_ommitedWordMistakes"
        Me.rrb_ommitedWordMistakes.Size = New System.Drawing.Size(30, 23)
        Me.rrb_ommitedWordMistakes.TabIndex = 18
        Me.rrb_ommitedWordMistakes.Text = "00"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label57.Location = New System.Drawing.Point(2, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(120, 19)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Ommited words :"
        '
        'rrb_wrongTypedMistakes
        '
        Me.rrb_wrongTypedMistakes.AutoSize = True
        Me.rrb_wrongTypedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rrb_wrongTypedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.rrb_wrongTypedMistakes.Location = New System.Drawing.Point(121, 4)
        Me.rrb_wrongTypedMistakes.Name = "rrb_wrongTypedMistakes"
        Me.rrb_wrongTypedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.rrb_wrongTypedMistakes.TabIndex = 15
        Me.rrb_wrongTypedMistakes.Text = "00"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label56.Location = New System.Drawing.Point(3, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(102, 19)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "Wrong Typed :"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label74, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label86, 0, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(1, 288)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(238, 62)
        Me.TableLayoutPanel18.TabIndex = 33
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(149, 3)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(86, 19)
        Me.Label74.TabIndex = 30
        Me.Label74.Text = "Net speed :"
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(4, 28)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(231, 30)
        Me.Label86.TabIndex = 31
        Me.Label86.Text = "= Total typed word - (Mistakes consider for evaluation X 10) ÷ time taken"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel25)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(789, 362)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "MP Police"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel25.ColumnCount = 4
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.83871!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.35484!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.38709!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.41935!))
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceTotalMarks, 3, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel37, 2, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel26, 3, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel29, 0, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceTotalMistakes, 1, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.Label78, 2, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.Label80, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.Label82, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceTotalTypedWord, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceTimeTaken, 3, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label91, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceTestDuration, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label104, 2, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Panel8, 1, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.Panel9, 3, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel30, 2, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceGrossSpeed, 3, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel31, 0, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.mpPoliceNetSpeed, 1, 4)
        Me.TableLayoutPanel25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 5
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(777, 304)
        Me.TableLayoutPanel25.TabIndex = 5
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.mpPoliceTotalKeystrokePerHour, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.mpPoliceTotalKeystrokeCount, 0, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(610, 29)
        Me.TableLayoutPanel26.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(166, 27)
        Me.TableLayoutPanel26.TabIndex = 39
        '
        'mpPoliceTotalKeystrokePerHour
        '
        Me.mpPoliceTotalKeystrokePerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTotalKeystrokePerHour.AutoSize = True
        Me.mpPoliceTotalKeystrokePerHour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalKeystrokePerHour.Location = New System.Drawing.Point(44, 4)
        Me.mpPoliceTotalKeystrokePerHour.Name = "mpPoliceTotalKeystrokePerHour"
        Me.mpPoliceTotalKeystrokePerHour.Size = New System.Drawing.Size(108, 18)
        Me.mpPoliceTotalKeystrokePerHour.TabIndex = 26
        Me.mpPoliceTotalKeystrokePerHour.Text = "(17800 per hour)"
        '
        'mpPoliceTotalKeystrokeCount
        '
        Me.mpPoliceTotalKeystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTotalKeystrokeCount.AutoSize = True
        Me.mpPoliceTotalKeystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalKeystrokeCount.Location = New System.Drawing.Point(3, 0)
        Me.mpPoliceTotalKeystrokeCount.Name = "mpPoliceTotalKeystrokeCount"
        Me.mpPoliceTotalKeystrokeCount.Size = New System.Drawing.Size(32, 27)
        Me.mpPoliceTotalKeystrokeCount.TabIndex = 3
        Me.mpPoliceTotalKeystrokeCount.Text = "ksCnt"
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 1
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.Label72, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.Label73, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(1, 185)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 2
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(238, 57)
        Me.TableLayoutPanel29.TabIndex = 33
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(41, 27)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(194, 28)
        Me.Label72.TabIndex = 31
        Me.Label72.Text = "Total mistakes = Full Mistakes + (Half Mistakes ÷ 2)"
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(124, 3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(111, 19)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "Total Mistakes :"
        '
        'mpPoliceTotalMistakes
        '
        Me.mpPoliceTotalMistakes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTotalMistakes.AutoSize = True
        Me.mpPoliceTotalMistakes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalMistakes.Location = New System.Drawing.Point(243, 204)
        Me.mpPoliceTotalMistakes.Name = "mpPoliceTotalMistakes"
        Me.mpPoliceTotalMistakes.Size = New System.Drawing.Size(60, 19)
        Me.mpPoliceTotalMistakes.TabIndex = 28
        Me.mpPoliceTotalMistakes.Text = "Label53"
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(504, 111)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(102, 19)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "Full Mistakes :"
        '
        'Label80
        '
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(130, 111)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(106, 19)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Half Mistakes :"
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(104, 33)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(132, 19)
        Me.Label82.TabIndex = 26
        Me.Label82.Text = "Total typed words :"
        '
        'mpPoliceTotalTypedWord
        '
        Me.mpPoliceTotalTypedWord.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTotalTypedWord.AutoSize = True
        Me.mpPoliceTotalTypedWord.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalTypedWord.Location = New System.Drawing.Point(243, 33)
        Me.mpPoliceTotalTypedWord.Name = "mpPoliceTotalTypedWord"
        Me.mpPoliceTotalTypedWord.Size = New System.Drawing.Size(60, 19)
        Me.mpPoliceTotalTypedWord.TabIndex = 27
        Me.mpPoliceTotalTypedWord.Text = "Label53"
        '
        'mpPoliceTimeTaken
        '
        Me.mpPoliceTimeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTimeTaken.AutoSize = True
        Me.mpPoliceTimeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTimeTaken.Location = New System.Drawing.Point(613, 5)
        Me.mpPoliceTimeTaken.Name = "mpPoliceTimeTaken"
        Me.mpPoliceTimeTaken.Size = New System.Drawing.Size(60, 19)
        Me.mpPoliceTimeTaken.TabIndex = 19
        Me.mpPoliceTimeTaken.Text = "Label58"
        '
        'Label91
        '
        Me.Label91.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(518, 5)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(88, 19)
        Me.Label91.TabIndex = 16
        Me.Label91.Text = "Time taken :"
        '
        'Label93
        '
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(132, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(104, 19)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Test Duration :"
        '
        'mpPoliceTestDuration
        '
        Me.mpPoliceTestDuration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTestDuration.AutoSize = True
        Me.mpPoliceTestDuration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTestDuration.Location = New System.Drawing.Point(243, 5)
        Me.mpPoliceTestDuration.Name = "mpPoliceTestDuration"
        Me.mpPoliceTestDuration.Size = New System.Drawing.Size(60, 19)
        Me.mpPoliceTestDuration.TabIndex = 9
        Me.mpPoliceTestDuration.Text = "Label61"
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label98, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label101, 0, 1)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(390, 185)
        Me.TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 2
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(219, 57)
        Me.TableLayoutPanel30.TabIndex = 32
        '
        'Label98
        '
        Me.Label98.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(118, 3)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(98, 19)
        Me.Label98.TabIndex = 30
        Me.Label98.Text = "Gross speed :"
        '
        'Label101
        '
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(43, 33)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(173, 15)
        Me.Label101.TabIndex = 31
        Me.Label101.Text = "= Total typed word ÷ time taken"
        '
        'mpPoliceGrossSpeed
        '
        Me.mpPoliceGrossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceGrossSpeed.AutoSize = True
        Me.mpPoliceGrossSpeed.Location = New System.Drawing.Point(613, 204)
        Me.mpPoliceGrossSpeed.Name = "mpPoliceGrossSpeed"
        Me.mpPoliceGrossSpeed.Size = New System.Drawing.Size(67, 19)
        Me.mpPoliceGrossSpeed.TabIndex = 34
        Me.mpPoliceGrossSpeed.Text = "38 wpm."
        '
        'mpPoliceNetSpeed
        '
        Me.mpPoliceNetSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceNetSpeed.AutoSize = True
        Me.mpPoliceNetSpeed.Location = New System.Drawing.Point(243, 264)
        Me.mpPoliceNetSpeed.Name = "mpPoliceNetSpeed"
        Me.mpPoliceNetSpeed.Size = New System.Drawing.Size(67, 19)
        Me.mpPoliceNetSpeed.TabIndex = 35
        Me.mpPoliceNetSpeed.Text = "42 wpm."
        '
        'Label104
        '
        Me.Label104.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(451, 33)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(155, 19)
        Me.Label104.TabIndex = 8
        Me.Label104.Text = "Total Keystroke count :"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label107)
        Me.Panel8.Controls.Add(Me.Label108)
        Me.Panel8.Controls.Add(Me.mpPoliceTotalHalfMistake)
        Me.Panel8.Controls.Add(Me.mpPoliceTranspositionMistake)
        Me.Panel8.Controls.Add(Me.mpPoliceCapitalizationMistake)
        Me.Panel8.Controls.Add(Me.Label118)
        Me.Panel8.Controls.Add(Me.Label126)
        Me.Panel8.Controls.Add(Me.mpPolicePunctuationMistake)
        Me.Panel8.Controls.Add(Me.mpPoliceSpacingMistake)
        Me.Panel8.Controls.Add(Me.Label132)
        Me.Panel8.Controls.Add(Me.Label135)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(240, 57)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(149, 127)
        Me.Panel8.TabIndex = 36
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label107.Location = New System.Drawing.Point(104, 85)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(32, 13)
        Me.Label107.TabIndex = 20
        Me.Label107.Text = "_____"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label108.Location = New System.Drawing.Point(90, 102)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(17, 19)
        Me.Label108.TabIndex = 19
        Me.Label108.Text = "="
        '
        'mpPoliceTotalHalfMistake
        '
        Me.mpPoliceTotalHalfMistake.AutoSize = True
        Me.mpPoliceTotalHalfMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalHalfMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceTotalHalfMistake.Location = New System.Drawing.Point(106, 100)
        Me.mpPoliceTotalHalfMistake.Name = "mpPoliceTotalHalfMistake"
        Me.mpPoliceTotalHalfMistake.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceTotalHalfMistake.TabIndex = 18
        Me.mpPoliceTotalHalfMistake.Text = "00"
        '
        'mpPoliceTranspositionMistake
        '
        Me.mpPoliceTranspositionMistake.AutoSize = True
        Me.mpPoliceTranspositionMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTranspositionMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceTranspositionMistake.Location = New System.Drawing.Point(106, 66)
        Me.mpPoliceTranspositionMistake.Name = "mpPoliceTranspositionMistake"
        Me.mpPoliceTranspositionMistake.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceTranspositionMistake.TabIndex = 17
        Me.mpPoliceTranspositionMistake.Text = "00"
        '
        'mpPoliceCapitalizationMistake
        '
        Me.mpPoliceCapitalizationMistake.AutoSize = True
        Me.mpPoliceCapitalizationMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceCapitalizationMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceCapitalizationMistake.Location = New System.Drawing.Point(106, 45)
        Me.mpPoliceCapitalizationMistake.Name = "mpPoliceCapitalizationMistake"
        Me.mpPoliceCapitalizationMistake.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceCapitalizationMistake.TabIndex = 16
        Me.mpPoliceCapitalizationMistake.Text = "00"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label118.Location = New System.Drawing.Point(3, 66)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(104, 19)
        Me.Label118.TabIndex = 15
        Me.Label118.Text = "Transposition :"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label126.Location = New System.Drawing.Point(3, 45)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(106, 19)
        Me.Label126.TabIndex = 14
        Me.Label126.Text = "Capitalization :"
        '
        'mpPolicePunctuationMistake
        '
        Me.mpPolicePunctuationMistake.AutoSize = True
        Me.mpPolicePunctuationMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPolicePunctuationMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPolicePunctuationMistake.Location = New System.Drawing.Point(106, 24)
        Me.mpPolicePunctuationMistake.Name = "mpPolicePunctuationMistake"
        Me.mpPolicePunctuationMistake.Size = New System.Drawing.Size(30, 23)
        Me.mpPolicePunctuationMistake.TabIndex = 13
        Me.mpPolicePunctuationMistake.Text = "00"
        '
        'mpPoliceSpacingMistake
        '
        Me.mpPoliceSpacingMistake.AutoSize = True
        Me.mpPoliceSpacingMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceSpacingMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceSpacingMistake.Location = New System.Drawing.Point(106, 3)
        Me.mpPoliceSpacingMistake.Name = "mpPoliceSpacingMistake"
        Me.mpPoliceSpacingMistake.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceSpacingMistake.TabIndex = 12
        Me.mpPoliceSpacingMistake.Text = "00"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label132.Location = New System.Drawing.Point(3, 24)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(94, 19)
        Me.Label132.TabIndex = 11
        Me.Label132.Text = "Punctuation :"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label135.Location = New System.Drawing.Point(3, 3)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(67, 19)
        Me.Label135.TabIndex = 10
        Me.Label135.Text = "Spacing :"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label136)
        Me.Panel9.Controls.Add(Me.Label137)
        Me.Panel9.Controls.Add(Me.mpPoliceTotalFullMistakes)
        Me.Panel9.Controls.Add(Me.mpPoliceExtraAddedWords)
        Me.Panel9.Controls.Add(Me.Label146)
        Me.Panel9.Controls.Add(Me.mpPoliceOmmitedWords)
        Me.Panel9.Controls.Add(Me.Label149)
        Me.Panel9.Controls.Add(Me.mpPoliceWronglyTyped)
        Me.Panel9.Controls.Add(Me.Label155)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(610, 57)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(166, 127)
        Me.Panel9.TabIndex = 37
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label136.Location = New System.Drawing.Point(120, 84)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(32, 13)
        Me.Label136.TabIndex = 23
        Me.Label136.Text = "_____"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label137.Location = New System.Drawing.Point(103, 101)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(17, 19)
        Me.Label137.TabIndex = 22
        Me.Label137.Text = "="
        '
        'mpPoliceTotalFullMistakes
        '
        Me.mpPoliceTotalFullMistakes.AutoSize = True
        Me.mpPoliceTotalFullMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceTotalFullMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceTotalFullMistakes.Location = New System.Drawing.Point(122, 99)
        Me.mpPoliceTotalFullMistakes.Name = "mpPoliceTotalFullMistakes"
        Me.mpPoliceTotalFullMistakes.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceTotalFullMistakes.TabIndex = 21
        Me.mpPoliceTotalFullMistakes.Text = "00"
        '
        'mpPoliceExtraAddedWords
        '
        Me.mpPoliceExtraAddedWords.AutoSize = True
        Me.mpPoliceExtraAddedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceExtraAddedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceExtraAddedWords.Location = New System.Drawing.Point(121, 63)
        Me.mpPoliceExtraAddedWords.Name = "mpPoliceExtraAddedWords"
        Me.mpPoliceExtraAddedWords.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceExtraAddedWords.TabIndex = 20
        Me.mpPoliceExtraAddedWords.Text = "00"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label146.Location = New System.Drawing.Point(2, 46)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(78, 38)
        Me.Label146.TabIndex = 19
        Me.Label146.Text = "Extra word" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "addition :"
        '
        'mpPoliceOmmitedWords
        '
        Me.mpPoliceOmmitedWords.AutoSize = True
        Me.mpPoliceOmmitedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceOmmitedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceOmmitedWords.Location = New System.Drawing.Point(121, 24)
        Me.mpPoliceOmmitedWords.Name = "mpPoliceOmmitedWords"
        Me.mpPoliceOmmitedWords.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceOmmitedWords.TabIndex = 18
        Me.mpPoliceOmmitedWords.Text = "00"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label149.Location = New System.Drawing.Point(2, 25)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(120, 19)
        Me.Label149.TabIndex = 17
        Me.Label149.Text = "Ommited words :"
        '
        'mpPoliceWronglyTyped
        '
        Me.mpPoliceWronglyTyped.AutoSize = True
        Me.mpPoliceWronglyTyped.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpPoliceWronglyTyped.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.mpPoliceWronglyTyped.Location = New System.Drawing.Point(121, 4)
        Me.mpPoliceWronglyTyped.Name = "mpPoliceWronglyTyped"
        Me.mpPoliceWronglyTyped.Size = New System.Drawing.Size(30, 23)
        Me.mpPoliceWronglyTyped.TabIndex = 15
        Me.mpPoliceWronglyTyped.Text = "00"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label155.Location = New System.Drawing.Point(3, 5)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(102, 19)
        Me.Label155.TabIndex = 14
        Me.Label155.Text = "Wrong Typed :"
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 1
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label157, 0, 1)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(1, 243)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(238, 62)
        Me.TableLayoutPanel31.TabIndex = 33
        '
        'Label156
        '
        Me.Label156.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(149, 3)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(86, 19)
        Me.Label156.TabIndex = 30
        Me.Label156.Text = "Net speed :"
        '
        'Label157
        '
        Me.Label157.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(24, 28)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(211, 30)
        Me.Label157.TabIndex = 31
        Me.Label157.Text = "= (Total typed word - Total Mistakes) ÷ time taken    "
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel27)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(789, 362)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "HCM/BSF/CRPF/SSB/ITBP/CISF"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel27.ColumnCount = 4
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.83871!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.35484!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.38709!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.41935!))
        Me.TableLayoutPanel27.Controls.Add(Me.bsfFinalResult, 3, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel39, 2, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel28, 3, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfMistakesConsiderForEvaluation, 1, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel32, 0, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel33, 2, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel34, 0, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfAllowedMistakes, 3, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfTotalMistakes, 1, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.Label95, 2, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label102, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label103, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfTotalTypedWords, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfTimeTaken, 3, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label116, 2, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label129, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfTestDuration, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label158, 2, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.Panel12, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Panel13, 3, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel35, 2, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfGrossSpeed, 3, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.TableLayoutPanel36, 0, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.bsfNetSpeed, 1, 5)
        Me.TableLayoutPanel27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 6
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(777, 350)
        Me.TableLayoutPanel27.TabIndex = 5
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.bsfKeystrokeCountPerHour, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.bsfTotalKeystrokeCount, 0, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(610, 29)
        Me.TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(166, 27)
        Me.TableLayoutPanel28.TabIndex = 39
        '
        'bsfKeystrokeCountPerHour
        '
        Me.bsfKeystrokeCountPerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfKeystrokeCountPerHour.AutoSize = True
        Me.bsfKeystrokeCountPerHour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfKeystrokeCountPerHour.Location = New System.Drawing.Point(44, 4)
        Me.bsfKeystrokeCountPerHour.Name = "bsfKeystrokeCountPerHour"
        Me.bsfKeystrokeCountPerHour.Size = New System.Drawing.Size(108, 18)
        Me.bsfKeystrokeCountPerHour.TabIndex = 26
        Me.bsfKeystrokeCountPerHour.Text = "(17800 per hour)"
        '
        'bsfTotalKeystrokeCount
        '
        Me.bsfTotalKeystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfTotalKeystrokeCount.AutoSize = True
        Me.bsfTotalKeystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTotalKeystrokeCount.Location = New System.Drawing.Point(3, 0)
        Me.bsfTotalKeystrokeCount.Name = "bsfTotalKeystrokeCount"
        Me.bsfTotalKeystrokeCount.Size = New System.Drawing.Size(32, 27)
        Me.bsfTotalKeystrokeCount.TabIndex = 3
        Me.bsfTotalKeystrokeCount.Text = "ksCnt"
        '
        'bsfMistakesConsiderForEvaluation
        '
        Me.bsfMistakesConsiderForEvaluation.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfMistakesConsiderForEvaluation.AutoSize = True
        Me.bsfMistakesConsiderForEvaluation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfMistakesConsiderForEvaluation.Location = New System.Drawing.Point(243, 255)
        Me.bsfMistakesConsiderForEvaluation.Name = "bsfMistakesConsiderForEvaluation"
        Me.bsfMistakesConsiderForEvaluation.Size = New System.Drawing.Size(60, 19)
        Me.bsfMistakesConsiderForEvaluation.TabIndex = 29
        Me.bsfMistakesConsiderForEvaluation.Text = "Label53"
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 1
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label42, 0, 0)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(1, 243)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 2
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(238, 44)
        Me.TableLayoutPanel32.TabIndex = 34
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(51, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(184, 14)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "= Total Mistakes - Allowed Mistakes"
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(228, 19)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Mistakes consider for evaluation :"
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 1
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label45, 0, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(390, 185)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 2
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(219, 57)
        Me.TableLayoutPanel33.TabIndex = 34
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(23, 27)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(193, 28)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "Allowed Mistakes = 5% of total typed word"
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(85, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(131, 19)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "Allowed Mistakes :"
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.ColumnCount = 1
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label75, 0, 1)
        Me.TableLayoutPanel34.Controls.Add(Me.Label77, 0, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(1, 185)
        Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 2
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(238, 57)
        Me.TableLayoutPanel34.TabIndex = 33
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(41, 27)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(194, 28)
        Me.Label75.TabIndex = 31
        Me.Label75.Text = "Total mistakes = Full Mistakes + (Half Mistakes ÷ 2)"
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(124, 3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(111, 19)
        Me.Label77.TabIndex = 21
        Me.Label77.Text = "Total Mistakes :"
        '
        'bsfAllowedMistakes
        '
        Me.bsfAllowedMistakes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfAllowedMistakes.AutoSize = True
        Me.bsfAllowedMistakes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfAllowedMistakes.Location = New System.Drawing.Point(613, 204)
        Me.bsfAllowedMistakes.Name = "bsfAllowedMistakes"
        Me.bsfAllowedMistakes.Size = New System.Drawing.Size(60, 19)
        Me.bsfAllowedMistakes.TabIndex = 28
        Me.bsfAllowedMistakes.Text = "Label53"
        '
        'bsfTotalMistakes
        '
        Me.bsfTotalMistakes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfTotalMistakes.AutoSize = True
        Me.bsfTotalMistakes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTotalMistakes.Location = New System.Drawing.Point(243, 204)
        Me.bsfTotalMistakes.Name = "bsfTotalMistakes"
        Me.bsfTotalMistakes.Size = New System.Drawing.Size(60, 19)
        Me.bsfTotalMistakes.TabIndex = 28
        Me.bsfTotalMistakes.Text = "Label53"
        '
        'Label95
        '
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(504, 111)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(102, 19)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "Full Mistakes :"
        '
        'Label102
        '
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(130, 111)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(106, 19)
        Me.Label102.TabIndex = 10
        Me.Label102.Text = "Half Mistakes :"
        '
        'Label103
        '
        Me.Label103.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(104, 33)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(132, 19)
        Me.Label103.TabIndex = 26
        Me.Label103.Text = "Total typed words :"
        '
        'bsfTotalTypedWords
        '
        Me.bsfTotalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfTotalTypedWords.AutoSize = True
        Me.bsfTotalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTotalTypedWords.Location = New System.Drawing.Point(243, 33)
        Me.bsfTotalTypedWords.Name = "bsfTotalTypedWords"
        Me.bsfTotalTypedWords.Size = New System.Drawing.Size(60, 19)
        Me.bsfTotalTypedWords.TabIndex = 27
        Me.bsfTotalTypedWords.Text = "Label53"
        '
        'bsfTimeTaken
        '
        Me.bsfTimeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfTimeTaken.AutoSize = True
        Me.bsfTimeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTimeTaken.Location = New System.Drawing.Point(613, 5)
        Me.bsfTimeTaken.Name = "bsfTimeTaken"
        Me.bsfTimeTaken.Size = New System.Drawing.Size(60, 19)
        Me.bsfTimeTaken.TabIndex = 19
        Me.bsfTimeTaken.Text = "Label58"
        '
        'Label116
        '
        Me.Label116.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(518, 5)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(88, 19)
        Me.Label116.TabIndex = 16
        Me.Label116.Text = "Time taken :"
        '
        'Label129
        '
        Me.Label129.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(132, 5)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(104, 19)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "Test Duration :"
        '
        'bsfTestDuration
        '
        Me.bsfTestDuration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfTestDuration.AutoSize = True
        Me.bsfTestDuration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTestDuration.Location = New System.Drawing.Point(243, 5)
        Me.bsfTestDuration.Name = "bsfTestDuration"
        Me.bsfTestDuration.Size = New System.Drawing.Size(60, 19)
        Me.bsfTestDuration.TabIndex = 9
        Me.bsfTestDuration.Text = "Label61"
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 1
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.Label140, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label141, 0, 1)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(390, 243)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 2
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(219, 44)
        Me.TableLayoutPanel35.TabIndex = 32
        '
        'Label140
        '
        Me.Label140.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(118, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(98, 19)
        Me.Label140.TabIndex = 30
        Me.Label140.Text = "Gross speed :"
        '
        'Label141
        '
        Me.Label141.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(43, 27)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(173, 15)
        Me.Label141.TabIndex = 31
        Me.Label141.Text = "= Total typed word ÷ time taken"
        '
        'bsfGrossSpeed
        '
        Me.bsfGrossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfGrossSpeed.AutoSize = True
        Me.bsfGrossSpeed.Location = New System.Drawing.Point(613, 255)
        Me.bsfGrossSpeed.Name = "bsfGrossSpeed"
        Me.bsfGrossSpeed.Size = New System.Drawing.Size(67, 19)
        Me.bsfGrossSpeed.TabIndex = 34
        Me.bsfGrossSpeed.Text = "38 wpm."
        '
        'bsfNetSpeed
        '
        Me.bsfNetSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfNetSpeed.AutoSize = True
        Me.bsfNetSpeed.Location = New System.Drawing.Point(243, 309)
        Me.bsfNetSpeed.Name = "bsfNetSpeed"
        Me.bsfNetSpeed.Size = New System.Drawing.Size(67, 19)
        Me.bsfNetSpeed.TabIndex = 35
        Me.bsfNetSpeed.Text = "42 wpm."
        '
        'Label158
        '
        Me.Label158.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(451, 33)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(155, 19)
        Me.Label158.TabIndex = 8
        Me.Label158.Text = "Total Keystroke count :"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label159)
        Me.Panel12.Controls.Add(Me.Label160)
        Me.Panel12.Controls.Add(Me.bsfTotalHalfMistakes)
        Me.Panel12.Controls.Add(Me.bsfTranspositionMistakes)
        Me.Panel12.Controls.Add(Me.bsfCapitalizationMistakes)
        Me.Panel12.Controls.Add(Me.Label164)
        Me.Panel12.Controls.Add(Me.Label165)
        Me.Panel12.Controls.Add(Me.bsfPunctuationMistakes)
        Me.Panel12.Controls.Add(Me.bsfSpacingMistakes)
        Me.Panel12.Controls.Add(Me.Label168)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(240, 57)
    End Sub
End Class
