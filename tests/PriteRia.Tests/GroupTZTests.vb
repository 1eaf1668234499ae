Imports System.IO
Imports System.Reflection
Imports PriteRia
Imports Xunit

' Class group T-Z: each proxy class writes its record to the stand-in server and reads
' it back through its own members, from CorbaClient.InitClient on.
Public Class GroupTZTests

    Public Sub New()
        Verbinden("HTTP")
    End Sub

    ' A value of type t (or of the type of the record field of that name), differing by name.
    Private Shared Function Wert(name As String, t As Type, rec As Type) As Object
        Dim f = rec?.GetFields().FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
        If t.IsByRef Then t = t.GetElementType()
        If t Is GetType(Object) AndAlso f IsNot Nothing Then t = f.FieldType
        Select Case t
            Case GetType(String), GetType(Object) : Return "W " & name
            Case GetType(Date) : Return #3/4/2021 5:06:07 AM#
            Case GetType(Boolean) : Return True
        End Select
        Return Convert.ChangeType(name.Sum(Function(c) AscW(c)) Mod 30000 + 1, t)
    End Function

    ' <X>Lesen with every argument empty: the arguments as read, by name.
    Private Shared Function Lesen(o As Object, m As MethodInfo) As Dictionary(Of String, Object)
        Dim a(m.GetParameters().Length - 1) As Object
        m.Invoke(o, a)
        Return m.GetParameters().ToDictionary(Function(p) p.Name, Function(p) a(p.Position), StringComparer.OrdinalIgnoreCase)
    End Function

    <Theory>
    <InlineData("TrustCenter", "TrustCenter"), InlineData("VerarbeitungsRegel", Nothing), InlineData("VerarbeitungsStatus", "VerarbeitungsStatus")>
    <InlineData("Verbindung", "Verbindung"), InlineData("Verfahren", "Verfahren"), InlineData("VerfahrenTyp", "VerfahrenTyp")>
    <InlineData("VerfahrensKennung", "VerfahrensKennung"), InlineData("VersandEinheitsTyp", "GesetzesVorlage")>
    <InlineData("Verschluesselung", "Verschlüsselung"), InlineData("Vorgabe", "Vorgabe"), InlineData("Vorsystem", "Vorsystem")>
    <InlineData("Wartungseintrag", "Wartungseintrag"), InlineData("Zeichencode", "Zeichencode"), InlineData("Zertifikat", "Zertifikat")>
    <InlineData("ZertifikatRequest", "ZertifikatRequest")>
    Public Sub RecordGoesToTheServerAndComesBack(klasse As String, stamm As String)
        Dim t = GetType(Session).Assembly.GetType("PriteRia." & klasse, True)
        Dim rec = t.GetNestedType("Record")
        Dim o As Object = Activator.CreateInstance(t)

        If stamm IsNot Nothing Then
            ' <X>Schreiben, then <X>Lesen: every field comes back under its own name; an empty
            ' Nummer gets the server's next number.
            Dim mW = t.GetMethod(stamm & "Schreiben"), mL = t.GetMethod(stamm & "Lesen")
            Dim a = mW.GetParameters().Select(Function(p) If(p.Name = "Nummer", Nothing, Wert(p.Name, p.ParameterType, rec))).ToArray()
            mW.Invoke(o, a)
            Dim geschrieben = mW.GetParameters().ToDictionary(Function(p) p.Name, Function(p) a(p.Position), StringComparer.OrdinalIgnoreCase)
            If geschrieben.ContainsKey("Nummer") Then Assert.True(geschrieben("Nummer") > 0)
            Dim gelesen = Lesen(o, mL)
            Dim namen = geschrieben.Keys.Where(AddressOf gelesen.ContainsKey).ToList()
            Assert.True(namen.Count >= mW.GetParameters().Length - 1)
            For Each k In namen
                Assert.Equal(CStr(geschrieben(k)), CStr(gelesen(k)))
            Next

            ' RecordLesen holds what was written; RecordSchreiben writes it to an object the session makes.
            Dim r = o.RecordLesen()
            For Each k In namen
                Assert.Equal(CStr(geschrieben(k)), CStr(rec.GetField(k).GetValue(r)))
            Next
            Dim o2 As Object = New Session().CreateObject(klasse)
            Assert.IsType(t, o2)
            o2.RecordSchreiben(r)
            Dim gelesen2 = Lesen(o2, mL)
            For Each k In namen.Where(Function(x) x <> "Nummer")
                Assert.Equal(CStr(geschrieben(k)), CStr(gelesen2(k)))
            Next
            o2.Dispose()
        End If

        ' Every property: put_<Name>, then get_<Name>; Feld: put_Feld, then get_Feld.
        For Each p In t.GetProperties().Where(Function(x) x.CanWrite AndAlso x.GetIndexParameters().Length = 0 AndAlso x.Name <> "StringRef" AndAlso x.Name <> "NoDestroy")
            Dim v = Wert(p.Name, p.PropertyType, Nothing)
            p.SetValue(o, v)
            Assert.Equal(CStr(v), CStr(p.GetValue(o)))
        Next
        o.Feld("Probe") = klasse
        Assert.Equal(klasse, o.Feld("Probe"))

        ' Dispose removes the object from the server.
        Dim sRef As String = o.StringRef
        o.Dispose()
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() CallByName(Activator.CreateInstance(t), "StringRef", CallType.Let, sRef)).Message)
    End Sub

    <Fact>
    Public Sub TexteSendsTheTextNumberAndTakesItBack()
        Dim t As Object = New Session().CreateObject("Texte")
        Assert.IsType(Of Texte)(t)
        Dim n As Integer = 7
        Assert.Null(t.TextSchreiben(n, "Zeile 1"))
        Assert.Null(t.TextAnhängen(n, "Zeile 2"))
        Assert.Equal(7, n)
        Assert.Null(t.TextLesen(n))
        Dim sRef As String = t.StringRef
        t.Dispose()
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() CallByName(New Texte(), "StringRef", CallType.Let, sRef)).Message)
    End Sub
End Class
