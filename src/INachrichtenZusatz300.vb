' Declares a COM-imported dual interface, so a .NET caller can reach an existing COM object
' through it either by vtable calls or by late-bound dispatch. Nothing here holds an
' implementation. The members fall into groups: field access for one NachrichtenZusatz300 record,
' through typed properties, a Lesen/Schreiben pair and the name-indexed default Feld property;
' object and record-set lifetime, through OpenObject/CloseObject and OpenRecordSet/CloseRecordSet;
' cursor navigation and editing; and bulk reads that return Object. Every optional parameter is
' typed Object, so callers can omit it or pass a value of any type.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with Guid makes the runtime treat this as an existing COM interface with that IID.
''' Because the interface is dual, member order fixes the vtable slots, so reordering or inserting
''' members breaks early-bound calls.
''' </summary>
<ComImport>
<Guid("980AD39A-F343-5D29-AD85-AD53F048DD14")>
<InterfaceType(ComInterfaceType.InterfaceIsDual)>
Public Interface INachrichtenZusatz300

	Function Export(Optional ByVal isStruktur As Object = Nothing) As Object

	Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)

	Function ObjektLeseFelder() As Object

	Function ObjektSchreibFelder() As Object

	''' <summary>
	''' Every parameter is ByRef, which lets the callee write values back into the caller's
	''' variables. The list matches the Schreiben call below, plus a leading nNummer.
	''' </summary>
	Sub NachrichtenZusatz300Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef lNachrichtNr As Object = Nothing, Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sKartenIK As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef sRechnungsNrIntern As Object = Nothing, Optional ByRef sEinzelRechnungsNrIntern As Object = Nothing, Optional ByRef sBelegNrIntern As Object = Nothing, Optional ByRef sRechnungsNrExtern As Object = Nothing, Optional ByRef sEinzelRechnungsNrExtern As Object = Nothing, Optional ByRef sBelegNrExtern As Object = Nothing, Optional ByRef dAbrechnungsDatum As Object = Nothing, Optional ByRef lGesamtbetragBrutto As Object = Nothing, Optional ByRef lGesamtbetragZuzahlung As Object = Nothing, Optional ByRef sVerarbeitungskennzeichen As Object = Nothing, Optional ByRef sWährung As Object = Nothing, Optional ByRef sIKKHG As Object = Nothing, Optional ByRef sIKKKG As Object = Nothing, Optional ByRef bIstIrrläufer As Object = Nothing, Optional ByRef sImagename As Object = Nothing)

	''' <summary>
	''' The fields come in the same order as the Lesen call, without nNummer, and are passed ByVal.
	''' Nummer is also read-only below, so AddNew's optional nNummer is the only member here that
	''' accepts a number value.
	''' </summary>
	Sub NachrichtenZusatz300Schreiben(Optional ByVal lNachrichtNr As Object = Nothing, Optional ByVal sLeistungserbringerIK As Object = Nothing, Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sKartenIK As Object = Nothing, Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing, Optional ByVal sRechnungsNrIntern As Object = Nothing, Optional ByVal sEinzelRechnungsNrIntern As Object = Nothing, Optional ByVal sBelegNrIntern As Object = Nothing, Optional ByVal sRechnungsNrExtern As Object = Nothing, Optional ByVal sEinzelRechnungsNrExtern As Object = Nothing, Optional ByVal sBelegNrExtern As Object = Nothing, Optional ByVal dAbrechnungsDatum As Object = Nothing, Optional ByVal lGesamtbetragBrutto As Object = Nothing, Optional ByVal lGesamtbetragZuzahlung As Object = Nothing, Optional ByVal sVerarbeitungskennzeichen As Object = Nothing, Optional ByVal sWährung As Object = Nothing, Optional ByVal sIKKHG As Object = Nothing, Optional ByVal sIKKKG As Object = Nothing, Optional ByVal bIstIrrläufer As Object = Nothing, Optional ByVal sImagename As Object = Nothing)

	ReadOnly Property Nummer As Integer

	Property NachrichtNr As Integer

	Property LeistungserbringerIK As String

	Property KrankenkassenIK As String

	Property KartenIK As String

	Property AbrechnungsCode As String

	Property Tarifkennzeichen As String

	Property Rechnungsart As String

	Property RechnungsNrIntern As String

	Property EinzelRechnungsNrIntern As String

	Property BelegNrIntern As String

	Property RechnungsNrExtern As String

	Property EinzelRechnungsNrExtern As String

	Property BelegNrExtern As String

	Property AbrechnungsDatum As Date

	Property GesamtbetragBrutto As Integer

	Property GesamtbetragZuzahlung As Integer

	Property Verarbeitungskennzeichen As String

	Property Währung As String

	Property IKKHG As String

	Property IKKKG As String

	Property IstIrrläufer As Boolean

	Property Imagename As String

	''' <summary>
	''' Default property: obj("Name") reads or writes a field by its name string without naming
	''' Feld, and the value is typed Object.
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
	''' A parameterized property that is not Default, so it must be written out by name, as
	''' RecordSet(sFelder).
	''' </summary>
	Property RecordSet(ByVal sFelder As Object) As Object

	Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

	ReadOnly Property Liste As Object

	''' <summary>
	''' Feld is ByRef String, unlike the ByVal Felder of the next two functions, so a variable
	''' passed here may be changed by the call.
	''' </summary>
	Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object

	Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

	Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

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

	''' <summary>
	''' Updatable is declared Integer, not Boolean like LockEdits and Restartable, so callers must
	''' compare it as a number.
	''' </summary>
	ReadOnly Property Updatable As Integer

	Function NummerZiehen() As Integer

	Sub Edit()

	Sub AddNew(Optional ByVal nNummer As Object = Nothing)

	Sub Update()

	Sub Delete()

	''' <summary>
	''' nZeilen is the only required argument among the Move calls, and KennungLesen is optional on
	''' each of them.
	''' </summary>
	Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)

	Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)

	Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)

	Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)

	Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)

	''' <summary>
	''' Requery also requires an Integer row count, unlike the other cursor calls, which take no
	''' required argument.
	''' </summary>
	Sub Requery(ByVal nZeilen As Integer)

	Property StringRef As String

	Property NoDestroy As Boolean

End Interface
