' Declares a second COM interface of the same kind, forwarding each call to an unmanaged object:
' opening takes a table name as a BSTR, three functions return 32-bit Integer counters, and
' StringRef and NoDestroy match INachrichtenZusatzQS.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' As in INachrichtenZusatzQS, member order must match the COM vtable.
''' </summary>
<ComImport()> _
<Guid("2FB4BF0C-CAB9-507A-B1E8-18E44C899430")> _
Public Interface INummernkreis

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)> _
	Sub OpenNummernkreis( _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal sTabellenName As String _
	)

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)> _
	Sub CloseNummernkreis()

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743810)> _
	Function LetzterZähler() As Integer

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743811)> _
	Function NächsterZähler() As Integer

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743812)> _
	Function NummerZiehen() As Integer

	<DispId(1610743813)> _
	Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743815)> _
	Property NoDestroy() As [Boolean]
End Interface
