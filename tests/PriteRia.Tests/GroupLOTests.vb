Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports PriteRia
Imports Xunit

' Class group L-O: each proxy class writes its record to the stand-in server and reads
' it back through its own members, from CorbaClient.InitClient on.
Public Class GroupLOTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test case, so Verbinden("HTTP") runs again
    ''' before every test here.
    ''' </summary>
    Public Sub New()
        Verbinden("HTTP")
    End Sub

    ' A value for a field or argument, of the type its record field (or parameter) has; values
    ' differ from field to field.
    Private Shared Function Wert(name As String, t As Type, rec As Type) As Object
        ' Finds the record field of the same name, ignoring case; when rec is Nothing (no record
        ' type known), f stays Nothing and only t decides the value.
        Dim f = rec?.GetFields().FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
        ' A ByRef parameter reports a type such as String&, which would match no Case below;
        ' GetElementType turns it back into String.
        If t.IsByRef Then t = t.GetElementType()
        ' An Object parameter takes the type of its record field, so the value sent is one the
        ' record can hold.
        If t Is GetType(Object) AndAlso f IsNot Nothing Then t = f.FieldType
        Select Case t
            Case GetType(String), GetType(Object) : Return "W " & name
            Case GetType(Date) : Return #3/4/2021 5:06:07 AM#
            Case GetType(Boolean) : Return True
        End Select
        ' Numbers differ by name: "ab" gives 97 + 98 = 195, Mod 30000 keeps 195, + 1 gives 196,
        ' converted to t. Mod 30000 keeps the value inside Short's range, and + 1 keeps it from
        ' being 0, the default.
        Return Convert.ChangeType(name.Sum(Function(c) AscW(c)) Mod 30000 + 1, t)
    End Function

    ' Lesen with every argument empty; gives the arguments as read, by name.
    Private Shared Function LesenAlle(o As Object, m As MethodInfo) As Dictionary(Of String, Object)
        ' One empty slot per parameter; Invoke copies ByRef results back into this array, so after
        ' the call it holds what was read.
        Dim a(m.GetParameters().Length - 1) As Object
        m.Invoke(o, a)
        ' Keys ignore case so they match the record's field names as well as the parameter names
        ' of <X>Schreiben.
        Return m.GetParameters().ToDictionary(Function(p) p.Name, Function(p) a(p.Position), StringComparer.OrdinalIgnoreCase)
    End Function

    <Theory>
    <InlineData("LEAbrSchluessel"), InlineData("LeistungsKatalog302"), InlineData("Leistungserbringer"), InlineData("Leistungserbringer105"), InlineData("Leistungserbringer302")>
    <InlineData("Meldung"), InlineData("Modul"), InlineData("Nachricht"), InlineData("NachrichtenGruppenTyp"), InlineData("NachrichtenTyp"), InlineData("NachrichtenTypVariante")>
    <InlineData("NachrichtenZusatz105"), InlineData("NachrichtenZusatz115f"), InlineData("NachrichtenZusatz295"), InlineData("NachrichtenZusatz300"), InlineData("NachrichtenZusatz302")>
    <InlineData("NachrichtenZusatzASV"), InlineData("NachrichtenZusatzDICM"), InlineData("NachrichtenZusatzQS"), InlineData("NummernkreisTyp"), InlineData("OP301Codes")>
    <InlineData("OP301Gruppen"), InlineData("OP301Kapitel"), InlineData("ObjektGruppe"), InlineData("ObjektTyp")>
    Public Sub RecordGoesToTheServerAndComesBack(klasse As String)
        ' With True, a class name not in the assembly fails the case at once instead of giving
        ' Nothing.
        Dim t = GetType(Session).Assembly.GetType("PriteRia." & klasse, True)
        Dim ms = t.GetMethods()
        ' Single throws unless the class has exactly one <X>Schreiben besides RecordSchreiben.
        Dim schreiben = ms.Single(Function(m) m.Name.EndsWith("Schreiben") AndAlso m.Name <> "RecordSchreiben")
        Dim lesen = ms.Single(Function(m) m.Name = schreiben.Name.Replace("Schreiben", "Lesen"))
        ' SingleOrDefault: a class without RecordLesen leaves rec as Nothing and skips the record
        ' part below.
        Dim recLesen = ms.SingleOrDefault(Function(m) m.Name = "RecordLesen")
        Dim rec = recLesen?.ReturnType
        Dim o As Object = Activator.CreateInstance(t)

        ' <X>Schreiben, then <X>Lesen: every field comes back under its own name.
        Dim a = schreiben.GetParameters().Select(Function(p) Wert(p.Name, p.ParameterType, rec)).ToArray()
        schreiben.Invoke(o, a)
        ' Built from a after the call, so a ByRef value the call changed is the one expected.
        Dim geschrieben = schreiben.GetParameters().ToDictionary(Function(p) p.Name, Function(p) a(p.Position), StringComparer.OrdinalIgnoreCase)
        Dim gelesen = LesenAlle(o, lesen)
        ' Only names both methods share are compared; CStr compares as text, so a number that
        ' comes back as another numeric type still matches.
        For Each k In geschrieben.Keys.Where(AddressOf gelesen.ContainsKey)
            Assert.Equal(CStr(geschrieben(k)), CStr(gelesen(k)))
        Next

        ' RecordLesen holds what was written; RecordSchreiben writes it to an object made by the session.
        If rec IsNot Nothing Then
            Dim r = recLesen.Invoke(o, Nothing)
            Dim felder = rec.GetFields().Where(Function(f) geschrieben.ContainsKey(f.Name) AndAlso gelesen.ContainsKey(f.Name)).ToList()
            ' Guards against the loop passing with nothing to compare.
            Assert.NotEmpty(felder)
            For Each f In felder
                Assert.Equal(CStr(geschrieben(f.Name)), CStr(f.GetValue(r)))
            Next
            Dim o2 As Object = New Session().CreateObject(klasse)
            Assert.IsType(t, o2)
            ' The second object gets only the record, so its <X>Lesen shows that the record alone
            ' carries every field.
            t.GetMethod("RecordSchreiben").Invoke(o2, {r})
            Dim gelesen2 = LesenAlle(o2, lesen)
            For Each f In felder.Where(Function(x) gelesen2.ContainsKey(x.Name))
                Assert.Equal(CStr(geschrieben(f.Name)), CStr(gelesen2(f.Name)))
            Next
            o2.Dispose()
        End If

        ' A property and Feld: put_ / get_ of the same name.
        Dim p1 = t.GetProperties().First(Function(p) p.CanWrite AndAlso p.GetIndexParameters().Length = 0 AndAlso p.Name <> "StringRef" AndAlso p.Name <> "NoDestroy")
        Dim v = Wert(p1.Name, p1.PropertyType, Nothing)
        p1.SetValue(o, v)
        Assert.Equal(CStr(v), CStr(p1.GetValue(o)))
        o.Feld("Probe") = klasse
        Assert.Equal(klasse, o.Feld("Probe"))

        ' Dispose removes the object from the server.
        Dim sRef As String = o.StringRef
        o.Dispose()
        ' A new instance given the old reference through the StringRef setter must fail, and the
        ' error text must name OBJECT_NOT_EXIST.
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() CallByName(Activator.CreateInstance(t), "StringRef", CallType.Let, sRef)).Message)
    End Sub

    <Fact>
    Public Sub LizenzAsksTheServerAndTakesItsAnswer()
        Dim l As New Lizenz()
        Assert.False(l.IsLizenz("X", "260100000", True))
        ' The default indexed member, called with three arguments, must also answer False.
        Assert.False(l("260100000", True, 1))
        Assert.Equal("", l.Version)
        l.Dispose()
    End Sub

    <Fact>
    Public Sub NummernkreisDrawsThroughTheServer()
        Dim n As New Nummernkreis()
        n.OpenNummernkreis("Fall")
        Assert.Equal(0, n.NummerZiehen())
        n.CloseNummernkreis()
        n.Dispose()
    End Sub
End Class
