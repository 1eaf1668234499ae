Imports System.IO
Imports System.Reflection
Imports PriteRia
Imports Xunit

' The proxy classes of group K (KHGesellschaft ... Krankenkassengruppe) against the stand-in server.
Public Class GroupKTests
    Public Sub New()
        Verbinden("HTTP")
    End Sub

    ' A value of type t that differs from field to field (i) and from the type's default.
    Private Shared Function Wert(t As Type, i As Integer) As Object
        Select Case t
            Case GetType(Integer) : Return 100 + i
            Case GetType(Short) : Return CShort(10 + i)
            Case GetType(Byte) : Return CByte(1 + i)
            Case GetType(Single) : Return CSng(i + 0.5)
            Case GetType(Boolean) : Return True
            Case GetType(Date) : Return #1/2/2024#.AddDays(i)
        End Select
        Return "Wert" & i
    End Function

    ' The object comes from Session.CreateObject; its Record goes out through RecordSchreiben
    ' (<X>Schreiben) and comes back through RecordLesen (<X>Lesen) and Feld, every read-write property
    ' through put_/get_. ohne: the Record fields that <X>Schreiben does not carry.
    <Theory>
    <InlineData("KHGesellschaft", "vBindungen lInhausPartner lKommunikationsPartner")>
    <InlineData("KatalogDefinition", "")>
    <InlineData("KatalogEintrag", "")>
    <InlineData("KommunikationsPartner", "")>
    <InlineData("Konfiguration", "")>
    <InlineData("Krankenhaus", "Zertifikat Bindungen")>
    <InlineData("KrankenhausGruppe", "Bindungen InhausPartner KommunikationsPartner")>
    <InlineData("KrankenhausGruppe105", "")>
    <InlineData("KrankenhausGruppe302", "")>
    <InlineData("KrankenhausKontakt", "")>
    <InlineData("Krankenkasse", "Zertifikat Bindungen Adressen")>
    <InlineData("Krankenkasse105", "")>
    <InlineData("Krankenkasse302", "")>
    <InlineData("Krankenkassengruppe", "Bindungen InhausPartner KommunikationsPartner")>
    Public Sub RecordAndPropertiesGoToTheServerAndBack(klasse As String, ohne As String)
        Dim o As Object = New Session().CreateObject(klasse)
        Dim t As Type = o.GetType()
        Assert.Equal(klasse, t.Name)
        Dim rt = t.GetNestedType("Record")
        If rt IsNot Nothing Then
            Dim r As ValueType = Activator.CreateInstance(rt), fs = rt.GetFields()
            For i = 1 To fs.Length - 1
                fs(i).SetValue(r, Wert(fs(i).FieldType, i))
            Next
            o.RecordSchreiben(r)
            Dim zurück = o.RecordLesen()
            For i = 1 To fs.Length - 1
                Dim leer = If(fs(i).FieldType.IsValueType, Activator.CreateInstance(fs(i).FieldType), Nothing)
                Assert.Equal(If(ohne.Split(" "c).Contains(fs(i).Name), leer, fs(i).GetValue(r)), fs(i).GetValue(zurück))
            Next
            Assert.Equal(fs(1).GetValue(r), o.Feld(fs(1).Name))
        End If
        Dim k = 0
        For Each p In t.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If Not p.CanWrite OrElse p.GetIndexParameters().Length > 0 OrElse p.Name = "StringRef" OrElse p.Name = "NoDestroy" Then Continue For
            k += 1
            p.SetValue(o, Wert(p.PropertyType, k))
            Assert.Equal(Wert(p.PropertyType, k), p.GetValue(o))
        Next
        o.Dispose()
    End Sub
End Class
