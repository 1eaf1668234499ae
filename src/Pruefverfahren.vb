' Client-side COM proxy: each public member hands ClntOrbHelper the reference from CheckRef(), a
' remote operation name, a per-member array of parameter names and the arguments, then returns
' whatever the helper returns. A PCSVBException from any call becomes a COMException whose HRESULT
' is -2146828288 plus the error number, and other exceptions pass through unchanged. The private
' _V2 members at the end implement IPruefverfahren only by calling the public members, so COM and
' .NET callers take the same path. Record with RecordLesen and RecordSchreiben bundles the
' multi-argument read and write into one value for .NET callers. Apart from the cached name arrays
' the class holds no state of its own and enforces no call order. Option Strict is off unless
' TARGET_DB is INFORMIX, which allows implicit narrowing and late binding in this file.
#If TARGET_DB <> "INFORMIX" Then
Option Strict Off
#End If

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops COM interop from generating a class interface. COM clients
''' therefore reach members only through IPruefverfahren, the declared default interface, which the
''' private _V2 members implement. The Guid and ProgId are what COM registration publishes, so
''' changing either breaks clients already bound to them.
''' </summary>
<ComVisible(True), Guid("9A0612B8-887A-549E-8EA7-DA0D01271D85"), ProgId("PriteRia.Pruefverfahren"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IPruefverfahren))> _
Public NotInheritable Class Pruefverfahren
	Inherits PCSObject
	Implements IPruefverfahren
	''' <summary>
	''' Returned by getId. It has the shape of an OMG IDL repository id, a scope and name followed
	''' by major.minor.
	''' </summary>
	Const sTypeId As String = "IDL:PCS/Pruefverfahren:1.0"
	''' <summary>
	''' Fixed name reported through the ClassName override.
	''' </summary>
	Const _sClassName As String = "Pruefverfahren"

	''' <summary>
	''' Adds nothing to PCSObject's constructor, since this class declares no fields needing setup.
	''' </summary>
	Public Sub New()
		MyBase.New()

	End Sub


	''' <summary>
	''' Overrides PCSObject.getId to report the constant type id instead of computing one.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	''' <summary>
	''' Lets PCSObject ask for the class name without knowing the concrete type.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property


	'''begin:member:lPUBLIC:Export:object:33:134217728:70:33
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' A Static local in an instance member is kept per instance and initialised once, with
		' thread-safe initialisation, so each object builds this array on its first call only. The
		' names line up by position with the arguments passed after it, so adding or reordering a
		' parameter means changing both.
		Static sParamNames() As String = {"isStruktur"}
		Try
			' An omitted isStruktur arrives as Nothing and is forwarded as Nothing; no default is
			' applied here. The helper's result is returned untouched as Object.
			Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParamNames, isStruktur)

		Catch exc As PCSVBException
			' -2146828288 is 0x800A0000, so the error number lands in the low 16 bits: number 91
			' gives -2146828197, which is 0x800A005B. Numbers above 65535 spill into the facility
			' bits, for example 65536 yields 0x800B0000.
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:_Import:Import:2:33
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		Static sParamNames() As String = {"vVorgabe", "vDummy"}
		Try
			' The remote operation is named "_Import", not "Import", so renaming the .NET method
			' must leave this string as it is.
			ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParamNames, vVorgabe, vDummy)

		Catch exc As PCSVBException
			' Every member repeats this same mapping inline, so a change to the HRESULT range has
			' to be made in each catch block.
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:ObjektLeseFelder:object:33:134217728:70:33
	Public Function ObjektLeseFelder() As Object
		' Calls without arguments still pass an empty name array.
		Static sParamNames() As String = {}
		Try
			' The returned Object is passed on without inspection, so its shape is whatever the
			' remote side sends.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:ObjektSchreibFelder:object:33:134217728:70:33
	Public Function ObjektSchreibFelder() As Object
		Static sParamNames() As String = {}
		Try
			' The count of these fields comes from ObjektSchreibFelderAnzahl, which is a separate
			' remote call and is not derived from this result.
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:ObjektIdentifikationsFelder:object:33:134217728:70:33
	Public Function ObjektIdentifikationsFelder() As Object
		Static sParamNames() As String = {}
		Try
			' Same pattern as the other field-list functions, with only the operation name
			' differing.
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:PrüfverfahrenLesen:8:5
	Public Sub PrüfverfahrenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef lGesetzesVorlageNr As Object = Nothing, Optional ByRef lSequenzNr As Object = Nothing, Optional ByRef sOLESchlüssel As Object = Nothing, Optional ByRef vPrüfverfahrenZuordnung As Object = Nothing, Optional ByRef HinweisText As Object = Nothing)
		' The eight names match the eight ByRef parameters in order; RecordLesen depends on this
		' order too.
		Static sParamNames() As String = {"nNummer", "sKennung", "sTyp", "lGesetzesVorlageNr", "lSequenzNr", "sOLESchlüssel", "vPrüfverfahrenZuordnung", "HinweisText"}
		Try
			' The remote name spells the umlaut as "ue" while the .NET method and the
			' parameter-name strings keep "ü". Results come back through the ByRef arguments, so
			' callers must pass variables, not expressions, to see them.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef(), "PruefverfahrenLesen", sParamNames, nNummer, sKennung, sTyp, lGesetzesVorlageNr, lSequenzNr, sOLESchlüssel, vPrüfverfahrenZuordnung, HinweisText)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:ModifikationsNachweisLesen:4:5
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
		' Four names for the four ByRef outputs, in the same order as the arguments.
		Static sParamNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		Try
			' One round trip fills all four values. The single-value properties ZeitHinzugefügt,
			' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert each cost a call of
			' their own.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParamNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:PrüfverfahrenSchreiben:7:5
	Public Sub PrüfverfahrenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTyp As Object = Nothing, Optional ByVal lGesetzesVorlageNr As Object = Nothing, Optional ByVal lSequenzNr As Object = Nothing, Optional ByVal sOLESchlüssel As Object = Nothing, Optional ByVal vPrüfverfahrenZuordnung As Object = Nothing, Optional ByVal HinweisText As Object = Nothing)
		' Seven names with no nNummer, so a write never sends the number; it can only be chosen
		' through AddNew.
		Static sParamNames() As String = {"sKennung", "sTyp", "lGesetzesVorlageNr", "lSequenzNr", "sOLESchlüssel", "vPrüfverfahrenZuordnung", "HinweisText"}
		Try
			' All arguments are ByVal, so nothing the remote side does flows back to the caller.
			' Omitted ones travel as Nothing.
			ClntOrbHelper.prc_vvvvvvvvvvvvvv(CheckRef(), "PruefverfahrenSchreiben", sParamNames, sKennung, sTyp, lGesetzesVorlageNr, lSequenzNr, sOLESchlüssel, vPrüfverfahrenZuordnung, HinweisText)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:Nummer:integer:3:5
	ReadOnly Property Nummer() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only, with no put_Nummer. Assigning to the property name inside Get sets
				' the value the getter returns.
				Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:ZeitHinzugefügt:string:300:4096:3:5:selection
	ReadOnly Property ZeitHinzugefügt() As String
		Get
			Static sParamNames() As String = {}
			Try
				' The operation name transliterates the umlaut ("get_ZeitHinzugefuegt") while the
				' property keeps it.
				ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:BenutzerHinzugefügt:string:300:4096:3:5:selection
	ReadOnly Property BenutzerHinzugefügt() As String
		Get
			Static sParamNames() As String = {}
			Try
				' Same transliteration rule as ZeitHinzugefügt.
				BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:ZeitModifiziert:string:300:4096:3:5:selection
	ReadOnly Property ZeitModifiziert() As String
		Get
			Static sParamNames() As String = {}
			Try
				' No umlaut in this name, so the remote name matches the property directly.
				ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:BenutzerModifiziert:string:300:4096:3:5:selection
	ReadOnly Property BenutzerModifiziert() As String
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only, like the other modification-trail properties; none of them has a
				' setter.
				BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:Kennung:string:300:256:35:5
	Property Kennung() As String
		Get
			Static sParamNames() As String = {}
			Try
				Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As String)
			' The Set accessor keeps its own Static array, separate from the getter's empty one,
			' and names its single argument "value".
			Static sParamNames() As String = {"value"}
			Try
				' Writes one field through put_Kennung; PrüfverfahrenSchreiben can send the same
				' value together with the others in one call.
				ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:Typ:string:300:1:35:7
	Property Typ() As String
		Get
			Static sParamNames() As String = {}
			Try
				Typ = ClntOrbHelper.fns_(CheckRef(), "get_Typ", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As String)
			Static sParamNames() As String = {"value"}
			Try
				' Same get/put pairing as Kennung, differing only in the operation name.
				ClntOrbHelper.prc_vs(CheckRef(), "put_Typ", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:GesetzesVorlageNr:integer:3:1
	Property GesetzesVorlageNr() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				GesetzesVorlageNr = ClntOrbHelper.fnl_(CheckRef(), "get_GesetzesVorlageNr", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Static sParamNames() As String = {"value"}
			Try
				' VB Integer is 32-bit, so the full Int32 range is passed unchanged with no range
				' check here.
				ClntOrbHelper.prc_vl(CheckRef(), "put_GesetzesVorlageNr", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:SequenzNr:integer:3:33
	Property SequenzNr() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Read through the same integer-returning helper as Nummer and GesetzesVorlageNr.
				SequenzNr = ClntOrbHelper.fnl_(CheckRef(), "get_SequenzNr", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Static sParamNames() As String = {"value"}
			Try
				' Forwarded without validation; any limits on the sequence number are not checked
				' in this class.
				ClntOrbHelper.prc_vl(CheckRef(), "put_SequenzNr", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:OLESchlüssel:string:38:256:35:7
	Property OLESchlüssel() As String
		Get
			Static sParamNames() As String = {}
			Try
				' The remote names use "Schluessel" while the property is OLESchlüssel.
				OLESchlüssel = ClntOrbHelper.fns_(CheckRef(), "get_OLESchluessel", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As String)
			Static sParamNames() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_OLESchluessel", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:Feld:object:38:256:35:3
	Default Property Feld(ByVal sFeldName As String) As Object
		Get
			' As the Default property, obj("name") reads through get_Feld with the field name as
			' the only argument.
			Static sParamNames() As String = {"sFeldName"}
			Try
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParamNames, sFeldName)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As Object)
			' The Set sends the field name first and the value second, matching the order of the
			' two names.
			Static sParamNames() As String = {"sFeldName", "value"}
			Try
				ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParamNames, sFeldName, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:ObjektKennung:object:16777232:1
	ReadOnly Property ObjektKennung() As Object
		Get
			Static sParamNames() As String = {}
			Try
				' Returned as an Object with no conversion.
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:ObjektEintrag:string:3:256
	ReadOnly Property ObjektEintrag() As String
		Get
			Static sParamNames() As String = {}
			Try
				' String result passed straight back.
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:ObjektKriterien:object:16777240:1
	ReadOnly Property ObjektKriterien() As Object
		Get
			Static sParamNames() As String = {}
			Try
				' Like ObjektKennung, returned as an untyped Object.
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:RecordSetAusgabe:object:16777248:1:8192
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Static sParamNames() As String = {"sFelder"}
		Try
			' sFelder is optional and goes out as Nothing when omitted.
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParamNames, sFelder)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:OpenObject:1:17
	Public Sub OpenObject(ByVal sSessionId As String)
		Static sParamNames() As String = {"sSessionId"}
		Try
			' The session id is sent as given. This class does not store it, nor check whether an
			' object is already open.
			ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParamNames, sSessionId)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:CloseObject:0:17
	Public Sub CloseObject()
		Static sParamNames() As String = {}
		Try
			' Nothing here pairs CloseObject with OpenObject; calling it twice simply makes two
			' remote calls.
			ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:OpenRecordSet:3:1
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		Static sParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			' The three optional arguments are forwarded as Nothing when omitted, so any defaults
			' for where, sort order or first read are decided by the remote side.
			ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParamNames, sWhere, sSortedBy, bNoReadFirst)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:CloseRecordSet:0:1
	Public Sub CloseRecordSet()
		Static sParamNames() As String = {}
		Try
			' Like CloseObject, this is not tracked locally.
			ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:ObjektLeseFelderAnzahl:integer:3:256
	Public Function ObjektLeseFelderAnzahl() As Integer
		Static sParamNames() As String = {}
		Try
			' A separate round trip from ObjektLeseFelder, and not computed from that function's
			' result.
			ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:ObjektSchreibFelderAnzahl:integer:3:256
	Public Function ObjektSchreibFelderAnzahl() As Integer
		Static sParamNames() As String = {}
		Try
			' Counterpart of ObjektLeseFelderAnzahl for the write field list.
			ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:RecordSet:object:16777232:1:1
	Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal Value As Object)
			' The property is indexed by sFelder. The Set sends the index then the value, and
			' declaring Set before Get has no effect in VB.
			Static sParamNames() As String = {"sFelder", "value"}
			Try
				ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParamNames, sFelder, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
		Get
			Static sParamNames() As String = {"sFelder"}
			Try
				' The getter sends only the index, under its own one-name array.
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParamNames, sFelder)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:Objekt:object:16777232:1:8192
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Static sParamNames() As String = {"sFelder"}
		Try
			' Same single optional argument as RecordSetAusgabe, sent under a different operation
			' name.
			Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParamNames, sFelder)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:Liste:object:1:16777216:70:3
	ReadOnly Property Liste() As Object
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only Object with no arguments.
				Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:FeldLesen:object:1:3
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		Static sParamNames() As String = {"Feld", "Where"}
		Try
			' Feld is declared ByRef and handed to the helper as-is, so if the helper writes
			' through it the caller's string changes. Where is ByVal and is sent verbatim.
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParamNames, Feld, Where)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:FelderLesen:object:1:8192
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sParamNames() As String = {"Felder", "Where"}
		Try
			' Felder is untyped, so any value the caller supplies is passed through without
			' conversion.
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParamNames, Felder, Where)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:RecordSetLesen:object:1:8192
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sParamNames() As String = {"Felder", "Where"}
		Try
			' Same argument pair as FelderLesen, sent under a different operation name.
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParamNames, Felder, Where)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:AbsolutePosition:integer:3:16777217
	Property AbsolutePosition() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Plain Int32 read, with no caching; every access is a remote call.
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Static sParamNames() As String = {"value"}
			Try
				' The new position is sent as given, with no bounds check in this class.
				ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:BOF:boolean:1:16777217
	ReadOnly Property BOF() As Boolean
		Get
			Static sParamNames() As String = {}
			Try
				' Boolean result from the boolean-returning helper; each read is a fresh remote
				' call.
				BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:Count:integer:3:1
	ReadOnly Property Count() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Count and RowCount are separate remote reads of different operations, so they
				' should not be assumed equal.
				Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:EOF:boolean:1:16777217
	ReadOnly Property EOF() As Boolean
		Get
			Static sParamNames() As String = {}
			Try
				' Read fresh on each access, so a loop testing EOF makes one round trip per test.
				EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:LockEdits:boolean:1:16777217
	ReadOnly Property LockEdits() As Boolean
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only; there is no put_LockEdits.
				LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:NameEnvironment:string:3:256
	ReadOnly Property NameEnvironment() As String
		Get
			Static sParamNames() As String = {}
			Try
				' One of three read-only name strings that differ only in the operation name.
				NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:NameConnection:string:3:256
	ReadOnly Property NameConnection() As String
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only string, forwarded unchanged.
				NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:NameRecordSet:string:3:256
	ReadOnly Property NameRecordSet() As String
		Get
			Static sParamNames() As String = {}
			Try
				' Read-only string, forwarded unchanged.
				NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:PercentPosition:float:5:16777217
	Property PercentPosition() As Single
		Get
			Static sParamNames() As String = {}
			Try
				' Single-precision value through the float helper, unlike the Int32 position
				' properties.
				PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
		Set(ByVal Value As Single)
			Static sParamNames() As String = {"value"}
			Try
				' The value is sent as a Single without any range check.
				ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sParamNames, Value)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Set
	End Property

	'''begin:member:lPUBLIC:Restartable:boolean:1:16777217
	ReadOnly Property Restartable() As Boolean
		Get
			Static sParamNames() As String = {}
			Try
				' Boolean read, like BOF and EOF.
				Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:RowCount:integer:3:16777217
	ReadOnly Property RowCount() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Each read is a remote call.
				RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:Updatable:integer:3:16777217
	ReadOnly Property Updatable() As Integer
		Get
			Static sParamNames() As String = {}
			Try
				' Declared Integer, not Boolean, so callers get the numeric value the remote side
				' returns.
				Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sParamNames)

			Catch exc As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
			End Try
		End Get
	End Property

	'''begin:member:lPUBLIC:NummerZiehen:integer:3:0
	Public Function NummerZiehen() As Integer
		Static sParamNames() As String = {}
		Try
			' Returns the remote result directly; this class does not keep the number or pass it
			' to AddNew.
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Function

	'''begin:member:lPUBLIC:Edit:0:1
	Public Sub Edit()
		Static sParamNames() As String = {}
		Try
			' No local edit flag is set, so Update is not blocked here if Edit was skipped.
			ClntOrbHelper.prc_(CheckRef(), "Edit", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:AddNew:1:1:30
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Static sParamNames() As String = {"nNummer"}
		Try
			' The optional nNummer is the only way this class sends a number for a record, and it
			' is forwarded as Nothing when omitted.
			ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParamNames, nNummer)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:Update:0:1
	Public Sub Update()
		Static sParamNames() As String = {}
		Try
			' Sends no data of its own; values must have been set through the properties or
			' PrüfverfahrenSchreiben beforehand.
			ClntOrbHelper.prc_(CheckRef(), "Update", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:Delete:0:1
	Public Sub Delete()
		Static sParamNames() As String = {}
		Try
			' No confirmation and no local state change; the call is forwarded as is.
			ClntOrbHelper.prc_(CheckRef(), "Delete", sParamNames)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:Move:2:1:30
	Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Static sParamNames() As String = {"nZeilen", "KennungLesen"}
		Try
			' nZeilen may be negative or zero, since no check is made before forwarding.
			ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParamNames, nZeilen, KennungLesen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:MoveFirst:0:1:30
	Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Static sParamNames() As String = {"KennungLesen"}
		Try
			' KennungLesen is optional and forwarded as Nothing when omitted, as in the other Move
			' members.
			ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParamNames, KennungLesen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:MoveLast:0:1:30
	Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Static sParamNames() As String = {"KennungLesen"}
		Try
			' Same shape as MoveFirst, differing only in the operation name.
			ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParamNames, KennungLesen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:MoveNext:0:1:30
	Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Static sParamNames() As String = {"KennungLesen"}
		Try
			' Same shape as MoveFirst, differing only in the operation name.
			ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParamNames, KennungLesen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:MovePrevious:0:1:30
	Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Static sParamNames() As String = {"KennungLesen"}
		Try
			' Same shape as MoveFirst, differing only in the operation name.
			ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParamNames, KennungLesen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:member:lPUBLIC:Requery:1:1
	Sub Requery(ByVal nZeilen As Integer)
		Static sParamNames() As String = {"nZeilen"}
		Try
			' Unlike the Move members, nZeilen here is required and has no second argument.
			ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParamNames, nZeilen)

		Catch exc As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
		End Try
	End Sub

	'''begin:objectReference:lPREDEFINED:StringRef
	Public Overrides Property StringRef() As String
		Get
            ' Forwards to PCSObject unchanged; StringRef_V2 reaches the base value through this
            ' override.
            Return MyBase.StringRef

		End Get
		Set(ByVal Value As String )
            MyBase.StringRef = value

		End Set
	End Property

	'''begin:member:lPREDEFINED:NoDestroy:boolean
	Public Overrides Property NoDestroy() As Boolean
		Get
            ' Forwards to PCSObject unchanged, for use by NoDestroy_V2.
            Return MyBase.NoDestroy

		End Get
		Set(ByVal Value As Boolean )
            MyBase.NoDestroy = value

		End Set
	End Property

