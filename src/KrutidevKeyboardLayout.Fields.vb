' Holds the typing form's state (button references, a space-index array, counters, line numbers
' and lesson selection); the constructor builds the designer controls, and Dispose frees the
' component container before the base form.
Partial Public Class KrutidevKeyboardLayout
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim appName As String = My.Resources.application_name
    Dim oldBtn As New Button
    Dim newBtn As New Button
    Dim correctCharacterTyped As Boolean = False
    ''' <summary>
    ''' An upper bound of 5000 gives 5001 slots, indexed 0 to 5000.
    ''' </summary>
    Dim paraContentSpaceIndexArray(5000) As Integer
    ''' <summary>
    ''' Fields declared without As are typed Object rather than Integer, since type inference covers
    ''' only local variables.
    ''' </summary>
    Dim firstSpaceIndex = 0
    Dim secondSpaceIndex = 0
    Dim tempSpaceIndex = 0
    Dim totalSecond = 0
    Dim mm = 0
    Dim ss = 0
    Dim scrollingStartLineNumber = 0
    Dim currentLineNumber = 0
    Dim oldLineNumber = 0
    Dim userSelectedUnlockedParagraphIndex = False
    Dim lastLessonSelectedIndex = 0
    Dim folderNameWhereToRead = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if freeing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
