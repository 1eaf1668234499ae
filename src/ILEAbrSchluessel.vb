Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of LEAbrSchluessel; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("7D9BB60E-8478-50EA-BC17-49611C6DB997")>
Public Interface ILEAbrSchluessel
	
	''' <summary>
	''' Describes the COM interface of a record object tied to two IK strings, a billing code and
	''' tax and discount settings, for early-bound use from .NET. Besides the single-value
	''' properties, it offers one routine that hands a whole record back through ByRef VARIANTs and
	''' one that takes a record's values as ByVal VARIANTs, followed by the same name-indexed field
	''' access, recordset navigation and editing members as the other record interfaces. Because
	''' this interface declares no timestamp or user properties, its DispIds run lower than theirs
	''' from Nummer onward. DispIds rise by two after each read-write property and by one otherwise.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Both arguments are VARIANTs passed by value; an omitted vDummy is marshalled from Nothing.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every argument is optional and ByRef, so the callee can fill the caller's variables; pass a
	''' variable for each value wanted, because a literal or property argument is copied into a
	''' temporary and the written value is dropped. nNummer appears here, and dGültigAb does not.
	''' </summary>
	<DispId(1610743813)>
	Sub LeistungserbringerAbrechnungsschlüsselLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sLeistungserbringerIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKrankenkassenIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAbrechnungsCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTarifKennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sRechnungsArt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lGesetzesVorlage As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sUmsatzsteuernummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bUmsatzsteuerBefreit As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vSkontoTabelle As Object = Nothing)
	''' <summary>
	''' ByVal counterpart of the routine above: it has no nNummer but adds dGültigAb at the end, so
	''' the two argument lists do not line up position by position.
	''' </summary>
	<DispId(1610743814)>
	Sub LeistungserbringerAbrechnungsschlüsselSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sLeistungserbringerIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sKrankenkassenIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAbrechnungsCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTarifKennzeichen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sRechnungsArt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lGesetzesVorlage As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sUmsatzsteuernummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bUmsatzsteuerBefreit As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vSkontoTabelle As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dGültigAb As Object = Nothing)
	''' <summary>
	''' Read-only getter at 1610743815, so LeistungserbringerIK follows at 1610743816.
	''' </summary>
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Getter and setter share 1610743816; KrankenkassenIK starts two numbers on, at 1610743818.
	''' </summary>
	<DispId(1610743816)>
	Property LeistungserbringerIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	Property KrankenkassenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property AbrechnungsCode As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property Tarifkennzeichen As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743824)>
	Property Rechnungsart As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Typed as Integer here, while the matching lGesetzesVorlage arguments are VARIANTs, so the
	''' bulk routines can pass other variant types that this property cannot.
	''' </summary>
	<DispId(1610743826)>
	Property GesetzesVorlage As Integer
	<DispId(1610743828)>
	Property Umsatzsteuernummer As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' As a member of a COM interface, Boolean is marshalled as a VARIANT_BOOL, not a 4-byte BOOL.
	''' </summary>
	<DispId(1610743830)>
	Property UmsatzsteuerBefreit As Boolean
	''' <summary>
	''' Read-write VARIANT, matching the vSkontoTabelle arguments of the bulk routines.
	''' </summary>
	<DispId(1610743832)>
	Property SkontoTabelle As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Date is marshalled as a COM DATE; it is set individually here or passed as dGültigAb to the
	''' writing routine, whose reading counterpart returns no such value.
	''' </summary>
	<DispId(1610743834)>
	Property GültigAb As Date
	''' <summary>
	''' Parameterised read-write property keyed by a BSTR name; not Default, so it must be named, as
	''' in x.Feld("AbrechnungsCode").
	''' </summary>
	<DispId(1610743836)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743839)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743840)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A Nothing session id arrives as a null BSTR.
	''' </summary>
	<DispId(1610743842)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743843)>
	Sub CloseObject()
	''' <summary>
	''' Three optional VARIANTs; omitting them all sends three values marshalled from Nothing.
	''' </summary>
	<DispId(1610743844)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743845)>
	Sub CloseRecordSet()
	<DispId(1610743846)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743847)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' Read-write and keyed by sFelder, so it takes 1610743848 and the next member starts at
	''' 1610743850.
	''' </summary>
	<DispId(1610743848)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef and may be overwritten by the callee; Where is passed by value.
	''' </summary>
	<DispId(1610743852)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743853)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Read-write Integer; BOF follows two numbers later, at 1610743857.
	''' </summary>
	<DispId(1610743855)>
	Property AbsolutePosition As Integer
	<DispId(1610743857)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743858)>
	ReadOnly Property Count As Integer
	<DispId(1610743859)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743860)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743861)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743862)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Single position, read-write, so Restartable sits at 1610743866.
	''' </summary>
	<DispId(1610743864)>
	Property PercentPosition As Single
	<DispId(1610743866)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743867)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743868)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743869)>
	Function NummerZiehen() As Integer
	<DispId(1610743870)>
	Sub Edit()
	''' <summary>
	''' nNummer is optional; leaving it out sends the VARIANT form of Nothing.
	''' </summary>
	<DispId(1610743871)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743872)>
	Sub Update()
	<DispId(1610743873)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 4-byte integer; KennungLesen is an optional VARIANT as on the other
	''' Move methods.
	''' </summary>
	<DispId(1610743874)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743875)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743876)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743877)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743878)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' No optional argument, so nZeilen is always required.
	''' </summary>
	<DispId(1610743879)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743880)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Last slot; the COM type must expose any later-added member at the same position for
	''' early-bound calls to work.
	''' </summary>
	<DispId(1610743882)>
	Property NoDestroy As Boolean
	
End Interface
