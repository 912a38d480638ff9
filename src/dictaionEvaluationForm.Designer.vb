<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dictaionEvaluationForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dictaionEvaluationForm))
        Me.givenContent = New System.Windows.Forms.RichTextBox
        Me.userResponse = New System.Windows.Forms.RichTextBox
        Me.label = New System.Windows.Forms.Label
        Me.incorrectWord = New System.Windows.Forms.Label
        Me.correctWord = New System.Windows.Forms.Label
        Me.userName = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.notTypedWordOfTable = New System.Windows.Forms.Label
        Me.ommitedWordOfTable = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.examType = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.timeTaken = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.accuracy = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.grossSpeed = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.netSpeed = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.repeatTestBtn = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.dictationNotTypedWords = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.totalNotTypedWords = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.dictationTotalMarks = New System.Windows.Forms.Label
        Me.dictationOmmitedWords = New System.Windows.Forms.Label
        Me.dictationIncorrectWords = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.totalIncorrectWords = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.totalOmmitedWords = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.dictationMaxMarks = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel
        Me.applicationName = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'givenContent
        '
        Me.givenContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.givenContent.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.givenContent.Location = New System.Drawing.Point(4, 45)
        Me.givenContent.Name = "givenContent"
        Me.givenContent.ShortcutsEnabled = False
        Me.givenContent.Size = New System.Drawing.Size(685, 174)
        Me.givenContent.TabIndex = 3
        Me.givenContent.TabStop = False
        Me.givenContent.Text = ""
        '
        'userResponse
        '
        Me.userResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userResponse.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userResponse.Location = New System.Drawing.Point(4, 226)
        Me.userResponse.Name = "userResponse"
        Me.userResponse.ShortcutsEnabled = False
        Me.userResponse.Size = New System.Drawing.Size(685, 174)
        Me.userResponse.TabIndex = 5
        Me.userResponse.TabStop = False
        Me.userResponse.Text = ""
        '
        'label
        '
        Me.label.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.label.AutoSize = True
        Me.label.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label.Location = New System.Drawing.Point(104, 3)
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
        Me.incorrectWord.Location = New System.Drawing.Point(516, 63)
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
        Me.correctWord.Location = New System.Drawing.Point(174, 63)
        Me.correctWord.Name = "correctWord"
        Me.correctWord.Size = New System.Drawing.Size(108, 23)
        Me.correctWord.TabIndex = 15
        Me.correctWord.Text = "correctWord"
        '
        'userName
        '
        Me.userName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.userName.AutoSize = True
        Me.userName.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userName.Location = New System.Drawing.Point(174, 3)
        Me.userName.Name = "userName"
        Me.userName.Size = New System.Drawing.Size(89, 23)
        Me.userName.TabIndex = 5
        Me.userName.Text = "userName"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(47, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 23)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Correct word :"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(375, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Incorrect word :"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(410, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Exam Type :"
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
        Me.TableLayoutPanel2.Controls.Add(Me.userResponse, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.givenContent, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(37, 15)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 285.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(693, 1047)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.notTypedWordOfTable, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.ommitedWordOfTable, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.userName, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.examType, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.timeTaken, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.accuracy, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.correctWord, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.incorrectWord, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.grossSpeed, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.netSpeed, 3, 4)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 407)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(685, 149)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'notTypedWordOfTable
        '
        Me.notTypedWordOfTable.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.notTypedWordOfTable.AutoSize = True
        Me.notTypedWordOfTable.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notTypedWordOfTable.ForeColor = System.Drawing.Color.Red
        Me.notTypedWordOfTable.Location = New System.Drawing.Point(516, 93)
        Me.notTypedWordOfTable.Name = "notTypedWordOfTable"
        Me.notTypedWordOfTable.Size = New System.Drawing.Size(125, 23)
        Me.notTypedWordOfTable.TabIndex = 13
        Me.notTypedWordOfTable.Text = "notTypedWord"
        '
        'ommitedWordOfTable
        '
        Me.ommitedWordOfTable.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ommitedWordOfTable.AutoSize = True
        Me.ommitedWordOfTable.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ommitedWordOfTable.ForeColor = System.Drawing.Color.Red
        Me.ommitedWordOfTable.Location = New System.Drawing.Point(174, 93)
        Me.ommitedWordOfTable.Name = "ommitedWordOfTable"
        Me.ommitedWordOfTable.Size = New System.Drawing.Size(122, 23)
        Me.ommitedWordOfTable.TabIndex = 13
        Me.ommitedWordOfTable.Text = "ommitedWord"
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(370, 93)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(140, 23)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Not typed word :"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(32, 93)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 23)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Ommited word :"
        '
        'examType
        '
        Me.examType.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.examType.AutoSize = True
        Me.examType.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.examType.Location = New System.Drawing.Point(516, 3)
        Me.examType.Name = "examType"
        Me.examType.Size = New System.Drawing.Size(87, 23)
        Me.examType.TabIndex = 23
        Me.examType.Text = "examType"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(66, 33)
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
        Me.timeTaken.Location = New System.Drawing.Point(174, 33)
        Me.timeTaken.Name = "timeTaken"
        Me.timeTaken.Size = New System.Drawing.Size(89, 23)
        Me.timeTaken.TabIndex = 19
        Me.timeTaken.Text = "timeTaken"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(421, 33)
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
        Me.accuracy.Location = New System.Drawing.Point(516, 33)
        Me.accuracy.Name = "accuracy"
        Me.accuracy.Size = New System.Drawing.Size(78, 23)
        Me.accuracy.TabIndex = 17
        Me.accuracy.Text = "accuracy"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(54, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 23)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Gross speed :"
        '
        'grossSpeed
        '
        Me.grossSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.grossSpeed.AutoSize = True
        Me.grossSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossSpeed.Location = New System.Drawing.Point(174, 123)
        Me.grossSpeed.Name = "grossSpeed"
        Me.grossSpeed.Size = New System.Drawing.Size(99, 23)
        Me.grossSpeed.TabIndex = 7
        Me.grossSpeed.Text = "grossSpeed"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(414, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 23)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Net speed :"
        '
        'netSpeed
        '
        Me.netSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netSpeed.AutoSize = True
        Me.netSpeed.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netSpeed.Location = New System.Drawing.Point(516, 123)
        Me.netSpeed.Name = "netSpeed"
        Me.netSpeed.Size = New System.Drawing.Size(82, 23)
        Me.netSpeed.TabIndex = 10
        Me.netSpeed.Text = "netSpeed"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.repeatTestBtn, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 1009)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(691, 37)
        Me.TableLayoutPanel4.TabIndex = 7
        '
        'repeatTestBtn
        '
        Me.repeatTestBtn.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.repeatTestBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repeatTestBtn.Location = New System.Drawing.Point(572, 2)
        Me.repeatTestBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.repeatTestBtn.Name = "repeatTestBtn"
        Me.repeatTestBtn.Size = New System.Drawing.Size(117, 32)
        Me.repeatTestBtn.TabIndex = 1
        Me.repeatTestBtn.TabStop = False
        Me.repeatTestBtn.Text = "Next Dictation"
        Me.repeatTestBtn.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(4, 849)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(685, 156)
        Me.Panel2.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(10, 98)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(670, 57)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 202.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 475.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(8, 2)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(670, 94)
        Me.TableLayoutPanel5.TabIndex = 31
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(23, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(158, 23)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Extra Added Words"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Red
        Me.Label10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 23)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Ommited Word Mistake"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Location = New System.Drawing.Point(207, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(440, 45)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "All extra added words which is not given in paragraph will be converted to corssed" & _
            " line with red colour. (ex. He is boy. -> He is a boy.)"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(207, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(432, 38)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "All ommited words mistake will be converted to red background   colour. (ex. I liv" & _
            "e in India. -> I live India. )"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 332.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 151.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.dictationNotTypedWords, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel3, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.dictationTotalMarks, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.dictationOmmitedWords, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.dictationIncorrectWords, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel10, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel13, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.dictationMaxMarks, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(111, 563)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 5
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(470, 279)
        Me.TableLayoutPanel6.TabIndex = 13
        '
        'dictationNotTypedWords
        '
        Me.dictationNotTypedWords.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dictationNotTypedWords.AutoSize = True
        Me.dictationNotTypedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dictationNotTypedWords.ForeColor = System.Drawing.Color.Red
        Me.dictationNotTypedWords.Location = New System.Drawing.Point(418, 187)
        Me.dictationNotTypedWords.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.dictationNotTypedWords.Name = "dictationNotTypedWords"
        Me.dictationNotTypedWords.Size = New System.Drawing.Size(49, 19)
        Me.dictationNotTypedWords.TabIndex = 12
        Me.dictationNotTypedWords.Text = "00000"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.totalNotTypedWords)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Panel16)
        Me.Panel3.Controls.Add(Me.Panel17)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Location = New System.Drawing.Point(4, 172)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(317, 49)
        Me.Panel3.TabIndex = 8
        '
        'totalNotTypedWords
        '
        Me.totalNotTypedWords.AutoSize = True
        Me.totalNotTypedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalNotTypedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.totalNotTypedWords.Location = New System.Drawing.Point(277, 24)
        Me.totalNotTypedWords.Name = "totalNotTypedWords"
        Me.totalNotTypedWords.Size = New System.Drawing.Size(30, 23)
        Me.totalNotTypedWords.TabIndex = 17
        Me.totalNotTypedWords.Text = "00"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label41.Location = New System.Drawing.Point(147, 25)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(131, 19)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "Not Typed Words : "
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label5)
        Me.Panel16.Location = New System.Drawing.Point(284, 61)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(126, 48)
        Me.Panel16.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(80, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 22)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "0"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Controls.Add(Me.Label15)
        Me.Panel17.Location = New System.Drawing.Point(-3, 61)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(288, 48)
        Me.Panel17.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Location = New System.Drawing.Point(3, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(214, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 9)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 18)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Marks"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label35.Location = New System.Drawing.Point(3, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(137, 19)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "(-0.5 for each word)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 6)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(240, 19)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Negative marks for not typed words"
        '
        'dictationTotalMarks
        '
        Me.dictationTotalMarks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dictationTotalMarks.AutoSize = True
        Me.dictationTotalMarks.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dictationTotalMarks.Location = New System.Drawing.Point(394, 243)
        Me.dictationTotalMarks.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.dictationTotalMarks.Name = "dictationTotalMarks"
        Me.dictationTotalMarks.Size = New System.Drawing.Size(73, 19)
        Me.dictationTotalMarks.TabIndex = 12
        Me.dictationTotalMarks.Text = "00000000"
        '
        'dictationOmmitedWords
        '
        Me.dictationOmmitedWords.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dictationOmmitedWords.AutoSize = True
        Me.dictationOmmitedWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dictationOmmitedWords.ForeColor = System.Drawing.Color.Red
        Me.dictationOmmitedWords.Location = New System.Drawing.Point(418, 131)
        Me.dictationOmmitedWords.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.dictationOmmitedWords.Name = "dictationOmmitedWords"
        Me.dictationOmmitedWords.Size = New System.Drawing.Size(49, 19)
        Me.dictationOmmitedWords.TabIndex = 11
        Me.dictationOmmitedWords.Text = "00000"
        '
        'dictationIncorrectWords
        '
        Me.dictationIncorrectWords.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dictationIncorrectWords.AutoSize = True
        Me.dictationIncorrectWords.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dictationIncorrectWords.ForeColor = System.Drawing.Color.Red
        Me.dictationIncorrectWords.Location = New System.Drawing.Point(426, 75)
        Me.dictationIncorrectWords.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.dictationIncorrectWords.Name = "dictationIncorrectWords"
        Me.dictationIncorrectWords.Size = New System.Drawing.Size(41, 19)
        Me.dictationIncorrectWords.TabIndex = 10
        Me.dictationIncorrectWords.Text = "0000"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Location = New System.Drawing.Point(4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(317, 49)
        Me.Panel4.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Location = New System.Drawing.Point(284, 61)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(126, 48)
        Me.Panel5.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "0"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Location = New System.Drawing.Point(-3, 61)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(288, 48)
        Me.Panel6.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Location = New System.Drawing.Point(3, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(214, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 18)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Marks"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(3, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Maximum Marks = 70"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 8)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 19)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Maximum Marks"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.totalIncorrectWords)
        Me.Panel7.Controls.Add(Me.Label37)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Location = New System.Drawing.Point(4, 60)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(317, 49)
        Me.Panel7.TabIndex = 6
        '
        'totalIncorrectWords
        '
        Me.totalIncorrectWords.AutoSize = True
        Me.totalIncorrectWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalIncorrectWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.totalIncorrectWords.Location = New System.Drawing.Point(277, 24)
        Me.totalIncorrectWords.Name = "totalIncorrectWords"
        Me.totalIncorrectWords.Size = New System.Drawing.Size(30, 23)
        Me.totalIncorrectWords.TabIndex = 15
        Me.totalIncorrectWords.Text = "00"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label37.Location = New System.Drawing.Point(3, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(137, 19)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "(-0.5 for each word)"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Location = New System.Drawing.Point(284, 61)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(126, 48)
        Me.Panel8.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(80, 9)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 22)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "0"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Location = New System.Drawing.Point(-3, 61)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(288, 48)
        Me.Panel9.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Location = New System.Drawing.Point(3, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(214, 17)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 9)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 18)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Marks"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Location = New System.Drawing.Point(146, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 19)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Incorrect Words : "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 6)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(237, 19)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Negative Marks for incorrect words"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.totalOmmitedWords)
        Me.Panel10.Controls.Add(Me.Label39)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.Panel12)
        Me.Panel10.Controls.Add(Me.Label28)
        Me.Panel10.Controls.Add(Me.Label29)
        Me.Panel10.Location = New System.Drawing.Point(4, 116)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(317, 49)
        Me.Panel10.TabIndex = 7
        '
        'totalOmmitedWords
        '
        Me.totalOmmitedWords.AutoSize = True
        Me.totalOmmitedWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalOmmitedWords.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.totalOmmitedWords.Location = New System.Drawing.Point(277, 24)
        Me.totalOmmitedWords.Name = "totalOmmitedWords"
        Me.totalOmmitedWords.Size = New System.Drawing.Size(30, 23)
        Me.totalOmmitedWords.TabIndex = 17
        Me.totalOmmitedWords.Text = "00"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label39.Location = New System.Drawing.Point(146, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(126, 19)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "Ommited Words : "
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Location = New System.Drawing.Point(284, 61)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(126, 48)
        Me.Panel11.TabIndex = 5
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(80, 9)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 22)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "0"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.Label3)
        Me.Panel12.Location = New System.Drawing.Point(-3, 61)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(288, 48)
        Me.Panel12.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label26.Location = New System.Drawing.Point(3, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(214, 17)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Marks"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label28.Location = New System.Drawing.Point(3, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(137, 19)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "(-0.5 for each word)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 6)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(236, 19)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Negative marks for ommited words"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.Panel15)
        Me.Panel13.Controls.Add(Me.Label33)
        Me.Panel13.Controls.Add(Me.Label34)
        Me.Panel13.Location = New System.Drawing.Point(4, 228)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(317, 49)
        Me.Panel13.TabIndex = 8
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label30)
        Me.Panel14.Location = New System.Drawing.Point(284, 61)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(126, 48)
        Me.Panel14.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(80, 9)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 22)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "0"
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Controls.Add(Me.Label32)
        Me.Panel15.Location = New System.Drawing.Point(-3, 61)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(288, 48)
        Me.Panel15.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label31.Location = New System.Drawing.Point(3, 27)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(214, 17)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Marks = (Net Speed x 30) / 100"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(3, 9)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 18)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Marks"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label33.Location = New System.Drawing.Point(3, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(147, 19)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Maximum Marks (70)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 9)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(161, 19)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Total Marks Obtained *"
        '
        'dictationMaxMarks
        '
        Me.dictationMaxMarks.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dictationMaxMarks.AutoSize = True
        Me.dictationMaxMarks.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dictationMaxMarks.Location = New System.Drawing.Point(434, 19)
        Me.dictationMaxMarks.Margin = New System.Windows.Forms.Padding(3, 3, 18, 3)
        Me.dictationMaxMarks.Name = "dictationMaxMarks"
        Me.dictationMaxMarks.Size = New System.Drawing.Size(33, 19)
        Me.dictationMaxMarks.TabIndex = 9
        Me.dictationMaxMarks.Text = "000"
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 450)
        Me.TableLayoutPanel1.TabIndex = 6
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
        Me.websiteLinkLabel.Text = "www.dictation-practice.example"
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
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(569, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 34)
        Me.Button1.TabIndex = 14
        Me.Button1.TabStop = False
        Me.Button1.Text = "Next Dication"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dictaionEvaluationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "dictaionEvaluationForm"
        Me.Text = "dictaionEvaluationForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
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
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents givenContent As System.Windows.Forms.RichTextBox
    Friend WithEvents userResponse As System.Windows.Forms.RichTextBox
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents incorrectWord As System.Windows.Forms.Label
    Friend WithEvents correctWord As System.Windows.Forms.Label
    Friend WithEvents userName As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents examType As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents grossSpeed As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents netSpeed As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents accuracy As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents timeTaken As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents repeatTestBtn As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dictationTotalMarks As System.Windows.Forms.Label
    Friend WithEvents dictationOmmitedWords As System.Windows.Forms.Label
    Friend WithEvents dictationIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents dictationMaxMarks As System.Windows.Forms.Label
    Friend WithEvents dictationNotTypedWords As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents totalNotTypedWords As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents totalIncorrectWords As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents totalOmmitedWords As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents notTypedWordOfTable As System.Windows.Forms.Label
    Friend WithEvents ommitedWordOfTable As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
