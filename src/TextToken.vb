''' <summary>
''' One word of a text with its start index, length and token index.
''' </summary>
Public Class TextToken

    Public Sub New()

    End Sub

    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
        End Set
    End Property
    Private m_Text As String

    Public Property StartIndex() As Integer
        Get
            Return m_StartIndex
        End Get
        Set(ByVal value As Integer)
            m_StartIndex = value
        End Set
    End Property
    Private m_StartIndex As Integer

    Public Property Length() As Integer
        Get
            Return m_Length
        End Get
        Set(ByVal value As Integer)
            m_Length = value
        End Set
    End Property
    Private m_Length As Integer

    ''' <summary>
    ''' Counts words from 0 in text order; whitespace runs take no index.
    ''' </summary>
    Public Property TokenIndex() As Integer
        Get
            Return m_TokenIndex
        End Get
        Set(ByVal value As Integer)
            m_TokenIndex = value
        End Set
    End Property
    Private m_TokenIndex As Integer

    ''' <summary>
    ''' Exclusive end. For example, StartIndex 4 and Length 3 give 7, the first index after the
    ''' word.
    ''' </summary>
    Public ReadOnly Property EndIndex() As Integer
        Get
            Return Me.StartIndex + Me.Length
        End Get
    End Property
End Class

''' <summary>
''' A plain start and length pair. The constructor does not reject negative values.
''' </summary>
Public Class TextRange

    Public Sub New()

    End Sub
    Public Sub New(ByVal startIndex As Integer, ByVal length As Integer)
        Me.StartIndex = startIndex
        Me.Length = length
    End Sub

    Public Property StartIndex() As Integer
        Get
            Return m_StartIndex
        End Get
        Set(ByVal value As Integer)
            m_StartIndex = value
        End Set
    End Property
    Private m_StartIndex As Integer

    Public Property Length() As Integer
        Get
            Return m_Length
        End Get
        Set(ByVal value As Integer)
            m_Length = value
        End Set
    End Property
    Private m_Length As Integer
End Class

''' <summary>
''' Tokenises text into words and detects multi-space gaps.
'''
''' Separating the two concerns lets callers use token positions for word-word
''' space comparison and space ranges for gap/overflow detection independently.
''' </summary>
Public Class TextTokenizer

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Splits <paramref name="text"/> into non-empty tokens, splitting on any run of whitespace.
    ''' Each token records its start index and length in the text.
    ''' </summary>
    Public Function GetWordTokens(ByVal text As String) As List(Of TextToken)
        Dim tokens As New List(Of TextToken)()
        If text Is Nothing Then Return tokens

        Dim pos As Integer = 0
        Dim tokenIndex As Integer = 0
        Do While pos < text.Length
            ' Skip whitespace (handles single or multiple space runs)
            Do While pos < text.Length AndAlso Char.IsWhiteSpace(text(pos))
                pos += 1
            Loop
            ' Trailing whitespace ends the scan without producing an empty token.
            If pos >= text.Length Then Exit Do

            Dim tokenStart As Integer = pos
            Do While pos < text.Length AndAlso Not Char.IsWhiteSpace(text(pos))
                pos += 1
            Loop

            Dim tok As New TextToken()
            tok.Text = text.Substring(tokenStart, pos - tokenStart)
            tok.StartIndex = tokenStart
            tok.Length = pos - tokenStart
            tok.TokenIndex = tokenIndex
            tokens.Add(tok)
            tokenIndex += 1
        Loop

        Return tokens
    End Function

    ''' <summary>
    ''' Returns all runs of two or more consecutive space characters in <paramref name="text"/>.
    ''' Single spaces are ignored; only multiple-space gaps are reported.
    ''' </summary>
    Public Function GetExtraSpaceRanges(ByVal text As String) As List(Of TextRange)
        Dim ranges As New List(Of TextRange)()
        If text Is Nothing Then Return ranges

        Dim i As Integer = 0
        Do While i < text.Length
            If text(i) = " "c Then
                Dim rangeStart As Integer = i
                Do While i < text.Length AndAlso text(i) = " "c
                    i += 1
                Loop
                Dim rangeLength As Integer = i - rangeStart
                If rangeLength >= 2 Then
                    ranges.Add(New TextRange(rangeStart, rangeLength))
                End If
            Else
                ' Other characters advance by one here; a space run has already advanced i inside
                ' the inner loop.
                i += 1
            End If
        Loop

        Return ranges
    End Function

    ''' <summary>
    ''' Returns True when exactly one space character separates <paramref name="firstToken"/>
    ''' and <paramref name="secondToken"/> in <paramref name="text"/>.
    ''' </summary>
    Public Function HasSingleSpaceBetween(ByVal text As String, ByVal firstToken As TextToken, ByVal secondToken As TextToken) As Boolean
        ' Both tokens must come from this text, with firstToken before secondToken. A reversed
        ' order gives a negative gap and returns False.
        If text Is Nothing OrElse firstToken Is Nothing OrElse secondToken Is Nothing Then Return False

        Dim firstEnd As Integer = firstToken.EndIndex
        Dim gap As Integer = secondToken.StartIndex - firstEnd
        If gap <> 1 Then Return False
        ' A single tab or other whitespace character between the words also returns False.
        Return text(firstEnd) = " "c
    End Function


End Class
