' Shows the typing result after the form loads. On load it tidies the given paragraph, copies the
' texts into fields and covers the form with a "Preparing result..." panel. Once the form is
' shown, a BackgroundWorker compares the texts and builds a general result and an exam result.
' Back on the UI thread, a timer paints the result in three stages and then reveals the table
' layout. On failure a retry button restarts the worker. The fields comparisonWorker,
' resultDisplayTimer, preparedForDisplay, displayStage and preparingResult are shared across these
' steps, and closing the form clears them.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

    ' Variable Definitions
    Dim remingtonKeyboard As Object

    Private Sub allInOneResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tableLayout.Visible = False
        Me.Text = appName
        applicationName.Text = appName
        websiteLinkLabel.Text = "www.keyboardtrainer.example"
        If My.Settings.osName = "Windows 7" Then
            ' Only the exact setting "Windows 7" gets RemingtonKeyboard; any other value,
            ' including an empty one, gets the Windows 10 variant.
            remingtonKeyboard = New RemingtonKeyboard()
        Else
            remingtonKeyboard = New RemingtonKeyboardWindows10()
        End If
        tabIndxChange(TabControl1, EventArgs.Empty)

        whereToType.Text = My.Settings.userResponse
        whereToType1.Text = My.Settings.userResponse
        ' The reason of regex is that some paragraph contains return chars in place of  a single space, making below
        ' replace functions invalid. Hence it is required to replace the return chars with a single space
        Dim tempName As String = paraContent
        ' Runs of CR and LF become one space first, so the space-collapsing below also covers line
        ' breaks.
        tempName = Regex.Replace(tempName, "[\r\n]+", " ")
        ' Replace makes one pass, so the widths go from large to small; for example, 12 spaces
        ' become 1 + 2 = 3 spaces after Space(10), then 1 after Space(3).
        tempName = Replace(tempName, Space(10), Space(1))
        tempName = Replace(tempName, Space(9), Space(1))
        tempName = Replace(tempName, Space(8), Space(1))
        tempName = Replace(tempName, Space(7), Space(1))
        tempName = Replace(tempName, Space(6), Space(1))
        tempName = Replace(tempName, Space(5), Space(1))
        tempName = Replace(tempName, Space(4), Space(1))
        tempName = Replace(tempName, Space(3), Space(1))
        tempName = Replace(tempName, Space(2), Space(1))
        tempName = tempName.Trim()
        paraContent = tempName
        whatToType.Text = paraContent
        whatToType1.Text = paraContent
        whatToType.Font = New System.Drawing.Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        whereToType.Font = New System.Drawing.Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        whatToType1.Font = New System.Drawing.Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)
        whereToType1.Font = New System.Drawing.Font(My.Settings.fontName, My.Settings.englishFontSize, FontStyle.Regular)

        ' The worker reads these fields instead of the controls, because WinForms controls must be
        ' used only on the UI thread.
        comparisonGiven = whatToType.Text
        comparisonTyped = whereToType.Text
        comparisonLanguage = My.Settings.ParaType

        ' The panel fills the form and is brought to the front over tableLayout, which stays
        ' hidden and disabled until the last display stage.
        processingPanel = New Panel() With {.Dock = DockStyle.Fill, .BackColor = Me.BackColor}
        processingPanel.Name = "resultPreparation"
        processingLabel = New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "Preparing result..."}
        processingLabel.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Regular)
        ' The button stays hidden until ShowPreparationError places and shows it.
        retryResult = New Button() With {.Text = "Try again", .Size = New Size(100, 30), .Visible = False}
        AddHandler retryResult.Click, AddressOf RetryResult_Click
        processingPanel.Controls.Add(processingLabel)
        processingPanel.Controls.Add(retryResult)
        Me.Controls.Add(processingPanel)
        processingPanel.BringToFront()
        tableLayout.Enabled = False
        Me.UseWaitCursor = True

    End Sub

    Private Sub allInOneResult_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown can fire more than once, so the first start is guarded here; later runs come only
        ' from the retry button.
        If comparisonStarted Then Return
        comparisonStarted = True
        StartResultPreparation()
    End Sub

    Private Sub RetryResult_Click(sender As Object, e As EventArgs)
        StartResultPreparation()
    End Sub

    Private Sub StartResultPreparation()
        ' comparisonWorker is cleared in ResultPrepared, so a second start is refused while a run
        ' is still in progress.
        If comparisonWorker IsNot Nothing Then Return
        preparingResult = True
        processingLabel.Text = "Preparing result..."
        retryResult.Visible = False
        Me.UseWaitCursor = True

        comparisonWorker = New BackgroundWorker
        AddHandler comparisonWorker.DoWork, AddressOf PrepareResult
        AddHandler comparisonWorker.RunWorkerCompleted, AddressOf ResultPrepared
        comparisonWorker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' This runs on the worker thread. The texts are compared once, and errors are selected twice
    ''' with 35 and two option sets: General turns all six checks off, while Exam uses the default
    ''' options.
    ''' </summary>
    Private Sub PrepareResult(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim comparisonEngine As New TypingComparisonEngine()
        Dim transcriptionChecks As TypingComparisonResult = comparisonEngine.CompareText(comparisonGiven, comparisonTyped, comparisonLanguage)
        Dim preparedResult As New PreparedResults()
        preparedResult.GeneralOptions = New TypingComparisonOptions() With {
            .CheckSpacingType1 = False,
            .CheckSpacingType2 = False,
            .CheckCapitalization = False,
            .CheckPunctuation = False,
            .CheckTransposition = False,
            .CheckHindiSpellingError = False
            }
        preparedResult.ExamOptions = New TypingComparisonOptions()
        preparedResult.GeneralResult = comparisonEngine.SelectErrors(transcriptionChecks, 35, preparedResult.GeneralOptions)
        preparedResult.ExamResult = comparisonEngine.SelectErrors(transcriptionChecks, 35, preparedResult.ExamOptions)
        ' This value reaches ResultPrepared as e.Result.
        e.Result = preparedResult
    End Sub

    ''' <summary>
    ''' The worker is disposed and cleared before anything else, so a retry can start a new one even
    ''' if this run failed.
    ''' </summary>
    Private Sub ResultPrepared(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        CType(sender, BackgroundWorker).Dispose()
        comparisonWorker = Nothing
        ' The form was closed while the worker ran, so there are no controls left to fill.
        If Me.IsDisposed OrElse Me.Disposing Then
            preparingResult = False
            Return
        End If
        Try
            ' Rethrowing the worker's error sends it down the same catch path, which shows the
            ' retry button.
            If e.Error IsNot Nothing Then Throw e.Error
            preparedForDisplay = CType(e.Result, PreparedResults)
            displayStage = 0
            ' Each display stage runs on its own tick, so window messages are handled between the
            ' heavy formatting steps.
            resultDisplayTimer = New Timer With {.Interval = 1}
            AddHandler resultDisplayTimer.Tick, AddressOf DisplayNextResultStage
            resultDisplayTimer.Start()
        Catch ex As Exception
            ShowPreparationError(ex)
        End Try
    End Sub

    Private Sub DisplayNextResultStage(sender As Object, e As EventArgs)
        If Me.IsDisposed OrElse Me.Disposing OrElse resultDisplayTimer Is Nothing Then Return
        ' The timer is stopped during a stage so that no tick can start another stage; it restarts
        ' only while displayStage is below 3.
        resultDisplayTimer.Stop()
        Try
            Dim displayEngine As TypingComparisonEngine = New TypingComparisonEngine()
            Select Case displayStage
                Case 0
                    displayEngine.FormatSelectedResult(whatToType, whereToType, preparedForDisplay.GeneralResult, preparedForDisplay.GeneralOptions)
                Case 1
                    displayEngine.FormatSelectedResult(whatToType1, whereToType1, preparedForDisplay.ExamResult, preparedForDisplay.ExamOptions)
                Case 2
                    PopulateResults(preparedForDisplay.GeneralResult, preparedForDisplay.ExamResult)
            End Select
            displayStage += 1
            If displayStage < 3 Then
                resultDisplayTimer.Start()
                Return
            End If
            ' After stage 2 the timer and prepared data are released, and the results are revealed
            ' in place of the overlay.
            resultDisplayTimer.Dispose()
            resultDisplayTimer = Nothing
            preparedForDisplay = Nothing
            preparingResult = False
            tableLayout.Enabled = True
            tableLayout.Visible = True
            tabIndxChange(TabControl1, EventArgs.Empty)
            processingPanel.Visible = False
            Me.UseWaitCursor = False
        Catch ex As Exception
            ShowPreparationError(ex)
        End Try
    End Sub

    Private Sub ShowPreparationError(errorDetails As Exception)
        ' Called from ResultPrepared, where no timer exists yet, or from a failed stage, where one
        ' does; either way the state is reset for a retry.
        If resultDisplayTimer IsNot Nothing Then
            resultDisplayTimer.Dispose()
        End If
        resultDisplayTimer = Nothing
        preparedForDisplay = Nothing
        preparingResult = False
        Debug.WriteLine(errorDetails.ToString())
        processingLabel.Text = "Unable to prepare the result. Please try again."
        ' The button is centred across the panel and sits 32 pixels below its middle; for a
        ' 600-pixel-wide panel and a 100-pixel button, x is (600 - 100) \ 2 = 250.
        retryResult.Location = New Point((processingPanel.Width - retryResult.Width) \ 2, (processingPanel.Height \ 2) + 32)
        retryResult.Visible = True
        retryResult.BringToFront()
        Me.UseWaitCursor = False
    End Sub

    Private Sub allInOneResult_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The timer is disposed so that no stage tick runs after close; DisplayNextResultStage
        ' also checks IsDisposed and a Nothing timer.
        If resultDisplayTimer IsNot Nothing Then
            resultDisplayTimer.Dispose()
        End If
        resultDisplayTimer = Nothing
        preparedForDisplay = Nothing
        preparingResult = False
    End Sub
End Class
