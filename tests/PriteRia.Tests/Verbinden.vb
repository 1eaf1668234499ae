Imports System.IO
Imports PriteRia

' CorbaClient.InitClient sets up one ORB for the whole process and keeps the protocol of the first
' call, so each test of the proxy classes ends what a test before it set up and connects anew.
Friend Module Verbindung
    ' The tests' program folder (ProgrammVerzeichnis).
    Friend ReadOnly Ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "PriteRiaTests")).FullName

    Friend Sub Verbinden(sProtokoll As String)
        Dim oClient As New CorbaClient()
        oClient.Disconnect()
        oClient.InitClient(sProtokoll, "localhost", Ordner)
    End Sub
End Module
