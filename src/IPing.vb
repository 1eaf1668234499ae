Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Ping; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("822DEB8C-BFC1-5FDF-B69E-753B374B83DD")>
Public Interface IPing
	
	<DispId(1610743808)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743810)>
	Property NoDestroy As Boolean
	
End Interface
