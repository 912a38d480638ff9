' When the form loads, it reads the finished typing session from My.Settings and collapses the
' whitespace in the given paragraph. It then compares that paragraph with the user's response
' through TypingComparisonEngine. The counts it gets back fill both the AG3 and JJA result tabs,
' along with speed, accuracy and marks. Every speed figure divides by the stored hour, min and
' sec, so those settings are cleared only at the very end of Load. Both next-paragraph buttons
' advance the paragraph, reopen the typing form and close this form.
Imports System.Text.RegularExpressions
Partial Public Class mpHighcourtResult
    Inherits System.Windows.Forms.Form

    Private Sub mpHighcourtResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName

        websiteLinkLabel.Text = "www.speedtutor.example"

        userName.Text = My.Settings.userName
        duration.Text = My.Settings.duration
        backspaceCount.Text = My.Settings.backspaceCount
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec."
        ' The keystroke figure is the character length of the stored response string.
        keystrokeCount.Text = My.Settings.userResponse.Length
        ag3UserResponse.Text = My.Settings.userResponse

        ' Any other exam value leaves the tab selection as it is.
        If My.Settings.chooseYourExam = ExamName.Highcourt_AG3 Then
            tabControl.SelectedIndex = 0
        ElseIf My.Settings.chooseYourExam = ExamName.Highcourt_JJA Then
            tabControl.SelectedIndex = 1
        End If

        Dim str As String

        str = paraContent

        Dim rplc As String = "[\r\n]+"
        Dim target As String = " "

        ' Each run of carriage returns or line feeds becomes one space, so the paragraph reads as
        ' a single line.
        str = System.Text.RegularExpressions.Regex.Replace(str, rplc, target)
        ' The fourth argument of Replace is the start position, so every run of that length is
        ' replaced, longest first; a run of 12 spaces becomes 3 at this step and 1 at the
        ' three-space step.
        str = Replace(str, Space(10), Space(1), 1)
        str = Replace(str, Space(9), Space(1), 1)
        str = Replace(str, Space(8), Space(1), 1)
        str = Replace(str, Space(7), Space(1), 1)
        str = Replace(str, Space(6), Space(1), 1)
        str = Replace(str, Space(5), Space(1), 1)
        str = Replace(str, Space(4), Space(1), 1)
        str = Replace(str, Space(3), Space(1), 1)
        str = Replace(str, Space(2), Space(1), 1)
        ' The trimmed text is written back to paraContent, so later readers see the normalized
        ' form.
        str = str.Trim()
        paraContent = str

        ag3GivenContent.Text = paraContent

        ag3GivenContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        ag3UserResponse.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)


        ' The comparison is given the two controls themselves, so their text and fonts have to be
        ' set before this call.
        Dim tce As TypingComparisonEngine = New TypingComparisonEngine
        Dim tcr As TypingComparisonResult = tce.CompareSelectedErrors(
            ag3GivenContent,
            ag3UserResponse,
            My.Settings.ParaType,
            35,
            True, True, False, False, True, False, False, False, True)


        Dim ommit As Integer = tcr.OmittedWords
        Dim extra As Integer = tcr.ExtraAddedWords
        Dim extrasp As Integer = tcr.ExtraSpaceRanges.Count
        Dim tm As Integer = tcr.TotalMistakes
        crtWord = tcr.CorrectWords
        incrtWord = tcr.WronglyTypedWords

        correctWord.Text = tcr.CorrectWords
        incorrectWord.Text = tcr.WronglyTypedWords
        ommitedWords.Text = ommit
        extraTypedWords.Text = extra
        extraSpaceAdded.Text = extrasp

        wrongTypedMistakes.Text = tcr.WronglyTypedWords
        ommitedWordsMistakes.Text = ommit
        extraWordAdditionMistakes.Text = extra
        extraSpaceAddedMistakes.Text = extrasp

        ' The word total comes from splitting on single spaces, which relies on the whitespace
        ' collapse above; empty text still yields 1.
        totalWords.Text = ag3GivenContent.Text.Split(" "c).Length


        Dim ohWordsTyped As Integer = ag3GivenContent.Text.Split(" "c).Length - crtWord - incrtWord

        'code for calculating accuracy
        Dim grossRounded As Double = Math.Round(
                                             (crtWord + incrtWord) /
                                         (My.Settings.hour * 60 + My.Settings.min + (My.Settings.sec / 60)) _
                                         , 2)
        ' Accuracy is the rounded net speed times 100 over the rounded gross speed. For example,
        ' 90 correct and 10 wrong words in 1 min 30 sec give 60 net over 66.67 gross, so about 90
        ' %. A zero gross speed shows 0 rather than dividing by zero.
        accuracy.Text = If(grossRounded = 0, 0, Math.Round(
                                    Math.Round(
                                             crtWord /
                                         (My.Settings.hour * 60 + My.Settings.min + (My.Settings.sec / 60)), 2) *
                                    100 /
                                    grossRounded, 2)) & " %"

        grossSpeed.Text = Math.Round(
                                    (crtWord + incrtWord) /
                                         (My.Settings.hour * 60 + My.Settings.min + (My.Settings.sec / 60)) _
                                         , 2) & " wpm."


        'code for calculating net speed
        Dim netSpeed As Double = Math.Round(
                                             crtWord /
                                         (My.Settings.hour * 60 + My.Settings.min + (My.Settings.sec / 60)), 2)
        Me.netSpeed.Text = netSpeed & " wpm."

        ' Every kind of mistake counts equally, and each one costs half a mark.
        Dim sum As Integer = incrtWord + ommit + extra + extrasp

        Dim ag3TotalMarks As Integer = 50
        Me.ag3Marks.Text = ag3TotalMarks
        ag3WrongTyped.Text = incrtWord
        ag3OmmitedWord.Text = ommit
        ag3ExtraTypedWord.Text = extra
        ag3ExtraSpace.Text = extrasp
        ag3TotalMistakes.Text = sum
        ag3NegativeForIncorrect.Text = "- " & (sum * 0.5)
        ag3NegativeForBackspace.Text = "- " & (CDbl(backspaceCount.Text) * 0.1)
        ' With 6 mistakes and 20 backspaces the score is 50 − 3 − 2 = 45. Negative results are
        ' shown as 0.
        Dim ag3Marks As Double = ag3TotalMarks - (sum * 0.5) - (CDbl(Me.backspaceCount.Text) * 0.1)
        Me.ag3TotalMarks.Text = If(ag3Marks < 0, 0, ag3Marks)

        'jjajudiciary results
        Dim jjaTotalMarks As Integer = 40
        Me.jjaMarks.Text = jjaTotalMarks
        jjaWrongTyped.Text = incrtWord
        jjaOmmitedWord.Text = ommit
        jjaExtraTypedWord.Text = extra
        jjaExtraSpace.Text = extrasp
        jjaTotalMistakes.Text = sum
        jjaNegativeForIncorrect.Text = "- " & (sum * 0.5)
        jjaNegativeForBackspace.Text = "- " & (CDbl(backspaceCount.Text) * 0.1)
        Dim jjaMarks As Double = jjaTotalMarks - (sum * 0.5) - (CDbl(Me.backspaceCount.Text) * 0.1)
        Me.jjaTotalMarks.Text = If(jjaMarks < 0, 0, jjaMarks)

        If Not My.Settings.isSoftwareActivated Then
            MessageBox.Show("Software not activated.")
        End If

        ' The timer settings are zeroed only after all the speed figures above have read them.
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0
    End Sub

    Private Sub mpHighcourtResult_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Once the form is shown, the results panel scrolls back to its top-left corner.
        Me.Panel1.VerticalScroll.Value = 0
        Me.Panel1.HorizontalScroll.Value = 0
    End Sub

    ''' <summary>
    ''' Returns the smaller length; when the two are equal, the second argument is returned.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, userContentArrayLength As Integer) As Integer
        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' The paragraph is advanced before the typing form opens, and only then does this form close.
    ''' </summary>
    Private Sub nextParagraph1_Click(sender As Object, e As EventArgs) Handles nextParagraph1.Click
        UtilityMethods.setNextParagraph()

        UtilityMethods.openForm(My.Forms.mainTypingForm)

        Me.Close()
    End Sub

    Private Sub nextParagraph2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph2.Click
        UtilityMethods.setNextParagraph()

        UtilityMethods.openForm(My.Forms.mainTypingForm)

        Me.Close()
    End Sub

End Class

''' <summary>
''' Holds one paragraph's text, which starts as an empty string rather than Nothing.
''' </summary>
Public Class ParagraphBean
    Public Property paragraphContent As String = ""
End Class
