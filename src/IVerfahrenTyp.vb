Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of VerfahrenTyp; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("5FA59B52-9582-5E82-940E-8654D6FF5EC5")>
Public Interface IVerfahrenTyp
	
	''' <summary>
	''' With no InterfaceType attribute this ComImport interface is dual. Early binding depends on
	''' member order, and late binding depends on these DispIds.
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
	''' All four parameters are optional ByRef VARIANTs, so a caller passes variables only for the
	''' positions it needs. The s and n prefixes are not enforced by the declaration: whatever the
	''' callee stores arrives as a VARIANT.
	''' </summary>
	<DispId(1610743813)>
	Sub VerfahrenTypLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sOLESchlüssel As Object = Nothing)
	''' <summary>
	''' This method has the same shape as VerfahrenTypLesen: four optional ByRef VARIANTs that the
	''' callee may write.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' VerfahrenTypSchreiben has no counterpart to nNummer, and its three values are ByVal, so it
	''' cannot hand anything back.
	''' </summary>
	<DispId(1610743815)>
	Sub VerfahrenTypSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sOLESchlüssel As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' ZeitHinzugefügt is declared as a BSTR, not a Date, so a caller receives text and must parse
	''' it if it needs a date value. The three following properties are read-only BSTRs as well.
	''' </summary>
	<DispId(1610743817)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Kennung, Typ and OLESchlüssel are read-write, and each leaves the next DispId unused:
	''' 1610743822, 1610743824 and 1610743826. Feld, RecordSet, AbsolutePosition, PercentPosition
	''' and StringRef skip one value in the same way.
	''' </summary>
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Typ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property OLESchlüssel As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743834)>
	Sub CloseObject()
	<DispId(1610743835)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743836)>
	Sub CloseRecordSet()
	''' <summary>
	''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl return a 32-bit Integer.
	''' ObjektLeseFelder and ObjektSchreibFelder return VARIANTs.
	''' </summary>
	<DispId(1610743837)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743838)>
	Function ObjektSchreibFelderAnzahl() As Integer
	<DispId(1610743839)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' BOF, EOF and LockEdits are read-only Booleans, while Count is a read-only 32-bit Integer.
	''' </summary>
	<DispId(1610743848)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743849)>
	ReadOnly Property Count As Integer
	<DispId(1610743850)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743851)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743852)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743854)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a read-write Single, a 32-bit float, and leaves DispId 1610743856 unused.
	''' </summary>
	<DispId(1610743855)>
	Property PercentPosition As Single
	<DispId(1610743857)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743858)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is declared as Integer, not Boolean, so callers receive a number and must compare
	''' it as one.
	''' </summary>
	<DispId(1610743859)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743860)>
	Function NummerZiehen() As Integer
	<DispId(1610743861)>
	Sub Edit()
	<DispId(1610743862)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743863)>
	Sub Update()
	''' <summary>
	''' Delete takes no argument here, unlike Delete in IVerarbeitungsRegel, IVerarbeitungsStatus,
	''' IVerbindung and IVerfahren, which accept an optional number.
	''' </summary>
	<DispId(1610743864)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 32-bit Integer, and KennungLesen is an optional VARIANT.
	''' </summary>
	<DispId(1610743865)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743866)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743867)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743868)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743869)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743870)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743871)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is a read-write Boolean, marshalled as VARIANT_BOOL by default.
	''' </summary>
	<DispId(1610743873)>
	Property NoDestroy As Boolean
	
End Interface