#Region " Recordbasierte Schnittstelle (erzeugt) "
	''' <summary>
	''' Hidden from COM and marked Serializable. Every field is Object, and the field order matches
	''' the parameters of PrüfverfahrenLesen.
	''' </summary>
	<Serializable(), ComVisible(False)> _
	Structure Record
		Public nNummer As Object
		Public sKennung As Object
		Public sTyp As Object
		Public lGesetzesVorlageNr As Object
		Public lSequenzNr As Object
		Public sOLESchlüssel As Object
		Public vPrüfverfahrenZuordnung As Object
		Public HinweisText As Object
	End Structure
#End Region

#Region " Recordbasierte Schnittstelle für COM (erzeugt) "
	<ComVisible(False)>
	Public Function RecordLesen() As Record
		' Upper bound 7 gives eight slots, indexes 0 to 7, one per ByRef output.
		Dim aobjParams(7) As Object
		' Array elements are passed by reference, so values written back through the ByRef
		' parameters land in the array slots.
		Call PrüfverfahrenLesen(aobjParams(0), aobjParams(1), aobjParams(2), aobjParams(3), aobjParams(4), aobjParams(5), aobjParams(6), aobjParams(7))
		' Slot n maps to the n-th parameter of PrüfverfahrenLesen; reordering either side
		' mismatches the fields.
		Return New Record With {
			.nNummer = aobjParams(0),
			.sKennung = aobjParams(1),
			.sTyp = aobjParams(2),
			.lGesetzesVorlageNr = aobjParams(3),
			.lSequenzNr = aobjParams(4),
			.sOLESchlüssel = aobjParams(5),
			.vPrüfverfahrenZuordnung = aobjParams(6),
			.HinweisText = aobjParams(7)
		}
	End Function

	<ComVisible(False)>
	Public Sub RecordSchreiben(r As Record)
		' r is a copy of the caller's structure, because Record is a value type passed ByVal.
		Dim lsKennung As Object
		lsKennung = r.sKennung
		' Only seven fields are sent, so r.nNummer is ignored and a Record read and written back
		' never changes the number.
		Call PrüfverfahrenSchreiben(
			lsKennung,
			r.sTyp,
			r.lGesetzesVorlageNr,
			r.lSequenzNr,
			r.sOLESchlüssel,
			r.vPrüfverfahrenZuordnung,
			r.HinweisText
		)
	End Sub
