Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Texte; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("52FD9137-117A-5C94-A027-B51B54E1C8AA")>
Public Interface ITexte
	
	''' <summary>
	''' Declares the early-bound COM view of a text component. It has one read call keyed by a
	''' VARIANT number, and two calls that take the number ByRef as an Integer together with a
	''' VARIANT text. It also has session open and close calls and two read-write flag properties.
	''' Parameters without a modifier default to ByVal.
	''' </summary>
	<DispId(1610743808)>
	Function TextLesen(<MarshalAs(UnmanagedType.Struct)> lTextNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Function TextSchreiben(ByRef lTextNummer As Integer, <MarshalAs(UnmanagedType.Struct)> vText As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743810)>
	Function TextAnhängen(ByRef lTextNummer As Integer, <MarshalAs(UnmanagedType.Struct)> vText As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743812)>
	Sub CloseObject()
	<DispId(1610743813)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743815)>
	Property NoDestroy As Boolean
	
End Interface
