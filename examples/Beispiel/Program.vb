Imports System.IO
Imports PriteRia

' Beispiel: plays a caller of PriteRia. Protocol and server come from the command line
' (default HTTP and localhost).
Module Program
    Sub Main(args As String())
        Dim sProtokoll As String = If(args.Length > 0, args(0), "HTTP")
        Dim sServer As String = If(args.Length > 1, args(1), "localhost")

        ' A program folder with its belveVik.ini, as an installation has one.
        Dim sOrdner As String = Path.Combine(Path.GetTempPath(), "PriteRiaBeispiel")
        Directory.CreateDirectory(sOrdner)
        File.WriteAllText(Path.Combine(sOrdner, "belveVik.ini"), "[Global]" & vbCrLf & "ServerName=" & sServer & vbCrLf)

        Dim oClient As New CorbaClient()
        oClient.InitClient(sProtokoll, sServer, sOrdner)
        Console.WriteLine("InitClient(" & sProtokoll & ", " & sServer & "): " & oClient.ProxyTyp())

        Dim oSession As New Session()
        Dim dLetztesLogin As Object = Nothing
        Console.WriteLine("SessionAnmelden(""beispiel""): " & oSession.SessionAnmelden("beispiel", "geheim", "", dLetztesLogin) & ", letztes Login: " & CStr(dLetztesLogin))
        Console.WriteLine("SessionAnmelden(""beispiel""): " & oSession.SessionAnmelden("beispiel", "geheim", "", dLetztesLogin) & ", letztes Login: " & CStr(dLetztesLogin))
        Console.WriteLine("SessionAnmelden(""""): " & oSession.SessionAnmelden("", "", "", dLetztesLogin))

        ' One object of a proxy class: written through KrankenhausSchreiben, read back through
        ' KrankenhausLesen and Feld.
        Dim oKrankenhaus As New Krankenhaus()
        Dim vNummer As Object = Nothing
        oKrankenhaus.KrankenhausSchreiben(vNummer, IK:="260100001", Name:="Beispielklinik", Ort:="Bonn")
        Dim vIK As Object = Nothing, vName As Object = Nothing, vOrt As Object = Nothing
        oKrankenhaus.KrankenhausLesen(vNummer, IK:=vIK, Name:=vName, Ort:=vOrt)
        Console.WriteLine("Krankenhaus " & CStr(vNummer) & ": " & CStr(vIK) & ", " & CStr(vName) & ", " & CStr(vOrt) & "; Feld(""Name""): " & CStr(oKrankenhaus.Feld("Name")))
        oKrankenhaus.Dispose()
        oSession.Dispose()

        oClient.Disconnect()
        Console.WriteLine("Disconnect")
    End Sub
End Module
