Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    '-----------------------------------------------
    '-------Variables & Objects start here----------
    '-----------------------------------------------

    Dim appName As String = My.Resources.application_name 'string variable to store application's name
    ''' <summary>
    ''' Read once when the form is created, before InitializeComponent runs, so later changes to the
    ''' saved paragraph are not seen by this instance.
    ''' </summary>
    Dim paraContent As String = My.Settings.paragraphContent 'string variable to store pre-selected paratext

    'Variables for storing different types of error count and their keystroke counts
    Dim incrtWord As Integer = 0
    ''' <summary>
    ''' Every counter starts at zero for each new form, so each result screen counts from scratch.
    ''' </summary>
    Dim spacingMistake As Integer = 0
    Dim spacingMistakeKeystrokeCount As Integer = 0
    Dim capitalizationMistake As Integer = 0
    Dim capitalizationMistakeKeystrokeCount As Integer = 0
    Dim punctuationMistake As Integer = 0
    Dim punctuationMistakeKeystrokeCount As Integer = 0
    Dim transpositionMistake As Integer = 0
    Dim transpositionMistakeKeystrokeCount As Integer = 0
    Dim hindiSpellingError As Integer = 0
    Dim hindiSpellingErrorKeystrokeCount As Integer = 0
    Dim hindiResultExtraHeight As Integer = 0
    Dim extraTypedWordMistake As Integer = 0
    Dim extraTypedWordMistakeKeystrokeCount As Integer = 0
    Dim ommitedWordMistake As Integer = 0
    Dim ommitedWordMistakeKeystrokeCount As Integer = 0
    Dim wrongTypedMistakeKeystrokeCount As Integer = 0
    Dim correctKeystrokeCount1 As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip when called from the finalizer; components stays Nothing if the designer added
            ' none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still cleans up even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '-----------------------------------------------
    '-----Methods, Events start after this-----------
    '-----------------------------------------------
End Class
