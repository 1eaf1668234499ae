Imports System.IO
Imports PriteRia
Imports Xunit

' CorbaClient.InitClient's ini files, read and written through the kernel32 stand-in (stubs/kernel32):
' proxies from [HTTP] of belveVik.ini, the server from [PCS] of stunnel/stunnel.conf.
Public Class IniTests
    Implements IDisposable

    Private ReadOnly Client As New CorbaClient()
    ''' <summary>
    ''' A Guid-named directory per test keeps each test's ini files apart; Dispose deletes it with
    ''' everything in it.
    ''' </summary>
    Private ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "IniTests", Guid.NewGuid().ToString())).FullName
    Private ReadOnly Ini As String = Path.Combine(Dir, "belveVik.ini")
    ''' <summary>
    ''' One trace file per process id, shared by every test in the run; Init therefore reads only
    ''' what a single call appends.
    ''' </summary>
    Private ReadOnly TraceFile As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "CorbaTrace")).FullName, Process.GetCurrentProcess().Id & ".txt")

    Public Sub New()
        Client.Disconnect()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Client.Disconnect()
        Directory.Delete(Dir, True)
    End Sub

    ' Runs InitClient and gives what it wrote to the trace file.
    Private Function Init(protokoll As String, server As String) As String
        ' Length before the call, or 0 when there is no trace file yet; seeking to it leaves only
        ' this call's lines.
        Dim lBefore As Long = If(File.Exists(TraceFile), New FileInfo(TraceFile).Length, 0)
        Client.InitClient(protokoll, server, Dir)
        Using r As New StreamReader(TraceFile)
            r.BaseStream.Seek(lBefore, SeekOrigin.Begin)
            Return r.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub ProxiesComeFromTheHttpSectionWithoutCommentsAndKeysNotStartingWithALetter()
        ' The comment after ";" must be dropped and "2nd" skipped because it does not start with a
        ' letter.
        File.WriteAllText(Ini, "[HTTP]" & vbCrLf & "proxy1 = host:8080 ; office" & vbCrLf & "2nd=x" & vbCrLf)
        Assert.Contains("proxies=proxy1:host:8080" & Environment.NewLine, Init("HTTP", "srv"))
    End Sub

    <Fact>
    Public Sub ALocalStunnelServerIsReadFromStunnelConfAndWrittenBack()
        Directory.CreateDirectory(Path.Combine(Dir, "stunnel"))
        File.WriteAllText(Path.Combine(Dir, "stunnel", "stunnel.conf"), "[PCS]" & vbLf & "accept = 127.0.0.1:1905" & vbLf & "connect = localhost:7000" & vbLf)
        File.WriteAllText(Ini, "[Global]" & vbCrLf & "ServerName=127.0.0.1" & vbCrLf)
        Assert.Contains("localhost:7000", Init("CORBA", "127.0.0.1"))
        ' The ini gets ServerName from the connect line in [Global] and again in a new [User.<user
        ' name>] section.
        Assert.Equal({"[Global]", "ServerName=localhost:7000", "[User." & Environment.UserName & "]", "ServerName=localhost:7000"}, File.ReadAllLines(Ini))
    End Sub

    <Fact>
    Public Sub AValueLongerThanTheFirstBufferComesBackWhole()
        ' 300 "h" plus ":8080" make a 305-character value.
        Dim sProxy As String = New String("h"c, 300) & ":8080"
        File.WriteAllText(Ini, "[HTTP]" & vbCrLf & "proxy1=" & sProxy & vbCrLf)
        Assert.Contains("proxies=proxy1:" & sProxy & Environment.NewLine, Init("HTTP", "srv"))
    End Sub

    <Fact>
    Public Sub AMissingIniGivesNoProxies()
        ' No ini is written, so the proxies line is empty.
        Assert.Contains("proxies=" & Environment.NewLine, Init("HTTP", "srv"))
    End Sub
End Class
