Public Class LiveDictationResult

    Dim appName As String = My.Resources.application_name
    Dim firebaseHelper As New FirebaseHelper
    Dim data As Dictionary(Of String, LiveDictationResultBean)
    Dim dataGridViewWidth = 0

    Private Sub LiveDictationResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardpractice.example"
        GroupBox1.Text = "Live Dictation Result of dated : " & My.Settings.attemptedLiveTestName

        Try
            Cursor.Current = Cursors.WaitCursor
            ' A cached file for this test is used first, and when it exists the cloud database is
            ' not queried.
            If My.Computer.FileSystem.FileExists("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt") Then
                Dim fileData As String = My.Computer.FileSystem.ReadAllText("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt")
                data = JsonHelper.FromJson(Of Dictionary(Of String, LiveDictationResultBean))(fileData)
            Else
                Dim dataJson As String = firebaseHelper.GetDataSync("liveTestResult/" & My.Settings.attemptedLiveTestName)
                If Not StringHelper.IsNullOrWhiteSpace(dataJson) Then
                    data = JsonHelper.FromJson(Of Dictionary(Of String, LiveDictationResultBean))(dataJson)
                    If data IsNot Nothing Then
                        System.IO.File.WriteAllText("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt", JsonHelper.ToJson(data, True))
                    End If
                End If
            End If

            If data IsNot Nothing Then
                fillDataGridView("")
            Else
                MessageBox.Show("No records found :(")
            End If

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            MessageBox.Show("Not connected with internet")
        End Try
        setDataGridViewWidth()
    End Sub

    ''' <summary>
    ''' Adds the results whose name contains searchText (case-insensitive; empty text shows
    ''' everyone). Rank is by correct words, and among equal correct words by fewer mistakes
    ''' (incorrect + ommited + remaining words); ranks are numbered among the shown rows only.
    ''' </summary>
    Private Sub fillDataGridView(searchText As String)
        DataGridView1.Rows.Clear()
        Dim j As Integer = 0
        For Each item In data.OrderByDescending(Function(x) x.Value.correctWords).ThenBy(Function(x) x.Value.incorrectWords + x.Value.ommitedWords + x.Value.remainingWords)
            If item.Value.fullName.ToLower().Contains(searchText.ToLower()) Then
                'add data into table
                j += 1
                DataGridView1.Rows.Add(j, item.Key, item.Value.fullName, item.Value.correctWords, item.Value.incorrectWords, item.Value.ommitedWords, item.Value.remainingWords)
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Height = 38
            End If
        Next
    End Sub

    ''' <summary>
    ''' Column indices must match the designer order. The percentages add up to 98 %.
    ''' </summary>
    Public Sub setDataGridViewWidth()
        dataGridViewWidth = DataGridView1.Width
        Dim percentages() As Integer = {6, 14, 30, 12, 12, 12, 12}
        For i As Integer = 0 To percentages.Length - 1
            DataGridView1.Columns(i).Width = (dataGridViewWidth * percentages(i)) / 100
            DataGridView1.Columns(i).Frozen = (i = 0)
        Next
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If data Is Nothing Then
            DataGridView1.Rows.Clear()
            Exit Sub
        End If
        fillDataGridView(TextBox1.Text)
    End Sub

    Private Sub DataGridView1_Resize(sender As Object, e As EventArgs) Handles DataGridView1.Resize
        setDataGridViewWidth()
    End Sub
End Class
