' Declares the managed view of a COM dual interface for a message-supplement record. The record's
' fields hold institution and doctor identifiers, quarter, invoice number, amount and dates, and
' the interface adds recordset-style opening, navigation and editing. Object parameters marked
' Struct travel as VARIANTs, BStr strings as BSTRs, and Date values as OLE dates. Declaration
' order fixes the vtable slots and DispId fixes late-bound dispatch, so both must stay exactly as
' the COM server defines them.
Imports System.Runtime.InteropServices

''' <summary>
''' The runtime uses this Guid as the IID when a COM object is cast to the interface, so it must
''' equal the server's IID or the cast throws InvalidCastException.
''' </summary>
<ComImport, Guid("C9989FE8-1937-59DC-9E83-339721631843")>
Public Interface INachrichtenZusatzDICM

	#Region "Object & Class Helper"

	''' <summary>
	''' When isStruktur is omitted, Nothing marshals as an empty VARIANT, and the server decides
	''' what the returned VARIANT contains.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy is optional; both are passed in only, so nothing comes back
	''' to the caller through them.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	''' <summary>
	''' The field lists come back as VARIANTs; ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl
	''' return counts for the same two lists.
	''' </summary>
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All nineteen arguments are ByRef In/Out, which lets the server write each value back into
	''' the caller's variable. An argument the caller omits is bound to a temporary, so its value is
	''' lost.
	''' </summary>
	<DispId(1610743812)>
	Sub NachrichtenZusatzDICMLesen(<[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef lNachrichtNr As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sLeistungserbringerIK As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sKrankenkassenIK As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sKKGIK As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sVKNR As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sKartenIK As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sLANR As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sBSNR As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sFachbereich As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sQuartal As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sRechnungsNR As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sRechnungsbetrag As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef dRechnungsdatum As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sVersichertenNr As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sStatus As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sIKArzt As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef dErsterTag As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef sIKKHG As Object = Nothing)
	''' <summary>
	''' Unlike the read call, this has no leading nNummer, so positional arguments shift by one.
	''' Only lNachrichtNr is ByRef In/Out and can carry a value back; the other seventeen go in
	''' only.
	''' </summary>
	<DispId(1610743813)>
	Sub NachrichtenZusatzDICMSchreiben(<[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef lNachrichtNr As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sLeistungserbringerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sKrankenkassenIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sKKGIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sVKNR As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sKartenIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sLANR As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sBSNR As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sFachbereich As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sQuartal As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sRechnungsNR As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sRechnungsbetrag As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional dRechnungsdatum As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sVersichertenNr As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sStatus As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sIKArzt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional dErsterTag As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sIKKHG As Object = Nothing)

	''' <summary>
	''' Nummer has no setter here; a number can be given to AddNew instead.
	''' </summary>
	<DispId(1610743814)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' In this numbering a read-write property is followed by one unused DispId and a read-only
	''' member by none, so 1610743815 is followed by 1610743817.
	''' </summary>
	<DispId(1610743815)>
	Property NachrichtNr As Integer
	<DispId(1610743817)>
	Property LeistungserbringerIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	Property KrankenkassenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property KKGIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property VKNR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property KartenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property LANR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property BSNR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property Fachbereich As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property Quartal As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property RechnungsNR As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The amount crosses as a BSTR rather than a number, so callers convert it themselves.
	''' </summary>
	<DispId(1610743837)>
	Property Rechnungsbetrag As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Date marshals as an OLE DATE, a double-based value, on both get and set.
	''' </summary>
	<DispId(1610743839)>
	Property Rechnungsdatum As Date
	<DispId(1610743841)>
	Property VersichertenNr As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743843)>
	Property Status As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743845)>
	Property IKArzt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743847)>
	Property ErsterTag As Date
	<DispId(1610743849)>
	Property IKKHG As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' As the Default property with a parameter, it lets callers write obj("Name") to read or
	''' assign any field by name as a VARIANT.
	''' </summary>
	<DispId(1610743851)>
	Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' These three identification members are read-only and return VARIANT, BSTR and VARIANT in
	''' that order.
	''' </summary>
	<DispId(1610743853)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' sFelder is an optional VARIANT; when it is omitted, an empty VARIANT reaches the server.
	''' </summary>
	<DispId(1610743856)>
	Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The session id is passed as a BSTR, and CloseObject is declared as its counterpart.
	''' </summary>
	<DispId(1610743857)>
	Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743858)>
	Sub CloseObject()
	''' <summary>
	''' The filter, sort and bNoReadFirst arguments are all optional VARIANTs, so any one can be
	''' left empty independently of the others.
	''' </summary>
	<DispId(1610743859)>
	Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743860)>
	Sub CloseRecordSet()

	#End Region 'Object & Class Helper

	#Region "Verwaltung"

	''' <summary>
	''' Returns a 32-bit count; ObjektSchreibFelderAnzahl below is its counterpart for the write
	''' list.
	''' </summary>
	<DispId(1610743861)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743862)>
	Function ObjektSchreibFelderAnzahl() As Integer

	''' <summary>
	''' RecordSet is one indexed read-write property with DispId 1610743863; the next member uses
	''' 1610743865.
	''' </summary>
	<DispId(1610743863)>
	Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Objekt sits at 1610743865 because the read-write RecordSet property before it takes two ids.
	''' </summary>
	<DispId(1610743865)>
	Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743866)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object

	#End Region 'Verwaltung

	#Region "Object Persistence"

	''' <summary>
	''' Feld is ByRef In/Out, so the server can replace the caller's field name string, while Where
	''' goes in only.
	''' </summary>
	<DispId(1610743867)>
	Function FeldLesen(<[In], [Out], MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743868)>
	Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Same argument shape as FelderLesen: a VARIANT field list plus a BSTR filter.
	''' </summary>
	<DispId(1610743869)>
	Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	#End Region 'Object Persistence

	#Region "ORM"

	''' <summary>
	''' AbsolutePosition and PercentPosition are the only read-write members in this region, which
	''' explains the DispId gaps after them.
	''' </summary>
	<DispId(1610743870)>
	Property AbsolutePosition As Integer
	<DispId(1610743872)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743873)>
	ReadOnly Property Count As Integer
	<DispId(1610743874)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743875)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743876)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743877)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743878)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743879)>
	Property PercentPosition As Single
	<DispId(1610743881)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743882)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is typed Integer, not Boolean like BOF, EOF and LockEdits, so callers compare it
	''' as a number.
	''' </summary>
	<DispId(1610743883)>
	ReadOnly Property Updatable As Integer

	''' <summary>
	''' Returns a 32-bit Integer; AddNew accepts an optional nNummer.
	''' </summary>
	<DispId(1610743884)>
	Function NummerZiehen() As Integer
	<DispId(1610743885)>
	Sub Edit()
	<DispId(1610743886)>
	Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743887)>
	Sub Update()
	<DispId(1610743888)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a plain Integer passed by value, while KennungLesen stays an optional VARIANT
	''' like on the other Move members.
	''' </summary>
	<DispId(1610743889)>
	Sub Move(<[In]> nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743890)>
	Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743891)>
	Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743892)>
	Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743893)>
	Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery takes a required Integer row count and no VARIANT arguments.
	''' </summary>
	<DispId(1610743894)>
	Sub Requery(<[In]> nZeilen As Integer)
	<DispId(1610743895)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy occupies the last vtable slot, so its position must stay as the server defines it.
	''' </summary>
	<DispId(1610743897)>
	Property NoDestroy As Boolean

	#End Region 'ORM

End Interface
