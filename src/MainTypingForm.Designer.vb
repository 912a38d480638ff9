<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainTypingForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainTypingForm))
        Me.previousButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.dayNightMode = New System.Windows.Forms.Button()
        Me.keyboardSound = New System.Windows.Forms.Button()
        Me.remingtonCheckbox = New System.Windows.Forms.CheckBox()
        Me.timerText = New System.Windows.Forms.Label()
        Me.pause = New System.Windows.Forms.Button()
        Me.fullScreenBtn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.paragraphTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.createMultiplePdf = New System.Windows.Forms.Button()
        Me.createPdf = New System.Windows.Forms.Button()
        Me.submitBtnOnFullScreen = New System.Windows.Forms.Button()
        Me.fontCB = New System.Windows.Forms.ComboBox()
        Me.editParagraphBtn = New System.Windows.Forms.Button()
        Me.addParagraph = New System.Windows.Forms.Button()
        Me.selectedParagraphCB = New System.Windows.Forms.ComboBox()
        Me.nextButton = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.whatToType = New System.Windows.Forms.RichTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.whereToType = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.fontSizeLabel = New System.Windows.Forms.Label()
        Me.aMinus = New System.Windows.Forms.Button()
        Me.aPlus = New System.Windows.Forms.Button()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rollNoText = New System.Windows.Forms.Label()
        Me.userNameText = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.showHideScoreContainerPanel_CB = New System.Windows.Forms.CheckBox()
        Me.scoreContainerPanel = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.bc = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ewc = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cw = New System.Windows.Forms.Label()
        Me.ttw = New System.Windows.Forms.Label()
        Me.pw = New System.Windows.Forms.Label()
        Me.tkc = New System.Windows.Forms.Label()
        Me.tw = New System.Windows.Forms.Label()
        Me.submit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.paragraphTableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.scoreContainerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'previousButton
        '
        Me.previousButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.previousButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.previousButton.Location = New System.Drawing.Point(314, 3)
        Me.previousButton.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.previousButton.Name = "previousButton"
        Me.previousButton.Size = New System.Drawing.Size(32, 28)
        Me.previousButton.TabIndex = 2
        Me.previousButton.Text = "<<"
        Me.previousButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.applicationName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.websiteLinkLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(862, 629)
        Me.TableLayoutPanel1.TabIndex = 2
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
        Me.applicationName.Size = New System.Drawing.Size(856, 90)
        Me.applicationName.TabIndex = 0
        Me.applicationName.Text = "Label1"
        Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 21)
        Me.websiteLinkLabel.LinkColor = System.Drawing.Color.Blue
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 603)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(856, 26)
        Me.websiteLinkLabel.TabIndex = 1
        Me.websiteLinkLabel.TabStop = True
        Me.websiteLinkLabel.Text = "www.ixraliatyping.com"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel12, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel18, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 93)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(856, 507)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel5, 0, 1)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(682, 505)
        Me.TableLayoutPanel12.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 186.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.dayNightMode, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.keyboardSound, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.remingtonCheckbox, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.timerText, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pause, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.fullScreenBtn, 4, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(682, 30)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'dayNightMode
        '
        Me.dayNightMode.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.dayNightMode.BackgroundImage = My.Resources.Resources.night_mode
        Me.dayNightMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.dayNightMode.Location = New System.Drawing.Point(306, 3)
        Me.dayNightMode.Name = "dayNightMode"
        Me.dayNightMode.Size = New System.Drawing.Size(32, 24)
        Me.dayNightMode.TabIndex = 3
        Me.dayNightMode.UseVisualStyleBackColor = True
        '
        'keyboardSound
        '
        Me.keyboardSound.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.keyboardSound.BackgroundImage = My.Resources.Resources.mute
        Me.keyboardSound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.keyboardSound.Location = New System.Drawing.Point(345, 3)
        Me.keyboardSound.Name = "keyboardSound"
        Me.keyboardSound.Size = New System.Drawing.Size(32, 24)
        Me.keyboardSound.TabIndex = 4
        Me.keyboardSound.UseVisualStyleBackColor = True
        '
        'remingtonCheckbox
        '
        Me.remingtonCheckbox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.remingtonCheckbox.AutoSize = True
        Me.remingtonCheckbox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remingtonCheckbox.Location = New System.Drawing.Point(10, 3)
        Me.remingtonCheckbox.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.remingtonCheckbox.Name = "remingtonCheckbox"
        Me.remingtonCheckbox.Size = New System.Drawing.Size(173, 23)
        Me.remingtonCheckbox.TabIndex = 5
        Me.remingtonCheckbox.Text = "Inbuilt Remington Gail"
        Me.remingtonCheckbox.UseVisualStyleBackColor = True
        '
        'timerText
        '
        Me.timerText.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.timerText.AutoSize = True
        Me.timerText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timerText.Location = New System.Drawing.Point(500, 3)
        Me.timerText.Name = "timerText"
        Me.timerText.Size = New System.Drawing.Size(149, 23)
        Me.timerText.TabIndex = 1
        Me.timerText.Text = "Time Left : 00 : 00"
        '
        'pause
        '
        Me.pause.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pause.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pause.Image = CType(resources.GetObject("pause.Image"), System.Drawing.Image)
        Me.pause.Location = New System.Drawing.Point(652, 2)
        Me.pause.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.pause.Name = "pause"
        Me.pause.Size = New System.Drawing.Size(25, 25)
        Me.pause.TabIndex = 6
        Me.pause.TabStop = False
        Me.pause.UseVisualStyleBackColor = True
        '
        'fullScreenBtn
        '
        Me.fullScreenBtn.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.fullScreenBtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullScreenBtn.Location = New System.Drawing.Point(383, 3)
        Me.fullScreenBtn.Name = "fullScreenBtn"
        Me.fullScreenBtn.Size = New System.Drawing.Size(100, 24)
        Me.fullScreenBtn.TabIndex = 7
        Me.fullScreenBtn.Text = "Full Screen"
        Me.fullScreenBtn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.paragraphTableLayoutPanel, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel7, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 30)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(676, 472)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'paragraphTableLayoutPanel
        '
        Me.paragraphTableLayoutPanel.ColumnCount = 1
        Me.paragraphTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.paragraphTableLayoutPanel.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.paragraphTableLayoutPanel.Controls.Add(Me.Panel3, 0, 0)
        Me.paragraphTableLayoutPanel.Controls.Add(Me.Panel4, 0, 1)
        Me.paragraphTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.paragraphTableLayoutPanel.Location = New System.Drawing.Point(3, 0)
        Me.paragraphTableLayoutPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.paragraphTableLayoutPanel.Name = "paragraphTableLayoutPanel"
        Me.paragraphTableLayoutPanel.RowCount = 3
        Me.paragraphTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.paragraphTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.paragraphTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.paragraphTableLayoutPanel.Size = New System.Drawing.Size(534, 469)
        Me.paragraphTableLayoutPanel.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 8
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.createMultiplePdf, 7, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.createPdf, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.submitBtnOnFullScreen, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.fontCB, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.editParagraphBtn, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.addParagraph, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.selectedParagraphCB, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.nextButton, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.previousButton, 3, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 346)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(534, 73)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'createMultiplePdf
        '
        Me.createMultiplePdf.BackgroundImage = My.Resources.Resources.multiplePdfOriginal
        Me.createMultiplePdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.createMultiplePdf.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.createMultiplePdf.Location = New System.Drawing.Point(499, 3)
        Me.createMultiplePdf.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.createMultiplePdf.Name = "createMultiplePdf"
        Me.createMultiplePdf.Size = New System.Drawing.Size(32, 28)
        Me.createMultiplePdf.TabIndex = 8
        Me.createMultiplePdf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.createMultiplePdf.UseVisualStyleBackColor = True
        '
        'createPdf
        '
        Me.createPdf.BackgroundImage = My.Resources.Resources.pdf
        Me.createPdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.createPdf.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.createPdf.Location = New System.Drawing.Point(461, 3)
        Me.createPdf.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.createPdf.Name = "createPdf"
        Me.createPdf.Size = New System.Drawing.Size(32, 28)
        Me.createPdf.TabIndex = 7
        Me.createPdf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.createPdf.UseVisualStyleBackColor = True
        '
        'submitBtnOnFullScreen
        '
        Me.submitBtnOnFullScreen.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.submitBtnOnFullScreen.BackColor = System.Drawing.SystemColors.Highlight
        Me.submitBtnOnFullScreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.submitBtnOnFullScreen.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submitBtnOnFullScreen.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.submitBtnOnFullScreen.Location = New System.Drawing.Point(240, 0)
        Me.submitBtnOnFullScreen.Margin = New System.Windows.Forms.Padding(0)
        Me.submitBtnOnFullScreen.Name = "submitBtnOnFullScreen"
        Me.submitBtnOnFullScreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.submitBtnOnFullScreen.Size = New System.Drawing.Size(71, 34)
        Me.submitBtnOnFullScreen.TabIndex = 6
        Me.submitBtnOnFullScreen.TabStop = False
        Me.submitBtnOnFullScreen.Text = "Submit"
        Me.submitBtnOnFullScreen.UseVisualStyleBackColor = False
        Me.submitBtnOnFullScreen.Visible = False
        '
        'fontCB
        '
        Me.fontCB.DropDownHeight = 200
        Me.fontCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fontCB.DropDownWidth = 100
        Me.fontCB.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fontCB.FormattingEnabled = True
        Me.fontCB.IntegralHeight = False
        Me.fontCB.Location = New System.Drawing.Point(3, 38)
        Me.fontCB.Name = "fontCB"
        Me.fontCB.Size = New System.Drawing.Size(90, 21)
        Me.fontCB.TabIndex = 5
        Me.fontCB.Visible = False
        '
        'editParagraphBtn
        '
        Me.editParagraphBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editParagraphBtn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editParagraphBtn.Location = New System.Drawing.Point(123, 3)
        Me.editParagraphBtn.Name = "editParagraphBtn"
        Me.editParagraphBtn.Size = New System.Drawing.Size(114, 29)
        Me.editParagraphBtn.TabIndex = 1
        Me.editParagraphBtn.Text = "Edit Paragraph"
        Me.editParagraphBtn.UseVisualStyleBackColor = True
        '
        'addParagraph
        '
        Me.addParagraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.addParagraph.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addParagraph.Location = New System.Drawing.Point(3, 3)
        Me.addParagraph.Name = "addParagraph"
        Me.addParagraph.Size = New System.Drawing.Size(114, 29)
        Me.addParagraph.TabIndex = 0
        Me.addParagraph.Text = "Add Paragraph"
        Me.addParagraph.UseVisualStyleBackColor = True
        '
        'selectedParagraphCB
        '
        Me.selectedParagraphCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectedParagraphCB.DropDownHeight = 200
        Me.selectedParagraphCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.selectedParagraphCB.DropDownWidth = 450
        Me.selectedParagraphCB.Font = New System.Drawing.Font("Mangal", 9.0!)
        Me.selectedParagraphCB.FormattingEnabled = True
        Me.selectedParagraphCB.IntegralHeight = False
        Me.selectedParagraphCB.Location = New System.Drawing.Point(352, 4)
        Me.selectedParagraphCB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.selectedParagraphCB.Name = "selectedParagraphCB"
        Me.selectedParagraphCB.Size = New System.Drawing.Size(65, 24)
        Me.selectedParagraphCB.TabIndex = 0
        '
        'nextButton
        '
        Me.nextButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nextButton.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nextButton.Location = New System.Drawing.Point(423, 3)
        Me.nextButton.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.nextButton.Name = "nextButton"
        Me.nextButton.Size = New System.Drawing.Size(32, 28)
        Me.nextButton.TabIndex = 1
        Me.nextButton.Text = ">>"
        Me.nextButton.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.whatToType)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Font = New System.Drawing.Font("Mangal", 8.25!)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(528, 164)
        Me.Panel3.TabIndex = 0
        '
        'whatToType
        '
        Me.whatToType.BackColor = System.Drawing.SystemColors.Window
        Me.whatToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whatToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whatToType.Font = New System.Drawing.Font("Mangal", 14.25!)
        Me.whatToType.Location = New System.Drawing.Point(0, 0)
        Me.whatToType.Name = "whatToType"
        Me.whatToType.ReadOnly = True
        Me.whatToType.ShortcutsEnabled = False
        Me.whatToType.Size = New System.Drawing.Size(526, 162)
        Me.whatToType.TabIndex = 0
        Me.whatToType.Text = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.whereToType)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Font = New System.Drawing.Font("Mangal", 8.25!)
        Me.Panel4.Location = New System.Drawing.Point(3, 176)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(528, 167)
        Me.Panel4.TabIndex = 1
        '
        'whereToType
        '
        Me.whereToType.BackColor = System.Drawing.SystemColors.Window
        Me.whereToType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.whereToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whereToType.Font = New System.Drawing.Font("Mangal", 14.25!)
        Me.whereToType.Location = New System.Drawing.Point(0, 0)
        Me.whereToType.Name = "whereToType"
        Me.whereToType.Size = New System.Drawing.Size(526, 165)
        Me.whereToType.TabIndex = 0
        Me.whereToType.Text = ""
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(543, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(130, 466)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(38, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(89, 460)
        Me.Panel7.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.fontSizeLabel)
        Me.Panel6.Controls.Add(Me.aMinus)
        Me.Panel6.Controls.Add(Me.aPlus)
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(35, 165)
        Me.Panel6.TabIndex = 2
        '
        'fontSizeLabel
        '
        Me.fontSizeLabel.AutoSize = True
        Me.fontSizeLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fontSizeLabel.Location = New System.Drawing.Point(3, 54)
        Me.fontSizeLabel.Name = "fontSizeLabel"
        Me.fontSizeLabel.Size = New System.Drawing.Size(25, 19)
        Me.fontSizeLabel.TabIndex = 2
        Me.fontSizeLabel.Text = "77"
        '
        'aMinus
        '
        Me.aMinus.Location = New System.Drawing.Point(1, 27)
        Me.aMinus.Name = "aMinus"
        Me.aMinus.Size = New System.Drawing.Size(30, 25)
        Me.aMinus.TabIndex = 1
        Me.aMinus.Text = "A-"
        Me.aMinus.UseVisualStyleBackColor = True
        '
        'aPlus
        '
        Me.aPlus.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.aPlus.Location = New System.Drawing.Point(1, 0)
        Me.aPlus.Margin = New System.Windows.Forms.Padding(0)
        Me.aPlus.Name = "aPlus"
        Me.aPlus.Size = New System.Drawing.Size(32, 25)
        Me.aPlus.TabIndex = 0
        Me.aPlus.Text = "A+"
        Me.aPlus.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.TableLayoutPanel19, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.submit, 0, 2)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(684, 1)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(171, 505)
        Me.TableLayoutPanel18.TabIndex = 2
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(169, 102)
        Me.TableLayoutPanel19.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Image = My.Resources.Resources.user_image
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 102)
        Me.Label6.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rollNoText)
        Me.Panel1.Controls.Add(Me.userNameText)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(97, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(72, 102)
        Me.Panel1.TabIndex = 2
        '
        'rollNoText
        '
        Me.rollNoText.AutoSize = True
        Me.rollNoText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rollNoText.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.rollNoText.Location = New System.Drawing.Point(3, 3)
        Me.rollNoText.Name = "rollNoText"
        Me.rollNoText.Size = New System.Drawing.Size(96, 23)
        Me.rollNoText.TabIndex = 4
        Me.rollNoText.Text = "John Smith"
        '
        'userNameText
        '
        Me.userNameText.AutoSize = True
        Me.userNameText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userNameText.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.userNameText.Location = New System.Drawing.Point(3, 32)
        Me.userNameText.Name = "userNameText"
        Me.userNameText.Size = New System.Drawing.Size(96, 23)
        Me.userNameText.TabIndex = 3
        Me.userNameText.Text = "John Smith"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.showHideScoreContainerPanel_CB)
        Me.Panel2.Controls.Add(Me.scoreContainerPanel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 104)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(169, 359)
        Me.Panel2.TabIndex = 1
        '
        'showHideScoreContainerPanel_CB
        '
        Me.showHideScoreContainerPanel_CB.AutoSize = True
        Me.showHideScoreContainerPanel_CB.Location = New System.Drawing.Point(6, 2)
        Me.showHideScoreContainerPanel_CB.Name = "showHideScoreContainerPanel_CB"
        Me.showHideScoreContainerPanel_CB.Size = New System.Drawing.Size(80, 17)
        Me.showHideScoreContainerPanel_CB.TabIndex = 1
        Me.showHideScoreContainerPanel_CB.Text = "Show/Hide"
        Me.showHideScoreContainerPanel_CB.UseVisualStyleBackColor = True
        '
        'scoreContainerPanel
        '
        Me.scoreContainerPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scoreContainerPanel.Controls.Add(Me.Label9)
        Me.scoreContainerPanel.Controls.Add(Me.Label16)
        Me.scoreContainerPanel.Controls.Add(Me.Label17)
        Me.scoreContainerPanel.Controls.Add(Me.Label11)
        Me.scoreContainerPanel.Controls.Add(Me.bc)
        Me.scoreContainerPanel.Controls.Add(Me.Label15)
        Me.scoreContainerPanel.Controls.Add(Me.ewc)
        Me.scoreContainerPanel.Controls.Add(Me.Label13)
        Me.scoreContainerPanel.Controls.Add(Me.cw)
        Me.scoreContainerPanel.Controls.Add(Me.ttw)
        Me.scoreContainerPanel.Controls.Add(Me.pw)
        Me.scoreContainerPanel.Controls.Add(Me.tkc)
        Me.scoreContainerPanel.Controls.Add(Me.tw)
        Me.scoreContainerPanel.Location = New System.Drawing.Point(0, 19)
        Me.scoreContainerPanel.Name = "scoreContainerPanel"
        Me.scoreContainerPanel.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.scoreContainerPanel.Size = New System.Drawing.Size(150, 385)
        Me.scoreContainerPanel.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Location = New System.Drawing.Point(2, 187)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 23)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Instructions :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.Location = New System.Drawing.Point(2, 330)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(221, 57)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "* You have to submit the test as " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   soon as you completes the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   paragraph."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Location = New System.Drawing.Point(2, 3)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(132, 23)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Current Score : "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Location = New System.Drawing.Point(2, 215)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(233, 38)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "* Type the word which is indicated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   with yellow."
        '
        'bc
        '
        Me.bc.AutoSize = True
        Me.bc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bc.Location = New System.Drawing.Point(2, 50)
        Me.bc.Margin = New System.Windows.Forms.Padding(0)
        Me.bc.Name = "bc"
        Me.bc.Size = New System.Drawing.Size(140, 19)
        Me.bc.TabIndex = 1
        Me.bc.Text = "Backspace Count : 0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Location = New System.Drawing.Point(2, 290)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(213, 38)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "* Red colour denotes you typed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   incorrect word."
        '
        'ewc
        '
        Me.ewc.AutoSize = True
        Me.ewc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ewc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ewc.Location = New System.Drawing.Point(2, 72)
        Me.ewc.Margin = New System.Windows.Forms.Padding(0)
        Me.ewc.Name = "ewc"
        Me.ewc.Size = New System.Drawing.Size(105, 19)
        Me.ewc.TabIndex = 1
        Me.ewc.Text = "Error Words : 0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(2, 253)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(227, 38)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "* Green colour denotes you typed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   correct word."
        '
        'cw
        '
        Me.cw.AutoSize = True
        Me.cw.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cw.Location = New System.Drawing.Point(2, 94)
        Me.cw.Margin = New System.Windows.Forms.Padding(0)
        Me.cw.Name = "cw"
        Me.cw.Size = New System.Drawing.Size(121, 19)
        Me.cw.TabIndex = 1
        Me.cw.Text = "Correct Words : 0"
        '
        'ttw
        '
        Me.ttw.AutoSize = True
        Me.ttw.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ttw.Location = New System.Drawing.Point(2, 116)
        Me.ttw.Margin = New System.Windows.Forms.Padding(0)
        Me.ttw.Name = "ttw"
        Me.ttw.Size = New System.Drawing.Size(148, 19)
        Me.ttw.TabIndex = 1
        Me.ttw.Text = "Total Typed Words : 0"
        '
        'pw
        '
        Me.pw.AutoSize = True
        Me.pw.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pw.Location = New System.Drawing.Point(2, 138)
        Me.pw.Margin = New System.Windows.Forms.Padding(0)
        Me.pw.Name = "pw"
        Me.pw.Size = New System.Drawing.Size(126, 19)
        Me.pw.TabIndex = 1
        Me.pw.Text = "Pending Words : 0"
        '
        'tkc
        '
        Me.tkc.AutoSize = True
        Me.tkc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tkc.Location = New System.Drawing.Point(2, 28)
        Me.tkc.Margin = New System.Windows.Forms.Padding(0)
        Me.tkc.Name = "tkc"
        Me.tkc.Size = New System.Drawing.Size(133, 19)
        Me.tkc.TabIndex = 1
        Me.tkc.Text = "Keystroke Count : 0"
        '
        'tw
        '
        Me.tw.AutoSize = True
        Me.tw.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tw.Location = New System.Drawing.Point(2, 160)
        Me.tw.Margin = New System.Windows.Forms.Padding(0)
        Me.tw.Name = "tw"
        Me.tw.Size = New System.Drawing.Size(106, 19)
        Me.tw.TabIndex = 1
        Me.tw.Text = "Total Words : 0"
        '
        'submit
        '
        Me.submit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.submit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.submit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submit.Location = New System.Drawing.Point(4, 467)
        Me.submit.Name = "submit"
        Me.submit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.submit.Size = New System.Drawing.Size(163, 34)
        Me.submit.TabIndex = 5
        Me.submit.TabStop = False
        Me.submit.Text = "Submit"
        Me.submit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'mainTypingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(862, 629)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainTypingForm"
        Me.Text = "Ixralia Typing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.paragraphTableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.scoreContainerPanel.ResumeLayout(False)
        Me.scoreContainerPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents previousButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents remingtonCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents selectedParagraphCB As System.Windows.Forms.ComboBox
    Friend WithEvents nextButton As System.Windows.Forms.Button
    Friend WithEvents timerText As System.Windows.Forms.Label
    Friend WithEvents pause As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rollNoText As System.Windows.Forms.Label
    Friend WithEvents userNameText As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tkc As System.Windows.Forms.Label
    Friend WithEvents tw As System.Windows.Forms.Label
    Friend WithEvents pw As System.Windows.Forms.Label
    Friend WithEvents ttw As System.Windows.Forms.Label
    Friend WithEvents cw As System.Windows.Forms.Label
    Friend WithEvents ewc As System.Windows.Forms.Label
    Friend WithEvents bc As System.Windows.Forms.Label
    Friend WithEvents submit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents paragraphTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents whatToType As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents whereToType As System.Windows.Forms.RichTextBox
    Friend WithEvents editParagraphBtn As System.Windows.Forms.Button
    Friend WithEvents addParagraph As System.Windows.Forms.Button
    Friend WithEvents fontCB As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents aMinus As System.Windows.Forms.Button
    Friend WithEvents aPlus As System.Windows.Forms.Button
    Friend WithEvents fontSizeLabel As System.Windows.Forms.Label
    Friend WithEvents scoreContainerPanel As System.Windows.Forms.Panel
    Friend WithEvents showHideScoreContainerPanel_CB As System.Windows.Forms.CheckBox
    Friend WithEvents fullScreenBtn As System.Windows.Forms.Button
    Friend WithEvents submitBtnOnFullScreen As System.Windows.Forms.Button
    Friend WithEvents createPdf As System.Windows.Forms.Button
    Friend WithEvents createMultiplePdf As System.Windows.Forms.Button
    Friend WithEvents dayNightMode As System.Windows.Forms.Button
    Friend WithEvents keyboardSound As System.Windows.Forms.Button

End Class
