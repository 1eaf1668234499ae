' Declares a COM interface that .NET code uses to call an existing COM object; no logic lives
' here, only signatures and marshaling rules. It is marked ComImport with no InterfaceType
' attribute, so it defaults to dual, and the order of member declarations fixes their vtable
' slots. Reordering or inserting members therefore misaligns calls, and every DispId must match
' the COM type. Most arguments and results travel as VARIANTs (MarshalAs Struct) or BSTRs, so
' callers get loosely typed Object values and must convert them themselves. Optional VARIANT
' parameters default to Nothing, which crosses as an empty VARIANT.
Imports System.Runtime.InteropServices

Imports COMInterop
Imports vbnet
Imports vbnet.Konstanten

Imports COMPROXYLib

''' <summary>
'''<para>Objectname = {ICD10-MortL3}</para> 
'''<para>Schluessel = {Code}</para> 
'''<para>AutoTabelle =  {Ja}</para> 
''' </summary>
<ComImport>
<Guid("7E17DA3D-4E87-55E7-B8FD-4AD595A8798E")>
Public Interface IICD10MortL3
	''' <summary>
	''' DispIds rise by one per member, except that each read/write property (Feld, RecordSet,
	''' AbsolutePosition, StringRef) is followed by a skipped value. Keep these exact numbers when
	''' editing, because late-bound callers dispatch by them.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All four parameters are ByRef with In and Out, so the COM side can write values back into
	''' the caller's variables. Pass variables here: VB hands a temporary copy for an expression or
	''' property, and anything written back is lost.
	''' </summary>
	<DispId(1610743813)>
	Sub ICD10_MortalitätsListe_3Lesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL3Code As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL3GrpCode As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL3Ti As Object = Nothing)
	''' <summary>
	''' Only Nummer is ByRef In/Out; the other three are ByVal, so of the four arguments only Nummer
	''' can carry a value back to the caller.
	''' </summary>
	<DispId(1610743814)>
	Sub ICD10_MortalitätsListe_3Schreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal MortL3Code As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal MortL3GrpCode As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal MortL3Ti As Object = Nothing)

#Region "Properties"
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Default parameterized property: in VB, obj("X") is shorthand for obj.Feld("X"), with the
	''' field name sent as a BSTR and the value as a VARIANT.
	''' </summary>
	<DispId(1610743816)>
	Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
#End Region

	' Methoden
	<DispId(1610743821)>
	Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743823)>
	Sub CloseObject()
	<DispId(1610743824)>
	Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743825)>
	Sub CloseRecordSet()
	''' <summary>
	''' Parameterized read/write property, so both reading and assigning take sFelder as an argument
	''' alongside the VARIANT value.
	''' </summary>
	<DispId(1610743826)>
	Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is a ByRef BSTR, so the callee may replace the caller's string in addition to returning
	''' its VARIANT result.
	''' </summary>
	<DispId(1610743830)>
	Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
#Region "Properties"
	<DispId(1610743833)>
	Property AbsolutePosition As Integer
	<DispId(1610743835)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743836)>
	ReadOnly Property RowCount As Integer
#End Region
	<DispId(1610743837)>
	Function NummerZiehen() As Integer
	<DispId(1610743838)>
	Sub Edit()
	<DispId(1610743839)>
	Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743840)>
	Sub Update()
	<DispId(1610743841)>
	Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is a plain Integer rather than an optional VARIANT, so it must always be supplied;
	''' the same holds for Requery.
	''' </summary>
	<DispId(1610743842)>
	Sub Move(<[In]> ByVal nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743843)>
	Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub Requery(<[In]> ByVal nZeilen As Integer)
	<DispId(1610743848)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743850)>
	Property NoDestroy As Boolean
End Interface
