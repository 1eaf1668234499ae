' Converts values between .NET objects and an ORB Stream in two encodings, chosen on each call by
' oStream.isHttp. The keyed form puts each value in a struct under a one-letter key; the binary
' form writes a numeric type tag before the payload. writeVariant picks the encoding from VarType
' and hands arrays to writeSeq or writeSeqHttp, which call writeVariant again for every element.
' readVariant mirrors this by recursing on sequences, rebuilding two-dimensional arrays with
' toMatrix and coercing each scalar through sameType. Writer and reader must agree on every key
' and tag, case by case.
Imports IDB.Orb

<System.Runtime.InteropServices.ComVisibleAttribute(False)> _
Friend Module OrbHelper
    ''' <summary>
    ''' Must be paired with writeDate: in the keyed form the date is a text string handed to
    ''' DateTime.Parse, and in the binary form it is an OLE Automation double turned back by
    ''' FromOADate.
    ''' </summary>
    Public Function readDate(oStream As Stream, Optional ByVal sLabel As String = "") As DateTime
        If oStream.isHttp Then
            Return DateTime.Parse(oStream.readString(0, sLabel))
        End If
        Return DateTime.FromOADate(oStream.readDouble)
    End Function

    ''' <summary>
    ''' Builds a rectangular array from rows that may differ in length: the column count is the
    ''' longest row, and shorter rows leave their trailing cells as Nothing. For rows of lengths 2
    ''' and 3 the result is 2 by 3, and m(0, 2) stays Nothing. With no rows both upper bounds are
    ''' -1, which gives an empty array.
    ''' </summary>
    Private Function toMatrix(lss As List(Of Object())) As Object(,)
        Dim nCols As Integer = 0
        For Each row In lss
            nCols = Math.Max(nCols, row.Length)
        Next
        Dim m(lss.Count - 1, nCols - 1) As Object
        For i As Integer = 0 To lss.Count - 1
            For j As Integer = 0 To lss(i).Length - 1
                m(i, j) = lss(i)(j)
            Next
        Next
        Return m
    End Function

    ''' <summary>
    ''' Applies the VB conversion for oOld's runtime type to oNew, so a caller's original value
    ''' fixes the result type; unlisted types pass through unchanged. The VB conversions map Nothing
    ''' to the type's default. A null on the wire therefore yields 0 for an Integer original and
    ''' False for a Boolean original, while with no original the result stays Nothing.
    ''' </summary>
    Private Function sameType(oNew As Object, oOld As Object) As Object
        'oNew muss denselben Typ wie oOld
        If oOld Is Nothing Then
            Return oNew
        ElseIf TypeOf (oOld) Is Date Then
            Return CDate(oNew)
        ElseIf TypeOf (oOld) Is Integer Then
            Return CInt(oNew)
        ElseIf TypeOf (oOld) Is Short Then
            Return CShort(oNew)
        ElseIf TypeOf (oOld) Is Boolean Then
            Return CBool(oNew)
        ElseIf TypeOf (oOld) Is Single Then
            Return CSng(oNew)
        ElseIf TypeOf (oOld) Is Double Then
            Return CDbl(oNew)
        ElseIf TypeOf (oOld) Is String Then
            Return CStr(oNew)
        ElseIf TypeOf (oOld) Is Decimal Then
            Return CDec(oNew)
        Else
            Return oNew
        End If
    End Function


    ''' <summary>
    ''' Reads one value written by writeVariant. oOrigVal only steers the result type through
    ''' sameType and its value is otherwise unused. Array elements are read with no original, so
    ''' they keep the type the stream delivered. The struct end is consumed before returning,
    ''' leaving the stream at the next value.
    ''' </summary>
    Public Function readVariant(oStream As Stream, Optional oOrigVal As Object = Nothing, Optional ByVal sLabel As String = "") As Object
        If oStream.isHttp Then
            oStream.readLabel(sLabel)
            ' A null written at the top level by writeVariant has no struct around it, so it is
            ' detected here and returned before readStructStart.
            If oStream.readMaybeNull Then Return sameType(Nothing, oOrigVal)
        End If
        oStream.readStructStart()
        Dim ret As Object
        If oStream.isHttp Then
            ' The single key inside the struct names the type. Keys i, l and y all come back
            ' through readLong, and f and u as doubles, so Short, Integer and Byte are not told
            ' apart without an original.
            Dim Node = oStream.readNextKey()
            Select Case Node
                Case "n", ""
                    oStream.readMaybeNull()
                    ret = sameType(Nothing, oOrigVal)
                Case "i", "l", "y"  'Integer, Byte, Long
                    ret = sameType(oStream.readLong(), oOrigVal)
                Case "f", "u"
                    ret = sameType(oStream.readDouble, oOrigVal)
                Case "b"
                    ret = sameType(oStream.readBoolean(), oOrigVal)
                Case "s"
                    ret = sameType(oStream.readString(), oOrigVal)
                Case "d"
                    ret = sameType(readDate(oStream), oOrigVal)
                Case "c"
                    ret = sameType(oStream.readDecimal(), oOrigVal)
                Case "1"
                    Dim ls As New List(Of Object)
                    Dim i As Integer, dim1 As Integer = oStream.readSeqStart, j As Integer, dim2 As Integer
                    For i = 0 To dim1 - 1
                        ' The loop ends early once readSeqEnd returns True, so fewer elements than
                        ' the announced count are accepted; the call after the loop closes the
                        ' sequence.
                        If oStream.readSeqEnd() Then Exit For
                        ls.Add(readVariant(oStream, Nothing))
                    Next
                    oStream.readSeqEnd()
                    ret = ls.ToArray()
                Case "2"
                    Dim lss As New List(Of Object())
                    Dim i As Integer, dim1 As Integer = oStream.readSeqStart, j As Integer, dim2 As Integer
                    For i = 0 To dim1 - 1
                        If oStream.readSeqEnd() Then Exit For
                        Dim ls As New List(Of Object)
                        dim2 = oStream.readSeqStart
                        For j = 0 To dim2 - 1
                            If oStream.readSeqEnd() Then Exit For
                            ls.Add(readVariant(oStream, Nothing))
                        Next
                        oStream.readSeqEnd()
                        lss.Add(ls.ToArray)
                    Next
                    oStream.readSeqEnd()
                    ' Each row is read as its own sequence and may differ in length; toMatrix pads
                    ' the rows into one two-dimensional array.
                    ret = toMatrix(lss)
                Case "a"
                    ' Byte arrays travel as Base64 text under key a and are decoded back to a Byte
                    ' array here.
                    ret = sameType(Convert.FromBase64String(oStream.readString()), oOrigVal)
                Case "o"
                    Dim key = oStream.readObject()
                    ' Objects arrive as references and are resolved through ClntOrbHelper.ObjectIn
                    ' rather than read field by field.
                    ret = ClntOrbHelper.ObjectIn(key, Nothing)
                Case Else
                    Throw New Exception("Unbekannter TypeCode")
            End Select
        Else
            ' The binary form starts with a numeric tag, and each case below mirrors the tag
            ' written by the binary branch of writeVariant.
            Dim type As Integer = oStream.readLong
            Select Case type
                Case 10
                    ret = sameType(oStream.readBoolean, oOrigVal)
                Case 11
                    ret = sameType(oStream.readOctet, oOrigVal)
                Case 14
                    ret = sameType(oStream.readDecimal, oOrigVal)
                Case 6
                    ret = sameType(readDate(oStream), oOrigVal)
                Case 5
                    ret = sameType(oStream.readDouble, oOrigVal)
                Case 0
                    ret = sameType(Nothing, oOrigVal)
                Case 9
                    ' Tag 9 is followed by one more long, which writeVariant writes for errors; it
                    ' is read and dropped, so the value decodes like an empty one.
                    oStream.readLong()
                    ret = sameType(Nothing, oOrigVal)
                Case 2
                    ret = sameType(oStream.readShort, oOrigVal)
                Case 3
                    ' Tag 3 also carries whole-valued decimals, so a Decimal original is needed to
                    ' get a Decimal back.
                    ret = sameType(oStream.readLong, oOrigVal)
                Case 1
                    ret = sameType(Nothing, oOrigVal)
                Case 8
                    Dim key = oStream.readObject()
                    ret = ClntOrbHelper.ObjectIn(key, Nothing)
                Case 4
                    ret = sameType(oStream.readFloat, oOrigVal)
                Case 7
                    ret = sameType(oStream.readString(), oOrigVal)
                Case 12
                    Dim ls As New List(Of Object)
                    Dim i As Integer, dim1 As Integer = oStream.readSeqStart, j As Integer, dim2 As Integer
                    For i = 0 To dim1 - 1
                        If oStream.readSeqEnd() Then Exit For
                        ls.Add(readVariant(oStream, Nothing))
                    Next
                    oStream.readSeqEnd()
                    ret = ls.ToArray()
                Case 13
                    Dim lss As New List(Of Object())
                    Dim i As Integer, dim1 As Integer = oStream.readSeqStart, j As Integer, dim2 As Integer
                    For i = 0 To dim1 - 1
                        If oStream.readSeqEnd() Then Exit For
                        Dim ls As New List(Of Object)
                        dim2 = oStream.readSeqStart
                        For j = 0 To dim2 - 1
                            If oStream.readSeqEnd() Then Exit For
                            ls.Add(readVariant(oStream, Nothing))
                        Next
                        oStream.readSeqEnd()
                        lss.Add(ls.ToArray)
                    Next
                    oStream.readSeqEnd()
                    ret = toMatrix(lss)
                Case Else
                    Throw New Exception("Unbekannter TypeCode")
            End Select
        End If
        oStream.readStructEnd()
        Return ret
    End Function

    ''' <summary>
    ''' The keyed form uses the invariant sortable pattern yyyy-MM-ddTHH:mm:ss, which drops
    ''' fractions of a second. The binary form keeps the full OLE Automation double.
    ''' </summary>
    Public Sub writeDate(oStream As Stream, dDate As Date, Optional ByVal sLabel As String = "")
        If oStream.isHttp Then
            oStream.writeString(dDate.ToString("s", System.Globalization.CultureInfo.InvariantCulture), sLabel)
        Else
            oStream.writeDouble(dDate.ToOADate)
        End If
    End Sub

    Public Sub writeVariant(oStream As Stream, ByRef vWert As Object, Optional ByVal sLabel As String = "")
        ' Nothing, Empty and Error values all go out as a null. The keyed form writes a bare
        ' writeNull, which readVariant matches with readMaybeNull; the binary form writes a struct
        ' holding tag 0.
        If vWert Is Nothing OrElse VarType(vWert) = VariantType.Empty OrElse VarType(vWert) = VariantType.Error Then
            If oStream.isHttp Then
                oStream.writeNull(sLabel)
            Else
                oStream.writeStructStart(sLabel)
                oStream.writeLong(0)
                oStream.writeStructEnd()
            End If
            Return
        ElseIf oStream.isHttp Then
            oStream.writeStructStart(sLabel)
            ' Each case writes one labelled entry whose key readVariant switches on. Short goes
            ' under i and Integer under l, and Double goes under u beside Single's f.
            Select Case VarType(vWert)
                Case VariantType.Boolean
                    oStream.writeBoolean(vWert, "b")
                Case VariantType.Byte
                    oStream.writeOctet(vWert, "y")
                Case VariantType.Date
                    writeDate(oStream, vWert, "d")
                Case VariantType.Currency, VariantType.Decimal
                    oStream.writeDecimal(vWert, "c")
                Case VariantType.Double
                    oStream.writeDouble(vWert, "u")
                Case VariantType.Error
                    oStream.writeLong(9)
                    If TypeOf vWert Is System.Reflection.Missing Then
                        oStream.writeLong(448)
                    Else
                        oStream.writeLong(0)
                    End If
                Case VariantType.Short
                    oStream.writeShort(vWert, "i")
                Case VariantType.Integer
                    oStream.writeLong(vWert, "l")
                Case VariantType.Null
                    oStream.writeNull("n")
                Case VariantType.Object
                    Dim oObj = vWert
                    oStream.writeObject(ClntOrbHelper.ObjectOut(oObj), "o")
                Case VariantType.Single
                    oStream.writeFloat(vWert, "f")
                Case VariantType.String
                    oStream.writeString(vWert, "s")
                ' VarType of a Byte array is Array combined with Byte, so this case must come
                ' before the general array case below, which would otherwise also match it and
                ' send it element by element.
                Case VariantType.Array Or VariantType.Byte
                    oStream.writeString(Convert.ToBase64String(vWert), "a")
                Case Is >= VariantType.Array
                    Call writeSeqHttp(oStream, CType(vWert, Array))
            End Select

            oStream.writeStructEnd()
        Else
            oStream.writeStructStart(sLabel)
            ' The binary branch writes a numeric tag before each payload, and readVariant's second
            ' Select must use the same numbers.
            Select Case VarType(vWert)
                Case VariantType.Boolean
                    oStream.writeLong(10)
                    oStream.writeBoolean(vWert)
                Case VariantType.Byte
                    oStream.writeLong(11)
                    oStream.writeOctet(vWert)
                Case VariantType.Date
                    oStream.writeLong(6)
                    writeDate(oStream, vWert)
                Case VariantType.Currency, VariantType.Decimal
                    Dim dec As Decimal = vWert
                    ' A whole-valued Decimal or Currency within the 32-bit range is sent as Integer
                    ' tag 3 and comes back through readLong, not readDecimal. For example, 42.00D
                    ' travels as 3, 42, while 42.5D travels as 14 followed by the full decimal.
                    If dec = Decimal.Round(dec) AndAlso dec >= Integer.MinValue AndAlso dec <= Integer.MaxValue Then
                        oStream.writeLong(3)
                        oStream.writeLong(Convert.ToInt32(dec))
                    Else
                        oStream.writeLong(14)
                        oStream.writeDecimal(dec)
                    End If
                Case VariantType.Double
                    oStream.writeLong(5)
                    oStream.writeDouble(vWert)
                Case VariantType.Error
                    oStream.writeLong(9)
                    If TypeOf vWert Is System.Reflection.Missing Then
                        oStream.writeLong(448)
                    Else
                        oStream.writeLong(0)
                    End If
                Case VariantType.Short
                    oStream.writeLong(2)
                    oStream.writeShort(vWert)
                Case VariantType.Integer
                    oStream.writeLong(3)
                    oStream.writeLong(vWert)
                Case VariantType.Null
                    oStream.writeLong(1)
                Case VariantType.Object
                    Dim oObj = vWert
                    Dim oRef = ClntOrbHelper.ObjectOut(oObj)
                    oStream.writeLong(8)
                    oStream.writeObject(oRef)
                Case VariantType.Single
                    oStream.writeLong(4)
                    oStream.writeFloat(vWert)
                Case VariantType.String
                    oStream.writeLong(7)
                    oStream.writeString(vWert)
                Case Is >= VariantType.Array
                    ' Arrays carry their own tag, 12 or 13, written by writeSeq; only ranks one
                    ' and two are encoded.
                    Call writeSeq(oStream, CType(vWert, Array))
            End Select
            oStream.writeStructEnd()
        End If
    End Sub

    ''' <summary>
    ''' Writes the count as UBound plus one, then each element through writeVariant, so every
    ''' element carries its own tag and may be any supported type, including a nested array. A
    ''' two-dimensional array goes out row by row, each row as an inner sequence of UBound(vArray,
    ''' 2) + 1 entries. For a 2 by 3 array that is an outer count of 2 and two inner counts of 3.
    ''' </summary>
    Private Sub writeSeq(oStream As Stream, ByRef vArray As Array)
        Select Case vArray.Rank
            Case 1
                oStream.writeLong(12)
                oStream.writeSeqStart(UBound(vArray) + 1)
                For i As Integer = 0 To UBound(vArray)
                    writeVariant(oStream, vArray(i))
                Next
                oStream.writeSeqEnd()
            Case 2
                oStream.writeLong(13)
                oStream.writeSeqStart(UBound(vArray) + 1)
                For i As Integer = 0 To UBound(vArray)
                    oStream.writeSeqStart(UBound(vArray, 2) + 1)
                    For j As Integer = 0 To UBound(vArray, 2)
                        writeVariant(oStream, vArray(i, j))
                    Next
                    oStream.writeSeqEnd()
                Next
                oStream.writeSeqEnd()
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same layout as writeSeq for the keyed form, except that the rank is given by the
    ''' sequence key 1 or 2 instead of a numeric tag; readVariant reads that key as the struct's
    ''' type key.
    ''' </summary>
    Private Sub writeSeqHttp(oStream As Stream, ByRef vArray As Array)
        Select Case vArray.Rank
            Case 1
                oStream.writeSeqStart(UBound(vArray) + 1, "1")
                For i As Integer = 0 To UBound(vArray)
                    writeVariant(oStream, vArray(i))
                Next
                oStream.writeSeqEnd()
            Case 2
                oStream.writeSeqStart(UBound(vArray) + 1, "2")
                For i As Integer = 0 To UBound(vArray)
                    oStream.writeSeqStart(UBound(vArray, 2) + 1)
                    For j As Integer = 0 To UBound(vArray, 2)
                        writeVariant(oStream, vArray(i, j))
                    Next
                    oStream.writeSeqEnd()
                Next
                oStream.writeSeqEnd()
        End Select
    End Sub
End Module
