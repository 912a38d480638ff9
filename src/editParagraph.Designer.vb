<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editParagraph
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(editParagraph))
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.websiteLinkLabel = New LorbeVia.WebsiteLinkLabel()
    Me.applicationName = New System.Windows.Forms.Label()
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
    Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.selectParagraphCB = New System.Windows.Forms.ComboBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.paragraphTypeCB = New System.Windows.Forms.ComboBox()
    Me.paragraphSizeCB = New System.Windows.Forms.ComboBox()
    Me.content = New System.Windows.Forms.RichTextBox()
    Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
    Me.deleteContent = New System.Windows.Forms.Button()
    Me.totalWords = New System.Windows.Forms.Label()
    Me.updateContent = New System.Windows.Forms.Button()
    Me.TableLayoutPanel1.SuspendLayout()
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
    Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
    Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 3
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(906, 450)
    Me.TableLayoutPanel1.TabIndex = 5
    '
    'websiteLinkLabel
    '
    Me.websiteLinkLabel.AutoSize = True
    Me.websiteLinkLabel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.websiteLinkLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.websiteLinkLabel.ForeColor = System.Drawing.Color.LightSeaGreen
    Me.websiteLinkLabel.Location = New System.Drawing.Point(3, 427)
    Me.websiteLinkLabel.Name = "websiteLinkLabel"
    Me.websiteLinkLabel.Size = New System.Drawing.Size(900, 23)
    Me.websiteLinkLabel.TabIndex = 2
    Me.websiteLinkLabel.Text = "www.paragraph-tutor.example"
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
    Me.applicationName.Size = New System.Drawing.Size(900, 67)
    Me.applicationName.TabIndex = 1
    Me.applicationName.Text = "Label1"
    Me.applicationName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TableLayoutPanel2
    '
    Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
    Me.TableLayoutPanel2.ColumnCount = 1
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.content, 0, 1)
    Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 2)
    Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 70)
    Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
    Me.TableLayoutPanel2.RowCount = 3
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(900, 354)
    Me.TableLayoutPanel2.TabIndex = 3
    '
    'TableLayoutPanel3
    '
    Me.TableLayoutPanel3.ColumnCount = 6
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel3.Controls.Add(Me.Label2, 4, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.selectParagraphCB, 5, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.Label3, 2, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.paragraphTypeCB, 1, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.paragraphSizeCB, 3, 0)
    Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
    Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
    Me.TableLayoutPanel3.RowCount = 1
    Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel3.Size = New System.Drawing.Size(892, 44)
    Me.TableLayoutPanel3.TabIndex = 2
    '
    'Label2
    '
    Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(605, 12)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(126, 19)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Select Paragraph :"
    '
    'selectParagraphCB
    '
    Me.selectParagraphCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.selectParagraphCB.DropDownHeight = 150
    Me.selectParagraphCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.selectParagraphCB.DropDownWidth = 300
    Me.selectParagraphCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.selectParagraphCB.FormattingEnabled = True
    Me.selectParagraphCB.IntegralHeight = False
    Me.selectParagraphCB.Location = New System.Drawing.Point(737, 8)
    Me.selectParagraphCB.Name = "selectParagraphCB"
    Me.selectParagraphCB.Size = New System.Drawing.Size(152, 27)
    Me.selectParagraphCB.TabIndex = 5
    '
    'Label1
    '
    Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(20, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(117, 19)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Paragraph Type :"
    '
    'Label3
    '
    Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(322, 12)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(112, 19)
    Me.Label3.TabIndex = 6
    Me.Label3.Text = "Paragraph Size :"
    '
    'paragraphTypeCB
    '
    Me.paragraphTypeCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.paragraphTypeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.paragraphTypeCB.DropDownWidth = 300
    Me.paragraphTypeCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.paragraphTypeCB.FormattingEnabled = True
    Me.paragraphTypeCB.Location = New System.Drawing.Point(143, 8)
    Me.paragraphTypeCB.Name = "paragraphTypeCB"
    Me.paragraphTypeCB.Size = New System.Drawing.Size(151, 27)
    Me.paragraphTypeCB.TabIndex = 4
    '
    'paragraphSizeCB
    '
    Me.paragraphSizeCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.paragraphSizeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.paragraphSizeCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.paragraphSizeCB.FormattingEnabled = True
    Me.paragraphSizeCB.Location = New System.Drawing.Point(440, 8)
    Me.paragraphSizeCB.Name = "paragraphSizeCB"
    Me.paragraphSizeCB.Size = New System.Drawing.Size(151, 27)
    Me.paragraphSizeCB.TabIndex = 7
    '
    'content
    '
    Me.content.Dock = System.Windows.Forms.DockStyle.Fill
    Me.content.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.content.Location = New System.Drawing.Point(4, 55)
    Me.content.Name = "content"
    Me.content.ShortcutsEnabled = False
    Me.content.Size = New System.Drawing.Size(892, 244)
    Me.content.TabIndex = 3
    Me.content.Text = ""
    '
    'TableLayoutPanel4
    '
    Me.TableLayoutPanel4.ColumnCount = 3
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.80269!))
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.90135!))
    Me.TableLayoutPanel4.Controls.Add(Me.deleteContent, 0, 0)
    Me.TableLayoutPanel4.Controls.Add(Me.totalWords, 0, 0)
    Me.TableLayoutPanel4.Controls.Add(Me.updateContent, 2, 0)
    Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel4.Location = New System.Drawing.Point(4, 306)
    Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
    Me.TableLayoutPanel4.RowCount = 1
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.Size = New System.Drawing.Size(892, 44)
    Me.TableLayoutPanel4.TabIndex = 4
    '
    'deleteContent
    '
    Me.deleteContent.Anchor = System.Windows.Forms.AnchorStyles.Right
    Me.deleteContent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.deleteContent.ForeColor = System.Drawing.Color.Red
    Me.deleteContent.Location = New System.Drawing.Point(647, 3)
    Me.deleteContent.Name = "deleteContent"
    Me.deleteContent.Size = New System.Drawing.Size(117, 38)
    Me.deleteContent.TabIndex = 3
    Me.deleteContent.TabStop = False
    Me.deleteContent.Text = "Delete Content"
    Me.deleteContent.UseVisualStyleBackColor = True
    Me.deleteContent.Visible = False
    '
    'totalWords
    '
    Me.totalWords.Anchor = System.Windows.Forms.AnchorStyles.Left
    Me.totalWords.AutoSize = True
    Me.totalWords.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.totalWords.Location = New System.Drawing.Point(3, 10)
    Me.totalWords.Name = "totalWords"
    Me.totalWords.Size = New System.Drawing.Size(110, 23)
    Me.totalWords.TabIndex = 2
    Me.totalWords.Text = "Total Words :"
    '
    'updateContent
    '
    Me.updateContent.Anchor = System.Windows.Forms.AnchorStyles.Right
    Me.updateContent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.updateContent.ForeColor = System.Drawing.Color.Green
    Me.updateContent.Location = New System.Drawing.Point(772, 3)
    Me.updateContent.Name = "updateContent"
    Me.updateContent.Size = New System.Drawing.Size(117, 38)
    Me.updateContent.TabIndex = 1
    Me.updateContent.TabStop = False
    Me.updateContent.Text = "Update Content"
    Me.updateContent.UseVisualStyleBackColor = True
    '
    'editParagraph
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(906, 450)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "editParagraph"
    Me.Text = "editParagraph"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.TableLayoutPanel1.PerformLayout()
    Me.TableLayoutPanel2.ResumeLayout(False)
    Me.TableLayoutPanel3.ResumeLayout(False)
    Me.TableLayoutPanel3.PerformLayout()
    Me.TableLayoutPanel4.ResumeLayout(False)
    Me.TableLayoutPanel4.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents websiteLinkLabel As WebsiteLinkLabel
  Friend WithEvents applicationName As System.Windows.Forms.Label
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents paragraphTypeCB As System.Windows.Forms.ComboBox
  Friend WithEvents content As System.Windows.Forms.RichTextBox
  Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents totalWords As System.Windows.Forms.Label
  Friend WithEvents updateContent As System.Windows.Forms.Button
  Friend WithEvents selectParagraphCB As System.Windows.Forms.ComboBox
  Friend WithEvents deleteContent As System.Windows.Forms.Button
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents paragraphSizeCB As System.Windows.Forms.ComboBox
End Class
