Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        ssc_effectiveKSCount.Text = "Label53"
        '
        'ssc_totalMistakeKSCount
        '
        ssc_totalMistakeKSCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_totalMistakeKSCount.AutoSize = True
        ssc_totalMistakeKSCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalMistakeKSCount.Location = New System.Drawing.Point(176, 201)
        ssc_totalMistakeKSCount.Name = "ssc_totalMistakeKSCount"
        ssc_totalMistakeKSCount.Size = New System.Drawing.Size(60, 19)
        ssc_totalMistakeKSCount.TabIndex = 28
        ssc_totalMistakeKSCount.Text = "Label53"
        '
        'Label32
        '
        Label32.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(442, 111)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(102, 19)
        Label32.TabIndex = 10
        Label32.Text = "Full Mistakes :"
        '
        'Label39
        '
        Label39.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(63, 111)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(106, 19)
        Label39.TabIndex = 10
        Label39.Text = "Half Mistakes :"
        '
        'Label40
        '
        Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(37, 33)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(132, 19)
        Label40.TabIndex = 26
        Label40.Text = "Total typed words :"
        '
        'ssc_totalTypedWords
        '
        ssc_totalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_totalTypedWords.AutoSize = True
        ssc_totalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalTypedWords.Location = New System.Drawing.Point(176, 33)
        ssc_totalTypedWords.Name = "ssc_totalTypedWords"
        ssc_totalTypedWords.Size = New System.Drawing.Size(60, 19)
        ssc_totalTypedWords.TabIndex = 27
        ssc_totalTypedWords.Text = "Label53"
        '
        'ssc_timeTaken
        '
        ssc_timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_timeTaken.AutoSize = True
        ssc_timeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_timeTaken.Location = New System.Drawing.Point(551, 5)
        ssc_timeTaken.Name = "ssc_timeTaken"
        ssc_timeTaken.Size = New System.Drawing.Size(60, 19)
        ssc_timeTaken.TabIndex = 19
        ssc_timeTaken.Text = "Label58"
        '
        'Label62
        '
        Label62.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(456, 5)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(88, 19)
        Label62.TabIndex = 16
        Label62.Text = "Time taken :"
        '
        'Label71
        '
        Label71.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(65, 5)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(104, 19)
        Label71.TabIndex = 0
        Label71.Text = "Test Duration :"
        '
        'ssc_duration
        '
        ssc_duration.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_duration.AutoSize = True
        ssc_duration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_duration.Location = New System.Drawing.Point(176, 5)
        ssc_duration.Name = "ssc_duration"
        ssc_duration.Size = New System.Drawing.Size(60, 19)
        ssc_duration.TabIndex = 9
        ssc_duration.Text = "Label61"
        '
        'TableLayoutPanel19
        '
        TableLayoutPanel19.ColumnCount = 1
        TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel19.Controls.Add(Label87, 0, 0)
        TableLayoutPanel19.Controls.Add(Label88, 0, 1)
        TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel19.Location = New System.Drawing.Point(1, 294)
        TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel19.Name = "TableLayoutPanel19"
        TableLayoutPanel19.RowCount = 2
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel19.Size = New System.Drawing.Size(171, 59)
        TableLayoutPanel19.TabIndex = 32
        '
        'Label87
        '
        Label87.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(70, 3)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(98, 19)
        Label87.TabIndex = 30
        Label87.Text = "Gross speed :"
        '
        'Label88
        '
        Label88.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(22, 27)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(146, 30)
        Label88.TabIndex = 31
        Label88.Text = "= Total  Keystroke Count ÷ time taken"
        '
        'ssc_grossSpeed
        '
        ssc_grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_grossSpeed.AutoSize = True
        ssc_grossSpeed.Location = New System.Drawing.Point(176, 314)
        ssc_grossSpeed.Name = "ssc_grossSpeed"
        ssc_grossSpeed.Size = New System.Drawing.Size(67, 19)
        ssc_grossSpeed.TabIndex = 34
        ssc_grossSpeed.Text = "38 wpm."
        '
        'ssc_netSpeed
        '
        ssc_netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_netSpeed.AutoSize = True
        ssc_netSpeed.Location = New System.Drawing.Point(551, 314)
        ssc_netSpeed.Name = "ssc_netSpeed"
        ssc_netSpeed.Size = New System.Drawing.Size(67, 19)
        ssc_netSpeed.TabIndex = 35
        ssc_netSpeed.Text = "42 wpm."
        '
        'Label94
        '
        Label94.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(389, 33)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(155, 19)
        Label94.TabIndex = 8
        Label94.Text = "Total Keystroke count :"
        '
        'Panel4
        '
        Panel4.Controls.Add(ssc_totalhalfMistakeKSCount)
        Panel4.Controls.Add(ssc_transpositionMistakeKeystroke)
        Panel4.Controls.Add(ssc_capitalizationMistakeKeystroke)
        Panel4.Controls.Add(ssc_punctuationMistakeKeystroke)
        Panel4.Controls.Add(ssc_spacingMistakeKeystroke)
        Panel4.Controls.Add(Label96)
        Panel4.Controls.Add(Label97)
        Panel4.Controls.Add(ssc_totalHalfMistakeCount)
        Panel4.Controls.Add(ssc_tranpositionMistake)
        Panel4.Controls.Add(ssc_capitalizationMistake)
        Panel4.Controls.Add(Label105)
        Panel4.Controls.Add(Label106)
        Panel4.Controls.Add(ssc_punctuationMistake)
        Panel4.Controls.Add(ssc_spacingMistake)
        Panel4.Controls.Add(Label109)
        Panel4.Controls.Add(Label110)
        Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Panel4.Location = New System.Drawing.Point(173, 57)
        Panel4.Margin = New System.Windows.Forms.Padding(0)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(212, 127)
        Panel4.TabIndex = 36
        '
        'ssc_totalhalfMistakeKSCount
        '
        ssc_totalhalfMistakeKSCount.AutoSize = True
        ssc_totalhalfMistakeKSCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalhalfMistakeKSCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_totalhalfMistakeKSCount.Location = New System.Drawing.Point(134, 99)
        ssc_totalhalfMistakeKSCount.Name = "ssc_totalhalfMistakeKSCount"
        ssc_totalhalfMistakeKSCount.Size = New System.Drawing.Size(82, 23)
        ssc_totalhalfMistakeKSCount.TabIndex = 25
        ssc_totalhalfMistakeKSCount.Text = "(ks= 999)"
        '
        'ssc_transpositionMistakeKeystroke
        '
        ssc_transpositionMistakeKeystroke.AutoSize = True
        ssc_transpositionMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_transpositionMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_transpositionMistakeKeystroke.Location = New System.Drawing.Point(134, 64)
        ssc_transpositionMistakeKeystroke.Name = "ssc_transpositionMistakeKeystroke"
        ssc_transpositionMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_transpositionMistakeKeystroke.TabIndex = 24
        ssc_transpositionMistakeKeystroke.Text = "(ks= 999)"
        '
        'ssc_capitalizationMistakeKeystroke
        '
        ssc_capitalizationMistakeKeystroke.AutoSize = True
        ssc_capitalizationMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_capitalizationMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_capitalizationMistakeKeystroke.Location = New System.Drawing.Point(134, 44)
        ssc_capitalizationMistakeKeystroke.Name = "ssc_capitalizationMistakeKeystroke"
        ssc_capitalizationMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_capitalizationMistakeKeystroke.TabIndex = 23
        ssc_capitalizationMistakeKeystroke.Text = "(ks= 999)"
        '
        'ssc_punctuationMistakeKeystroke
        '
        ssc_punctuationMistakeKeystroke.AutoSize = True
        ssc_punctuationMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_punctuationMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_punctuationMistakeKeystroke.Location = New System.Drawing.Point(134, 23)
        ssc_punctuationMistakeKeystroke.Name = "ssc_punctuationMistakeKeystroke"
        ssc_punctuationMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_punctuationMistakeKeystroke.TabIndex = 22
        ssc_punctuationMistakeKeystroke.Text = "(ks= 999)"
        '
        'ssc_spacingMistakeKeystroke
        '
        ssc_spacingMistakeKeystroke.AutoSize = True
        ssc_spacingMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_spacingMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_spacingMistakeKeystroke.Location = New System.Drawing.Point(134, 4)
        ssc_spacingMistakeKeystroke.Name = "ssc_spacingMistakeKeystroke"
        ssc_spacingMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_spacingMistakeKeystroke.TabIndex = 21
        ssc_spacingMistakeKeystroke.Text = "(ks= 999)"
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label96.Location = New System.Drawing.Point(100, 85)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(112, 13)
        Label96.TabIndex = 20
        Label96.Text = "_____________________"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label97.Location = New System.Drawing.Point(87, 102)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(17, 19)
        Label97.TabIndex = 19
        Label97.Text = "="
        '
        'ssc_totalHalfMistakeCount
        '
        ssc_totalHalfMistakeCount.AutoSize = True
        ssc_totalHalfMistakeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalHalfMistakeCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_totalHalfMistakeCount.Location = New System.Drawing.Point(103, 100)
        ssc_totalHalfMistakeCount.Name = "ssc_totalHalfMistakeCount"
        ssc_totalHalfMistakeCount.Size = New System.Drawing.Size(30, 23)
        ssc_totalHalfMistakeCount.TabIndex = 18
        ssc_totalHalfMistakeCount.Text = "00"
        '
        'ssc_tranpositionMistake
        '
        ssc_tranpositionMistake.AutoSize = True
        ssc_tranpositionMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_tranpositionMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_tranpositionMistake.Location = New System.Drawing.Point(103, 66)
        ssc_tranpositionMistake.Name = "ssc_tranpositionMistake"
        ssc_tranpositionMistake.Size = New System.Drawing.Size(30, 23)
        ssc_tranpositionMistake.TabIndex = 17
        ssc_tranpositionMistake.Text = "00"
        '
        'ssc_capitalizationMistake
        '
        ssc_capitalizationMistake.AutoSize = True
        ssc_capitalizationMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_capitalizationMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_capitalizationMistake.Location = New System.Drawing.Point(103, 45)
        ssc_capitalizationMistake.Name = "ssc_capitalizationMistake"
        ssc_capitalizationMistake.Size = New System.Drawing.Size(30, 23)
        ssc_capitalizationMistake.TabIndex = 16
        ssc_capitalizationMistake.Text = "00"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label105.Location = New System.Drawing.Point(3, 66)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(104, 19)
        Label105.TabIndex = 15
        Label105.Text = "Transposition :"
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label106.Location = New System.Drawing.Point(3, 45)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(106, 19)
        Label106.TabIndex = 14
        Label106.Text = "Capitalization :"
        '
        'ssc_punctuationMistake
        '
        ssc_punctuationMistake.AutoSize = True
        ssc_punctuationMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_punctuationMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_punctuationMistake.Location = New System.Drawing.Point(103, 24)
        ssc_punctuationMistake.Name = "ssc_punctuationMistake"
        ssc_punctuationMistake.Size = New System.Drawing.Size(30, 23)
        ssc_punctuationMistake.TabIndex = 13
        ssc_punctuationMistake.Text = "00"
        '
        'ssc_spacingMistake
        '
        ssc_spacingMistake.AutoSize = True
        ssc_spacingMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_spacingMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_spacingMistake.Location = New System.Drawing.Point(103, 3)
        ssc_spacingMistake.Name = "ssc_spacingMistake"
        ssc_spacingMistake.Size = New System.Drawing.Size(30, 23)
        ssc_spacingMistake.TabIndex = 12
        ssc_spacingMistake.Text = "00"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label109.Location = New System.Drawing.Point(3, 24)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(94, 19)
        Label109.TabIndex = 11
        Label109.Text = "Punctuation :"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label110.Location = New System.Drawing.Point(3, 3)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(67, 19)
        Label110.TabIndex = 10
        Label110.Text = "Spacing :"
        '
        'Panel5
        '
        Panel5.Controls.Add(ssc_totalFullMistakeKSCount)
        Panel5.Controls.Add(ssc_extraWordAdditionMistakeKeystroke)
        Panel5.Controls.Add(ssc_ommitedWordMistakeKeystroke)
        Panel5.Controls.Add(ssc_wrongTypedMistakeKeystroke)
        Panel5.Controls.Add(Label111)
        Panel5.Controls.Add(Label112)
        Panel5.Controls.Add(ssc_totalFullMistakeCount)
        Panel5.Controls.Add(ssc_extraWordAdditionMistake)
        Panel5.Controls.Add(Label115)
        Panel5.Controls.Add(ssc_ommitedWordMistake)
        Panel5.Controls.Add(Label117)
        Panel5.Controls.Add(ssc_wrongTypedMistake)
        Panel5.Controls.Add(Label119)
        Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Panel5.Location = New System.Drawing.Point(548, 57)
        Panel5.Margin = New System.Windows.Forms.Padding(0)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(228, 127)
        Panel5.TabIndex = 37
        '
        'ssc_totalFullMistakeKSCount
        '
        ssc_totalFullMistakeKSCount.AutoSize = True
        ssc_totalFullMistakeKSCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalFullMistakeKSCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_totalFullMistakeKSCount.Location = New System.Drawing.Point(147, 97)
        ssc_totalFullMistakeKSCount.Name = "ssc_totalFullMistakeKSCount"
        ssc_totalFullMistakeKSCount.Size = New System.Drawing.Size(82, 23)
        ssc_totalFullMistakeKSCount.TabIndex = 27
        ssc_totalFullMistakeKSCount.Text = "(ks= 999)"
        '
        'ssc_extraWordAdditionMistakeKeystroke
        '
        ssc_extraWordAdditionMistakeKeystroke.AutoSize = True
        ssc_extraWordAdditionMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_extraWordAdditionMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_extraWordAdditionMistakeKeystroke.Location = New System.Drawing.Point(146, 63)
        ssc_extraWordAdditionMistakeKeystroke.Name = "ssc_extraWordAdditionMistakeKeystroke"
        ssc_extraWordAdditionMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_extraWordAdditionMistakeKeystroke.TabIndex = 26
        ssc_extraWordAdditionMistakeKeystroke.Text = "(ks= 999)"
        '
        'ssc_ommitedWordMistakeKeystroke
        '
        ssc_ommitedWordMistakeKeystroke.AutoSize = True
        ssc_ommitedWordMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_ommitedWordMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_ommitedWordMistakeKeystroke.Location = New System.Drawing.Point(146, 24)
        ssc_ommitedWordMistakeKeystroke.Name = "ssc_ommitedWordMistakeKeystroke"
        ssc_ommitedWordMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_ommitedWordMistakeKeystroke.TabIndex = 25
        ssc_ommitedWordMistakeKeystroke.Text = "(ks= 999)"
        '
        'ssc_wrongTypedMistakeKeystroke
        '
        ssc_wrongTypedMistakeKeystroke.AutoSize = True
        ssc_wrongTypedMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_wrongTypedMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_wrongTypedMistakeKeystroke.Location = New System.Drawing.Point(146, 4)
        ssc_wrongTypedMistakeKeystroke.Name = "ssc_wrongTypedMistakeKeystroke"
        ssc_wrongTypedMistakeKeystroke.Size = New System.Drawing.Size(82, 23)
        ssc_wrongTypedMistakeKeystroke.TabIndex = 24
        ssc_wrongTypedMistakeKeystroke.Text = "(ks= 999)"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label111.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label111.Location = New System.Drawing.Point(116, 84)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(112, 13)
        Label111.TabIndex = 23
        Label111.Text = "_____________________"
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label112.Location = New System.Drawing.Point(103, 101)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(17, 19)
        Label112.TabIndex = 22
        Label112.Text = "="
        '
        'ssc_totalFullMistakeCount
        '
        ssc_totalFullMistakeCount.AutoSize = True
        ssc_totalFullMistakeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_totalFullMistakeCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_totalFullMistakeCount.Location = New System.Drawing.Point(118, 99)
        ssc_totalFullMistakeCount.Name = "ssc_totalFullMistakeCount"
        ssc_totalFullMistakeCount.Size = New System.Drawing.Size(30, 23)
        ssc_totalFullMistakeCount.TabIndex = 21
        ssc_totalFullMistakeCount.Text = "00"
        '
        'ssc_extraWordAdditionMistake
        '
        ssc_extraWordAdditionMistake.AutoSize = True
        ssc_extraWordAdditionMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_extraWordAdditionMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_extraWordAdditionMistake.Location = New System.Drawing.Point(117, 63)
        ssc_extraWordAdditionMistake.Name = "ssc_extraWordAdditionMistake"
        ssc_extraWordAdditionMistake.Size = New System.Drawing.Size(30, 23)
        ssc_extraWordAdditionMistake.TabIndex = 20
        ssc_extraWordAdditionMistake.Text = "00"
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label115.Location = New System.Drawing.Point(2, 46)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(78, 38)
        Label115.TabIndex = 19
        Label115.Text = "Extra word" & vbCrLf & "addition :"
        '
        'ssc_ommitedWordMistake
        '
        ssc_ommitedWordMistake.AutoSize = True
        ssc_ommitedWordMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_ommitedWordMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_ommitedWordMistake.Location = New System.Drawing.Point(117, 24)
        ssc_ommitedWordMistake.Name = "ssc_ommitedWordMistake"
        ssc_ommitedWordMistake.Size = New System.Drawing.Size(30, 23)
        ssc_ommitedWordMistake.TabIndex = 18
        ssc_ommitedWordMistake.Text = "00"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label117.Location = New System.Drawing.Point(2, 25)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(120, 19)
        Label117.TabIndex = 17
        Label117.Text = "Ommited words :"
        '
        'ssc_wrongTypedMistake
        '
        ssc_wrongTypedMistake.AutoSize = True
        ssc_wrongTypedMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_wrongTypedMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        ssc_wrongTypedMistake.Location = New System.Drawing.Point(117, 4)
        ssc_wrongTypedMistake.Name = "ssc_wrongTypedMistake"
        ssc_wrongTypedMistake.Size = New System.Drawing.Size(30, 23)
        ssc_wrongTypedMistake.TabIndex = 15
        ssc_wrongTypedMistake.Text = "00"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label119.Location = New System.Drawing.Point(3, 5)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(102, 19)
        Label119.TabIndex = 14
        Label119.Text = "Wrong Typed :"
        '
        'TableLayoutPanel20
        '
        TableLayoutPanel20.ColumnCount = 1
        TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel20.Controls.Add(Label120, 0, 0)
        TableLayoutPanel20.Controls.Add(Label121, 0, 1)
        TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Top
        TableLayoutPanel20.Location = New System.Drawing.Point(386, 294)
        TableLayoutPanel20.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel20.Name = "TableLayoutPanel20"
        TableLayoutPanel20.RowCount = 2
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        TableLayoutPanel20.Size = New System.Drawing.Size(161, 59)
        TableLayoutPanel20.TabIndex = 33
        '
        'Label120
        '
        Label120.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(72, 3)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(86, 19)
        Label120.TabIndex = 30
        Label120.Text = "Net speed :"
        '
        'Label121
        '
        Label121.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New System.Drawing.Point(5, 27)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(153, 30)
        Label121.TabIndex = 31
        Label121.Text = "= (Effective Keystroke Count ÷ 5) ÷ time taken"
        '
        'TableLayoutPanel14
        '
        TableLayoutPanel14.ColumnCount = 2
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.57143!))
        TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.42857!))
        TableLayoutPanel14.Controls.Add(ssc_keystrokeCountPerHour, 1, 0)
        TableLayoutPanel14.Controls.Add(ssc_keystrokeCount, 0, 0)
        TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel14.Location = New System.Drawing.Point(548, 29)
        TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel14.Name = "TableLayoutPanel14"
        TableLayoutPanel14.RowCount = 1
        TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel14.Size = New System.Drawing.Size(228, 27)
        TableLayoutPanel14.TabIndex = 38
        '
        'ssc_keystrokeCountPerHour
        '
        ssc_keystrokeCountPerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_keystrokeCountPerHour.AutoSize = True
        ssc_keystrokeCountPerHour.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_keystrokeCountPerHour.Location = New System.Drawing.Point(68, 4)
        ssc_keystrokeCountPerHour.Name = "ssc_keystrokeCountPerHour"
        ssc_keystrokeCountPerHour.Size = New System.Drawing.Size(117, 19)
        ssc_keystrokeCountPerHour.TabIndex = 26
        ssc_keystrokeCountPerHour.Text = "(17800 per hour)"
        '
        'ssc_keystrokeCount
        '
        ssc_keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        ssc_keystrokeCount.AutoSize = True
        ssc_keystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ssc_keystrokeCount.Location = New System.Drawing.Point(3, 0)
        ssc_keystrokeCount.Name = "ssc_keystrokeCount"
        ssc_keystrokeCount.Size = New System.Drawing.Size(55, 27)
        ssc_keystrokeCount.TabIndex = 3
        ssc_keystrokeCount.Text = "keyCount"
        '
        'TabPage3
        '
        TabPage3.Controls.Add(TableLayoutPanel10)
        TabPage3.Location = New System.Drawing.Point(4, 28)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New System.Windows.Forms.Padding(3)
        TabPage3.Size = New System.Drawing.Size(789, 362)
        TabPage3.TabIndex = 2
        TabPage3.Text = "RRB Pattern"
        TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        TableLayoutPanel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        TableLayoutPanel10.ColumnCount = 4
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.83871!))
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.35484!))
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.38709!))
        TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.41935!))
        TableLayoutPanel10.Controls.Add(rrbFinalResult, 3, 5)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel38, 2, 5)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel15, 3, 1)
        TableLayoutPanel10.Controls.Add(rrb_mistakeConsiderForEvaluation, 1, 4)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel17, 0, 4)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel16, 2, 3)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel3, 0, 3)
        TableLayoutPanel10.Controls.Add(rrb_allowedMistake, 3, 3)
        TableLayoutPanel10.Controls.Add(rrb_TotalMistake, 1, 3)
        TableLayoutPanel10.Controls.Add(Label48, 2, 2)
        TableLayoutPanel10.Controls.Add(Label46, 0, 2)
        TableLayoutPanel10.Controls.Add(Label52, 0, 1)
        TableLayoutPanel10.Controls.Add(rrb_totalTypedWords, 1, 1)
        TableLayoutPanel10.Controls.Add(rrb_timeTaken, 3, 0)
        TableLayoutPanel10.Controls.Add(Label59, 2, 0)
        TableLayoutPanel10.Controls.Add(Label60, 0, 0)
        TableLayoutPanel10.Controls.Add(rrb_duration, 1, 0)
        TableLayoutPanel10.Controls.Add(Label47, 2, 1)
        TableLayoutPanel10.Controls.Add(Panel10, 1, 2)
        TableLayoutPanel10.Controls.Add(Panel11, 3, 2)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel11, 2, 4)
        TableLayoutPanel10.Controls.Add(rrb_grossSpeed, 3, 4)
        TableLayoutPanel10.Controls.Add(TableLayoutPanel18, 0, 5)
        TableLayoutPanel10.Controls.Add(rrb_netSpeed, 1, 5)
        TableLayoutPanel10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TableLayoutPanel10.Location = New System.Drawing.Point(6, 7)
        TableLayoutPanel10.Name = "TableLayoutPanel10"
        TableLayoutPanel10.RowCount = 6
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel10.Size = New System.Drawing.Size(777, 350)
        TableLayoutPanel10.TabIndex = 4
        '
        'TableLayoutPanel15
        '
        TableLayoutPanel15.ColumnCount = 2
        TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.0!))
        TableLayoutPanel15.Controls.Add(rrb_keystrokeCountPerHour, 1, 0)
        TableLayoutPanel15.Controls.Add(rrb_keystrokeCount, 0, 0)
        TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel15.Location = New System.Drawing.Point(610, 29)
        TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel15.Name = "TableLayoutPanel15"
        TableLayoutPanel15.RowCount = 1
        TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel15.Size = New System.Drawing.Size(166, 27)
        TableLayoutPanel15.TabIndex = 39
        '
        'rrb_keystrokeCountPerHour
        '
        rrb_keystrokeCountPerHour.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_keystrokeCountPerHour.AutoSize = True
        rrb_keystrokeCountPerHour.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_keystrokeCountPerHour.Location = New System.Drawing.Point(44, 4)
        rrb_keystrokeCountPerHour.Name = "rrb_keystrokeCountPerHour"
        rrb_keystrokeCountPerHour.Size = New System.Drawing.Size(108, 18)
        rrb_keystrokeCountPerHour.TabIndex = 26
        rrb_keystrokeCountPerHour.Text = "(17800 per hour)"
        '
        'rrb_keystrokeCount
        '
        rrb_keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_keystrokeCount.AutoSize = True
        rrb_keystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_keystrokeCount.Location = New System.Drawing.Point(3, 0)
        rrb_keystrokeCount.Name = "rrb_keystrokeCount"
        rrb_keystrokeCount.Size = New System.Drawing.Size(32, 27)
        rrb_keystrokeCount.TabIndex = 3
        rrb_keystrokeCount.Text = "ksCnt"
        '
        'rrb_mistakeConsiderForEvaluation
        '
        rrb_mistakeConsiderForEvaluation.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_mistakeConsiderForEvaluation.AutoSize = True
        rrb_mistakeConsiderForEvaluation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_mistakeConsiderForEvaluation.Location = New System.Drawing.Point(243, 255)
        rrb_mistakeConsiderForEvaluation.Name = "rrb_mistakeConsiderForEvaluation"
        rrb_mistakeConsiderForEvaluation.Size = New System.Drawing.Size(60, 19)
        rrb_mistakeConsiderForEvaluation.TabIndex = 29
        rrb_mistakeConsiderForEvaluation.Text = "Label53"
        '
        'TableLayoutPanel17
        '
        TableLayoutPanel17.ColumnCount = 1
        TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel17.Controls.Add(Label81, 0, 1)
        TableLayoutPanel17.Controls.Add(Label83, 0, 0)
        TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel17.Location = New System.Drawing.Point(1, 243)
        TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel17.Name = "TableLayoutPanel17"
        TableLayoutPanel17.RowCount = 2
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel17.Size = New System.Drawing.Size(238, 44)
        TableLayoutPanel17.TabIndex = 34
        '
        'Label81
        '
        Label81.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(51, 28)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(184, 14)
        Label81.TabIndex = 31
        Label81.Text = "= Total Mistakes - Allowed Mistakes"
        '
        'Label83
        '
        Label83.Anchor = System.Windows.Forms.AnchorStyles.None
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(5, 3)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(228, 19)
        Label83.TabIndex = 21
        Label83.Text = "Mistakes consider for evaluation :"
        '
        'TableLayoutPanel16
        '
        TableLayoutPanel16.ColumnCount = 1
        TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel16.Controls.Add(Label76, 0, 1)
        TableLayoutPanel16.Controls.Add(Label67, 0, 0)
        TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel16.Location = New System.Drawing.Point(390, 185)
        TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel16.Name = "TableLayoutPanel16"
        TableLayoutPanel16.RowCount = 2
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel16.Size = New System.Drawing.Size(219, 57)
        TableLayoutPanel16.TabIndex = 34
        '
        'Label76
        '
        Label76.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(23, 27)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(193, 28)
        Label76.TabIndex = 31
        Label76.Text = "Allowed Mistakes = 5% of total typed word"
        '
        'Label67
        '
        Label67.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(85, 3)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(131, 19)
        Label67.TabIndex = 21
        Label67.Text = "Allowed Mistakes :"
        '
        'TableLayoutPanel3
        '
        TableLayoutPanel3.ColumnCount = 1
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel3.Controls.Add(Label79, 0, 1)
        TableLayoutPanel3.Controls.Add(Label61, 0, 0)
        TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel3.Location = New System.Drawing.Point(1, 185)
        TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 2
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel3.Size = New System.Drawing.Size(238, 57)
        TableLayoutPanel3.TabIndex = 33
        '
        'Label79
        '
        Label79.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(41, 27)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(194, 28)
        Label79.TabIndex = 31
        Label79.Text = "Total mistakes = Full Mistakes + (Half Mistakes ÷ 2)"
        '
        'Label61
        '
        Label61.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(124, 3)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(111, 19)
        Label61.TabIndex = 21
        Label61.Text = "Total Mistakes :"
        '
        'rrb_allowedMistake
        '
        rrb_allowedMistake.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_allowedMistake.AutoSize = True
        rrb_allowedMistake.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_allowedMistake.Location = New System.Drawing.Point(613, 204)
        rrb_allowedMistake.Name = "rrb_allowedMistake"
        rrb_allowedMistake.Size = New System.Drawing.Size(60, 19)
        rrb_allowedMistake.TabIndex = 28
        rrb_allowedMistake.Text = "Label53"
        '
        'rrb_TotalMistake
        '
        rrb_TotalMistake.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_TotalMistake.AutoSize = True
        rrb_TotalMistake.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_TotalMistake.Location = New System.Drawing.Point(243, 204)
        rrb_TotalMistake.Name = "rrb_TotalMistake"
        rrb_TotalMistake.Size = New System.Drawing.Size(60, 19)
        rrb_TotalMistake.TabIndex = 28
        rrb_TotalMistake.Text = "Label53"
        '
        'Label48
        '
        Label48.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.Location = New System.Drawing.Point(504, 111)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(102, 19)
        Label48.TabIndex = 10
        Label48.Text = "Full Mistakes :"
        '
        'Label46
        '
        Label46.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(130, 111)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(106, 19)
        Label46.TabIndex = 10
        Label46.Text = "Half Mistakes :"
        '
        'Label52
        '
        Label52.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(104, 33)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(132, 19)
        Label52.TabIndex = 26
        Label52.Text = "Total typed words :"
        '
        'rrb_totalTypedWords
        '
        rrb_totalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        rrb_totalTypedWords.AutoSize = True
        rrb_totalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_totalTypedWords.Location = New System.Drawing.Point(243, 33)
        rrb_totalTypedWords.Name = "rrb_totalTypedWords"
        rrb_totalTypedWords.Size = New System.Drawing.Size(60, 19)
        rrb_totalTypedWords.TabIndex = 27
        rrb_totalTypedWords.Text = "Label53"
        '
        'Label47
        '
        Label47.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.Location = New System.Drawing.Point(451, 33)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(155, 19)
        Label47.TabIndex = 8
        Label47.Text = "Total Keystroke count :"
        '
        'Panel10
        '
        Panel10.Controls.Add(Label64)
        Panel10.Controls.Add(Label63)
        Panel10.Controls.Add(rrb_totalHalfMistakes)
        Panel10.Controls.Add(rrb_transpositionMistakes)
        Panel10.Controls.Add(rrb_capitalizationMistakes)
        Panel10.Controls.Add(Label54)
        Panel10.Controls.Add(Label55)
        Panel10.Controls.Add(rrb_punctuationMistakes)
        Panel10.Controls.Add(rrb_spacingMistakes)
        Panel10.Controls.Add(Label50)
        Panel10.Controls.Add(Label53)
        Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Panel10.Location = New System.Drawing.Point(240, 57)
        Panel10.Margin = New System.Windows.Forms.Padding(0)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(149, 127)
        Panel10.TabIndex = 36
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label64.Location = New System.Drawing.Point(104, 85)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(32, 13)
        Label64.TabIndex = 20
        Label64.Text = "_____"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label63.Location = New System.Drawing.Point(90, 102)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(17, 19)
        Label63.TabIndex = 19
        Label63.Text = "="
        '
        'rrb_totalHalfMistakes
        '
        rrb_totalHalfMistakes.AutoSize = True
        rrb_totalHalfMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_totalHalfMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_totalHalfMistakes.Location = New System.Drawing.Point(106, 100)
        rrb_totalHalfMistakes.Name = "rrb_totalHalfMistakes"
        rrb_totalHalfMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_totalHalfMistakes.TabIndex = 18
        rrb_totalHalfMistakes.Text = "00"
        '
        'rrb_transpositionMistakes
        '
        rrb_transpositionMistakes.AutoSize = True
        rrb_transpositionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_transpositionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_transpositionMistakes.Location = New System.Drawing.Point(106, 66)
        rrb_transpositionMistakes.Name = "rrb_transpositionMistakes"
        rrb_transpositionMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_transpositionMistakes.TabIndex = 17
        rrb_transpositionMistakes.Text = "00"
        '
        'rrb_capitalizationMistakes
        '
        rrb_capitalizationMistakes.AutoSize = True
        rrb_capitalizationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_capitalizationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_capitalizationMistakes.Location = New System.Drawing.Point(106, 45)
        rrb_capitalizationMistakes.Name = "rrb_capitalizationMistakes"
        rrb_capitalizationMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_capitalizationMistakes.TabIndex = 16
        rrb_capitalizationMistakes.Text = "00"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label54.Location = New System.Drawing.Point(3, 66)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(104, 19)
        Label54.TabIndex = 15
        Label54.Text = "Transposition :"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label55.Location = New System.Drawing.Point(3, 45)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(106, 19)
        Label55.TabIndex = 14
        Label55.Text = "Capitalization :"
        '
        'rrb_punctuationMistakes
        '
        rrb_punctuationMistakes.AutoSize = True
        rrb_punctuationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_punctuationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_punctuationMistakes.Location = New System.Drawing.Point(106, 24)
        rrb_punctuationMistakes.Name = "rrb_punctuationMistakes"
        rrb_punctuationMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_punctuationMistakes.TabIndex = 13
        rrb_punctuationMistakes.Text = "00"
        '
        'rrb_spacingMistakes
        '
        rrb_spacingMistakes.AutoSize = True
        rrb_spacingMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_spacingMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_spacingMistakes.Location = New System.Drawing.Point(106, 3)
        rrb_spacingMistakes.Name = "rrb_spacingMistakes"
        rrb_spacingMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_spacingMistakes.TabIndex = 12
        rrb_spacingMistakes.Text = "00"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label50.Location = New System.Drawing.Point(3, 24)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(94, 19)
        Label50.TabIndex = 11
        Label50.Text = "Punctuation :"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label53.Location = New System.Drawing.Point(3, 3)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(67, 19)
        Label53.TabIndex = 10
        Label53.Text = "Spacing :"
        '
        'Panel11
        '
        Panel11.Controls.Add(Label65)
        Panel11.Controls.Add(Label66)
        Panel11.Controls.Add(rrb_totalFullMistakes)
        Panel11.Controls.Add(rrb_extraWordMistakes)
        Panel11.Controls.Add(Label58)
        Panel11.Controls.Add(rrb_ommitedWordMistakes)
        Panel11.Controls.Add(Label57)
        Panel11.Controls.Add(rrb_wrongTypedMistakes)
        Panel11.Controls.Add(Label56)
        Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Panel11.Location = New System.Drawing.Point(610, 57)
        Panel11.Margin = New System.Windows.Forms.Padding(0)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(166, 127)
        Panel11.TabIndex = 37
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label65.Location = New System.Drawing.Point(120, 84)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(32, 13)
        Label65.TabIndex = 23
        Label65.Text = "_____"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Label66.Location = New System.Drawing.Point(103, 101)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(17, 19)
        Label66.TabIndex = 22
        Label66.Text = "="
        '
        'rrb_totalFullMistakes
        '
        rrb_totalFullMistakes.AutoSize = True
        rrb_totalFullMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_totalFullMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_totalFullMistakes.Location = New System.Drawing.Point(122, 99)
        rrb_totalFullMistakes.Name = "rrb_totalFullMistakes"
        rrb_totalFullMistakes.Size = New System.Drawing.Size(30, 23)
        rrb_totalFullMistakes.TabIndex = 21
        rrb_totalFullMistakes.Text = "00"
        '
        'rrb_extraWordMistakes
        '
        rrb_extraWordMistakes.AutoSize = True
        rrb_extraWordMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rrb_extraWordMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        rrb_extraWordMistakes.Location = New System.Drawing.Point(121, 63)
        rrb_extraWordMistakes.Name = "rrb_extraWordMistakes"
        rrb_extraWordMistakes.Size = New System.Drawing.Size(30, 23)
    End Sub

#End Region

End Class
