' Shows the result screen after a typing test. On load it reduces the stored paragraph to
' single-spaced text, compares it word by word with the stored user response, colors each compared
' word in the displayed paragraph, and fills the score board with counts, accuracy and speeds. The
' comparison walks the paragraph with the two space-index fields, so a word's span is selected and
' colored in the same loop iteration. Time values read from settings feed every rate and are
' zeroed at the end of loading.
Imports System.Text.RegularExpressions

Public Class typingResponse

    Private appName As String = My.Resources.application_name
    Private paraContent As String = My.Settings.paragraphContent

    ''' <summary>
    ''' Counts of compared words judged right and wrong. Every score figure is built from them.
    ''' </summary>
    Private crtWord As Integer = 0
    Private incrtWord As Integer = 0

    ''' <summary>
    ''' Start and end positions of the current word in givenContent. secondSpaceIndex carries over
    ''' between loop iterations, so each search starts after the previous word's space.
    ''' </summary>
    Private firstSpaceIndex As Integer = 0
    Private secondSpaceIndex As Integer = 0

    ''' <summary>
    ''' Held as Object, so calls to its comparison methods are late-bound to whichever keyboard
    ''' class is created on load.
    ''' </summary>
    Private activeKeyboard As Object

    Private Sub typingResponse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardpractice.example"


        ' Only an exact "Windows 7" setting picks RemingtonKeyboard. Any other value gets the
        ' Windows 10 variant.
        If My.Settings.osName = "Windows 7" Then
            activeKeyboard = New RemingtonKeyboard
        Else
            activeKeyboard = New RemingtonKeyboardWindows10
        End If


        'Set form colors
        Me.BackColor = Color.WhiteSmoke
        Me.ForeColor = Color.Black
        nextParagraph2.ForeColor = Color.Black
        givenContent.BackColor = Color.WhiteSmoke
        givenContent.ForeColor = Color.Black
        userResponse.BackColor = Color.WhiteSmoke
        userResponse.ForeColor = Color.Black

        'Set Score Board
        userName.Text = My.Settings.defaultUserName
        duration.Text = My.Settings.duration
        backspaceCount.Text = My.Settings.backspaceCount
        timeTaken.Text = My.Settings.min & " min " & My.Settings.sec & " sec."
        keystrokeCount.Text = My.Settings.userResponse.Length

        'Set User response and given response in form
        userResponse.Text = My.Settings.userResponse


        Dim content As String = paraContent

        ' Line breaks become spaces, so the paragraph reads as one line of words.
        content = Regex.Replace(content, "[\r\n]+", " ")


        ' Longest runs are collapsed first. For example, a run of 12 spaces becomes 3 after the
        ' Space(10) pass and then 1 after the Space(3) pass.
        content = Replace(content, Space(10), Space(1))
        content = Replace(content, Space(9), Space(1))
        content = Replace(content, Space(8), Space(1))
        content = Replace(content, Space(7), Space(1))
        content = Replace(content, Space(6), Space(1))
        content = Replace(content, Space(5), Space(1))
        content = Replace(content, Space(4), Space(1))
        content = Replace(content, Space(3), Space(1))
        content = Replace(content, Space(2), Space(1))

        content = content.Trim()

        paraContent = content

        givenContent.Text = paraContent


        'Default Font Style
        givenContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        userResponse.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        ' Empty entries from a double space are dropped, so they do not shift later comparisons.
        Dim userContentArray() As String = My.Settings.userResponse.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' After the collapsing above, the paragraph holds single spaces, so splitting on one space
        ' yields one entry per word.
        Dim paraContentArray() As String = paraContent.Split(" "c)

        ' Only as many words as the shorter array holds are compared. Extra typed words are
        ' ignored, and untyped paragraph words count as pending.
        For i = 0 To whichIsLess(paraContentArray.Length, userContentArray.Length) - 1

            firstSpaceIndex = secondSpaceIndex
            secondSpaceIndex = givenContent.Text.IndexOf(" ", secondSpaceIndex + 1)

            'Selecting text
            If i = 0 Then
                ' For the first word firstSpaceIndex is 0, so the length argument equals the first
                ' space's position and the selection covers exactly that word.
                givenContent.Select(firstSpaceIndex, secondSpaceIndex)
            ElseIf secondSpaceIndex = -1 Then
                ' With no space after the current word it is the last word, so the selection runs
                ' to the end of the text.
                givenContent.Select(firstSpaceIndex + 1, givenContent.Text.Length - firstSpaceIndex - 1)
            Else
                ' The offsets skip the preceding space and stop before the next one.
                givenContent.Select(firstSpaceIndex + 1, secondSpaceIndex - firstSpaceIndex - 1)
            End If


            '=========================================================='
            'Condition to check equal or not

            If paraContentArray(i) = userContentArray(i) Then
                ' With the highlighter off, every compared word is dark gray. With it on, green
                ' marks a match and red a miss.
                givenContent.SelectionColor = If(My.Settings.highlighter = False, Color.DarkGray, Color.Green)
                crtWord += 1
            ElseIf (paraContentArray(i).Contains(My.Resources.daKeNeecheBindi) Or paraContentArray(i).Contains(My.Resources.dhaKeNeecheBindi)) Then
                If activeKeyboard.adjust_Da_Ke_Neeche_Ki_Bindi_Dha_Ke_Neeche_Ki_Bindi(paraContentArray(i)) = userContentArray(i) Then
                    givenContent.SelectionColor = If(My.Settings.highlighter = False, Color.DarkGray, Color.Green)
                    crtWord += 1
                Else
                    givenContent.SelectionColor = If(My.Settings.highlighter = False, Color.DarkGray, Color.Red)
                    incrtWord += 1
                End If
            Else
                If activeKeyboard.checkWordCharacters(paraContentArray(i), userContentArray(i)) Then
                    givenContent.SelectionColor = If(My.Settings.highlighter = False, Color.DarkGray, Color.Green)
                    crtWord += 1
                Else
                    givenContent.SelectionColor = If(My.Settings.highlighter = False, Color.DarkGray, Color.Red)
                    incrtWord += 1
                End If
            End If


            '=========================================================='

        Next

        ' When words remain after the last compared one, that word, still selected, also gets a
        ' background highlight.
        If secondSpaceIndex <> -1 Then
            givenContent.SelectionBackColor = If(My.Settings.highlighter = False, Color.Black, Color.Yellow)
        End If


        correctWord.Text = crtWord
        incorrectWord.Text = incrtWord
        totalWords.Text = givenContent.Text.Split(" "c).Length
        ' Pending is the paragraph's word count minus every compared word.
        pendingWords.Text = givenContent.Text.Split(" "c).Length - crtWord - incrtWord
        ' Accuracy is the net rate over the gross rate, each rounded to two places. For example,
        ' 40 right and 10 wrong in 2 min 30 sec gives 2.5 minutes, net 16, gross 20 and accuracy
        ' 80 %.
        accuracy.Text = If(crtWord + incrtWord = 0, 0, Math.Round(Math.Round(crtWord / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60), 2) * 100 / Math.Round((crtWord + incrtWord) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60), 2), 2)) & " %"
        grossSpeed.Text = Math.Round(((crtWord + incrtWord) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60)), 2) & " wpm."
        netSpeed.Text = Math.Round(((crtWord) / (My.Settings.hour * 60 + My.Settings.min + My.Settings.sec / 60)), 2) & " wpm."


        If Not My.Settings.isSoftwareActivated Then
            MessageBox.Show("Software not activated.")
        End If

        If My.Settings.chooseYourExam = "Live Test" Then
            ' Only a Live Test sends the correct count, incorrect count and time text to the
            ' server.
            SubmitTypingResultToFirebase.submitDataToServer(correctWord.Text, incorrectWord.Text, timeTaken.Text)
        End If

        'Set min , sec and hour properties to zero to avoid continous calling of values
        My.Settings.min = 0
        My.Settings.sec = 0
        My.Settings.hour = 0


    End Sub

    ''' <summary>
    ''' Returns the smaller length. On a tie it returns the user length.
    ''' </summary>
    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer

        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' Advances the stored paragraph, opens the typing form, then closes this result form. The
    ''' second button does the same.
    ''' </summary>
    Private Sub nextParagraph1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextParagraph1.Click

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
