' Treats a string as blank when it is Nothing or when trimming leaves zero characters.
Namespace MyProject.Compatibility

    Friend Module StringExtensions

        Public Function IsNullOrWhiteSpace(ByVal value As String) As Boolean
            If value Is Nothing Then
                Return True
            End If

            Return value.Trim().Length = 0
        End Function

    End Module

End Namespace
