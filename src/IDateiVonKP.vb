Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of DateiVonKP; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("E082905B-A452-5208-B4A4-8C48CC2C2676")>
Public Interface IDateiVonKP
	
	''' <summary>
	''' Parameters with no ByVal keyword are still ByVal, because that is the Visual Basic default.
	''' The marshalling matches the explicitly ByVal declarations in the sibling interfaces.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This interface has no ObjektIdentifikationsFelder. From Nummer onward, every DispId and
	''' vtable slot is one lower than the member of the same name in IDateiReferenzNummern, so the
	''' two interfaces cannot be swapped for each other by casting.
	''' </summary>
	<DispId(1610743812)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Default allows obj("Name") syntax. This read-write indexed property uses two DispIds, so
	''' ObjektKennung is at 1610743815.
	''' </summary>
	<DispId(1610743813)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743815)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743820)>
	Sub CloseObject()
	<DispId(1610743821)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743822)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet is a read-write property indexed by sFelder. It takes two DispIds (1610743823 and
	''' 1610743824), and that is why Objekt follows at 1610743825. Callers use property syntax here,
	''' not separate get and set methods.
	''' </summary>
	<DispId(1610743823)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743825)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743826)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so a caller passing a variable may find it changed after the call. Where is
	''' ByVal and cannot come back changed.
	''' </summary>
	<DispId(1610743827)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' As a read-write property, AbsolutePosition takes two DispIds, which leaves EOF at
	''' 1610743832.
	''' </summary>
	<DispId(1610743830)>
	Property AbsolutePosition As Integer
	<DispId(1610743832)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743833)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743834)>
	Function NummerZiehen() As Integer
	<DispId(1610743835)>
	Sub Edit()
	''' <summary>
	''' An omitted nNummer crosses as an empty VARIANT.
	''' </summary>
	<DispId(1610743836)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743837)>
	Sub Update()
	<DispId(1610743838)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743839)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743840)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743841)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743842)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743843)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery sits before StringRef here, unlike in IDateiReferenzNummern, where it comes last.
	''' Code that depends on slot positions must follow each interface's own order.
	''' </summary>
	<DispId(1610743844)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743845)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy ends the member list. Its setter uses the second of its two DispIds.
	''' </summary>
	<DispId(1610743847)>
	Property NoDestroy As Boolean
	
End Interface
