''' <summary>
''' Holds one mistake item detail like: word omission or word mistake with it's localtion and language specifc information
''' </summary>
Public Class MistakeDetail

    ''' <summary>
    ''' Leaves the type fields at their defaults, the text fields Nothing and the positions zero.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' MemberwiseClone copies the fields shallowly, so the copy shares the same string references.
    ''' Because .NET strings are immutable, later setters on either object do not affect the other.
    ''' </summary>
    Friend Function CopyDetail() As MistakeDetail
        Return CType(Me.MemberwiseClone(), MistakeDetail)

    End Function

    ''' <summary>
    ''' Type where mistake detected initially
    ''' </summary>
    Public Property DetectedType() As MistakeType
        Get
            Return m_DetectedType
        End Get
        Set(ByVal value As MistakeType)
            m_DetectedType = value
        End Set
    End Property
    ''' <summary>
    ''' Setting DetectedType does not touch EffectiveType. The class keeps no link between the two,
    ''' so a caller must set each one.
    ''' </summary>
    Private m_DetectedType As MistakeType

    ''' <summary>
    ''' Type in which mistake is being reported finally
    ''' </summary>
    Public Property EffectiveType() As MistakeType
        Get
            Return m_EffectiveType
        End Get
        Set(ByVal value As MistakeType)
            m_EffectiveType = value
        End Set
    End Property
    Private m_EffectiveType As MistakeType

    Public Property GivenText() As String
        Get
            Return m_GivenText
        End Get
        Set(ByVal value As String)
            m_GivenText = value
        End Set
    End Property
    ''' <summary>
    ''' GivenText and TypedText are Nothing until set, and neither setter checks them against the
    ''' start and length values.
    ''' </summary>
    Private m_GivenText As String

    Public Property TypedText() As String
        Get
            Return m_TypedText
        End Get
        Set(ByVal value As String)
            m_TypedText = value
        End Set
    End Property
    Private m_TypedText As String

    Public Property GivenStartIndex() As Integer
        Get
            Return m_GivenStartIndex
        End Get
        Set(ByVal value As Integer)
            m_GivenStartIndex = value
        End Set
    End Property
    ''' <summary>
    ''' Start and length setters accept any Integer, including negatives; no check relates them to
    ''' each other or to the text.
    ''' </summary>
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

    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
        End Set
    End Property
    ''' <summary>
    ''' Description is free text stored as given, Nothing by default.
    ''' </summary>
    Private m_Description As String
End Class
