' A feedback window collects three ratings of 0 to 5 and two free-text answers, then uploads them
' as two JSON records through firebaseHelper. Each rating group has five radio buttons that act
' like stars: clicking the nth button checks buttons 1 to n of its group and unchecks the rest.
' The three RatingCount functions turn that checked pattern back into a number when Submit is
' clicked. The upload only runs after haveInternetConnection succeeds. A one-shot timer started on
' load presets the first group to its top rating.
Imports System.Net

Public Class feedbackForm

    ''' <summary>
    ''' Shown both as the window title and in the applicationName label on load.
    ''' </summary>
    Dim appName As String = My.Resources.application_name
    ''' <summary>
    ''' A single helper per form instance, used for both uploads in submitFeedback_Click.
    ''' </summary>
    Dim firebaseHelper As New FirebaseHelper

    Private Sub feedbackForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingtutor.example"
        ' Starts the one-shot timer whose first tick presets the user-interface rating to 5.
        Timer1.Enabled = True
    End Sub

    Private Sub submitFeedback_Click(sender As Object, e As EventArgs) Handles submitFeedback.Click

        ' Reset to the default cursor at the end of the method, which every path reaches because
        ' the Try catches all exceptions.
        Cursor.Current = Cursors.WaitCursor
        ' The ratings are read at click time, so each field gets 0 to 5 from the current button
        ' pattern. Each bean takes its own DateTime.Now, so the two timestamps can differ
        ' slightly.
        Dim feedbackBean = New FeedbackBean With
            {
                 .userInterface = Me.userInterfaceRatingCount(),
                 .paragraphContent = Me.paragraphContentRatingCount(),
                 .speedCalculationAndMarks = Me.speedCalculationAndMarksRatingCount(),
                 .overallFeedback = Me.overallFeebacktb.Text(),
                 .submittedOn = DateTime.Now
            }

        Dim suggestionFeedbackBean = New AnySuggestionFeedbackBean With
            {
                .suggestion = Me.anySuggestiontb.Text(),
                .submittedOn = DateTime.Now
                }

        Try

            ' The connectivity probe runs before anything is serialized or sent. When offline,
            ' nothing is uploaded and the form stays open so the user can retry.
            If haveInternetConnection() Then

                Dim feedbackString As String = JsonHelper.ToJson(feedbackBean, False)
                ' Both records are keyed by the same My.Settings.userIdFromDateTime value under
                ' different roots, so a feedback entry and its suggestion can be matched by key.
                firebaseHelper.PutDataSync("UsersFeedback/" & My.Settings.userIdFromDateTime, feedbackString)

                ' This upload runs only after the first one returns. If it throws, the feedback
                ' record is already written and the Catch reports the error.
                Dim suggestionFeedbackBeanString As String = JsonHelper.ToJson(suggestionFeedbackBean, False)
                firebaseHelper.PutDataSync("UsersSuggestion/" & My.Settings.userIdFromDateTime, suggestionFeedbackBeanString)

                MessageBox.Show("Thankyou!! Your feedback is very important for us. This will help us to improve and provide you the best.")
                ' The form closes only after both uploads have completed without an exception.
                Me.Close()
            Else
                MessageBox.Show("Please connect with internet.")
            End If
        Catch ex As Exception
            ' Serialization and upload failures land here. The form stays open with its inputs
            ' intact.
            MessageBox.Show("Failed to submit feedback: " & ex.Message)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' This is the lowest star of the user-interface group. It clears buttons 2 to 5 so that
    ''' userInterfaceRatingCount reads 1.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        If RadioButton2.Checked Then
            RadioButton2.Checked = False
        End If
        If RadioButton3.Checked Then
            RadioButton3.Checked = False
        End If
        If RadioButton4.Checked Then
            RadioButton4.Checked = False
        End If
        If RadioButton5.Checked Then
            RadioButton5.Checked = False
        End If
        RadioButton1.Checked = True
    End Sub
    ''' <summary>
    ''' Checks buttons 1 and 2 and clears those above. For example, with all five checked, clicking
    ''' button 2 leaves 1 and 2 checked and the count becomes 2.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        If RadioButton3.Checked Then
            RadioButton3.Checked = False
        End If
        If RadioButton4.Checked Then
            RadioButton4.Checked = False
        End If
        If RadioButton5.Checked Then
            RadioButton5.Checked = False
        End If
        RadioButton1.Checked = True
        RadioButton2.Checked = True
    End Sub
    Private Sub RadioButton3_Click(sender As Object, e As EventArgs) Handles RadioButton3.Click
        If RadioButton4.Checked Then
            RadioButton4.Checked = False
        End If
        If RadioButton5.Checked Then
            RadioButton5.Checked = False
        End If
        RadioButton1.Checked = True
        RadioButton2.Checked = True
        RadioButton3.Checked = True
    End Sub
    Private Sub RadioButton4_Click(sender As Object, e As EventArgs) Handles RadioButton4.Click
        If RadioButton5.Checked Then
            RadioButton5.Checked = False
        End If
        RadioButton1.Checked = True
        RadioButton2.Checked = True
        RadioButton3.Checked = True
        RadioButton4.Checked = True
    End Sub

    ''' <summary>
    ''' As the top star, nothing sits above it to clear, so this only checks all five. Timer1_Tick
    ''' also calls it directly.
    ''' </summary>
    Private Sub RadioButton5_Click(sender As Object, e As EventArgs) Handles RadioButton5.Click
        RadioButton1.Checked = True
        RadioButton2.Checked = True
        RadioButton3.Checked = True
        RadioButton4.Checked = True
        RadioButton5.Checked = True
    End Sub

    ''' <summary>
    ''' The paragraph-content group (buttons 6 to 10) follows the same prefix pattern and feeds
    ''' paragraphContentRatingCount.
    ''' </summary>
    Private Sub RadioButton6_Click(sender As Object, e As EventArgs) Handles RadioButton6.Click
        If RadioButton7.Checked Then
            RadioButton7.Checked = False
        End If
        If RadioButton8.Checked Then
            RadioButton8.Checked = False
        End If
        If RadioButton9.Checked Then
            RadioButton9.Checked = False
        End If
        If RadioButton10.Checked Then
            RadioButton10.Checked = False
        End If
        RadioButton6.Checked = True
    End Sub
    Private Sub RadioButton7_Click(sender As Object, e As EventArgs) Handles RadioButton7.Click
        If RadioButton8.Checked Then
            RadioButton8.Checked = False
        End If
        If RadioButton9.Checked Then
            RadioButton9.Checked = False
        End If
        If RadioButton10.Checked Then
            RadioButton10.Checked = False
        End If
        RadioButton6.Checked = True
        RadioButton7.Checked = True
    End Sub
    Private Sub RadioButton8_Click(sender As Object, e As EventArgs) Handles RadioButton8.Click
        If RadioButton9.Checked Then
            RadioButton9.Checked = False
        End If
        If RadioButton10.Checked Then
            RadioButton10.Checked = False
        End If
        RadioButton6.Checked = True
        RadioButton7.Checked = True
        RadioButton8.Checked = True
    End Sub
    Private Sub RadioButton9_Click(sender As Object, e As EventArgs) Handles RadioButton9.Click
        If RadioButton10.Checked Then
            RadioButton10.Checked = False
        End If
        RadioButton6.Checked = True
        RadioButton7.Checked = True
        RadioButton8.Checked = True
        RadioButton9.Checked = True
    End Sub

    Private Sub RadioButton10_Click(sender As Object, e As EventArgs) Handles RadioButton10.Click
        RadioButton6.Checked = True
        RadioButton7.Checked = True
        RadioButton8.Checked = True
        RadioButton9.Checked = True
        RadioButton10.Checked = True
    End Sub

    ''' <summary>
    ''' The speed-and-marks group (buttons 11 to 15) follows the same prefix pattern and feeds
    ''' speedCalculationAndMarksRatingCount.
    ''' </summary>
    Private Sub RadioButton11_Click(sender As Object, e As EventArgs) Handles RadioButton11.Click
        If RadioButton12.Checked Then
            RadioButton12.Checked = False
        End If
        If RadioButton13.Checked Then
            RadioButton13.Checked = False
        End If
        If RadioButton14.Checked Then
            RadioButton14.Checked = False
        End If
        If RadioButton15.Checked Then
            RadioButton15.Checked = False
        End If
        RadioButton11.Checked = True
    End Sub
    Private Sub RadioButton12_Click(sender As Object, e As EventArgs) Handles RadioButton12.Click
        If RadioButton13.Checked Then
            RadioButton13.Checked = False
        End If
        If RadioButton14.Checked Then
            RadioButton14.Checked = False
        End If
        If RadioButton15.Checked Then
            RadioButton15.Checked = False
        End If
        RadioButton11.Checked = True
        RadioButton12.Checked = True
    End Sub
    Private Sub RadioButton13_Click(sender As Object, e As EventArgs) Handles RadioButton13.Click
        If RadioButton14.Checked Then
            RadioButton14.Checked = False
        End If
        If RadioButton15.Checked Then
            RadioButton15.Checked = False
        End If
        RadioButton11.Checked = True
        RadioButton12.Checked = True
        RadioButton13.Checked = True
    End Sub
    Private Sub RadioButton14_Click(sender As Object, e As EventArgs) Handles RadioButton14.Click
        If RadioButton15.Checked Then
            RadioButton15.Checked = False
        End If
        RadioButton11.Checked = True
        RadioButton12.Checked = True
        RadioButton13.Checked = True
        RadioButton14.Checked = True
    End Sub

    Private Sub RadioButton15_Click(sender As Object, e As EventArgs) Handles RadioButton15.Click
        RadioButton11.Checked = True
        RadioButton12.Checked = True
        RadioButton13.Checked = True
        RadioButton14.Checked = True
        RadioButton15.Checked = True
    End Sub

    ''' <summary>
    ''' Treats any successful opening of a read stream to a public site as being online, and any
    ''' exception as offline. The result is also stored in My.Settings.haveInternetConnection for
    ''' other readers.
    ''' </summary>
    Function haveInternetConnection() As Boolean
        Try
            ' The Using blocks dispose the stream and the client even on the early Return.
            Using client = New WebClient()
                Using stream = client.OpenRead("http://www.google.com")
                    My.Settings.haveInternetConnection = True
                    Return True
                End Using
            End Using
        Catch ex As Exception
            My.Settings.haveInternetConnection = False
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Tests the longest run of checked buttons first, so the result is the length of the unbroken
    ''' prefix starting at button 1. For example, if buttons 1, 2 and 4 are checked, the result is
    ''' 2. If button 1 is unchecked, the result is 0.
    ''' </summary>
    Function userInterfaceRatingCount() As Integer
        If (RadioButton1.Checked And RadioButton2.Checked And RadioButton3.Checked And RadioButton4.Checked And RadioButton5.Checked) Then
            Return 5
        ElseIf (RadioButton1.Checked And RadioButton2.Checked And RadioButton3.Checked And RadioButton4.Checked) Then
            Return 4
        ElseIf (RadioButton1.Checked And RadioButton2.Checked And RadioButton3.Checked) Then
            Return 3
        ElseIf (RadioButton1.Checked And RadioButton2.Checked) Then
            Return 2
        ElseIf (RadioButton1.Checked) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same prefix rule applied to buttons 6 to 10.
    ''' </summary>
    Function paragraphContentRatingCount() As Integer
        If (RadioButton6.Checked And RadioButton7.Checked And RadioButton8.Checked And RadioButton9.Checked And RadioButton10.Checked) Then
            Return 5
        ElseIf (RadioButton6.Checked And RadioButton7.Checked And RadioButton8.Checked And RadioButton9.Checked) Then
            Return 4
        ElseIf (RadioButton6.Checked And RadioButton7.Checked And RadioButton8.Checked) Then
            Return 3
        ElseIf (RadioButton6.Checked And RadioButton7.Checked) Then
            Return 2
        ElseIf (RadioButton6.Checked) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same prefix rule applied to buttons 11 to 15.
    ''' </summary>
    Function speedCalculationAndMarksRatingCount() As Integer
        If (RadioButton11.Checked And RadioButton12.Checked And RadioButton13.Checked And RadioButton14.Checked And RadioButton15.Checked) Then
            Return 5
        ElseIf (RadioButton11.Checked And RadioButton12.Checked And RadioButton13.Checked And RadioButton14.Checked) Then
            Return 4
        ElseIf (RadioButton11.Checked And RadioButton12.Checked And RadioButton13.Checked) Then
            Return 3
        ElseIf (RadioButton11.Checked And RadioButton12.Checked) Then
            Return 2
        ElseIf (RadioButton11.Checked) Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' A once-only guard for Timer1_Tick. It is declared as Object, so the comparison and increment
    ''' are late-bound.
    ''' </summary>
    Dim count As Object = 0

    ''' <summary>
    ''' Presets only the first rating group, by calling the top-star handler with the timer's own
    ''' arguments, which that handler ignores.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If count = 0 Then
            RadioButton5_Click(sender, e)
            count = count + 1
            ' Disabling the timer stops further ticks, alongside the count guard.
            Timer1.Enabled = False
        End If
    End Sub
End Class
