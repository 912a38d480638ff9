' Partial declaration of a Windows Forms window with exam buttons, where each regional group pairs
' a language combo box and a time combo box with a settings button, alongside a link label and a
' label. Dispose releases the component container and then always hands off to the base form's
' cleanup. Instance fields hold helper objects, a random generator, a counter and a string-keyed
' map of ExamSelectionGroupBean values. The field initializers run before the constructor body, so
' they are ready before InitializeComponent builds the controls.
Imports System.IO.IsolatedStorage
Imports System.Security.Cryptography
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class examSelection
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' container throws.
        Try
            ' The container is only released on an explicit Dispose call (disposing True), and it
            ' stays Nothing when no components were added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents languageCB_otherExam As System.Windows.Forms.ComboBox
    Friend WithEvents timeCB_otherExam As System.Windows.Forms.ComboBox
    Friend WithEvents RoundedGroupBox16 As LorbeVia.RoundedGroupBox
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moreSetting_up As System.Windows.Forms.Button
    Friend WithEvents languageCB_up As System.Windows.Forms.ComboBox
    Friend WithEvents timeCB_up As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moreSetting_bihar As System.Windows.Forms.Button
    Friend WithEvents languageCB_bihar As System.Windows.Forms.ComboBox
    Friend WithEvents timeCB_bihar As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moreSetting_MP As System.Windows.Forms.Button
    Friend WithEvents languageCB_MP As System.Windows.Forms.ComboBox
    Friend WithEvents timeCB_MP As System.Windows.Forms.ComboBox
    Friend WithEvents otherExamPrintModeBtn As System.Windows.Forms.Button
    Friend WithEvents otherExamDictationBtn As System.Windows.Forms.Button
    Friend WithEvents liveTestBtn As System.Windows.Forms.Button
    Friend WithEvents biharBeltronBtn As System.Windows.Forms.Button
    Friend WithEvents uppclBtn As System.Windows.Forms.Button
    Friend WithEvents upssscBtn As System.Windows.Forms.Button
    Friend WithEvents upPoliceBtn As System.Windows.Forms.Button
    Friend WithEvents upAllahabadHighcourtBtn As System.Windows.Forms.Button
    Friend WithEvents biharCivilCourtBtn As System.Windows.Forms.Button
    Friend WithEvents mpPoliceBtn As System.Windows.Forms.Button
    Friend WithEvents website As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bsf As System.Windows.Forms.Button

    Dim appName As String = My.Resources.application_name
    Dim machineId As String
    Dim firebaseHelper As New FirebaseHelper
    Dim dateUtility As New DateUtility
    Dim utility As New Utility
    Dim randomValueGenerator As New Random
    ''' <summary>
    ''' With no As clause this field is typed Object, so it starts out holding a boxed integer 0.
    ''' </summary>
    Dim timer2Count = 0
    ''' <summary>
    ''' This uses the default case-sensitive string comparer, and calling Add with a key that is
    ''' already present throws.
    ''' </summary>
    Dim examTypeMap As New Dictionary(Of String, ExamSelectionGroupBean)

    Dim tip As New ToolTip

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
