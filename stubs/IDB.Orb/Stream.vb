' Stand-in for the ORB library IDB.Orb (not the real product): the stream that carries a
' request's arguments and its reply. A stream is a list of tokens (Token.vb) in write order, with a
' read position.
' - Binary form (isHttp False, the ORB runs without HTTP tunnelling): reads take the tokens in
'   order; labels are ignored, except that readStructStart naming a label passes over an unread
'   result (a Dynamic token) before it, as procedures read "_a" without reading the result.
' - Labelled form (isHttp True): a read naming a label takes the value with that label from the
'   current struct; a read with an empty label takes the next value.
' In both forms readStructEnd passes over what was not read in the struct, and a sequence whose
' count of items has been read is closed on the way when readSeqEnd is asked next.
' Dynamic tokens (written by the stand-in server) hold a plain .NET value: a typed read converts
' it, and a read that starts a variant first puts in its place the tokens that
' src/OrbHelper.vb writeVariant writes for it.

Public Class Stream
    Private Class Level
        Public Start As Integer         ' index of the StructStart/SeqStart token; -1: the stream itself
        Public IsSeq As Boolean
        Public Count As Integer         ' items announced by a sequence
        Public Done As Integer          ' items read

        Public Sub New(start As Integer, isSeq As Boolean, count As Integer)
            Me.Start = start
            Me.IsSeq = isSeq
            Me.Count = count
        End Sub
    End Class

    Private ReadOnly _isHttp As Boolean
    Private ReadOnly _tokens As New List(Of Token)
    Private _pos As Integer
    Private ReadOnly _levels As New List(Of Level) From {New Level(-1, False, 0)}
    Private ReadOnly _used As New HashSet(Of Token)      ' first tokens of the items already read

    Friend Sub New(isHttp As Boolean)
        _isHttp = isHttp
    End Sub

    ''' <summary>True when the ORB was set up with HTTP tunnelling: the labelled form.</summary>
    Public ReadOnly Property isHttp As Boolean
        Get
            Return _isHttp
        End Get
    End Property

    Friend ReadOnly Property Tokens As List(Of Token)
        Get
            Return _tokens
        End Get
    End Property

    ' ---- writing ----

    Private Sub Add(kind As TokenKind, sLabel As String, Optional value As Object = Nothing)
        _tokens.Add(New Token(kind, sLabel, value))
    End Sub

    Public Sub writeLong(lValue As Integer, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, lValue)
    End Sub

    Public Sub writeUlong(lValue As UInteger, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, lValue)
    End Sub

    Public Sub writeShort(iValue As Short, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, iValue)
    End Sub

    Public Sub writeFloat(fValue As Single, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, fValue)
    End Sub

    Public Sub writeDouble(dValue As Double, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, dValue)
    End Sub

    Public Sub writeDecimal(cValue As Decimal, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, cValue)
    End Sub

    Public Sub writeBoolean(bValue As Boolean, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, bValue)
    End Sub

    Public Sub writeOctet(yValue As Byte, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, yValue)
    End Sub

    Public Sub writeString(sValue As String, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, sValue)
    End Sub

    ''' <summary>Writes the reference of the object (Nothing for none).</summary>
    Public Sub writeObject(oObject As OrbObject, Optional sLabel As String = "")
        Add(TokenKind.Value, sLabel, If(oObject Is Nothing, Nothing, oObject.getObjRef()))
    End Sub

    Public Sub writeNull(Optional sLabel As String = "")
        Add(TokenKind.Null, sLabel)
    End Sub

    Public Sub writeStructStart(Optional sLabel As String = "")
        Add(TokenKind.StructStart, sLabel)
    End Sub

    Public Sub writeStructEnd()
        Add(TokenKind.StructEnd, "")
    End Sub

    Public Sub writeSeqStart(lCount As Integer, Optional sLabel As String = "")
        Add(TokenKind.SeqStart, sLabel, lCount)
    End Sub

    Public Sub writeSeqEnd()
        Add(TokenKind.SeqEnd, "")
    End Sub

    ''' <summary>An octet sequence (ByteSeq) as one value.</summary>
    Friend Sub writeOctets(ayValue As Byte(), sLabel As String)
        Add(TokenKind.Value, sLabel, ayValue.Clone())
    End Sub

    ' ---- reading ----

    Private Shared Function IsEnd(t As Token) As Boolean
        Return t.Kind = TokenKind.StructEnd OrElse t.Kind = TokenKind.SeqEnd
    End Function

    ''' <summary>Index of the StructEnd/SeqEnd that closes the group starting at iStart.</summary>
    Private Function MatchEnd(iStart As Integer) As Integer
        Dim lDepth As Integer = 0
        For i As Integer = iStart To _tokens.Count - 1
            Select Case _tokens(i).Kind
                Case TokenKind.StructStart, TokenKind.SeqStart
                    lDepth += 1
                Case TokenKind.StructEnd, TokenKind.SeqEnd
                    lDepth -= 1
                    If lDepth = 0 Then Return i
            End Select
        Next
        Throw New MarshalException(0, 0, "unterminated struct or sequence")
    End Function

    ''' <summary>Index after the item (value or whole group) starting at i.</summary>
    Private Function ItemEnd(i As Integer) As Integer
        Dim k As TokenKind = _tokens(i).Kind
        If k = TokenKind.StructStart OrElse k = TokenKind.SeqStart Then Return MatchEnd(i) + 1
        Return i + 1
    End Function

    Private ReadOnly Property Top As Level
        Get
            Return _levels(_levels.Count - 1)
        End Get
    End Property

    Private Sub SkipUsed()
        While _pos < _tokens.Count AndAlso _used.Contains(_tokens(_pos))
            _pos = ItemEnd(_pos)
        End While
    End Sub

    ''' <summary>
    ''' Moves the read position to the next item; in the labelled form with a label, to the first
    ''' unread item of the current struct that has this label.
    ''' </summary>
    Private Sub Seek(sLabel As String)
        If _isHttp AndAlso Not String.IsNullOrEmpty(sLabel) Then
            Dim i As Integer = Top.Start + 1
            While i < _tokens.Count AndAlso Not IsEnd(_tokens(i))
                If _tokens(i).Label = sLabel AndAlso Not _used.Contains(_tokens(i)) Then
                    _pos = i
                    Return
                End If
                i = ItemEnd(i)
            End While
            Throw New MarshalException(0, 0, "no value labelled " & sLabel)
        End If
        SkipUsed()
    End Sub

    ' The kind of the next unread token; -1 at the end of the stream.
    Private Function NextKind() As Integer
        SkipUsed()
        If _pos < _tokens.Count Then Return _tokens(_pos).Kind
        Return -1
    End Function

    ''' <summary>Marks the token at the position read and moves past it.</summary>
    Private Function Consume() As Token
        Dim t As Token = _tokens(_pos)
        _used.Add(t)
        _pos += 1
        Return t
    End Function

    ''' <summary>Takes the next value (Value, Null or Dynamic token); DBNull counts as Nothing.</summary>
    Private Function ReadValue(sLabel As String) As Object
        Seek(sLabel)
        If _pos >= _tokens.Count Then Throw New MarshalException(0, 0, "no more values")
        Dim k As TokenKind = _tokens(_pos).Kind
        If k <> TokenKind.Value AndAlso k <> TokenKind.Null AndAlso k <> TokenKind.Dynamic Then
            Throw New MarshalException(0, 0, "a value expected, found " & k.ToString())
        End If
        Dim t As Token = Consume()
        Top.Done += 1
        If TypeOf t.Value Is DBNull Then Return Nothing
        Return t.Value
    End Function

    Public Function readLong(Optional sLabel As String = "") As Integer
        Return CInt(ReadValue(sLabel))
    End Function

    Public Function readUlong(Optional sLabel As String = "") As UInteger
        Return CUInt(ReadValue(sLabel))
    End Function

    Public Function readShort(Optional sLabel As String = "") As Short
        Return CShort(ReadValue(sLabel))
    End Function

    Public Function readFloat(Optional sLabel As String = "") As Single
        Return CSng(ReadValue(sLabel))
    End Function

    Public Function readDouble(Optional sLabel As String = "") As Double
        Dim v As Object = ReadValue(sLabel)
        If TypeOf v Is Date Then Return CDate(v).ToOADate()
        Return CDbl(v)
    End Function

    Public Function readDecimal(Optional sLabel As String = "") As Decimal
        Return CDec(ReadValue(sLabel))
    End Function

    Public Function readBoolean(Optional sLabel As String = "") As Boolean
        Return CBool(ReadValue(sLabel))
    End Function

    Public Function readOctet(Optional sLabel As String = "") As Byte
        Return CByte(ReadValue(sLabel))
    End Function

    ''' <summary>lMaxLen is taken as callers pass it and not used.</summary>
    Public Function readString(Optional lMaxLen As Integer = 0, Optional sLabel As String = "") As String
        Dim v As Object = ReadValue(sLabel)
        If v Is Nothing Then Return ""
        If TypeOf v Is Date Then Return CDate(v).ToString("s", Globalization.CultureInfo.InvariantCulture)
        Return CStr(v)
    End Function

    Public Function readObject(Optional sLabel As String = "") As OrbObject
        Return DirectCast(ReadValue(sLabel), OrbObjRef)
    End Function

    ''' <summary>An octet sequence (ByteSeq); Nothing gives an empty one.</summary>
    Friend Function readOctets(sLabel As String) As Byte()
        Dim v As Object = ReadValue(sLabel)
        If v Is Nothing Then Return New Byte() {}
        Return DirectCast(CType(v, Byte()).Clone(), Byte())
    End Function

    ''' <summary>Labelled form: moves to the value with this label, reading nothing.</summary>
    Public Sub readLabel(sLabel As String)
        Seek(sLabel)
    End Sub

    ''' <summary>Reads a null (Null token, or a Dynamic Nothing/DBNull) if one comes next: True.</summary>
    Public Function readMaybeNull() As Boolean
        SkipUsed()
        If _pos < _tokens.Count Then
            Dim t As Token = _tokens(_pos)
            If t.Kind = TokenKind.Null OrElse (t.Kind = TokenKind.Dynamic AndAlso (t.Value Is Nothing OrElse TypeOf t.Value Is DBNull)) Then
                Consume()
                Top.Done += 1
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>The label of the next value of the current struct; "" at its end.</summary>
    Public Function readNextKey() As String
        SkipUsed()
        If _pos >= _tokens.Count OrElse IsEnd(_tokens(_pos)) Then Return ""
        Return _tokens(_pos).Label
    End Function

    Public Sub readStructStart(Optional sLabel As String = "")
        If Not _isHttp AndAlso Not String.IsNullOrEmpty(sLabel) AndAlso NextKind() = TokenKind.Dynamic Then
            Consume()
        End If
        Seek(sLabel)
        ExpandDynamic()
        If NextKind() <> TokenKind.StructStart Then Throw New MarshalException(0, 0, "struct start expected")
        _levels.Add(New Level(_pos, False, 0))
        Consume()
    End Sub

    ''' <summary>Ends the innermost struct, passing over what was not read in it.</summary>
    Public Sub readStructEnd()
        Dim k As Integer = _levels.Count - 1
        While k > 0 AndAlso _levels(k).IsSeq
            k -= 1
        End While
        If k = 0 Then Throw New MarshalException(0, 0, "no struct to end")
        _pos = MatchEnd(_levels(k).Start) + 1
        _levels.RemoveRange(k, _levels.Count - k)
        Top.Done += 1
    End Sub

    ''' <summary>Starts a sequence and returns its count. lMaxLen is taken as callers pass it and not used.</summary>
    Public Function readSeqStart(Optional lMaxLen As Integer = 0, Optional sLabel As String = "") As Integer
        Seek(sLabel)
        If NextKind() <> TokenKind.SeqStart Then Throw New MarshalException(0, 0, "sequence start expected")
        Dim lCount As Integer = CInt(_tokens(_pos).Value)
        _levels.Add(New Level(_pos, True, lCount))
        Consume()
        Return lCount
    End Function

    ''' <summary>
    ''' True when the current sequence ends here: its end comes before its count of items was read,
    ''' or it was read in full and is closed now. A sequence read in full whose end comes next is
    ''' closed on the way, and the question goes to the sequence around it.
    ''' </summary>
    Public Function readSeqEnd() As Boolean
        Dim bClosed As Boolean = False
        While Top.IsSeq AndAlso Top.Done >= Top.Count AndAlso NextKind() = TokenKind.SeqEnd
            CloseSeq()
            bClosed = True
        End While
        If Top.IsSeq AndAlso NextKind() = TokenKind.SeqEnd Then
            CloseSeq()
            Return True
        End If
        Return bClosed AndAlso Not (Top.IsSeq AndAlso Top.Done < Top.Count)
    End Function

    Private Sub CloseSeq()
        Consume()
        _levels.RemoveAt(_levels.Count - 1)
        Top.Done += 1
    End Sub

    ''' <summary>
    ''' A Dynamic token at the read position is replaced by the tokens writeVariant writes for its
    ''' value in this stream's form.
    ''' </summary>
    Private Sub ExpandDynamic()
        If NextKind() <> TokenKind.Dynamic Then Return
        Dim t As Token = _tokens(_pos)
        Dim oForm As New Stream(_isHttp)
        oForm.writeVariantForm(t.Value, t.Label)
        _tokens.RemoveAt(_pos)
        _tokens.InsertRange(_pos, oForm.Tokens)
    End Sub

    ''' <summary>The tokens src/OrbHelper.vb writeVariant (with writeSeq/writeSeqHttp) writes for vWert.</summary>
    Private Sub writeVariantForm(vWert As Object, sLabel As String)
        If vWert Is Nothing OrElse VarType(vWert) = VariantType.Empty OrElse VarType(vWert) = VariantType.Error Then
            If _isHttp Then
                writeNull(sLabel)
            Else
                writeStructStart(sLabel)
                writeLong(0)
                writeStructEnd()
            End If
            Return
        End If
        writeStructStart(sLabel)
        If _isHttp Then
            Select Case VarType(vWert)
                Case VariantType.Boolean
                    writeBoolean(vWert, "b")
                Case VariantType.Byte
                    writeOctet(vWert, "y")
                Case VariantType.Date
                    writeString(CDate(vWert).ToString("s", Globalization.CultureInfo.InvariantCulture), "d")
                Case VariantType.Decimal
                    writeDecimal(vWert, "c")
                Case VariantType.Double
                    writeDouble(vWert, "u")
                Case VariantType.Short
                    writeShort(vWert, "i")
                Case VariantType.Integer
                    writeLong(vWert, "l")
                Case VariantType.Null
                    writeNull("n")
                Case VariantType.Object
                    writeObject(vWert, "o")
                Case VariantType.Single
                    writeFloat(vWert, "f")
                Case VariantType.String
                    writeString(vWert, "s")
                Case VariantType.Array Or VariantType.Byte
                    writeString(Convert.ToBase64String(vWert), "a")
                Case Is >= VariantType.Array
                    writeSeqForm(vWert, "1", "2")
            End Select
        Else
            Select Case VarType(vWert)
                Case VariantType.Boolean
                    writeLong(10)
                    writeBoolean(vWert)
                Case VariantType.Byte
                    writeLong(11)
                    writeOctet(vWert)
                Case VariantType.Date
                    writeLong(6)
                    writeDouble(CDate(vWert).ToOADate())
                Case VariantType.Decimal
                    Dim dec As Decimal = vWert
                    If dec = Decimal.Round(dec) AndAlso dec >= Integer.MinValue AndAlso dec <= Integer.MaxValue Then
                        writeLong(3)
                        writeLong(Convert.ToInt32(dec))
                    Else
                        writeLong(14)
                        writeDecimal(dec)
                    End If
                Case VariantType.Double
                    writeLong(5)
                    writeDouble(vWert)
                Case VariantType.Short
                    writeLong(2)
                    writeShort(vWert)
                Case VariantType.Integer
                    writeLong(3)
                    writeLong(vWert)
                Case VariantType.Null
                    writeLong(1)
                Case VariantType.Object
                    writeLong(8)
                    writeObject(vWert)
                Case VariantType.Single
                    writeLong(4)
                    writeFloat(vWert)
                Case VariantType.String
                    writeLong(7)
                    writeString(vWert)
                Case Is >= VariantType.Array
                    writeSeqForm(vWert, "", "")
            End Select
        End If
        writeStructEnd()
    End Sub

    Private Sub writeSeqForm(vArray As Array, sLabel1 As String, sLabel2 As String)
        Select Case vArray.Rank
            Case 1
                If Not _isHttp Then writeLong(12)
                writeSeqStart(UBound(vArray) + 1, sLabel1)
                For i As Integer = 0 To UBound(vArray)
                    writeVariantForm(vArray(i), "")
                Next
                writeSeqEnd()
            Case 2
                If Not _isHttp Then writeLong(13)
                writeSeqStart(UBound(vArray) + 1, sLabel2)
                For i As Integer = 0 To UBound(vArray)
                    writeSeqStart(UBound(vArray, 2) + 1)
                    For j As Integer = 0 To UBound(vArray, 2)
                        writeVariantForm(vArray(i, j), "")
                    Next
                    writeSeqEnd()
                Next
                writeSeqEnd()
        End Select
    End Sub
End Class

''' <summary>An octet sequence argument (a VB byte array), sent as one value.</summary>
Public Class ByteSeq
    Private _items As Byte() = {}

    Public ReadOnly Property Length As Integer
        Get
            Return _items.Length
        End Get
    End Property

    ''' <summary>Takes the first lLength bytes of ayArr.</summary>
    Public Sub setItems(ByRef ayArr As Byte(), lLength As Integer)
        ReDim _items(lLength - 1)
        Array.Copy(ayArr, _items, lLength)
    End Sub

    ''' <summary>Copies the bytes into ayArr (which must hold Length bytes); returns their count.</summary>
    Public Function getItems(ByRef ayArr As Byte()) As Integer
        Array.Copy(_items, ayArr, _items.Length)
        Return _items.Length
    End Function

    ''' <summary>lMaxLen is taken as callers pass it and not used.</summary>
    Public Sub writeMe(oOut As Stream, lMaxLen As Integer, Optional sLabel As String = "")
        oOut.writeOctets(_items, sLabel)
    End Sub

    ''' <summary>lMaxLen is taken as callers pass it and not used.</summary>
    Public Sub initByRead(oIn As Stream, lMaxLen As Integer, Optional sLabel As String = "")
        _items = oIn.readOctets(sLabel)
    End Sub
End Class
