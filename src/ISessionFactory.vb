Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of SessionFactory; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("F1097D1B-DA1D-517E-9DE1-695C9B658DC1")>
Public Interface ISessionFactory
	
	<DispId(1610743808)>
	Function NewSession() As Session
	<DispId(1610743809)>
	Function ModuleTime(<MarshalAs(UnmanagedType.BStr)> ByVal ModulName As String) As Date
	<DispId(1610743810)>
	Sub ModuleData(<MarshalAs(UnmanagedType.BStr)> ByVal ModulName As String, ByRef Data As Array)
	<DispId(1610743811)>
	Function Create(<MarshalAs(UnmanagedType.BStr)> ByVal [Class] As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743814)>
	Property NoDestroy As Boolean
	
End Interface
