Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of ICD10Codes; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("ACEF0066-DE5D-55C0-9B05-E6FA8F787623")>
Public Interface IICD10Codes
	
	''' <summary>
	''' The parameters in this interface carry no ByVal keyword. Visual Basic passes them ByVal by
	''' default, so they are marshalled the same way as the explicit ByVal parameters in the other
	''' interfaces.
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
	''' There is no read/write method pair here, so Nummer takes 1610743813. Every later DispId is
	''' three lower than the matching member in IFallKH and two lower than in IFallKK.
	''' </summary>
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' This by-name accessor is called Item and is not the default member. Callers write
	''' obj.Item("x"), not obj.Feld("x") or obj("x"). DispId 1610743815 is skipped after it.
	''' </summary>
	<DispId(1610743814)>
	Property Item(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743817)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743821)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional, and any that are left out arrive as empty variants.
	''' </summary>
	<DispId(1610743822)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743823)>
	Sub CloseRecordSet()
	<DispId(1610743824)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743826)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is the one argument marked ByRef in this interface, so it is the only argument that can
	''' come back changed. All the others are passed ByVal by default.
	''' </summary>
	<DispId(1610743828)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' EOF marshals as VARIANT_BOOL, the default for a Boolean in a COM interface.
	''' </summary>
	<DispId(1610743833)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743834)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743835)>
	Function NummerZiehen() As Integer
	<DispId(1610743836)>
	Sub Edit()
	<DispId(1610743837)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743838)>
	Sub Update()
	<DispId(1610743839)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen carries no keyword and is passed ByVal as a 32-bit integer.
	''' </summary>
	<DispId(1610743840)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743841)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743842)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743843)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub Requery(nZeilen As Integer)
	<DispId(1610743846)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is read-write. The numbering of this interface ends here, at 1610743848.
	''' </summary>
	<DispId(1610743848)>
	Property NoDestroy As Boolean
	
End Interface
