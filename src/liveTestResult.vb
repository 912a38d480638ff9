''' <summary>
''' Fills the grid with one row per user record fetched under "Users", then copies a value fetched
''' under "Paragraphs" into the paragraphContent setting. Both fetches are synchronous JSON strings
''' parsed into dictionaries. A blank or failed users fetch leaves data Nothing, so the grid shows
''' headers only. A failed paragraph fetch is ignored and leaves the setting as it was. The bean
''' classes below it are plain property holders.
''' </summary>
Public Class liveTestResult
    Private fbHelper As FirebaseHelper = New FirebaseHelper()
    Private data As Dictionary(Of String, UserDetailsBean)

    Private Sub liveTestResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim resp As String

        ' Any exception from fetching or parsing is treated like an empty reply, so the grid still
        ' gets its columns below.
        Try
            resp = fbHelper.GetDataSync("Users")
            If Not StringHelper.IsNullOrWhiteSpace(resp) Then
                data = JsonHelper.FromJson(Of Dictionary(Of String, UserDetailsBean))(resp)
            Else
                data = Nothing
            End If
        Catch
            data = Nothing
        End Try
        DataGridView1.Columns.Add("sn", "S.No.")
        DataGridView1.Columns.Add("fn", "Full Name")
        DataGridView1.Columns.Add("mobile", "Mobile")
        DataGridView1.Columns.Add("email", "Email")
        DataGridView1.Columns.Add("address", "Address")
        DataGridView1.Columns.Add("howDidYouKnow", "How did you know")
        DataGridView1.Columns.Add("examsYouArePreparing", "Exams you are preparing")
        DataGridView1.Rows.Clear()
        If data IsNot Nothing Then
            ' The dictionary key, not a running count, fills the "S.No." column.
            For Each d As KeyValuePair(Of String, UserDetailsBean) In data
                DataGridView1.Rows.Add(d.Key, d.Value.fullName, d.Value.mobile, d.Value.email, d.Value.address, d.Value.howDidYouKnow, d.Value.examsYouArePreparing)
            Next
        End If

        Dim str As String
        Dim dict As Dictionary(Of String, String)

        Try
            str = fbHelper.GetDataSync("Paragraphs")
            dict = Nothing
            If Not StringHelper.IsNullOrWhiteSpace(str) Then
                dict = JsonHelper.FromJson(Of Dictionary(Of String, String))(str)
            End If
            If dict IsNot Nothing Then
                ' Each value overwrites the setting, so only the last entry enumerated is kept.
                For Each d As KeyValuePair(Of String, String) In dict
                    My.Settings.paragraphContent = d.Value
                Next
            End If

        Catch
        End Try

    End Sub
End Class

Public Class LiveTestResultBean
    Public Property liveTestResultUserIdBean As LiveTestResultUserIdBean

End Class

Public Class LiveTestDateBean
    ''' <summary>
    ''' Defaults mean a partially filled record reads as hidden, not live, with empty strings
    ''' instead of Nothing.
    ''' </summary>
    Public Property isLive As Boolean = False
    Public Property isVisible As Boolean = False
    Public Property paraContent As String = ""
    Public Property dictationLink As String = ""
    Public Property examName As String = ""
    Public Property examType As String = ""
    Public Property language As String = ""
    Public Property arg1 As String = ""
    Public Property arg2 As String = ""
    Public Property arg3 As String = ""


End Class
