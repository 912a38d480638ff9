' Holds the state of a Windows Forms result window: a helper object, the application name and
' paragraph text captured when the form is created, four integers starting at zero, and a keyboard
' object.
Imports System.Management
Partial Public Class mpHighcourtResult
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim firebaseHelper As New FirebaseHelper
    Dim appName As String = My.Resources.application_name
    Dim paraContent As String = My.Settings.paragraphContent
    Dim crtWord As Integer = 0
    Dim incrtWord As Integer = 0
    Dim firstSpaceIndex As Integer = 0
    Dim secondSpaceIndex As Integer = 0
    Dim remingtonKeyboard As New RemingtonKeyboard

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
