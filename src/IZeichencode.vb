Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Zeichencode; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("DB0C8D55-EBF5-5C41-96F1-C8457CFBF174")>
Public Interface IZeichencode
	
	''' <summary>
	''' Parameters without ByVal or ByRef are ByVal by VB default. So isStruktur, vVorgabe and the
	''' other unmarked parameters in this interface behave like the explicit ByVal declarations in
	''' the sibling interfaces.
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
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is the default member, so obj("Name") reads or assigns a field. Having both accessors,
	''' it spans two DispIds, and ObjektKennung therefore sits two higher.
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
	<DispId(1610743820)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743821)>
	Sub CloseObject()
	<DispId(1610743822)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743823)>
	Sub CloseRecordSet()
	<DispId(1610743824)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743825)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is declared as two plain methods instead of a property. set_RecordSet takes the
	''' new value as a VARIANT after sFelder and comes before get_RecordSet, and their DispIds are
	''' consecutive. Callers must use the method names, e.g. get_RecordSet(f) rather than
	''' RecordSet(f), and swapping the two declarations would swap their slots.
	''' </summary>
	<DispId(1610743826)>
	Sub set_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
	<DispId(1610743827)>
	Function get_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld keeps an explicit ByRef, making it the one parameter in this interface that a call can
	''' write back to. Where and every other unmarked parameter are ByVal.
	''' </summary>
	<DispId(1610743830)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Property AbsolutePosition As Integer
	<DispId(1610743835)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743836)>
	ReadOnly Property Count As Integer
	<DispId(1610743837)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743838)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743839)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743840)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743842)>
	Property PercentPosition As Single
	<DispId(1610743844)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743845)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743846)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743847)>
	Function NummerZiehen() As Integer
	<DispId(1610743848)>
	Sub Edit()
	<DispId(1610743849)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743850)>
	Sub Update()
	<DispId(1610743851)>
	Sub Delete()
	''' <summary>
	''' Move and Requery take nZeilen as a required Integer passed by value. In the Move group, only
	''' KennungLesen is optional.
	''' </summary>
	<DispId(1610743852)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743853)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743854)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743855)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743856)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743857)>
	Sub Requery(nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy end the interface as read-write properties, which is why their
	''' DispIds are two apart.
	''' </summary>
	<DispId(1610743858)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743860)>
	Property NoDestroy As Boolean
	
End Interface
