''' <summary>
''' Declares class examSelectionNew; its body defines no members or behaviour.
''' </summary>
Public Class examSelectionNew

End Class
