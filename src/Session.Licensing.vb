' Every member here forwards one call to a remote object and returns its result unchanged. It
' passes CheckRef, a fixed operation name and a static array of parameter names, followed by the
' arguments, to a ClntOrbHelper function. Property accessors use a get_ or put_ prefix on the
' operation name; methods use their own name. The helper function called differs with the member's
' return type and arguments: fnb_ for Boolean, fns_ for String, fnd_ for Date and fnv_ for Object.
' Each member catches PCSVBException and rethrows it as a COMException, so COM callers see one
' error shape.
Option Explicit On 
Option Strict On

Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
	Inherits IXRORIOObject
	Implements ISession

	''' <summary>
	''' The operation name spells the umlaut as "ue", so it differs from the .NET property name.
	''' Renaming one side without the other breaks the lookup.
	''' </summary>
	Public ReadOnly Property MenüEDialog() As Boolean
		Get
            ' Getters send get_ plus the property name. This string is the only thing telling this
            ' getter apart from the other parameterless Boolean getters, which all call fnb_.
            Const cMethodName As String = "get_MenueEDialog"
            ' Static means the array is built once per property and reused on every call. It is
            ' empty because the getter sends no arguments.
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                ' The HRESULT is &H800A0000 plus the error number. For example, e.number = 13
                ' gives &H800A000D, and the description text is carried over.
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' Same pattern as MenüEDialog; only the operation name differs.
	''' </summary>
	Public ReadOnly Property MenüSediGate() As Boolean
		Get
            Const cMethodName As String = "get_MenueSediGate"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	Public ReadOnly Property MenüAnzeige() As Boolean
		Get
            Const cMethodName As String = "get_MenueAnzeige"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' The leading Ü becomes "Ue" in the operation name.
	''' </summary>
	Public ReadOnly Property ÜberMeldungenInformieren() As Boolean
		Get
            Const cMethodName As String = "get_UeberMeldungenInformieren"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' String getters such as this one call fns_ rather than fnb_ and take no arguments.
	''' </summary>
	Public ReadOnly Property StartModul() As String
		Get
            Const cMethodName As String = "get_StartModul"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	Public ReadOnly Property BenutzerName() As String
		Get
            Const cMethodName As String = "get_BenutzerName"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' DialogText is the only read-write property in this part; reading and writing are two
	''' separate remote calls.
	''' </summary>
	Public Property DialogText() As String
		Get
            Const cMethodName As String = "get_DialogText"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
		Set(ByVal value As String)
            Const cMethodName As String = "put_DialogText"
            ' The single name "value" lines up by position with the one trailing argument passed
            ' to prc_vs.
            Static vParamNames As String() = {"value"}
            Try
                ' Call discards any result; a setter only reports failure through the exception.
                Call ClntOrbHelper.prc_vs(CheckRef, cMethodName, vParamNames, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Set
	End Property

	Public ReadOnly Property Version() As String
		Get
            Const cMethodName As String = "get_Version"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' The Date comes straight from fnd_ with no conversion here.
	''' </summary>
	Public ReadOnly Property VersionDatum() As Date
		Get
            Const cMethodName As String = "get_VersionDatum"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnd_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	Public ReadOnly Property EinrichtungsTyp() As String
		Get
            Const cMethodName As String = "get_EinrichtungsTyp"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' The result is returned as an untyped Object, so callers must check what they receive
	''' themselves.
	''' </summary>
	Public ReadOnly Property Lizenzen() As Object
		Get
            Const cMethodName As String = "get_Lizenzen"
            Static vParamNames As String() = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, cMethodName, vParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' The optional sIK and bTest default to Nothing and are still sent as arguments. A call with
	''' only sLizenz therefore passes two Nothing values, not fewer arguments.
	''' </summary>
	Public Function IsLizenz(ByVal sLizenz As String, Optional ByVal sIK As Object = Nothing, Optional ByVal bTest As Object = Nothing) As Boolean
        Const cMethodName As String = "IsLizenz"
        ' The names must stay in the same order as the trailing arguments of the helper call,
        ' since they pair by position.
        Static vParamNames As String() = {"sLizenz", "sIK", "bTest"}
        Try
            Return ClntOrbHelper.fnb_vsvvvv(CheckRef, cMethodName, vParamNames, sLizenz, sIK, bTest)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' As the Default property, session(sIK, bTest, vGesetzesVorlage) reads this value without
	''' naming it. It is the only indexed Default member here, so adding another parameterized
	''' Default property would conflict.
	''' </summary>
	Default Public ReadOnly Property IsIKLizenz(ByVal sIK As String, ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean
		Get
            Const cMethodName As String = "get_IsIKLizenz"
            ' Three names for three arguments, in the order sIK, bTest, vGesetzesVorlage, matching
            ' the call below.
            Static vParamNames As String() = {"sIK", "bTest", "vGesetzesVorlage"}
            Try
                Return ClntOrbHelper.fnb_vsvbvv(CheckRef, cMethodName, vParamNames, sIK, bTest, vGesetzesVorlage)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' Like IsIKLizenz but without the sIK argument, so a different helper with two trailing
	''' arguments is used.
	''' </summary>
	Public ReadOnly Property IsGVLizenz(ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean
		Get
            Const cMethodName As String = "get_IsGVLizenz"
            Static vParamNames As String() = {"bTest", "vGesetzesVorlage"}
            Try
                Return ClntOrbHelper.fnb_vbvv(CheckRef, cMethodName, vParamNames, bTest, vGesetzesVorlage)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, &H800A0000 + e.number)
            End Try
		End Get
	End Property

	''' <summary>
	''' All the db* functions below share fnv_vv with one Object argument named nNummer; only the
	''' operation name tells them apart.
	''' </summary>
	Public Function dbGesetzesVorlage(ByVal nNummer As Object) As Object
		Const cMethodName As String = "dbGesetzesVorlage"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	Public Function dbPrüfverfahren(ByVal nNummer As Object) As Object
		' The operation name writes ü as "ue", as the property getters above do.
		Const cMethodName As String = "dbPruefverfahren"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' Same forwarding as dbGesetzesVorlage; any value, including Nothing, is passed through
	''' untouched.
	''' </summary>
	Public Function dbNachrichtenGruppenTyp(ByVal nNummer As Object) As Object
        Const cMethodName As String = "dbNachrichtenGruppenTyp"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' The operation name matches the .NET name exactly because it contains no umlaut.
	''' </summary>
	Public Function dbNachrichtenGruppenTypZuordnung(ByVal nNummer As Object) As Object
        Const cMethodName As String = "dbNachrichtenGruppenTypZuordnung"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' Returns whatever fnv_vv yields for this name, typed as Object.
	''' </summary>
	Public Function dbNachrichtenTyp(ByVal nNummer As Object) As Object
        Const cMethodName As String = "dbNachrichtenTyp"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' Same single-argument pattern; errors map to COMException as everywhere else in this part.
	''' </summary>
	Public Function dbNachrichtenTypVariante(ByVal nNummer As Object) As Object
        Const cMethodName As String = "dbNachrichtenTypVariante"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

	''' <summary>
	''' Last of the db* functions; a new one follows the same template with its own operation name.
	''' </summary>
	Public Function dbNachrichtenTypVariantenVorgabe(ByVal nNummer As Object) As Object
        Const cMethodName As String = "dbNachrichtenTypVariantenVorgabe"
        Static vParamNames As String() = {"nNummer"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, cMethodName, vParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, &H800A0000 + e.number)
        End Try
	End Function

End Class
