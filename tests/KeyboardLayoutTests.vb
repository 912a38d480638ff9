''' <summary>
''' The keyboard-learning forms (English, Hindi Krutidev, Hindi Remington), unactivated: each shows
''' its built-in default paragraph for the first lesson. "area" names the form's settings, e.g.
''' "English": englishLearningUnlockCount, saveEnglishLearningParagraphIndex and
''' saveEnglishLearningUserContent.
''' </summary>
Public Class KeyboardLayoutTests
    Inherits ProgramTest

    <Theory>
    <InlineData(GetType(EnglishKeyboardLayout), "English")>
    <InlineData(GetType(KrutidevKeyboardLayout), "Krutidev")>
    <InlineData(GetType(RemingtonKeyboardLayout), "Hindi")>
    Public Sub ClosingSavesTheLessonAndTypedTextAndReopeningBringsThemBack(layout As Type, area As String)
        Dim names As String() = SettingNames(area)
        ' All three shipped lessons unlocked: unactivated, a form turns any other choice back to
        ' the first lesson while some lesson is still locked.
        Settings(names(0)) = 3
        Settings(names(1)) = 0
        Settings(names(2)) = ""
        Dim form As Form = Open(layout)
        ClosingMessageBoxes(Sub() Find(Of ComboBox)(form, "lessonCB").SelectedIndex = 1)
        ClosingMessageBoxes(Sub() TypeKeys(Find(Of RichTextBox)(form, "userContent"), "An "))
        Dim typed As String = Find(Of RichTextBox)(form, "userContent").Text
        Assert.NotEqual("", typed)
        form.Close()
        Assert.Equal(1, CInt(Settings(names(1))))
        Assert.Equal(typed, CStr(Settings(names(2))))

        form = Open(layout)
        Assert.Equal(1, Find(Of ComboBox)(form, "lessonCB").SelectedIndex)
        Assert.Equal(typed, Find(Of RichTextBox)(form, "userContent").Text)
    End Sub

    <Theory>
    <InlineData(GetType(EnglishKeyboardLayout), "English")>
    <InlineData(GetType(KrutidevKeyboardLayout), "Krutidev")>
    <InlineData(GetType(RemingtonKeyboardLayout), "Hindi")>
    Public Sub FinishingALessonUnlocksTheNextAndNeverLocksOneAgain(layout As Type, area As String)
        Dim names As String() = SettingNames(area)
        For Each unlocked As Integer In {0, 2}
            Settings(names(0)) = unlocked
            Settings(names(1)) = 0
            Settings(names(2)) = ""
            Dim form As Form = Open(layout)
            Dim shown As List(Of String) = ClosingMessageBoxes(Sub() TypeKeys(Find(Of RichTextBox)(form, "userContent"), Find(Of RichTextBox)(form, "paraContent").Text & " "))
            Assert.Contains(shown, Function(m) m.Contains("Next Lesson is unlocked"))
            Assert.Equal(Math.Max(unlocked, 1), CInt(Settings(names(0))))
            form.Close()
        Next
    End Sub

    <Theory>
    <InlineData(GetType(EnglishKeyboardLayout), "English")>
    <InlineData(GetType(KrutidevKeyboardLayout), "Krutidev")>
    Public Sub BackspaceIsNoMistakeAndWordsAfterTheLessonEndCompleteItOnce(layout As Type, area As String)
        Dim names As String() = SettingNames(area)
        Settings(names(0)) = 0
        Settings(names(1)) = 0
        Settings(names(2)) = ""
        Dim form As Form = Open(layout)
        Dim box As RichTextBox = Find(Of RichTextBox)(form, "userContent")
        Dim lesson As String = Find(Of RichTextBox)(form, "paraContent").Text
        Find(Of ComboBox)(form, "backspaceCB").SelectedIndex = 0
        For Each highlighter As Integer In {0, 1}
            Find(Of ComboBox)(form, "highlighterCB").SelectedIndex = highlighter
            box.Clear()
            ClosingMessageBoxes(Sub() TypeKeys(box, lesson.Substring(0, 1) & ControlChars.Back))
            Assert.Equal(Drawing.Color.Green, Find(Of Label)(form, "infoLbl").BackColor)
        Next
        box.Clear()
        Dim shown As List(Of String) = ClosingMessageBoxes(Sub() TypeKeys(box, lesson & " one more"))
        Assert.Single(shown, Function(m) m.StartsWith("Lesson Completed"))
    End Sub

    Private Shared Function SettingNames(area As String) As String()
        Return {LCase(area) & "LearningUnlockCount", "save" & area & "LearningParagraphIndex", "save" & area & "LearningUserContent"}
    End Function

    Private Shared Function Open(layout As Type) As Form
        Dim form As Form = CType(Activator.CreateInstance(layout), Form)
        ClosingMessageBoxes(Sub() form.Show())
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Types the text key by key as the keyboard does: key down, character, key up.
    ''' </summary>
    Private Shared Sub TypeKeys(box As Control, text As String)
        Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In text
            Dim key As Integer = If(AscW(c) < 128 AndAlso Char.IsLetterOrDigit(c) OrElse c = " "c OrElse c = ControlChars.Back, AscW(Char.ToUpperInvariant(c)), 0)
            For Each m As Message In {Message.Create(box.Handle, &H100, New IntPtr(key), IntPtr.Zero), Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero), Message.Create(box.Handle, &H101, New IntPtr(key), IntPtr.Zero)}
                wndProc.Invoke(box, New Object() {m})
            Next
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Runs the step, pressing OK on every message box it shows, and returns their texts.
    ''' </summary>
    Private Shared Function ClosingMessageBoxes(theStep As Action) As List(Of String)
        Using boxes As New MessageBoxes()
            theStep()
            PumpUntil(Function() Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm"))
            Return boxes.Texts
        End Using
    End Function
End Class
