' Declares a COM interface that .NET code calls on an unmanaged object, so every member here is
' only a signature and the work happens on the unmanaged side. Most arguments and results are
' marshalled as VARIANTs (UnmanagedType.Struct on Object) or as BSTRs, so callers pass loosely
' typed values and the unmanaged side converts them. The members take a session id string,
' optional where and sort values, row offsets and field names.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport together with TypeIdentifier and the Guid lets the runtime treat this interface as
''' equivalent to any other type with the same Guid, so it can be embedded instead of referencing an
''' interop assembly. Because no InterfaceType is given, the interface is dual, and early-bound
''' calls go through the vtable in declaration order, so members must not be reordered, added or
''' removed.
''' </summary>
<ComImport(), _
	Guid("2FE259DC-612E-5920-8A6C-E9DB3832645C"), _
	TypeIdentifier()> Public Interface IICD10MortL3Grp

#Region " Class Methods and Properties "

	''' <summary>
	''' The DispId values are the numbers used for late-bound calls, and changing one would send
	''' such calls to a different member. Each gap in the sequence follows a read-write property.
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
	''' All three parameters are optional and ByRef with In and Out marshalling, so the call can
	''' overwrite the caller's variables.
	''' </summary>
	<DispId(1610743813)> Sub ICD10_MortalitätsListe_3_GruppenLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL3GrpCode As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL3GrpTi As Object = Nothing)
	''' <summary>
	''' Only Nummer is ByRef with In and Out here, so it alone can come back changed, while the code
	''' and title values are sent one way.
	''' </summary>
	<DispId(1610743814)> Sub ICD10_MortalitätsListe_3_GruppenSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal MortL3GrpCode As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal MortL3GrpTi As Object = Nothing)

#End Region

#Region " Class Properties "

	<DispId(1610743815)>
	ReadOnly Property Nummer() As Integer

	<DispId(1610743816)>
	Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743818)>
	ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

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
	''' RecordSet is a parameterised read-write property, so both getting and setting need the
	''' sFelder argument.
	''' </summary>
	<DispId(1610743826)>
	Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743828)>
	Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef with In and Out marshalling, so the string passed in may come back changed
	''' after the call.
	''' </summary>
	<DispId(1610743830)>
	Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743831)>
	Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743832)>
	Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743833)>
	Property AbsolutePosition() As Integer

	<DispId(1610743835)>
	ReadOnly Property EOF() As Boolean

	<DispId(1610743836)>
	ReadOnly Property RowCount() As Integer

	<DispId(1610743837)>
	Function NummerZiehen() As Integer

	<DispId(1610743838)>
	Sub Edit()

	''' <summary>
	''' Nummer is an optional VARIANT here and in Delete, so omitting it passes Nothing to the
	''' unmanaged side.
	''' </summary>
	<DispId(1610743839)>
	Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

	<DispId(1610743840)>
	Sub Update()

	<DispId(1610743841)>
	Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

	''' <summary>
	''' nZeilen is required and is a plain Integer, unlike the optional VARIANT argument that all
	''' the Move methods share.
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
	Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743850)>
	Property NoDestroy() As Boolean

#End Region

End Interface
