' Exposes a COM-visible wrapper whose members each forward to an operation named by a string,
' through helper functions that take the reference returned by CheckRef(). Each helper call gets
' the operation name, a cached array of parameter names and the arguments, and helpers are chosen
' by return type and argument shape. The class keeps no data fields of its own beyond two
' constants and the per-member name arrays, so cursor, record and edit state live behind that
' reference. Errors of type PCSVBException are rethrown as COMException. A Record structure with
' RecordLesen and RecordSchreiben offers typed .NET access, and a private region maps
' IGesetzesVorlage onto the public members.
Option Strict Off
Option Explicit On

Imports IXRORIOComProxy
Imports lw = IXRORIOComUtils.Log.LogWriter
Imports err = IXRORIOComUtils.Common.Err_Renamed
Imports IXRORIOComProxy.ClntOrbHelper
Imports IXRORIOComQueryDef.QueryDefHelper
Imports IXRORIOComUtils.PCSDBCtrl.DEF_OPEN_ACTION

Imports IXRORIOComUtils.Common
Imports IXRORIOComUtils.PCSDBCtrl
Imports IXRORIOComUtils.Admin

''' <summary>
''' With ClassInterfaceType.None no class interface is generated, so COM clients see only
''' IGesetzesVorlage as the default interface; a new public member reaches COM only if it is also
''' added to that interface and forwarded in the implementation region below.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("BC4DAB7E-AA9F-5EA5-A850-6E06BD2F47F8")>
<System.Runtime.InteropServices.ProgId("PriteRia.GesetzesVorlage")>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IGesetzesVorlage))>
Public NotInheritable Class GesetzesVorlage
	Inherits IXRORIOObject
	Implements IGesetzesVorlage

	''' <summary>
	''' Returned unchanged by getId; the value has the CORBA repository-id form
	''' "IDL:&lt;module&gt;/&lt;type&gt;:&lt;version&gt;", so it identifies the interface type
	''' rather than one instance.
	''' </summary>
	Const sTypeId As String = "IDL:IXRORIO/GesetzesVorlage:1.0"
	''' <summary>
	''' Only read by the ClassName override, which hands it to the base class.
	''' </summary>
	Const _sClassName As String = "GesetzesVorlage"

	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property

	''' <summary>
	''' isStruktur is optional and reaches the helper as Nothing when omitted; the result is
	''' whatever object the Export operation returns, unconverted.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' A Static local in an instance method is created once per instance and reused on later
		' calls; its names are positional and must stay in the same order as the arguments passed
		' after it in the helper call.
		Static sFunc() As String = {"isStruktur"}

		Try

			' The helper's first argument is the object reference from CheckRef(), the second the
			' operation name the call is dispatched by, the third the name list, followed by the
			' arguments themselves.
			Export = fnv_vv(CheckRef(), "Export", sFunc, isStruktur)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			' The HRESULT is the fixed base plus the error number, e.g. number 5 gives -2146828288
			' + 5 = -2146828283, so COM clients see the number in the low bits and the original
			' description as the message.
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function


	''' <summary>
	''' vDummy is passed through untouched; both arguments are forwarded as untyped objects.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		Static sFunc() As String = {"vVorgabe","vDummy"}

		Try

			' The operation string carries a leading underscore, unlike the .NET method name; the
			' helper receives only this string, so it is what has to match, and renaming the
			' method does not change it.
			prc_vvvv(CheckRef(), "_Import", sFunc, vVorgabe, vDummy)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Function ObjektLeseFelder() As Object

		' An empty name list is used for operations that take no arguments; the helper still
		' receives it so the call shape is uniform.
		Static sFunc() As String = {}

		Try

			' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in
			' the operation name they send; each returns the object unchanged.
			ObjektLeseFelder = fnv_(CheckRef(), "ObjektLeseFelder", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function
	Public Function ObjektSchreibFelder() As Object

		Static sFunc() As String = {}

		Try

			ObjektSchreibFelder = fnv_(CheckRef(), "ObjektSchreibFelder", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function
	Public Function ObjektIdentifikationsFelder() As Object

		Static sFunc() As String = {}

		Try

			ObjektIdentifikationsFelder = fnv_(CheckRef(), "ObjektIdentifikationsFelder", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function

	''' <summary>
	''' All four parameters are optional and ByRef, so the call can fill them in; a caller may omit
	''' any of them, in which case the value written back goes into a temporary and is discarded.
	''' </summary>
	Public Sub GesetzesVorlageLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef DefaultSecurityTyp As Object = Nothing)
		Static sFunc() As String = {"Nummer","Kennung","Bezeichnung","DefaultSecurityTyp"}

		Try

			' The prc_rvrvrvrv helper takes each of the four arguments ByRef, which is what lets
			' the written values flow back through this Sub to the caller.
			prc_rvrvrvrv(CheckRef(), "GesetzesVorlageLesen", sFunc, Nummer, Kennung, Bezeichnung, DefaultSecurityTyp)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	''' <summary>
	''' Same out-parameter pattern as GesetzesVorlageLesen, here yielding the two added and two
	''' modified values; omitted arguments are simply not returned.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)
		Static sFunc() As String = {"ZeitHinzugefügt","BenutzerHinzugefügt","ZeitModifiziert","BenutzerModifiziert"}

		Try

			prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sFunc, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	''' <summary>
	''' Only Nummer is ByRef, so a number set during the write can come back to the caller while the
	''' other three are sent as values; RecordSchreiben depends on this.
	''' </summary>
	Public Sub GesetzesVorlageSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal DefaultSecurityTyp As Object = Nothing)
		Static sFunc() As String = {"Nummer","Kennung","Bezeichnung","DefaultSecurityTyp"}

		Try

			' The helper mirrors the signature: one ByRef argument followed by three ByVal ones.
			prc_rvvvvvvv(CheckRef(), "GesetzesVorlageSchreiben", sFunc, Nummer, Kennung, Bezeichnung, DefaultSecurityTyp)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	''' <summary>
	''' Read through the Integer-returning helper with the "get_" prefix convention used by every
	''' property getter here.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			Static sFunc() As String = {}

			Try

				Nummer = fnl_(CheckRef(), "get_Nummer", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' As the Default property, obj("Name") reads or writes a field by name; the getter maps to
	''' get_Feld and the setter to put_Feld.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			Static sFunc() As String = {"sFeldName"}

			Try

				Feld = fnv_vs(CheckRef(), "get_Feld", sFunc, sFeldName)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get

		Set(ByVal value As Object)
			' The setter's name list includes "value" as the second entry because the new value is
			' sent as the second argument after the field name.
			Static sFunc() As String = {"sFeldName","value"}

			Try

				' The field name is sent as a string argument and the value as an untyped object,
				' matching the vs/vv helper shape.
				prc_vsvv(CheckRef(), "put_Feld", sFunc, sFeldName, value)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Set
	End Property
	Public ReadOnly Property ObjektKennung() As Object
		Get
			Static sFunc() As String = {}

			Try

				' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only getters;
				' ObjektEintrag alone uses the String-returning helper.
				ObjektKennung = fnv_(CheckRef(), "get_ObjektKennung", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Static sFunc() As String = {}

			Try

				ObjektEintrag = fns_(CheckRef(), "get_ObjektEintrag", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Static sFunc() As String = {}

			Try

				ObjektKriterien = fnv_(CheckRef(), "get_ObjektKriterien", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' sFelder is optional; when omitted the operation receives Nothing and decides what to return.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Static sFunc() As String = {"sFelder"}

		Try

			RecordSetAusgabe = fnv_vv(CheckRef(), "RecordSetAusgabe", sFunc, sFelder)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function


	''' <summary>
	''' The session id is sent as a string; this class keeps no record of whether an object is open,
	''' so nothing here checks call order.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String)
		Static sFunc() As String = {"sSessionId"}

		Try

			prc_vs(CheckRef(), "OpenObject", sFunc, sSessionId)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub CloseObject()
		Static sFunc() As String = {}

		Try

			' No arguments and no result; CloseObject and CloseRecordSet rely only on state held
			' behind the reference.
			prc_(CheckRef(), "CloseObject", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	''' <summary>
	''' All three arguments, including the flag, are passed as untyped objects, so an omitted one
	''' arrives as Nothing rather than as a default string or Boolean.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		Static sFunc() As String = {"sWhere","sSortedBy","bNoReadFirst"}

		Try

			prc_vvvvvv(CheckRef(), "OpenRecordSet", sFunc, sWhere, sSortedBy, bNoReadFirst)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub CloseRecordSet()
		Static sFunc() As String = {}

		Try

			prc_(CheckRef(), "CloseRecordSet", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub

	''' <summary>
	''' A parameterised, non-default property: reading sends get_RecordSet with sFelder, assigning
	''' sends put_RecordSet with sFelder and then the value.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object
		Get
			Static sFunc() As String = {"sFelder"}

			Try

				RecordSet = fnv_vv(CheckRef(), "get_RecordSet", sFunc, sFelder)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get

		Set(ByVal value As Object)
			Static sFunc() As String = {"sFelder","value"}

			Try

				prc_vvvv(CheckRef(), "put_RecordSet", sFunc, sFelder, value)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Set
	End Property

	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Static sFunc() As String = {"sFelder"}

		Try

			' Objekt and RecordSetAusgabe use the same helper and argument shape and differ only
			' in the operation name.
			Objekt = fnv_vv(CheckRef(), "Objekt", sFunc, sFelder)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function

	Public ReadOnly Property Liste() As Object
		Get
			Static sFunc() As String = {}

			Try

				' Liste has no arguments; the returned object is passed straight back.
				Liste = fnv_(CheckRef(), "get_Liste", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef and is forwarded ByRef through fnv_rsvs, so any value the call writes into it
	''' reaches the caller along with the returned object.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		Static sFunc() As String = {"Feld","Where"}

		Try

			FeldLesen = fnv_rsvs(CheckRef(), "FeldLesen", sFunc, Feld, Where)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function


	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sFunc() As String = {"Felder","Where"}

		Try

			' FelderLesen and RecordSetLesen send the same arguments through the same helper; only
			' the operation name differs.
			FelderLesen = fnv_vvvs(CheckRef(), "FelderLesen", sFunc, Felder, Where)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function


	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sFunc() As String = {"Felder","Where"}

		Try

			RecordSetLesen = fnv_vvvs(CheckRef(), "RecordSetLesen", sFunc, Felder, Where)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function

	''' <summary>
	''' Getter and setter both exchange an Integer: the getter uses the Integer-returning helper,
	''' the setter sends the value as its only argument.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			Static sFunc() As String = {}

			Try

				AbsolutePosition = fnl_(CheckRef(), "get_AbsolutePosition", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get

		Set(ByVal value As Integer)
			Static sFunc() As String = {"value"}

			Try

				prc_vl(CheckRef(), "put_AbsolutePosition", sFunc, value)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Set
	End Property
	Public ReadOnly Property EOF() As Boolean
		Get
			Static sFunc() As String = {}

			Try

				' EOF is the only member using the Boolean-returning helper, so the result comes
				' back already typed.
				EOF = fnb_(CheckRef(), "get_EOF", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property
	Public ReadOnly Property RowCount() As Integer
		Get
			Static sFunc() As String = {}

			Try

				' RowCount is read fresh on every access; nothing is cached in this class.
				RowCount = fnl_(CheckRef(), "get_RowCount", sFunc)

			Catch exc As PCSVBException
				Dim vbexc As PCSVBException = exc
				Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
			End Try
		End Get
	End Property

	Public Function NummerZiehen() As Integer

		Static sFunc() As String = {}

		Try

			' NummerZiehen returns an Integer produced by the call; this class neither stores nor
			' checks it.
			NummerZiehen = fnl_(CheckRef(), "NummerZiehen", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Function

	Public Sub Edit()
		Static sFunc() As String = {}

		Try

			' Edit, AddNew, Update and Delete send no state of their own; any edit buffer they
			' work on is held behind the reference.
			prc_(CheckRef(), "Edit", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Static sFunc() As String = {"nNummer"}

		Try

			' nNummer is optional and reaches the operation as Nothing when omitted.
			prc_vv(CheckRef(), "AddNew", sFunc, nNummer)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub Update()
		Static sFunc() As String = {}

		Try

			prc_(CheckRef(), "Update", sFunc)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
		Static sFunc() As String = {"Nummer"}

		Try

			prc_vv(CheckRef(), "Delete", sFunc, Nummer)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Static sFunc() As String = {"nZeilen","KennungLesen"}

		Try

			' nZeilen is sent as an Integer argument, KennungLesen as an untyped object that is
			' Nothing when omitted.
			prc_vlvv(CheckRef(), "Move", sFunc, nZeilen, KennungLesen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Static sFunc() As String = {"KennungLesen"}

		Try

			' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape and differ only in
			' the operation name.
			prc_vv(CheckRef(), "MoveFirst", sFunc, KennungLesen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Static sFunc() As String = {"KennungLesen"}

		Try

			prc_vv(CheckRef(), "MoveLast", sFunc, KennungLesen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Static sFunc() As String = {"KennungLesen"}

		Try

			prc_vv(CheckRef(), "MoveNext", sFunc, KennungLesen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Static sFunc() As String = {"KennungLesen"}

		Try

			prc_vv(CheckRef(), "MovePrevious", sFunc, KennungLesen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	Public Sub Requery(ByVal nZeilen As Integer)
		Static sFunc() As String = {"nZeilen"}

		Try

			' Requery sends its row count as an Integer, like Move.
			prc_vl(CheckRef(), "Requery", sFunc, nZeilen)

		Catch exc As PCSVBException
			Dim vbexc As PCSVBException = exc
			Throw New System.Runtime.InteropServices.COMException(vbexc.p_description, -2146828288 + vbexc.number)
		End Try
	End Sub


	''' <summary>
	''' Overridden only to pass through to the base class, so the interface region has a member of
	''' this class to map onto.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property

	''' <summary>
	''' Same pass-through as StringRef; the flag itself lives in the base class.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property

	''' <summary>
	''' Serializable and hidden from COM; the four fields are in the same order as the outputs of
	''' GesetzesVorlageLesen and the inputs of GesetzesVorlageSchreiben.
	''' </summary>
	<System.Serializable()> _
	<System.Runtime.InteropServices.ComVisible(False)> _
	Public Structure Record
		Dim Nummer As Integer
		Dim Kennung As String
		Dim Bezeichnung As String
		Dim DefaultSecurityTyp As String
	End Structure

	''' <summary>
	''' Hidden from COM, so exceptions raised here by the conversions below reach .NET callers
	''' without being mapped to COMException.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(False)> _
	Public Function RecordLesen() As GesetzesVorlage.Record
		' Params(3) declares indices 0 to 3, i.e. four slots, one per output of
		' GesetzesVorlageLesen.
		Dim Params(3) As Object

		' Array elements are passed ByRef, so the call fills the four slots in place.
		GesetzesVorlageLesen(Params(0), Params(1), Params(2), Params(3))
		Dim r As New GesetzesVorlage.Record
		' Convert.ToInt32 turns Nothing into 0 but throws a FormatException for a non-numeric
		' string, which is not caught here.
		r.Nummer = System.Convert.ToInt32(Params(0))
		' Convert.ToString turns Nothing into an empty string, so an unset output cannot be told
		' apart from an empty one.
		r.Kennung = System.Convert.ToString(Params(1))
		r.Bezeichnung = System.Convert.ToString(Params(2))
		r.DefaultSecurityTyp = System.Convert.ToString(Params(3))

		Return r
	End Function

	<System.Runtime.InteropServices.ComVisible(False)> _
	Public Function RecordSchreiben(r As GesetzesVorlage.Record) As Integer
		' An Object local receives the number because GesetzesVorlageSchreiben takes Nummer ByRef
		' as Object, and whatever it writes back must be readable afterwards.
		Dim Nummer As Object

		Nummer = r.Nummer
		GesetzesVorlageSchreiben(Nummer, r.Kennung, r.Bezeichnung, r.DefaultSecurityTyp)
		' The returned number comes from the value written back, not from r: if r.Nummer was 0 and
		' the call writes back 42, the result is 42, while the caller's Record stays unchanged
		' because r was passed ByVal.
		RecordSchreiben = System.Convert.ToInt32(Nummer)
	End Function

#Region "IGesetzesVorlage Implementation"

	''' <summary>
	''' Each private member in this region forwards with named arguments to the public member of the
	''' same meaning, so COM calls through IGesetzesVorlage get the same dispatch and error mapping.
	''' </summary>
	Private Function IGesetzesVorlage_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IGesetzesVorlage.Export
		IGesetzesVorlage_Export = Export(isStruktur:=isStruktur)
	End Function


	Private Sub IGesetzesVorlage_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IGesetzesVorlage.Import
		Import(vVorgabe:=vVorgabe, vDummy:=vDummy)
	End Sub

	Private Function IGesetzesVorlage_ObjektLeseFelder() As Object Implements IGesetzesVorlage.ObjektLeseFelder
		IGesetzesVorlage_ObjektLeseFelder = ObjektLeseFelder()
	End Function
	Private Function IGesetzesVorlage_ObjektSchreibFelder() As Object Implements IGesetzesVorlage.ObjektSchreibFelder
		IGesetzesVorlage_ObjektSchreibFelder = ObjektSchreibFelder()
	End Function
	Private Function IGesetzesVorlage_ObjektIdentifikationsFelder() As Object Implements IGesetzesVorlage.ObjektIdentifikationsFelder
		IGesetzesVorlage_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
	End Function

	''' <summary>
	''' The ByRef parameters are passed on ByRef, so values filled in by the operation travel back
	''' through both layers to the COM caller.
	''' </summary>
	Private Sub IGesetzesVorlage_GesetzesVorlageLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef DefaultSecurityTyp As Object = Nothing) Implements IGesetzesVorlage.GesetzesVorlageLesen
		GesetzesVorlageLesen(Nummer:=Nummer, Kennung:=Kennung, Bezeichnung:=Bezeichnung, DefaultSecurityTyp:=DefaultSecurityTyp)
	End Sub


	Private Sub IGesetzesVorlage_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IGesetzesVorlage.ModifikationsNachweisLesen
		ModifikationsNachweisLesen(ZeitHinzugefügt:=ZeitHinzugefügt, BenutzerHinzugefügt:=BenutzerHinzugefügt, ZeitModifiziert:=ZeitModifiziert, BenutzerModifiziert:=BenutzerModifiziert)
	End Sub


	''' <summary>
	''' Only Nummer stays ByRef through this chain, matching the public method.
	''' </summary>
	Private Sub IGesetzesVorlage_GesetzesVorlageSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal DefaultSecurityTyp As Object = Nothing) Implements IGesetzesVorlage.GesetzesVorlageSchreiben
		GesetzesVorlageSchreiben(Nummer:=Nummer, Kennung:=Kennung, Bezeichnung:=Bezeichnung, DefaultSecurityTyp:=DefaultSecurityTyp)
	End Sub


	''' <summary>
	''' The type suffix in these private property names keeps them distinct from the public
	''' properties they wrap.
	''' </summary>
	Private ReadOnly Property Nummer_Integer() As Integer Implements IGesetzesVorlage.Nummer
		Get
			Nummer_Integer = Nummer
		End Get
	End Property

	''' <summary>
	''' Both accessors go through the public Default property, so reads and writes still become
	''' get_Feld and put_Feld calls.
	''' </summary>
	Private Property Feld_Object(ByVal sFeldName As String) As Object Implements IGesetzesVorlage.Feld
		Get
			Feld_Object = Feld(sFeldName:=sFeldName)
		End Get
		Set(ByVal value As Object)
			Feld(sFeldName:=sFeldName) = value
		End Set
	End Property
	Private ReadOnly Property ObjektKennung_Object() As Object Implements IGesetzesVorlage.ObjektKennung
		Get
			ObjektKennung_Object = ObjektKennung
		End Get
	End Property
	Private ReadOnly Property ObjektEintrag_String() As String Implements IGesetzesVorlage.ObjektEintrag
		Get
			ObjektEintrag_String = ObjektEintrag
		End Get
	End Property
	Private ReadOnly Property ObjektKriterien_Object() As Object Implements IGesetzesVorlage.ObjektKriterien
		Get
			ObjektKriterien_Object = ObjektKriterien
		End Get
	End Property

	Private Function IGesetzesVorlage_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IGesetzesVorlage.RecordSetAusgabe
		IGesetzesVorlage_RecordSetAusgabe = RecordSetAusgabe(sFelder:=sFelder)
	End Function


	Private Sub IGesetzesVorlage_OpenObject(ByVal sSessionId As String) Implements IGesetzesVorlage.OpenObject
		OpenObject(sSessionId:=sSessionId)
	End Sub


	Private Sub IGesetzesVorlage_CloseObject() Implements IGesetzesVorlage.CloseObject
		CloseObject()
	End Sub


	Private Sub IGesetzesVorlage_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IGesetzesVorlage.OpenRecordSet
		OpenRecordSet(sWhere:=sWhere, sSortedBy:=sSortedBy, bNoReadFirst:=bNoReadFirst)
	End Sub


	Private Sub IGesetzesVorlage_CloseRecordSet() Implements IGesetzesVorlage.CloseRecordSet
		CloseRecordSet()
	End Sub


	''' <summary>
	''' The setter is declared before the getter; accessor order has no effect on behaviour.
	''' </summary>
	Private Property RecordSet_Object(ByVal sFelder As Object) As Object Implements IGesetzesVorlage.RecordSet
		Set(ByVal value As Object)
			RecordSet(sFelder:=sFelder) = value
		End Set
		Get
			RecordSet_Object = RecordSet(sFelder:=sFelder)
		End Get
	End Property

	Private Function IGesetzesVorlage_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IGesetzesVorlage.Objekt
		IGesetzesVorlage_Objekt = Objekt(sFelder:=sFelder)
	End Function

	Private ReadOnly Property Liste_Object() As Object Implements IGesetzesVorlage.Liste
		Get
			Liste_Object = Liste
		End Get
	End Property

	''' <summary>
	''' Feld remains ByRef here too, so a written-back field name reaches the COM caller.
	''' </summary>
	Private Function IGesetzesVorlage_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IGesetzesVorlage.FeldLesen
		IGesetzesVorlage_FeldLesen = FeldLesen(Feld:=Feld, Where:=Where)
	End Function


	Private Function IGesetzesVorlage_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IGesetzesVorlage.FelderLesen
		IGesetzesVorlage_FelderLesen = FelderLesen(Felder:=Felder, Where:=Where)
	End Function


	Private Function IGesetzesVorlage_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IGesetzesVorlage.RecordSetLesen
		IGesetzesVorlage_RecordSetLesen = RecordSetLesen(Felder:=Felder, Where:=Where)
	End Function

	''' <summary>
	''' Both directions pass through the public property, each costing one dispatched call.
	''' </summary>
	Private Property AbsolutePosition_Integer() As Integer Implements IGesetzesVorlage.AbsolutePosition
		Get
			AbsolutePosition_Integer = AbsolutePosition
		End Get
		Set(ByVal value As Integer)
			AbsolutePosition = value
		End Set
	End Property
	Private ReadOnly Property EOF_Boolean() As Boolean Implements IGesetzesVorlage.EOF
		Get
			EOF_Boolean = EOF
		End Get
	End Property
	Private ReadOnly Property RowCount_Integer() As Integer Implements IGesetzesVorlage.RowCount
		Get
			RowCount_Integer = RowCount
		End Get
	End Property

	Private Function IGesetzesVorlage_NummerZiehen() As Integer Implements IGesetzesVorlage.NummerZiehen

		' The number is returned as produced; nothing is stored.
		IGesetzesVorlage_NummerZiehen = NummerZiehen()
	End Function

	Private Sub IGesetzesVorlage_Edit() Implements IGesetzesVorlage.Edit
		Edit()
	End Sub


	Private Sub IGesetzesVorlage_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IGesetzesVorlage.AddNew
		AddNew(nNummer:=nNummer)
	End Sub


	Private Sub IGesetzesVorlage_Update() Implements IGesetzesVorlage.Update
		Update()
	End Sub


	Private Sub IGesetzesVorlage_Delete(Optional ByVal Nummer As Object = Nothing) Implements IGesetzesVorlage.Delete
		Delete(Nummer:=Nummer)
	End Sub


	Private Sub IGesetzesVorlage_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IGesetzesVorlage.Move
		Move(nZeilen:=nZeilen, KennungLesen:=KennungLesen)
	End Sub


	Private Sub IGesetzesVorlage_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IGesetzesVorlage.MoveFirst
		MoveFirst(KennungLesen:=KennungLesen)
	End Sub


	Private Sub IGesetzesVorlage_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IGesetzesVorlage.MoveLast
		MoveLast(KennungLesen:=KennungLesen)
	End Sub


	Private Sub IGesetzesVorlage_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IGesetzesVorlage.MoveNext
		MoveNext(KennungLesen:=KennungLesen)
	End Sub


	Private Sub IGesetzesVorlage_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IGesetzesVorlage.MovePrevious
		MovePrevious(KennungLesen:=KennungLesen)
	End Sub


	Private Sub IGesetzesVorlage_Requery(ByVal nZeilen As Integer) Implements IGesetzesVorlage.Requery
		Requery(nZeilen:=nZeilen)
	End Sub

	''' <summary>
	''' Goes through the public override, which itself only reads or writes the base class value.
	''' </summary>
	Private Property StringRef_String() As String Implements IGesetzesVorlage.StringRef
		Get
			StringRef_String = StringRef
		End Get
		Set(ByVal Value As String)
			StringRef = Value
		End Set
	End Property
	''' <summary>
	''' Forwards to the public override, and from there to the base class flag.
	''' </summary>
	Private Property NoDestroy_Boolean() As Boolean Implements IGesetzesVorlage.NoDestroy
		Get
			NoDestroy_Boolean = NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			NoDestroy = Value
		End Set
	End Property

#End Region


End Class
