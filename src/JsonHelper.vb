' Converts .NET values to JSON text and parses JSON text back, using reflection and a hand-written
' parser. On the writing side, ToJson passes a value to Serialize, which picks a writer by kind
' and recurses. A per-thread list of objects being written turns a reference back up the current
' path into null. On the reading side, the nested JsonDeserializer walks the text with a single
' cursor into dictionaries, ArrayLists and scalars, and ConvertToObject and ConvertValue then map
' those onto a requested type by public property name. Errors while serializing or parsing are
' caught and turned into null text, an empty dictionary or a default value.
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' Exposes only shared members; the private constructor below keeps it from being instantiated, and
''' NotInheritable stops subclassing.
''' </summary>
Public NotInheritable Class JsonHelper
    Private Sub New()
    End Sub

    ' Objects currently being written on this thread, so a reference back to one of them is not
    ' followed again.
    <ThreadStatic> Private Shared _inProgress As List(Of Object)

    ''' <summary>
    ''' Writes a value as JSON text, optionally reindented. A null argument and any exception
    ''' escaping the serializer both yield the literal text null, so a failure looks the same as a
    ''' null input.
    ''' </summary>
    Public Shared Function ToJson(data As Object, Optional pretty As Boolean = False) As String
        If data Is Nothing Then
            Return "null"
        End If

        Try
            Dim json As String = Serialize(data)
            ' Pretty printing runs on the finished compact text, so it only reformats and never
            ' changes which members are written.
            If pretty Then
                Return PrettyPrint(json)
            End If
            Return json
        Catch ex As Exception
            Return "null"
        End Try
    End Function

    ''' <summary>
    ''' Reads JSON whose top level is an object into a string-keyed dictionary. Its values are
    ''' nested dictionaries, ArrayLists, strings, Long or Double numbers, Booleans or Nothing. Empty
    ''' input, a top-level value that is not an object, and any parse exception all give a new empty
    ''' dictionary rather than Nothing.
    ''' </summary>
    Public Shared Function FromJson(json As String) As Dictionary(Of String, Object)
        If String.IsNullOrEmpty(json) Then
            Return New Dictionary(Of String, Object)()
        End If

        Try
            Dim deserializer As New JsonDeserializer(json)
            Return deserializer.Deserialize()
        Catch ex As Exception
            Return New Dictionary(Of String, Object)()
        End Try
    End Function

    ''' <summary>
    ''' Gives Nothing for reference types and the default value for value types on empty or failed
    ''' input. The top-level JSON must be an object, except for a List (read from an array) and a
    ''' Dictionary keyed by String (read from an object whose values take the dictionary's type).
    ''' </summary>
    Public Shared Function FromJson(Of T)(json As String) As T
        If String.IsNullOrEmpty(json) Then
            Return Nothing
        End If

        Try
            ' List and Dictionary targets read the top-level value directly, since the object-only
            ' path below would turn a top-level array into an empty dictionary. For example, [1,2]
            ' read as List(Of Integer) parses to an ArrayList of two Longs that ConvertValue turns
            ' into a list holding 1 and 2.
            If GetType(T).IsGenericType AndAlso (GetType(T).GetGenericTypeDefinition() Is GetType(List(Of )) OrElse
                                                 GetType(T).GetGenericTypeDefinition() Is GetType(Dictionary(Of ,))) Then
                Return DirectCast(ConvertValue(New JsonDeserializer(json).DeserializeValue(), GetType(T)), T)
            End If
            ' Any other target expects a top-level object; its members are copied onto a new T by
            ' matching public property names.
            Dim dict As Dictionary(Of String, Object) = FromJson(json)
            Return ConvertToObject(Of T)(dict)
        Catch ex As Exception
            ' Covers failures such as T lacking a parameterless constructor or the parsed value
            ' not matching the list or dictionary shape.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' A missing file gives an empty dictionary. The file is read as UTF-8, and errors from reading
    ''' it are not caught here because only the parsing step in FromJson is guarded.
    ''' </summary>
    Public Shared Function ReadFromFile(filePath As String) As Dictionary(Of String, Object)
        If Not File.Exists(filePath) Then
            Return New Dictionary(Of String, Object)()
        End If

        Dim json As String = File.ReadAllText(filePath, Encoding.UTF8)
        Return FromJson(json)
    End Function

    ''' <summary>
    ''' Works like the non-generic overload but maps the result onto T; a missing file gives
    ''' Nothing, which is the default value when T is a value type.
    ''' </summary>
    Public Shared Function ReadFromFile(Of T)(filePath As String) As T
        If Not File.Exists(filePath) Then
            Return Nothing
        End If

        Dim json As String = File.ReadAllText(filePath, Encoding.UTF8)
        Return FromJson(Of T)(json)
    End Function

    ''' <summary>
    ''' Recursive dispatcher used by every writer below, and the order of the checks matters. A
    ''' String implements IEnumerable, so the simple-type test must come first or text would be
    ''' written as an array of characters. Dictionaries are excluded from the enumerable branch so
    ''' they come out as JSON objects rather than arrays of key/value pairs.
    ''' </summary>
    Private Shared Function Serialize(value As Object) As String
        If value Is Nothing Then
            Return "null"
        End If

        ' DBNull values are written as JSON null, the same as Nothing.
        If TypeOf value Is DBNull Then
            Return "null"
        End If

        Dim type As Type = value.GetType()

        ' Handle simple types
        If IsSimpleType(value) Then
            Return SerializeSimple(value)
        End If

        ' Enums are written as their underlying number
        If type.IsEnum Then
            ' The value is first converted to its underlying integral type and then goes through
            ' the numeric path of SerializeSimple. A member whose underlying value is 2 is
            ' therefore written as 2, not by name.
            Return SerializeSimple(Convert.ChangeType(value, [Enum].GetUnderlyingType(type), CultureInfo.InvariantCulture))
        End If

        ' Handle arrays
        If type.IsArray Then
            ' Elements are written in index order, each through Serialize, so nested arrays and
            ' objects recurse.
            Return SerializeArray(CType(value, Array))
        End If

        ' Handle collections (IEnumerable but not string)
        If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is IDictionary Then
            Return SerializeEnumerable(CType(value, IEnumerable))
        End If

        ' Handle dictionaries
        If TypeOf value Is IDictionary Then
            Return SerializeDictionary(CType(value, IDictionary))
        End If

        ' Handle Dictionary(Of TKey, TValue) specifically
        If type.IsGenericType AndAlso type.GetGenericTypeDefinition() Is GetType(Dictionary(Of ,)) Then
            Return SerializeGenericDictionary(value)
        End If

        ' Handle custom objects
        Return SerializeObject(value)
    End Function

    ''' <summary>
    ''' Decides which values SerializeSimple writes as scalars. Decimal, DateTime, Guid and TimeSpan
    ''' are not primitive types, so they must be named explicitly to avoid being reflected over as
    ''' objects.
    ''' </summary>
    Private Shared Function IsSimpleType(value As Object) As Boolean
        If value Is Nothing Then Return False

        Dim type As Type = value.GetType()

        Return type.IsPrimitive OrElse
               type Is GetType(String) OrElse
               type Is GetType(Decimal) OrElse
               type Is GetType(DateTime) OrElse
               type Is GetType(Char) OrElse
               type Is GetType(Boolean) OrElse
               type Is GetType(Single) OrElse
               type Is GetType(Double) OrElse
               type Is GetType(Byte) OrElse
               type Is GetType(SByte) OrElse
               type Is GetType(Int16) OrElse
               type Is GetType(UInt16) OrElse
               type Is GetType(Int32) OrElse
               type Is GetType(UInt32) OrElse
               type Is GetType(Int64) OrElse
               type Is GetType(UInt64) OrElse
               type Is GetType(Guid) OrElse
               type Is GetType(TimeSpan)
    End Function

    ''' <summary>
    ''' Writes a scalar. Text-like values are quoted and escaped, and Boolean becomes true or false.
    ''' All numbers are formatted with the invariant culture, so the decimal separator is always a
    ''' period whatever the thread culture.
    ''' </summary>
    Private Shared Function SerializeSimple(value As Object) As String
        If value Is Nothing Then
            Return "null"
        End If

        Dim type As Type = value.GetType()

        If type Is GetType(String) Then
            Return """" & EscapeString(value.ToString()) & """"
        End If

        If type Is GetType(Char) Then
            Return """" & EscapeString(value.ToString()) & """"
        End If

        If type Is GetType(Boolean) Then
            Return If(CBool(value), "true", "false")
        End If

        ' Guid and TimeSpan use their default ToString forms, which contain only hex digits,
        ' digits, hyphens, colons and periods, so they are quoted without escaping.
        If type Is GetType(Guid) Then
            Return """" & value.ToString() & """"
        End If

        If type Is GetType(TimeSpan) Then
            Return """" & value.ToString() & """"
        End If

        If type Is GetType(DateTime) Then
            ' The value is shifted to UTC first, and ToUniversalTime treats a Local or Unspecified
            ' kind as local time. It is then written with millisecond precision and a trailing Z,
            ' so ticks below a millisecond are dropped.
            Dim dt As DateTime = CDate(value).ToUniversalTime()
            Return """" & dt.ToString("yyyy-MM-ddTHH:mm:ss.fffZ", CultureInfo.InvariantCulture) & """"
        End If

        If type Is GetType(Decimal) Then
            Return CDec(value).ToString(CultureInfo.InvariantCulture)
        End If

        If type Is GetType(Double) Then
            Dim d As Double = CDbl(value)
            ' JSON has no literal for infinities or NaN, so they are written as null rather than
            ' producing unparseable text.
            If Double.IsInfinity(d) OrElse Double.IsNaN(d) Then
                Return "null"
            End If
            Return d.ToString(CultureInfo.InvariantCulture)
        End If

        If type Is GetType(Single) Then
            Dim s As Single = CSng(value)
            If Single.IsInfinity(s) OrElse Single.IsNaN(s) Then
                Return "null"
            End If
            Return s.ToString(CultureInfo.InvariantCulture)
        End If

        ' For all other numeric types
        If IsNumeric(value) Then
            Return Convert.ToDecimal(value).ToString(CultureInfo.InvariantCulture)
        End If

        ' Any other simple value falls back to its escaped ToString text in quotes.
        Return """" & EscapeString(value.ToString()) & """"
    End Function

    Private Shared Function SerializeArray(arr As Array) As String
        Dim sb As New StringBuilder()
        sb.Append("[")

        ' Holds the last index, so an empty array gives -1, the loop body never runs and the
        ' result is [].
        Dim length As Integer = arr.Length - 1
        For i As Integer = 0 To length
            If i > 0 Then sb.Append(",")
            sb.Append(Serialize(arr.GetValue(i)))
        Next

        sb.Append("]")
        Return sb.ToString()
    End Function

    Private Shared Function SerializeEnumerable(enumerable As IEnumerable) As String
        Dim sb As New StringBuilder()
        sb.Append("[")

        ' Tracks whether a separator is needed, since an IEnumerable has no index to test against.
        Dim first As Boolean = True
        For Each item In enumerable
            If Not first Then sb.Append(",")
            sb.Append(Serialize(item))
            first = False
        Next

        sb.Append("]")
        Return sb.ToString()
    End Function

    Private Shared Function SerializeDictionary(dict As IDictionary) As String
        Dim sb As New StringBuilder()
        sb.Append("{")

        Dim first As Boolean = True
        For Each key In dict.Keys
            If Not first Then sb.Append(",")
            ' Keys are written through ToString, so a non-string key such as the integer 5 becomes
            ' the name "5", and two distinct keys with the same text produce a repeated name.
            sb.Append("""" & EscapeString(key.ToString()) & """:")
            sb.Append(Serialize(dict(key)))
            first = False
        Next

        sb.Append("}")
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Writes a generic dictionary in the same shape as SerializeDictionary. It reads the Keys
    ''' property and fetches each value through the Item indexer by reflection.
    ''' </summary>
    Private Shared Function SerializeGenericDictionary(value As Object) As String
        Dim sb As New StringBuilder()
        sb.Append("{")

        Dim first As Boolean = True
        Dim type As Type = value.GetType()
        Dim keysProperty As PropertyInfo = type.GetProperty("Keys")
        Dim itemProperty As PropertyInfo = type.GetProperty("Item")

        ' Get keys
        Dim keys As Object = keysProperty.GetValue(value, Nothing)
        Dim enumerator As IEnumerator = CType(keys, IEnumerable).GetEnumerator()

        While enumerator.MoveNext()
            Dim key As Object = enumerator.Current
            If Not first Then sb.Append(",")

            ' Get value for this key
            Dim dictValue As Object = itemProperty.GetValue(value, New Object() {key})

            sb.Append("""" & EscapeString(key.ToString()) & """:")
            sb.Append(Serialize(dictValue))
            first = False
        End While

        sb.Append("}")
        Return sb.ToString()
    End Function

    Private Shared Function SerializeObject(obj As Object) As String
        If obj Is Nothing Then
            Return "null"
        End If

        Dim type As Type = obj.GetType()

        ' Skip System types
        If type.Namespace IsNot Nothing AndAlso (type.Namespace = "System" OrElse type.Namespace.StartsWith("System.")) Then
            Return """" & EscapeString(obj.ToString()) & """"
        End If

        ' An object already being written higher up is written as null
        If _inProgress Is Nothing Then _inProgress = New List(Of Object)()
        ' Comparison is by reference, so only the very instance already being written further up
        ' the current path is replaced by null. With A.Child = B and B.Parent = A, writing A gives
        ' {"Child":{"Parent":null}}. Because entries are removed when an object finishes, the same
        ' instance appearing twice as siblings is written in full both times.
        For Each seen As Object In _inProgress
            If seen Is obj Then Return "null"
        Next
        ' Added before any member is read so that nested Serialize calls see this object as in
        ' progress.
        _inProgress.Add(obj)

        Dim sb As New StringBuilder()
        sb.Append("{")

        Dim first As Boolean = True

        ' Serialize properties
        Dim properties As PropertyInfo() = type.GetProperties(BindingFlags.Instance Or BindingFlags.Public)
        ' Properties are written first, then public fields, each under its declared name.
        For Each prop As PropertyInfo In properties
            ' Skip indexed properties
            If prop.GetIndexParameters().Length > 0 Then Continue For

            ' Skip properties that can't be read
            If Not prop.CanRead Then Continue For

            ' The getter runs before anything is appended, so a property whose getter throws
            ' leaves no name or comma behind. First stays True until a member is actually written.
            Try
                Dim value As Object = prop.GetValue(obj, Nothing)

                If Not first Then sb.Append(",")

                sb.Append("""" & EscapeString(prop.Name) & """:")
                sb.Append(Serialize(value))

                first = False
            Catch
                ' Skip any property that causes an error
            End Try
        Next

        ' Serialize public fields
        Dim fields As FieldInfo() = type.GetFields(BindingFlags.Instance Or BindingFlags.Public)
        ' Fields follow the same pattern, and first carries over from the property loop so the
        ' separator logic spans both.
        For Each field As FieldInfo In fields
            Try
                Dim value As Object = field.GetValue(obj)

                If Not first Then sb.Append(",")

                sb.Append("""" & EscapeString(field.Name) & """:")
                sb.Append(Serialize(value))

                first = False
            Catch
                ' Skip any field that causes an error
            End Try
        Next

        ' Nested calls add and remove in matching order, so on a normal return the last entry is
        ' this object.
        _inProgress.RemoveAt(_inProgress.Count - 1)

        sb.Append("}")
        Return sb.ToString()
    End Function

    Private Shared Function EscapeString(input As String) As String
        If String.IsNullOrEmpty(input) Then
            Return ""
        End If

        Dim sb As New StringBuilder()

        For Each c As Char In input
            Select Case c
                Case """"c
                    sb.Append("\""")
                    Exit Select
                Case "\"c
                    sb.Append("\\")
                    Exit Select
                Case "/"c
                    sb.Append("\/")
                    Exit Select
                Case ControlChars.Back
                    sb.Append("\b")
                    Exit Select
                Case ControlChars.FormFeed
                    sb.Append("\f")
                    Exit Select
                Case ControlChars.Lf
                    sb.Append("\n")
                    Exit Select
                Case ControlChars.Cr
                    sb.Append("\r")
                    Exit Select
                Case ControlChars.Tab
                    sb.Append("\t")
                    Exit Select
                Case Else
                    ' Handle non-ASCII chars by escaping them
                    Dim code As Integer = AscW(c)
                    If code < 32 OrElse code > 127 Then
                        sb.Append("\u" & code.ToString("X4"))
                    Else
                        sb.Append(c)
                    End If
                    Exit Select
            End Select
        Next

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Reindents compact JSON by scanning it one character at a time. Opening brackets and commas
    ''' start a new line at the current depth, closing brackets step back one level first, and a
    ''' colon gains a trailing space. {"a":[1,2]} becomes six lines: {, then "a": [ at two spaces,
    ''' 1, and 2 at four, ] at two, and } at none. An empty {} gets a blank indented line between
    ''' its braces.
    ''' </summary>
    Private Shared Function PrettyPrint(json As String) As String
        If String.IsNullOrEmpty(json) Then
            Return json
        End If

        Try
            Dim sb As New StringBuilder()
            Dim indent As Integer = 0
            Dim inString As Boolean = False
            Dim escaped As Boolean = False

            For i As Integer = 0 To json.Length - 1
                Dim c As Char = json(i)

                ' Handle string state
                If c = """"c AndAlso Not escaped Then
                    inString = Not inString
                End If
                ' Set only by a backslash that is inside a string and not itself escaped. In \\
                ' the second backslash therefore clears the flag, and a quote right after it
                ' correctly closes the string.
                escaped = inString AndAlso c = "\"c AndAlso Not escaped

                If inString Then
                    sb.Append(c)
                    Continue For
                End If

                Select Case c
                    Case "["c, "{"c
                        sb.Append(c)
                        indent += 1
                        sb.Append(ControlChars.CrLf)
                        sb.Append(New String(" "c, indent * 2))
                        Exit Select
                    Case "]"c, "}"c
                        indent -= 1
                        sb.Append(ControlChars.CrLf)
                        sb.Append(New String(" "c, indent * 2))
                        sb.Append(c)
                        Exit Select
                    Case ","c
                        sb.Append(c)
                        sb.Append(ControlChars.CrLf)
                        sb.Append(New String(" "c, indent * 2))
                        Exit Select
                    Case ":"c
                        sb.Append(": ")
                        Exit Select
                    Case Else
                        sb.Append(c)
                        Exit Select
                End Select
            Next

            Return sb.ToString()
        Catch
            ' Fall back to unpretty format if prettyprinting fails
            Return json
        End Try
    End Function

    ''' <summary>
    ''' Maps a parsed top-level object onto a new T. A String target takes the text of a "value"
    ''' key, or empty text when it is absent. Otherwise T is built with its parameterless
    ''' constructor, and each public property whose name is a key is set through ConvertValue. Keys
    ''' match case-sensitively, so "used" does not fill KeyDetails.Used.
    ''' </summary>
    Private Shared Function ConvertToObject(Of T)(dict As Dictionary(Of String, Object)) As T
        Dim type As Type = GetType(T)

        ' Handle primitive types
        If type Is GetType(String) Then
            Dim str As Object = If(dict.ContainsKey("value"), dict("value").ToString(), "")
            Return DirectCast(str, T)
        End If

        ' Create an instance of T
        Dim result As Object = Activator.CreateInstance(Of T)()

        ' Set properties from the dictionary
        Dim properties As PropertyInfo() = type.GetProperties(BindingFlags.Instance Or BindingFlags.Public)
        For Each prop As PropertyInfo In properties
            If dict.ContainsKey(prop.Name) Then
                Dim value As Object = dict(prop.Name)
                ' A JSON null leaves the property at whatever the constructor set instead of
                ' clearing it.
                If value Is Nothing Then Continue For

                ' Properties without a setter, or values that cannot convert, throw here and are
                ' skipped without stopping the rest.
                Try
                    ' Convert and set the property value
                    Dim convertedValue As Object = ConvertValue(value, prop.PropertyType)
                    prop.SetValue(result, convertedValue, Nothing)
                Catch
                    ' Skip if conversion fails
                End Try
            End If
        Next

        ' For a structure T the instance is boxed in result, so SetValue changes that boxed copy
        ' and unboxing here returns the updated value.
        Return DirectCast(result, T)
    End Function

    ''' <summary>
    ''' Converts one parsed value to a target type, recursing into arrays, lists, dictionaries and
    ''' nested objects. It expects the shapes JsonDeserializer produces: ArrayList for arrays and
    ''' Dictionary(Of String, Object) for objects.
    ''' </summary>
    Private Shared Function ConvertValue(value As Object, targetType As Type) As Object
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return Nothing
        End If

        ' Nullable targets use the conversion of their underlying type
        If Nullable.GetUnderlyingType(targetType) IsNot Nothing Then
            ' A Nullable target converts to its underlying type, so 5 parsed as a Long becomes a
            ' boxed Integer 5 for an Integer? property.
            targetType = Nullable.GetUnderlyingType(targetType)
        End If

        If targetType.IsEnum Then
            If TypeOf value Is String Then
                ' Names match case-insensitively, and numbers map by value, so a Long 2 becomes
                ' the member whose value is 2.
                Return [Enum].Parse(targetType, CStr(value), True)
            End If
            Return [Enum].ToObject(targetType, value)
        End If

        ' Handle basic conversions
        If targetType Is GetType(String) Then
            Return value.ToString()
        End If

        If targetType Is GetType(Guid) Then
            Return New Guid(value.ToString())
        End If

        If targetType Is GetType(TimeSpan) Then
            Return TimeSpan.Parse(value.ToString())
        End If

        If targetType Is GetType(Boolean) Then
            If TypeOf value Is Boolean Then
                Return value
            Else
                ' Non-Boolean input is compared as lower-case text, so "True", "1" and a parsed
                ' Long 1 give True, and anything else, including 2, gives False.
                Dim str As String = value.ToString().ToLower()
                Return str = "true" OrElse str = "1"
            End If
        End If

        ' Handle numeric types and DateTime
        If targetType.IsPrimitive OrElse targetType Is GetType(Decimal) OrElse
           targetType Is GetType(DateTime) Then
            Try
                ' Numbers arrive as Long or Double. Converting a Double to an integral type rounds
                ' to the nearest even, so 2.5 becomes 2 and 3.5 becomes 4. An out-of-range value
                ' fails and yields Nothing, which a value-type property receives as its default.
                Return Convert.ChangeType(value, targetType, CultureInfo.InvariantCulture)
            Catch
                Return Nothing
            End Try
        End If

        ' Handle arrays
        If targetType.IsArray Then
            ' CType throws when the JSON value was not an array; callers catch that and skip the
            ' member.
            Dim list As ArrayList = CType(value, ArrayList)
            Dim elementType As Type = targetType.GetElementType()
            Dim arr As Array = Array.CreateInstance(elementType, list.Count)

            For i As Integer = 0 To list.Count - 1
                arr.SetValue(ConvertValue(list(i), elementType), i)
            Next

            Return arr
        End If

        ' Handle generic lists
        If targetType.IsGenericType AndAlso
           targetType.GetGenericTypeDefinition() Is GetType(List(Of)) Then
            Dim list As ArrayList = CType(value, ArrayList)
            Dim elementType As Type = targetType.GetGenericArguments()(0)
            Dim genericList As Object = Activator.CreateInstance(targetType)
            ' Reflection is used because the element type is only known at run time; each element
            ' is converted before being added.
            Dim addMethod As MethodInfo = targetType.GetMethod("Add")

            For Each item In list
                Dim converted As Object = ConvertValue(item, elementType)
                addMethod.Invoke(genericList, New Object() {converted})
            Next

            Return genericList
        End If

        ' Handle generic dictionaries keyed by String
        If targetType.IsGenericType AndAlso
           targetType.GetGenericTypeDefinition() Is GetType(Dictionary(Of ,)) Then
            ' The parsed object must be a string-keyed dictionary. Its keys are copied as they are
            ' and each value is converted to the dictionary's value type.
            Dim source As Dictionary(Of String, Object) = CType(value, Dictionary(Of String, Object))
            Dim valueType As Type = targetType.GetGenericArguments()(1)
            Dim genericDict As IDictionary = CType(Activator.CreateInstance(targetType), IDictionary)

            For Each pair In source
                genericDict.Add(pair.Key, ConvertValue(pair.Value, valueType))
            Next

            Return genericDict
        End If

        ' Handle complex objects
        If TypeOf value Is Dictionary(Of String, Object) Then
            Dim dict As Dictionary(Of String, Object) = CType(value, Dictionary(Of String, Object))
            Dim obj As Object = Activator.CreateInstance(targetType)

            ' Set properties from the dictionary
            Dim properties As PropertyInfo() = targetType.GetProperties(BindingFlags.Instance Or BindingFlags.Public)
            For Each prop As PropertyInfo In properties
                If dict.ContainsKey(prop.Name) Then
                    Try
                        Dim convertedValue As Object = ConvertValue(dict(prop.Name), prop.PropertyType)
                        prop.SetValue(obj, convertedValue, Nothing)
                    Catch
                        ' Skip if conversion fails
                    End Try
                End If
            Next

            Return obj
        End If

        ' If no conversion is possible/needed, return the original value
        Return value
    End Function

    ' A simple JSON deserializer implementation
    Private Class JsonDeserializer
        ''' <summary>
        ''' Holds the full input, and _index is the read cursor into it, which only moves forward.
        ''' Each Parse method starts on its first character and leaves _index just past what it
        ''' consumed.
        ''' </summary>
        Private ReadOnly _json As String
        Private _index As Integer = 0

        Public Sub New(json As String)
            _json = json
        End Sub

        ''' <summary>
        ''' Whitespace-only input and any top-level value other than an object give an empty
        ''' dictionary.
        ''' </summary>
        Public Function Deserialize() As Dictionary(Of String, Object)
            SkipWhitespace()

            If _index >= _json.Length Then
                Return New Dictionary(Of String, Object)()
            End If

            Dim result As Object = Parse()

            If TypeOf result Is Dictionary(Of String, Object) Then
                Return DirectCast(result, Dictionary(Of String, Object))
            End If

            Return New Dictionary(Of String, Object)()
        End Function

        ''' <summary>
        ''' The first complete value of any kind: a Dictionary, an ArrayList, a String, a number, a
        ''' Boolean or Nothing.
        ''' </summary>
        Public Function DeserializeValue() As Object
            Return Parse()
        End Function

        ''' <summary>
        ''' Dispatches on the first non-whitespace character. Anything not matched above, including
        ''' digits and a minus sign, goes to ParseNumber. A character outside the number alphabet
        ''' leaves it with empty text, whose parse throws and ends the whole read in FromJson's
        ''' catch.
        ''' </summary>
        Private Function Parse() As Object
            SkipWhitespace()

            If _index >= _json.Length Then
                Return Nothing
            End If

            Select Case _json(_index)
                Case "{"c
                    Return ParseObject()
                Case "["c
                    Return ParseArray()
                Case """"c
                    Return ParseString()
                ' ParseBoolean reads the whole run of letters, so only true in any casing gives
                ' True and every other word gives False.
                Case "t"c, "f"c
                    Return ParseBoolean()
                Case "n"c
                    Return ParseNull()
                Case Else
                    Return ParseNumber()
            End Select
        End Function

        Private Function ParseObject() As Dictionary(Of String, Object)
            Dim result As New Dictionary(Of String, Object)()
            _index += 1 ' Skip {
            SkipWhitespace()

            If _index < _json.Length AndAlso _json(_index) = "}"c Then
                _index += 1 ' Skip }
                Return result
            End If

            While _index < _json.Length
                SkipWhitespace()

                ' Keys are read with ParseString, which steps over one character as the opening
                ' quote.
                Dim key As String = ParseString()

                SkipWhitespace()

                ' A missing colon is tolerated; parsing continues at the value.
                If _index < _json.Length AndAlso _json(_index) = ":"c Then
                    _index += 1 ' Skip :
                End If

                SkipWhitespace()

                Dim value As Object = Parse()

                ' A repeated key keeps its last value, so {"a":1,"a":2} gives a = 2.
                result(key) = value

                SkipWhitespace()

                ' After each member a comma continues and a closing brace ends the object.
                ' Anything else stops reading and returns the members read so far without
                ' consuming that character.
                If _index < _json.Length AndAlso _json(_index) = ","c Then
                    _index += 1 ' Skip ,
                ElseIf _index < _json.Length AndAlso _json(_index) = "}"c Then
                    _index += 1 ' Skip }
                    Exit While
                Else
                    Exit While
                End If
            End While

            Return result
        End Function

        Private Function ParseArray() As ArrayList
            Dim result As New ArrayList()
            _index += 1 ' Skip [
            SkipWhitespace()

            If _index < _json.Length AndAlso _json(_index) = "]"c Then
                _index += 1 ' Skip ]
                Return result
            End If

            While _index < _json.Length
                SkipWhitespace()

                Dim value As Object = Parse()
                result.Add(value)

                SkipWhitespace()

                ' Separators follow the same rules as in ParseObject.
                If _index < _json.Length AndAlso _json(_index) = ","c Then
                    _index += 1 ' Skip ,
                ElseIf _index < _json.Length AndAlso _json(_index) = "]"c Then
                    _index += 1 ' Skip ]
                    Exit While
                Else
                    Exit While
                End If
            End While

            Return result
        End Function

        ''' <summary>
        ''' Reads from just after the opening quote to the closing one, decoding escapes; input that
        ''' ends first returns the text read so far.
        ''' </summary>
        Private Function ParseString() As String
            Dim result As New StringBuilder()
            _index += 1 ' Skip opening quote

            While _index < _json.Length
                Dim c As Char = _json(_index)

                If c = """"c Then
                    _index += 1 ' Skip closing quote
                    Return result.ToString()
                End If

                If c = "\"c Then
                    _index += 1

                    If _index < _json.Length Then
                        Dim escaped As Char = _json(_index)

                        Select Case escaped
                            Case "n"c
                                result.Append(ControlChars.Lf)
                            Case "r"c
                                result.Append(ControlChars.Cr)
                            Case "t"c
                                result.Append(ControlChars.Tab)
                            Case "b"c
                                result.Append(ControlChars.Back)
                            Case "f"c
                                result.Append(ControlChars.FormFeed)
                            Case """"c
                                result.Append("""")
                            Case "\"c
                                result.Append("\")
                            Case "/"c
                                result.Append("/")
                            Case "u"c
                                ' Unicode escape
                                If _index + 4 < _json.Length Then
                                    Dim hex As String = _json.Substring(_index + 1, 4)
                                    Try
                                        Dim code As Char = ChrW(Convert.ToInt32(hex, 16))
                                        result.Append(code)
                                        _index += 4
                                    Catch
                                        result.Append("\u" & hex)
                                    End Try
                                Else
                                    result.Append("\u")
                                End If
                            Case Else
                                ' Unknown escapes are kept as written, backslash included.
                                result.Append("\" & escaped)
                        End Select

                        _index += 1
                    End If
                Else
                    result.Append(c)
                    _index += 1
                End If
            End While

            Return result.ToString()
        End Function

        ''' <summary>
        ''' Collects the run of characters that can appear in a number and picks the type from that
        ''' text: a period or exponent gives Double, otherwise Long. So 42 becomes Long 42 and 4.2e1
        ''' becomes Double 42. An integer too large for Long throws and makes the whole read fail.
        ''' </summary>
        Private Function ParseNumber() As Object
            Dim result As New StringBuilder()

            While _index < _json.Length
                Dim c As Char = _json(_index)

                If Char.IsDigit(c) OrElse c = "."c OrElse c = "-"c OrElse c = "e"c OrElse c = "E"c OrElse c = "+"c Then
                    result.Append(c)
                    _index += 1
                Else
                    Exit While
                End If
            End While

            Dim numStr As String = result.ToString()

            If numStr.Contains(".") OrElse numStr.Contains("e") OrElse numStr.Contains("E") Then
                Return Double.Parse(numStr, CultureInfo.InvariantCulture)
            Else
                Return Long.Parse(numStr, CultureInfo.InvariantCulture)
            End If
        End Function

        Private Function ParseBoolean() As Boolean
            Dim start As Integer = _index

            While _index < _json.Length AndAlso Char.IsLetter(_json(_index))
                _index += 1
            End While

            Dim str As String = _json.Substring(start, _index - start).ToLower()

            Return str = "true"
        End Function

        Private Function ParseNull() As Object
            ' Steps over four characters without checking them.
            _index += 4 ' Skip "null"
            Return Nothing
        End Function

        ''' <summary>
        ''' Called between every token, so the parser accepts any whitespace that Char.IsWhiteSpace
        ''' recognises.
        ''' </summary>
        Private Sub SkipWhitespace()
            While _index < _json.Length AndAlso Char.IsWhiteSpace(_json(_index))
                _index += 1
            End While
        End Sub
    End Class
End Class
