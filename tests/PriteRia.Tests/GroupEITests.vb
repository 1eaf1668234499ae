Imports System.IO
Imports PriteRia
Imports Xunit

' Class group E-I against the stand-in server, as a caller uses each proxy: made by
' Session.CreateObject (ClntOrbHelper.ObjectIn), its record written and read back, Dispose.
Public Class GroupEITests
    Private Shared Function Anmelden() As Session
        Verbinden("HTTP")
        Return New Session()
    End Function

    Public Shared ReadOnly Property Klassen As IEnumerable(Of Object()) =
        ("EMail EinstellungsTyp EntgeltCodes EntgeltGruppen EntgeltKapitel Etiketten FallKH FallKK Fehler GesetzesVorlage ICD10Codes " &
         "ICD10Gruppen ICD10Kapitel ICD10MorbL ICD10MortL1 ICD10MortL1Grp ICD10MortL2 ICD10MortL3 ICD10MortL3Grp ICD10MortL4 ImportProtokoll InhausPartner").
        Split(" "c).Select(Function(k) New Object() {k})

    ' Every field of the Record goes out through <X>Schreiben (RecordSchreiben) with its own value and
    ' must be stored under its own name (Feld) and come back in its own place through <X>Lesen
    ' (RecordLesen); a field <X>Schreiben does not send must come back empty. Nummer comes from the
    ' server. Booleans stay False: FallKHSchreiben sends ModifikationsDatumErhalten, FallKHLesen does
    ' not read it.
    <Theory, MemberData(NameOf(Klassen))>
    Public Sub RecordGoesOutAndComesBackUnderItsNames(klasse As String)
        Dim o As Object = Anmelden().CreateObject(klasse)
        Dim t As Type = o.GetType().GetNestedType("Record"), w As ValueType = Activator.CreateInstance(t), i = 0
        For Each f In t.GetFields()
            i += 1
            If f.Name = "Nummer" OrElse f.FieldType Is GetType(Boolean) Then Continue For
            f.SetValue(w, If(f.FieldType Is GetType(Integer), 100 + i, If(f.FieldType Is GetType(Date), #1/1/2020#.AddDays(i), CObj(f.Name & i))))
        Next
        o.RecordSchreiben(w)
        Dim r = o.RecordLesen(), leer = Activator.CreateInstance(t), s = Function(x As Object) Convert.ToString(x)
        For Each f In t.GetFields()
            Dim gespeichert = o.Feld(f.Name)
            If gespeichert Is Nothing Then
                Assert.Equal(s(f.GetValue(leer)), s(f.GetValue(r)))
            Else
                Dim gesendet = If(f.Name = "Nummer", gespeichert, f.GetValue(w))
                Assert.Equal(s(gesendet), s(gespeichert))
                Assert.Equal(s(gesendet), s(f.GetValue(r)))
            End If
        Next
        o.Dispose()
    End Sub

    ' doEinlesen hands the ByRef DateiNummer back; AusgabeFormat is kept by put_/get_.
    <Fact>
    Public Sub EinlesenSendsDoEinlesenAndKeepsAusgabeFormat()
        Dim e As Einlesen = Anmelden().CreateObject("Einlesen"), nr As Object = 7
        e.AusgabeFormat = "XML"
        Assert.Null(e.Einlesen("301", "260100000", True, False, "Datei", nr, "Name"))
        Assert.Equal(7, nr)
        Assert.Equal("XML", e.AusgabeFormat)
        e.Dispose()
    End Sub

    ' DateiLesenBin hands the ByRef byte array back.
    <Fact>
    Public Sub VerzeichnisHandsBackTheBytesOfDateiLesenBin()
        Dim v As Verzeichnis = Anmelden().CreateObject("Verzeichnis"), d As Array = New Byte() {1, 2, 3}
        v.init("C:\", "*.*")
        v.DateiLesenBin("a.bin", d, 0, 3)
        Assert.Equal(New Byte() {1, 2, 3}, d)
        v.Dispose()
    End Sub
End Class
