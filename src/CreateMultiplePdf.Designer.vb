<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateMultiplePdf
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
        Me.paragraphsLabel = New System.Windows.Forms.Label()
        Me.paragraphsCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.folderLabel = New System.Windows.Forms.Label()
        Me.folderTextBox = New System.Windows.Forms.TextBox()
        Me.browseButton = New System.Windows.Forms.Button()
        Me.createButton = New System.Windows.Forms.Button()
        Me.closeButton = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'paragraphsLabel
        '
        Me.paragraphsLabel.AutoSize = True
        Me.paragraphsLabel.Location = New System.Drawing.Point(12, 12)
        Me.paragraphsLabel.Name = "paragraphsLabel"
        Me.paragraphsLabel.Size = New System.Drawing.Size(134, 19)
        Me.paragraphsLabel.TabIndex = 0
        Me.paragraphsLabel.Text = "Select paragraphs :"
        '
        'paragraphsCheckedListBox
        '
        Me.paragraphsCheckedListBox.CheckOnClick = True
        Me.paragraphsCheckedListBox.FormattingEnabled = True
        Me.paragraphsCheckedListBox.Location = New System.Drawing.Point(12, 38)
        Me.paragraphsCheckedListBox.Name = "paragraphsCheckedListBox"
        Me.paragraphsCheckedListBox.Size = New System.Drawing.Size(436, 246)
        Me.paragraphsCheckedListBox.TabIndex = 1
        '
        'folderLabel
        '
        Me.folderLabel.AutoSize = True
        Me.folderLabel.Location = New System.Drawing.Point(12, 298)
        Me.folderLabel.Name = "folderLabel"
        Me.folderLabel.Size = New System.Drawing.Size(110, 19)
        Me.folderLabel.TabIndex = 2
        Me.folderLabel.Text = "Save in folder :"
        '
        'folderTextBox
        '
        Me.folderTextBox.Location = New System.Drawing.Point(12, 324)
        Me.folderTextBox.Name = "folderTextBox"
        Me.folderTextBox.Size = New System.Drawing.Size(340, 27)
        Me.folderTextBox.TabIndex = 3
        '
        'browseButton
        '
        Me.browseButton.Location = New System.Drawing.Point(358, 322)
        Me.browseButton.Name = "browseButton"
        Me.browseButton.Size = New System.Drawing.Size(90, 30)
        Me.browseButton.TabIndex = 4
        Me.browseButton.Text = "Browse..."
        Me.browseButton.UseVisualStyleBackColor = True
        '
        'createButton
        '
        Me.createButton.Location = New System.Drawing.Point(262, 372)
        Me.createButton.Name = "createButton"
        Me.createButton.Size = New System.Drawing.Size(90, 32)
        Me.createButton.TabIndex = 5
        Me.createButton.Text = "Create"
        Me.createButton.UseVisualStyleBackColor = True
        '
        'closeButton
        '
        Me.closeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.closeButton.Location = New System.Drawing.Point(358, 372)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(90, 32)
        Me.closeButton.TabIndex = 6
        Me.closeButton.Text = "Close"
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'CreateMultiplePdf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.closeButton
        Me.ClientSize = New System.Drawing.Size(460, 416)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.createButton)
        Me.Controls.Add(Me.browseButton)
        Me.Controls.Add(Me.folderTextBox)
        Me.Controls.Add(Me.folderLabel)
        Me.Controls.Add(Me.paragraphsCheckedListBox)
        Me.Controls.Add(Me.paragraphsLabel)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CreateMultiplePdf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Create Multiple PDF"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents paragraphsLabel As System.Windows.Forms.Label
    Friend WithEvents paragraphsCheckedListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents folderLabel As System.Windows.Forms.Label
    Friend WithEvents folderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents browseButton As System.Windows.Forms.Button
    Friend WithEvents createButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
