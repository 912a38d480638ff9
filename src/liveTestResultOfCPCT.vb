' Shows the results of one live typing test in a grid. On load, the results come from a local JSON
' file named after the test set in My.Settings; if that file is absent, they are fetched from
' Firebase and saved to that file. Each entry becomes a row whose speeds and accuracy are worked
' out from its word counts and time. The parsed dictionary stays in the data field, so the search
' box can rebuild the rows by name without fetching again. Both the load and the search sort rows
' by net speed, highest first, then renumber the first column.
Imports System.Windows.Forms.DataGridView
Public Class liveTestResultOfCPCT
  Private appName As String = My.Resources.application_name
  Dim firebaseHelper As FirebaseHelper = New FirebaseHelper()
  ''' <summary>
  ''' Keyed by the string shown in the second column, with each value giving name, time and word
  ''' counts. It stays Nothing when neither the file nor the fetch yields results, and then the
  ''' search box adds no rows.
  ''' </summary>
  Dim data As Dictionary(Of String, LiveTestResultUserIdBean)
  Private Sub liveTestResultOfCPCT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.Text = appName
    applicationName.Text = appName
    websiteLinkLabel.Text = "www.keyboardpractice.example"
    GroupBox1.Text = "Live Test Result of dated : " + My.Settings.attemptedLiveTestName

    Try
      Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
      ' A saved file for this test takes priority, so Firebase is only asked when no local copy
      ' exists yet.
      If My.Computer.FileSystem.FileExists("Live_Test_Result/" + My.Settings.attemptedLiveTestName + ".txt") Then
        Dim jsonString As String = My.Computer.FileSystem.ReadAllText("Live_Test_Result/" + My.Settings.attemptedLiveTestName + ".txt")
        data = JsonHelper.FromJson(Of System.Collections.Generic.Dictionary(Of String, LiveTestResultUserIdBean))(jsonString)
      Else
        Dim jsonString As String = firebaseHelper.GetDataSync("liveTestResult/" + My.Settings.attemptedLiveTestName)
        ' A blank response skips parsing, leaving data Nothing so the "No records found" message
        ' is shown.
        If Not StringHelper.IsNullOrWhiteSpace(jsonString) Then
          data = JsonHelper.FromJson(Of System.Collections.Generic.Dictionary(Of String, LiveTestResultUserIdBean))(jsonString)
          If Not data Is Nothing Then
            System.IO.File.WriteAllText("Live_Test_Result/" + My.Settings.attemptedLiveTestName + ".txt", JsonHelper.ToJson(data, True))
          End If
        End If
      End If
      If Not data Is Nothing Then
        Dim index As Integer = 0
        For Each key As KeyValuePair(Of String, LiveTestResultUserIdBean) In data
          ' Counts the parts between single spaces, so two spaces in a row add an empty part to
          ' the total.
          Dim noOfWords As Integer = My.Settings.paragraphContent.Split(" ").Length
          ' The first and third space-separated parts are read as minutes and seconds, so parts
          ' "9", x, "30" give 9.5 minutes. Then 380 correct and 20 incorrect words give a gross
          ' speed of 400 / 9.5 = 42.11 and a net speed of 380 / 9.5 = 40.
          Dim totalTime() As String = key.Value.totalTimeTaken.Split(New Char() {" "c})
          Dim grossSpeed As Double = System.Math.Round((key.Value.correctWord + key.Value.incorrectWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)
          Dim netSpeed As Double = System.Math.Round((key.Value.correctWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)
          ' Uses the rounded net and gross speeds, so the example above gives 40 * 100 / 42.11 =
          ' 94.99 %.
          Dim accurancy As String = CStr(System.Math.Round(System.Math.Round((key.Value.correctWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2) * 100 / (System.Math.Round((key.Value.correctWord + key.Value.incorrectWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)), 2)) & " %"
          Dim unTypedWord As Integer = noOfWords - (key.Value.correctWord + key.Value.incorrectWord)
          ' For a 420-word paragraph with the example above, 20 words are untyped, giving 40 * 30
          ' / 100 - 10 - 10 = -8, which is then raised to 0.
          Dim points As Double = ((netSpeed * 30) / 100) - key.Value.incorrectWord / 2 - (noOfWords - (key.Value.correctWord + key.Value.incorrectWord)) / 2
          If (points < 0) Then
            points = 0
          End If
          index = index + 1
          ' Cell order is serial, key, name, time, correct, incorrect, accuracy, gross speed, net
          ' speed; the serial here is provisional until the rows are sorted.
          DataGridView1.Rows.Add(index, key.Key, key.Value.fullName, key.Value.totalTimeTaken, key.Value.correctWord, key.Value.incorrectWord, accurancy, grossSpeed & " wpm.", netSpeed & " wpm.")
        Next
      Else
        Windows.Forms.MessageBox.Show("No records found :(")
      End If
      Windows.Forms.Cursor.Current = Cursors.Default
    Catch ex As Exception
      Windows.Forms.MessageBox.Show("Not connected with internet")
    End Try
    setDataGridViewWidth()

    ' Applies only to the rows added at load; rows rebuilt by the search box keep the grid's
    ' default height.
    For row = 0 To DataGridView1.Rows.Count - 1 Step 1
      DataGridView1.Rows(row).Height = 38
    Next
    ' Column 8 holds text such as "40 wpm.", so rows are ordered by the number it starts with.
    DataGridView1.Sort(Comparer(Of DataGridViewRow).Create(Function(a, b) Val(b.Cells(8).Value).CompareTo(Val(a.Cells(8).Value))))
    ' Renumbers after sorting so the serial shows rank by net speed rather than dictionary order.
    For i = 0 To DataGridView1.Rows.Count - 1 Step 1
      DataGridView1.Rows(i).Cells(0).Value = i + 1
    Next
  End Sub
  Dim dataGridViewWidth = 0
  ''' <summary>
  ''' Gives each column a fixed share of the grid's current width, for 98% in all; a 1000-pixel grid
  ''' gives 50, 100, 250, 100, 90, 90, 100, 100 and 100.
  ''' </summary>
  Public Sub setDataGridViewWidth()
    dataGridViewWidth = DataGridView1.Width
    With DataGridView1.Columns(0)
      .Width = dataGridViewWidth * 5 / 100
      ' Freezing the serial column keeps it in view when the other columns are scrolled sideways.
      .Frozen = True
    End With
    With DataGridView1.Columns(1)
      .Width = dataGridViewWidth * 10 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(2)
      .Width = dataGridViewWidth * 25 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(3)
      .Width = dataGridViewWidth * 10 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(4)
      .Width = dataGridViewWidth * 9 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(5)
      .Width = dataGridViewWidth * 9 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(6)
      .Width = dataGridViewWidth * 10 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(7)
      .Width = dataGridViewWidth * 10 / 100
      .Frozen = False
    End With
    With DataGridView1.Columns(8)
      .Width = dataGridViewWidth * 10 / 100
      .Frozen = False
    End With
  End Sub

  Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
    ' Rebuilds the grid from the cached dictionary on every keystroke, with no new fetch.
    DataGridView1.Rows.Clear()
    Dim index As Integer = 0
    If Not data Is Nothing Then
      Try
        For Each key As KeyValuePair(Of String, LiveTestResultUserIdBean) In data
          ' Case-insensitive substring match on the full name, so an empty box matches every
          ' entry.
          If key.Value.fullName.ToLower().Contains(TextBox1.Text.ToLower()) Then
            Dim noOfWords As Integer = My.Settings.paragraphContent.Split(" ").Length
            Dim totalTime() As String = key.Value.totalTimeTaken.Split(New Char() {" "c})
            Dim grossSpeed As Double = System.Math.Round((key.Value.correctWord + key.Value.incorrectWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)
            Dim netSpeed As Double = System.Math.Round((key.Value.correctWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)
            Dim accurancy As String = CStr(System.Math.Round(System.Math.Round((key.Value.correctWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2) * 100 / (System.Math.Round((key.Value.correctWord + key.Value.incorrectWord) / (CDbl(totalTime(0)) + (CDbl(totalTime(2))) / 60), 2)), 2)) & " %"
            Dim unTypedWord As Integer = noOfWords - (key.Value.correctWord + key.Value.incorrectWord)
            Dim points As Double = (netSpeed * 30 / 100) - (key.Value.incorrectWord / 2) - ((noOfWords - (key.Value.correctWord + key.Value.incorrectWord)) / 2)
            If (points < 0) Then
              points = 0
            End If
            index = index + 1
            DataGridView1.Rows.Add(index, key.Key, key.Value.fullName, key.Value.totalTimeTaken, key.Value.correctWord, key.Value.incorrectWord, accurancy, grossSpeed & " wpm.", netSpeed & " wpm.")
          End If
        Next
      Catch ex As Exception
        ' An entry whose time text cannot be read ends the list here, as on load.
        Windows.Forms.MessageBox.Show(ex.Message)
      End Try
    End If
    DataGridView1.Sort(Comparer(Of DataGridViewRow).Create(Function(a, b) Val(b.Cells(8).Value).CompareTo(Val(a.Cells(8).Value))))
    For i = 0 To DataGridView1.Rows.Count - 1 Step 1
      DataGridView1.Rows(i).Cells(0).Value = i + 1
    Next
  End Sub

  ''' <summary>
  ''' Keeps the column shares matched to the grid's width after each resize.
  ''' </summary>
  Private Sub DataGridView1_Resize(sender As Object, e As EventArgs) Handles DataGridView1.Resize
    setDataGridViewWidth()
  End Sub
End Class
