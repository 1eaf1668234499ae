' Stand-in for the back-end server (not the real product): a plain in-process server behind the
' stand-in ORB, so that the client code can run. Every request of the stand-in ORB comes here,
' whatever host and port its reference names; nothing goes over the network.
' It keeps objects in memory by key, each with a class, a type id and a field store (names
' compared without case), and answers from what it was sent:
' - the well-known object "SessionFactory": NewSession, Create(Class) (empty class: error),
'   ModuleTime / ModuleData from the files of the folder that the environment variable
'   PRITERIA_MODULES names (missing module: error);
' - get_<Name> / put_<Name> (indexed ones by name and index), get_Feld(n) / put_Feld(n, v);
' - <X>Schreiben stores every argument by its label, an empty Nummer gets the next number of the
'   class and comes back; <X>Lesen hands every argument back filled from the store;
' - SessionAnmelden: True for a non-empty Kennung, dLetztesLogin gets that Kennung's previous
'   sign-in time; False for an empty one. CreateObject(Klasse) works like Create;
' - licence questions (IsLizenz, get_IsIKLizenz, get_IsGVLizenz, Item, get_Lizenzen,
'   LizenzErmitteln) always answer False / empty, whatever was stored or called before;
' - destroy removes the object; a later call on it throws OBJECT_NOT_EXIST;
' - _is_a(id) for narrow; every other operation: empty result, arguments handed back as sent.
' Errors go back as the user exception IDL:PCS/VBException:1.0 (number, description, source).
' Known limit: the server cannot tell sent-only arguments from those the client reads back. In the
' binary (IIOP) form the client reads the handed-back arguments in order, so this server leaves out
' plain (non-variant) values that stand before the first variant or sequence. Helpers that skip a
' variant before reading a later one (prc_vvrv..., fnb_vsvvrv, fnv_vbvbvsrv...rv,
' fnv_vsvsvbvbvsrvvvrv...) and helpers that read back a plain value standing before a variant
' (fnv_rlvv, fnv_vlrsrv, fnv_vlrsvvvvvsvvvv) can pick a neighbour's value. The HTTP (labelled)
' form, read by label, has no such limit.
Imports System.Globalization
Imports System.IO

