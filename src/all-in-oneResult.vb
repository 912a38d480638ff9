' Result form logic plus the SSC practice scoring it displays. AddHindiSpellingRow inserts or
' refreshes a Hindi spelling row beneath an existing count label, pushing lower controls down and
' growing the hosting table row; the growth it records in hindiResultExtraHeight is added to the
' tab heights in tabIndxChange. tabIndxChange sets absolute row heights per tab and reruns the SSC
' cell and explanation layout. SscPracticeScore turns a TypingComparisonResult into full and half
' mistake counts, speeds, accuracy and a romanized Hindi explanation.
Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the labels only on the first call for a container; later calls find them by name and
    ''' refresh only their text.
    ''' </summary>
    Private Sub AddHindiSpellingRow(ByVal previousCount As Label, ByVal previousKeystrokes As Label)
        Dim container As Control = previousCount.Parent
        If container.Controls.ContainsKey("hindiSpellingError") Then
            container.Controls("hindiSpellingError").Text = hindiSpellingError.ToString()
            If container.Controls.ContainsKey("hindiSpellingErrorKeystrokes") Then container.Controls("hindiSpellingErrorKeystrokes").Text = "(ks= " & hindiSpellingErrorKeystrokeCount.ToString() & ")"
        Else
            ' The caption of the row above is a label left of previousCount, within 4 px
            ' vertically, whose trimmed text ends with a colon; its font, colour and x position
            ' are copied.
            Dim captionSource As Label = Nothing
            For Each child As Control In container.Controls
                Dim lbl As Label = TryCast(child, Label)
                If lbl IsNot Nothing AndAlso lbl.Left < previousCount.Left AndAlso Math.Abs(lbl.Top - previousCount.Top) <= 4 AndAlso lbl.Text.Trim().EndsWith(":") Then
                    captionSource = lbl
                    Exit For
                End If
            Next

            ' Shifting happens before the new labels are added, so they are not moved themselves.
            ' Example: previousCount at Top 100, Height 20 gives shift 23 and rowTop 116; a
            ' control at Top 130 moves to 153, while a caption at Top 102 stays.
            Dim shift As Integer = previousCount.Height + 3
            Dim rowTop As Integer = previousCount.Top + previousCount.Height - 4
            For Each child As Control In container.Controls
                If child.Top > previousCount.Top + 4 Then
                    child.Top += shift
                End If
            Next

            Dim caption As New Label()
            caption.Name = "hindiSpellingErrorCaption"
            caption.Text = "Hindi spelling :"
            caption.Font = If(captionSource IsNot Nothing, captionSource.Font, New System.Drawing.Font(previousCount.Font.FontFamily, 12.0F, FontStyle.Regular))
            caption.ForeColor = If(captionSource IsNot Nothing, captionSource.ForeColor, previousCount.ForeColor)
            caption.AutoSize = True
            ' Keeps the caption's vertical offset from its count as in the row above; without a
            ' caption source it uses x = 3 and the count's top.
            caption.Location = New Point(If(captionSource IsNot Nothing, captionSource.Left, 3), rowTop + If(captionSource IsNot Nothing, captionSource.Top - previousCount.Top, 0))
            container.Controls.Add(caption)

            Dim countLabel As New Label()
            countLabel.Name = "hindiSpellingError"
            countLabel.Text = hindiSpellingError.ToString()
            countLabel.Font = previousCount.Font
            countLabel.ForeColor = previousCount.ForeColor
            countLabel.AutoSize = True
            ' Uses the column of the count above unless the new caption is wider, then sits 3 px
            ' past the caption.
            countLabel.Location = New Point(Math.Max(previousCount.Left, caption.Right + 3), rowTop)
            container.Controls.Add(countLabel)

            If previousKeystrokes IsNot Nothing Then
                Dim keystrokeLabel As New Label()
                keystrokeLabel.Name = "hindiSpellingErrorKeystrokes"
                keystrokeLabel.Text = "(ks= " & hindiSpellingErrorKeystrokeCount.ToString() & ")"
                keystrokeLabel.Font = previousKeystrokes.Font
                keystrokeLabel.ForeColor = previousKeystrokes.ForeColor
                keystrokeLabel.AutoSize = True
                keystrokeLabel.Location = New Point(Math.Max(previousKeystrokes.Left, countLabel.Right + 2), rowTop + previousKeystrokes.Top - previousCount.Top)
                container.Controls.Add(keystrokeLabel)
            End If

            Dim table As TableLayoutPanel = TryCast(container.Parent, TableLayoutPanel)
            If table IsNot Nothing Then
                Dim rowIndex As Integer = table.GetRow(container)
                Dim contentBottom As Integer = 0
                For Each child As Control In container.Controls
                    contentBottom = Math.Max(contentBottom, child.Bottom + 4)
                Next
                Dim oldHeight As Single = table.RowStyles(rowIndex).Height
                ' The row grows by at least the shift, more if the lowest child plus 4 px needs
                ' it: old 400, shift 23, lowest bottom 430 gives max(423, 434) = 434, so growth is
                ' 34.
                table.RowStyles(rowIndex).Height = Math.Max(oldHeight + shift, CSng(contentBottom))
                Dim growth As Integer = CInt(table.RowStyles(rowIndex).Height - oldHeight)
                table.Height += growth
                ' Keeps the largest growth across containers; tabIndxChange adds it on tabs with
                ' index 2 or more.
                hindiResultExtraHeight = Math.Max(hindiResultExtraHeight, growth)
            End If
        End If
    End Sub

    ''' <summary>
    ''' All rows use absolute heights, so 0 hides a row: tab 0 shows rows 1 and 2, other tabs rows
    ''' 1, 3 and 4. Row 0 is not set here.
    ''' </summary>
    Private Sub tabIndxChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then
            tableLayout.RowStyles.Item(1).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(1).Height = 310

            tableLayout.RowStyles.Item(2).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(2).Height = 360

            tableLayout.RowStyles.Item(3).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(3).Height = 0

            tableLayout.RowStyles.Item(4).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(4).Height = 0

            tableLayout.Height = 760
        Else
            tableLayout.RowStyles.Item(1).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(1).Height = If(TabControl1.SelectedIndex = 1, 520, 400 + hindiResultExtraHeight)

            tableLayout.RowStyles.Item(2).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(2).Height = 0

            tableLayout.RowStyles.Item(3).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(3).Height = 360

            tableLayout.RowStyles.Item(4).SizeType = SizeType.Absolute
            tableLayout.RowStyles.Item(4).Height = 300

            tableLayout.Height = 1150 + hindiResultExtraHeight
        End If
        LayoutSscCells()
        LayoutSscExplanation()

        ' Once the SSC practice layout is ready, tab 1's table height becomes the sum of all row
        ' heights as they stand after the two layout calls, plus 20 px, replacing the fixed 1150.
        If sscPracticeLayoutReady AndAlso TabControl1.SelectedIndex = 1 Then
            Dim requiredHeight As Integer = 0
            For Each row As RowStyle In tableLayout.RowStyles
                requiredHeight += CInt(row.Height)
            Next
            tableLayout.Height = requiredHeight + 20
        End If
    End Sub

    Private Function whichIsLess(ByVal paraContentArrayLength As Integer, ByVal userContentArrayLength As Integer) As Integer
        If paraContentArrayLength < userContentArrayLength Then
            Return paraContentArrayLength
        Else
            Return userContentArrayLength
        End If
    End Function

    ''' <summary>
    ''' Advances the paragraph before reopening the main typing form, then closes this form;
    ''' nextParagraph2 does the same.
    ''' </summary>
    Private Sub nextParagraph1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextParagraph1.Click
        UtilityMethods.setNextParagraph()
        UtilityMethods.openForm(My.Forms.mainTypingForm)
        Close()
    End Sub

    Private Sub nextParagraph2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextParagraph2.Click
        UtilityMethods.setNextParagraph()
        UtilityMethods.openForm(My.Forms.mainTypingForm)
        Close()
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps every extended style bit the base form sets and only adds this one.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property

    Private Class PreparedResults
        Public GeneralOptions As TypingComparisonOptions
        Public ExamOptions As TypingComparisonOptions
        Public GeneralResult As TypingComparisonResult
        Public ExamResult As TypingComparisonResult
    End Class
