Imports System.IO
Imports PriteRia
Imports Xunit

' The proxy classes A-D against the stand-in server in the labelled (HTTP) form: a record written
' through <X>Schreiben (or Feld) comes back through <X>Lesen, Feld and RecordLesen; Dispose ends the
' remote object.
Public Class GroupADTests
    Public Sub New()
        Verbinden("HTTP")
    End Sub

    <Theory>
    <InlineData("AdressenPapier", Nothing), InlineData("AnsprechPartner", Nothing), InlineData("Auftrag", "Auftrag")>
    <InlineData("BSTGruppe", "BeauftragteStelleGruppe"), InlineData("BeauftragteStelle", "BeauftragteStelle")>
    <InlineData("Benutzer", "Benutzer"), InlineData("DAV", "DAV"), InlineData("DateiAnIP", "DateiAnInhausPartner")>
    <InlineData("DateiAnKP", "DateiAnKommunikationsPartner"), InlineData("DateiGruppe", "DateiGruppe")>
    <InlineData("DateiGruppenTyp", "DateiGruppenTyp"), InlineData("DateiInhausPartner", "DateiInhausPartner")>
    <InlineData("DateiKomPartner", "DateiKommunikationsPartner"), InlineData("DateiReferenzNummern", "DateiReferenzNummer")>
    <InlineData("DateiVonKP", "DateiVonKommunikationsPartner"), InlineData("Dauerauftrag", "Dauerauftrag")>
    <InlineData("DauerauftragTyp", "DauerauftragTyp"), InlineData("Drucker", "Drucker")>
    Public Sub RecordGoesToTheServerAndBack(sKlasse As String, sStamm As String)
        Dim t = GetType(DAV).Assembly.GetType("PriteRia." & sKlasse, True)
        Dim o As Object = Activator.CreateInstance(t)
        If sStamm Is Nothing Then
            o.Feld("Name") = "N-" & sKlasse
            Assert.Equal("N-" & sKlasse, o.Feld("Name"))
        Else
            ' Every argument of <X>Schreiben gets its own value; <X>Lesen must hand back each one
            ' under the same name, and the server's new Nummer comes back ByRef.
            Dim pW = t.GetMethod(sStamm & "Schreiben").GetParameters(), pL = t.GetMethod(sStamm & "Lesen").GetParameters()
            Dim aW(pW.Length - 1) As Object, aL(pL.Length - 1) As Object
            For i = 1 To aW.Length - 1 : aW(i) = "W" & i : Next
            t.GetMethod(sStamm & "Schreiben").Invoke(o, aW)
            Assert.True(aW(0) > 0)
            Assert.Equal(CInt(aW(0)), o.Nummer)
            aL(0) = aW(0)
            t.GetMethod(sStamm & "Lesen").Invoke(o, aL)
            For Each p In pW.Skip(1).Where(Function(x) pL.Any(Function(q) q.Name = x.Name))
                Assert.Equal(aW(p.Position), aL(pL.First(Function(q) q.Name = p.Name).Position))
            Next
            Assert.Equal(aW(1), o.Feld(pW(1).Name))
            ' RecordSchreiben / RecordLesen: every field both methods carry comes back as written.
            Dim r As ValueType = Activator.CreateInstance(t.GetNestedType("Record")), k = 0
            For Each f In r.GetType().GetFields()
                k += 1
                f.SetValue(r, If(f.Name = "Nummer", Convert.ChangeType(aW(0), f.FieldType), If(f.FieldType Is GetType(Object) OrElse f.FieldType Is GetType(String), "R" & k, If(f.FieldType Is GetType(Date), #1/2/2003#.AddDays(k), Convert.ChangeType(k, f.FieldType)))))
            Next
            o.RecordSchreiben(r)
            Dim rL As ValueType = o.RecordLesen()
            For Each f In r.GetType().GetFields().Where(Function(x) pW.Any(Function(q) q.Name = x.Name) AndAlso pL.Skip(1).Any(Function(q) q.Name = x.Name))
                Assert.Equal(f.GetValue(r), f.GetValue(rL))
            Next
        End If
        Dim sRef As String = o.StringRef
        o.Dispose()
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() Activator.CreateInstance(t).StringRef = sRef).Message)
    End Sub
End Class
