Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Lizenz; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("FACFEFA8-0CEB-5F7D-A8C3-50DD30906520")>
Public Interface ILizenz
	
	''' <summary>
	''' Declares the dual COM interface of Lizenz, bound by declaration order and DispId like the
	''' others. It consists mostly of read-only queries: version strings, a license list as a
	''' VARIANT, and Boolean checks, followed by the shared StringRef and NoDestroy pair.
	''' </summary>
	<DispId(1610743808)>
	ReadOnly Property Version As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743809)>
	ReadOnly Property VersionDatum As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743810)>
	ReadOnly Property EinrichtungsTyp As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743811)>
	ReadOnly Property Lizenzen As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function IsLizenz(<MarshalAs(UnmanagedType.BStr)> ByVal sLizenz As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bTest As Object = Nothing) As Boolean
	''' <summary>
	''' IsIKLizenz is the default property, so lizenz(sIK, bTest, vGesetzesVorlage) calls it. All
	''' three arguments are required, unlike the Optional sIK and bTest of IsLizenz above.
	''' </summary>
	<DispId(1610743813)>
	Default ReadOnly Property IsIKLizenz(<MarshalAs(UnmanagedType.BStr)> ByVal sIK As String, ByVal bTest As Boolean, <MarshalAs(UnmanagedType.Struct)> ByVal vGesetzesVorlage As Object) As Boolean
	''' <summary>
	''' IsGVLizenz takes the same bTest and vGesetzesVorlage as IsIKLizenz, but no IK.
	''' </summary>
	<DispId(1610743814)>
	ReadOnly Property IsGVLizenz(ByVal bTest As Boolean, <MarshalAs(UnmanagedType.Struct)> ByVal vGesetzesVorlage As Object) As Boolean
	<DispId(1610743815)>
	ReadOnly Property RecordSet As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property Objekt As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743817)>
	Function NutzerBereich() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	Function NutzArt() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	Function ProduktArt() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Function ProduktKennung() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property NoDestroy As Boolean
	
End Interface
