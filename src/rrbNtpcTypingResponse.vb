Public Class rrbNtpcTypingResponse
    'type 1 ag -> given ,u -> entered
    Dim appName As String = My.Resources.application_name
    Dim paraContent As String = My.Settings.paragraphContent
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim halfMistake As Integer = 0
    Dim firstSpaceIndex As Integer = 0
    Dim secondSpaceIndex As Integer = 0
    Dim firstSpaceIndexOfUserResponse As Object = 0
    Dim secondSpaceIndexOfUserResponse As Object = 0
    Dim spacingMistake As Integer = 0
    Dim capitalizationMistake As Integer = 0
    Dim punctuationMistake As Integer = 0
    Dim transpositionMistake As Integer = 0
    Dim extraTypedWordMistake As Integer = 0
    Dim ommitedWordMistake As Integer = 0
    Dim validKeystrokeCount As Integer = 0
    Dim remingtonKeyboard

    Public Sub New()
        InitializeComponent()
        ' The Load handler is attached here instead of with Handles, so removing this line stops
        ' it from running.
        AddHandler Me.Load, AddressOf rrbNtpcTypingResponse_Load
    End Sub

    ''' <summary>
    ''' Returns the smaller of the two lengths. For example, 120 and 95 give 95; equal lengths
    ''' return that shared value.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    Private Sub testAgainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testAgainButton.Click
        ' Both buttons open the typingOption form first and then close this one.
        openForm(typingOption)
        Me.Close()
    End Sub

    Private Sub nextParagraph_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph.Click
        openForm(typingOption)
        Me.Close()
    End Sub
End Class
