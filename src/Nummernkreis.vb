' Exposes a COM-visible wrapper whose methods each forward one named operation to a remote object
' through ClntOrbHelper, passing the reference from CheckRef, the operation name and a static list
' of argument names. Integer results come back from fnl_, and procedures without a result go
' through prc_ or prc_vs. Every forwarding method catches PCSVBException and rethrows it as a
' COMException, so COM clients see an HRESULT instead. StringRef and NoDestroy keep their state in
' the base PCSObject.
Imports System.Runtime.InteropServices
Imports PCSComProxy
Imports PCSVBException = PCSComUtils.PCSVBException

<ComVisible(True), Guid("7E22A064-B3CB-5D68-9539-32F88FFD5B3D"), ProgId("PriteRia.Nummernkreis"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(INummernkreis))>
Public NotInheritable Class Nummernkreis
    Inherits PCSObject
    Implements INummernkreis
    ''' <summary>
    ''' Returned by getId as this type's identifier.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/Nummernkreis:1.0"
    Const _sClassName As String = "Nummernkreis"
    Public Sub New()
        MyBase.New()
    End Sub
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property
    Public Sub OpenNummernkreis(ByVal sTabellenName As String) Implements INummernkreis.OpenNummernkreis
        ' A Static array is built once and then reused by every call; it names the single argument
        ' whose value follows in the call.
        Static saArgs() As String = {"sTabellenName"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenNummernkreis", saArgs, sTabellenName)
        Catch ex As PCSVBException
            ' The HRESULT is the fixed base plus ex.number, so number 5 gives -2146828283;
            ' exceptions of any other type propagate unchanged.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub CloseNummernkreis() Implements INummernkreis.CloseNummernkreis
        Static saArgs() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseNummernkreis", saArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Function LetzterZähler() As Integer Implements INummernkreis.LetzterZähler
        Static saArgs() As String = {}
        Try
            ' The remote operation name is spelled with "ae" rather than the umlaut used in the
            ' member name, so renaming the member leaves this string untouched.
            LetzterZähler = ClntOrbHelper.fnl_(CheckRef, "LetzterZaehler", saArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Function NächsterZähler() As Integer Implements INummernkreis.NächsterZähler
        Static saArgs() As String = {}
        Try
            NächsterZähler = ClntOrbHelper.fnl_(CheckRef, "NaechsterZaehler", saArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Function NummerZiehen() As Integer Implements INummernkreis.NummerZiehen
        Static saArgs() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", saArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Overridden only so that the property appears on INummernkreis; the value is stored in the
    ''' base class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements INummernkreis.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property
    Public Overrides Property NoDestroy() As Boolean Implements INummernkreis.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property
End Class
