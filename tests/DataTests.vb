''' <summary>
''' The data folders that ship with the program, as the screens that read them list them.
''' </summary>
Public Class DataTests
    Inherits ProgramTest

    <Fact>
    Public Sub ShippedLessonsAndDictationsAreListedInNameOrder()
        Using boxes As New MessageBoxes()
            Dim lessons As New EnglishKeyboardLayout()
            lessons.Show()
            Assert.Equal({"Lesson 1", "Lesson 2", "Lesson 3"}, lessons.lessonCB.Items.Cast(Of String)().ToArray())
            Dim dictations As New dictationOption()
            dictations.Show()
            Assert.Equal("40 wpm", dictations.dictationSpeedCB.SelectedItem)
            Assert.Equal({"Sample Dictation"}, dictations.selectDictationCB.Items.Cast(Of String)().ToArray())
        End Using
    End Sub
End Class
