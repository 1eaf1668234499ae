Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of FallKH; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("0BB946C5-AEE5-5802-A7F9-FF0D9E04656B")>
Public Interface IFallKH
	
	''' <summary>
	''' Casting a COM object to IFallKH makes the runtime call QueryInterface with this interface's
	''' Guid. An object that does not support it raises InvalidCastException before Export or any
	''' later member can be reached.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every one of the 34 parameters is a ByRef variant that the server can fill, so the call
	''' returns the whole record through the caller's variables. Positional calls must keep the
	''' declared order: for example, Vorsatzwort is the 34th argument. Named-argument calls must use
	''' the names exactly as spelled here, such as VorläufugeID and EntlaßDatum, or the call will
	''' not bind.
	''' </summary>
	<DispId(1610743813)>
	Sub FallKHLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IKKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KHNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef FallNrKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Geburtsdatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Strasse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Postleitzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Wohnort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Titel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Länderkennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AufnahmeDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef EntlaßDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ArchivierungsKennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef VKZ_Reha As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef VorläufugeID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Anrede As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NamensZusatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GeburtsName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AdressenZusatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GeburtsOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Geschlecht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SachbearbeiterLE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Fachabteilung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KHVersichertenKennz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ADT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef QSModule As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Status As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Antragsdatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef PatID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsatzwort As Object = Nothing)
	''' <summary>
	''' Each of the four audit values comes back through its own ByRef variant. The signature
	''' matches ModifikationsNachweisLesen in IEntgeltKapitel, so the same caller code fits both.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' This list has 35 parameters and is not the same as FallKHLesen. ModifikationsDatumErhalten
	''' is inserted as the 34th, which moves Vorsatzwort to the 35th place. Positional arguments
	''' copied from a FallKHLesen call therefore line up only through PatID, the 33rd. Only Nummer
	''' is ByRef, so it is the only value that can come back changed.
	''' </summary>
	<DispId(1610743815)>
	Sub FallKHSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IKKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KHNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FallNrKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Geburtsdatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Strasse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Postleitzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Wohnort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Titel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Länderkennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AufnahmeDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal EntlaßDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ArchivierungsKennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal VKZ_Reha As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal VorläufugeID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Anrede As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NamensZusatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal GeburtsName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AdressenZusatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal GeburtsOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Geschlecht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SachbearbeiterLE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Fachabteilung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KHVersichertenKennz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ADT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal QSModule As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Status As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Antragsdatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PatID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ModifikationsDatumErhalten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorsatzwort As Object = Nothing)
	''' <summary>
	''' Int32 and Integer are the same 32-bit type in Visual Basic, so this matches the Integer
	''' declarations in the sibling interfaces.
	''' </summary>
	<DispId(1610743816)>
	ReadOnly Property Nummer As Int32
	''' <summary>
	''' As the default member, Feld lets callers write obj("x") to read and obj("x") = v to write a
	''' field by name. The following DispId, 1610743818, is skipped.
	''' </summary>
	<DispId(1610743817)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743824)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional variants, and each one left out arrives as an empty
	''' variant. bNoReadFirst is a variant rather than a Boolean, so the interface itself does not
	''' restrict what type is sent.
	''' </summary>
	<DispId(1610743825)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743826)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet is a read-write property that takes an argument. It has both a getter and a
	''' setter, and the next DispId, 1610743828, is skipped.
	''' </summary>
	<DispId(1610743827)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The caller's Feld string is passed ByRef, so the server may overwrite it. Pass a variable
	''' here, not a value you need to keep.
	''' </summary>
	<DispId(1610743831)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition can be read and assigned as a 32-bit value. DispId 1610743835 stays unused
	''' after it.
	''' </summary>
	<DispId(1610743834)>
	Property AbsolutePosition As Int32
	''' <summary>
	''' EOF marshals as VARIANT_BOOL, the default for a Boolean in a COM interface.
	''' </summary>
	<DispId(1610743836)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743837)>
	ReadOnly Property RowCount As Int32
	''' <summary>
	''' NummerZiehen returns a plain 32-bit integer rather than a variant, so no type check is
	''' needed on its result.
	''' </summary>
	<DispId(1610743838)>
	Function NummerZiehen() As Int32
	<DispId(1610743839)>
	Sub Edit()
	''' <summary>
	''' nNummer is an optional variant. When it is left out, the server receives an empty variant
	''' instead of a number.
	''' </summary>
	<DispId(1610743840)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743841)>
	Sub Update()
	''' <summary>
	''' Nummer is optional here as well, and an omitted value arrives as an empty variant.
	''' </summary>
	<DispId(1610743842)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is required and passed as a 32-bit integer, so its sign reaches the server
	''' unchanged.
	''' </summary>
	<DispId(1610743843)>
	Sub Move(ByVal nZeilen As Int32, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Unlike the Move members, Requery has no optional argument: a row count must always be given.
	''' </summary>
	<DispId(1610743848)>
	Sub Requery(ByVal nZeilen As Int32)
	''' <summary>
	''' StringRef is a read-write BSTR property, and the DispId after it, 1610743850, is skipped.
	''' </summary>
	<DispId(1610743849)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	Property NoDestroy As Boolean
	
End Interface
