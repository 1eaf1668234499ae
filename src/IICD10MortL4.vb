Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' The component binds calls by slot order, so members must not be reordered, inserted or
''' removed, and the DispIds must stay as declared.
''' </summary>
<ComImport>
<Guid("6133B3AB-5B02-5E1D-A8F9-9192AD98976A")>
Public Interface IICD10MortL4
	''' <summary>
	''' &amp;H60020000 equals 1610743808, so the hex and decimal DispIds form one numbering
	''' series.
	''' </summary>
	<DispId(&H60020000)> Function Export(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal isStruktur As Object) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(&H60020001)> Sub Import(<[In], MarshalAs(UnmanagedType.[Struct])> ByVal vVorgabe As Object, <[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal vDummy As Object)
	<DispId(1610743810)> Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743811)> Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743812)> Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.[Struct])> Object
	''' <summary>
	''' All three arguments are ByRef in/out, so read values come back through the variables
	''' passed.
	''' </summary>
	<DispId(1610743813)> Sub ICD10_MortalitätsListe_4Lesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.[Struct])> ByRef Nummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.[Struct])> ByRef MortL4Code As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.[Struct])> ByRef MortL4Ti As Object)
	''' <summary>
	''' Only Nummer is ByRef here, so it is the one value that can come back to the caller.
	''' </summary>
	<DispId(1610743814)> Sub ICD10_MortalitätsListe_4Schreiben(<[In], Out, [Optional], MarshalAs(UnmanagedType.[Struct])> ByRef Nummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.[Struct])> ByVal MortL4Code As Object, <[In], [Optional], MarshalAs(UnmanagedType.[Struct])> ByVal MortL4Ti As Object)
	<DispId(1610743815)> ReadOnly Property Nummer As Integer
	''' <summary>
	''' As the Default property, this lets callers write obj("name") for field access.
	''' </summary>
	<DispId(1610743816)> Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743818)> ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743819)> ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)> ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743821)> Function RecordSetAusgabe(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743822)> Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743823)> Sub CloseObject()
	<DispId(1610743824)> Sub OpenRecordSet(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal sWhere As Object, <[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal sSortedBy As Object, <[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal bNoReadFirst As Object)
	<DispId(1610743825)> Sub CloseRecordSet()
	''' <summary>
	''' These two methods are the accessors of one indexed property and share a DispId. The
	''' setter's slot comes before the getter's, so keep that order.
	''' </summary>
	<SpecialName, DispId(1610743826)> Sub set_RecordSet(<[In], MarshalAs(UnmanagedType.[Struct])> ByVal sFelder As Object, <[In], MarshalAs(UnmanagedType.[Struct])> ByVal __MIDL__IICD10MortL40012 As Object)
	<SpecialName, DispId(1610743826)> Function get_RecordSet(<[In], MarshalAs(UnmanagedType.[Struct])> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743828)> Function Objekt(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743829)> ReadOnly Property Liste As <MarshalAs(UnmanagedType.[Struct])> Object
	''' <summary>
	''' Feld is ByRef, so the component may replace the passed string.
	''' </summary>
	<DispId(1610743830)> Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As [String], <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As [String]) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743831)> Function FelderLesen(<[In], MarshalAs(UnmanagedType.[Struct])> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As [String]) As <MarshalAs(UnmanagedType.[Struct])> Object
	<DispId(1610743832)> Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.[Struct])> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As [String]) As <MarshalAs(UnmanagedType.[Struct])> Object
	''' <summary>
	''' The skipped DispId after each read/write property keeps the numbering aligned with the
	''' component's slots.
	''' </summary>
	<DispId(1610743833)> Property AbsolutePosition As Integer
	<DispId(1610743835)> ReadOnly Property [EOF] As Boolean
	<DispId(1610743836)> ReadOnly Property RowCount As Integer
	<DispId(1610743837)> Function NummerZiehen() As Integer
	<DispId(1610743838)> Sub Edit()
	<DispId(1610743839)> Sub AddNew(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal Nummer As Object)
	<DispId(1610743840)> Sub Update()
	<DispId(1610743841)> Sub Delete(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal Nummer As Object)
	<DispId(1610743842)> Sub Move(<[In]> ByVal nZeilen As Integer, <[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal KennungLesen As Object)
	<DispId(1610743843)> Sub MoveFirst(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal KennungLesen As Object)
	<DispId(1610743844)> Sub MoveLast(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal KennungLesen As Object)
	<DispId(1610743845)> Sub MoveNext(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal KennungLesen As Object)
	<DispId(1610743846)> Sub MovePrevious(<[Optional], [In], MarshalAs(UnmanagedType.[Struct])> ByVal KennungLesen As Object)
	<DispId(1610743847)> Sub Requery(<[In]> ByVal nZeilen As Integer)
	<DispId(1610743848)> Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743850)> Property NoDestroy As Boolean
End Interface
