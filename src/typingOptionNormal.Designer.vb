<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class typingOptionNormal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(typingOptionNormal))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.durationCB = New System.Windows.Forms.ComboBox()
        Me.testLanguageCB = New System.Windows.Forms.ComboBox()
        Me.editPara = New System.Windows.Forms.Button()
        Me.startTest = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.inputPara = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.selectParagraphCB = New System.Windows.Forms.ComboBox()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.applicationUsed = New System.Windows.Forms.Label()
        Me.helpButton = New System.Windows.Forms.Button()
        Me.settingsButton = New System.Windows.Forms.Button()
        Me.payNowButton = New System.Windows.Forms.Button()
        Me.activateSoftware = New System.Windows.Forms.Button()
        Me.notActivatedMessage = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.username = New System.Windows.Forms.TextBox()
        Me.paragraphTypeShortLong = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(94, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Duration :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(56, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Test Language :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'durationCB
        '
        Me.durationCB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.durationCB.DropDownHeight = 150
        Me.durationCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.durationCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.durationCB.FormattingEnabled = True
        Me.durationCB.IntegralHeight = False
        Me.durationCB.Location = New System.Drawing.Point(188, 35)
        Me.durationCB.Name = "durationCB"
        Me.durationCB.Size = New System.Drawing.Size(182, 27)
        Me.durationCB.TabIndex = 4
        '
        'testLanguageCB
        '
        Me.testLanguageCB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.testLanguageCB.DropDownHeight = 150
        Me.testLanguageCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.testLanguageCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testLanguageCB.FormattingEnabled = True
        Me.testLanguageCB.IntegralHeight = False
        Me.testLanguageCB.Location = New System.Drawing.Point(188, 67)
        Me.testLanguageCB.Name = "testLanguageCB"
        Me.testLanguageCB.Size = New System.Drawing.Size(182, 27)
        Me.testLanguageCB.TabIndex = 5
        '
        'editPara
        '
        Me.editPara.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editPara.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPara.Location = New System.Drawing.Point(188, 1)
        Me.editPara.Margin = New System.Windows.Forms.Padding(1)
        Me.editPara.Name = "editPara"
        Me.editPara.Size = New System.Drawing.Size(186, 33)
        Me.editPara.TabIndex = 7
        Me.editPara.Text = "Edit Paragraph"
        Me.editPara.UseVisualStyleBackColor = True
        '
        'startTest
        '
        Me.startTest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.startTest.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startTest.Location = New System.Drawing.Point(2, 171)
        Me.startTest.Margin = New System.Windows.Forms.Padding(1)
        Me.startTest.Name = "startTest"
        Me.startTest.Size = New System.Drawing.Size(373, 33)
        Me.startTest.TabIndex = 5
        Me.startTest.Text = "Start Test"
        Me.startTest.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.editPara, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.inputPara, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(1, 206)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(375, 35)
        Me.TableLayoutPanel6.TabIndex = 7
        '
        'inputPara
        '
        Me.inputPara.Dock = System.Windows.Forms.DockStyle.Fill
        Me.inputPara.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inputPara.Location = New System.Drawing.Point(1, 1)
        Me.inputPara.Margin = New System.Windows.Forms.Padding(1)
        Me.inputPara.Name = "inputPara"
        Me.inputPara.Size = New System.Drawing.Size(185, 33)
        Me.inputPara.TabIndex = 6
        Me.inputPara.Text = "Input Paragraph"
        Me.inputPara.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Select Paragraph :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'selectParagraphCB
        '
        Me.selectParagraphCB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.selectParagraphCB.DropDownHeight = 150
        Me.selectParagraphCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.selectParagraphCB.DropDownWidth = 400
        Me.selectParagraphCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectParagraphCB.FormattingEnabled = True
        Me.selectParagraphCB.IntegralHeight = False
        Me.selectParagraphCB.Location = New System.Drawing.Point(188, 133)
        Me.selectParagraphCB.Name = "selectParagraphCB"
        Me.selectParagraphCB.Size = New System.Drawing.Size(182, 27)
        Me.selectParagraphCB.TabIndex = 6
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.websiteLinkLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 450)
        Me.TableLayoutPanel1.TabIndex = 1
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
        Me.websiteLinkLabel.Text = "www.practice-site.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.notActivatedMessage, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 70)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(794, 354)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.applicationUsed, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.helpButton, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.settingsButton, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.payNowButton, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.activateSoftware, 2, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(794, 35)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'applicationUsed
        '
        Me.applicationUsed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.applicationUsed.AutoSize = True
        Me.applicationUsed.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applicationUsed.Location = New System.Drawing.Point(3, 4)
        Me.applicationUsed.Name = "applicationUsed"
        Me.applicationUsed.Size = New System.Drawing.Size(165, 26)
        Me.applicationUsed.TabIndex = 6
        Me.applicationUsed.Text = "Application used :"
        Me.applicationUsed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'helpButton
        '
        Me.helpButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.helpButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpButton.Location = New System.Drawing.Point(647, 3)
        Me.helpButton.Name = "helpButton"
        Me.helpButton.Size = New System.Drawing.Size(124, 29)
        Me.helpButton.TabIndex = 9
        Me.helpButton.TabStop = False
        Me.helpButton.Text = "Help"
        Me.helpButton.UseVisualStyleBackColor = True
        '
        'settingsButton
        '
        Me.settingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.settingsButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settingsButton.Location = New System.Drawing.Point(517, 3)
        Me.settingsButton.Name = "settingsButton"
        Me.settingsButton.Size = New System.Drawing.Size(124, 29)
        Me.settingsButton.TabIndex = 7
        Me.settingsButton.TabStop = False
        Me.settingsButton.Text = "Settings"
        Me.settingsButton.UseVisualStyleBackColor = True
        '
        'payNowButton
        '
        Me.payNowButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.payNowButton.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payNowButton.ForeColor = System.Drawing.Color.Black
        Me.payNowButton.Location = New System.Drawing.Point(207, 3)
        Me.payNowButton.Name = "payNowButton"
        Me.payNowButton.Size = New System.Drawing.Size(174, 29)
        Me.payNowButton.TabIndex = 8
        Me.payNowButton.TabStop = False
        Me.payNowButton.Text = "How to activate?"
        Me.payNowButton.UseVisualStyleBackColor = True
        '
        'activateSoftware
        '
        Me.activateSoftware.Dock = System.Windows.Forms.DockStyle.Fill
        Me.activateSoftware.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activateSoftware.Location = New System.Drawing.Point(387, 3)
        Me.activateSoftware.Name = "activateSoftware"
        Me.activateSoftware.Size = New System.Drawing.Size(124, 29)
        Me.activateSoftware.TabIndex = 0
        Me.activateSoftware.TabStop = False
        Me.activateSoftware.Text = "Activate Software"
        Me.activateSoftware.UseVisualStyleBackColor = True
        '
        'notActivatedMessage
        '
        Me.notActivatedMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.notActivatedMessage.AutoSize = True
        Me.notActivatedMessage.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notActivatedMessage.ForeColor = System.Drawing.Color.Red
        Me.notActivatedMessage.Location = New System.Drawing.Point(151, 36)
        Me.notActivatedMessage.Name = "notActivatedMessage"
        Me.notActivatedMessage.Size = New System.Drawing.Size(492, 26)
        Me.notActivatedMessage.TabIndex = 7
        Me.notActivatedMessage.Text = "Software not activated. (Only one paragraph will open)"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.startTest, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(208, 67)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(377, 242)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.77273!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.22727!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.durationCB, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.testLanguageCB, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.selectParagraphCB, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.username, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.paragraphTypeShortLong, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(373, 165)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'username
        '
        Me.username.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.username.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.username.Location = New System.Drawing.Point(188, 3)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(182, 27)
        Me.username.TabIndex = 7
        '
        'paragraphTypeShortLong
        '
        Me.paragraphTypeShortLong.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paragraphTypeShortLong.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paragraphTypeShortLong.FormattingEnabled = True
        Me.paragraphTypeShortLong.Location = New System.Drawing.Point(188, 99)
        Me.paragraphTypeShortLong.Name = "paragraphTypeShortLong"
        Me.paragraphTypeShortLong.Size = New System.Drawing.Size(182, 27)
        Me.paragraphTypeShortLong.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Paragraph Size :"
        '
        'typingOptionNormal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "typingOptionNormal"
        Me.Text = "typingOptionNormal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents durationCB As System.Windows.Forms.ComboBox
    Friend WithEvents testLanguageCB As System.Windows.Forms.ComboBox
    Friend WithEvents editPara As System.Windows.Forms.Button
    Friend WithEvents startTest As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents inputPara As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents selectParagraphCB As System.Windows.Forms.ComboBox
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As LorbeVia.WebsiteLinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents applicationUsed As System.Windows.Forms.Label
    Friend WithEvents helpButton As System.Windows.Forms.Button
    Friend WithEvents settingsButton As System.Windows.Forms.Button
    Friend WithEvents payNowButton As System.Windows.Forms.Button
    Friend WithEvents activateSoftware As System.Windows.Forms.Button
    Friend WithEvents notActivatedMessage As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents username As System.Windows.Forms.TextBox
    Friend WithEvents paragraphTypeShortLong As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
