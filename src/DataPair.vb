''' <summary>
''' Immutable generic holder that pairs two values of possibly different types; both are fixed by
''' the constructor and exposed read-only.
''' </summary>
Public Class DataPair(Of T1, T2)
    Private ReadOnly _item1 As T1
    Private ReadOnly _item2 As T2

    Public Sub New(ByVal item1 As T1, ByVal item2 As T2)
        _item1 = item1
        _item2 = item2
    End Sub

    Public ReadOnly Property Item1() As T1
        Get
            Return _item1
        End Get
    End Property

    Public ReadOnly Property Item2() As T2
        Get
            Return _item2
        End Get
    End Property
End Class
