' Declares a dual COM interface, callable through IDispatch or vtable, for setting up a client,
' fetching objects by type and key, and disconnecting.
Imports System.Runtime.InteropServices

<ComVisible(True)>
<Guid("9C81025B-7E06-521C-BDD2-BFB53A65872D")>
<InterfaceType(ComInterfaceType.InterfaceIsDual)>
Public Interface ICorbaClient

	Sub InitClient(Protokoll As String, Server As String, ProgrammVerzeichnis As String)

	Function ProxyTyp() As String

	Function GetExternalObject(sType As String, sKey As String) As Object

	Sub Disconnect()


End Interface
