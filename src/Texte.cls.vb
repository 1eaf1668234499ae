' Exposes a COM client object whose text read, write and append operations and session open and
' close calls are forwarded by name through ClntOrbHelper, using the reference returned by
' CheckRef. Each method passes a parallel array of argument names with its values. Each turns a
' PCSVBException into a COMException, so COM callers see a single error type.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices

<ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(ITexte)), Guid("41160436-AFA9-59C7-8E8E-6776DB480394"), ProgId("PriteRia.Texte"), ComVisible(True)>
Public NotInheritable Class Texte
    Inherits IXRORIOObject
    Implements ITexte
    ''' <summary>
    ''' Repository id in IDL form, returned by getId to identify this object's type.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/Texte:1.0"
    Const _sClassName As String = "Texte"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    Function TextLesen(lTextNummer As Object) As Object Implements ITexte.TextLesen
        ' Static, so the name array is built once and shared by all calls; its order must match
        ' the values passed after it.
        Static avarArgNames As String() = {"lTextNummer"}
        Try
            TextLesen = ClntOrbHelper.fnv_vv(CheckRef(), "TextLesen", avarArgNames, lTextNummer)
        Catch e As PCSVBException
            ' The HRESULT is &H800A0000 plus the error number, so number 5 becomes &H800A0005.
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' The number is ByRef, so any value the helper writes into it reaches the caller.
    ''' </summary>
    Function TextSchreiben(ByRef lTextNummer As Integer, vText As Object) As Object Implements ITexte.TextSchreiben
        Static avarArgNames As String() = {"lTextNummer", "vText"}
        Try
            TextSchreiben = ClntOrbHelper.fnv_rlvv(CheckRef(), "TextSchreiben", avarArgNames, lTextNummer, vText)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    Function TextAnhängen(ByRef lTextNummer As Integer, vText As Object) As Object Implements ITexte.TextAnhängen
        Static avarArgNames As String() = {"lTextNummer", "vText"}
        Try
            ' The operation name sent is spelled TextAnhaengen, so renaming this .NET method does
            ' not change the call.
            TextAnhängen = ClntOrbHelper.fnv_rlvv(CheckRef(), "TextAnhaengen", avarArgNames, lTextNummer, vText)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    Sub OpenObject(sSessionId As String) Implements ITexte.OpenObject
        Static avarArgNames As String() = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", avarArgNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    Sub CloseObject() Implements ITexte.CloseObject
        ' An upper bound of -1 gives an empty array, since CloseObject takes no arguments.
        Static avarArgNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", avarArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only exposes the base storage through ITexte, so COM clients can get and set the reference
    ''' string.
    ''' </summary>
    Public Overrides Property StringRef As String Implements ITexte.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property
    Public Overrides Property NoDestroy As Boolean Implements ITexte.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property
End Class
