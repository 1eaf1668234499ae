Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Krankenkasse302; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("9BA6018E-56B8-5E11-A8BF-8A82C72F811C")>
Public Interface IKrankenkasse302
	
	''' <summary>
	''' Exposes a COM record type through a dual interface so .NET code can read and set its typed
	''' properties, reach any field by name through the Default Item property, and open, walk and
	''' edit a recordset of such records. Calls made through this type go to vtable slots in
	''' declaration order, while the DispIds serve late-bound callers; read-write properties consume
	''' two DispId numbers, so the sequence jumps by two after each of them. Parameters are marked
	''' ByVal explicitly, except FeldLesen's Feld, which is ByRef. BSTR and VARIANT marshalling
	''' applies throughout, and Option Strict Off lets the Object results be used late-bound.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy optional; both arrive as VARIANTs, and a missing vDummy is
	''' marshalled from Nothing.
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
	''' Read-only getter, so ZeitHinzugefügt follows at 1610743814, one number on.
	''' </summary>
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743814)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743815)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743816)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Read-write BSTR property; getter and setter share 1610743818, and Name follows at
	''' 1610743820.
	''' </summary>
	<DispId(1610743818)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property Name As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property Straße As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743824)>
	Property PLZ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743826)>
	Property Ort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743828)>
	Property Telefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743830)>
	Property Hinweis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743832)>
	Property AnsprechPartner As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743834)>
	Property AnsprechpartnerDirektruf As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743836)>
	Property AnsprechpartnerTelefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743838)>
	Property AnsprechpartnerFax As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743840)>
	Property AnsprechpartnerVertreter As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Read-write VARIANT, so the indexer after it starts at 1610743844.
	''' </summary>
	<DispId(1610743842)>
	Property Nachrichten As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Default, so obj("PLZ") reads a field by name and obj("PLZ") = v writes it; the name crosses
	''' as a BSTR and the value as a VARIANT. The same DispId is used for both directions.
	''' </summary>
	<DispId(1610743844)>
	Default Property Item(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743848)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A Nothing string reaches the COM side as a null BSTR.
	''' </summary>
	<DispId(1610743850)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743851)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional; each omitted one is marshalled from Nothing.
	''' </summary>
	<DispId(1610743852)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743853)>
	Sub CloseRecordSet()
	<DispId(1610743854)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743855)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' Parameterised read-write property keyed by the sFelder VARIANT; it occupies two DispId
	''' numbers, so Objekt sits at 1610743858.
	''' </summary>
	<DispId(1610743856)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743858)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743859)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Only Feld is ByRef, so the callee may overwrite the caller's variable; Where is copied in.
	''' </summary>
	<DispId(1610743860)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743861)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743862)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Read-write Integer, which is why BOF follows at 1610743865 rather than 1610743864.
	''' </summary>
	<DispId(1610743863)>
	Property AbsolutePosition As Integer
	<DispId(1610743865)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743866)>
	ReadOnly Property Count As Integer
	<DispId(1610743867)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743868)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743869)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743870)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743871)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Read-write Single; Restartable comes two numbers later, at 1610743874.
	''' </summary>
	<DispId(1610743872)>
	Property PercentPosition As Single
	<DispId(1610743874)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743875)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743876)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743877)>
	Function NummerZiehen() As Integer
	<DispId(1610743878)>
	Sub Edit()
	''' <summary>
	''' An omitted nNummer is sent as the VARIANT form of Nothing.
	''' </summary>
	<DispId(1610743879)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743880)>
	Sub Update()
	<DispId(1610743881)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 4-byte integer; KennungLesen is an optional VARIANT, as on every Move
	''' method here.
	''' </summary>
	<DispId(1610743882)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743883)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743884)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743885)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743886)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' No optional argument: nZeilen must be supplied.
	''' </summary>
	<DispId(1610743887)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743888)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Final slot; members added after it must exist at the same position on the COM type for
	''' early-bound calls to reach them.
	''' </summary>
	<DispId(1610743890)>
	Property NoDestroy As Boolean
	
End Interface
