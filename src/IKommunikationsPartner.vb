Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of KommunikationsPartner; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("CBBD3A4A-B39C-534D-A164-F4B76456ED5B")>
Public Interface IKommunikationsPartner
	
	''' <summary>
	''' Export's isStruktur has no ByVal keyword, which still means by value. An omitted argument
	''' arrives as an empty Variant.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' There is no ModifikationsNachweisLesen before Nummer, so the ids here run one lower than in
	''' IKatalogEintrag. Nummer is 1610743813 here and 1610743814 there.
	''' </summary>
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Default allows obj(sFeldName) without naming Feld. Being read-write, Feld is followed by the
	''' unused id 1610743815.
	''' </summary>
	<DispId(1610743814)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743817)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This slot has no counterpart in IKatalogEintrag. It takes 1610743820 and brings the ids back
	''' into line, so OpenObject is 1610743821 in both interfaces.
	''' </summary>
	<DispId(1610743820)>
	Sub DauerauftragSofortStarten(<MarshalAs(UnmanagedType.BStr)> ByVal sKennung As String, <MarshalAs(UnmanagedType.Struct)> Optional sService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional vParameter As Object = Nothing)
	<DispId(1610743821)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743822)>
	Sub CloseObject()
	<DispId(1610743823)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743824)>
	Sub CloseRecordSet()
	''' <summary>
	''' The sFelder index is needed for both reading and assigning. The id 1610743826 is unused.
	''' </summary>
	<DispId(1610743825)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so a literal passed here loses whatever string the callee writes back.
	''' </summary>
	<DispId(1610743829)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Property AbsolutePosition As Integer
	<DispId(1610743834)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743835)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743836)>
	Function NummerZiehen() As Integer
	<DispId(1610743837)>
	Sub Edit()
	<DispId(1610743838)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
	<DispId(1610743839)>
	Sub Update()
	<DispId(1610743840)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
	''' <summary>
	''' Int32 is the same type as Integer, so this slot has the same signature as Move in the other
	''' interfaces.
	''' </summary>
	<DispId(1610743841)>
	Sub Move(ByVal nZeilen As Int32, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743842)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743843)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery follows MovePrevious here, as in IKatalogEintrag, at the same id, 1610743846.
	''' </summary>
	<DispId(1610743846)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef is read-write, so 1610743848 is unused. NoDestroy is the last slot, and new
	''' members go after it.
	''' </summary>
	<DispId(1610743847)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743849)>
	Property NoDestroy As Boolean
	
End Interface
