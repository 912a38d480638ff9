''' <summary>
''' Loads every feedback entry stored under "UsersFeedback" through FirebaseHelper when the form
''' opens, deserializes the JSON into a dictionary of FeedbackBean keyed by string, and shows one
''' grid row per entry. Column widths are set first, as fixed shares of the grid's width. Three
''' per-entry ratings are totalled into an overall score out of 5, which is shown and saved to
''' My.Settings. The review button opens feedbackForm and closes this form.
''' </summary>
Public Class allFeedback
    Private appName As String = My.Resources.application_name
    Private dataGridViewWidth = 0
    Private firebaseHelper As New FirebaseHelper()
    Private data As Dictionary(Of String, FeedbackBean)
    Private Sub allFeedback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.speedkeys.example"
        setDataGridViewWidth()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dataJson = firebaseHelper.GetDataSync("UsersFeedback")
            If Not StringHelper.IsNullOrWhiteSpace(dataJson) Then
                data = JsonHelper.FromJson(Of Dictionary(Of String, FeedbackBean))(dataJson)
            Else
                data = Nothing
            End If
            If data IsNot Nothing Then
                Dim i = 0
                Dim result = 0
                For Each child In data
                    DataGridView1.Rows.Add(child.Value.submittedOn, child.Key, child.Value.userInterface, child.Value.paragraphContent, child.Value.speedCalculationAndMarks, child.Value.overallFeedback)
                    ' The index i matches the row just added only while the grid starts empty.
                    DataGridView1.Rows(i).Height = 70
                    ' Each entry contributes three ratings, so the maximum per entry is taken as
                    ' 15.
                    result += child.Value.userInterface + child.Value.paragraphContent + child.Value.speedCalculationAndMarks
                    i += 1
                Next
                ' Scales the total to five stars, e.g. one entry rated 5, 4 and 3 gives 12 / 15 *
                ' 5 = 4.0.
                overallRatingValue.Text = Math.Round((result / (15 * i)) * 5.0, 1) & " out of 5 Star"
                My.Settings.overallRating = Math.Round((result / (15 * i)) * 5.0, 1)
            Else
                MessageBox.Show("No reviews available right now. please try after some time.")
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Net.WebException
            MessageBox.Show("No internet connection.")
        Catch ex As Exception
            DataGridView1.Rows.Clear()
            overallRatingValue.Text = ""
            Cursor.Current = Cursors.Default
            MessageBox.Show("Unable to load reviews: " & ex.Message)
        End Try
    End Sub

    Private Sub writeYourReview_Click(sender As Object, e As EventArgs) Handles writeYourReview.Click
        openForm(feedbackForm)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the width at load time, so later resizing does not change the columns.
    ''' </summary>
    Public Sub setDataGridViewWidth()
        ' When form load,getting width of datagridview
        dataGridViewWidth = DataGridView1.Width

        With DataGridView1.Columns.Item(0)
            ' The shares add up to 98 percent; freezing column 0 keeps the submission date visible
            ' while scrolling sideways.
            .Width = (dataGridViewWidth * 15) / 100
            .Frozen = True
        End With

        With DataGridView1.Columns.Item(1)
            .Width = (dataGridViewWidth * 14) / 100
            .Frozen = False
        End With

        With DataGridView1.Columns.Item(2)
            .Width = (dataGridViewWidth * 8) / 100
            .Frozen = False
        End With

        With DataGridView1.Columns.Item(3)
            .Width = (dataGridViewWidth * 8) / 100
            .Frozen = False
        End With

        With DataGridView1.Columns.Item(4)
            .Width = (dataGridViewWidth * 8) / 100
            .Frozen = False
        End With
        With DataGridView1.Columns.Item(5)
            .Width = (dataGridViewWidth * 45) / 100
            .Frozen = False
        End With
    End Sub
End Class