#End Region

#Region " Interface IPruefverfahren für COM "
	''' <summary>
	''' The brackets only quote the identifier; the call goes to the public Export.
	''' </summary>
	Private Function Export_V2(Optional ByVal isStruktur As Object = Nothing) As Object Implements IPruefverfahren.Export
		Return [Export](isStruktur)
	End Function

	''' <summary>
	''' Forwards both arguments, so the remote name "_Import" is used for COM callers too.
	''' </summary>
	Private Sub Import_V2(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IPruefverfahren.Import
		Call Me.[Import](vVorgabe, vDummy)
	End Sub

	''' <summary>
	''' Returns the public function's result unchanged.
	''' </summary>
	Private Function ObjektLeseFelder_V2() As Object Implements IPruefverfahren.ObjektLeseFelder
		Return ObjektLeseFelder()
	End Function

	''' <summary>
	''' Same pass-through as ObjektLeseFelder_V2.
	''' </summary>
	Private Function ObjektSchreibFelder_V2() As Object Implements IPruefverfahren.ObjektSchreibFelder
		Return ObjektSchreibFelder()
	End Function

	''' <summary>
	''' Same pass-through as ObjektLeseFelder_V2.
	''' </summary>
	Private Function ObjektIdentifikationsFelder_V2() As Object Implements IPruefverfahren.ObjektIdentifikationsFelder
		Return ObjektIdentifikationsFelder()
	End Function

	''' <summary>
	''' The ByRef parameters are chained through to the public method, so values written back reach
	''' the COM caller's variables.
	''' </summary>
	Private Sub PrüfverfahrenLesen_V2(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef lGesetzesVorlageNr As Object = Nothing, Optional ByRef lSequenzNr As Object = Nothing, Optional ByRef sOLESchlüssel As Object = Nothing, Optional ByRef vPrüfverfahrenZuordnung As Object = Nothing, Optional ByRef HinweisText As Object = Nothing) Implements IPruefverfahren.PrüfverfahrenLesen
		Call PrüfverfahrenLesen(nNummer, sKennung, sTyp, lGesetzesVorlageNr, lSequenzNr, sOLESchlüssel, vPrüfverfahrenZuordnung, HinweisText)
	End Sub

	''' <summary>
	''' Same ByRef chaining as PrüfverfahrenLesen_V2, with four outputs.
	''' </summary>
	Private Sub ModifikationsNachweisLesen_V2(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IPruefverfahren.ModifikationsNachweisLesen
		Call ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
	End Sub

	''' <summary>
	''' ByVal throughout, so nothing flows back to COM callers.
	''' </summary>
	Private Sub PrüfverfahrenSchreiben_V2(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTyp As Object = Nothing, Optional ByVal lGesetzesVorlageNr As Object = Nothing, Optional ByVal lSequenzNr As Object = Nothing, Optional ByVal sOLESchlüssel As Object = Nothing, Optional ByVal vPrüfverfahrenZuordnung As Object = Nothing, Optional ByVal HinweisText As Object = Nothing) Implements IPruefverfahren.PrüfverfahrenSchreiben
		Call PrüfverfahrenSchreiben(sKennung, sTyp, lGesetzesVorlageNr, lSequenzNr, sOLESchlüssel, vPrüfverfahrenZuordnung, HinweisText)
	End Sub

	''' <summary>
	''' Read-only on the interface as well.
	''' </summary>
	Private ReadOnly Property Nummer_V2() As Integer Implements IPruefverfahren.Nummer
		Get
			Return Nummer
		End Get
	End Property

	''' <summary>
	''' Read-only on the interface, forwarding to the public property.
	''' </summary>
	Private ReadOnly Property ZeitHinzugefügt_V2() As String Implements IPruefverfahren.ZeitHinzugefügt
		Get
			Return ZeitHinzugefügt
		End Get
	End Property

	''' <summary>
	''' Read-only on the interface, forwarding to the public property.
	''' </summary>
	Private ReadOnly Property BenutzerHinzugefügt_V2() As String Implements IPruefverfahren.BenutzerHinzugefügt
		Get
			Return BenutzerHinzugefügt
		End Get
	End Property

	''' <summary>
	''' Read-only on the interface, forwarding to the public property.
	''' </summary>
	Private ReadOnly Property ZeitModifiziert_V2() As String Implements IPruefverfahren.ZeitModifiziert
		Get
			Return ZeitModifiziert
		End Get
	End Property

	''' <summary>
	''' Read-only on the interface, forwarding to the public property.
	''' </summary>
	Private ReadOnly Property BenutzerModifiziert_V2() As String Implements IPruefverfahren.BenutzerModifiziert
		Get
			Return BenutzerModifiziert
		End Get
	End Property

	''' <summary>
	''' Get and Set each forward to the public property, so each access is still one remote call.
	''' </summary>
	Private Property Kennung_V2() As String Implements IPruefverfahren.Kennung
		Get
			Return Kennung
		End Get
		Set
			Kennung = Value
		End Set
	End Property

	''' <summary>
	''' Same Get/Set forwarding as Kennung_V2.
	''' </summary>
	Private Property Typ_V2() As String Implements IPruefverfahren.Typ
		Get
			Return Typ
		End Get
		Set
			Typ = Value
		End Set
	End Property

	''' <summary>
	''' Same Get/Set forwarding as Kennung_V2.
	''' </summary>
	Private Property GesetzesVorlageNr_V2() As Integer Implements IPruefverfahren.GesetzesVorlageNr
		Get
			Return GesetzesVorlageNr
		End Get
		Set
			GesetzesVorlageNr = Value
		End Set
	End Property

	''' <summary>
	''' Same Get/Set forwarding as Kennung_V2.
	''' </summary>
	Private Property SequenzNr_V2() As Integer Implements IPruefverfahren.SequenzNr
		Get
			Return SequenzNr
		End Get
		Set
			SequenzNr = Value
		End Set
	End Property

	''' <summary>
	''' Same Get/Set forwarding as Kennung_V2.
	''' </summary>
	Private Property OLESchlüssel_V2() As String Implements IPruefverfahren.OLESchlüssel
		Get
			Return OLESchlüssel
		End Get
		Set
			OLESchlüssel = Value
		End Set
	End Property

	''' <summary>
	''' Indexed form of the default property; the field name is passed on in both accessors.
	''' </summary>
	Private Property Feld_V2(ByVal sFeldName As String) As Object Implements IPruefverfahren.Feld
		Get
			Return Feld(sFeldName)
		End Get
		Set(ByVal Value As Object)
			Feld(sFeldName) = Value
		End Set
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property ObjektKennung_V2() As Object Implements IPruefverfahren.ObjektKennung
		Get
			Return ObjektKennung
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property ObjektEintrag_V2() As String Implements IPruefverfahren.ObjektEintrag
		Get
			Return ObjektEintrag
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property ObjektKriterien_V2() As Object Implements IPruefverfahren.ObjektKriterien
		Get
			Return ObjektKriterien
		End Get
	End Property

	''' <summary>
	''' The optional argument is passed on as received, Nothing included.
	''' </summary>
	Private Function RecordSetAusgabe_V2(Optional ByVal sFelder As Object = Nothing) As Object Implements IPruefverfahren.RecordSetAusgabe
		Return RecordSetAusgabe(sFelder)
	End Function

	''' <summary>
	''' Me. makes the call explicitly target this instance's public OpenObject.
	''' </summary>
	Private Sub OpenObject_V2(ByVal sSessionId As String) Implements IPruefverfahren.OpenObject
		Call Me.OpenObject(sSessionId)
	End Sub

	''' <summary>
	''' Plain forward; no state is checked.
	''' </summary>
	Private Sub CloseObject_V2() Implements IPruefverfahren.CloseObject
		Call CloseObject()
	End Sub

	''' <summary>
	''' All three optional arguments are passed on as received.
	''' </summary>
	Private Sub OpenRecordSet_V2(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IPruefverfahren.OpenRecordSet
		Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub

	''' <summary>
	''' Plain forward.
	''' </summary>
	Private Sub CloseRecordSet_V2() Implements IPruefverfahren.CloseRecordSet
		Call CloseRecordSet()
	End Sub

	''' <summary>
	''' Returns the remote count unchanged.
	''' </summary>
	Private Function ObjektLeseFelderAnzahl_V2() As Integer Implements IPruefverfahren.ObjektLeseFelderAnzahl
		Return ObjektLeseFelderAnzahl()
	End Function

	''' <summary>
	''' Returns the remote count unchanged.
	''' </summary>
	Private Function ObjektSchreibFelderAnzahl_V2() As Integer Implements IPruefverfahren.ObjektSchreibFelderAnzahl
		Return ObjektSchreibFelderAnzahl()
	End Function

	''' <summary>
	''' Both accessors pass sFelder on as the index.
	''' </summary>
	Private Property RecordSet_V2(ByVal sFelder As Object) As Object Implements IPruefverfahren.RecordSet
		Set(ByVal Value As Object)
			RecordSet(sFelder) = Value
		End Set
		Get
			Return RecordSet(sFelder)
		End Get
	End Property

	''' <summary>
	''' The optional argument is passed on as received.
	''' </summary>
	Private Function Objekt_V2(Optional ByVal sFelder As Object = Nothing) As Object Implements IPruefverfahren.Objekt
		Return Objekt(sFelder)
	End Function

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property Liste_V2() As Object Implements IPruefverfahren.Liste
		Get
			Return Liste
		End Get
	End Property

	''' <summary>
	''' Feld stays ByRef through the chain, so COM callers see any value written back into it.
	''' </summary>
	Private Function FeldLesen_V2(ByRef Feld As String, ByVal Where As String) As Object Implements IPruefverfahren.FeldLesen
		Return FeldLesen(Feld, Where)
	End Function

	''' <summary>
	''' Both arguments are passed on unchanged.
	''' </summary>
	Private Function FelderLesen_V2(ByVal Felder As Object, ByVal Where As String) As Object Implements IPruefverfahren.FelderLesen
		Return FelderLesen(Felder, Where)
	End Function

	''' <summary>
	''' Both arguments are passed on unchanged.
	''' </summary>
	Private Function RecordSetLesen_V2(ByVal Felder As Object, ByVal Where As String) As Object Implements IPruefverfahren.RecordSetLesen
		Return RecordSetLesen(Felder, Where)
	End Function

	''' <summary>
	''' Get and Set both forward to the public property.
	''' </summary>
	Private Property AbsolutePosition_V2() As Integer Implements IPruefverfahren.AbsolutePosition
		Get
			Return AbsolutePosition
		End Get
		Set
			AbsolutePosition = Value
		End Set
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property BOF_V2() As Boolean Implements IPruefverfahren.BOF
		Get
			Return BOF
		End Get
	End Property

	''' <summary>
	''' Read-only forward, a separate remote read from RowCount.
	''' </summary>
	Private ReadOnly Property Count_V2() As Integer Implements IPruefverfahren.Count
		Get
			Return Count
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property EOF_V2() As Boolean Implements IPruefverfahren.EOF
		Get
			Return EOF
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property LockEdits_V2() As Boolean Implements IPruefverfahren.LockEdits
		Get
			Return LockEdits
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property NameEnvironment_V2() As String Implements IPruefverfahren.NameEnvironment
		Get
			Return NameEnvironment
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property NameConnection_V2() As String Implements IPruefverfahren.NameConnection
		Get
			Return NameConnection
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property NameRecordSet_V2() As String Implements IPruefverfahren.NameRecordSet
		Get
			Return NameRecordSet
		End Get
	End Property

	''' <summary>
	''' Single in both directions, matching the public property.
	''' </summary>
	Private Property PercentPosition_V2() As Single Implements IPruefverfahren.PercentPosition
		Get
			Return PercentPosition
		End Get
		Set
			PercentPosition = Value
		End Set
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property Restartable_V2() As Boolean Implements IPruefverfahren.Restartable
		Get
			Return Restartable
		End Get
	End Property

	''' <summary>
	''' Read-only forward.
	''' </summary>
	Private ReadOnly Property RowCount_V2() As Integer Implements IPruefverfahren.RowCount
		Get
			Return RowCount
		End Get
	End Property

	''' <summary>
	''' Keeps the Integer type of the public property.
	''' </summary>
	Private ReadOnly Property Updatable_V2() As Integer Implements IPruefverfahren.Updatable
		Get
			Return Updatable
		End Get
	End Property

	''' <summary>
	''' Returns the drawn number unchanged.
	''' </summary>
	Private Function NummerZiehen_V2() As Integer Implements IPruefverfahren.NummerZiehen
		Return NummerZiehen()
	End Function

	''' <summary>
	''' Plain forward, with no call-order checks.
	''' </summary>
	Private Sub Edit_V2() Implements IPruefverfahren.Edit
		Call Edit()
	End Sub

	''' <summary>
	''' The optional number is passed on as received.
	''' </summary>
	Private Sub AddNew_V2(Optional ByVal nNummer As Object = Nothing) Implements IPruefverfahren.AddNew
		Call AddNew(nNummer)
	End Sub

	''' <summary>
	''' Plain forward.
	''' </summary>
	Private Sub Update_V2() Implements IPruefverfahren.Update
		Call Update()
	End Sub

	''' <summary>
	''' Plain forward.
	''' </summary>
	Private Sub Delete_V2() Implements IPruefverfahren.Delete
		Call Delete()
	End Sub

	''' <summary>
	''' Both arguments are passed on unchanged.
	''' </summary>
	Private Sub Move_V2(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IPruefverfahren.Move
		Call Move(nZeilen, KennungLesen)
	End Sub

	''' <summary>
	''' The optional argument is passed on as received.
	''' </summary>
	Private Sub MoveFirst_V2(Optional ByVal KennungLesen As Object = Nothing) Implements IPruefverfahren.MoveFirst
		Call MoveFirst(KennungLesen)
	End Sub

	''' <summary>
	''' The optional argument is passed on as received.
	''' </summary>
	Private Sub MoveLast_V2(Optional ByVal KennungLesen As Object = Nothing) Implements IPruefverfahren.MoveLast
		Call MoveLast(KennungLesen)
	End Sub

	''' <summary>
	''' The optional argument is passed on as received.
	''' </summary>
	Private Sub MoveNext_V2(Optional ByVal KennungLesen As Object = Nothing) Implements IPruefverfahren.MoveNext
		Call MoveNext(KennungLesen)
	End Sub

	''' <summary>
	''' The optional argument is passed on as received.
	''' </summary>
	Private Sub MovePrevious_V2(Optional ByVal KennungLesen As Object = Nothing) Implements IPruefverfahren.MovePrevious
		Call MovePrevious(KennungLesen)
	End Sub

	''' <summary>
	''' Passes the required row count on unchanged.
	''' </summary>
	Private Sub Requery_V2(ByVal nZeilen As Integer) Implements IPruefverfahren.Requery
		Call Requery(nZeilen)
	End Sub

	''' <summary>
	''' Reads and writes go through the public override, which forwards to PCSObject.
	''' </summary>
	Private Property StringRef_V2() As String Implements IPruefverfahren.StringRef
		Get
			Return StringRef
		End Get
		Set
			StringRef = Value
		End Set
	End Property

	''' <summary>
	''' Same route as StringRef_V2, through the public override to PCSObject.
	''' </summary>
	Private Property NoDestroy_V2() As Boolean Implements IPruefverfahren.NoDestroy
		Get
			Return NoDestroy
		End Get
		Set
			NoDestroy = Value
		End Set
	End Property
#End Region
End Class
