' Client-side COM proxy for a remote session object held by the ORB. Constructing it calls
' CheckRef, which asks the shared factory for a new session once and connects this instance. The
' module lookups go straight to the shared factory and not through this session's reference.
Imports System.Runtime.InteropServices

Imports IDB
Imports IDB.Orb

<ComVisible(True), Guid("F9366C18-8A12-52AA-8D0A-C810943A4E9C"), ProgId("PriteRia.Session")>
<ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(ISession))>
Partial Public NotInheritable Class Session
    Inherits PCSObject
    Implements ISession

    Private Const sTypeId As String = "IDL:PCS/Session:1.0"
    Private Const _sClassName As String = "Session"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    Public Sub New()
        CheckRef()
    End Sub

    Protected Overrides Function CheckRef() As OrbObjRef
        ' Static empty argument list, so NewSession is called with no arguments.
        Static aArgs As String() = New String() {}

        ' Lazy creation: later calls reuse the stored reference.
        If _oObjRef Is Nothing Then
            ' Runs before oFactRef is read on the next line.
            ClntOrbHelper.CheckFactRef()

            _oObjRef =
                CType(ClntOrbHelper.fnr_(ClntOrbHelper.oFactRef, "NewSession", aArgs), OrbObjRef)
            ClntOrbHelper.Connect(Me)
        End If

        Return _oObjRef
    End Function

    Public Function ModuleTime(ModuleName As String) As Date
        Return ClntOrbHelper.oFactory.ModuleTime(ModuleName)
    End Function

    Public Function ModuleData(ModuleName As String) As String
        Dim baData As Byte() = New Byte(0) {}
        Call ClntOrbHelper.oFactory.ModuleData(ModuleName, baData)
        ' Code page 0 selects the platform default encoding, so the text depends on the machine's
        ' settings.
        Return System.Text.Encoding.GetEncoding(0).GetString(baData)
    End Function

End Class
