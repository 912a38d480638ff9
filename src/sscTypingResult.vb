Public Class sscTypingResult
    '------------------Application Level Variables ------------------'
    Private appName As String = My.Resources.application_name
    ''' <summary>
    ''' Read once when the form is constructed, so later changes to the setting do not reach this
    ''' instance.
    ''' </summary>
    Private paraContent As String = My.Settings.paragraphContent


    '------------------------------------Private variables to calculate the data---------------------------------'
    Private crtWord As Integer = 0
    Private incrtWord As Integer = 0
    Private halfMistake As Integer = 0
    Private firstSpaceIndex As Integer = 0
    Private secondSpaceIndex As Integer = 0
    ''' <summary>
    ''' Without an As clause these two fields are Object, not Integer, so arithmetic on them is
    ''' late-bound.
    ''' </summary>
    Private firstSpaceIndexOfUserResponse = 0
    Private secondSpaceIndexOfUserResponse = 0

    Private spacingMistake As Integer = 0
    Private spacingMistakeKeystrokeCount As Integer = 0

    Private capitalizationMistake As Integer = 0
    Private capitalizationMistakeKeystrokeCount As Integer = 0

    Private punctuationMistake As Integer = 0
    Private punctuationMistakeKeystrokeCount As Integer = 0

    Private transpositionMistake As Integer = 0
    Private transpositionMistakeKeystrokeCount As Integer = 0

    Private extraTypedWordMistake As Integer = 0
    Private extraTypedWordMistakeKeystrokeCount As Integer = 0

    Private ommitedWordMistake As Integer = 0
    Private ommitedWordMistakeKeystrokeCount As Integer = 0

    Private wrongTypedMistakeKeystrokeCount As Integer = 0

    Private validKeystrokeCount As Integer = 0

    Private remingtonKeyboard

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf sscTypingResult_Load
    End Sub

    ''' <summary>
    ''' Returns the smaller length, so a loop bounded by it stays inside both arrays.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If (paraContentArrayLength < userContentArrayLength) Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ' ========================================================================================
    '   Components Event Handling
    ' ========================================================================================
    Private Sub testAgainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles testAgainButton.Click
        ' The options form opens before this one closes, so a window stays on screen throughout.
        UtilityMethods.openForm(typingOption)
        Me.Close()
    End Sub

    Private Sub nextParagraph_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph.Click
        UtilityMethods.openForm(typingOption)
        Me.Close()
    End Sub
End Class
