Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of OP301Kapitel; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("6B458B86-76BC-53BD-A5BA-1B08D5F0E2A8")>
Public Interface IOP301Kapitel
	
	''' <summary>
	''' These members up to ObjektIdentifikationsFelder carry the same DispIds as in IOP301Gruppen.
	''' Because no ModifikationsNachweisLesen follows OP301_KapitelSchreiben here, Nummer sits at
	''' 1610743815 instead of 1610743816, and every later id differs between the two interfaces.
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
	''' The three parameters are Optional ByRef VARIANTs. An implementation may write back into
	''' whichever variables the caller supplies, and any of them may be omitted.
	''' </summary>
	<DispId(1610743813)>
	Sub OP301_KapitelLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing)
	''' <summary>
	''' The write counterpart takes only sKennung and sBezeichnung, ByVal. Nummer is read-only and
	''' has no setter in this interface.
	''' </summary>
	<DispId(1610743814)>
	Sub OP301_KapitelSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing)
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' The four modification properties are read-only BSTRs and take one DispId each, from
	''' 1610743816 to 1610743819.
	''' </summary>
	<DispId(1610743816)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Kennung and Bezeichnung are read-write and take two DispIds each, so Feld starts at
	''' 1610743824.
	''' </summary>
	<DispId(1610743820)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Unlike in IOP301Gruppen, Feld is Default here, so obj("Name") reads or writes a named field
	''' through this property.
	''' </summary>
	<DispId(1610743824)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743826)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743828)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743831)>
	Sub CloseObject()
	''' <summary>
	''' Every argument is an optional VARIANT, so omitted ones arrive as Nothing.
	''' </summary>
	<DispId(1610743832)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743833)>
	Sub CloseRecordSet()
	<DispId(1610743834)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743835)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' This parameter has no ByVal keyword, which in VB.NET still means ByVal. sFelder is the index
	''' of a read-write property and reaches both the getter and the setter.
	''' </summary>
	<DispId(1610743836)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743839)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the caller's string variable may be replaced by the call. The Where clause
	''' is a plain ByVal BSTR.
	''' </summary>
	<DispId(1610743840)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Property AbsolutePosition As Integer
	<DispId(1610743845)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743846)>
	ReadOnly Property Count As Integer
	<DispId(1610743847)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743848)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743849)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743850)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a read-write Single and uses DispIds 1610743852 and 1610743853.
	''' </summary>
	<DispId(1610743852)>
	Property PercentPosition As Single
	<DispId(1610743854)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743855)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743856)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743857)>
	Function NummerZiehen() As Integer
	<DispId(1610743858)>
	Sub Edit()
	<DispId(1610743859)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743860)>
	Sub Update()
	<DispId(1610743861)>
	Sub Delete()
	''' <summary>
	''' Move requires nZeilen. Its KennungLesen parameter, like those of the other four Move
	''' methods, is an optional VARIANT.
	''' </summary>
	<DispId(1610743862)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743863)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743864)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743865)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743866)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery takes one required Integer.
	''' </summary>
	<DispId(1610743867)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743868)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy closes the interface at DispId 1610743870, after StringRef's pair at 1610743868
	''' and 1610743869.
	''' </summary>
	<DispId(1610743870)>
	Property NoDestroy As Boolean
	
End Interface
