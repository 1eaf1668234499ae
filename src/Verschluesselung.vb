' Exposes a record object to COM clients as a thin proxy with no field storage of its own: every
' member passes the reference from CheckRef, a remote operation name and a list of parameter names
' to a ClntOrbHelper routine, and returns whatever that routine yields. Property reads and writes
' are forwarded as get_ and put_ calls. Cursor operations such as OpenRecordSet, Move, Edit,
' AddNew, Update and Delete are forwarded the same way, and this class keeps no cursor state. A
' PCSVBException from any call becomes a COMException. RecordLesen and RecordSchreiben at the end
' gather the seven record values into one Record structure for .NET callers.
Option Explicit On 
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the
''' IVerschluesselung members. Members without an Implements clause, such as VerschlüsselungLesen,
''' VerschlüsselungSchreiben and the Record helpers, are not on that interface. Registered clients
''' bind to the fixed Guid and ProgId, so changing either breaks existing COM callers.
''' </summary>
<ComVisible(True), _
 Guid("63A821D5-E84A-52BE-81E6-35AB43F75E5D"), _
 ProgId("PriteRia.Verschluesselung"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IVerschluesselung))> _
Public NotInheritable Class Verschluesselung
	Inherits IXRORIOObject
	Implements IVerschluesselung

	''' <summary>
	''' Repository id in the IDL form "IDL:module/name:version"; getId returns it unchanged.
	''' </summary>
	Private Const sTypeId As String = "IDL:IXRORIO/Verschluesselung:1.0"
	''' <summary>
	''' Name reported through the ClassName override.
	''' </summary>
	Private Const _sClassName As String = "Verschluesselung"

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Answers from the constant above without calling the remote side.
	''' </summary>
	Public Overrides Function getId() As String
		Return sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName As String
		Get
			Return _sClassName
		End Get
	End Property

	''' <summary>
	''' An omitted isStruktur is still sent, as Nothing, so the remote side always receives one
	''' argument.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVerschluesselung.Export
		' A Static local is created once per instance on first use and then reused, so the name
		' array is not rebuilt on every call. Its entries are listed in the same order as the
		' arguments passed to the helper after it, so adding a parameter means extending both in
		' step.
		Static aNamen As String() = {"isStruktur"}
		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", aNamen, isStruktur)
		Catch ex As PCSVBException
			' The HRESULT is &H800A0000 plus the error number, the error range Visual Basic uses
			' for its runtime errors. For example, number 5 gives &H800A0005, and the description
			' becomes the message. Every member below translates errors the same way.
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' The remote operation is named "_Import", with a leading underscore, unlike this method's
	''' name. An omitted vDummy is sent as Nothing.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVerschluesselung.Import
		Static aNamen As String() = {"vVorgabe", "vDummy"}
		Try
			ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", aNamen, vVorgabe, vDummy)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Takes no arguments, so the name array is empty, and the remote result is returned as Object
	''' without conversion.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IVerschluesselung.ObjektLeseFelder
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Same pattern as ObjektLeseFelder, against the remote operation ObjektSchreibFelder.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IVerschluesselung.ObjektSchreibFelder
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Same pattern again, against the remote operation ObjektIdentifikationsFelder.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IVerschluesselung.ObjektIdentifikationsFelder
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' All seven parameters are ByRef so the helper can fill the caller's variables with the record
	''' values. RecordLesen relies on this to collect one whole record in a single call.
	''' </summary>
	Public Sub VerschlüsselungLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef lTrustCenter As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef lSchlüssellänge As Object = Nothing, Optional ByRef dGültigAb As Object = Nothing, Optional ByRef dGültigBis As Object = Nothing)
		Static aNamen As String() = {"nNummer", "sIK", "lTrustCenter", "sAnsprechpartner", "lSchlüssellänge", "dGültigAb", "dGültigBis"}
		Try
			' The remote operation name spells ü as "ue" while the method name keeps the umlaut.
			' Renaming the method must leave this string unchanged.
			ClntOrbHelper.prc_rvrvrvrvrvrvrv(CheckRef(), "VerschluesselungLesen", aNamen, nNummer, sIK, lTrustCenter, sAnsprechpartner, lSchlüssellänge, dGültigAb, dGültigBis)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' There is no number parameter, so this call cannot change the record number. That matches the
	''' read-only Nummer property, and the only shown way to supply a number is AddNew.
	''' </summary>
	Public Sub VerschlüsselungSchreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal lTrustCenter As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal lSchlüssellänge As Object = Nothing, Optional ByVal dGültigAb As Object = Nothing, Optional ByVal dGültigBis As Object = Nothing)
		Static aNamen As String() = {"sIK", "lTrustCenter", "sAnsprechpartner", "lSchlüssellänge", "dGültigAb", "dGültigBis"}
		Try
			ClntOrbHelper.prc_vvvvvvvvvvvv(CheckRef(), "VerschluesselungSchreiben", aNamen, sIK, lTrustCenter, sAnsprechpartner, lSchlüssellänge, dGültigAb, dGültigBis)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Read-only, with no put_Nummer counterpart in this class.
	''' </summary>
	Public ReadOnly Property Nummer As Integer Implements IVerschluesselung.Nummer
		Get
			Static aNamen As String() = {}
			Try
				' Property getters map to remote operations named "get_" plus the property name,
				' and setters map to "put_" plus the name. The same convention holds for every
				' property below.
				Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Both accessors forward to the remote side, so reading IK right after setting it is another
	''' remote call, not a local cache hit.
	''' </summary>
	Public Property IK As String Implements IVerschluesselung.IK
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_IK", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static aNamen As String() = {"value"}
			Try
				' The setter's name array holds only "value", and the string is passed as the
				' single argument.
				ClntOrbHelper.prc_vs(CheckRef(), "put_IK", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' The trust center value travels as an Integer in both directions.
	''' </summary>
	Public Property TrustCenter As Integer Implements IVerschluesselung.TrustCenter
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_TrustCenter", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), "put_TrustCenter", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' The property is spelled AnsprechPartner, with a capital P, and the remote operation names
	''' keep that spelling.
	''' </summary>
	Public Property AnsprechPartner As String Implements IVerschluesselung.AnsprechPartner
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' The remote names spell it "SchluesselLaenge", with both umlauts written as "ue" and "ae".
	''' </summary>
	Public Property SchlüsselLänge As Integer Implements IVerschluesselung.SchlüsselLänge
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_SchluesselLaenge", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), "put_SchluesselLaenge", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' The remote names use "GueltigAb", and values travel as Date both ways.
	''' </summary>
	Public Property GültigAb As Date Implements IVerschluesselung.GültigAb
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnd_(CheckRef(), "get_GueltigAb", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Date)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vd(CheckRef(), "put_GueltigAb", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Same as GültigAb, with the remote names "get_GueltigBis" and "put_GueltigBis".
	''' </summary>
	Public Property GültigBis As Date Implements IVerschluesselung.GültigBis
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnd_(CheckRef(), "get_GueltigBis", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Date)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vd(CheckRef(), "put_GueltigBis", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Being the Default property, Feld lets callers write obj("Name") to read or set a field by
	''' name. The getter sends only the field name. The setter sends the field name first and then
	''' the value, matching its two-entry name array.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IVerschluesselung.Feld
		Get
			Static aNamen As String() = {"sFeldName"}
			Try
				Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", aNamen, sFeldName)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Static aNamen As String() = {"sFeldName", "value"}
			Try
				ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", aNamen, sFeldName, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Read-only, and the identifying value is returned as Object exactly as the remote side
	''' supplies it.
	''' </summary>
	Public ReadOnly Property ObjektKennung As Object Implements IVerschluesselung.ObjektKennung
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Read-only string taken from the remote side.
	''' </summary>
	Public ReadOnly Property ObjektEintrag As String Implements IVerschluesselung.ObjektEintrag
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Read-only, and the value is returned as Object unchanged.
	''' </summary>
	Public ReadOnly Property ObjektKriterien As Object Implements IVerschluesselung.ObjektKriterien
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' An omitted sFelder is sent as Nothing, and the result comes back as Object.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerschluesselung.RecordSetAusgabe
		Static aNamen As String() = {"sFelder"}
		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", aNamen, sFelder)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Forwards the session id string to the remote OpenObject operation.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IVerschluesselung.OpenObject
		Static aNamen As String() = {"sSessionId"}
		Try
			ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", aNamen, sSessionId)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Takes no arguments, so an empty name array is sent.
	''' </summary>
	Public Sub CloseObject() Implements IVerschluesselung.CloseObject
		Static aNamen As String() = {}
		Try
			ClntOrbHelper.prc_(CheckRef(), "CloseObject", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' All three optional arguments are always sent, each as Nothing when omitted, in the order
	''' given in the name array.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVerschluesselung.OpenRecordSet
		Static aNamen As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", aNamen, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Takes no arguments, so an empty name array is sent.
	''' </summary>
	Public Sub CloseRecordSet() Implements IVerschluesselung.CloseRecordSet
		Static aNamen As String() = {}
		Try
			ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' The count comes back from the remote call as an Integer.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer Implements IVerschluesselung.ObjektLeseFelderAnzahl
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' The count comes back from the remote call as an Integer.
	''' </summary>
	Public Function ObjektSchreibFelderAnzahl() As Integer Implements IVerschluesselung.ObjektSchreibFelderAnzahl
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' This is a parameterized property, so sFelder goes with both the get and the put. The put
	''' sends sFelder first and then the value.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object Implements IVerschluesselung.RecordSet
		Get
			Static aNamen As String() = {"sFelder"}
			Try
				Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", aNamen, sFelder)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Static aNamen As String() = {"sFelder", "value"}
			Try
				ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", aNamen, sFelder, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' An omitted sFelder is sent as Nothing, and the result is returned as Object.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerschluesselung.Objekt
		Static aNamen As String() = {"sFelder"}
		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", aNamen, sFelder)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Read-only, and the value is returned as Object unchanged.
	''' </summary>
	Public ReadOnly Property Liste As Object Implements IVerschluesselung.Liste
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef here because an implementing member must match the interface's ByRef and ByVal
	''' declarations. Feld and Where are passed together with their names.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVerschluesselung.FeldLesen
		Static aNamen As String() = {"Feld", "Where"}
		Try
			Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", aNamen, Feld, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' The Felder argument goes out as Object, and Where goes out as a string.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerschluesselung.FelderLesen
		Static aNamen As String() = {"Felder", "Where"}
		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", aNamen, Felder, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Same argument shape as FelderLesen, against the remote operation RecordSetLesen.
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerschluesselung.RecordSetLesen
		Static aNamen As String() = {"Felder", "Where"}
		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", aNamen, Felder, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Setting the position is a remote put_AbsolutePosition call, and reading it back is another
	''' remote call.
	''' </summary>
	Public Property AbsolutePosition As Integer Implements IVerschluesselung.AbsolutePosition
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' The flag is read from the remote side on every access, since nothing is cached here.
	''' </summary>
	Public ReadOnly Property BOF As Boolean Implements IVerschluesselung.BOF
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Read-only count taken from the remote object.
	''' </summary>
	Public ReadOnly Property Count As Integer Implements IVerschluesselung.Count
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' The flag is read from the remote side on every access.
	''' </summary>
	Public ReadOnly Property EOF As Boolean Implements IVerschluesselung.EOF
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property LockEdits As Boolean Implements IVerschluesselung.LockEdits
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' This and the next two Name properties only read strings from the remote side.
	''' </summary>
	Public ReadOnly Property NameEnvironment As String Implements IVerschluesselung.NameEnvironment
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property NameConnection As String Implements IVerschluesselung.NameConnection
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property NameRecordSet As String Implements IVerschluesselung.NameRecordSet
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' The value travels as a Single in both directions.
	''' </summary>
	Public Property PercentPosition As Single Implements IVerschluesselung.PercentPosition
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Single)
			Static aNamen As String() = {"value"}
			Try
				ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", aNamen, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	Public ReadOnly Property Restartable As Boolean Implements IVerschluesselung.Restartable
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Read-only, and the value is taken from the remote get_RowCount operation.
	''' </summary>
	Public ReadOnly Property RowCount As Integer Implements IVerschluesselung.RowCount
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Returned as an Integer, not a Boolean, exactly as the remote call supplies it.
	''' </summary>
	Public ReadOnly Property Updatable As Integer Implements IVerschluesselung.Updatable
		Get
			Static aNamen As String() = {}
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", aNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Every call goes to the remote side, and its Integer result is returned unchanged.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IVerschluesselung.NummerZiehen
		Static aNamen As String() = {}
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Takes no arguments, so an empty name array is sent.
	''' </summary>
	Public Sub Edit() Implements IVerschluesselung.Edit
		Static aNamen As String() = {}
		Try
			ClntOrbHelper.prc_(CheckRef(), "Edit", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' An omitted nNummer is sent as Nothing, so the remote side always receives one argument.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVerschluesselung.AddNew
		Static aNamen As String() = {"nNummer"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), "AddNew", aNamen, nNummer)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub Update() Implements IVerschluesselung.Update
		Static aNamen As String() = {}
		Try
			ClntOrbHelper.prc_(CheckRef(), "Update", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub Delete() Implements IVerschluesselung.Delete
		Static aNamen As String() = {}
		Try
			ClntOrbHelper.prc_(CheckRef(), "Delete", aNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' The row count is sent as an Integer, and an omitted KennungLesen is sent as Nothing.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVerschluesselung.Move
		Static aNamen As String() = {"nZeilen", "KennungLesen"}
		Try
			ClntOrbHelper.prc_vlvv(CheckRef(), "Move", aNamen, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
	''' argument, sent as Nothing when omitted.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVerschluesselung.MoveFirst
		Static aNamen As String() = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", aNamen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVerschluesselung.MoveLast
		Static aNamen As String() = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", aNamen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVerschluesselung.MoveNext
		Static aNamen As String() = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", aNamen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVerschluesselung.MovePrevious
		Static aNamen As String() = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", aNamen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' The row count is sent to the remote Requery operation as an Integer.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IVerschluesselung.Requery
		Static aNamen As String() = {"nZeilen"}
		Try
			ClntOrbHelper.prc_vl(CheckRef(), "Requery", aNamen, nZeilen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Overrides only to attach the Implements clause, and both accessors defer entirely to the
	''' base class.
	''' </summary>
	Public Overrides Property StringRef As String Implements IVerschluesselung.StringRef
		Get
			Return MyBase.StringRef
		End Get
		Set(ByVal value As String)
			MyBase.StringRef = value
		End Set
	End Property

	''' <summary>
	''' Same pattern as StringRef, with the value kept by the base class.
	''' </summary>
	Public Overrides Property NoDestroy As Boolean Implements IVerschluesselung.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property

#Region "Public Methods"

		''' <summary>
		''' Hidden from COM, so only .NET callers use this helper.
		''' </summary>
		<ComVisible(False)> _
	Public Function RecordLesen() As Record
		' Seven slots, indexes 0 to 6, one for each value VerschlüsselungLesen returns. With no As
		' clause each slot is Object.
		Dim a(6)

		' Array elements passed to ByRef parameters are passed by reference, so after this call a
		' holds the values written by the remote side.
		Call VerschlüsselungLesen( _
				nNummer:=a(0), _
				sIK:=a(1), _
				lTrustCenter:=a(2), _
				sAnsprechpartner:=a(3), _
				lSchlüssellänge:=a(4), _
				dGültigAb:=a(5), _
				dGültigBis:=a(6))

		' The function name serves as the result variable. Record is a structure, so these
		' assignments fill the returned copy field by field. Any field not filled would stay
		' Nothing.
		RecordLesen.nNummer = a(0)
		RecordLesen.sIK = a(1)
		RecordLesen.lTrustCenter = a(2)
		RecordLesen.sAnsprechpartner = a(3)
		RecordLesen.lSchlüssellänge = a(4)
		RecordLesen.dGültigAb = a(5)
		RecordLesen.dGültigBis = a(6)

	End Function

		''' <summary>
		''' r.nNummer is not sent, because VerschlüsselungSchreiben has no number parameter. The
		''' remaining six values go out by name.
		''' </summary>
		<ComVisible(False)> _
	Public Sub RecordSchreiben(ByVal r As Record)
		Call  VerschlüsselungSchreiben( _
				 sIK:=r.sIK, _
				 lTrustCenter:=r.lTrustCenter, _
				 sAnsprechpartner:=r.sAnsprechpartner, _
				 lSchlüssellänge:=r.lSchlüssellänge, _
				 dGültigAb:=r.dGültigAb, _
				 dGültigBis:=r.dGültigBis)

	End Sub
#End Region

    ''' <summary>
    ''' Fields declared without an As clause are Object, so each field can hold whatever value the
    ''' remote call returned. Serializable allows .NET serialization, and ComVisible(False) keeps
    ''' the structure off the COM surface.
    ''' </summary>
    <Serializable, ComVisible(False)> _
    Public Structure Record
        Public nNummer, sIK, lTrustCenter, sAnsprechpartner, lSchlüssellänge, dGültigAb, dGültigBis
    End Structure

End Class
