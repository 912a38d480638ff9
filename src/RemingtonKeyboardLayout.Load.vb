' Runs when the form loads: it sets the title, fills the option combo boxes with their defaults,
' and builds the lesson list from the .txt files in a relative folder. It then restores the saved
' lesson if that index is still in range, and sets up the paragraph boxes and the word counter.
' The keyboard object is chosen from the osName setting twice, once before and once after the
' paragraph setup.
Imports System.IO

Partial Public Class RemingtonKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private Sub RemingtonKeyboardLayout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.typingtutor.example"
        If My.Settings.osName = "Windows 7" Then
            remingtonKeyboard = New RemingtonKeyboard
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10
        End If

        highlighterCB.Items.Add("One character at a time.")
        highlighterCB.Items.Add("One word at a time.")
        highlighterCB.SelectedIndex = 0

        backspaceCB.Items.Add("Allowed.")
        backspaceCB.Items.Add("Not Allowed.")
        backspaceCB.SelectedIndex = 0

        mistakesCB.Items.Add("Allowed.")
        mistakesCB.Items.Add("Not Allowed.")
        mistakesCB.SelectedIndex = 0


        Dim dirPath As String = "Hindi Practice/Remington"
        ' The extra 1 skips the separator after the folder name, so the Substring below keeps only
        ' the file name.
        Dim dirPathLength As Integer = dirPath.Length + 1
        ' The path is relative to the working directory, and GetFiles throws if the folder is
        ' missing.
        Dim paths() As String = IO.Directory.GetFiles(dirPath)
        ' This is a string sort, so "Lesson10" comes before "Lesson2".
        Array.Sort(paths)
        Dim count As Integer = 0


        lessonCB.Items.Clear()

        While count < paths.Length
            Dim str As String = paths(count)
            If str.EndsWith(".txt") Then
                ' Example: for "Hindi Practice/Remington/Lesson1.txt", 36 - 25 - 4 = 7 characters,
                ' giving "Lesson1".
                Dim lessonChar As String = str.Substring(dirPathLength, (str.Length - dirPathLength - 4))
                lessonCB.Items.Add(lessonChar)
                count += 1
            Else
                count += 1
            End If

        End While
        ' The saved index is only applied when it is less than the number of lessons found.
        If My.Settings.saveHindiLearningParagraphIndex < lessonCB.Items.Count Then
            lessonCB.SelectedIndex = My.Settings.saveHindiLearningParagraphIndex
        End If
        paraContent.ReadOnly = True

        findParaContentSpaceIndexArray()
        fontSizeLbl.Text = CStr(CInt(paraContent.Font.Size))
        ' This is the number of visible lines: a height of 300 with a font height of 20 gives 15.
        scrollingStartLineNumber = CInt(paraContent.Height / paraContent.Font.GetHeight)
        If My.Settings.osName = "Windows 7" Then
            remingtonKeyboard = New RemingtonKeyboard
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10
        End If
        paraContent.Padding = New Padding(10, 0, 10, 0)
        userContent.Padding = New Padding(20, 20, 20, 20)
        ' An empty userContent splits into one element, so subtracting 1 gives 0 typed words.
        totalTypedWordLbl.Text = "Total Typed Word : " & userContent.Text.Split(" "c).Length - 1 & "/" & paraContent.Text.Split(" "c).Length


    End Sub
End Class
