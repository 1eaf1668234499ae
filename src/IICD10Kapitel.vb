' Declares a COM-imported interface through which .NET code calls an existing COM object
' identified by its GUID, with a DispId on each member. Callers can reach fields by name through
' the default property, or move through rows with the recordset, cursor and edit members.
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices

''' <summary>
''' Because of TypeIdentifier, the runtime treats this as equivalent to any interface with the same
''' GUID, so the GUID must never change.
''' </summary>
<ComImport()>
<Guid("251C4BE6-B423-549A-8CCF-08274239BB9F")>
<TypeIdentifier()>
Public Interface IICD10Kapitel
	''' <summary>
	''' Member order sets the vtable slots for early-bound calls, and each DispId identifies the
	''' member for late-bound calls. Both must match the COM type library, so members must not be
	''' inserted, reordered or renumbered.
	''' </summary>
	<DispId(1610743808)>
	Function Export(Optional isStruktur As Object = Nothing) As Object

	<DispId(1610743809)>
	Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing)

	<DispId(1610743810)>
	Function ObjektLeseFelder() As Object

	<DispId(1610743811)>
	Function ObjektSchreibFelder() As Object

	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As Object

	''' <summary>
	''' Optional ByRef Object parameters marshal as VARIANT pointers, so the COM side can write
	''' values back into the caller's variables.
	''' </summary>
	<DispId(1610743813)>
	Sub ICD10_KapitelLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef KapNr As Object = Nothing, Optional ByRef KapTi As Object = Nothing)

	''' <summary>
	''' Unlike the read counterpart, only Nummer is passed by reference; KapNr and KapTi go by
	''' value.
	''' </summary>
	<DispId(1610743814)>
	Sub ICD10_KapitelSchreiben(Optional ByRef Nummer As Object = Nothing, Optional KapNr As Object = Nothing, Optional KapTi As Object = Nothing)

	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer

	''' <summary>
	''' Because it is Default, callers can write obj("name") instead of obj.Feld("name").
	''' </summary>
	<DispId(1610743816)>
	Default Property Feld(ByVal sFeldName As String) As Object

	<DispId(1610743818)>
	ReadOnly Property ObjektKennung As Object

	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag As String

	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien As Object

	<DispId(1610743821)>
	Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object

	<DispId(1610743822)>
	Sub OpenObject(ByVal sSessionId As String)

	<DispId(1610743823)>
	Sub CloseObject()

	''' <summary>
	''' An omitted argument is sent as Nothing, which marshals as an empty VARIANT rather than a
	''' missing-parameter marker.
	''' </summary>
	<DispId(1610743824)>
	Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)

	<DispId(1610743825)>
	Sub CloseRecordSet()

	<DispId(1610743826)>
	Property RecordSet(ByVal sFelder As Object) As Object

	<DispId(1610743828)>
	Function Objekt(Optional sFelder As Object = Nothing) As Object

	<DispId(1610743829)>
	ReadOnly Property Liste As Object

	<DispId(1610743830)>
	Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object

	<DispId(1610743831)>
	Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

	<DispId(1610743832)>
	Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

	<DispId(1610743833)>
	Property AbsolutePosition As Integer

	<DispId(1610743835)>
	ReadOnly Property EOF As Boolean

	<DispId(1610743836)>
	ReadOnly Property RowCount As Integer

	<DispId(1610743837)>
	Function NummerZiehen() As Integer

	<DispId(1610743838)>
	Sub Edit()

	<DispId(1610743839)>
	Sub AddNew(Optional nNummer As Object = Nothing)

	<DispId(1610743840)>
	Sub Update()

	<DispId(1610743841)>
	Sub Delete(Optional Nummer As Object = Nothing)

	<DispId(1610743842)>
	Sub Move(ByVal nZeilen As Integer, Optional KennungLesen As Object = Nothing)

	<DispId(1610743843)>
	Sub MoveFirst(Optional KennungLesen As Object = Nothing)

	<DispId(1610743844)>
	Sub MoveLast(Optional KennungLesen As Object = Nothing)

	<DispId(1610743845)>
	Sub MoveNext(Optional KennungLesen As Object = Nothing)

	<DispId(1610743846)>
	Sub MovePrevious(Optional KennungLesen As Object = Nothing)

	<DispId(1610743847)>
	Sub Requery(ByVal nZeilen As Integer)

	<DispId(1610743848)>
	Property StringRef As String

	<DispId(1610743850)>
	Property NoDestroy As Boolean

End Interface
