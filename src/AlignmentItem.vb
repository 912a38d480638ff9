''' <summary>
''' Holds one difference item detail like: word omission or word mistake
''' </summary>
Public Class AlignmentItem

    ''' <summary>
    ''' Leaves every field at its default, so each index, length, count and offset reads zero until
    ''' a caller sets it.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' MemberwiseClone makes a shallow copy. The Integer fields are copied by value, so changing
    ''' them on the copy leaves this item unchanged. Friend limits the method to the same assembly.
    ''' </summary>
    Friend Function CopyItem() As AlignmentItem
        Return CType(Me.MemberwiseClone(), AlignmentItem)
    End Function


    ''' <summary>
    ''' Stored as given. The setter does no check, and nothing here relates the operation to the
    ''' index fields.
    ''' </summary>
    Public Property Operation() As LorbeVia.AlignmentOperation
        Get
            Return m_Operation
        End Get
        Set(ByVal value As LorbeVia.AlignmentOperation)
            m_Operation = value
        End Set
    End Property
    Private m_Operation As LorbeVia.AlignmentOperation

    ''' <summary>
    ''' None of the start, length, count or offset setters validates its value. Negatives are
    ''' accepted, and no check ties a start and length together or to any text.
    ''' </summary>
    Public Property GivenStartIndex() As Integer
        Get
            Return m_GivenStartIndex
        End Get
        Set(ByVal value As Integer)
            m_GivenStartIndex = value
        End Set
    End Property
    Private m_GivenStartIndex As Integer

    Public Property GivenLength() As Integer
        Get
            Return m_GivenLength
        End Get
        Set(ByVal value As Integer)
            m_GivenLength = value
        End Set
    End Property
    Private m_GivenLength As Integer

    ''' <summary>
    ''' The Typed index fields mirror the Given ones but are stored separately; setting one side
    ''' never changes the other.
    ''' </summary>
    Public Property TypedStartIndex() As Integer
        Get
            Return m_TypedStartIndex
        End Get
        Set(ByVal value As Integer)
            m_TypedStartIndex = value
        End Set
    End Property
    Private m_TypedStartIndex As Integer

    Public Property TypedLength() As Integer
        Get
            Return m_TypedLength
        End Get
        Set(ByVal value As Integer)
            m_TypedLength = value
        End Set
    End Property
    Private m_TypedLength As Integer

    ''' <summary>
    ''' Token start and count are separate from the character start and length above, and this class
    ''' does not keep the two in step.
    ''' </summary>
    Public Property GivenTokenStart() As Integer
        Get
            Return m_GivenTokenStart
        End Get
        Set(ByVal value As Integer)
            m_GivenTokenStart = value
        End Set
    End Property
    Private m_GivenTokenStart As Integer

    Public Property GivenTokenCount() As Integer
        Get
            Return m_GivenTokenCount
        End Get
        Set(ByVal value As Integer)
            m_GivenTokenCount = value
        End Set
    End Property
    Private m_GivenTokenCount As Integer

    Public Property TypedTokenStart() As Integer
        Get
            Return m_TypedTokenStart
        End Get
        Set(ByVal value As Integer)
            m_TypedTokenStart = value
        End Set
    End Property
    Private m_TypedTokenStart As Integer

    Public Property TypedTokenCount() As Integer
        Get
            Return m_TypedTokenCount
        End Get
        Set(ByVal value As Integer)
            m_TypedTokenCount = value
        End Set
    End Property
    Private m_TypedTokenCount As Integer

    ''' <summary>
    ''' Separator start and length are plain values too; a zero length cannot be told apart from a
    ''' separator that was never set.
    ''' </summary>
    Public Property GivenSeparatorStart() As Integer
        Get
            Return m_GivenSeparatorStart
        End Get
        Set(ByVal value As Integer)
            m_GivenSeparatorStart = value
        End Set
    End Property
    Private m_GivenSeparatorStart As Integer

    Public Property GivenSeparatorLength() As Integer
        Get
            Return m_GivenSeparatorLength
        End Get
        Set(ByVal value As Integer)
            m_GivenSeparatorLength = value
        End Set
    End Property
    Private m_GivenSeparatorLength As Integer

    Public Property TypedSeparatorStart() As Integer
        Get
            Return m_TypedSeparatorStart
        End Get
        Set(ByVal value As Integer)
            m_TypedSeparatorStart = value
        End Set
    End Property
    Private m_TypedSeparatorStart As Integer

    Public Property TypedSeparatorLength() As Integer
        Get
            Return m_TypedSeparatorLength
        End Get
        Set(ByVal value As Integer)
            m_TypedSeparatorLength = value
        End Set
    End Property
    Private m_TypedSeparatorLength As Integer

    ''' <summary>
    ''' Any Integer is accepted, including negative values; zero is both the default and a valid
    ''' offset.
    ''' </summary>
    Public Property MovedTokenOffset() As Integer
        Get
            Return m_MovedTokenOffset
        End Get
        Set(ByVal value As Integer)
            m_MovedTokenOffset = value
        End Set
    End Property
    Private m_MovedTokenOffset As Integer
End Class
