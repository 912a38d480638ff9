' Runs a timed typing exercise. On load it reads the saved duration into minute and second
' counters, picks a keyboard converter from the OS setting, and styles the text box. Each timer
' tick adds one to the elapsed count and steps the remaining time down. When the countdown reaches
' zero, or the user submits, the elapsed time and typed text go into settings, the evaluation form
' opens, and this form closes. While the checkbox is ticked, key presses pass through the
' converter object.
#Region " Imports namespace "
Imports System.Windows.Forms
Imports System.Drawing
#End Region

Public Class dictationForm

    Private appName As String = My.Resources.application_name

    ''' <summary>
    ''' ss and mm hold the remaining seconds and minutes as Object, so the arithmetic on them is
    ''' late-bound and works whether they hold numbers or strings.
    ''' </summary>
    Private ss As Object = 0
    Private mm As Object = 0
    Private specialCase As Object
    Private totalSecond As Integer = 0
    Private remingtonKeyboard As Object
    ''' <summary>
    ''' The first two characters of the duration, used only when the setting has no colon.
    ''' </summary>
    Private time As Object = My.Settings.duration.Substring(0, 2)


    Private Sub dictationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.dictationpractice.example"

        If My.Settings.osName = "Windows 7" Then
            remingtonKeyboard = New RemingtonKeyboard
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10
        End If

        If My.Settings.duration.IndexOf(":") <> -1 Then

            ' A duration of "10:30" gives mm "10" and ss "30", both kept as strings.
            mm = My.Settings.duration.Split(":"c)(0)
            ss = My.Settings.duration.Split(":"c)(1)

        Else


            ' A duration of "05" gives mm 4 and ss 59, so the display starts at 04 : 59.
            mm = time - 1
            ss = 59
        End If

        timerText.Text = formatTime(mm) & " : " & formatTime(ss)

        userNameText.Text = My.Settings.userName
        rollNoText.Text = My.Settings.rollNo

        BackColor = Color.WhiteSmoke
        ForeColor = Color.Black

        APlus.ForeColor = Color.Black
        AMinus.ForeColor = Color.Black
        submitDictation.ForeColor = Color.Black

        dictationContent.BackColor = Color.WhiteSmoke
        dictationContent.ForeColor = Color.Black
        dictationContent.Font = New Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        remingtonCheckbox.Checked = True

        Timer1.Enabled = True

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        totalSecond = totalSecond + 1

        ' The zero check runs before the decrement, so the tick after 00 : 00 is shown ends the
        ' session.
        If mm = 0 And ss = 0 Then

            Timer1.Enabled = False

            MessageBox.Show("!! Time Over !!")

            ' min holds every elapsed minute (65 for 3900 seconds), so hour is 0 and not counted twice.
            My.Settings.min = Int(totalSecond / 60)
            My.Settings.sec = totalSecond Mod 60
            My.Settings.hour = 0
            My.Settings.userDictationContent = dictationContent.Text



            UtilityMethods.openForm(My.Forms.dictaionEvaluationForm)

            Me.Close()

            Exit Sub

        End If

        ' Borrow a minute: 03 : 00 becomes mm 2 and ss 60, which the next line turns into 02 : 59.
        If ss = 0 Then
            mm = mm - 1
            ss = 60
        End If

        ss = ss - 1

        timerText.Text = formatTime(mm) & " : " & formatTime(ss)

    End Sub

    Private Function formatTime(ByVal n As String) As String


        ' Pads a single digit, so 7 becomes "07". A two-character string such as "05" is returned
        ' unchanged.
        If n < 10 And n.Length = 1 Then
            Return "0" & n
        Else
            Return n
        End If

    End Function


    Private Sub APlus_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APlus.Click

        dictationContent.Font = New Font(dictationContent.Font.FontFamily, dictationContent.Font.Size + 1, dictationContent.Font.Style)

    End Sub


    Private Sub AMinus_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMinus.Click

        dictationContent.Font = New Font(dictationContent.Font.FontFamily, dictationContent.Font.Size - 1, dictationContent.Font.Style)

    End Sub


    Private Sub submitDictation_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitDictation.Click

        ' 125 elapsed seconds store min 2 and sec 5.
        My.Settings.min = Int(totalSecond / 60)
        My.Settings.sec = totalSecond Mod 60
        My.Settings.hour = 0
        My.Settings.userDictationContent = dictationContent.Text


        UtilityMethods.openForm(My.Forms.dictaionEvaluationForm)

        Me.Close()

    End Sub

    Private Sub dictationContent_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dictationContent.TextChanged


        ' The timer restarts on any text change if it was stopped.
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
        End If

        ' Counts non-empty space-separated pieces, so empty text reads 0 and extra spaces add no
        ' word.
        totalWord.Text = "Total word : " & dictationContent.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Length

    End Sub

    Private Sub dictationContent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dictationContent.KeyPress

        If remingtonCheckbox.Checked Then

            ' This is a late-bound call on whichever converter class was picked at load.
            remingtonKeyboard.convertIntoRemingtonKeyboard(e, dictationContent)

            ' Every key press is marked handled, so the text box never inserts the typed character
            ' itself. A space is added by appending it to the end of the text.
            If e.KeyChar = " " Then

                e.Handled = True
                dictationContent.AppendText(" ")
            Else
                e.Handled = True
            End If

        End If

    End Sub

    Private Sub remingtonCheckbox_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remingtonCheckbox.CheckedChanged

        ' The checkbox is passed to the converter each time it toggles.
        remingtonKeyboard.setRemingtonGailKeyboardValue(remingtonCheckbox)

    End Sub

    Private Sub pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pause.Click
        ' The button caption serves as the pause state.
        If pause.Text = "Pause" Then

            Timer1.Enabled = False

            pause.Text = "Resume"

            ' Disabling the text box stops typing while the clock is stopped.
            dictationContent.Enabled = False

        ElseIf pause.Text = "Resume" Then

            Timer1.Enabled = True

            pause.Text = "Pause"

            dictationContent.Enabled = True

            dictationContent.Focus()

        End If

    End Sub

    Private Sub dictationForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub dictationContent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dictationContent.KeyDown

        ' Suppressing Enter and Tab keeps them from reaching the text box as characters.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub changeDictation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changeDictation.Click

        ' This leaves the exercise without writing the elapsed time or the typed text to settings.
        UtilityMethods.openForm(My.Forms.dictationOption)
        Me.Close()

    End Sub
End Class
