<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class typingResponse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(typingResponse))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel
        Me.applicationName = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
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
        Me.Label5 = New System.Windows.Forms.Label
        Me.pendingWords = New System.Windows.Forms.Label
        Me.givenContent = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.nextParagraph2 = New System.Windows.Forms.Button
        Me.userResponse = New System.Windows.Forms.RichTextBox
        Me.nextParagraph1 = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 657)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 623)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(794, 34)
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
        Me.applicationName.Size = New System.Drawing.Size(794, 98)
        Me.applicationName.TabIndex = 1
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 519)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.givenContent, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.userResponse, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.nextParagraph1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(48, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 184.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(693, 557)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.incorrectWord, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.correctWord, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.keystrokeCount, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.userName, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.duration, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.backspaceCount, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label16, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.grossSpeed, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.netSpeed, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label14, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.accuracy, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.timeTaken, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.totalWords, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.pendingWords, 3, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 40)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 6
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(685, 178)
        Me.TableLayoutPanel3.TabIndex = 2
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
        Me.incorrectWord.Location = New System.Drawing.Point(516, 61)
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
        Me.correctWord.Location = New System.Drawing.Point(174, 61)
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
        Me.keystrokeCount.Location = New System.Drawing.Point(516, 32)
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
        Me.Label1.Location = New System.Drawing.Point(422, 3)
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
        Me.userName.Location = New System.Drawing.Point(174, 3)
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
        Me.duration.Location = New System.Drawing.Point(516, 3)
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
        Me.Label9.Location = New System.Drawing.Point(47, 61)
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
        Me.backspaceCount.Location = New System.Drawing.Point(174, 32)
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
        Me.Label7.Location = New System.Drawing.Point(375, 61)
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
        Me.Label6.Location = New System.Drawing.Point(21, 32)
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
        Me.Label3.Location = New System.Drawing.Point(367, 32)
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
        Me.Label16.Location = New System.Drawing.Point(52, 150)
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
        Me.grossSpeed.Location = New System.Drawing.Point(174, 150)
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
        Me.Label18.Location = New System.Drawing.Point(409, 150)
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
        Me.netSpeed.Location = New System.Drawing.Point(516, 150)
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
        Me.Label14.Location = New System.Drawing.Point(421, 119)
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
        Me.accuracy.Location = New System.Drawing.Point(516, 119)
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
        Me.Label12.Location = New System.Drawing.Point(66, 119)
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
        Me.timeTaken.Location = New System.Drawing.Point(174, 119)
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
        Me.Label2.Location = New System.Drawing.Point(60, 90)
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
        Me.totalWords.Location = New System.Drawing.Point(174, 90)
        Me.totalWords.Name = "totalWords"
        Me.totalWords.Size = New System.Drawing.Size(96, 23)
        Me.totalWords.TabIndex = 27
        Me.totalWords.Text = "totalWords"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(376, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 23)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Pending words :"
        '
        'pendingWords
        '
        Me.pendingWords.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pendingWords.AutoSize = True
        Me.pendingWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendingWords.Location = New System.Drawing.Point(516, 90)
        Me.pendingWords.Name = "pendingWords"
        Me.pendingWords.Size = New System.Drawing.Size(123, 23)
        Me.pendingWords.TabIndex = 29
        Me.pendingWords.Text = "pendingWords"
        '
        'givenContent
        '
        Me.givenContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.givenContent.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.givenContent.Location = New System.Drawing.Point(4, 225)
        Me.givenContent.Name = "givenContent"
        Me.givenContent.ShortcutsEnabled = False
        Me.givenContent.Size = New System.Drawing.Size(685, 142)
        Me.givenContent.TabIndex = 3
        Me.givenContent.TabStop = False
        Me.givenContent.Text = ""
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.nextParagraph2, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 520)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(691, 36)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'nextParagraph2
        '
        Me.nextParagraph2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph2.Location = New System.Drawing.Point(572, 2)
        Me.nextParagraph2.Margin = New System.Windows.Forms.Padding(2)
        Me.nextParagraph2.Name = "nextParagraph2"
        Me.nextParagraph2.Size = New System.Drawing.Size(117, 32)
        Me.nextParagraph2.TabIndex = 1
        Me.nextParagraph2.TabStop = False
        Me.nextParagraph2.Text = "Next Paragraph"
        Me.nextParagraph2.UseVisualStyleBackColor = True
        '
        'userResponse
        '
        Me.userResponse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userResponse.Location = New System.Drawing.Point(4, 374)
        Me.userResponse.Name = "userResponse"
        Me.userResponse.ShortcutsEnabled = False
        Me.userResponse.Size = New System.Drawing.Size(685, 142)
        Me.userResponse.TabIndex = 5
        Me.userResponse.TabStop = False
        Me.userResponse.Text = ""
        '
        'nextParagraph1
        '
        Me.nextParagraph1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.nextParagraph1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextParagraph1.Location = New System.Drawing.Point(572, 2)
        Me.nextParagraph1.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.nextParagraph1.Name = "nextParagraph1"
        Me.nextParagraph1.Size = New System.Drawing.Size(117, 33)
        Me.nextParagraph1.TabIndex = 6
        Me.nextParagraph1.TabStop = False
        Me.nextParagraph1.Text = "Next Paragraph"
        Me.nextParagraph1.UseVisualStyleBackColor = True
        '
        'typingResponse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 657)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "typingResponse"
        Me.Text = "Typing Response Form"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents incorrectWord As System.Windows.Forms.Label
    Friend WithEvents correctWord As System.Windows.Forms.Label
    Friend WithEvents keystrokeCount As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents userName As System.Windows.Forms.Label
    Friend WithEvents duration As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents backspaceCount As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents grossSpeed As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents netSpeed As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents accuracy As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents timeTaken As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents totalWords As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pendingWords As System.Windows.Forms.Label
    Friend WithEvents givenContent As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents nextParagraph2 As System.Windows.Forms.Button
    Friend WithEvents userResponse As System.Windows.Forms.RichTextBox
    Friend WithEvents nextParagraph1 As System.Windows.Forms.Button
End Class
