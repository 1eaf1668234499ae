Imports System.IO
Imports System.Runtime.InteropServices
Imports PriteRia
Imports Xunit

' ClntOrbHelper's core members (src/ClntOrbHelper.vb) through the proxies, against the stand-in
' server in the labelled (HTTP) form.
Public Class ClntOrbHelperTests
    Private Shared ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ClntOrbHelperTests")).FullName
    Private ReadOnly Client As New CorbaClient()

    Public Sub New()
        Client.Disconnect()
        Client.InitClient("HTTP", "localhost", Dir)
    End Sub

    <Fact>
    Public Sub ProxiesComeBackAsObjectsOfTheirClass()
        Dim s As Object = New SessionFactory().Create("Session")
        Assert.IsType(Of Session)(s)
        Assert.IsType(Of Ping)(s.CreateObject("Ping"))
        Dim ex = Assert.Throws(Of COMException)(Function() New SessionFactory().Create(""))
        Assert.Equal(-2146828288 + 5, ex.ErrorCode)
    End Sub

    <Fact>
    Public Sub StringRefSetOnANewProxyReachesTheSameObject()
        Dim s As New Session(), t As New Session()
        s.DialogText = "von s"
        t.StringRef = s.StringRef
        Assert.Equal("von s", t.DialogText)
    End Sub

    <Fact>
    Public Sub DisconnectEndsTheConnectionAndInitClientSetsItUpAgain()
        Client.Disconnect()
        Assert.Contains("InitClient", Assert.Throws(Of InvalidOperationException)(Function() New Session()).Message)
        ' A set-up that fails half way leaves no connection behind that would stop the next one.
        Assert.ThrowsAny(Of Exception)(Sub() Client.InitClient("HTTP", Nothing, Dir))
        Client.InitClient("HTTP", "localhost", Dir)
        Assert.True(New Session().SessionAnmelden("k", "pw", "1", Nothing))
    End Sub
End Class
