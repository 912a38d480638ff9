' Declares the form's state fields, its constructor (which runs InitializeComponent) and its
' disposal, which frees the components container only when disposing is true.
Partial Public Class EnglishKeyboardLayout
    Inherits System.Windows.Forms.Form

    Private appName As String = My.Resources.application_name

    Private oldBtn As New Button()
    Private newBtn As New Button()

    Private correctCharacterTyped As Boolean = False

    ''' <summary>
    ''' VB sizes arrays by upper bound, so this holds 5001 integers, indexed 0 through 5000.
    ''' </summary>
    Private paraContentSpaceIndexArray(5000) As Integer
    ''' <summary>
    ''' Fields declared without As are typed Object, so these hold boxed values.
    ''' </summary>
    Private firstSpaceIndex = 0
    Private secondSpaceIndex = 0
    Private tempSpaceIndex = 0

    Private totalSecond = 0
    Private mm = 0
    Private ss = 0
    Private scrollingStartLineNumber = 0
    Private currentLineNumber = 0
    Private oldLineNumber = 0
    Private lastLessonSelectedIndex = 0
    Private userSelectedUnlockedParagraphIndex = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
