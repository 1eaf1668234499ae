Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of ICD10MorbL; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("46E111C7-DB0E-566E-9D96-51F55B55236E")>
Public Interface IICD10MorbL
	
	''' <summary>
	''' The lowercase object used here is the same type as Object, because Visual Basic keywords and
	''' type names are case-insensitive.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As object = Nothing) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> object
	''' <summary>
	''' Nummer, MorbLCode and MorbLTi are each returned through their own ByRef variant. Arguments
	''' that are left out are passed as temporaries, so their values are lost.
	''' </summary>
	<DispId(1610743813)>
	Sub ICD10_MorbiditätsListeLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef MorbLCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef MorbLTi As Object = Nothing)
	''' <summary>
	''' Only Nummer is ByRef, so it is the only argument the server can pass back. MorbLCode and
	''' MorbLTi travel in one direction only.
	''' </summary>
	<DispId(1610743814)>
	Sub ICD10_MorbiditätsListeSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal MorbLCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal MorbLTi As Object = Nothing)
	''' <summary>
	''' Nummer is read-only and a 32-bit integer, at the same DispId as in IFallKK and IICD10MortL1.
	''' </summary>
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' As the default member, Feld lets callers use obj("x") for both reading and writing. DispId
	''' 1610743817 is skipped after it.
	''' </summary>
	<DispId(1610743816)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As object = Nothing) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743822)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743823)>
	Sub CloseObject()
	<DispId(1610743824)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As object = Nothing)
	<DispId(1610743825)>
	Sub CloseRecordSet()
	<DispId(1610743826)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As object) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743828)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As object = Nothing) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743829)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The lowercase string is the same type as String. Feld is ByRef, so the caller's variable may
	''' be overwritten.
	''' </summary>
	<DispId(1610743830)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As string, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743831)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743832)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> object
	<DispId(1610743833)>
	Property AbsolutePosition As Integer
	<DispId(1610743835)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743836)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' The lowercase integer is the same 32-bit type as Integer in the other interfaces.
	''' </summary>
	<DispId(1610743837)>
	Function NummerZiehen() As integer
	<DispId(1610743838)>
	Sub Edit()
	''' <summary>
	''' In this interface the parameter is named Nummer, not nNummer as elsewhere. A call that
	''' passes it by name must use Nummer here, or it will not bind.
	''' </summary>
	<DispId(1610743839)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As object = Nothing)
	<DispId(1610743840)>
	Sub Update()
	<DispId(1610743841)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As object = Nothing)
	<DispId(1610743842)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As object = Nothing)
	<DispId(1610743843)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As object = Nothing)
	<DispId(1610743844)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As object = Nothing)
	''' <summary>
	''' KennungLesen is optional and arrives as an empty variant when left out.
	''' </summary>
	<DispId(1610743845)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As object = Nothing)
	<DispId(1610743846)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As object = Nothing)
	<DispId(1610743847)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743848)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy marshals as VARIANT_BOOL and can be both read and written.
	''' </summary>
	<DispId(1610743850)>
	Property NoDestroy As Boolean
	
End Interface
