<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class sscTypingResult
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sscTypingResult))
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.ag3GivenContent = New System.Windows.Forms.RichTextBox
        Me.ag3UserResponse = New System.Windows.Forms.RichTextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.qualified = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.netSpeed = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.totalMistakes = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.effectiveKSCount = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.totalMistakeKeystrokeCount = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.halfMistakeTotalKeystroke = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.transpositionMistakeKeystroke = New System.Windows.Forms.Label
        Me.halfMistakes = New System.Windows.Forms.Label
        Me.capitalizationMistakeKeystroke = New System.Windows.Forms.Label
        Me.punctuationMistakeKeystroke = New System.Windows.Forms.Label
        Me.spacingMistakeKeystroke = New System.Windows.Forms.Label
        Me.transpositionMistakes = New System.Windows.Forms.Label
        Me.capitalizationMistakes = New System.Windows.Forms.Label
        Me.punctuationMistakes = New System.Windows.Forms.Label
        Me.spacingMistakes = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.nextParagraph = New System.Windows.Forms.Button
        Me.timeTaken = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.allowedMistakes = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.fullMistakes = New System.Windows.Forms.Label
        Me.grossSpeed = New System.Windows.Forms.Label
        Me.mistakesConsiderForEvaluation = New System.Windows.Forms.Label
        Me.totalTypedWord = New System.Windows.Forms.Label
        Me.keystrokeCount = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.fullMistakeTotalKeystroke = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.extraWordMistakeKeystroke = New System.Windows.Forms.Label
        Me.ommitedWordMistakeKeystroke = New System.Windows.Forms.Label
        Me.wrongTypedMistakeKeystroke = New System.Windows.Forms.Label
        Me.ommitedWordMistakes = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.extraWordMistakes = New System.Windows.Forms.Label
        Me.wrongTypedMistakes = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.totalEffectiveKeystrokeCount = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.totalFullMistakeCount_KS = New System.Windows.Forms.Label
        Me.totalHalfMistakeCount_KS = New System.Windows.Forms.Label
        Me.accuracyPercentage = New System.Windows.Forms.Label
        Me.mistakePercentage = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.keyStrokePerHour = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.totalMistakeCount_KS = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tabControl = New System.Windows.Forms.TabControl
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.testAgainButton = New System.Windows.Forms.Button
        Me.websiteLinkLabel = New WebsiteLinkLabel
        Me.applicationName = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label46.Location = New System.Drawing.Point(207, 371)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(380, 38)
        Me.Label46.TabIndex = 41
        Me.Label46.Text = "You are qualified if your speed is ( >= 25 wpm in Hindi) or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( >= 30 wpm in English). Otherwise No" & _
            "t Qualified."
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(23, 296)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(158, 23)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Extra Added Words"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(4, 132)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(195, 23)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Spacing Mistakes Type 2"
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label47.Location = New System.Drawing.Point(255, 815)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(178, 19)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "Source SSC Notification **"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 480.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label46, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label27, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label45, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label44, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label10, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label37, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label36, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label32, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label35, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label40, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label42, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel13, 0, 9)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(11, 400)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 10
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(680, 412)
        Me.TableLayoutPanel4.TabIndex = 30
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label45.Location = New System.Drawing.Point(207, 125)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(474, 38)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "All spacing mistake will be converted to blue colour (ex. Ixralia -> Sau rabh)"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Red
        Me.Label10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 337)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 23)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Ommited Word Mistake"
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label39.Location = New System.Drawing.Point(207, 166)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(448, 38)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "All capitalization mistake will be converted to blue colour with Bold styling."
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label37.Location = New System.Drawing.Point(207, 93)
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
        Me.Label36.Location = New System.Drawing.Point(207, 52)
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
        Me.Label26.Location = New System.Drawing.Point(4, 91)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(195, 23)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Spacing Mistakes Type 1"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(39, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 23)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Wrongly Typed"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.Location = New System.Drawing.Point(207, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(295, 19)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "All correct words will be converted to green."
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(41, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 23)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Correct Words"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(14, 255)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(175, 23)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Transpostion Mistake"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(17, 214)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 23)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Punctuation Mistake"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(9, 173)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(186, 23)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Capitalization Mistake"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label40.Location = New System.Drawing.Point(207, 207)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(448, 38)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "All punctuation mistakes will be converted to blue colour with Italic styling."
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label42.Location = New System.Drawing.Point(207, 248)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(474, 38)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "All transposition mistake will be converted to blue colour with underline styling" & _
            ". (ex. ixralia -> asurabh)"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Location = New System.Drawing.Point(207, 330)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(470, 38)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "All ommited words mistake will be converted to red background colour. (ex. I live " & _
            "in India. -> I live India. )"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(207, 289)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(472, 38)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "All extra added words which is not given in paragraph will be converted to corssed" & _
            " line with red colour."
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label38)
        Me.Panel13.Controls.Add(Me.Label30)
        Me.Panel13.Location = New System.Drawing.Point(4, 373)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(196, 35)
        Me.Panel13.TabIndex = 45
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(87, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 19)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "Not Qualified"
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Green
        Me.Label30.Location = New System.Drawing.Point(10, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 19)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Qualified /"
        '
        'Panel11
        '
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.Label47)
        Me.Panel11.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel11.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Location = New System.Drawing.Point(3, 610)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(697, 838)
        Me.Panel11.TabIndex = 13
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ag3GivenContent, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ag3UserResponse, 0, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(7, 34)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(686, 355)
        Me.TableLayoutPanel7.TabIndex = 31
        '
        'ag3GivenContent
        '
        Me.ag3GivenContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ag3GivenContent.Font = New System.Drawing.Font("Mangal", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3GivenContent.Location = New System.Drawing.Point(4, 4)
        Me.ag3GivenContent.Name = "ag3GivenContent"
        Me.ag3GivenContent.ShortcutsEnabled = False
        Me.ag3GivenContent.Size = New System.Drawing.Size(678, 170)
        Me.ag3GivenContent.TabIndex = 0
        Me.ag3GivenContent.TabStop = False
        Me.ag3GivenContent.Text = ""
        '
        'ag3UserResponse
        '
        Me.ag3UserResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ag3UserResponse.Font = New System.Drawing.Font("Mangal", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ag3UserResponse.Location = New System.Drawing.Point(4, 181)
        Me.ag3UserResponse.Name = "ag3UserResponse"
        Me.ag3UserResponse.ShortcutsEnabled = False
        Me.ag3UserResponse.Size = New System.Drawing.Size(678, 170)
        Me.ag3UserResponse.TabIndex = 1
        Me.ag3UserResponse.TabStop = False
        Me.ag3UserResponse.Text = ""
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label43.Location = New System.Drawing.Point(250, 700)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(229, 19)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Source : RRB NTPC Notification **"
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(7, 558)
        Me.Label41.Margin = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 19)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Result**"
        '
        'qualified
        '
        Me.qualified.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.qualified.AutoSize = True
        Me.qualified.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualified.Location = New System.Drawing.Point(588, 556)
        Me.qualified.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.qualified.Name = "qualified"
        Me.qualified.Size = New System.Drawing.Size(85, 23)
        Me.qualified.TabIndex = 25
        Me.qualified.Text = "Unknown"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label59.Location = New System.Drawing.Point(3, 21)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(285, 18)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "((Effective Keystroke Count " & Global.Microsoft.VisualBasic.ChrW(247) & " 5) " & Global.Microsoft.VisualBasic.ChrW(247) & " time taken)"
        '
        'netSpeed
        '
        Me.netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.netSpeed.AutoSize = True
        Me.netSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed.Location = New System.Drawing.Point(591, 509)
        Me.netSpeed.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.netSpeed.Name = "netSpeed"
        Me.netSpeed.Size = New System.Drawing.Size(82, 23)
        Me.netSpeed.TabIndex = 24
        Me.netSpeed.Text = "netSpeed"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 3)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(75, 19)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Net Speed"
        '
        'totalMistakes
        '
        Me.totalMistakes.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalMistakes.AutoSize = True
        Me.totalMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalMistakes.Location = New System.Drawing.Point(398, -2)
        Me.totalMistakes.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalMistakes.Name = "totalMistakes"
        Me.totalMistakes.Size = New System.Drawing.Size(113, 23)
        Me.totalMistakes.TabIndex = 20
        Me.totalMistakes.Text = "totalMistakes"
        Me.totalMistakes.Visible = False
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 3)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(211, 19)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Total Mistakes Keystroke Count"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.effectiveKSCount)
        Me.Panel10.Controls.Add(Me.Label25)
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(1, 323)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(497, 43)
        Me.Panel10.TabIndex = 27
        '
        'effectiveKSCount
        '
        Me.effectiveKSCount.AutoSize = True
        Me.effectiveKSCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.effectiveKSCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.effectiveKSCount.Location = New System.Drawing.Point(362, 17)
        Me.effectiveKSCount.Name = "effectiveKSCount"
        Me.effectiveKSCount.Size = New System.Drawing.Size(106, 23)
        Me.effectiveKSCount.TabIndex = 26
        Me.effectiveKSCount.Text = "(1 + 2 = 999)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label25.Location = New System.Drawing.Point(3, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(362, 19)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "Effective KS = Total KS Count - Total Mistake KS Count :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(2, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(173, 19)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Effective Keystroke Count"
        '
        'totalMistakeKeystrokeCount
        '
        Me.totalMistakeKeystrokeCount.AutoSize = True
        Me.totalMistakeKeystrokeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalMistakeKeystrokeCount.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.totalMistakeKeystrokeCount.Location = New System.Drawing.Point(349, 19)
        Me.totalMistakeKeystrokeCount.Name = "totalMistakeKeystrokeCount"
        Me.totalMistakeKeystrokeCount.Size = New System.Drawing.Size(106, 23)
        Me.totalMistakeKeystrokeCount.TabIndex = 25
        Me.totalMistakeKeystrokeCount.Text = "(1 + 2 = 999)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label49.Location = New System.Drawing.Point(3, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(353, 19)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Mistake KS Count (Full Mis. KS + (Half Mis. KS " & Global.Microsoft.VisualBasic.ChrW(247) & " 2))  : "
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.halfMistakeTotalKeystroke)
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.transpositionMistakeKeystroke)
        Me.Panel7.Controls.Add(Me.halfMistakes)
        Me.Panel7.Controls.Add(Me.capitalizationMistakeKeystroke)
        Me.Panel7.Controls.Add(Me.punctuationMistakeKeystroke)
        Me.Panel7.Controls.Add(Me.spacingMistakeKeystroke)
        Me.Panel7.Controls.Add(Me.transpositionMistakes)
        Me.Panel7.Controls.Add(Me.capitalizationMistakes)
        Me.Panel7.Controls.Add(Me.punctuationMistakes)
        Me.Panel7.Controls.Add(Me.spacingMistakes)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 120)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(497, 79)
        Me.Panel7.TabIndex = 26
        '
        'halfMistakeTotalKeystroke
        '
        Me.halfMistakeTotalKeystroke.AutoSize = True
        Me.halfMistakeTotalKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.halfMistakeTotalKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.halfMistakeTotalKeystroke.Location = New System.Drawing.Point(244, 56)
        Me.halfMistakeTotalKeystroke.Name = "halfMistakeTotalKeystroke"
        Me.halfMistakeTotalKeystroke.Size = New System.Drawing.Size(160, 23)
        Me.halfMistakeTotalKeystroke.TabIndex = 18
        Me.halfMistakeTotalKeystroke.Text = "(1 + 2 + 3 + 4 = 999)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label52.Location = New System.Drawing.Point(3, 57)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(245, 19)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "Total Half Mistake Keystroke count : "
        '
        'transpositionMistakeKeystroke
        '
        Me.transpositionMistakeKeystroke.AutoSize = True
        Me.transpositionMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transpositionMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.transpositionMistakeKeystroke.Location = New System.Drawing.Point(364, 37)
        Me.transpositionMistakeKeystroke.Name = "transpositionMistakeKeystroke"
        Me.transpositionMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.transpositionMistakeKeystroke.TabIndex = 16
        Me.transpositionMistakeKeystroke.Text = "(ks = 999)"
        '
        'halfMistakes
        '
        Me.halfMistakes.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.halfMistakes.AutoSize = True
        Me.halfMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.halfMistakes.Location = New System.Drawing.Point(431, 53)
        Me.halfMistakes.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.halfMistakes.Name = "halfMistakes"
        Me.halfMistakes.Size = New System.Drawing.Size(107, 23)
        Me.halfMistakes.TabIndex = 21
        Me.halfMistakes.Text = "halfMistakes"
        Me.halfMistakes.Visible = False
        '
        'capitalizationMistakeKeystroke
        '
        Me.capitalizationMistakeKeystroke.AutoSize = True
        Me.capitalizationMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capitalizationMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.capitalizationMistakeKeystroke.Location = New System.Drawing.Point(364, 17)
        Me.capitalizationMistakeKeystroke.Name = "capitalizationMistakeKeystroke"
        Me.capitalizationMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.capitalizationMistakeKeystroke.TabIndex = 15
        Me.capitalizationMistakeKeystroke.Text = "(ks = 999)"
        '
        'punctuationMistakeKeystroke
        '
        Me.punctuationMistakeKeystroke.AutoSize = True
        Me.punctuationMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punctuationMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.punctuationMistakeKeystroke.Location = New System.Drawing.Point(128, 38)
        Me.punctuationMistakeKeystroke.Name = "punctuationMistakeKeystroke"
        Me.punctuationMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.punctuationMistakeKeystroke.TabIndex = 14
        Me.punctuationMistakeKeystroke.Text = "(ks = 999)"
        '
        'spacingMistakeKeystroke
        '
        Me.spacingMistakeKeystroke.AutoSize = True
        Me.spacingMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spacingMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.spacingMistakeKeystroke.Location = New System.Drawing.Point(128, 19)
        Me.spacingMistakeKeystroke.Name = "spacingMistakeKeystroke"
        Me.spacingMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.spacingMistakeKeystroke.TabIndex = 13
        Me.spacingMistakeKeystroke.Text = "(ks = 999)"
        '
        'transpositionMistakes
        '
        Me.transpositionMistakes.AutoSize = True
        Me.transpositionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transpositionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.transpositionMistakes.Location = New System.Drawing.Point(329, 37)
        Me.transpositionMistakes.Name = "transpositionMistakes"
        Me.transpositionMistakes.Size = New System.Drawing.Size(30, 23)
        Me.transpositionMistakes.TabIndex = 11
        Me.transpositionMistakes.Text = "00"
        '
        'capitalizationMistakes
        '
        Me.capitalizationMistakes.AutoSize = True
        Me.capitalizationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.capitalizationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.capitalizationMistakes.Location = New System.Drawing.Point(329, 18)
        Me.capitalizationMistakes.Name = "capitalizationMistakes"
        Me.capitalizationMistakes.Size = New System.Drawing.Size(30, 23)
        Me.capitalizationMistakes.TabIndex = 10
        Me.capitalizationMistakes.Text = "00"
        '
        'punctuationMistakes
        '
        Me.punctuationMistakes.AutoSize = True
        Me.punctuationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punctuationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.punctuationMistakes.Location = New System.Drawing.Point(98, 38)
        Me.punctuationMistakes.Name = "punctuationMistakes"
        Me.punctuationMistakes.Size = New System.Drawing.Size(30, 23)
        Me.punctuationMistakes.TabIndex = 9
        Me.punctuationMistakes.Text = "00"
        '
        'spacingMistakes
        '
        Me.spacingMistakes.AutoSize = True
        Me.spacingMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spacingMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.spacingMistakes.Location = New System.Drawing.Point(98, 19)
        Me.spacingMistakes.Name = "spacingMistakes"
        Me.spacingMistakes.Size = New System.Drawing.Size(30, 23)
        Me.spacingMistakes.TabIndex = 8
        Me.spacingMistakes.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Location = New System.Drawing.Point(225, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 19)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Transposition :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(3, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 19)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Punctuation :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(225, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 19)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Capitalization :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(3, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Spacing :"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Half Mistakes Keystroke Count"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label59)
        Me.Panel12.Controls.Add(Me.Label58)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 499)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(497, 43)
        Me.Panel12.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 19)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Total keystroke"
        '
        'nextParagraph
        '
        Me.nextParagraph.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph.Location = New System.Drawing.Point(624, 1540)
        Me.nextParagraph.Name = "nextParagraph"
        Me.nextParagraph.Size = New System.Drawing.Size(120, 35)
        Me.nextParagraph.TabIndex = 8
        Me.nextParagraph.TabStop = False
        Me.nextParagraph.Text = "Next Paragraph"
        Me.nextParagraph.UseVisualStyleBackColor = True
        '
        'timeTaken
        '
        Me.timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.timeTaken.AutoSize = True
        Me.timeTaken.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeTaken.Location = New System.Drawing.Point(584, 4)
        Me.timeTaken.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.timeTaken.Name = "timeTaken"
        Me.timeTaken.Size = New System.Drawing.Size(89, 23)
        Me.timeTaken.TabIndex = 17
        Me.timeTaken.Text = "timeTaken"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label28.Location = New System.Drawing.Point(1, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(429, 19)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "(Error % = (Total Mistake KS Count " & Global.Microsoft.VisualBasic.ChrW(247) & " Total Typed Keystroke) x 100"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.allowedMistakes)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 367)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(497, 43)
        Me.Panel4.TabIndex = 8
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 3)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 19)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Error Percentage (%)"
        '
        'allowedMistakes
        '
        Me.allowedMistakes.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.allowedMistakes.AutoSize = True
        Me.allowedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allowedMistakes.Location = New System.Drawing.Point(329, 3)
        Me.allowedMistakes.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.allowedMistakes.Name = "allowedMistakes"
        Me.allowedMistakes.Size = New System.Drawing.Size(138, 23)
        Me.allowedMistakes.TabIndex = 21
        Me.allowedMistakes.Text = "allowedMistakes"
        Me.allowedMistakes.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label55.Location = New System.Drawing.Point(3, 21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(141, 19)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "(Total Keystroke " & Global.Microsoft.VisualBasic.ChrW(247) & " 5)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(117, 19)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Total typed word"
        '
        'fullMistakes
        '
        Me.fullMistakes.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.fullMistakes.AutoSize = True
        Me.fullMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullMistakes.Location = New System.Drawing.Point(420, 40)
        Me.fullMistakes.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.fullMistakes.Name = "fullMistakes"
        Me.fullMistakes.Size = New System.Drawing.Size(101, 23)
        Me.fullMistakes.TabIndex = 21
        Me.fullMistakes.Text = "fullMistakes"
        Me.fullMistakes.Visible = False
        '
        'grossSpeed
        '
        Me.grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.grossSpeed.AutoSize = True
        Me.grossSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed.Location = New System.Drawing.Point(575, 465)
        Me.grossSpeed.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.grossSpeed.Name = "grossSpeed"
        Me.grossSpeed.Size = New System.Drawing.Size(98, 23)
        Me.grossSpeed.TabIndex = 23
        Me.grossSpeed.Text = "grossSpeed"
        '
        'mistakesConsiderForEvaluation
        '
        Me.mistakesConsiderForEvaluation.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.mistakesConsiderForEvaluation.AutoSize = True
        Me.mistakesConsiderForEvaluation.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mistakesConsiderForEvaluation.Location = New System.Drawing.Point(319, 1)
        Me.mistakesConsiderForEvaluation.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.mistakesConsiderForEvaluation.Name = "mistakesConsiderForEvaluation"
        Me.mistakesConsiderForEvaluation.Size = New System.Drawing.Size(251, 23)
        Me.mistakesConsiderForEvaluation.TabIndex = 22
        Me.mistakesConsiderForEvaluation.Text = "mistakesConsiderForEvaluation"
        Me.mistakesConsiderForEvaluation.Visible = False
        '
        'totalTypedWord
        '
        Me.totalTypedWord.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalTypedWord.AutoSize = True
        Me.totalTypedWord.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalTypedWord.Location = New System.Drawing.Point(538, 86)
        Me.totalTypedWord.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalTypedWord.Name = "totalTypedWord"
        Me.totalTypedWord.Size = New System.Drawing.Size(135, 23)
        Me.totalTypedWord.TabIndex = 19
        Me.totalTypedWord.Text = "totalTypedWord"
        '
        'keystrokeCount
        '
        Me.keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.keystrokeCount.AutoSize = True
        Me.keystrokeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keystrokeCount.Location = New System.Drawing.Point(544, 42)
        Me.keystrokeCount.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.keystrokeCount.Name = "keystrokeCount"
        Me.keystrokeCount.Size = New System.Drawing.Size(129, 23)
        Me.keystrokeCount.TabIndex = 18
        Me.keystrokeCount.Text = "keystrokeCount"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label55)
        Me.Panel31.Controls.Add(Me.Label24)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(1, 76)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(497, 43)
        Me.Panel31.TabIndex = 16
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.fullMistakeTotalKeystroke)
        Me.Panel6.Controls.Add(Me.Label61)
        Me.Panel6.Controls.Add(Me.extraWordMistakeKeystroke)
        Me.Panel6.Controls.Add(Me.fullMistakes)
        Me.Panel6.Controls.Add(Me.ommitedWordMistakeKeystroke)
        Me.Panel6.Controls.Add(Me.wrongTypedMistakeKeystroke)
        Me.Panel6.Controls.Add(Me.ommitedWordMistakes)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.extraWordMistakes)
        Me.Panel6.Controls.Add(Me.wrongTypedMistakes)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(1, 200)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(497, 78)
        Me.Panel6.TabIndex = 6
        '
        'fullMistakeTotalKeystroke
        '
        Me.fullMistakeTotalKeystroke.AutoSize = True
        Me.fullMistakeTotalKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullMistakeTotalKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.fullMistakeTotalKeystroke.Location = New System.Drawing.Point(241, 56)
        Me.fullMistakeTotalKeystroke.Name = "fullMistakeTotalKeystroke"
        Me.fullMistakeTotalKeystroke.Size = New System.Drawing.Size(160, 23)
        Me.fullMistakeTotalKeystroke.TabIndex = 23
        Me.fullMistakeTotalKeystroke.Text = "(1 + 2 + 3 + 4 = 999)"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label61.Location = New System.Drawing.Point(3, 57)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(241, 19)
        Me.Label61.TabIndex = 22
        Me.Label61.Text = "Total Full Mistake Keystroke count : "
        '
        'extraWordMistakeKeystroke
        '
        Me.extraWordMistakeKeystroke.AutoSize = True
        Me.extraWordMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraWordMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.extraWordMistakeKeystroke.Location = New System.Drawing.Point(175, 37)
        Me.extraWordMistakeKeystroke.Name = "extraWordMistakeKeystroke"
        Me.extraWordMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.extraWordMistakeKeystroke.TabIndex = 21
        Me.extraWordMistakeKeystroke.Text = "(ks = 999)"
        '
        'ommitedWordMistakeKeystroke
        '
        Me.ommitedWordMistakeKeystroke.AutoSize = True
        Me.ommitedWordMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ommitedWordMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ommitedWordMistakeKeystroke.Location = New System.Drawing.Point(366, 17)
        Me.ommitedWordMistakeKeystroke.Name = "ommitedWordMistakeKeystroke"
        Me.ommitedWordMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.ommitedWordMistakeKeystroke.TabIndex = 20
        Me.ommitedWordMistakeKeystroke.Text = "(ks = 999)"
        '
        'wrongTypedMistakeKeystroke
        '
        Me.wrongTypedMistakeKeystroke.AutoSize = True
        Me.wrongTypedMistakeKeystroke.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wrongTypedMistakeKeystroke.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.wrongTypedMistakeKeystroke.Location = New System.Drawing.Point(137, 19)
        Me.wrongTypedMistakeKeystroke.Name = "wrongTypedMistakeKeystroke"
        Me.wrongTypedMistakeKeystroke.Size = New System.Drawing.Size(86, 23)
        Me.wrongTypedMistakeKeystroke.TabIndex = 19
        Me.wrongTypedMistakeKeystroke.Text = "(ks = 999)"
        '
        'ommitedWordMistakes
        '
        Me.ommitedWordMistakes.AutoSize = True
        Me.ommitedWordMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ommitedWordMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ommitedWordMistakes.Location = New System.Drawing.Point(335, 18)
        Me.ommitedWordMistakes.Name = "ommitedWordMistakes"
        Me.ommitedWordMistakes.Size = New System.Drawing.Size(30, 23)
        Me.ommitedWordMistakes.TabIndex = 16
        Me.ommitedWordMistakes.Text = "00"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Location = New System.Drawing.Point(218, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 19)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Ommited words :"
        '
        'extraWordMistakes
        '
        Me.extraWordMistakes.AutoSize = True
        Me.extraWordMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extraWordMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.extraWordMistakes.Location = New System.Drawing.Point(146, 37)
        Me.extraWordMistakes.Name = "extraWordMistakes"
        Me.extraWordMistakes.Size = New System.Drawing.Size(30, 23)
        Me.extraWordMistakes.TabIndex = 14
        Me.extraWordMistakes.Text = "00"
        '
        'wrongTypedMistakes
        '
        Me.wrongTypedMistakes.AutoSize = True
        Me.wrongTypedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wrongTypedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.wrongTypedMistakes.Location = New System.Drawing.Point(108, 20)
        Me.wrongTypedMistakes.Name = "wrongTypedMistakes"
        Me.wrongTypedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.wrongTypedMistakes.TabIndex = 13
        Me.wrongTypedMistakes.Text = "00"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.Location = New System.Drawing.Point(3, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 19)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Extra word addition :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Location = New System.Drawing.Point(3, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 19)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Wrong Typed :"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 19)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Full Mistakes Keystroke Count"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 497.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.totalEffectiveKeystrokeCount, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel2, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.totalFullMistakeCount_KS, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.totalHalfMistakeCount_KS, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.accuracyPercentage, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.mistakePercentage, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.grossSpeed, 1, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.totalTypedWord, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.keystrokeCount, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel31, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel4, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel6, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel9, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel8, 0, 9)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.timeTaken, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel7, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel10, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.netSpeed, 1, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel12, 0, 10)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 0, 11)
        Me.TableLayoutPanel6.Controls.Add(Me.qualified, 1, 11)
        Me.TableLayoutPanel6.Controls.Add(Me.totalMistakeCount_KS, 1, 5)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(10, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 12
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(677, 594)
        Me.TableLayoutPanel6.TabIndex = 30
        '
        'totalEffectiveKeystrokeCount
        '
        Me.totalEffectiveKeystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalEffectiveKeystrokeCount.AutoSize = True
        Me.totalEffectiveKeystrokeCount.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalEffectiveKeystrokeCount.Location = New System.Drawing.Point(505, 323)
        Me.totalEffectiveKeystrokeCount.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalEffectiveKeystrokeCount.Name = "totalEffectiveKeystrokeCount"
        Me.totalEffectiveKeystrokeCount.Size = New System.Drawing.Size(168, 43)
        Me.totalEffectiveKeystrokeCount.TabIndex = 27
        Me.totalEffectiveKeystrokeCount.Text = "totalEffectiveKeystrokeCount"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.totalMistakeKeystrokeCount)
        Me.Panel2.Controls.Add(Me.totalMistakes)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 279)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(497, 43)
        Me.Panel2.TabIndex = 4
        '
        'totalFullMistakeCount_KS
        '
        Me.totalFullMistakeCount_KS.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalFullMistakeCount_KS.AutoSize = True
        Me.totalFullMistakeCount_KS.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalFullMistakeCount_KS.Location = New System.Drawing.Point(510, 216)
        Me.totalFullMistakeCount_KS.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalFullMistakeCount_KS.Name = "totalFullMistakeCount_KS"
        Me.totalFullMistakeCount_KS.Size = New System.Drawing.Size(163, 46)
        Me.totalFullMistakeCount_KS.TabIndex = 24
        Me.totalFullMistakeCount_KS.Text = "totalFullMistakeCount"
        '
        'totalHalfMistakeCount_KS
        '
        Me.totalHalfMistakeCount_KS.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalHalfMistakeCount_KS.AutoSize = True
        Me.totalHalfMistakeCount_KS.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalHalfMistakeCount_KS.Location = New System.Drawing.Point(505, 136)
        Me.totalHalfMistakeCount_KS.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalHalfMistakeCount_KS.Name = "totalHalfMistakeCount_KS"
        Me.totalHalfMistakeCount_KS.Size = New System.Drawing.Size(168, 46)
        Me.totalHalfMistakeCount_KS.TabIndex = 22
        Me.totalHalfMistakeCount_KS.Text = "totalHalfMistakeCount"
        '
        'accuracyPercentage
        '
        Me.accuracyPercentage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.accuracyPercentage.AutoSize = True
        Me.accuracyPercentage.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.accuracyPercentage.Location = New System.Drawing.Point(505, 421)
        Me.accuracyPercentage.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.accuracyPercentage.Name = "accuracyPercentage"
        Me.accuracyPercentage.Size = New System.Drawing.Size(168, 23)
        Me.accuracyPercentage.TabIndex = 23
        Me.accuracyPercentage.Text = "accuracyPercentage"
        '
        'mistakePercentage
        '
        Me.mistakePercentage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.mistakePercentage.AutoSize = True
        Me.mistakePercentage.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mistakePercentage.Location = New System.Drawing.Point(516, 377)
        Me.mistakePercentage.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.mistakePercentage.Name = "mistakePercentage"
        Me.mistakePercentage.Size = New System.Drawing.Size(157, 23)
        Me.mistakePercentage.TabIndex = 22
        Me.mistakePercentage.Text = "mistakePercentage"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.mistakesConsiderForEvaluation)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(1, 411)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(497, 43)
        Me.Panel9.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Location = New System.Drawing.Point(2, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(201, 19)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "(Accuracy % = 100 - Error (%))"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 1)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 19)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Accuracy (%)"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 455)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(497, 43)
        Me.Panel8.TabIndex = 9
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(3, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(211, 19)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "(Total typed word " & Global.Microsoft.VisualBasic.ChrW(247) & " time taken)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 3)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(89, 19)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Gross speed"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(497, 30)
        Me.Panel3.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Time taken"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.keyStrokePerHour)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(1, 32)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(497, 43)
        Me.Panel5.TabIndex = 2
        '
        'keyStrokePerHour
        '
        Me.keyStrokePerHour.AutoSize = True
        Me.keyStrokePerHour.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyStrokePerHour.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.keyStrokePerHour.Location = New System.Drawing.Point(184, 19)
        Me.keyStrokePerHour.Name = "keyStrokePerHour"
        Me.keyStrokePerHour.Size = New System.Drawing.Size(30, 23)
        Me.keyStrokePerHour.TabIndex = 9
        Me.keyStrokePerHour.Text = "00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Location = New System.Drawing.Point(3, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 19)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Total Keystroke per hour :"
        '
        'totalMistakeCount_KS
        '
        Me.totalMistakeCount_KS.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.totalMistakeCount_KS.AutoSize = True
        Me.totalMistakeCount_KS.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalMistakeCount_KS.Location = New System.Drawing.Point(502, 279)
        Me.totalMistakeCount_KS.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.totalMistakeCount_KS.Name = "totalMistakeCount_KS"
        Me.totalMistakeCount_KS.Size = New System.Drawing.Size(171, 43)
        Me.totalMistakeCount_KS.TabIndex = 26
        Me.totalMistakeCount_KS.Text = "totalMistakeCount_KS"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 601.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 601.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 601.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 601.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(697, 601)
        Me.TableLayoutPanel5.TabIndex = 13
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel11, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 607.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 246.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(703, 1451)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(709, 1457)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "SSC"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tabControl
        '
        Me.tabControl.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tabControl.Controls.Add(Me.TabPage1)
        Me.tabControl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabControl.Location = New System.Drawing.Point(15, 45)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(717, 1488)
        Me.tabControl.TabIndex = 7
        Me.tabControl.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.tabControl, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.testAgainButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.nextParagraph, 0, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(13, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(748, 1579)
        Me.TableLayoutPanel2.TabIndex = 0
        Me.TableLayoutPanel2.TabStop = True
        '
        'testAgainButton
        '
        Me.testAgainButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.testAgainButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testAgainButton.Location = New System.Drawing.Point(616, 4)
        Me.testAgainButton.Name = "testAgainButton"
        Me.testAgainButton.Size = New System.Drawing.Size(128, 34)
        Me.testAgainButton.TabIndex = 6
        Me.testAgainButton.TabStop = False
        Me.testAgainButton.Text = "Next Paragraph"
        Me.testAgainButton.UseVisualStyleBackColor = True
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 401)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(794, 22)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.ixraliatyping.com"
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
        Me.applicationName.Size = New System.Drawing.Size(794, 63)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Location = New System.Drawing.Point(3, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 332)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.websiteLinkLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 423)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'sscTypingResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 423)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "sscTypingResult"
        Me.Text = "SSC Typing Result"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tabControl.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ag3GivenContent As System.Windows.Forms.RichTextBox
    Friend WithEvents ag3UserResponse As System.Windows.Forms.RichTextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents qualified As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents netSpeed As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents totalMistakes As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents transpositionMistakes As System.Windows.Forms.Label
    Friend WithEvents capitalizationMistakes As System.Windows.Forms.Label
    Friend WithEvents punctuationMistakes As System.Windows.Forms.Label
    Friend WithEvents spacingMistakes As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents nextParagraph As System.Windows.Forms.Button
    Friend WithEvents timeTaken As System.Windows.Forms.Label
    Friend WithEvents halfMistakes As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents fullMistakes As System.Windows.Forms.Label
    Friend WithEvents grossSpeed As System.Windows.Forms.Label
    Friend WithEvents mistakesConsiderForEvaluation As System.Windows.Forms.Label
    Friend WithEvents allowedMistakes As System.Windows.Forms.Label
    Friend WithEvents totalTypedWord As System.Windows.Forms.Label
    Friend WithEvents keystrokeCount As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ommitedWordMistakes As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents extraWordMistakes As System.Windows.Forms.Label
    Friend WithEvents wrongTypedMistakes As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents keyStrokePerHour As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents testAgainButton As System.Windows.Forms.Button
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents transpositionMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents capitalizationMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents punctuationMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents spacingMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents halfMistakeTotalKeystroke As System.Windows.Forms.Label
    Friend WithEvents extraWordMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents ommitedWordMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents wrongTypedMistakeKeystroke As System.Windows.Forms.Label
    Friend WithEvents fullMistakeTotalKeystroke As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents totalMistakeKeystrokeCount As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents accuracyPercentage As System.Windows.Forms.Label
    Friend WithEvents mistakePercentage As System.Windows.Forms.Label
    Friend WithEvents totalFullMistakeCount_KS As System.Windows.Forms.Label
    Friend WithEvents totalHalfMistakeCount_KS As System.Windows.Forms.Label
    Friend WithEvents totalMistakeCount_KS As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents totalEffectiveKeystrokeCount As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents effectiveKSCount As System.Windows.Forms.Label
End Class
