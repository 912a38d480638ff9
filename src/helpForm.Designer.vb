<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class helpForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(helpForm))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.activateSoftware = New System.Windows.Forms.Button()
        Me.settingsButton = New System.Windows.Forms.Button()
        Me.payNowButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.indicIME = New System.Windows.Forms.Button()
        Me.indicInput3_64 = New System.Windows.Forms.Button()
        Me.indicInput3_32 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
        Me.applicationName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 70)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(794, 354)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.payNowButton, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.activateSoftware, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.settingsButton, 3, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(794, 40)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'activateSoftware
        '
        Me.activateSoftware.Dock = System.Windows.Forms.DockStyle.Fill
        Me.activateSoftware.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activateSoftware.Location = New System.Drawing.Point(537, 3)
        Me.activateSoftware.Name = "activateSoftware"
        Me.activateSoftware.Size = New System.Drawing.Size(114, 34)
        Me.activateSoftware.TabIndex = 5
        Me.activateSoftware.TabStop = False
        Me.activateSoftware.Text = "Activate Software"
        Me.activateSoftware.UseVisualStyleBackColor = True
        '
        'settingsButton
        '
        Me.settingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.settingsButton.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settingsButton.Location = New System.Drawing.Point(657, 3)
        Me.settingsButton.Name = "settingsButton"
        Me.settingsButton.Size = New System.Drawing.Size(114, 34)
        Me.settingsButton.TabIndex = 4
        Me.settingsButton.TabStop = False
        Me.settingsButton.Text = "Settings"
        Me.settingsButton.UseVisualStyleBackColor = True
        '
        'payNowButton
        '
        Me.payNowButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.payNowButton.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payNowButton.ForeColor = System.Drawing.Color.Black
        Me.payNowButton.Location = New System.Drawing.Point(367, 3)
        Me.payNowButton.Name = "payNowButton"
        Me.payNowButton.Size = New System.Drawing.Size(164, 34)
        Me.payNowButton.TabIndex = 6
        Me.payNowButton.TabStop = False
        Me.payNowButton.Text = "How to activate?"
        Me.payNowButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(51, 43)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 308.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 308.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(691, 308)
        Me.TableLayoutPanel3.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel3)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.indicIME)
        Me.Panel1.Controls.Add(Me.indicInput3_64)
        Me.Panel1.Controls.Add(Me.indicInput3_32)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(685, 302)
        Me.Panel1.TabIndex = 0
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(407, 155)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(204, 18)
        Me.LinkLabel3.TabIndex = 9
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "https://youtu.be/B90m42V2R5E"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(407, 124)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(192, 18)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "https://youtu.be/bIF_a2LPPdI"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(21, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(649, 46)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "नोट : अगर आपको दो बार स्" & Global.Microsoft.VisualBasic.ChrW(8205) & "पेस बटन प्रेस करना पड रहा है तो आप Indic Input 2 की जगह Ind" & _
    "ic Input 3 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ऊपर दिए हुए बटन में क्लिक करके डाउनलोड/इंस्" & Global.Microsoft.VisualBasic.ChrW(8205) & "टाल करें।"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(72, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(308, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Indic Input 1 IME Setup Video Link (Windows 7) : "
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(407, 94)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(192, 18)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "https://youtu.be/bIF_a2LPPdI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Indic Input 3 Setup Video Link (Windows 8, 8.1, 10) : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(102, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Indic Input 3 Setup Video Link (Windows 7) : "
        '
        'indicIME
        '
        Me.indicIME.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indicIME.Location = New System.Drawing.Point(438, 30)
        Me.indicIME.Name = "indicIME"
        Me.indicIME.Size = New System.Drawing.Size(186, 28)
        Me.indicIME.TabIndex = 2
        Me.indicIME.Text = "Download Indic IME 5.1"
        Me.indicIME.UseVisualStyleBackColor = True
        '
        'indicInput3_64
        '
        Me.indicInput3_64.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indicInput3_64.Location = New System.Drawing.Point(246, 30)
        Me.indicInput3_64.Name = "indicInput3_64"
        Me.indicInput3_64.Size = New System.Drawing.Size(186, 28)
        Me.indicInput3_64.TabIndex = 1
        Me.indicInput3_64.Text = "Download Indic Input 3 64 bit"
        Me.indicInput3_64.UseVisualStyleBackColor = True
        '
        'indicInput3_32
        '
        Me.indicInput3_32.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indicInput3_32.Location = New System.Drawing.Point(54, 30)
        Me.indicInput3_32.Name = "indicInput3_32"
        Me.indicInput3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indicInput3_32.Size = New System.Drawing.Size(186, 28)
        Me.indicInput3_32.TabIndex = 0
        Me.indicInput3_32.Text = "Download Indic Input 3 32 bit"
        Me.indicInput3_32.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel1.TabIndex = 4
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
        Me.websiteLinkLabel.Text = "www.typingtutor.example"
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
        'helpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "helpForm"
        Me.Text = "helpForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents activateSoftware As System.Windows.Forms.Button
    Friend WithEvents settingsButton As System.Windows.Forms.Button
    Friend WithEvents payNowButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents indicIME As System.Windows.Forms.Button
    Friend WithEvents indicInput3_64 As System.Windows.Forms.Button
    Friend WithEvents indicInput3_32 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
