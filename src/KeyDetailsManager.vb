''' <summary>
''' Keeps a list of KeyDetails stored as one JSON string in the application's user settings. Adding
''' and removing each reload the whole list, change it, and write all of it back, so nothing is
''' cached between calls and every change rewrites the stored value. Errors are shown in a message
''' box instead of being thrown to callers.
''' </summary>
Public Class KeyDetailsManager
    Private Const SecretKey As String = "key"

    Public Shared Sub SaveKeyDetailsList(list As List(Of KeyDetails))
        Try
            Dim json As String = JsonHelper.ToJson(list, False) ' Serialize to JSON
            My.Settings.keyDetails = json ' Save the JSON string to the settings
            ' Without Save, the assignment changes only the in-memory settings, and it is lost
            ' when the application exits.
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show("Error saving KeyDetails: " & ex.Message)
        End Try
    End Sub

    Public Shared Function LoadKeyDetailsList() As List(Of KeyDetails)
        Dim list As New List(Of KeyDetails)
        Try
            Dim json As String = My.Settings.keyDetails
            If String.IsNullOrEmpty(json) Then
                Return New List(Of KeyDetails)() ' Return an empty list if no data is present
            End If

            list = JsonHelper.FromJson(Of List(Of KeyDetails))(json) ' Deserialize JSON to the list
        Catch ex As Exception
            MessageBox.Show("Error loading KeyDetails: " & ex.Message)
            list = New List(Of KeyDetails)() ' Return an empty list in case of error
        End Try
        Return list
    End Function

    Public Shared Sub AddKeyDetail(newDetail As KeyDetails)
        Try
            ' If the stored JSON cannot be read, the load returns an empty list, so the save
            ' afterwards stores only the new item.
            Dim list As List(Of KeyDetails) = LoadKeyDetailsList()
            list.Add(newDetail)
            SaveKeyDetailsList(list)
        Catch ex As Exception
            MessageBox.Show("Error adding KeyDetail: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub RemoveKeyDetailByIndex(index As Integer)
        Try
            Dim list As List(Of KeyDetails) = LoadKeyDetailsList()
            ' Valid indices run from 0 to Count - 1. With 3 items, an index of 3 or -1 shows the
            ' message, and nothing is saved.
            If index >= 0 AndAlso index < list.Count Then
                list.RemoveAt(index)
                SaveKeyDetailsList(list)
            Else
                MessageBox.Show("Invalid index for removal.")
            End If
        Catch ex As Exception
            MessageBox.Show("Error removing KeyDetail: " & ex.Message)
        End Try
    End Sub

End Class
