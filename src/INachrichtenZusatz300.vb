Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with a fixed Guid binds this declaration to an existing COM server. Vtable slots
''' follow member order, so reordering, inserting or removing members would misroute early-bound
''' calls.
''' </summary>
<ComImport>
<Guid("980AD39A-F343-5D29-AD85-AD53F048DD14")>
<InterfaceType(ComInterfaceType.InterfaceIsDual)>
Public Interface INachrichtenZusatz300

	Function Export(<[Optional]> ByVal isStruktur As Object) As Object

	Sub Import(ByVal vVorgabe As Object, <[Optional]> ByVal vDummy As Object)

	Function ObjektLeseFelder() As Object

	Function ObjektSchreibFelder() As Object

	''' <summary>
	''' All 23 arguments are positional ByRef slots that receive the current record's values. Order
	''' and count must match the server's signature exactly.
	''' </summary>
	Sub NachrichtenZusatz300Lesen(<[Optional]> ByRef nNummer As Object, <[Optional]> ByRef lNachrichtNr As Object, <[Optional]> ByRef sLeistungserbringerIK As Object, <[Optional]> ByRef sKrankenkassenIK As Object, <[Optional]> ByRef sKartenIK As Object, <[Optional]> ByRef sAbrechnungsCode As Object, <[Optional]> ByRef sTarifKennzeichen As Object, <[Optional]> ByRef sRechnungsArt As Object, <[Optional]> ByRef sRechnungsNrIntern As Object, <[Optional]> ByRef sEinzelRechnungsNrIntern As Object, <[Optional]> ByRef sBelegNrIntern As Object, <[Optional]> ByRef sRechnungsNrExtern As Object, <[Optional]> ByRef sEinzelRechnungsNrExtern As Object, <[Optional]> ByRef sBelegNrExtern As Object, <[Optional]> ByRef dAbrechnungsDatum As Object, <[Optional]> ByRef lGesamtbetragBrutto As Object, <[Optional]> ByRef lGesamtbetragZuzahlung As Object, <[Optional]> ByRef sVerarbeitungskennzeichen As Object, <[Optional]> ByRef sWährung As Object, <[Optional]> ByRef sIKKHG As Object, <[Optional]> ByRef sIKKKG As Object, <[Optional]> ByRef bIstIrrläufer As Object, <[Optional]> ByRef sImagename As Object)

	''' <summary>
	''' Writing takes no Nummer argument, consistent with the read-only Nummer property below.
	''' </summary>
	Sub NachrichtenZusatz300Schreiben(<[Optional]> ByVal lNachrichtNr As Object, <[Optional]> ByVal sLeistungserbringerIK As Object, <[Optional]> ByVal sKrankenkassenIK As Object, <[Optional]> ByVal sKartenIK As Object, <[Optional]> ByVal sAbrechnungsCode As Object, <[Optional]> ByVal sTarifKennzeichen As Object, <[Optional]> ByVal sRechnungsArt As Object, <[Optional]> ByVal sRechnungsNrIntern As Object, <[Optional]> ByVal sEinzelRechnungsNrIntern As Object, <[Optional]> ByVal sBelegNrIntern As Object, <[Optional]> ByVal sRechnungsNrExtern As Object, <[Optional]> ByVal sEinzelRechnungsNrExtern As Object, <[Optional]> ByVal sBelegNrExtern As Object, <[Optional]> ByVal dAbrechnungsDatum As Object, <[Optional]> ByVal lGesamtbetragBrutto As Object, <[Optional]> ByVal lGesamtbetragZuzahlung As Object, <[Optional]> ByVal sVerarbeitungskennzeichen As Object, <[Optional]> ByVal sWährung As Object, <[Optional]> ByVal sIKKHG As Object, <[Optional]> ByVal sIKKKG As Object, <[Optional]> ByVal bIstIrrläufer As Object, <[Optional]> ByVal sImagename As Object)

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

	''' <summary>
	''' Date is marshalled as an OLE Automation date.
	''' </summary>
	Property AbrechnungsDatum As Date

	''' <summary>
	''' Integer is 32-bit, so amounts are limited to the Int32 range.
	''' </summary>
	Property GesamtbetragBrutto As Integer

	Property GesamtbetragZuzahlung As Integer

	Property Verarbeitungskennzeichen As String

	Property Währung As String

	Property IKKHG As String

	Property IKKKG As String

	Property IstIrrläufer As Boolean

	Property Imagename As String

	''' <summary>
	''' As the default member, Feld can be called with only a field name in parentheses on the
	''' object.
	''' </summary>
	Default Property Feld(ByVal sFeldName As String) As Object

	ReadOnly Property ObjektKennung As Object

	ReadOnly Property ObjektEintrag As String

	ReadOnly Property ObjektKriterien As Object

	Function RecordSetAusgabe(<[Optional]> ByVal sFelder As Object) As Object

	Sub OpenObject(ByVal sSessionId As String)

	Sub CloseObject()

	Sub OpenRecordSet(<[Optional]> ByVal sWhere As Object, <[Optional]> ByVal sSortedBy As Object, <[Optional]> ByVal bNoReadFirst As Object)

	Sub CloseRecordSet()

	Function ObjektLeseFelderAnzahl() As Integer

	Function ObjektSchreibFelderAnzahl() As Integer

	''' <summary>
	''' set_ and get_ are declared as plain methods, so each occupies its own vtable slot in this
	''' order.
	''' </summary>
	Sub set_RecordSet(ByVal sFelder As Object, ByVal vWert As Object)

	Function get_RecordSet(ByVal sFelder As Object) As Object

	Function Objekt(<[Optional]> ByVal sFelder As Object) As Object

	ReadOnly Property Liste As Object

	''' <summary>
	''' Feld is ByRef, so the caller's string variable may be changed by the call.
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

	ReadOnly Property Updatable As Integer

	Function NummerZiehen() As Integer

	Sub Edit()

	Sub AddNew(<[Optional]> ByVal nNummer As Object)

	Sub Update()

	Sub Delete()

	Sub Move(ByVal nZeilen As Integer, <[Optional]> ByVal KennungLesen As Object)

	Sub MoveFirst(<[Optional]> ByVal KennungLesen As Object)

	Sub MoveLast(<[Optional]> ByVal KennungLesen As Object)

	Sub MoveNext(<[Optional]> ByVal KennungLesen As Object)

	Sub MovePrevious(<[Optional]> ByVal KennungLesen As Object)

	Sub Requery(ByVal nZeilen As Integer)

	Property StringRef As String

	Property NoDestroy As Boolean

End Interface
