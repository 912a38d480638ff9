Imports System.Text.RegularExpressions

Public Class dictaionEvaluationForm
    Dim appName As String = My.Resources.application_name
    Dim remingtonKeyboard
    Dim userResponseArray() As String = {}
    Dim paraContentArray() As String = {}
    Dim firstSpaceIndex = 0
    Dim secondSpaceIndex = 0
    Dim firstSpaceIndexOfUserResponse = 0
    Dim secondSpaceIndexOfUserResponse = 0
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim skippedWord As Integer = 0
    Dim givenContentTotalWords As Integer = 0
    Dim userResponseTotalWords As Integer = 0
    Dim firebaseHelper As New FirebaseHelper()
    Dim data As Dictionary(Of String, LiveTestDateBean)

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf dictaionEvaluationForm_Load
    End Sub

    ''' <summary>
    ''' Line breaks become one space, then runs of 10 down to 2 spaces are each cut to one space,
    ''' longest first. For example, 12 spaces become 1 plus 2 left over, and the 3-space step turns
    ''' that into 1.
    ''' </summary>
    Public Function removeSpacesAndLineBreaks(ByVal paragraphContent As String) As String
        removeSpacesAndLineBreaks = paragraphContent
        removeSpacesAndLineBreaks = Regex.Replace(removeSpacesAndLineBreaks, "[\r\n]+", " ")
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(10), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(9), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(8), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(7), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(6), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(5), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(4), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(3), Space(1))
        removeSpacesAndLineBreaks = Replace(removeSpacesAndLineBreaks, Space(2), Space(1))
    End Function

    ''' <summary>
    ''' Returns the smaller of the two word counts. When they are equal, either value gives the same
    ''' result.
    ''' </summary>
    Private Function whichIsLess(ByVal givenContentArrayLength As Int32, ByVal userContentArrayLength As Int32) As Integer
        If (givenContentArrayLength < userContentArrayLength) Then
            whichIsLess = givenContentArrayLength
        Else
            whichIsLess = userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' Colours whatever text is currently selected in givenContent, so the word must be selected
    ''' before this is called. It also adds one to incrtWord and returns an empty string.
    ''' </summary>
    Private Function currentWordIsWrong() As String
        If (My.Settings.highlighter = True) Then
            givenContent.SelectionColor = Color.Red
        Else
            givenContent.SelectionColor = Color.DarkGray
        End If
        incrtWord = incrtWord + 1

        currentWordIsWrong = ""
    End Function

    Private Function someWordsAreMissing() As String
        someWordsAreMissing = ""
    End Function

    Private Sub repeatTestBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repeatTestBtn.Click
        UtilityMethods.openForm(dictationOption)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Does the same as repeatTestBtn: it opens dictationOption, then closes this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        UtilityMethods.openForm(dictationOption)
        Me.Close()
    End Sub
End Class
