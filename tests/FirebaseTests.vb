Public Class FirebaseTests
    Inherits ProgramTest

    <Fact>
    Public Sub HelperReadsWhatItStoredAndEmptyForMissingNodes()
        StartFirebaseStandIn()
        Dim helper As New FirebaseHelper()
        helper.PutDataSync("probe/a", "{""x"":1}")
        Assert.Equal("{""x"":1}", helper.GetDataSync("probe/a"))
        Assert.Equal("", helper.GetDataSync("probe/none"))
    End Sub

    <Fact>
    Public Sub UserDetailsAreStoredUnderTheNewUserIdAndAnEmptyNameIsRefused()
        StartFirebaseStandIn()
        Settings.userIdFromDateTime = ""
        Dim form As New userDetailsForm()
        form.Show()
        Using boxes As New MessageBoxes()
            form.submitButton.PerformClick()
            Assert.Equal({"Any field can't be left blank."}, boxes.Texts)
        End Using
        Assert.Equal("", Settings.userIdFromDateTime)

        form.fullNameTxtBox.Text = "Ravi Kumar"
        form.mobileNoTxtBox.Text = "9876543210"
        form.emailIdTxtBox.Text = "ravi@example.com"
        form.fullAddressTxtBox.Text = "Bhopal, MP"
        form.mpCpctChkBox.Checked = True
        Using boxes As New MessageBoxes()
            form.submitButton.PerformClick()
            Assert.Contains("Thankyou!! Enjoy with exam ready application.", boxes.Texts)
        End Using
        Dim stored As UserDetailsBean = JsonHelper.FromJson(Of UserDetailsBean)(New FirebaseHelper().GetDataSync("Users/" & Settings.userIdFromDateTime))
        Assert.Equal({"Ravi Kumar", "9876543210", "ravi@example.com", "Bhopal, MP", "MP CPCT"}, {stored.fullName, stored.mobile, stored.email, stored.address, stored.examsYouArePreparing})
        Assert.NotNull(Application.OpenForms("examSelection"))
    End Sub

    <Fact>
    Public Sub FeedbackIsStoredAndListedWithTheRating()
        StartFirebaseStandIn()
        Settings.userIdFromDateTime = "18122610000000"
        Using boxes As New MessageBoxes()
            Dim form As New feedbackForm()
            form.Show()
            form.overallFeebacktb.Text = "Clear result sheets."
            form.anySuggestiontb.Text = "More court matter."
            form.submitFeedback.PerformClick()
            Assert.Contains(boxes.Texts, Function(t) t.StartsWith("Thankyou"))
        End Using
        Dim helper As New FirebaseHelper()
        Assert.Contains("Clear result sheets.", helper.GetDataSync("UsersFeedback/18122610000000"))
        Assert.Contains("More court matter.", helper.GetDataSync("UsersSuggestion/18122610000000"))

        Dim reviews As Dictionary(Of String, FeedbackBean) = JsonHelper.FromJson(Of Dictionary(Of String, FeedbackBean))(helper.GetDataSync("UsersFeedback"))
        Dim list As New allFeedback()
        list.Show()
        Assert.Equal(reviews.Count, list.DataGridView1.Rows.Count)
        Dim sum As Integer = reviews.Values.Sum(Function(r) r.userInterface + r.paragraphContent + r.speedCalculationAndMarks)
        Assert.Equal(Math.Round(sum / (15 * reviews.Count) * 5.0, 1) & " out of 5 Star", list.overallRatingValue.Text)
    End Sub
End Class