Friend Module StandInServer
    Private Const ExceptionId As String = "IDL:PCS/VBException:1.0"
    Private Const FactoryKey As String = "SessionFactory"

    Private Class ServerObject
        Public ClassName As String
        Public TypeId As String
        Public ReadOnly Fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    End Class

    ' One argument as sent: its label, its tokens and its value (the tokens themselves when they are
    ' neither a plain value nor a variant).
    Private Class Arg
        Public Label As String
        Public Tokens As List(Of Token)
        Public Value As Object
    End Class

    Private Class ServerError : Inherits Exception
        Public ReadOnly Number As Integer
        Public Sub New(number As Integer, description As String)
            MyBase.New(description)
            Me.Number = number
        End Sub
    End Class

    Private ReadOnly Objects As New Dictionary(Of String, ServerObject)
    Private ReadOnly Numbers As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly SignIns As New Dictionary(Of String, Date)
    Private LastKey As Integer

    ''' <summary>Runs operation on the object that target names; fills reply. True: reply holds a user exception.</summary>
    Friend Function Invoke(target As OrbObjRef, operation As String, args As Stream, reply As Stream) As Boolean
        SyncLock Objects
            Dim obj As ServerObject = Nothing
            If Not Objects.TryGetValue(target.Key, obj) Then
                If target.Key <> FactoryKey Then Throw New OrbException("OBJECT_NOT_EXIST: " & target.Key)
                obj = New ServerObject With {.ClassName = FactoryKey, .TypeId = "IDL:IXRORIO/SessionFactory:1.0"}
                Objects.Add(FactoryKey, obj)
            End If
            Dim a = SplitArgs(args.Tokens, args.isHttp)
            Dim back As New Dictionary(Of Integer, Object)
            Dim result As Object
            Try
                result = Run(obj, target, operation, a, back)
            Catch e As ServerError
                reply.Tokens.Add(New Token(TokenKind.StructStart, ""))
                reply.Tokens.Add(New Token(TokenKind.Value, "TypeId", ExceptionId))
                reply.Tokens.Add(New Token(TokenKind.Value, "number", e.Number))
                reply.Tokens.Add(New Token(TokenKind.Value, "description", e.Message))
                reply.Tokens.Add(New Token(TokenKind.Value, "source", obj.ClassName & "." & operation))
                reply.Tokens.Add(New Token(TokenKind.StructEnd, ""))
                Return True
            End Try
            WriteValue(reply, "_", result)
            reply.Tokens.Add(New Token(TokenKind.StructStart, "_a"))
            ' Binary form: plain values before the first variant or sequence are taken as sent only.
            Dim first = 0
            If Not reply.isHttp Then
                Dim g = a.FindIndex(Function(x) x.Tokens(0).Kind <> TokenKind.Value OrElse TypeOf x.Tokens(0).Value Is Array)
                If g > 0 Then first = g
            End If
            For i = first To a.Count - 1
                If back.ContainsKey(i) Then
                    WriteValue(reply, a(i).Label, back(i))
                Else
                    reply.Tokens.AddRange(a(i).Tokens)
                End If
            Next
            reply.Tokens.Add(New Token(TokenKind.StructEnd, ""))
            Return False
        End SyncLock
    End Function

    ' The operation itself: returns the result; back gets the arguments handed back changed.
    Private Function Run(obj As ServerObject, target As OrbObjRef, operation As String, a As List(Of Arg), back As Dictionary(Of Integer, Object)) As Object
        Dim name = If(operation.StartsWith("get_", StringComparison.OrdinalIgnoreCase), operation.Substring(4), operation)
        Select Case name.ToLowerInvariant()
            Case "islizenz", "isiklizenz", "isgvlizenz", "item"
                Return False
            Case "lizenzen", "lizenzermitteln"
                Return Nothing
        End Select
        Select Case operation.ToLowerInvariant()
            Case "_is_a"
                Dim id = CStr(a(0).Value)
                Dim i = id.LastIndexOf("/"c), j = id.LastIndexOf(":"c)
                Return id = obj.TypeId OrElse (i >= 0 AndAlso j > i AndAlso String.Equals(id.Substring(i + 1, j - i - 1), obj.ClassName, StringComparison.OrdinalIgnoreCase))
            Case "destroy"
                Objects.Remove(target.Key)
                Return Nothing
            Case "newsession"
                Return NewObject(target, "Session")
            Case "create", "createobject"
                If IsEmpty(a(0).Value) Then Throw New ServerError(5, "Keine Klasse angegeben")
                Return NewObject(target, CStr(a(0).Value))
            Case "moduletime"
                Return File.GetLastWriteTime(ModulePath(CStr(a(0).Value)))
            Case "moduledata"
                back(1) = File.ReadAllBytes(ModulePath(CStr(a(0).Value)))
                Return Nothing
            Case "sessionanmelden"
                Dim kennung = CStr(a(0).Value)
                If String.IsNullOrEmpty(kennung) Then Return False
                Dim previous As Date
                back(3) = If(SignIns.TryGetValue(kennung, previous), CObj(previous), Nothing)
                SignIns(kennung) = Date.Now
                Return True
            Case "get_feld"
                Return Field(obj, CStr(a(0).Value))
            Case "put_feld"
                obj.Fields(CStr(a(0).Value)) = a(1).Value
                Return Nothing
        End Select
        If operation.StartsWith("get_", StringComparison.OrdinalIgnoreCase) Then
            Return Field(obj, FieldName(name, a, a.Count))
        ElseIf operation.StartsWith("put_", StringComparison.OrdinalIgnoreCase) AndAlso a.Count > 0 Then
            obj.Fields(FieldName(operation.Substring(4), a, a.Count - 1)) = a(a.Count - 1).Value
        ElseIf operation.EndsWith("Schreiben", StringComparison.OrdinalIgnoreCase) Then
            For i = 0 To a.Count - 1
                If a(i).Label.Equals("Nummer", StringComparison.OrdinalIgnoreCase) AndAlso IsEmpty(a(i).Value) Then
                    Dim n As Integer
                    Numbers.TryGetValue(obj.ClassName, n)
                    Numbers(obj.ClassName) = n + 1
                    back(i) = n + 1
                End If
                obj.Fields(a(i).Label) = If(back.ContainsKey(i), back(i), a(i).Value)
            Next
        ElseIf operation.EndsWith("Lesen", StringComparison.OrdinalIgnoreCase) Then
            For i = 0 To a.Count - 1
                If obj.Fields.ContainsKey(a(i).Label) Then back(i) = obj.Fields(a(i).Label)
            Next
        End If
        Return Nothing
    End Function

    Private Function NewObject(target As OrbObjRef, className As String) As OrbObjRef
        LastKey += 1
        Dim obj As New ServerObject With {.ClassName = className, .TypeId = "IDL:PCS/" & className & ":1.0"}
        Dim key = className & "-" & LastKey
        Objects.Add(key, obj)
        Return New OrbObjRef(target.Orb, key, obj.TypeId)
    End Function

    Private Function ModulePath(modulName As String) As String
        Dim folder = Environment.GetEnvironmentVariable("PRITERIA_MODULES")
        If String.IsNullOrEmpty(folder) OrElse String.IsNullOrEmpty(modulName) OrElse Not File.Exists(Path.Combine(folder, modulName)) Then
            Throw New ServerError(53, "Modul nicht gefunden: " & modulName)
        End If
        Return Path.Combine(folder, modulName)
    End Function

    Private Function Field(obj As ServerObject, name As String) As Object
        Dim v As Object = Nothing
        obj.Fields.TryGetValue(name, v)
        Return v
    End Function

    ' An indexed property keeps one field per index: Name(index1,index2).
    Private Function FieldName(name As String, a As List(Of Arg), count As Integer) As String
        If count = 0 Then Return name
        Return name & "(" & String.Join(",", a.Take(count).Select(Function(x) CStr(x.Value))) & ")"
    End Function

    Private Function IsEmpty(v As Object) As Boolean
        If v Is Nothing OrElse IsDBNull(v) Then Return True
        If TypeOf v Is String Then Return CStr(v) = ""
        Return IsNumeric(v) AndAlso CDbl(v) = 0
    End Function

    ' A value from the store or a result: a Dynamic token whose form the reader chooses, or the
    ' tokens as sent (under the new label) when the value is no .NET value.
    Private Sub WriteValue(reply As Stream, label As String, v As Object)
        Dim toks = TryCast(v, List(Of Token))
        If toks Is Nothing Then
            reply.Tokens.Add(New Token(TokenKind.Dynamic, label, v))
        Else
            reply.Tokens.Add(New Token(toks(0).Kind, label, toks(0).Value))
            reply.Tokens.AddRange(toks.Skip(1))
        End If
    End Sub

    ' Splits the argument tokens into one group per argument and reads each group's value.
    Private Function SplitArgs(tokens As List(Of Token), isHttp As Boolean) As List(Of Arg)
        Dim list As New List(Of Arg)
        Dim p = 0
        While p < tokens.Count
            Dim start = p, depth = 0
            Do
                Select Case tokens(p).Kind
                    Case TokenKind.StructStart, TokenKind.SeqStart : depth += 1
                    Case TokenKind.StructEnd, TokenKind.SeqEnd : depth -= 1
                End Select
                p += 1
            Loop While depth > 0
            Dim arg As New Arg With {.Label = tokens(start).Label, .Tokens = tokens.GetRange(start, p - start)}
            Try
                Dim q = 0
                arg.Value = ReadVariant(arg.Tokens, q, isHttp)
            Catch e As InvalidDataException
                arg.Value = arg.Tokens
            End Try
            list.Add(arg)
        End While
        Return list
    End Function

    Private Function Take(t As List(Of Token), ByRef p As Integer, kind As TokenKind) As Token
        If p >= t.Count OrElse t(p).Kind <> kind Then Throw New InvalidDataException()
        p += 1
        Return t(p - 1)
    End Function

    ' A plain value, or a variant in writeVariant's encoding of the stream's form (OrbHelper.vb).
    Private Function ReadVariant(t As List(Of Token), ByRef p As Integer, isHttp As Boolean) As Object
        Select Case t(p).Kind
            Case TokenKind.Value
                p += 1
                Return t(p - 1).Value
            Case TokenKind.Null
                p += 1
                Return Nothing
        End Select
        Take(t, p, TokenKind.StructStart)
        Dim v As Object
        If isHttp Then
            Dim key = If(p < t.Count, t(p).Label, "")
            Select Case key
                Case "n"
                    Take(t, p, TokenKind.Null)
                    v = DBNull.Value
                Case "d"
                    v = Date.Parse(CStr(Take(t, p, TokenKind.Value).Value), CultureInfo.InvariantCulture)
                Case "a"
                    v = Convert.FromBase64String(CStr(Take(t, p, TokenKind.Value).Value))
                Case "b", "y", "c", "u", "i", "l", "f", "s", "o"
                    v = ReadVariant(t, p, isHttp)
                Case "1", "2"
                    v = ReadArray(t, p, isHttp, key = "2")
                Case Else
                    Throw New InvalidDataException()
            End Select
        Else
            Dim tag = Take(t, p, TokenKind.Value).Value
            If Not TypeOf tag Is Integer Then Throw New InvalidDataException()
            Select Case CInt(tag)
                Case 0 : v = Nothing
                Case 1 : v = DBNull.Value
                Case 2, 3, 4, 5, 7, 8, 10, 11, 14 : v = ReadVariant(t, p, isHttp)
                Case 6 : v = Date.FromOADate(CDbl(Take(t, p, TokenKind.Value).Value))
                Case 9
                    Take(t, p, TokenKind.Value)
                    v = Nothing
                Case 12, 13 : v = ReadArray(t, p, isHttp, CInt(tag) = 13)
                Case Else : Throw New InvalidDataException()
            End Select
        End If
        Take(t, p, TokenKind.StructEnd)
        Return v
    End Function

    ' The sequence of a 1- or 2-dimensional variant array: Object() or Object(,).
    Private Function ReadArray(t As List(Of Token), ByRef p As Integer, isHttp As Boolean, twoDim As Boolean) As Object
        Take(t, p, TokenKind.SeqStart)
        Dim rows As New List(Of Object())
        While p < t.Count AndAlso t(p).Kind <> TokenKind.SeqEnd
            If twoDim Then
                Take(t, p, TokenKind.SeqStart)
                Dim row As New List(Of Object)
                While p < t.Count AndAlso t(p).Kind <> TokenKind.SeqEnd
                    row.Add(ReadVariant(t, p, isHttp))
                End While
                Take(t, p, TokenKind.SeqEnd)
                rows.Add(row.ToArray())
            Else
                rows.Add({ReadVariant(t, p, isHttp)})
            End If
        End While
        Take(t, p, TokenKind.SeqEnd)
        If Not twoDim Then Return rows.Select(Function(r) r(0)).ToArray()
        Dim m(rows.Count - 1, If(rows.Count = 0, 0, rows(0).Length) - 1) As Object
        For i = 0 To rows.Count - 1
            For j = 0 To rows(i).Length - 1
                m(i, j) = rows(i)(j)
            Next
        Next
        Return m
    End Function
End Module
