' Exposes a record-oriented data object to COM and .NET clients by turning every public member
' into one call on ClntOrbHelper. Each call passes CheckRef, the remote operation name, an array
' of parameter names and the arguments, and returns whatever the helper gives back. The class has
' no fields of its own, so the object, recordset, cursor and edit state that the navigation, Edit,
' AddNew, Update and Delete calls act on are held outside these calls. Each PCSVBException from
' the helper is rethrown as a COMException. The private IICD10MortL2 members forward to the public
' ones, and RecordLesen and RecordSchreiben bundle the three-field read and write into a Record
' for .NET code.
Option Strict Off
Option Explicit On

'''<summary>The PCS Object ICD-Text Data Service Objekt</summary>
<System.Runtime.InteropServices.ComVisible(True),
System.Runtime.InteropServices.Guid("539B9E30-7BAC-5E34-9CA4-EEF8DA93D559"),
System.Runtime.InteropServices.ProgId("PriteRia.ICD10MortL2"),
System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None),
System.Runtime.InteropServices.ComDefaultInterface(GetType(IICD10MortL2))>
Public NotInheritable Class ICD10MortL2
	Inherits PCSObject
	Implements IICD10MortL2


	''' <summary>
	''' Type identifier that getId hands out unchanged; it is a fixed string, so changing it changes
	''' what every caller of getId sees.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/ICD10MortL2:1.0"
	''' <summary>
	''' Backing value for the ClassName override; kept separate from sTypeId, which carries a prefix
	''' and suffix around the same name.
	''' </summary>
	Private Const _sClassName As String = "ICD10MortL2"

	''' <summary>
	''' Returns the constant type identifier without any remote call, so it works even when no
	''' helper call would succeed.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	''' <summary>
	''' Supplies the base class with this class's name as a plain constant; no remote call is
	''' involved.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
    '''<summary>Export Daten als Kacheln</summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' Parameter names sent with the call, in the same order as the arguments that follow the
		' name array. As a Static local in an instance member it is built once per instance on
		' first use and reused on later calls.
		Static sNames() As String = {"isStruktur"}

		Try
			' The operation name string, not the VB member name, is what the helper receives, so
			' renaming this method does not change the remote operation.
			Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sNames, isStruktur)
		Catch ex As PCSVBException
			' Converts the helper's error into a COM error whose HRESULT is the fixed base plus
			' ex.number; for example ex.number 5 gives -2146828288 + 5 = -2146828283. The
			' description text is carried over unchanged.
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Import Daten als Kacheln stream</summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		' Two names for two arguments; when vDummy is omitted, Nothing is sent under its name.
		Static sNames() As String = {"vVorgabe", "vDummy"}

		Try
			' The remote operation name carries a leading underscore, unlike the public member
			' name, so the string must stay as written even though the method is called Import.
			ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sNames, vVorgabe, vDummy)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>ObjektLeseFelder()</summary>
	Public Function ObjektLeseFelder() As Object
		' An empty name array, used by every member that sends no arguments.
		Static sNames() As String = {}

		Try
			' Returns the helper's result as an untyped Object; its shape is set by the remote
			' side, not here.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>ObjektschreibFelder()</summary>
	Public Function ObjektSchreibFelder() As Object
		Static sNames() As String = {}

		Try
			' Same pattern as ObjektLeseFelder; only the operation name differs.
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>ObjektIdentifikationFelder()</summary>
	Public Function ObjektIdentifikationsFelder() As Object
		Static sNames() As String = {}

		Try
			' The operation name is spelled with "Identifikations", matching the member name
			' rather than the summary above it.
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Satzstruktur einlesen</summary>
	Public Sub ICD10_MortalitätsListe_2Lesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL2Code As Object = Nothing, Optional ByRef MortL2Ti As Object = Nothing)
		' The names array lists the three output slots in the order the helper fills them: number,
		' code, title.
		Static sNames() As String = {"Nummer", "MortL2Code", "MortL2Ti"}

		Try
			' All three parameters are ByRef, so values the helper writes back land in the
			' caller's variables. The operation name spells the umlaut as "ae", unlike the VB
			' member name; the two must not be aligned by renaming the string.
			ClntOrbHelper.prc_rvrvrv(CheckRef, "ICD10_MortalitaetsListe_2Lesen", sNames, Nummer, MortL2Code, MortL2Ti)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Satzstruktur einschreiben</summary>
	Public Sub ICD10_MortalitätsListe_2Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL2Code As Object = Nothing, Optional ByVal MortL2Ti As Object = Nothing)
		' Same three names as the read, because the write sends the same record layout.
		Static sNames() As String = {"Nummer", "MortL2Code", "MortL2Ti"}

		Try
			' Nummer stays ByRef while code and title are ByVal, so only a value written back into
			' Nummer can reach the caller's variable.
			ClntOrbHelper.prc_rvvvvv(CheckRef, "ICD10_MortalitaetsListe_2Schreiben", sNames, Nummer, MortL2Code, MortL2Ti)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Nummer</summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			' No arguments are sent; the number comes from the current remote state.
			Static sNames() As String = {}

			Try
				' With Option Strict Off, whatever the helper returns is converted implicitly to
				' Integer at this assignment.
				Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Einzelfeldzugriff lesend/schreibend</summary>
	<System.Runtime.CompilerServices.IndexerName("Feld")>
	Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			' One name for the single field-name argument.
			Static sNames() As String = {"sFeldName"}

			Try
				' Reads one field by its name through get_Feld. As the default property,
				' obj("Name") in VB reaches this getter, and IndexerName makes "Feld" the
				' indexer's name for other .NET languages.
				Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sNames, sFeldName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal value As Object)
			' The field name comes before the value, matching the argument order below.
			Static sNames() As String = {"sFeldName", "value"}

			Try
				' Writes one field through put_Feld; the assignment obj("Name") = value ends up
				' here.
				ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sNames, sFeldName, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property
    '''<summary>ObjektKennung</summary>
	Public ReadOnly Property ObjektKennung() As Object
		Get
			Static sNames() As String = {}

			Try
				' Returned untyped; the identifier's form is decided by the remote side.
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>1-Zeilen Objekt Eintrag</summary>
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Static sNames() As String = {}

			Try
				' The helper's result is taken as a String, unlike the Object-typed neighbours.
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Array des Objekts</summary>
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Static sNames() As String = {}

			Try
				' Returned as Object, since the summary calls it an array.
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Recordsetausgabe als Array, was leer ist</summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Static sNames() As String = {"sFelder"}

		Try
			' When sFelder is omitted, Nothing is sent, leaving the choice of fields to the remote
			' side.
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sNames, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Öffnen des Objektes</summary>
	Public Sub OpenObject(ByVal sSessionId As String)
		Static sNames() As String = {"sSessionId"}

		Try
			' The session identifier is passed as a string.
			ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sNames, sSessionId)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Schliessen des Objektes</summary>
	Public Sub CloseObject()
		Static sNames() As String = {}

		Try
			' Parameterless counterpart of OpenObject.
			ClntOrbHelper.prc_(CheckRef, "CloseObject", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Öffnen des Recordsets</summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		' Three optional arguments; each omitted one is sent as Nothing under its name.
		Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

		Try
			' Filter, sort order and the bNoReadFirst flag are passed through unchanged; none is
			' checked or defaulted here.
			ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Schliessen des Recordsets</summary>
	Public Sub CloseRecordSet()
		Static sNames() As String = {}

		Try
			' Parameterless counterpart of OpenRecordSet.
			ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Recordsetzugriff, da wäre Schreiben</summary>
	Public Sub set_RecordSet(ByVal sFelder As Object, ByVal value As Object)
		Static sNames() As String = {"sFelder", "value"}

		Try
			' Exposed as a Sub named set_RecordSet rather than as a property, yet it sends
			' put_RecordSet, the same naming scheme the Feld setter uses.
			ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sNames, sFelder, value)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Recordsetzugriff, das wäre Lesen</summary>
	Public Function get_RecordSet(ByVal sFelder As Object) As Object
		Static sNames() As String = {"sFelder"}

		Try
			' Reading counterpart of set_RecordSet; sFelder picks what comes back.
			get_RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sNames, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Recordsetausgabe als Objekt- rowString- Array</summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Static sNames() As String = {"sFelder"}

		Try
			' Takes an optional field selection, unlike Liste below, which sends no arguments.
			Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sNames, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Recordsetausgabe als Objekt- rowString- Array</summary>
	Public ReadOnly Property Liste() As Object
		Get
			Static sNames() As String = {}

			Try
				' Remote getter with no arguments; the result is returned untyped.
				Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Einzelfeld lesen</summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		Static sNames() As String = {"Feld", "Where"}

		Try
			' Feld is ByRef, so a field name changed by the helper can come back to the caller;
			' Where is sent by value.
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sNames, Feld, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Mehrere Felder lesen</summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sNames() As String = {"Felder", "Where"}

		Try
			' Same helper and argument shape as RecordSetLesen; only the operation name tells the
			' two apart.
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sNames, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Recordset wie unter Recordsetausgabe beschrieben</summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static sNames() As String = {"Felder", "Where"}

		Try
			' Differs from FelderLesen only in the operation name sent.
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sNames, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Positionierung im Recordset</summary>
	Public Property AbsolutePosition() As Integer
		Get
			Static sNames() As String = {}

			Try
				' Reads the cursor position as an Integer from the remote side.
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal value As Integer)
			Static sNames() As String = {"value"}

			Try
				' Sends the new position; it is not range-checked here, so any limit is enforced
				' remotely.
				ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sNames, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property
    '''<summary>Recordsetende</summary>
	Public ReadOnly Property EOF() As Boolean
		Get
			Static sNames() As String = {}

			Try
				' The helper result is taken as Boolean; no local cursor state is consulted.
				EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Anzahl Records</summary>
	Public ReadOnly Property RowCount() As Integer
		Get
			Static sNames() As String = {}

			Try
				' The count is fetched remotely on each access, not cached.
				RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sNames)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property
    '''<summary>Erzeugen einer ObjektId</summary>
	Public Function NummerZiehen() As Integer
		Static sNames() As String = {}

		Try
			' Each call goes to the remote side, so repeated calls are separate requests.
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function
    '''<summary>Setzen des Editierstatus</summary>
	Public Sub Edit()
		Static sNames() As String = {}

		Try
			' No arguments; the edit mode it sets is held remotely.
			ClntOrbHelper.prc_(CheckRef, "Edit", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen des AddNew-Status</summary>
	Public Sub AddNew(Optional ByVal Nummer As Object = Nothing)
		Static sNames() As String = {"Nummer"}

		Try
			' Nummer is optional; when omitted Nothing is sent.
			ClntOrbHelper.prc_vv(CheckRef, "AddNew", sNames, Nummer)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Updaten</summary>
	Public Sub Update()
		Static sNames() As String = {}

		Try
			' Commits through the remote Update operation; nothing is buffered in this class.
			ClntOrbHelper.prc_(CheckRef, "Update", sNames)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Löschen des Records</summary>
	Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
		Static sNames() As String = {"Nummer"}

		Try
			' When Nummer is omitted Nothing is sent, leaving the choice of record to the remote
			' side.
			ClntOrbHelper.prc_vv(CheckRef, "Delete", sNames, Nummer)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen der Read Kennung</summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Static sNames() As String = {"nZeilen", "KennungLesen"}

		Try
			' nZeilen is an Integer row count; KennungLesen is sent as Nothing when omitted.
			ClntOrbHelper.prc_vlvv(CheckRef, "Move", sNames, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen der Read Kennung bei move first</summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Static sNames() As String = {"KennungLesen"}

		Try
			' Each Move variant passes only the optional KennungLesen.
			ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen der Read Kennung bei movela last</summary>
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Static sNames() As String = {"KennungLesen"}

		Try
			' Same shape as MoveFirst; only the operation name differs.
			ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen der Read Kennung bei move next</summary>
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Static sNames() As String = {"KennungLesen"}

		Try
			' Same shape as MoveFirst.
			ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Setzen der Read Kennung bei move previous</summary>
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Static sNames() As String = {"KennungLesen"}

		Try
			' Same shape as MoveFirst.
			ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub
    '''<summary>Recordset erneut lesen (RowCount!)</summary>
	Public Sub Requery(ByVal nZeilen As Integer)
		Static sNames() As String = {"nZeilen"}

		Try
			' nZeilen is passed through as an Integer.
			ClntOrbHelper.prc_vl(CheckRef, "Requery", sNames, nZeilen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' Overrides only to pass straight through to the base class, so reads and writes behave
	''' exactly as in PCSObject.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(ByVal value As String)
			MyBase.StringRef = value
		End Set
	End Property

	''' <summary>
	''' Same pass-through to the base class as StringRef.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property

	''' <summary>
	''' Plain container for one record, hidden from COM and marked Serializable; fields are Object
	''' so they can take whatever the helper returns.
	''' </summary>
	<Serializable(), System.Runtime.InteropServices.ComVisible(False)> _
	Public Structure Record
		''' <summary>
		''' Filled from the first argument of the read.
		''' </summary>
		Dim Nummer As Object
		''' <summary>
		''' Filled from the second argument of the read.
		''' </summary>
		Dim MortL2Code As Object
		''' <summary>
		''' Filled from the third argument of the read.
		''' </summary>
		Dim MortL2Ti As Object
	End Structure

	''' <summary>
	''' Hidden from COM; .NET callers use it instead of three ByRef variables.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(False)> _
	Public Function RecordLesen() As Record
		' Dim r(2) gives three slots, indices 0 to 2.
		Dim r(2) As Object
		' Array elements passed ByRef receive the values written back, in order: r(0) number, r(1)
		' code, r(2) title.
		ICD10_MortalitätsListe_2Lesen(r(0), r(1), r(2))
		Dim x As Record
		' Copies the slots into a fresh Record; fields left unset by the helper stay Nothing.
		x.Nummer = r(0)
		x.MortL2Code = r(1)
		x.MortL2Ti = r(2)
		Return x
	End Function

	''' <summary>
	''' Hidden from COM, like RecordLesen.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(False)> _
	Public Sub RecordSchreiben(ByVal r As Record)
		' Because r is ByVal, a number written back into r.Nummer goes into this local copy and
		' not into the caller's Record.
		ICD10_MortalitätsListe_2Schreiben(r.Nummer, r.MortL2Code, r.MortL2Ti)
	End Sub

	'Schnittstellendefinition
	'Export Daten als Kacheln
	Private Function IICD10MortL2_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10MortL2.Export
		' Each private interface member below forwards to the public member of the same role, so
		' COM calls through IICD10MortL2 and direct .NET calls reach the same remote operation.
		IICD10MortL2_Export = Export(isStruktur)
	End Function
	'Import Daten als Kacheln stream
	Private Sub IICD10MortL2_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL2.Import
		' Forwards both arguments unchanged, including a Nothing vDummy.
		Import(vVorgabe, vDummy)
	End Sub
	'ObjektLeseFelder()
	Private Function IICD10MortL2_ObjektLeseFelder() As Object Implements IICD10MortL2.ObjektLeseFelder
		IICD10MortL2_ObjektLeseFelder = ObjektLeseFelder()
	End Function
	'ObjektschreibFelder()
	Private Function IICD10MortL2_ObjektSchreibFelder() As Object Implements IICD10MortL2.ObjektSchreibFelder
		IICD10MortL2_ObjektSchreibFelder = ObjektSchreibFelder()
	End Function
	'ObjektIdentifikationFelder()
	Private Function IICD10MortL2_ObjektIdentifikationsFelder() As Object Implements IICD10MortL2.ObjektIdentifikationsFelder
		IICD10MortL2_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
	End Function
	'Satzstruktur einlesen
	Private Sub IICD10MortL2_ICD10_MortalitätsListe_2Lesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL2Code As Object = Nothing, Optional ByRef MortL2Ti As Object = Nothing) Implements IICD10MortL2.ICD10_MortalitätsListe_2Lesen
		' The ByRef parameters are passed on ByRef, so written-back values reach the interface
		' caller.
		ICD10_MortalitätsListe_2Lesen(Nummer, MortL2Code, MortL2Ti)
	End Sub
	'Satzstruktur einschreiben
	Private Sub IICD10MortL2_ICD10_MortalitätsListe_2Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL2Code As Object = Nothing, Optional ByVal MortL2Ti As Object = Nothing) Implements IICD10MortL2.ICD10_MortalitätsListe_2Schreiben
		' Only Nummer is ByRef, matching the public method.
		ICD10_MortalitätsListe_2Schreiben(Nummer, MortL2Code, MortL2Ti)
	End Sub
	'Nummer
	Private ReadOnly Property IICD10MortL2_Nummer() As Integer Implements IICD10MortL2.Nummer
		Get
			' Calls the public property, so each interface read makes a fresh remote call.
			IICD10MortL2_Nummer = Nummer
		End Get
	End Property
	'Einzelfeldzugriff lesend/schreibend
	Private Property IICD10MortL2_Feld(ByVal sFeldName As String) As Object Implements IICD10MortL2.Feld
		Get
			' Forwards through the default property Feld.
			IICD10MortL2_Feld = Feld(sFeldName)
		End Get
		Set(ByVal value As Object)
			' Assigning to Feld runs the public setter and its put_Feld call.
			Feld(sFeldName) = value
		End Set
	End Property
	'ObjektKennung
	Private ReadOnly Property IICD10MortL2_ObjektKennung() As Object Implements IICD10MortL2.ObjektKennung
		Get
			IICD10MortL2_ObjektKennung = ObjektKennung
		End Get
	End Property
	'1-Zeilen Objekt Eintrag
	Private ReadOnly Property IICD10MortL2_ObjektEintrag() As String Implements IICD10MortL2.ObjektEintrag
		Get
			IICD10MortL2_ObjektEintrag = ObjektEintrag
		End Get
	End Property
	'Array des Objekts
	Private ReadOnly Property IICD10MortL2_ObjektKriterien() As Object Implements IICD10MortL2.ObjektKriterien
		Get
			IICD10MortL2_ObjektKriterien = ObjektKriterien
		End Get
	End Property
	'Recordsetausgabe als Array, was leer ist
	Private Function IICD10MortL2_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL2.RecordSetAusgabe
		IICD10MortL2_RecordSetAusgabe = RecordSetAusgabe(sFelder)
	End Function
	'Öffnen des Objektes
	Private Sub IICD10MortL2_OpenObject(ByVal sSessionId As String) Implements IICD10MortL2.OpenObject
		' Forwards the session identifier unchanged.
		OpenObject(sSessionId)
	End Sub
	'Schliessen des Objektes
	Private Sub IICD10MortL2_CloseObject() Implements IICD10MortL2.CloseObject
		CloseObject()
	End Sub
	'Öffnen des Recordsets
	Private Sub IICD10MortL2_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10MortL2.OpenRecordSet
		' All three optionals are forwarded as received.
		OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub
	'Schliessen des Recordsets
	Private Sub IICD10MortL2_CloseRecordSet() Implements IICD10MortL2.CloseRecordSet
		CloseRecordSet()
	End Sub
	'Recordsetzugriff, da wäre Schreiben
	Private Sub IICD10MortL2_set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements IICD10MortL2.set_RecordSet
		set_RecordSet(sFelder, value)
	End Sub
	'Recordsetzugriff, das wäre Lesen
	Private Function IICD10MortL2_get_RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL2.get_RecordSet
		' Calls the public get_RecordSet method, not a property.
		IICD10MortL2_get_RecordSet = get_RecordSet(sFelder)
	End Function
	'Recordsetausgabe als Objekt- rowString- Array
	Private Function IICD10MortL2_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL2.Objekt
		IICD10MortL2_Objekt = Objekt(sFelder)
	End Function
	'Recordsetausgabe als Objekt- rowString- Array
	Private ReadOnly Property IICD10MortL2_Liste() As Object Implements IICD10MortL2.Liste
		Get
			IICD10MortL2_Liste = Liste
		End Get
	End Property
	'Einzelfeld lesen
	Private Function IICD10MortL2_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL2.FeldLesen
		' Feld is forwarded ByRef, so a changed name passes back through both layers.
		IICD10MortL2_FeldLesen = FeldLesen(Feld, Where)
	End Function
	'Mehrere Felder lesen
	Private Function IICD10MortL2_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL2.FelderLesen
		IICD10MortL2_FelderLesen = FelderLesen(Felder, Where)
	End Function
	'Recordset wie unter Recordsetausgabe beschrieben
	Private Function IICD10MortL2_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL2.RecordSetLesen
		IICD10MortL2_RecordSetLesen = RecordSetLesen(Felder, Where)
	End Function
	'Positionierung im Recordset
	Private Property IICD10MortL2_AbsolutePosition() As Integer Implements IICD10MortL2.AbsolutePosition
		Get
			IICD10MortL2_AbsolutePosition = AbsolutePosition
		End Get
		Set(ByVal value As Integer)
			' The setter forwards to the public property, which sends put_AbsolutePosition.
			AbsolutePosition = value
		End Set
	End Property
	'Recordsetende
	Private ReadOnly Property IICD10MortL2_EOF() As Boolean Implements IICD10MortL2.EOF
		Get
			IICD10MortL2_EOF = EOF
		End Get
	End Property
	'Anzahl Records
	Private ReadOnly Property IICD10MortL2_RowCount() As Integer Implements IICD10MortL2.RowCount
		Get
			IICD10MortL2_RowCount = RowCount
		End Get
	End Property
	'Erzeugen einer ObjektId
	Private Function IICD10MortL2_NummerZiehen() As Integer Implements IICD10MortL2.NummerZiehen
		' Each call draws a new number through the public method.
		IICD10MortL2_NummerZiehen = NummerZiehen()
	End Function
	'Setzen des Editierstatus
	Private Sub IICD10MortL2_Edit() Implements IICD10MortL2.Edit
		Edit()
	End Sub
	'Setzen des AddNew-Status
	Private Sub IICD10MortL2_AddNew(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL2.AddNew
		AddNew(Nummer)
	End Sub
	'Updaten
	Private Sub IICD10MortL2_Update() Implements IICD10MortL2.Update
		Update()
	End Sub
	'Löschen des Records
	Private Sub IICD10MortL2_Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL2.Delete
		Delete(Nummer)
	End Sub
	'Setzen der Read Kennung
	Private Sub IICD10MortL2_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL2.Move
		' Both arguments pass through unchanged.
		Move(nZeilen, KennungLesen)
	End Sub
	'Setzen der Read Kennung bei move first
	Private Sub IICD10MortL2_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL2.MoveFirst
		MoveFirst(KennungLesen)
	End Sub
	'Setzen der Read Kennung bei movela last
	Private Sub IICD10MortL2_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL2.MoveLast
		MoveLast(KennungLesen)
	End Sub
	'Setzen der Read Kennung bei move next
	Private Sub IICD10MortL2_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL2.MoveNext
		MoveNext(KennungLesen)
	End Sub
	'Setzen der Read Kennung bei move previous
	Private Sub IICD10MortL2_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL2.MovePrevious
		MovePrevious(KennungLesen)
	End Sub
	'Recordset erneut lesen (RowCount!)
	Private Sub IICD10MortL2_Requery(ByVal nZeilen As Integer) Implements IICD10MortL2.Requery
		' nZeilen is forwarded unchanged.
		Requery(nZeilen)
	End Sub
	'StringRef
	Private Property IICD10MortL2_StringRef() As String Implements IICD10MortL2.StringRef
		Get
			' Reads through the public override, which returns the base value.
			IICD10MortL2_StringRef = StringRef
		End Get
		Set(ByVal value As String)
			' Writes through the public override into the base class.
			StringRef = value
		End Set
	End Property
	'NoDestroy
	Private Property IICD10MortL2_NoDestroy() As Boolean Implements IICD10MortL2.NoDestroy
		Get
			IICD10MortL2_NoDestroy = NoDestroy
		End Get
		Set(ByVal value As Boolean)
			' Writes through the public override into the base class, the same path as StringRef.
			NoDestroy = value
		End Set
	End Property
End Class
