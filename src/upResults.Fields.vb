' Holds the state of a results form: the application name and paragraph text, read from resources
' and settings, plus integer counters for correct and incorrect words, space positions, and each
' mistake category with its keystroke count. Every counter starts at zero. The constructor builds
' the controls through InitializeComponent, and Dispose releases the components container before
' the base form disposes.
Imports System.IO.Ports
Imports System.Drawing.Printing

Partial Public Class upResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run when each form instance is created, before InitializeComponent.
    ''' </summary>
    Dim appName As String = My.Resources.application_name
    Dim paraContent As String = My.Settings.paragraphContent

    '***********************************************
    '*  - - - D A T A    I N T E G R I T Y - - -   *
    '***********************************************
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim halfMistake As Integer = 0
    Dim firstSpaceIndex As Integer = 0
    Dim secondSpaceIndex As Integer = 0
    ''' <summary>
    ''' With no As clause these two fields are typed Object, each holding a boxed zero.
    ''' </summary>
    Dim firstSpaceIndexOfUserResponse = 0
    Dim secondSpaceIndexOfUserResponse = 0

    Dim spacingMistake As Integer = 0
    Dim spacingMistakeKeystrokeCount As Integer = 0
    Dim capitalizationMistake As Integer = 0
    Dim capitalizationMistakeKeystrokeCount As Integer = 0

    Dim punctuationMistake As Integer = 0
    Dim punctuationMistakeKeystrokeCount As Integer = 0

    Dim transpositionMistake As Integer = 0
    Dim transpositionMistakeKeystrokeCount As Integer = 0

    Dim extraTypedWordMistake As Integer = 0
    Dim extraTypedWordMistakeKeystrokeCount As Integer = 0

    Dim ommitedWordMistake As Integer = 0
    Dim ommitedWordMistakeKeystrokeCount As Integer = 0

    Dim wrongTypedMistakeKeystrokeCount As Integer = 0

    Dim validKeystrokeCount As Integer = 0
    Dim correctKeystrokeCount As Integer = 0
    Dim incorrectKeystrokeCount As Integer = 0

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing components throws.
        Try
            ' Components are released only on an explicit Dispose call, never during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
