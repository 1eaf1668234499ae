Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Verzeichnis; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("0040BED0-04E1-54D9-A6E0-D302BB0C81B1")>
Public Interface IVerzeichnis
	
	''' <summary>
	''' init takes two required BSTR strings. The other members mostly use optional VARIANT
	''' arguments, such as Muster in Dateien, which is sent as Nothing when omitted.
	''' </summary>
	<DispId(1610743808)>
	Sub init(<MarshalAs(UnmanagedType.BStr)> ByVal Wurzel As String, <MarshalAs(UnmanagedType.BStr)> ByVal Muster As String)
	<DispId(1610743809)>
	Function Dateien(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Muster As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743810)>
	Function Unterverzeichnis(<MarshalAs(UnmanagedType.BStr)> ByVal Name As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function Unterverzeichnisse() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function DateiLesen(<MarshalAs(UnmanagedType.BStr)> ByVal Datei As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Start As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Länge As Object = Nothing) As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743813)>
	Sub DateiSchreiben(<MarshalAs(UnmanagedType.BStr)> ByVal Datei As String, <MarshalAs(UnmanagedType.BStr)> ByVal Daten As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Start As Object = Nothing)
	''' <summary>
	''' DateiLesenBin hands its data back through the ByRef Daten array, so the call can replace the
	''' caller's array variable. DateiSchreibenBin also declares Daten ByRef.
	''' </summary>
	<DispId(1610743814)>
	Sub DateiLesenBin(<MarshalAs(UnmanagedType.BStr)> ByVal Datei As String, ByRef Daten As Array, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Start As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Länge As Object = Nothing)
	<DispId(1610743815)>
	Sub DateiSchreibenBin(<MarshalAs(UnmanagedType.BStr)> ByVal Datei As String, ByRef Daten As Array, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Start As Object = Nothing)
	<DispId(1610743816)>
	Sub DateiLöschen(<MarshalAs(UnmanagedType.BStr)> ByVal Datei As String)
	<DispId(1610743817)>
	Sub DateiUmbenennen(<MarshalAs(UnmanagedType.BStr)> ByVal Von As String, <MarshalAs(UnmanagedType.BStr)> ByVal Nach As String)
	''' <summary>
	''' StringRef and NoDestroy form the read-write pair that ends each of these interfaces, and the
	''' gap of two between their DispIds reflects that.
	''' </summary>
	<DispId(1610743818)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property NoDestroy As Boolean
	
End Interface
