Imports System.IO
Imports System.Reflection
Imports PriteRia
Imports Xunit

' The proxy classes of group P-S through the stand-in server, as a caller uses them: New X(),
' <X>Schreiben, <X>Lesen, RecordLesen / RecordSchreiben, properties, Feld, Dispose.
Public Class GroupPSTests
    Public Sub New()
        Verbinden("HTTP")
    End Sub

    Public Shared Iterator Function Klassen() As IEnumerable(Of Object())
        For Each n In {"Positionsnummern", "ProduktionsAufnahme", "Protokoll", "Prozesse", "Pruefverfahren", "QSModul", "RechenZentrum",
                       "ReferenzFeldTyp", "ReferenzObjektTyp", "RegelnFachverfahren", "ResponderLogin", "SchluesselVerzeichnis", "SegmentFeldTyp",
                       "SegmentGruppenTyp", "SegmentGruppenTypVar", "SegmentTyp", "SegmentTypVariante", "Service", "StrukturTabelle"}
            Yield {n}
        Next
    End Function

    ' A value of type t (Object: a string) that differs for each i.
    Private Shared Function Wert(t As Type, i As Integer) As Object
        Select Case If(t, GetType(Object))
            Case GetType(Boolean) : Return i Mod 2 = 0
            Case GetType(Date) : Return #1/2/2020#.AddDays(i)
            Case GetType(String), GetType(Object) : Return "w" & i
            Case Else : Return Convert.ChangeType(i Mod 100 + 1, t)
        End Select
    End Function

    ' Numbers compare by value: the labelled form hands a Byte or Short back as Integer.
    Private Shared Sub Gleich(erwartet As Object, wert As Object)
        If TypeOf erwartet Is ValueType AndAlso Not TypeOf erwartet Is Boolean AndAlso Not TypeOf erwartet Is Date Then
            Assert.Equal(CDbl(erwartet), CDbl(wert))
        Else
            Assert.Equal(erwartet, wert)
        End If
    End Sub

    <Theory, MemberData(NameOf(Klassen))>
    Public Sub RecordGoesToTheServerAndBack(klasse As String)
        Dim t = GetType(CorbaClient).Assembly.GetType("PriteRia." & klasse, True)
        Dim o As Object = Activator.CreateInstance(t), rec = t.GetNestedType("Record")
        Dim feldTyp = Function(n As String) If(rec Is Nothing, Nothing, rec.GetField(n)?.FieldType)
        Dim schreiben = t.GetMethods().FirstOrDefault(Function(m) m.Name.EndsWith("Schreiben") AndAlso m.Name <> "RecordSchreiben")
        If schreiben IsNot Nothing Then
            ' Every field written by <X>Schreiben (or, where it writes none, by Feld) comes back under
            ' its name through <X>Lesen and RecordLesen; RecordSchreiben writes under the same names.
            Dim ps = schreiben.GetParameters(), w = ps.Select(Function(p, i) Wert(feldTyp(p.Name), i)).ToArray()
            Dim ls = t.GetMethod(schreiben.Name.Replace("Schreiben", "Lesen")).GetParameters()
            schreiben.Invoke(o, w)
            Dim soll = ps.ToDictionary(Function(p) p.Name, Function(p) w(p.Position))
            For Each p In ls.Where(Function(x) Not soll.ContainsKey(x.Name))
                soll(p.Name) = Wert(feldTyp(p.Name), 90 + p.Position)
                o.Feld(p.Name) = soll(p.Name)
            Next
            Dim r(ls.Length - 1) As Object
            CType(ls(0).Member, MethodInfo).Invoke(o, r)
            Array.ForEach(ls, Sub(p) Gleich(soll(p.Name), r(p.Position)))
            If rec IsNot Nothing Then
                Dim gelesen = t.GetMethod("RecordLesen").Invoke(o, Nothing)
                Array.ForEach(rec.GetFields(), Sub(f) Gleich(soll(f.Name), f.GetValue(gelesen)))
                Dim felder = rec.GetFields().Where(Function(f) ps.Any(Function(y) y.Name = f.Name)).ToList()
                Dim neu As ValueType = Activator.CreateInstance(rec)
                felder.ForEach(Sub(f) f.SetValue(neu, Wert(f.FieldType, felder.IndexOf(f) + 50)))
                t.GetMethod("RecordSchreiben").Invoke(o, {neu})
                gelesen = t.GetMethod("RecordLesen").Invoke(o, Nothing)
                felder.ForEach(Sub(f) Assert.Equal(f.GetValue(neu), f.GetValue(gelesen)))
            End If
        End If
        ' Every read-write property keeps what is put, Feld too.
        Dim props = t.GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(p) p.GetIndexParameters().Length = 0 AndAlso p.Name <> "StringRef" AndAlso p.Name <> "NoDestroy").ToList()
        For Each p In props.Where(Function(x) x.CanWrite)
            Dim v = Wert(p.PropertyType, props.IndexOf(p))
            p.SetValue(o, v)
            Assert.Equal(v, p.GetValue(o))
        Next
        If t.GetProperty("Feld") IsNot Nothing Then
            o.Feld("Probe") = klasse
            Assert.Equal(klasse, o.Feld("Probe"))
        Else
            ' StrukturTabelle has only read-only properties: each reads the field of its name.
            Assert.Null(props(0).GetValue(o))
            Dim feld As New Protokoll()
            feld.setObjRef(o.getObjRef(), False)
            For Each p In props
                feld.Feld(p.Name.Replace("ü", "ue")) = p.Name
                Assert.Equal(p.Name, p.GetValue(o))
            Next
        End If
        ' Dispose destroys the remote object: its reference no longer narrows.
        Dim sRef As String = o.StringRef
        Dim zweites As Object = Activator.CreateInstance(t)
        zweites.StringRef = sRef
        o.Dispose()
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() zweites.StringRef = sRef).Message)
    End Sub
End Class
