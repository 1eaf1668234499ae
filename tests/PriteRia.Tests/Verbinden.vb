Imports System.IO
Imports PriteRia

' CorbaClient.InitClient sets up one ORB for the whole process and keeps the protocol of the first
' call, so each test of the proxy classes ends what a test before it set up and connects anew.
Friend Module Verbindung
    Friend Sub Verbinden(sProtokoll As String)
        Dim oClient As New CorbaClient()
        oClient.Disconnect()
        oClient.InitClient(sProtokoll, "localhost", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "PriteRiaTests")).FullName)
    End Sub
End Module
