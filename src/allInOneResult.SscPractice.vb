' Fills and lays out an SSC-style practice results view from a typing comparison.
' PopulateSscPractice computes a SscPracticeScore from the saved time settings, builds the grid
' once through ConfigureSscPracticeLayout, writes each figure and the explanation text, then sizes
' the rows. ConfigureSscPracticeLayout rebuilds TableLayoutPanel4 as caption/value pairs, moves
' existing labels and the Panel4/Panel5 mistake panels into it, tags keystroke labels "sscHidden",
' and inserts an explanation label into tableLayout. LayoutSscCells and LayoutSscExplanation
' recompute heights from measured text and run again whenever tableLayout resizes.
Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

    Private Sub PopulateSscPractice(ByVal result As TypingComparisonResult)
        ' Minutes as a fraction, e.g. hour 1, min 5, sec 30 gives 60 + 5 + 0.5 = 65.5.
        Dim totalDurationInMinutes As Double = ((My.Settings.hour * 60) + My.Settings.min) + (My.Settings.sec / 60)
        Dim score As SscPracticeScore = SscPracticeScore.Calculate(comparisonGiven, comparisonTyped, result, totalDurationInMinutes)

        ' The named value labels and sscExplanation are only created during configuration, so it
        ' must run before they are written below.
        If Not sscPracticeLayoutReady Then ConfigureSscPracticeLayout()

        ssc_duration.Text = My.Settings.duration
        ssc_timeTaken.Text = My.Settings.hour & " hr " & My.Settings.min & " min " & My.Settings.sec & " sec"
        ssc_totalTypedWords.Text = score.TypedWords.ToString()
        ' Keystrokes per hour is characters * 60 / minutes, e.g. 3000 characters in 10 minutes
        ' gives 18000; a zero duration shows 0 instead of dividing by zero.
        ssc_keystrokeCount.Text = score.Characters.ToString() & " characters" & Environment.NewLine &
                                   SscPracticeScore.Number(If(totalDurationInMinutes > 0, score.Characters * 60 / totalDurationInMinutes, 0)) & " keystrokes/hour" & Environment.NewLine &
                                   SscPracticeScore.Number(score.StandardWords) & " standard words (characters / 5)"

        ssc_spacingMistake.Text = score.Spacing.ToString()
        ssc_punctuationMistake.Text = score.Punctuation.ToString()
        ssc_capitalizationMistake.Text = score.Capitals.ToString()
        ssc_tranpositionMistake.Text = score.Transpositions.ToString()
        ssc_wrongTypedMistake.Text = score.Wrong.ToString()
        ssc_ommitedWordMistake.Text = score.Omitted.ToString()
        ssc_extraWordAdditionMistake.Text = score.Extra.ToString()
        ssc_totalHalfMistakeCount.Text = score.Half.ToString()
        ssc_totalFullMistakeCount.Text = score.Full.ToString()
        ssc_totalMistakeKSCount.Text = SscPracticeScore.Number(score.Weighted)
        ssc_effectiveKSCount.Text = SscPracticeScore.Number(score.NetWords)

        ' These value labels exist only as children of the grid, so they are found by the Name
        ' given in NewSscValue.
        TableLayoutPanel4.Controls("sscStandardWords").Text = SscPracticeScore.Number(score.StandardWords)
        ' With no typed words the percentages are meaningless, so text is shown instead.
        ssc_errorPercentage.Text = If(score.TypedWords > 0, SscPracticeScore.Number(score.ErrorPercent) & "%", "N/A")
        ssc_accuracy.Text = If(score.TypedWords > 0, SscPracticeScore.Number(score.Accuracy) & "%", "N/A - No attempt")

        ssc_grossSpeed.Text = SscPracticeScore.Number(score.GrossWpm) & " WPM"
        ssc_netSpeed.Text = SscPracticeScore.Number(score.NetWpm) & " WPM"
        TableLayoutPanel4.Controls("sscCorrect").Text = score.CorrectWords.ToString()
        TableLayoutPanel4.Controls("sscIncorrect").Text = score.Wrong.ToString()
        TableLayoutPanel4.Controls("sscNotAttempted").Text = score.NotAttempted.ToString()

        ' Doubling each line break leaves a blank line between explanation paragraphs.
        sscExplanation.Text = score.Explanation().Replace(Environment.NewLine, Environment.NewLine & Environment.NewLine)

        LayoutSscCells()
        LayoutSscExplanation()
        tabIndxChange(TabControl1, EventArgs.Empty)
    End Sub

    Private Sub ConfigureSscPracticeLayout()
        ' Set first so later populate calls skip the rebuild and LayoutSscCells stops returning
        ' early.
        sscPracticeLayoutReady = True

        TableLayoutPanel4.SuspendLayout()
        ' Clearing drops the designer children; the controls needed are added back by the
        ' AddSscPair calls below.
        TableLayoutPanel4.Controls.Clear()
        TableLayoutPanel4.Font = New Font("Calibri", 10, FontStyle.Regular)
        TableLayoutPanel4.ColumnStyles.Clear()

        ' Four columns alternate caption and value, with captions given the wider 30 percent.
        For Each percentColumn As Single In New Single() {30, 20, 30, 20}
            TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, percentColumn))
        Next
        TableLayoutPanel4.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        TableLayoutPanel4.RowStyles.Clear()
        TableLayoutPanel4.RowCount = 8
        For rowIdx As Integer = 0 To 7
            ' Thirty pixels is only a starting height; LayoutSscCells overwrites each row height.
            TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        Next

        AddSscPair(0, 0, "Test Duration", ssc_duration)
        AddSscPair(2, 0, "Time Taken", ssc_timeTaken)
        AddSscPair(0, 1, "Total Typed Words", ssc_totalTypedWords)
        AddSscPair(2, 1, "Counted Characters", ssc_keystrokeCount)
        AddSscPair(0, 2, "Correct Words", NewSscValue("sscCorrect"))
        AddSscPair(2, 2, "Incorrect Words", NewSscValue("sscIncorrect"))
        AddSscPair(0, 3, "Backspace Count", New Label With {.Text = backspaceCount.Text})
        AddSscPair(2, 3, "Not Attempted Words", NewSscValue("sscNotAttempted"))
        ' Whole mistake panels go into value cells and are docked to fill them.
        AddSscPair(0, 4, "Half Mistakes", Panel4)
        AddSscPair(2, 4, "Full Mistakes", Panel5)

        For Each ctrl As Control In New Control() {
                ssc_spacingMistakeKeystroke, ssc_punctuationMistakeKeystroke, ssc_capitalizationMistakeKeystroke,
                ssc_transpositionMistakeKeystroke, ssc_wrongTypedMistakeKeystroke, ssc_ommitedWordMistakeKeystroke,
                ssc_extraWordAdditionMistakeKeystroke, ssc_totalhalfMistakeKSCount, ssc_totalFullMistakeKSCount}
            ctrl.Visible = False
            ' The tag marks these labels so the panel repositioning and row-height loops below
            ' skip them.
            ctrl.Tag = "sscHidden"
        Next
        ' This label is only hidden if the panel actually contains it.
        If Panel4.Controls.ContainsKey("hindiSpellingErrorKeystrokes") Then
            Panel4.Controls("hindiSpellingErrorKeystrokes").Visible = False
            Panel4.Controls("hindiSpellingErrorKeystrokes").Tag = "sscHidden"
        End If

        AddSscPair(0, 5, "Total Mistakes" & Environment.NewLine & "= Full + (Half / 2)", ssc_totalMistakeKSCount)
        AddSscPair(2, 5, "Standard Words" & Environment.NewLine & "= Characters / 5", NewSscValue("sscStandardWords"))
        AddSscPair(0, 6, "Effective Words" & Environment.NewLine & "= Standard Words - Total Mistakes", ssc_effectiveKSCount)
        AddSscPair(2, 6, "Accuracy" & Environment.NewLine & "= 100 - (Total Mistakes / Total Typed Words x 100)", ssc_accuracy)

        ' Hidden children are parked at the origin; visible ones move up by 15 percent, e.g. Top
        ' 40 becomes 34, and take the grid's font while keeping bold.
        For Each mistakePanel As Panel In New Panel() {Panel4, Panel5}
            For Each ctrl As Control In mistakePanel.Controls
                If Object.Equals(ctrl.Tag, "sscHidden") Then
                    ctrl.Location = Point.Empty
                Else
                    ctrl.Top = CInt(ctrl.Top * 0.85)
                    ctrl.Font = New Font("Calibri", 10, If(ctrl.Font.Bold, FontStyle.Bold, FontStyle.Regular))
                End If
            Next
        Next

        AddSscPair(0, 7, "Gross Speed" & Environment.NewLine & "= Standard Words / Time Taken", ssc_grossSpeed)
        AddSscPair(2, 7, "Net Speed" & Environment.NewLine & "= Effective Words / Time Taken", ssc_netSpeed)

        TableLayoutPanel4.ResumeLayout(True)

        TabPage2.AutoScroll = False
        sscExplanation = New Label With {
            .Name = "sscCalculationExplanation",
            .AutoSize = True,
            .Dock = DockStyle.Top,
            .Padding = New Padding(12),
            .Font = New Font("Calibri", 11),
            .Margin = New Padding(12)
        }
        ' Restructures tableLayout to seven rows: the explanation goes in row 4,
        ' errorInstructionTableLayout in row 5 and nextParagraph2 in the new row 6.
        tableLayout.SetRow(nextParagraph2, 6)
        tableLayout.RowCount = 7
        ' Row 5 becomes absolute so LayoutSscExplanation can set its height directly.
        tableLayout.RowStyles(5).SizeType = SizeType.Absolute
        tableLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 40))
        tableLayout.SetRow(errorInstructionTableLayout, 5)
        tableLayout.Controls.Add(sscExplanation, 0, 4)

        ' Keeps the grid and explanation heights in step with the container's width.
        AddHandler tableLayout.SizeChanged, AddressOf SscExplanationResize
    End Sub

    Private Function NewSscValue(ByVal name As String) As Label
        Return New Label With {.Name = name, .AutoSize = True}
    End Function

    ''' <summary>
    ''' Captions go in column and values in column + 1, so callers pass only columns 0 and 2.
    ''' </summary>
    Private Sub AddSscPair(ByVal column As Integer, ByVal row As Integer, ByVal caption As String, ByVal value As Control)
        Dim captionLabel As New Label With {
            .Text = caption & ":",
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleRight,
            .AutoSize = False,
            .Font = New Font(TableLayoutPanel4.Font, FontStyle.Regular)
        }
        TableLayoutPanel4.Controls.Add(captionLabel, column, row)
        value.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        If Not TypeOf value Is Panel Then
            ' Only the two speed results are bold; panels keep their own fonts.
            value.Font = New Font("Calibri", 10, If(value Is ssc_grossSpeed OrElse value Is ssc_netSpeed, FontStyle.Bold, FontStyle.Regular))
        End If
        If TypeOf value Is Panel Then
            value.Dock = DockStyle.Fill
        Else
            value.AutoSize = True
        End If
        TableLayoutPanel4.Controls.Add(value, column + 1, row)
    End Sub

    Private Sub SscExplanationResize(ByVal sender As Object, ByVal e As EventArgs)
        LayoutSscCells()
        LayoutSscExplanation()
    End Sub

    Private Sub LayoutSscCells()
        If Not sscPracticeLayoutReady Then Return
        ' The grid tracks the tab page width less 12 pixels, never narrower than 200.
        TableLayoutPanel4.Width = Math.Max(200, TabPage2.ClientSize.Width - 12)
        Dim widths As Integer() = TableLayoutPanel4.GetColumnWidths()
        ' The starting 10 pixels add slack beyond the summed row heights.
        Dim totalHeight As Integer = 10

        For row As Integer = 0 To 7
            Dim rowHeight As Integer = 30
            For column As Integer = 0 To 3
                Dim cell As Control = TableLayoutPanel4.GetControlFromPosition(column, row)
                If cell Is Nothing Then
                Else
                    If TypeOf cell Is Panel Then
                        For Each child As Control In cell.Controls
                            ' A panel row is as tall as its lowest visible child plus 4 pixels.
                            If Not Object.Equals(child.Tag, "sscHidden") Then rowHeight = Math.Max(rowHeight, child.Bottom + 4)
                        Next
                    Else
                        Dim cellWidth As Integer = Math.Max(40, widths(column) - 8)
                        ' Capping the width of an AutoSize label makes it wrap within its column,
                        ' e.g. a 100 pixel column allows 92.
                        cell.MaximumSize = New Size(cellWidth, 0)
                        ' Height is measured with word wrapping at that width, plus 12 pixels of
                        ' padding, and the tallest cell sets the row height.
                        rowHeight = Math.Max(rowHeight, TextRenderer.MeasureText(cell.Text, cell.Font, New Size(cellWidth, Integer.MaxValue), TextFormatFlags.WordBreak).Height + 12)
                    End If
                End If
            Next
            TableLayoutPanel4.RowStyles(row).Height = rowHeight
            totalHeight += rowHeight
        Next

        TableLayoutPanel4.Height = totalHeight
        ' Row 1 of the outer layout is only resized while the second tab is selected.
        If TabControl1.SelectedIndex = 1 Then tableLayout.RowStyles(1).Height = totalHeight + 40
    End Sub

    Private Sub LayoutSscExplanation()
        If sscExplanation Is Nothing Then Return
        ' Capping the width lets the AutoSize label wrap to the container, at least 100 pixels
        ' wide.
        sscExplanation.MaximumSize = New Size(Math.Max(100, tableLayout.ClientSize.Width - 30), 0)
        Dim showExplanation As Boolean = TabControl1.SelectedIndex = 1
        sscExplanation.Visible = showExplanation
        ' The row collapses to zero when the explanation is hidden; otherwise it takes the wrapped
        ' preferred height plus 24.
        Dim explanationHeight As Integer = If(Not showExplanation, 0, sscExplanation.GetPreferredSize(New Size(sscExplanation.MaximumSize.Width, 0)).Height + 24)
        tableLayout.RowStyles(4).Height = explanationHeight

        ' Row 5 is collapsed on the first tab and fixed at 300 pixels otherwise.
        tableLayout.RowStyles(5).Height = If(TabControl1.SelectedIndex = 0, 0, 300)
    End Sub

End Class
