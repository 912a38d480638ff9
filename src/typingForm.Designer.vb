<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class typingForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(typingForm))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.websiteLinkLabel = New WebsiteLinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.wherettAplus = New System.Windows.Forms.Button()
        Me.wherettAminus = New System.Windows.Forms.Button()
        Me.whereToType = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.whatToType = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.whatttAplus = New System.Windows.Forms.Button()
        Me.whatttAminus = New System.Windows.Forms.Button()
        Me.fontCB = New System.Windows.Forms.ComboBox()
        Me.makeDefaultFont = New System.Windows.Forms.Button()
        Me.changeParagraph = New System.Windows.Forms.Button()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.timerText = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.remingtonCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pause = New System.Windows.Forms.Button()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rollNoText = New System.Windows.Forms.Label()
        Me.userNameText = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tkc = New System.Windows.Forms.Label()
        Me.tw = New System.Windows.Forms.Label()
        Me.pw = New System.Windows.Forms.Label()
        Me.ttw = New System.Windows.Forms.Label()
        Me.cw = New System.Windows.Forms.Label()
        Me.ewc = New System.Windows.Forms.Label()
        Me.bc = New System.Windows.Forms.Label()
        Me.submit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(924, 526)
        Me.TableLayoutPanel1.TabIndex = 0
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
        Me.applicationName.Size = New System.Drawing.Size(918, 78)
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
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 498)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(918, 28)
        Me.websiteLinkLabel.TabIndex = 1
        Me.websiteLinkLabel.Text = "www.typingpractice.example"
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
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 81)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(918, 414)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel14, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel13, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel17, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 4
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(732, 412)
        Me.TableLayoutPanel12.TabIndex = 1
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel16, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.whereToType, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(1, 183)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(730, 150)
        Me.TableLayoutPanel14.TabIndex = 1
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.wherettAplus, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.wherettAminus, 0, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(659, 4)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(67, 142)
        Me.TableLayoutPanel16.TabIndex = 2
        '
        'wherettAplus
        '
        Me.wherettAplus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wherettAplus.Location = New System.Drawing.Point(3, 3)
        Me.wherettAplus.Name = "wherettAplus"
        Me.wherettAplus.Size = New System.Drawing.Size(46, 23)
        Me.wherettAplus.TabIndex = 0
        Me.wherettAplus.Text = "A+"
        Me.wherettAplus.UseVisualStyleBackColor = True
        Me.wherettAplus.Visible = False
        '
        'wherettAminus
        '
        Me.wherettAminus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wherettAminus.Location = New System.Drawing.Point(3, 74)
        Me.wherettAminus.Name = "wherettAminus"
        Me.wherettAminus.Size = New System.Drawing.Size(46, 23)
        Me.wherettAminus.TabIndex = 1
        Me.wherettAminus.Text = "A-"
        Me.wherettAminus.UseVisualStyleBackColor = True
        Me.wherettAminus.Visible = False
        '
        'whereToType
        '
        Me.whereToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whereToType.Font = New System.Drawing.Font("Mangal", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whereToType.Location = New System.Drawing.Point(4, 4)
        Me.whereToType.Name = "whereToType"
        Me.whereToType.Size = New System.Drawing.Size(648, 142)
        Me.whereToType.TabIndex = 0
        Me.whereToType.Text = ""
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.whatToType, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel15, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(1, 32)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(730, 150)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'whatToType
        '
        Me.whatToType.DetectUrls = False
        Me.whatToType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.whatToType.Font = New System.Drawing.Font("Mangal", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whatToType.Location = New System.Drawing.Point(4, 4)
        Me.whatToType.Name = "whatToType"
        Me.whatToType.ShortcutsEnabled = False
        Me.whatToType.Size = New System.Drawing.Size(648, 142)
        Me.whatToType.TabIndex = 0
        Me.whatToType.Text = ""
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 1
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.whatttAplus, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.whatttAminus, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.fontCB, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.makeDefaultFont, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.changeParagraph, 0, 4)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(659, 4)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 5
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(67, 142)
        Me.TableLayoutPanel15.TabIndex = 1
        '
        'whatttAplus
        '
        Me.whatttAplus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whatttAplus.Location = New System.Drawing.Point(3, 3)
        Me.whatttAplus.Name = "whatttAplus"
        Me.whatttAplus.Size = New System.Drawing.Size(46, 24)
        Me.whatttAplus.TabIndex = 0
        Me.whatttAplus.Text = "A+"
        Me.whatttAplus.UseVisualStyleBackColor = True
        '
        'whatttAminus
        '
        Me.whatttAminus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.whatttAminus.Location = New System.Drawing.Point(3, 33)
        Me.whatttAminus.Name = "whatttAminus"
        Me.whatttAminus.Size = New System.Drawing.Size(46, 24)
        Me.whatttAminus.TabIndex = 1
        Me.whatttAminus.Text = "A-"
        Me.whatttAminus.UseVisualStyleBackColor = True
        '
        'fontCB
        '
        Me.fontCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fontCB.DropDownHeight = 200
        Me.fontCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fontCB.DropDownWidth = 100
        Me.fontCB.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fontCB.FormattingEnabled = True
        Me.fontCB.IntegralHeight = False
        Me.fontCB.Location = New System.Drawing.Point(3, 63)
        Me.fontCB.Name = "fontCB"
        Me.fontCB.Size = New System.Drawing.Size(61, 21)
        Me.fontCB.TabIndex = 4
        '
        'makeDefaultFont
        '
        Me.makeDefaultFont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.makeDefaultFont.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.makeDefaultFont.Location = New System.Drawing.Point(0, 89)
        Me.makeDefaultFont.Margin = New System.Windows.Forms.Padding(0)
        Me.makeDefaultFont.Name = "makeDefaultFont"
        Me.makeDefaultFont.Size = New System.Drawing.Size(67, 23)
        Me.makeDefaultFont.TabIndex = 5
        Me.makeDefaultFont.Text = "Set as Default"
        Me.makeDefaultFont.UseVisualStyleBackColor = True
        '
        'changeParagraph
        '
        Me.changeParagraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.changeParagraph.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.changeParagraph.Location = New System.Drawing.Point(0, 114)
        Me.changeParagraph.Margin = New System.Windows.Forms.Padding(0)
        Me.changeParagraph.Name = "changeParagraph"
        Me.changeParagraph.Size = New System.Drawing.Size(67, 23)
        Me.changeParagraph.TabIndex = 6
        Me.changeParagraph.TabStop = False
        Me.changeParagraph.Text = "Change Paragraph"
        Me.changeParagraph.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.timerText, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(730, 30)
        Me.TableLayoutPanel17.TabIndex = 3
        '
        'timerText
        '
        Me.timerText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.timerText.AutoSize = True
        Me.timerText.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timerText.Location = New System.Drawing.Point(633, 2)
        Me.timerText.Name = "timerText"
        Me.timerText.Size = New System.Drawing.Size(94, 26)
        Me.timerText.TabIndex = 1
        Me.timerText.Text = "00 : 00"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.45174!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.76448!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.81089!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.remingtonCheckbox, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pause, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(630, 30)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'remingtonCheckbox
        '
        Me.remingtonCheckbox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.remingtonCheckbox.AutoSize = True
        Me.remingtonCheckbox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.remingtonCheckbox.Location = New System.Drawing.Point(10, 5)
        Me.remingtonCheckbox.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.remingtonCheckbox.Name = "remingtonCheckbox"
        Me.remingtonCheckbox.Size = New System.Drawing.Size(150, 19)
        Me.remingtonCheckbox.TabIndex = 5
        Me.remingtonCheckbox.Text = "Inbuilt Remington Gail"
        Me.remingtonCheckbox.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(534, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Time Left : "
        '
        'pause
        '
        Me.pause.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.pause.Location = New System.Drawing.Point(439, 2)
        Me.pause.Margin = New System.Windows.Forms.Padding(0)
        Me.pause.Name = "pause"
        Me.pause.Size = New System.Drawing.Size(63, 25)
        Me.pause.TabIndex = 6
        Me.pause.TabStop = False
        Me.pause.Text = "Pause"
        Me.pause.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(734, 1)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(183, 412)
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
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(181, 102)
        Me.TableLayoutPanel19.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Image = My.Resources.user_image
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
        Me.Panel1.Size = New System.Drawing.Size(84, 102)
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
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.tkc)
        Me.Panel2.Controls.Add(Me.tw)
        Me.Panel2.Controls.Add(Me.pw)
        Me.Panel2.Controls.Add(Me.ttw)
        Me.Panel2.Controls.Add(Me.cw)
        Me.Panel2.Controls.Add(Me.ewc)
        Me.Panel2.Controls.Add(Me.bc)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(1, 104)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(181, 266)
        Me.Panel2.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Location = New System.Drawing.Point(4, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(132, 23)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Current Score : "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.Location = New System.Drawing.Point(4, 289)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(476, 23)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "* You have to submit the test as you completes all the words."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Location = New System.Drawing.Point(4, 265)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(375, 23)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "* Red colour denotes you typed incorrect word."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(4, 241)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(379, 23)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "* Green colour denotes you typed correct word."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Location = New System.Drawing.Point(4, 217)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(369, 23)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "* Type the word which is indicated with yellow."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Location = New System.Drawing.Point(4, 189)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 23)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Instructions :"
        '
        'tkc
        '
        Me.tkc.AutoSize = True
        Me.tkc.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tkc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tkc.Location = New System.Drawing.Point(4, 30)
        Me.tkc.Margin = New System.Windows.Forms.Padding(0)
        Me.tkc.Name = "tkc"
        Me.tkc.Size = New System.Drawing.Size(159, 23)
        Me.tkc.TabIndex = 1
        Me.tkc.Text = "Keystroke Count : 0"
        '
        'tw
        '
        Me.tw.AutoSize = True
        Me.tw.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tw.Location = New System.Drawing.Point(4, 162)
        Me.tw.Margin = New System.Windows.Forms.Padding(0)
        Me.tw.Name = "tw"
        Me.tw.Size = New System.Drawing.Size(124, 23)
        Me.tw.TabIndex = 1
        Me.tw.Text = "Total Words : 0"
        '
        'pw
        '
        Me.pw.AutoSize = True
        Me.pw.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pw.Location = New System.Drawing.Point(4, 140)
        Me.pw.Margin = New System.Windows.Forms.Padding(0)
        Me.pw.Name = "pw"
        Me.pw.Size = New System.Drawing.Size(150, 23)
        Me.pw.TabIndex = 1
        Me.pw.Text = "Pending Words : 0"
        '
        'ttw
        '
        Me.ttw.AutoSize = True
        Me.ttw.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ttw.Location = New System.Drawing.Point(4, 118)
        Me.ttw.Margin = New System.Windows.Forms.Padding(0)
        Me.ttw.Name = "ttw"
        Me.ttw.Size = New System.Drawing.Size(174, 23)
        Me.ttw.TabIndex = 1
        Me.ttw.Text = "Total Typed Words : 0"
        '
        'cw
        '
        Me.cw.AutoSize = True
        Me.cw.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cw.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cw.Location = New System.Drawing.Point(4, 96)
        Me.cw.Margin = New System.Windows.Forms.Padding(0)
        Me.cw.Name = "cw"
        Me.cw.Size = New System.Drawing.Size(145, 23)
        Me.cw.TabIndex = 1
        Me.cw.Text = "Correct Words : 0"
        '
        'ewc
        '
        Me.ewc.AutoSize = True
        Me.ewc.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ewc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ewc.Location = New System.Drawing.Point(4, 74)
        Me.ewc.Margin = New System.Windows.Forms.Padding(0)
        Me.ewc.Name = "ewc"
        Me.ewc.Size = New System.Drawing.Size(128, 23)
        Me.ewc.TabIndex = 1
        Me.ewc.Text = "Error Words : 0"
        '
        'bc
        '
        Me.bc.AutoSize = True
        Me.bc.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.bc.Location = New System.Drawing.Point(4, 52)
        Me.bc.Margin = New System.Windows.Forms.Padding(0)
        Me.bc.Name = "bc"
        Me.bc.Size = New System.Drawing.Size(163, 23)
        Me.bc.TabIndex = 1
        Me.bc.Text = "Backspace Count : 0"
        '
        'submit
        '
        Me.submit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.submit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.submit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submit.Location = New System.Drawing.Point(4, 374)
        Me.submit.Name = "submit"
        Me.submit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.submit.Size = New System.Drawing.Size(175, 34)
        Me.submit.TabIndex = 5
        Me.submit.TabStop = False
        Me.submit.Text = "Submit"
        Me.submit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'typingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 526)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "typingForm"
        Me.Text = "Typing Form"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents submit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tw As System.Windows.Forms.Label
    Friend WithEvents pw As System.Windows.Forms.Label
    Friend WithEvents ttw As System.Windows.Forms.Label
    Friend WithEvents cw As System.Windows.Forms.Label
    Friend WithEvents ewc As System.Windows.Forms.Label
    Friend WithEvents bc As System.Windows.Forms.Label
    Friend WithEvents tkc As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents whatToType As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents whatttAplus As System.Windows.Forms.Button
    Friend WithEvents whatttAminus As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents wherettAplus As System.Windows.Forms.Button
    Friend WithEvents wherettAminus As System.Windows.Forms.Button
    Friend WithEvents whereToType As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents timerText As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rollNoText As System.Windows.Forms.Label
    Friend WithEvents userNameText As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents fontCB As System.Windows.Forms.ComboBox
    Friend WithEvents makeDefaultFont As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents remingtonCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents pause As System.Windows.Forms.Button
    Friend WithEvents changeParagraph As System.Windows.Forms.Button

End Class