End Class

''' <summary>
''' Calculate fills the raw counts; derived figures are read-only properties recomputed on each
''' read.
''' </summary>
Public Class SscPracticeScore
    Public Characters As Integer
    Public TypedWords As Integer
    Public AttemptedWords As Integer
    Public NotAttempted As Integer
    Public CorrectWords As Integer
    Public Full As Integer
    Public Half As Integer
    Public Spacing As Integer
    Public Punctuation As Integer
    Public Capitals As Integer
    Public Transpositions As Integer
    Public HindiSpelling As Integer
    Public Wrong As Integer
    Public Omitted As Integer
    Public Extra As Integer
    Public Minutes As Double

    ''' <summary>
    ''' Two half mistakes count as one full: Full 3 and Half 3 give 4.5.
    ''' </summary>
    Public ReadOnly Property Weighted As Double
        Get
            Return Full + (Half / 2.0)
        End Get
    End Property

    ''' <summary>
    ''' Every 5 typed characters, spaces included, make one standard word: 250 give 50.
    ''' </summary>
    Public ReadOnly Property StandardWords As Double
        Get
            Return Characters / 5.0
        End Get
    End Property

    Public ReadOnly Property NetWords As Double
        Get
            ' Floored at 0; 50 standard words and 4 weighted mistakes give 46.
            Return Math.Max(0, StandardWords - Weighted)
        End Get
    End Property

    Public ReadOnly Property GrossWpm As Double
        Get
            ' Zero or negative minutes give 0 instead of dividing; 50 standard words in 10 minutes
            ' give 5.00.
            Return If(Minutes > 0, StandardWords / Minutes, 0)
        End Get
    End Property

    Public ReadOnly Property NetWpm As Double
        Get
            Return If(Minutes > 0, NetWords / Minutes, 0)
        End Get
    End Property

    Public ReadOnly Property ErrorPercent As Double
        Get
            ' Per 100 typed words, not standard words: 4 mistakes over 48 words give 8.33, so
            ' Accuracy is 91.67.
            Return If(TypedWords > 0, Weighted * 100.0 / TypedWords, 0)
        End Get
    End Property

    Public ReadOnly Property Accuracy As Double
        Get
            Return Math.Max(0, 100.0 - ErrorPercent)
        End Get
    End Property

    Public Shared Function Calculate(given As String, typed As String, result As TypingComparisonResult, minutes As Double) As SscPracticeScore
        Dim score As New SscPracticeScore()
        Dim tokenizer As New TextTokenizer()
        Dim givenTokens = tokenizer.GetWordTokens(given)
        score.TypedWords = tokenizer.GetWordTokens(typed).Count
        ' Typed text yielding no word tokens counts as 0 characters.
        score.Characters = If(score.TypedWords = 0, 0, typed.Length)
        score.Minutes = Math.Max(0, minutes)

        Dim attemptedEndIndex As Integer = 0
        ' AttemptedWords becomes one past the furthest given token in a non-omitted, non-extra
        ' alignment: tokens starting at 58 with count 2 make it 60, leaving 40 of 100 Not
        ' Attempted.
        For Each alignment In result.Alignment
            If alignment.TypedTokenCount > 0 AndAlso alignment.GivenTokenCount > 0 AndAlso
               alignment.Operation <> AlignmentOperation.Omitted AndAlso alignment.Operation <> AlignmentOperation.Extra Then
                score.AttemptedWords = Math.Max(score.AttemptedWords, alignment.GivenTokenStart + alignment.GivenTokenCount)
            End If
        Next
        score.AttemptedWords = Math.Min(givenTokens.Count, score.AttemptedWords)
        If score.AttemptedWords > 0 Then attemptedEndIndex = givenTokens(score.AttemptedWords - 1).EndIndex
        score.NotAttempted = givenTokens.Count - score.AttemptedWords

        Dim mistakeWords As New HashSet(Of Integer)()
        For Each mistake In result.Mistakes
            ' Omissions at or after the end of the attempted text, or any omission when nothing
            ' was attempted, count only in NotAttempted, not as full mistakes.
            If mistake.DetectedType = MistakeType.OmittedWord AndAlso (score.AttemptedWords = 0 OrElse mistake.GivenStartIndex >= attemptedEndIndex) Then Continue For
            Select Case mistake.DetectedType
                Case MistakeType.SpacingType1, MistakeType.SpacingType2, MistakeType.ExtraSpace
                    score.Spacing += 1
                Case MistakeType.Punctuation
                    score.Punctuation += 1
                Case MistakeType.Capitalization
                    score.Capitals += 1
                Case MistakeType.Transposition
                    score.Transpositions += 1
                Case MistakeType.HindiSpellingError
                    score.HindiSpelling += 1
                Case MistakeType.OmittedWord
                    score.Omitted += 1
                Case MistakeType.ExtraWord
                    score.Extra += 1
                Case Else
                    score.Wrong += 1
            End Select

            ' Marks each attempted given word whose span overlaps the mistake's given span; the
            ' HashSet counts a word with several mistakes once, and mistakes with GivenLength 0
            ' mark none.
            If mistake.GivenLength > 0 Then
                For i As Integer = 0 To score.AttemptedWords - 1
                    If givenTokens(i).StartIndex < mistake.GivenStartIndex + mistake.GivenLength AndAlso givenTokens(i).EndIndex > mistake.GivenStartIndex Then
                        mistakeWords.Add(i)
                    End If
                Next
            End If
        Next
        score.CorrectWords = Math.Max(0, score.AttemptedWords - mistakeWords.Count)

        ' Wrong, omitted and extra words are full mistakes; spacing, punctuation, capitals,
        ' transpositions and Hindi spelling are half.
        score.Full = score.Wrong + score.Omitted + score.Extra
        score.Half = score.Spacing + score.Punctuation + score.Capitals + score.Transpositions + score.HindiSpelling
        Return score
    End Function

    Public Shared Function Number(value As Double) As String
        ' Invariant culture keeps a dot separator: 4.6 gives 4.60.
        Return value.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Each point is preceded by a line break after the heading, so the text has no trailing
    ''' newline.
    ''' </summary>
    Public Function Explanation() As String
        Dim text As New System.Text.StringBuilder("Calculation Summary - Aapka result kaise bana")
        text.AppendLine() _
            .Append("1. Aapne ") _
            .Append(Characters) _
            .Append(" characters type kiye. Har 5 characters ko ek standard word maana gaya, isliye Standard Words ") _
            .Append(Number(StandardWords)) _
            .Append(" hain.")
        text.AppendLine() _
            .Append("2. Aapki ") _
            .Append(Full) _
            .Append(" full aur ") _
            .Append(Half) _
            .Append(" half mistakes hain. Do half mistakes ko ek full mistake maankar Total Mistakes ") _
            .Append(Number(Weighted)) _
            .Append(" bani.")
        text.AppendLine() _
            .Append("3. Standard Words me se Total Mistakes ghatane par Effective Words ") _
            .Append(Number(NetWords)) _
            .Append(" hain. Galtiyan zyada hone par bhi yeh count zero se kam nahi hota.")
        text.AppendLine() _
            .Append("4. Test ka samay ") _
            .Append(Number(Minutes)) _
            .Append(" minutes hai. Har minute type hue standard words ke hisaab se Gross Speed ") _
            .Append(Number(GrossWpm)) _
            .Append(" WPM hai. Galtiyan ghatane ke baad Net Speed ") _
            .Append(Number(NetWpm)) _
            .Append(" WPM hai.")
        ' With no typed words ErrorPercent is 0 and Accuracy would read 100, so point 5 says N/A
        ' instead.
        If TypedWords > 0 Then
            text.AppendLine() _
                .Append("5. Aapne ") _
                .Append(TypedWords) _
                .Append(" words type kiye. Total Mistakes ") _
                .Append(Number(Weighted)) _
                .Append(" hain, yani ") _
                .Append(Number(ErrorPercent)) _
                .Append("% galtiyan. Accuracy ") _
                .Append(Number(Accuracy)) _
                .Append("% hai.")
        Else
            text.AppendLine() _
                .Append("5. Aapne abhi passage ka koi word attempt nahi kiya, isliye Accuracy N/A hai.")
        End If
        ' Only the tail count from Calculate appears here; words skipped mid-passage were already
        ' counted as omitted full mistakes.
        text.AppendLine() _
            .Append("6. End ke ") _
            .Append(NotAttempted) _
            .Append(" words type nahi hue. Inhe Not Attempted me dikhaya hai; inse speed ya accuracy ki alag penalty nahi kati. Beech me chhode gaye words full mistakes hain.")
        Return text.ToString()
    End Function
End Class
