Imports System.IO

Public Class CreateMultiplePdf
    ''' <summary>
    ''' Returns the text of a paragraph from its name; set by the form that opens this dialog.
    ''' </summary>
    Public Property ParagraphContentProvider As Func(Of String, String)

    Public Sub LoadParagraphs(items As ComboBox.ObjectCollection)
        For Each item As Object In items
            paragraphsCheckedListBox.Items.Add(item)
        Next
    End Sub

    Private Sub browseButton_Click(sender As Object, e As EventArgs) Handles browseButton.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            folderTextBox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Writes each ticked paragraph to "folder/paragraph name.pdf" as mainTypingForm.createPdf_Click writes one.
    ''' </summary>
    Private Sub createButton_Click(sender As Object, e As EventArgs) Handles createButton.Click
        If paragraphsCheckedListBox.CheckedItems.Count = 0 Or folderTextBox.Text = String.Empty Then
            MessageBox.Show("Please tick at least one paragraph and choose a folder.")
            Return
        End If

        Dim createdCount As Integer = 0
        Try
            For Each paragraphName As String In paragraphsCheckedListBox.CheckedItems
                Dim pdfWriter As SimplePdfWriter = mainTypingForm.newParagraphPdfWriter()
                pdfWriter.AddParagraph(My.MySettings.Default.ParaType & "_" & paragraphName, ParagraphContentProvider(paragraphName))
                pdfWriter.Save(Path.Combine(folderTextBox.Text, paragraphName & ".pdf"))
                createdCount += 1
            Next

            MessageBox.Show(createdCount & " PDF file(s) successfully created." & vbCrLf & vbCrLf & "Saved at:" & vbCrLf & folderTextBox.Text,
                    "PDF Created", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Unable to create PDF." & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & createdCount & " PDF file(s) created.",
                    "PDF Error", MessageBoxButtons.OK, MessageBoxIcon.[Error])
        End Try
    End Sub
End Class
