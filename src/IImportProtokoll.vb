Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of ImportProtokoll; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("D8AECE74-0FFB-54C7-997D-B337FE336659")>
Public Interface IImportProtokoll
	
	''' <summary>
	''' Object parameters and results marked UnmanagedType.Struct travel as COM Variants, so the
	''' declared Object does not fix the runtime type. An omitted isStruktur is passed as Nothing,
	''' which reaches the server as an empty Variant rather than as a missing argument.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and comes first. vDummy is optional, so a call with a single argument
	''' still fits this two-parameter slot.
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
	''' Default lets .NET callers write obj(name) without naming Item, but the dispatch id stays the
	''' one given here. In these interfaces every read-write property is followed by one unused id,
	''' so 1610743814 is skipped and ObjektKennung continues at 1610743815.
	''' </summary>
	<DispId(1610743813)>
	Default Property Item(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743815)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743820)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional Variants, and omitted ones arrive empty. bNoReadFirst is
	''' declared as a Variant rather than a Boolean, so it too can arrive empty.
	''' </summary>
	<DispId(1610743821)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743822)>
	Sub CloseRecordSet()
	<DispId(1610743823)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743824)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' sFelder is an index argument that the getter and the setter share, so an assignment needs it
	''' as well, as in obj.RecordSet(fields) = value. The next id, 1610743826, is unused.
	''' </summary>
	<DispId(1610743825)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a BSTR, so the callee can replace the caller's string. A literal or
	''' an expression is first copied to a temporary, and any string written back to that temporary
	''' is lost.
	''' </summary>
	<DispId(1610743829)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition and PercentPosition are both read-write. Each is followed by an unused id:
	''' 1610743833 and 1610743842.
	''' </summary>
	<DispId(1610743832)>
	Property AbsolutePosition As Integer
	<DispId(1610743834)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743835)>
	ReadOnly Property Count As Integer
	<DispId(1610743836)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743837)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743838)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743840)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	Property PercentPosition As Single
	<DispId(1610743843)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743844)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is an Integer, unlike the Boolean BOF, EOF, LockEdits and Restartable, so callers
	''' compare it as a number rather than testing it as a flag.
	''' </summary>
	<DispId(1610743845)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743846)>
	Function NummerZiehen() As Integer
	<DispId(1610743847)>
	Sub Edit()
	<DispId(1610743848)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743849)>
	Sub Update()
	''' <summary>
	''' Delete takes no argument here, whereas the other interfaces in this program declare Delete
	''' with an optional Nummer.
	''' </summary>
	<DispId(1610743850)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a plain Integer passed by value. KennungLesen is the same optional trailing
	''' Variant that MoveFirst, MoveLast, MoveNext and MovePrevious take.
	''' </summary>
	<DispId(1610743851)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743852)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743853)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743854)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743855)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743856)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743857)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy holds the last slot. A member added to the implementing class has to be declared
	''' after it, because inserting one earlier would shift every later slot.
	''' </summary>
	<DispId(1610743859)>
	Property NoDestroy As Boolean
	
End Interface
