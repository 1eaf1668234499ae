' Declares how .NET code sees a COM object that holds message-type variant records. Calls go
' through COM interop: .NET code calls this interface, while the COM object provides the members.
' The members fall into four groups: per-field reading and writing, generic access by field name
' or field list, export and import, and recordset-style cursor handling with editing. Optional
' arguments typed Object are passed as variants, and an omitted one arrives as Nothing rather than
' a typed default.
Imports System.Runtime.InteropServices
''' <summary>
''' With TypeIdentifier and ComImport, the runtime matches this interface by its Guid. Changing the
''' Guid therefore breaks casts of the COM object to this interface and equivalence with other
''' definitions that carry the same Guid.
''' </summary>
<TypeIdentifier()>
<Guid("8536B9FA-2B82-5DB0-A38D-B276DA0CB1C4")>
<ComImport()>
Public Interface INachrichtenTypVariante
    <DispId(1610743808)> Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
    <DispId(1610743809)> Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    <DispId(1610743810)> Function ObjektLeseFelder() As Object
    <DispId(1610743811)> Function ObjektSchreibFelder() As Object
    <DispId(1610743812)> Function ObjektIdentifikationsFelder() As Object
    ''' <summary>
    ''' The four ByRef variants are outputs: callers pass variables to receive values, or omit any
    ''' they don't need. They carry the same data as the read-only ZeitHinzugefügt,
    ''' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert properties, and no write member
    ''' accepts them.
    ''' </summary>
    <DispId(1610743813)> Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    <DispId(1610743814)> Sub NachrichtenTypVarianteLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef nNachrichtenTyp As Object = Nothing, Optional ByRef nGesetzesVorlage As Object = Nothing, Optional ByRef nVarianteNr As Object = Nothing, Optional ByRef sNameAnzeige As Object = Nothing, Optional ByRef sFristÜbermittlung As Object = Nothing, Optional ByRef nDatumSegmentFeldTyp As Object = Nothing, Optional ByRef nUhrzeitSegmentFeldTyp As Object = Nothing, Optional ByRef sVersion As Object = Nothing, Optional ByRef sFreigabeNr As Object = Nothing, Optional ByRef sVerwaltendeOrganisation As Object = Nothing, Optional ByRef sAnwendungsCode As Object = Nothing, Optional ByRef lSegmentGruppenTyp As Object = Nothing, Optional ByRef sVorgabewertVariante As Object = Nothing, Optional ByRef lFortschreibung As Object = Nothing)
    ''' <summary>
    ''' Takes the same fields that NachrichtenTypVarianteLesen returns, except nNummer. This matches
    ''' Nummer being read-only.
    ''' </summary>
    <DispId(1610743815)> Sub NachrichtenTypVarianteSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal nNachrichtenTyp As Object = Nothing, Optional ByVal nGesetzesVorlage As Object = Nothing, Optional ByVal nVarianteNr As Object = Nothing, Optional ByVal sNameAnzeige As Object = Nothing, Optional ByVal sFristÜbermittlung As Object = Nothing, Optional ByVal nDatumSegmentFeldTyp As Object = Nothing, Optional ByVal nUhrzeitSegmentFeldTyp As Object = Nothing, Optional ByVal sVersion As Object = Nothing, Optional ByVal sFreigabeNr As Object = Nothing, Optional ByVal sVerwaltendeOrganisation As Object = Nothing, Optional ByVal sAnwendungsCode As Object = Nothing, Optional ByVal lSegmentGruppenTyp As Object = Nothing, Optional ByVal sVorgabewertVariante As Object = Nothing, Optional ByVal lFortschreibung As Object = Nothing)
    <DispId(1610743816)> ReadOnly Property Nummer As  Integer 
    <DispId(1610743817)> ReadOnly Property ZeitHinzugefügt As  String 
    <DispId(1610743818)> ReadOnly Property BenutzerHinzugefügt As  String 
    <DispId(1610743819)> ReadOnly Property ZeitModifiziert As  String 
    <DispId(1610743820)> ReadOnly Property BenutzerModifiziert As  String 
    ''' <summary>
    ''' Look at the DispId steps from here on: Kennung is 1610743821 and NachrichtenTyp is
    ''' 1610743823. Each read-write property advances the id by two, while read-only properties and
    ''' methods advance it by one. Existing ids must stay as they are, because late-bound callers
    ''' reach members through them.
    ''' </summary>
    <DispId(1610743821)> Property Kennung As  String 
    <DispId(1610743823)> Property NachrichtenTyp As  Integer 
    <DispId(1610743825)> Property GesetzesVorlage As  Integer 
    <DispId(1610743827)> Property VarianteNr As  Integer 
    <DispId(1610743829)> Property NameAnzeige As  String 
    <DispId(1610743831)> Property FristÜbermittlung As  String 
    <DispId(1610743833)> Property DatumSegmentFeldTyp As  Integer 
    <DispId(1610743835)> Property UhrzeitSegmentFeldTyp As  Integer 
    <DispId(1610743837)> Property Version As  String 
    <DispId(1610743839)> Property FreigabeNr As  String 
    <DispId(1610743841)> Property VerwaltendeOrganisation As  String 
    <DispId(1610743843)> Property AnwendungsCode As  String 
    <DispId(1610743845)> Property SegmentGruppenTyp As  Integer 
    ''' <summary>
    ''' As the Default member, this indexed property is what obj(i) reads or writes. The index is
    ''' Int16, so only values from -32768 to 32767 can be passed.
    ''' </summary>
    <DispId(1610743847)> Default Property VorgabewertVariante(nIndex As Int16) As String
    ''' <summary>
    ''' Gives generic access to a single field by its name, as an untyped variant. It complements
    ''' the typed per-field properties above.
    ''' </summary>
    <DispId(1610743849)> Property Feld(ByVal sFeldName As String) As Object
    <DispId(1610743851)> ReadOnly Property ObjektKennung As  Object 
    <DispId(1610743852)> ReadOnly Property ObjektEintrag As  String 
    <DispId(1610743853)> ReadOnly Property ObjektKriterien As  Object 
    <DispId(1610743854)> Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743855)> Sub OpenObject(ByVal sSessionId As String)
    <DispId(1610743856)> Sub CloseObject()
    ''' <summary>
    ''' All three arguments are optional variants. Omitting them passes Nothing for the filter, the
    ''' sort order and the bNoReadFirst flag.
    ''' </summary>
    <DispId(1610743857)> Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(1610743858)> Sub CloseRecordSet()
    <DispId(1610743859)> Function ObjektLeseFelderAnzahl() As Integer
    <DispId(1610743860)> Function ObjektSchreibFelderAnzahl() As Integer
    ''' <summary>
    ''' A read-write property parameterised by a field selection. Its value is an untyped variant.
    ''' </summary>
    <DispId(1610743861)> Property RecordSet(ByVal sFelder As Object) As Object
    <DispId(1610743863)> Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743864)> ReadOnly Property Liste As  Object 
    ''' <summary>
    ''' Feld is passed ByRef as a String, so the COM side can replace the caller's variable as well
    ''' as read it.
    ''' </summary>
    <DispId(1610743865)> Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
    <DispId(1610743866)> Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743867)> Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743868)> Property AbsolutePosition As  Integer 
    <DispId(1610743870)> ReadOnly Property BOF As  Boolean 
    <DispId(1610743871)> ReadOnly Property Count As  Integer 
    <DispId(1610743872)> ReadOnly Property EOF As  Boolean 
    <DispId(1610743873)> ReadOnly Property LockEdits As  Boolean 
    <DispId(1610743874)> ReadOnly Property NameEnvironment As  String 
    <DispId(1610743875)> ReadOnly Property NameConnection As  String 
    <DispId(1610743876)> ReadOnly Property NameRecordSet As  String 
    ''' <summary>
    ''' Together with AbsolutePosition, this gives two read-write ways to express the cursor
    ''' position: as an Integer row number or as a Single fraction.
    ''' </summary>
    <DispId(1610743877)> Property PercentPosition As  Single 
    <DispId(1610743879)> ReadOnly Property Restartable As  Boolean 
    <DispId(1610743880)> ReadOnly Property RowCount As  Integer 
    <DispId(1610743881)> ReadOnly Property Updatable As  Integer 
    <DispId(1610743882)> Function NummerZiehen() As  Integer 
    <DispId(1610743883)> Sub Edit()
    <DispId(1610743884)> Sub AddNew(Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743885)> Sub Update()
    <DispId(1610743886)> Sub Delete()
    ''' <summary>
    ''' Move takes a relative Integer row count. Like MoveFirst, MoveLast, MoveNext and
    ''' MovePrevious, it also accepts an optional KennungLesen variant.
    ''' </summary>
    <DispId(1610743887)> Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743888)> Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743889)> Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743890)> Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743891)> Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743892)> Sub Requery(ByVal nZeilen As Integer)
    <DispId(1610743893)> Property StringRef As  String 
    ''' <summary>
    ''' NoDestroy and StringRef are both read-write, so each takes two DispIds, like the other
    ''' read-write properties.
    ''' </summary>
    <DispId(1610743895)> Property NoDestroy As  Boolean 
End Interface
