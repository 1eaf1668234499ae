Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of VerarbeitungsStatus; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("DAB3F97B-D576-5D77-8E55-7D0AAD909A32")>
Public Interface IVerarbeitungsStatus
	
	''' <summary>
	''' The interface has no InterfaceType attribute, so this ComImport is dual: the vtable slot
	''' comes from member order, and late binding uses these DispIds. Parameters without a modifier
	''' are ByVal by VB default, so only those marked ByRef can carry a value back to the caller.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All 17 parameters are optional ByRef VARIANTs. A caller passes variables only for the
	''' positions it needs, and can skip the rest with named arguments; whatever the callee stores
	''' in a passed variable is visible to the caller afterwards. For example,
	''' VerarbeitungsStatusLesen(Anzahl:=a, AnzahlFehler:=f) supplies two slots, and the other 15
	''' arrive as Nothing.
	''' </summary>
	<DispId(1610743813)>
	Sub VerarbeitungsStatusLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IstAktuell As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Tag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ausprägung1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ausprägung2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Richtung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Anzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IstAbgeschlossen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ErstellDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlUnterdrückt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Test As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef VerarbeitungsStand As Object = Nothing)
	''' <summary>
	''' The same 17 names appear here in the same order as in VerarbeitungsStatusLesen. Only Nummer
	''' is ByRef, so it is the one value the callee can write back. The other 16 are copied in as
	''' VARIANTs. For example, VerarbeitungsStatusSchreiben(Nummer:=n, Anzahl:=5) sends 5 and leaves
	''' n open for the callee to update.
	''' </summary>
	<DispId(1610743814)>
	Sub VerarbeitungsStatusSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional IstAktuell As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Tag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional GV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Ausprägung1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Ausprägung2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Richtung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Anzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional AnzahlFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional IstAbgeschlossen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ErstellDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional AnzahlUnterdrückt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Test As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional VerarbeitungsStand As Object = Nothing)
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is not marked Default here, so obj("X") does not compile against this interface and
	''' callers must write obj.Feld("X"). Being read-write, it leaves DispId 1610743817 unused.
	''' </summary>
	<DispId(1610743816)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743823)>
	Sub CloseObject()
	''' <summary>
	''' All three OpenRecordSet arguments are optional VARIANTs. An omitted one is sent as Nothing,
	''' which marshals as an empty VARIANT.
	''' </summary>
	<DispId(1610743824)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743825)>
	Sub CloseRecordSet()
	<DispId(1610743826)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All 11 parameters are optional ByRef VARIANTs, so any of them can be written back. Several
	''' names match parameters of VerarbeitungsStatusLesen, but the order differs: Vorsystem follows
	''' Richtung here. A positional call must therefore follow this list and not that one.
	''' </summary>
	<DispId(1610743832)>
	Sub RegelSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ausprägung1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ausprägung2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Richtung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AusprägungStand As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RegelService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RegelDialog As Object = Nothing)
	''' <summary>
	''' Nummer is a plain 32-bit Integer passed by value, not a VARIANT. With Option Strict Off, an
	''' Object argument is converted implicitly, and that conversion throws at run time if the value
	''' is not numeric.
	''' </summary>
	<DispId(1610743833)>
	Sub RegelLöschen(Nummer As Integer)
	''' <summary>
	''' sWhere is a required BSTR, unlike OpenRecordSet, whose sWhere is an optional VARIANT.
	''' </summary>
	<DispId(1610743834)>
	Function RegelnLesen(<MarshalAs(UnmanagedType.BStr)> sWhere As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' lNummerVS is a by-value 32-bit Integer. iArt is an optional ByRef VARIANT, so the callee may
	''' change the caller's variable.
	''' </summary>
	<DispId(1610743835)>
	Function VerarbeitungsStand(lNummerVS As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByRef iArt As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and leaves DispId 1610743838 unused. EOF and RowCount are
	''' read-only and take consecutive values.
	''' </summary>
	<DispId(1610743837)>
	Property AbsolutePosition As Integer
	<DispId(1610743839)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743840)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743841)>
	Function NummerZiehen() As Integer
	<DispId(1610743842)>
	Sub Edit()
	''' <summary>
	''' nNummer is an optional by-value VARIANT. Omitting it sends an empty VARIANT.
	''' </summary>
	<DispId(1610743843)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743844)>
	Sub Update()
	<DispId(1610743845)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is a required 32-bit Integer, and KennungLesen is an optional VARIANT, as in the
	''' four other Move members that follow.
	''' </summary>
	<DispId(1610743846)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743849)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743850)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743851)>
	Sub Requery(nZeilen As Integer)
	<DispId(1610743852)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is read-write and marshals as VARIANT_BOOL by default for a COM interface Boolean.
	''' </summary>
	<DispId(1610743854)>
	Property NoDestroy As Boolean
	
End Interface
