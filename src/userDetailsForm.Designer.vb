<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userDetailsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userDetailsForm))
        Me.applicationName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fetchBtn = New System.Windows.Forms.Button()
        Me.howDidYouKnow = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.otherTxtBox = New System.Windows.Forms.TextBox()
        Me.otherChkBox = New System.Windows.Forms.CheckBox()
        Me.sscChkBox = New System.Windows.Forms.CheckBox()
        Me.railwayChkBox = New System.Windows.Forms.CheckBox()
        Me.mpHighcourtChkBox = New System.Windows.Forms.CheckBox()
        Me.mpCpctChkBox = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fullAddressTxtBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.emailIdTxtBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.mobileNoTxtBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.submitButton = New System.Windows.Forms.Button()
        Me.fullNameTxtBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.applicationName.Size = New System.Drawing.Size(794, 76)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 511)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.AutoSize = True
        Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 484)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(794, 27)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.Text = "www.typingtutor.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 79)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(794, 402)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.fetchBtn)
        Me.Panel1.Controls.Add(Me.howDidYouKnow)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.otherTxtBox)
        Me.Panel1.Controls.Add(Me.otherChkBox)
        Me.Panel1.Controls.Add(Me.sscChkBox)
        Me.Panel1.Controls.Add(Me.railwayChkBox)
        Me.Panel1.Controls.Add(Me.mpHighcourtChkBox)
        Me.Panel1.Controls.Add(Me.mpCpctChkBox)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.fullAddressTxtBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.emailIdTxtBox)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.mobileNoTxtBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.submitButton)
        Me.Panel1.Controls.Add(Me.fullNameTxtBox)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(116, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(562, 388)
        Me.Panel1.TabIndex = 0
        '
        'fetchBtn
        '
        Me.fetchBtn.Location = New System.Drawing.Point(251, 338)
        Me.fetchBtn.Name = "fetchBtn"
        Me.fetchBtn.Size = New System.Drawing.Size(84, 34)
        Me.fetchBtn.TabIndex = 30
        Me.fetchBtn.Text = "Fetch"
        Me.fetchBtn.UseVisualStyleBackColor = True
        Me.fetchBtn.Visible = False
        '
        'howDidYouKnow
        '
        Me.howDidYouKnow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.howDidYouKnow.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.howDidYouKnow.FormattingEnabled = True
        Me.howDidYouKnow.Location = New System.Drawing.Point(251, 202)
        Me.howDidYouKnow.Name = "howDidYouKnow"
        Me.howDidYouKnow.Size = New System.Drawing.Size(265, 27)
        Me.howDidYouKnow.TabIndex = 29
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(-4, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(234, 23)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "How did you know about us :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri Light", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(188, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(186, 23)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Please fill your details : "
        '
        'otherTxtBox
        '
        Me.otherTxtBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherTxtBox.Location = New System.Drawing.Point(359, 292)
        Me.otherTxtBox.MaxLength = 50
        Me.otherTxtBox.Name = "otherTxtBox"
        Me.otherTxtBox.Size = New System.Drawing.Size(158, 27)
        Me.otherTxtBox.TabIndex = 10
        Me.otherTxtBox.Visible = False
        '
        'otherChkBox
        '
        Me.otherChkBox.AutoSize = True
        Me.otherChkBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.otherChkBox.Location = New System.Drawing.Point(251, 296)
        Me.otherChkBox.Name = "otherChkBox"
        Me.otherChkBox.Size = New System.Drawing.Size(57, 19)
        Me.otherChkBox.TabIndex = 9
        Me.otherChkBox.Text = "Other"
        Me.otherChkBox.UseVisualStyleBackColor = True
        '
        'sscChkBox
        '
        Me.sscChkBox.AutoSize = True
        Me.sscChkBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sscChkBox.Location = New System.Drawing.Point(359, 271)
        Me.sscChkBox.Name = "sscChkBox"
        Me.sscChkBox.Size = New System.Drawing.Size(45, 19)
        Me.sscChkBox.TabIndex = 8
        Me.sscChkBox.Text = "SSC"
        Me.sscChkBox.UseVisualStyleBackColor = True
        '
        'railwayChkBox
        '
        Me.railwayChkBox.AutoSize = True
        Me.railwayChkBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.railwayChkBox.Location = New System.Drawing.Point(251, 271)
        Me.railwayChkBox.Name = "railwayChkBox"
        Me.railwayChkBox.Size = New System.Drawing.Size(70, 19)
        Me.railwayChkBox.TabIndex = 7
        Me.railwayChkBox.Text = "Railway"
        Me.railwayChkBox.UseVisualStyleBackColor = True
        '
        'mpHighcourtChkBox
        '
        Me.mpHighcourtChkBox.AutoSize = True
        Me.mpHighcourtChkBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpHighcourtChkBox.Location = New System.Drawing.Point(359, 246)
        Me.mpHighcourtChkBox.Name = "mpHighcourtChkBox"
        Me.mpHighcourtChkBox.Size = New System.Drawing.Size(101, 19)
        Me.mpHighcourtChkBox.TabIndex = 6
        Me.mpHighcourtChkBox.Text = "MP Highcourt"
        Me.mpHighcourtChkBox.UseVisualStyleBackColor = True
        '
        'mpCpctChkBox
        '
        Me.mpCpctChkBox.AutoSize = True
        Me.mpCpctChkBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mpCpctChkBox.Location = New System.Drawing.Point(251, 246)
        Me.mpCpctChkBox.Name = "mpCpctChkBox"
        Me.mpCpctChkBox.Size = New System.Drawing.Size(74, 19)
        Me.mpCpctChkBox.TabIndex = 5
        Me.mpCpctChkBox.Text = "MP CPCT"
        Me.mpCpctChkBox.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 241)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(201, 23)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Exam you are preparing :"
        '
        'fullAddressTxtBox
        '
        Me.fullAddressTxtBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullAddressTxtBox.Location = New System.Drawing.Point(251, 161)
        Me.fullAddressTxtBox.MaxLength = 50
        Me.fullAddressTxtBox.Name = "fullAddressTxtBox"
        Me.fullAddressTxtBox.Size = New System.Drawing.Size(266, 27)
        Me.fullAddressTxtBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(107, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "City and state :"
        '
        'emailIdTxtBox
        '
        Me.emailIdTxtBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailIdTxtBox.Location = New System.Drawing.Point(251, 119)
        Me.emailIdTxtBox.MaxLength = 40
        Me.emailIdTxtBox.Name = "emailIdTxtBox"
        Me.emailIdTxtBox.Size = New System.Drawing.Size(266, 27)
        Me.emailIdTxtBox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(151, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Email Id :"
        '
        'mobileNoTxtBox
        '
        Me.mobileNoTxtBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobileNoTxtBox.Location = New System.Drawing.Point(251, 77)
        Me.mobileNoTxtBox.MaxLength = 10
        Me.mobileNoTxtBox.Name = "mobileNoTxtBox"
        Me.mobileNoTxtBox.Size = New System.Drawing.Size(266, 27)
        Me.mobileNoTxtBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(128, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Mobile No. :"
        '
        'submitButton
        '
        Me.submitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.submitButton.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submitButton.Location = New System.Drawing.Point(407, 338)
        Me.submitButton.Name = "submitButton"
        Me.submitButton.Size = New System.Drawing.Size(109, 34)
        Me.submitButton.TabIndex = 11
        Me.submitButton.TabStop = False
        Me.submitButton.Text = "Submit"
        Me.submitButton.UseVisualStyleBackColor = True
        '
        'fullNameTxtBox
        '
        Me.fullNameTxtBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fullNameTxtBox.Location = New System.Drawing.Point(251, 35)
        Me.fullNameTxtBox.MaxLength = 30
        Me.fullNameTxtBox.Name = "fullNameTxtBox"
        Me.fullNameTxtBox.Size = New System.Drawing.Size(266, 27)
        Me.fullNameTxtBox.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(136, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Full Name :"
        '
        'userDetailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 511)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "userDetailsForm"
        Me.Text = "userDetailsForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents fullNameTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents submitButton As System.Windows.Forms.Button
    Friend WithEvents otherTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents otherChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents sscChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents railwayChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents mpHighcourtChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents mpCpctChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fullAddressTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents emailIdTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mobileNoTxtBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents howDidYouKnow As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents fetchBtn As System.Windows.Forms.Button
End Class
