''' <summary>
''' Shows each user's result for one live typing test in a grid. The results come from a local file
''' named after the test, or, if that file is missing, from the remote path through the helper,
''' which then writes the file. The load handler and the name filter both turn each stored entry
''' into speeds, accuracy, skipped words and marks with the same formula. They then sort the rows by
''' marks, highest first, and renumber the first column. The dictionary field keeps the entries so
''' the filter can rebuild rows without loading again, and column widths follow the grid's width on
''' load and on every resize.
''' </summary>
Public Class liveTestResultByDate

    Dim appName As String = My.Resources.application_name
    Dim firebaseHelper As New FirebaseHelper
    ''' <summary>
    ''' Keyed by user id; stays Nothing when neither the file nor the fetch gives data, and then the
    ''' filter handler only clears the grid.
    ''' </summary>
    Dim data As Dictionary(Of String, LiveTestResultUserIdBean)
    Dim dataGridViewWidth = 0

    Private Sub liveTestResultByDate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardpractice.example"
        GroupBox1.Text = "Live Test Result of dated : " & My.Settings.attemptedLiveTestName

        Try
            Cursor.Current = Cursors.WaitCursor
            ' The local file wins: once it exists for this test name, the remote path is not read
            ' here again.
            If My.Computer.FileSystem.FileExists("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt") Then
                Dim fileData As String = My.Computer.FileSystem.ReadAllText("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt")
                data = JsonHelper.FromJson(Of Dictionary(Of String, LiveTestResultUserIdBean))(fileData)
            Else
                Dim dataJson As String = firebaseHelper.GetDataSync("liveTestResult/" & My.Settings.attemptedLiveTestName)
                If Not StringHelper.IsNullOrWhiteSpace(dataJson) Then
                    data = JsonHelper.FromJson(Of Dictionary(Of String, LiveTestResultUserIdBean))(dataJson)
                    If data IsNot Nothing Then
                        ' Written only after the response parsed to a dictionary, so a blank
                        ' response leaves no file behind.
                        System.IO.File.WriteAllText("Live_Test_Result/" & My.Settings.attemptedLiveTestName & ".txt", JsonHelper.ToJson(data, True))
                    End If
                End If
            End If

            If data IsNot Nothing Then
                Dim j As Integer = 0
                For Each item In data
                    Dim paraWordsCount As Integer = My.Settings.paragraphContent.Split(" ").Length
                    ' Parts 0 and 2 of the time text are used as minutes and seconds; parts "2"
                    ' and "30" give 2 + 30/60 = 2.5 minutes. Fewer than three parts throws and
                    ' stops the loop in the catch below.
                    Dim time() As String = item.Value.totalTimeTaken.Split(" ")
                    ' For example, 40 correct and 5 incorrect words over 2.5 minutes give gross 18
                    ' and net 16, so accuracy is 88.89 %.
                    Dim grossSpeed As Double = Math.Round(((item.Value.correctWord + item.Value.incorrectWord) / (time(0) + (time(2) / 60))), 2)
                    Dim netSpeed As Double = Math.Round((item.Value.correctWord) / (time(0) + (time(2) / 60)), 2)
                    Dim accuracy As String = Math.Round(netSpeed * 100 / grossSpeed, 2) & " %"
                    Dim skippedWordCount As Integer = paraWordsCount - (item.Value.correctWord + item.Value.incorrectWord)
                    ' With a 60-word paragraph and the numbers above, 15 words are skipped and
                    ' marks are 16*30/100 - 2.5 - 7.5 = -5.2, which the next check raises to 0.
                    Dim marks As Double = (netSpeed * 30 / 100) - (item.Value.incorrectWord / 2) - (paraWordsCount - (item.Value.correctWord + item.Value.incorrectWord)) / 2
                    If marks < 0 Then
                        marks = 0
                    End If

                    'add data into table
                    j += 1
                    ' The count in column 0 is only provisional; the rank written after sorting
                    ' replaces it.
                    DataGridView1.Rows.Add(j, item.Key, item.Value.fullName, item.Value.totalTimeTaken, item.Value.correctWord, item.Value.incorrectWord, skippedWordCount, netSpeed & " wpm.", grossSpeed & " wpm.", accuracy, marks)
                Next
            Else
                MessageBox.Show("No records found :(")
            End If

            Cursor.Current = Cursors.Default

        Catch ex As Net.WebException
            ' A web failure during the fetch is reported as no connection. Any other error shows
            ' its message, and rows added before the failure stay in the grid.
            MessageBox.Show("Not connected with internet")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Runs even after a failure, so the columns are sized on an empty grid too.
        setDataGridViewWidth()

        'set all row heights
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Height = 38
        Next

        ' Column 10 holds marks, so the highest mark comes first, and column 0 is then rewritten
        ' as the rank from 1 down the sorted rows.
        DataGridView1.Sort(DataGridView1.Columns(10), System.ComponentModel.ListSortDirection.Descending)
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(0).Value = (i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Widths are percentages of the grid width that add up to 98, e.g. a 1000-pixel grid gives 40,
    ''' 100, 200, 90 and so on. Only the rank column is frozen, so it stays in view when scrolling
    ''' sideways.
    ''' </summary>
    Public Sub setDataGridViewWidth()
        dataGridViewWidth = DataGridView1.Width
        Dim c0 As DataGridViewColumn = DataGridView1.Columns(0)
        c0.Width = (dataGridViewWidth * 4) / 100
        c0.Frozen = True
        Dim c1 As DataGridViewColumn = DataGridView1.Columns(1)
        c1.Width = (dataGridViewWidth * 10) / 100
        c1.Frozen = False
        Dim c2 As DataGridViewColumn = DataGridView1.Columns(2)
        c2.Width = (dataGridViewWidth * 20) / 100
        c2.Frozen = False
        Dim c3 As DataGridViewColumn = DataGridView1.Columns(3)
        c3.Width = (dataGridViewWidth * 9) / 100
        c3.Frozen = False
        Dim c4 As DataGridViewColumn = DataGridView1.Columns(4)
        c4.Width = (dataGridViewWidth * 6) / 100
        c4.Frozen = False
        Dim c5 As DataGridViewColumn = DataGridView1.Columns(5)
        c5.Width = (dataGridViewWidth * 6) / 100
        c5.Frozen = False
        Dim c6 As DataGridViewColumn = DataGridView1.Columns(6)
        c6.Width = (dataGridViewWidth * 6) / 100
        c6.Frozen = False
        Dim c7 As DataGridViewColumn = DataGridView1.Columns(7)
        c7.Width = (dataGridViewWidth * 8) / 100
        c7.Frozen = False
        Dim c8 As DataGridViewColumn = DataGridView1.Columns(8)
        c8.Width = (dataGridViewWidth * 8) / 100
        c8.Frozen = False
        Dim c9 As DataGridViewColumn = DataGridView1.Columns(9)
        c9.Width = (dataGridViewWidth * 8) / 100
        c9.Frozen = False
        Dim c10 As DataGridViewColumn = DataGridView1.Columns(10)
        c10.Width = (dataGridViewWidth * 13) / 100
        c10.Frozen = False
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the kept entries whose full name contains the box text, ignoring
    ''' case; an empty box keeps every entry. Ranks are counted within the matching rows only.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        DataGridView1.Rows.Clear()
        If data Is Nothing Then
            Exit Sub
        End If
        Dim j As Integer = 0
        Try
            For Each item In data
                If item.Value.fullName.ToLower().Contains(TextBox1.Text.ToLower()) Then
                    Dim paraWordsCount As Integer = My.Settings.paragraphContent.Split(" ").Length
                    Dim time() As String = item.Value.totalTimeTaken.Split(" ")
                    Dim grossSpeed As Double = Math.Round(((item.Value.correctWord + item.Value.incorrectWord) / (time(0) + (time(2) / 60))), 2)
                    Dim netSpeed As Double = Math.Round((item.Value.correctWord) / (time(0) + (time(2) / 60)), 2)
                    Dim accuracy As String = Math.Round(netSpeed * 100 / grossSpeed, 2) & " %"
                    Dim skippedWordCount As Integer = paraWordsCount - (item.Value.correctWord + item.Value.incorrectWord)
                    Dim marks As Double = (netSpeed * 30 / 100) - (item.Value.incorrectWord / 2) - (paraWordsCount - (item.Value.correctWord + item.Value.incorrectWord)) / 2
                    If marks < 0 Then
                        marks = 0
                    End If

                    'add data into table
                    j += 1
                    DataGridView1.Rows.Add(j, item.Key, item.Value.fullName, item.Value.totalTimeTaken, item.Value.correctWord, item.Value.incorrectWord, skippedWordCount, netSpeed & " wpm.", grossSpeed & " wpm.", accuracy, marks)
                End If

            Next
        Catch ex As Exception
            ' An entry whose time text cannot be read ends the list here, as on load.
            MessageBox.Show(ex.Message)
        End Try
        DataGridView1.Sort(DataGridView1.Columns(10), System.ComponentModel.ListSortDirection.Descending)
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(0).Value = (i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Keeps the column percentages in step whenever the grid changes size.
    ''' </summary>
    Private Sub DataGridView1_Resize(sender As Object, e As EventArgs) Handles DataGridView1.Resize
        setDataGridViewWidth()
    End Sub
End Class
