' Declares the controls and form-level state of a Windows Forms window that shows typing-test
' results: gross and net speed, counts of full and half mistakes, and final results in table
' layouts. The Friend WithEvents fields let Handles clauses elsewhere in this partial class bind
' to these controls by name. The plain Dim fields are private to the class. They hold the given
' text, typed text and language being compared, a background worker, a display timer, and progress
' flags, so every part that shares them must agree on when each one is set and cleared.
Option Explicit On
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class allInOneResult
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents bsfGrossSpeed As System.Windows.Forms.Label
    Friend WithEvents bsfNetSpeed As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents bsfTotalHalfMistakes As System.Windows.Forms.Label
    Friend WithEvents bsfTranspositionMistakes As System.Windows.Forms.Label
    Friend WithEvents bsfCapitalizationMistakes As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents bsfPunctuationMistakes As System.Windows.Forms.Label
    Friend WithEvents bsfSpacingMistakes As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents bsfTotalFullMistakes As System.Windows.Forms.Label
    Friend WithEvents bsfExtraAddedWords As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents bsfOmmitedWords As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents bsfWronglyTypedWords As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel36 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents mpPoliceTotalMarks As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel37 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents rrbFinalResult As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel38 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents bsfFinalResult As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel39 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as False, the Boolean default, so any check on it sees the layout as not ready until
    ''' code sets it.
    ''' </summary>
    Dim sscPracticeLayoutReady As Boolean
    Dim sscExplanation As Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so the labels above may only be changed from
    ''' ProgressChanged, from RunWorkerCompleted or through Invoke.
    ''' </summary>
    Dim comparisonWorker As BackgroundWorker ' Prepares result content in background to smoothen UI.
    ''' <summary>
    ''' Starts as False, so the first call proceeds, and it stays True until code clears it.
    ''' </summary>
    Dim comparisonStarted As Boolean ' Stops function from accidentally being called again
    ''' <summary>
    ''' These start as Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim comparisonGiven As String
    Dim comparisonTyped As String
    Dim comparisonLanguage As String
    ''' <summary>
    ''' Declared with Dim rather than WithEvents, so these controls cannot be named in Handles
    ''' clauses and any handler needs AddHandler.
    ''' </summary>
    Dim processingPanel As Panel ' Displays "Preparing result" to notify user
    Dim processingLabel As Label
    Dim retryResult As Button ' Retries result preparation in case the intermediate result box fails to appear- for whatever reason
    Dim preparingResult As Boolean ' Silences RRB and SSC InTerfering with typed content left while processing result
    Dim preparedForDisplay As PreparedResults
    Dim resultDisplayTimer As Timer ' Acts as a "backend updater" to display processed result in the UI.
    ''' <summary>
    ''' Starts at 0, the Integer default.
    ''' </summary>
    Dim displayStage As Integer ' Stores the stage of user-display

End Class
