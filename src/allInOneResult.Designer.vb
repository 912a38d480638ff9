Partial Class allInOneResult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.rrb_timeTaken = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.rrb_duration = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.tableLayoutRTB = New System.Windows.Forms.TableLayoutPanel()
        Me.whatToType = New System.Windows.Forms.RichTextBox()
        Me.whereToType = New System.Windows.Forms.RichTextBox()
        Me.nextParagraph2 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.allahabadHC_totalMistakes = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.allahabadHC_totalTypedWords = New System.Windows.Forms.Label()
        Me.allahabadHC_timeTaken = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.allahabadHC_duration = New System.Windows.Forms.Label()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.allahabadHC_hindiMarks = New System.Windows.Forms.Label()
        Me.allahabadHC_englishMarks = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.allahabadHC_keystrokeCount = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.allahabadHC_totalHalfMistakes = New System.Windows.Forms.Label()
        Me.allahabadHC_transpositionMistakes = New System.Windows.Forms.Label()
        Me.allahabadHC_capitalizationMistake = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.allahabadHC_punctuationMistakes = New System.Windows.Forms.Label()
        Me.allahabadHC_spacingMistakes = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.allahabadHC_totalFullMistakes = New System.Windows.Forms.Label()
        Me.allahabadHC_extraWordAdditionMistakes = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.allahabadHC_ommitedMistakes = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.allahabadHC_wrongTypedMistakes = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.rrb_grossSpeed = New System.Windows.Forms.Label()
        Me.rrb_netSpeed = New System.Windows.Forms.Label()
        Me.netKsPerHour = New System.Windows.Forms.Label()
        Me.grossKsPerHour = New System.Windows.Forms.Label()
        Me.grossKsPerMin = New System.Windows.Forms.Label()
        Me.grossSpeed = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.keystrokeCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.backspaceCount = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.correctWord = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.errorInstructionTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.totalTypedWords = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.incorrectWord = New System.Windows.Forms.Label()
        Me.timeTaken = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.duration = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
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
        Me.accuracy = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ssc_accuracy = New System.Windows.Forms.Label()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.ssc_errorPercentage = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ssc_effectiveKSCount = New System.Windows.Forms.Label()
        Me.ssc_totalMistakeKSCount = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ssc_totalTypedWords = New System.Windows.Forms.Label()
        Me.ssc_timeTaken = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ssc_duration = New System.Windows.Forms.Label()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.ssc_grossSpeed = New System.Windows.Forms.Label()
        Me.ssc_netSpeed = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ssc_totalhalfMistakeKSCount = New System.Windows.Forms.Label()
        Me.ssc_transpositionMistakeKeystroke = New System.Windows.Forms.Label()
        Me.ssc_capitalizationMistakeKeystroke = New System.Windows.Forms.Label()
        Me.ssc_punctuationMistakeKeystroke = New System.Windows.Forms.Label()
        Me.ssc_spacingMistakeKeystroke = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ssc_totalHalfMistakeCount = New System.Windows.Forms.Label()
        Me.ssc_tranpositionMistake = New System.Windows.Forms.Label()
        Me.ssc_capitalizationMistake = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ssc_punctuationMistake = New System.Windows.Forms.Label()
        Me.ssc_spacingMistake = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ssc_totalFullMistakeKSCount = New System.Windows.Forms.Label()
        Me.ssc_extraWordAdditionMistakeKeystroke = New System.Windows.Forms.Label()
        Me.ssc_ommitedWordMistakeKeystroke = New System.Windows.Forms.Label()
        Me.ssc_wrongTypedMistakeKeystroke = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ssc_totalFullMistakeCount = New System.Windows.Forms.Label()
        Me.ssc_extraWordAdditionMistake = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ssc_ommitedWordMistake = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.ssc_wrongTypedMistake = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.ssc_keystrokeCountPerHour = New System.Windows.Forms.Label()
        Me.ssc_keystrokeCount = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.rrb_keystrokeCountPerHour = New System.Windows.Forms.Label()
        Me.rrb_keystrokeCount = New System.Windows.Forms.Label()
        Me.rrb_mistakeConsiderForEvaluation = New System.Windows.Forms.Label()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.rrb_allowedMistake = New System.Windows.Forms.Label()
        Me.rrb_TotalMistake = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.rrb_totalTypedWords = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.rrb_totalHalfMistakes = New System.Windows.Forms.Label()
        Me.rrb_transpositionMistakes = New System.Windows.Forms.Label()
        Me.rrb_capitalizationMistakes = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.rrb_punctuationMistakes = New System.Windows.Forms.Label()
        Me.rrb_spacingMistakes = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.rrb_totalFullMistakes = New System.Windows.Forms.Label()
        Me.rrb_extraWordMistakes = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.rrb_ommitedWordMistakes = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.rrb_wrongTypedMistakes = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.mpPoliceTotalKeystrokePerHour = New System.Windows.Forms.Label()
        Me.mpPoliceTotalKeystrokeCount = New System.Windows.Forms.Label()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.mpPoliceTotalMistakes = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.mpPoliceTotalTypedWord = New System.Windows.Forms.Label()
        Me.mpPoliceTimeTaken = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.mpPoliceTestDuration = New System.Windows.Forms.Label()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.mpPoliceGrossSpeed = New System.Windows.Forms.Label()
        Me.mpPoliceNetSpeed = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.mpPoliceTotalHalfMistake = New System.Windows.Forms.Label()
        Me.mpPoliceTranspositionMistake = New System.Windows.Forms.Label()
        Me.mpPoliceCapitalizationMistake = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.mpPolicePunctuationMistake = New System.Windows.Forms.Label()
        Me.mpPoliceSpacingMistake = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.mpPoliceTotalFullMistakes = New System.Windows.Forms.Label()
        Me.mpPoliceExtraAddedWords = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.mpPoliceOmmitedWords = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.mpPoliceWronglyTyped = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.bsfKeystrokeCountPerHour = New System.Windows.Forms.Label()
        Me.bsfTotalKeystrokeCount = New System.Windows.Forms.Label()
        Me.bsfMistakesConsiderForEvaluation = New System.Windows.Forms.Label()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.bsfAllowedMistakes = New System.Windows.Forms.Label()
        Me.bsfTotalMistakes = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.bsfTotalTypedWords = New System.Windows.Forms.Label()
        Me.bsfTimeTaken = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.bsfTestDuration = New System.Windows.Forms.Label()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.bsfGrossSpeed = New System.Windows.Forms.Label()
        Me.bsfNetSpeed = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.bsfTotalHalfMistakes = New System.Windows.Forms.Label()
        Me.bsfTranspositionMistakes = New System.Windows.Forms.Label()
        Me.bsfCapitalizationMistakes = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.bsfPunctuationMistakes = New System.Windows.Forms.Label()
        Me.bsfSpacingMistakes = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.bsfTotalFullMistakes = New System.Windows.Forms.Label()
        Me.bsfExtraAddedWords = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.bsfOmmitedWords = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.bsfWronglyTypedWords = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel36 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.nextParagraph1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.whatToType1 = New System.Windows.Forms.RichTextBox()
        Me.whereToType1 = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.mpPoliceTotalMarks = New System.Windows.Forms.Label()
        Me.TableLayoutPanel38 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.rrbFinalResult = New System.Windows.Forms.Label()
        Me.TableLayoutPanel39 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.bsfFinalResult = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.tableLayoutRTB.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tableLayout.SuspendLayout()
        Me.errorInstructionTableLayout.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(118, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(98, 19)
        Me.Label69.TabIndex = 30
        Me.Label69.Text = "Gross speed :"
        '
        'rrb_timeTaken
        '
        Me.rrb_timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrb_timeTaken.AutoSize = True
        Me.rrb_timeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rrb_timeTaken.Location = New System.Drawing.Point(613, 5)
        Me.rrb_timeTaken.Name = "rrb_timeTaken"
        Me.rrb_timeTaken.Size = New System.Drawing.Size(60, 19)
        Me.rrb_timeTaken.TabIndex = 19
        Me.rrb_timeTaken.Text = "Label58"
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(518, 5)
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
        Me.Label60.Location = New System.Drawing.Point(132, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(104, 19)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Test Duration :"
        '
        'rrb_duration
        '
        Me.rrb_duration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.rrb_duration.AutoSize = True
        Me.rrb_duration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rrb_duration.Location = New System.Drawing.Point(243, 5)
        Me.rrb_duration.Name = "rrb_duration"
        Me.rrb_duration.Size = New System.Drawing.Size(60, 19)
        Me.rrb_duration.TabIndex = 9
        Me.rrb_duration.Text = "Label61"
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(43, 27)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(173, 15)
        Me.Label70.TabIndex = 31
        Me.Label70.Text = "= Total typed word ÷ time taken"
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label69, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label70, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(390, 243)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(219, 44)
        Me.TableLayoutPanel11.TabIndex = 32
        '
        'tableLayoutRTB
        '
        Me.tableLayoutRTB.ColumnCount = 1
        Me.tableLayoutRTB.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tableLayoutRTB.Controls.Add(Me.whatToType, 0, 0)
        Me.tableLayoutRTB.Controls.Add(Me.whereToType, 0, 1)
        Me.tableLayoutRTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableLayoutRTB.Location = New System.Drawing.Point(4, 446)
        Me.tableLayoutRTB.Name = "tableLayoutRTB"
        Me.tableLayoutRTB.RowCount = 2
        Me.tableLayoutRTB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.tableLayoutRTB.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.tableLayoutRTB.Size = New System.Drawing.Size(797, 354)
        Me.tableLayoutRTB.TabIndex = 1
        '
        'whatToType
        '
        Me.whatToType.BackColor = System.Drawing.SystemColors.Window
        Me.whatToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whatToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whatToType.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whatToType.Location = New System.Drawing.Point(3, 3)
        Me.whatToType.Name = "whatToType"
        Me.whatToType.ReadOnly = True
        Me.whatToType.ShortcutsEnabled = False
        Me.whatToType.Size = New System.Drawing.Size(791, 169)
        Me.whatToType.TabIndex = 0
        Me.whatToType.Text = ""
        '
        'whereToType
        '
        Me.whereToType.BackColor = System.Drawing.SystemColors.Window
        Me.whereToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whereToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whereToType.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whereToType.Location = New System.Drawing.Point(3, 178)
        Me.whereToType.Name = "whereToType"
        Me.whereToType.ReadOnly = True
        Me.whereToType.ShortcutsEnabled = False
        Me.whereToType.Size = New System.Drawing.Size(791, 173)
        Me.whereToType.TabIndex = 1
        Me.whereToType.Text = ""
        '
        'nextParagraph2
        '
        Me.nextParagraph2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph2.Location = New System.Drawing.Point(671, 1470)
        Me.nextParagraph2.Name = "nextParagraph2"
        Me.nextParagraph2.Size = New System.Drawing.Size(130, 34)
        Me.nextParagraph2.TabIndex = 33
        Me.nextParagraph2.Text = "Next Paragraph"
        Me.nextParagraph2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(789, 362)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Allahabad Highcourt"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.83871!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.35484!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.38709!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.41935!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel22, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_totalMistakes, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label92, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label99, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label100, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_totalTypedWords, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_timeTaken, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label124, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label125, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_duration, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel23, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_hindiMarks, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_englishMarks, 3, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label131, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.allahabadHC_keystrokeCount, 3, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel6, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel7, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel24, 2, 4)
        Me.TableLayoutPanel13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 5
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(777, 305)
        Me.TableLayoutPanel13.TabIndex = 5
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Label84, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.Label85, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(1, 185)
        Me.TableLayoutPanel22.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(238, 57)
        Me.TableLayoutPanel22.TabIndex = 33
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(41, 27)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(194, 28)
        Me.Label84.TabIndex = 31
        Me.Label84.Text = "Total mistakes = Full Mistakes + (Half Mistakes ÷ 2)"
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(124, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(111, 19)
        Me.Label85.TabIndex = 21
        Me.Label85.Text = "Total Mistakes :"
        '
        'allahabadHC_totalMistakes
        '
        Me.allahabadHC_totalMistakes.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_totalMistakes.AutoSize = True
        Me.allahabadHC_totalMistakes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_totalMistakes.Location = New System.Drawing.Point(243, 204)
        Me.allahabadHC_totalMistakes.Name = "allahabadHC_totalMistakes"
        Me.allahabadHC_totalMistakes.Size = New System.Drawing.Size(60, 19)
        Me.allahabadHC_totalMistakes.TabIndex = 28
        Me.allahabadHC_totalMistakes.Text = "Label53"
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(504, 111)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(102, 19)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "Full Mistakes :"
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(130, 111)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(106, 19)
        Me.Label99.TabIndex = 10
        Me.Label99.Text = "Half Mistakes :"
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(104, 33)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(132, 19)
        Me.Label100.TabIndex = 26
        Me.Label100.Text = "Total typed words :"
        '
        'allahabadHC_totalTypedWords
        '
        Me.allahabadHC_totalTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_totalTypedWords.AutoSize = True
        Me.allahabadHC_totalTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_totalTypedWords.Location = New System.Drawing.Point(243, 33)
        Me.allahabadHC_totalTypedWords.Name = "allahabadHC_totalTypedWords"
        Me.allahabadHC_totalTypedWords.Size = New System.Drawing.Size(60, 19)
        Me.allahabadHC_totalTypedWords.TabIndex = 27
        Me.allahabadHC_totalTypedWords.Text = "Label53"
        '
        'allahabadHC_timeTaken
        '
        Me.allahabadHC_timeTaken.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_timeTaken.AutoSize = True
        Me.allahabadHC_timeTaken.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_timeTaken.Location = New System.Drawing.Point(613, 5)
        Me.allahabadHC_timeTaken.Name = "allahabadHC_timeTaken"
        Me.allahabadHC_timeTaken.Size = New System.Drawing.Size(60, 19)
        Me.allahabadHC_timeTaken.TabIndex = 19
        Me.allahabadHC_timeTaken.Text = "Label58"
        '
        'Label124
        '
        Me.Label124.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(518, 5)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(88, 19)
        Me.Label124.TabIndex = 16
        Me.Label124.Text = "Time taken :"
        '
        'Label125
        '
        Me.Label125.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(132, 5)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(104, 19)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "Test Duration :"
        '
        'allahabadHC_duration
        '
        Me.allahabadHC_duration.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_duration.AutoSize = True
        Me.allahabadHC_duration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_duration.Location = New System.Drawing.Point(243, 5)
        Me.allahabadHC_duration.Name = "allahabadHC_duration"
        Me.allahabadHC_duration.Size = New System.Drawing.Size(60, 19)
        Me.allahabadHC_duration.TabIndex = 9
        Me.allahabadHC_duration.Text = "Label61"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 1
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Label127, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label128, 0, 1)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(1, 243)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(238, 62)
        Me.TableLayoutPanel23.TabIndex = 32
        '
        'Label127
        '
        Me.Label127.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(81, 3)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(154, 19)
        Me.Label127.TabIndex = 30
        Me.Label127.Text = "Total Marks In Hindi :"
        '
        'Label128
        '
        Me.Label128.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(61, 36)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(174, 15)
        Me.Label128.TabIndex = 31
        Me.Label128.Text = "= 25 - (Total Mistakes * 0.0100)"
        '
        'allahabadHC_hindiMarks
        '
        Me.allahabadHC_hindiMarks.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_hindiMarks.AutoSize = True
        Me.allahabadHC_hindiMarks.Location = New System.Drawing.Point(243, 264)
        Me.allahabadHC_hindiMarks.Name = "allahabadHC_hindiMarks"
        Me.allahabadHC_hindiMarks.Size = New System.Drawing.Size(67, 19)
        Me.allahabadHC_hindiMarks.TabIndex = 34
        Me.allahabadHC_hindiMarks.Text = "38 wpm."
        '
        'allahabadHC_englishMarks
        '
        Me.allahabadHC_englishMarks.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_englishMarks.AutoSize = True
        Me.allahabadHC_englishMarks.Location = New System.Drawing.Point(613, 264)
        Me.allahabadHC_englishMarks.Name = "allahabadHC_englishMarks"
        Me.allahabadHC_englishMarks.Size = New System.Drawing.Size(67, 19)
        Me.allahabadHC_englishMarks.TabIndex = 35
        Me.allahabadHC_englishMarks.Text = "42 wpm."
        '
        'Label131
        '
        Me.Label131.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(451, 33)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(155, 19)
        Me.Label131.TabIndex = 8
        Me.Label131.Text = "Total Keystroke count :"
        '
        'allahabadHC_keystrokeCount
        '
        Me.allahabadHC_keystrokeCount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.allahabadHC_keystrokeCount.AutoSize = True
        Me.allahabadHC_keystrokeCount.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_keystrokeCount.Location = New System.Drawing.Point(613, 33)
        Me.allahabadHC_keystrokeCount.Name = "allahabadHC_keystrokeCount"
        Me.allahabadHC_keystrokeCount.Size = New System.Drawing.Size(68, 19)
        Me.allahabadHC_keystrokeCount.TabIndex = 3
        Me.allahabadHC_keystrokeCount.Text = "keyCount"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label133)
        Me.Panel6.Controls.Add(Me.Label134)
        Me.Panel6.Controls.Add(Me.allahabadHC_totalHalfMistakes)
        Me.Panel6.Controls.Add(Me.allahabadHC_transpositionMistakes)
        Me.Panel6.Controls.Add(Me.allahabadHC_capitalizationMistake)
        Me.Panel6.Controls.Add(Me.Label138)
        Me.Panel6.Controls.Add(Me.Label139)
        Me.Panel6.Controls.Add(Me.allahabadHC_punctuationMistakes)
        Me.Panel6.Controls.Add(Me.allahabadHC_spacingMistakes)
        Me.Panel6.Controls.Add(Me.Label142)
        Me.Panel6.Controls.Add(Me.Label143)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(240, 57)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(149, 127)
        Me.Panel6.TabIndex = 36
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label133.Location = New System.Drawing.Point(104, 85)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(32, 13)
        Me.Label133.TabIndex = 20
        Me.Label133.Text = "_____"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label134.Location = New System.Drawing.Point(90, 102)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(17, 19)
        Me.Label134.TabIndex = 19
        Me.Label134.Text = "="
        '
        'allahabadHC_totalHalfMistakes
        '
        Me.allahabadHC_totalHalfMistakes.AutoSize = True
        Me.allahabadHC_totalHalfMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_totalHalfMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_totalHalfMistakes.Location = New System.Drawing.Point(106, 100)
        Me.allahabadHC_totalHalfMistakes.Name = "allahabadHC_totalHalfMistakes"
        Me.allahabadHC_totalHalfMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_totalHalfMistakes.TabIndex = 18
        Me.allahabadHC_totalHalfMistakes.Text = "00"
        '
        'allahabadHC_transpositionMistakes
        '
        Me.allahabadHC_transpositionMistakes.AutoSize = True
        Me.allahabadHC_transpositionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_transpositionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_transpositionMistakes.Location = New System.Drawing.Point(106, 66)
        Me.allahabadHC_transpositionMistakes.Name = "allahabadHC_transpositionMistakes"
        Me.allahabadHC_transpositionMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_transpositionMistakes.TabIndex = 17
        Me.allahabadHC_transpositionMistakes.Text = "00"
        '
        'allahabadHC_capitalizationMistake
        '
        Me.allahabadHC_capitalizationMistake.AutoSize = True
        Me.allahabadHC_capitalizationMistake.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_capitalizationMistake.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_capitalizationMistake.Location = New System.Drawing.Point(106, 45)
        Me.allahabadHC_capitalizationMistake.Name = "allahabadHC_capitalizationMistake"
        Me.allahabadHC_capitalizationMistake.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_capitalizationMistake.TabIndex = 16
        Me.allahabadHC_capitalizationMistake.Text = "00"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label138.Location = New System.Drawing.Point(3, 66)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(104, 19)
        Me.Label138.TabIndex = 15
        Me.Label138.Text = "Transposition :"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label139.Location = New System.Drawing.Point(3, 45)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(106, 19)
        Me.Label139.TabIndex = 14
        Me.Label139.Text = "Capitalization :"
        '
        'allahabadHC_punctuationMistakes
        '
        Me.allahabadHC_punctuationMistakes.AutoSize = True
        Me.allahabadHC_punctuationMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_punctuationMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_punctuationMistakes.Location = New System.Drawing.Point(106, 24)
        Me.allahabadHC_punctuationMistakes.Name = "allahabadHC_punctuationMistakes"
        Me.allahabadHC_punctuationMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_punctuationMistakes.TabIndex = 13
        Me.allahabadHC_punctuationMistakes.Text = "00"
        '
        'allahabadHC_spacingMistakes
        '
        Me.allahabadHC_spacingMistakes.AutoSize = True
        Me.allahabadHC_spacingMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_spacingMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_spacingMistakes.Location = New System.Drawing.Point(106, 3)
        Me.allahabadHC_spacingMistakes.Name = "allahabadHC_spacingMistakes"
        Me.allahabadHC_spacingMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_spacingMistakes.TabIndex = 12
        Me.allahabadHC_spacingMistakes.Text = "00"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label142.Location = New System.Drawing.Point(3, 24)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(94, 19)
        Me.Label142.TabIndex = 11
        Me.Label142.Text = "Punctuation :"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label143.Location = New System.Drawing.Point(3, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 19)
        Me.Label143.TabIndex = 10
        Me.Label143.Text = "Spacing :"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label144)
        Me.Panel7.Controls.Add(Me.Label145)
        Me.Panel7.Controls.Add(Me.allahabadHC_totalFullMistakes)
        Me.Panel7.Controls.Add(Me.allahabadHC_extraWordAdditionMistakes)
        Me.Panel7.Controls.Add(Me.Label148)
        Me.Panel7.Controls.Add(Me.allahabadHC_ommitedMistakes)
        Me.Panel7.Controls.Add(Me.Label150)
        Me.Panel7.Controls.Add(Me.allahabadHC_wrongTypedMistakes)
        Me.Panel7.Controls.Add(Me.Label152)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(610, 57)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(166, 127)
        Me.Panel7.TabIndex = 37
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label144.Location = New System.Drawing.Point(120, 84)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(32, 13)
        Me.Label144.TabIndex = 23
        Me.Label144.Text = "_____"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label145.Location = New System.Drawing.Point(103, 101)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(17, 19)
        Me.Label145.TabIndex = 22
        Me.Label145.Text = "="
        '
        'allahabadHC_totalFullMistakes
        '
        Me.allahabadHC_totalFullMistakes.AutoSize = True
        Me.allahabadHC_totalFullMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_totalFullMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_totalFullMistakes.Location = New System.Drawing.Point(122, 99)
        Me.allahabadHC_totalFullMistakes.Name = "allahabadHC_totalFullMistakes"
        Me.allahabadHC_totalFullMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_totalFullMistakes.TabIndex = 21
        Me.allahabadHC_totalFullMistakes.Text = "00"
        '
        'allahabadHC_extraWordAdditionMistakes
        '
        Me.allahabadHC_extraWordAdditionMistakes.AutoSize = True
        Me.allahabadHC_extraWordAdditionMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_extraWordAdditionMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_extraWordAdditionMistakes.Location = New System.Drawing.Point(121, 63)
        Me.allahabadHC_extraWordAdditionMistakes.Name = "allahabadHC_extraWordAdditionMistakes"
        Me.allahabadHC_extraWordAdditionMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_extraWordAdditionMistakes.TabIndex = 20
        Me.allahabadHC_extraWordAdditionMistakes.Text = "00"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label148.Location = New System.Drawing.Point(2, 46)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(78, 38)
        Me.Label148.TabIndex = 19
        Me.Label148.Text = "Extra word" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "addition :"
        '
        'allahabadHC_ommitedMistakes
        '
        Me.allahabadHC_ommitedMistakes.AutoSize = True
        Me.allahabadHC_ommitedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_ommitedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_ommitedMistakes.Location = New System.Drawing.Point(121, 24)
        Me.allahabadHC_ommitedMistakes.Name = "allahabadHC_ommitedMistakes"
        Me.allahabadHC_ommitedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_ommitedMistakes.TabIndex = 18
        Me.allahabadHC_ommitedMistakes.Text = "00"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label150.Location = New System.Drawing.Point(2, 25)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(120, 19)
        Me.Label150.TabIndex = 17
        Me.Label150.Text = "Ommited words :"
        '
        'allahabadHC_wrongTypedMistakes
        '
        Me.allahabadHC_wrongTypedMistakes.AutoSize = True
        Me.allahabadHC_wrongTypedMistakes.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allahabadHC_wrongTypedMistakes.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.allahabadHC_wrongTypedMistakes.Location = New System.Drawing.Point(121, 4)
        Me.allahabadHC_wrongTypedMistakes.Name = "allahabadHC_wrongTypedMistakes"
        Me.allahabadHC_wrongTypedMistakes.Size = New System.Drawing.Size(30, 23)
        Me.allahabadHC_wrongTypedMistakes.TabIndex = 15
        Me.allahabadHC_wrongTypedMistakes.Text = "00"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
