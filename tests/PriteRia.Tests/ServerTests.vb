Imports System.IO
Imports System.Runtime.InteropServices
Imports PriteRia
Imports Xunit

' The stand-in back-end server (stubs/IDB.Orb/Server.vb), reached through PriteRia's own classes
' in both forms: "CORBA" (binary) and "HTTP" (labelled).
Public Class ServerTests
    ''' <summary>
    ''' CreateDirectory returns the existing folder too, so every run shares one temp folder for
    ''' this class.
    ''' </summary>
    Private Shared ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ServerTests")).FullName

    <Theory, InlineData("CORBA"), InlineData("HTTP")>
    Public Sub SignInGivesThePreviousSignInOfTheKennung(p As String)
        Verbinden(p)
        Dim s As New Session(), d As Object = Nothing, k = Guid.NewGuid().ToString()
        ' An empty first argument must make the sign-in fail before a fresh one succeeds.
        Assert.False(s.SessionAnmelden("", "pw", "1", d))
        ' Taken one second back so the time reported by the second sign-in must lie between this
        ' moment and now.
        Dim before = Now.AddSeconds(-1)
        Assert.True(s.SessionAnmelden(k, "pw", "1", d))
        ' A new GUID has no earlier sign-in, so d stays Nothing.
        Assert.Null(d)
        Assert.True(s.SessionAnmelden(k, "pw", "1", d))
        Assert.InRange(CDate(d), before, Now)
    End Sub

    <Theory, InlineData("CORBA"), InlineData("HTTP")>
    Public Sub ModulesComeFromTheModulesFolder(p As String)
        Verbinden(p)
        Dim f = Path.Combine(Dir, "Modul.txt")
        File.WriteAllText(f, "Inhalt " & p)
        ' Set for the whole process, so later tests see this folder too.
        Environment.SetEnvironmentVariable("PRITERIA_MODULES", Dir)
        Dim s As New Session()
        Assert.Equal("Inhalt " & p, s.ModuleData("Modul.txt"))
        ' Allows one second below the file's write time.
        Assert.InRange(s.ModuleTime("Modul.txt"), File.GetLastWriteTime(f).AddSeconds(-1), File.GetLastWriteTime(f))
        Dim ex = Assert.Throws(Of COMException)(Sub() s.ModuleTime("Fehlt.txt"))
        ' Expects -2146828288 + 53 = -2146828235 for a missing module.
        Assert.Equal(-2146828288 + 53, ex.ErrorCode)
    End Sub

    <Theory, InlineData("CORBA"), InlineData("HTTP")>
    Public Sub FieldsAreKeptButLicenceQuestionsStayFalse(p As String)
        Verbinden(p)
        Dim s As New Session()
        s.DialogText = "Hallo " & p
        s.LizenzErmitteln()
        Assert.Equal("Hallo " & p, s.DialogText)
        Assert.False(s.IsLizenz("X", "260100000", True))
        ' Calls Session's default property with three arguments.
        Assert.False(s("260100000", True, 1))
        Assert.False(s.IsGVLizenz(True, 1))
        Assert.Null(s.Lizenzen)
    End Sub

    <Theory, InlineData("CORBA"), InlineData("HTTP")>
    Public Sub ObjectsNeedAClassAndAreGoneAfterDispose(p As String)
        Verbinden(p)
        Dim s As New Session(), t As New Session()
        ' An empty class name must throw with ErrorCode -2146828288 + 5 = -2146828283.
        Assert.Equal(-2146828288 + 5, Assert.Throws(Of COMException)(Sub() s.CreateObject("")).ErrorCode)
        ' Read before Dispose; assigning it to the other session afterwards must fail with
        ' OBJECT_NOT_EXIST.
        Dim sRef = s.StringRef
        s.Dispose()
        Assert.Contains("OBJECT_NOT_EXIST", Assert.ThrowsAny(Of Exception)(Sub() t.StringRef = sRef).Message)
    End Sub
End Class
