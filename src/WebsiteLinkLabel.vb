''' <summary>
''' A link label whose whole text is the link. Clicking it starts the system's default handler for a
''' fixed web address, and any failure is shown in a message box.
''' </summary>
Public Class WebsiteLinkLabel
    Inherits LinkLabel

    Public Sub New()
        Text = "www.ixraliatyping.com"
        LinkArea = New LinkArea(0, Text.Length)
        LinkColor = Color.Blue
    End Sub

    Protected Overrides Sub OnLinkClicked(e As LinkLabelLinkClickedEventArgs)
        MyBase.OnLinkClicked(e)

        Try
            Process.Start("https://www.ixraliatyping.com")
        Catch ex As Exception
            MessageBox.Show("Unable to open the website." & Environment.NewLine & ex.Message)
        End Try
    End Sub
End Class
