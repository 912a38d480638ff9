Partial Class allInOneResult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(allInOneResult))
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(149, 127)
        Me.Panel12.TabIndex = 36
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label159.Location = New System.Drawing.Point(104, 85)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(32, 13)
        Me.Label159.TabIndex = 20
        Me.Label159.Text = "_____"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label160.Location = New System.Drawing.Point(90, 102)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(17, 19)
        Me.Label160.TabIndex = 19
        Me.Label160.Text = "="
        '
        'bsfTotalHalfMistakes
        '
        Me.bsfTotalHalfMistakes.AutoSize = True
        Me.bsfTotalHalfMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTotalHalfMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfTotalHalfMistakes.Location = New System.Drawing.Point(106, 100)
        Me.bsfTotalHalfMistakes.Name = "bsfTotalHalfMistakes"
        Me.bsfTotalHalfMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfTotalHalfMistakes.TabIndex = 18
        Me.bsfTotalHalfMistakes.Text = "00"
        '
        'bsfTranspositionMistakes
        '
        Me.bsfTranspositionMistakes.AutoSize = True
        Me.bsfTranspositionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTranspositionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfTranspositionMistakes.Location = New System.Drawing.Point(106, 66)
        Me.bsfTranspositionMistakes.Name = "bsfTranspositionMistakes"
        Me.bsfTranspositionMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfTranspositionMistakes.TabIndex = 17
        Me.bsfTranspositionMistakes.Text = "00"
        '
        'bsfCapitalizationMistakes
        '
        Me.bsfCapitalizationMistakes.AutoSize = True
        Me.bsfCapitalizationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfCapitalizationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfCapitalizationMistakes.Location = New System.Drawing.Point(106, 45)
        Me.bsfCapitalizationMistakes.Name = "bsfCapitalizationMistakes"
        Me.bsfCapitalizationMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfCapitalizationMistakes.TabIndex = 16
        Me.bsfCapitalizationMistakes.Text = "00"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label164.Location = New System.Drawing.Point(3, 66)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(104, 19)
        Me.Label164.TabIndex = 15
        Me.Label164.Text = "Transposition :"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label165.Location = New System.Drawing.Point(3, 45)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(106, 19)
        Me.Label165.TabIndex = 14
        Me.Label165.Text = "Capitalization :"
        '
        'bsfPunctuationMistakes
        '
        Me.bsfPunctuationMistakes.AutoSize = True
        Me.bsfPunctuationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfPunctuationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfPunctuationMistakes.Location = New System.Drawing.Point(106, 24)
        Me.bsfPunctuationMistakes.Name = "bsfPunctuationMistakes"
        Me.bsfPunctuationMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfPunctuationMistakes.TabIndex = 13
        Me.bsfPunctuationMistakes.Text = "00"
        '
        'bsfSpacingMistakes
        '
        Me.bsfSpacingMistakes.AutoSize = True
        Me.bsfSpacingMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfSpacingMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfSpacingMistakes.Location = New System.Drawing.Point(106, 3)
        Me.bsfSpacingMistakes.Name = "bsfSpacingMistakes"
        Me.bsfSpacingMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfSpacingMistakes.TabIndex = 12
        Me.bsfSpacingMistakes.Text = "00"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label168.Location = New System.Drawing.Point(3, 24)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(94, 19)
        Me.Label168.TabIndex = 11
        Me.Label168.Text = "Punctuation :"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label169.Location = New System.Drawing.Point(3, 3)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(67, 19)
        Me.Label169.TabIndex = 10
        Me.Label169.Text = "Spacing :"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label170)
        Me.Panel13.Controls.Add(Me.Label171)
        Me.Panel13.Controls.Add(Me.bsfTotalFullMistakes)
        Me.Panel13.Controls.Add(Me.bsfExtraAddedWords)
        Me.Panel13.Controls.Add(Me.Label174)
        Me.Panel13.Controls.Add(Me.bsfOmmitedWords)
        Me.Panel13.Controls.Add(Me.Label176)
        Me.Panel13.Controls.Add(Me.bsfWronglyTypedWords)
        Me.Panel13.Controls.Add(Me.Label178)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(610, 57)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(166, 127)
        Me.Panel13.TabIndex = 37
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label170.Location = New System.Drawing.Point(120, 84)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(32, 13)
        Me.Label170.TabIndex = 23
        Me.Label170.Text = "_____"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label171.Location = New System.Drawing.Point(103, 101)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(17, 19)
        Me.Label171.TabIndex = 22
        Me.Label171.Text = "="
        '
        'bsfTotalFullMistakes
        '
        Me.bsfTotalFullMistakes.AutoSize = True
        Me.bsfTotalFullMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfTotalFullMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfTotalFullMistakes.Location = New System.Drawing.Point(122, 99)
        Me.bsfTotalFullMistakes.Name = "bsfTotalFullMistakes"
        Me.bsfTotalFullMistakes.Size = New System.Drawing.Size(30, 23)
        Me.bsfTotalFullMistakes.TabIndex = 21
        Me.bsfTotalFullMistakes.Text = "00"
        '
        'bsfExtraAddedWords
        '
        Me.bsfExtraAddedWords.AutoSize = True
        Me.bsfExtraAddedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfExtraAddedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfExtraAddedWords.Location = New System.Drawing.Point(121, 63)
        Me.bsfExtraAddedWords.Name = "bsfExtraAddedWords"
        Me.bsfExtraAddedWords.Size = New System.Drawing.Size(30, 23)
        Me.bsfExtraAddedWords.TabIndex = 20
        Me.bsfExtraAddedWords.Text = "00"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label174.Location = New System.Drawing.Point(2, 46)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(78, 38)
        Me.Label174.TabIndex = 19
        Me.Label174.Text = "Extra word" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "addition :"
        '
        'bsfOmmitedWords
        '
        Me.bsfOmmitedWords.AutoSize = True
        Me.bsfOmmitedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfOmmitedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfOmmitedWords.Location = New System.Drawing.Point(121, 24)
        Me.bsfOmmitedWords.Name = "bsfOmmitedWords"
        Me.bsfOmmitedWords.Size = New System.Drawing.Size(30, 23)
        Me.bsfOmmitedWords.TabIndex = 18
        Me.bsfOmmitedWords.Text = "00"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label176.Location = New System.Drawing.Point(2, 25)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(120, 19)
        Me.Label176.TabIndex = 17
        Me.Label176.Text = "Ommited words :"
        '
        'bsfWronglyTypedWords
        '
        Me.bsfWronglyTypedWords.AutoSize = True
        Me.bsfWronglyTypedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsfWronglyTypedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bsfWronglyTypedWords.Location = New System.Drawing.Point(121, 4)
        Me.bsfWronglyTypedWords.Name = "bsfWronglyTypedWords"
        Me.bsfWronglyTypedWords.Size = New System.Drawing.Size(30, 23)
        Me.bsfWronglyTypedWords.TabIndex = 15
        Me.bsfWronglyTypedWords.Text = "00"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label178.Location = New System.Drawing.Point(3, 5)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(102, 19)
        Me.Label178.TabIndex = 14
        Me.Label178.Text = "Wrong Typed :"
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.ColumnCount = 1
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.Label179, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label180, 0, 1)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(1, 288)
        Me.TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 2
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(238, 62)
        Me.TableLayoutPanel36.TabIndex = 33
        '
        'Label179
        '
        Me.Label179.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(149, 3)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(86, 19)
        Me.Label179.TabIndex = 30
        Me.Label179.Text = "Net speed :"
        '
        'Label180
        '
        Me.Label180.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(4, 28)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(231, 30)
        Me.Label180.TabIndex = 31
        Me.Label180.Text = "= Total typed word - (Mistakes consider for evaluation X 10) ÷ time taken"
        '
        'nextParagraph1
        '
        Me.nextParagraph1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph1.Location = New System.Drawing.Point(671, 4)
        Me.nextParagraph1.Name = "nextParagraph1"
        Me.nextParagraph1.Size = New System.Drawing.Size(130, 34)
        Me.nextParagraph1.TabIndex = 32
        Me.nextParagraph1.Text = "Next Paragraph"
        Me.nextParagraph1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.whatToType1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.whereToType1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 807)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(797, 354)
        Me.TableLayoutPanel2.TabIndex = 34
        '
        'whatToType1
        '
        Me.whatToType1.BackColor = System.Drawing.SystemColors.Window
        Me.whatToType1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whatToType1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whatToType1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whatToType1.Location = New System.Drawing.Point(3, 3)
        Me.whatToType1.Name = "whatToType1"
        Me.whatToType1.ReadOnly = True
        Me.whatToType1.ShortcutsEnabled = False
        Me.whatToType1.Size = New System.Drawing.Size(791, 169)
        Me.whatToType1.TabIndex = 0
        Me.whatToType1.Text = ""
        '
        'whereToType1
        '
        Me.whereToType1.BackColor = System.Drawing.SystemColors.Window
        Me.whereToType1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whereToType1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whereToType1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whereToType1.Location = New System.Drawing.Point(3, 178)
        Me.whereToType1.Name = "whereToType1"
        Me.whereToType1.ReadOnly = True
        Me.whereToType1.ShortcutsEnabled = False
        Me.whereToType1.Size = New System.Drawing.Size(791, 173)
        Me.whereToType1.TabIndex = 1
        Me.whereToType1.Text = ""
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.ColumnCount = 1
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(390, 243)
        Me.TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 2
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(219, 62)
        Me.TableLayoutPanel37.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(89, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 19)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Total Marks (50) :"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(211, 30)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "= (Total typed word - Total Mistakes) ÷ Total Given Word(600) X 50"
        '
        'mpPoliceTotalMarks
        '
        Me.mpPoliceTotalMarks.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mpPoliceTotalMarks.AutoSize = True
        Me.mpPoliceTotalMarks.Location = New System.Drawing.Point(613, 264)
        Me.mpPoliceTotalMarks.Name = "mpPoliceTotalMarks"
        Me.mpPoliceTotalMarks.Size = New System.Drawing.Size(25, 19)
        Me.mpPoliceTotalMarks.TabIndex = 41
        Me.mpPoliceTotalMarks.Text = "45"
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 1
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.Label30, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label89, 0, 1)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(390, 288)
        Me.TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 2
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(219, 62)
        Me.TableLayoutPanel38.TabIndex = 40
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(121, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(95, 19)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Final Result :"
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(6, 28)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(210, 30)
        Me.Label89.TabIndex = 31
        Me.Label89.Text = "= Pass; If Net Speed >30wpm(English); >25wpm(Hindi); Otherwise Fail"
        '
        'rrbFinalResult
        '
        Me.rrbFinalResult.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrbFinalResult.AutoSize = True
        Me.rrbFinalResult.Location = New System.Drawing.Point(613, 309)
        Me.rrbFinalResult.Name = "rrbFinalResult"
        Me.rrbFinalResult.Size = New System.Drawing.Size(38, 19)
        Me.rrbFinalResult.TabIndex = 41
        Me.rrbFinalResult.Text = "Pass"
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.ColumnCount = 1
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.Label113, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label114, 0, 1)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(390, 288)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 2
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(219, 62)
        Me.TableLayoutPanel39.TabIndex = 40
        '
        'Label113
        '
        Me.Label113.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(121, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(95, 19)
        Me.Label113.TabIndex = 30
        Me.Label113.Text = "Final Result :"
        '
        'Label114
        '
        Me.Label114.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(6, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(210, 30)
        Me.Label114.TabIndex = 31
        Me.Label114.Text = "= Pass; If Net Speed >35wpm(English); >30wpm(Hindi);Otherwise Fail"
        '
        'bsfFinalResult
        '
        Me.bsfFinalResult.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.bsfFinalResult.AutoSize = True
        Me.bsfFinalResult.Location = New System.Drawing.Point(613, 309)
        Me.bsfFinalResult.Name = "bsfFinalResult"
        Me.bsfFinalResult.Size = New System.Drawing.Size(38, 19)
        Me.bsfFinalResult.TabIndex = 41
        Me.bsfFinalResult.Text = "Pass"
        '
        'allInOneResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(858, 661)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "allInOneResult"
        Me.Text = "allInOneResult"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.tableLayoutRTB.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tableLayout.ResumeLayout(False)
        Me.errorInstructionTableLayout.ResumeLayout(False)
        Me.errorInstructionTableLayout.PerformLayout()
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
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel31.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanel32.PerformLayout()
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel33.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel34.PerformLayout()
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel37.PerformLayout()
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel38.PerformLayout()
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel39.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
