' Declares a COM interface for a record object with a number, typed data properties, audit fields,
' field lists, a record-set cursor and edit operations. Because of ComImport with TypeIdentifier,
' the runtime treats this as equivalent to any interface with the same GUID, so the GUID must
' match the COM type exactly. COM calls go by vtable slot, and here the slots follow declaration
' order, so members must not be reordered, inserted in the middle or removed.
Imports vb = Microsoft.VisualBasic
Imports vbbox
Imports System.Runtime.InteropServices

'---------------------------------------------------------------
<ComImport(),
Guid("51BF8A67-0FE3-5069-AD05-148CAE220A9D"),
TypeIdentifier()>
Public Interface IProduktionsAufnahme
'---------------------------------------------------------------
	Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
	Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
	Function ObjektLeseFelder() As Object
	Function ObjektSchreibFelder() As Object
	Function ObjektIdentifikationsFelder() As Object
	''' <summary>
	''' Every parameter is an optional ByRef Object, so a caller passes only the slots it wants
	''' filled and the callee can write values back into those variables.
	''' </summary>
	Sub ProduktionsAufnahmeLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef sIKKrankenkassenGruppe As Object = Nothing, Optional ByRef sIKKH As Object = Nothing, Optional ByRef bIsDrucken As Object = Nothing, Optional ByRef bIsAktiv As Object = Nothing, Optional ByRef dAktivAb As Object = Nothing, Optional ByRef lTestVerfahren As Object = Nothing)
	Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' These parameters are ByVal Object, unlike the ByRef reader above, so nothing flows back to
	''' the caller, and a wrongly typed value is not caught at compile time as it would be with the
	''' typed properties below.
	''' </summary>
	Sub ProduktionsAufnahmeSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal sIKKrankenkassenGruppe As Object = Nothing, Optional ByVal sIKKH As Object = Nothing, Optional ByVal bIsDrucken As Object = Nothing, Optional ByVal bIsAktiv As Object = Nothing, Optional ByVal dAktivAb As Object = Nothing, Optional ByVal lTestVerfahren As Object = Nothing)
	ReadOnly Property Nummer As Integer
	ReadOnly Property ZeitHinzugefügt As String
	ReadOnly Property BenutzerHinzugefügt As String
	ReadOnly Property ZeitModifiziert As String
	ReadOnly Property BenutzerModifiziert As String
	Property Kennung As String 
	Property GesetzesVorlage As Integer 
	Property IKKrankenkassenGruppe As String 
	Property IKKH As String 
	Property IsDrucken As Boolean 
	Property IsAktiv As Boolean 
	Property AktivAb As Date 
	Property TestVerfahren As Integer 
	''' <summary>
	''' As the Default property, Feld lets VB callers write obj("Name") instead of obj.Feld("Name").
	''' </summary>
	Default Property Feld(ByVal sFeldName As String) As Object
	ReadOnly Property ObjektKennung As Object
	ReadOnly Property ObjektEintrag As String
	ReadOnly Property ObjektKriterien As Object
	Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
	Sub OpenObject(ByVal sSessionId As String)
	Sub CloseObject()
	Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
	Sub CloseRecordSet()
	Function ObjektLeseFelderAnzahl() As Integer
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' The indexed RecordSet accessor is declared as separate get_ and set_ methods, so callers
	''' invoke it by these method names rather than with property syntax.
	''' </summary>
	Sub set_RecordSet(ByVal sFelder As Object, ByVal __MIDL__IProduktionsAufnahme0034 As Object)
	Function get_RecordSet(ByVal sFelder As Object) As Object
	Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
	ReadOnly Property Liste As Object
	''' <summary>
	''' Feld is ByRef here, unlike the parameters of FelderLesen and RecordSetLesen, so the callee
	''' can overwrite the caller's String variable.
	''' </summary>
	Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
	Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
	Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
	''' <summary>
	''' AbsolutePosition and PercentPosition are the only writable cursor-position properties; the
	''' rest of this group is read-only.
	''' </summary>
	Property AbsolutePosition As Integer 
	ReadOnly Property BOF As Boolean
	ReadOnly Property Count As Integer
	ReadOnly Property EOF As Boolean
	ReadOnly Property LockEdits As Boolean
	ReadOnly Property NameEnvironment As String
	ReadOnly Property NameConnection As String
	ReadOnly Property NameRecordSet As String
	Property PercentPosition As Single 
	ReadOnly Property Restartable As Boolean
	ReadOnly Property RowCount As Integer
	ReadOnly Property Updatable As Integer
	Function NummerZiehen() As Integer
	Sub Edit()
	Sub AddNew(Optional ByVal nNummer As Object = Nothing)
	Sub Update()
	Sub Delete()
	Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
	Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
	Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
	Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
	Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy hold the last vtable slots, so any new member must be appended after
	''' them to keep existing slots in place.
	''' </summary>
	Property StringRef As String 
	Property NoDestroy As Boolean 
End Interface

'---------------------------------------------------------------
'---------------------------------------------------------------
