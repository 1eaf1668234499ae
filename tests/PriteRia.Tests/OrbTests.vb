Imports System.IO
Imports PriteRia
Imports Xunit

' The stand-in ORB (stubs/IDB.Orb) through PriteRia's own code, in both forms: "CORBA" (binary)
' and "HTTP" (labelled).
Public Class OrbTests
    ' Sent value, value handed back as sent into the ByRef argument, value read back from the
    ' server's store (read without a value of the caller to steer it).
    Public Shared Iterator Function Werte() As IEnumerable(Of Object())
        ' A 2×2 array with mixed element types, one of them Nothing.
        Dim m(1, 1) As Object
        m(0, 0) = 1 : m(0, 1) = "a" : m(1, 0) = 2.5 : m(1, 1) = Nothing
        For Each p In {"CORBA", "HTTP"}
            Dim h = p = "HTTP"
            For Each v In New Object() {Nothing, 70000, 2.25, #5/6/2024 7:08:09 AM#, "äb", True, 42.5D, New Object() {1, "a", New Object() {True}}, m, GetType(Session)}
                ' These values come back unchanged in both forms and both places.
                Yield {p, v, v, v}
            Next
            ' DBNull goes out, but Nothing comes back in both places.
            Yield {p, DBNull.Value, Nothing, Nothing}
            ' In the labelled form the stored Short comes back as Integer -3; only the ByRef copy
            ' keeps Short.
            Yield {p, CShort(-3), CShort(-3), If(h, CObj(-3), CShort(-3))}
            Yield {p, 1.5F, 1.5F, If(h, CObj(1.5), 1.5F)}
            ' In the labelled form the Byte comes back as Integer 200 even through the ByRef
            ' argument.
            Yield {p, CByte(200), If(h, CObj(200), CByte(200)), If(h, CObj(200), CByte(200))}
            ' In the binary form the stored 42D comes back as Integer 42, since it is whole and
            ' inside the 32-bit range.
            Yield {p, 42D, 42D, If(h, CObj(42D), 42)}
            ' The binary form hands a byte array back as an Object array of Bytes.
            Yield {p, New Byte() {1, 255}, If(h, New Byte() {1, 255}, New Object() {CByte(1), CByte(255)}), If(h, New Byte() {1, 255}, New Object() {CByte(1), CByte(255)})}
        Next
        ' Whole, but past the 32-bit range: goes as a decimal, not as Integer tag 3.
        Yield {"CORBA", 3000000000D, 3000000000D, 3000000000D}
    End Function

    Private Shared Sub Gleich(erwartet As Object, wert As Object)
        If TypeOf erwartet Is PCSObject Then
            ' Proxies are compared by their StringRef rather than as objects.
            Assert.Equal(erwartet.StringRef, wert.StringRef)
            Return
        End If
        ' IsType demands the exact type, so Integer -3 fails where Short -3 is expected even
        ' though the values are equal.
        If erwartet IsNot Nothing Then Assert.IsType(erwartet.GetType(), wert)
        Assert.Equal(erwartet, wert)
    End Sub

    <Theory, MemberData(NameOf(Werte))>
    Public Sub VariantsGoOutAndComeBack(p As String, wert As Object, zurueck As Object, gespeichert As Object)
        Verbinden(p)
        Dim s As New Session()
        ' The GetType(Session) marker is replaced here, after Verbinden(p), by a live Session that
        ' is expected in all three places.
        If wert Is GetType(Session) Then
            wert = New Session()
            zurueck = wert
            gespeichert = wert
        End If
        Dim v As Object = wert
        s.DateiAbholen("1", "Name", v)
        Gleich(zurueck, v)
        s.BenutzerEinstellung("exe") = wert
        Gleich(gespeichert, s.BenutzerEinstellung("exe"))
    End Sub

    <Theory, InlineData("CORBA"), InlineData("HTTP")>
    Public Sub UnionVariantsComeBack(p As String)
        Verbinden(p)
        Dim u(3) As PCSVBVariant, seq As New PCSVBVariantSeq()
        For i = 0 To 3
            u(i) = New PCSVBVariant()
        Next
        u(0).set_datValue(New PCSDate With {.dummy = 45000.5})
        u(1).set_errValue(New PCSError With {.dummy = 448})
        u(2).set_strValue("x")
        ' setItems takes the first three unions; u(3) then holds that sequence as its array arm,
        ' so the sequence is nested inside one of its own members' neighbours.
        seq.setItems(u, 3)
        u(3).set_ar1Value(seq)
        ' A raw Echo request on the session's reference: the arguments go out exactly as written
        ' below.
        Dim r = IDB.Orb.Orb.defaultOrb.stringToObject(New Session().StringRef).Request("Echo")
        For Each x In u
            x.writeMe(r.InArg)
        Next
        seq.writeMe(r.InArg, 0)
        r.InArg.writeString("y")
        Assert.False(r.invokeReqst())
        ' The reply is read in the order written: four variants, the sequence, then the string.
        r.OutRes.readStructStart("_a")
        Dim b(3) As PCSVBVariant
        For i = 0 To 3
            b(i) = New PCSVBVariant()
            b(i).initByRead(r.OutRes)
        Next
        Dim s As New PCSVBVariantSeq()
        s.initByRead(r.OutRes, 0)
        Assert.Equal({3, CObj("y")}, {s.Length, r.OutRes.readString(0, "")})
        Assert.Equal(45000.5, b(0).get_datValue().dummy)
        Assert.Equal(448, b(1).get_errValue().dummy)
        Dim a = b(3).get_ar1Value()
        Assert.Equal(3, a.Length)
        Assert.Equal({45000.5, 448, CObj("x")}, {a.Item(0).get_datValue().dummy, a.Item(1).get_errValue().dummy, a.Item(2).get_strValue()})
    End Sub

    <Fact>
    Public Sub TypeCodesAreKeptByIdAndAnysHandBackWhatWasInserted()
        Verbinden("CORBA")
        ' The same instance both times shows the TypeCode is created once and then kept.
        Assert.Same(PCSVBVariant.TypeCode(), PCSVBVariant.TypeCode())
        Dim e = PCSVBException.extractFromAny(PCSVBException.cloneAsAny(New PCSVBException("") With {.number = 7, .p_description = "d", .Source = "s"}))
        Assert.Equal({CObj(7), "d", "s"}, {e.number, e.p_description, e.Source})
    End Sub

    <Fact>
    Public Sub TraceFileGetsInitWithProxiesRequestsAndErrors()
        Dim traceDir = Path.Combine(Path.GetTempPath(), "CorbaTrace")
        File.WriteAllText(Path.Combine(Ordner, "belveVik.ini"), "[HTTP]" & vbCrLf & "proxy1=host:8080" & vbCrLf)
        ' Remembers whether the trace directory already existed, so Finally deletes it only if
        ' this test made it.
        Dim vorher = Directory.Exists(traceDir)
        Directory.CreateDirectory(traceDir)
        Try
            Verbinden("HTTP")
            ' An empty class name must fail, which writes the error line into the trace.
            Assert.ThrowsAny(Of Exception)(Sub() Call New Session().CreateObject(""))
            Dim t = File.ReadAllText(Path.Combine(traceDir, Process.GetCurrentProcess().Id & ".txt"))
            ' (?s) lets the rest of the pattern span lines; the order required is init with the
            ' proxy, NewSession, CreateObject, then the error.
            Assert.Matches("init .*http=True.*proxy1:host:8080(?s).*request SessionFactory NewSession.*request \S+ CreateObject.*error", t)
        Finally
            ' Runs even when an assertion fails, so later tests do not find this connection still
            ' open.
            Call New CorbaClient().Disconnect()
            If Not vorher Then Directory.Delete(traceDir, True)
            File.Delete(Path.Combine(Ordner, "belveVik.ini"))
        End Try
    End Sub
End Class
