Partial Class examSelection
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents applicationName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents settingsButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents activateSoftware As System.Windows.Forms.Button
    Friend WithEvents payNowButton As System.Windows.Forms.Button
    Friend WithEvents helpButton As System.Windows.Forms.Button
    Friend WithEvents overallSoftwareRatingLbl As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents termsAndConditions As System.Windows.Forms.LinkLabel
    Friend WithEvents disclamer As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents versionLbl As System.Windows.Forms.Label
    Friend WithEvents systemIdLbl As System.Windows.Forms.Label
    Friend WithEvents marqueeLbl As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents hindiKrutidevTestPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents hindiKrutidevLearningPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents hindiMangalTestPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents hindiMangalLearningPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents englishTestPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents englishLearningPracticeBtn As System.Windows.Forms.Button
    Friend WithEvents sscButton As System.Windows.Forms.Button
    Friend WithEvents mpHighcourtJJABtn As System.Windows.Forms.Button
    Friend WithEvents mpHighcourtButton As System.Windows.Forms.Button
    Friend WithEvents rrbNtpcButton As System.Windows.Forms.Button
    Friend WithEvents otherExamButton As System.Windows.Forms.Button
    Friend WithEvents cpctButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents languageCB_allIndia As System.Windows.Forms.ComboBox
    Friend WithEvents timeCB_allIndia As System.Windows.Forms.ComboBox
    Friend WithEvents RoundedGroupBox6 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox3 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox4 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox5 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox7 As LorbeVia.RoundedGroupBox
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RoundedGroupBox10 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox9 As LorbeVia.RoundedGroupBox
    Friend WithEvents RoundedGroupBox8 As LorbeVia.RoundedGroupBox
    Friend WithEvents moreSetting_allIndia As System.Windows.Forms.Button
    Friend WithEvents RoundedGroupBox1 As LorbeVia.RoundedGroupBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RoundedGroupBox15 As LorbeVia.RoundedGroupBox
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moreSetting_otherExam As System.Windows.Forms.Button
#End Region

End Class
