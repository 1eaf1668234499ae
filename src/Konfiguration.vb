' Exposes the partial Konfiguration class to COM under a fixed GUID and ProgId, with
' IKonfiguration as its only COM interface, while inheriting from PCSObject.
Option Strict Off
Option Explicit On

Imports vborb.net


<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("C37D1A33-A8F0-5323-949E-9E47A997593B")>
<System.Runtime.InteropServices.ProgId("PriteRia.Konfiguration")>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IKonfiguration))>
Partial Public NotInheritable Class Konfiguration
	Inherits PCSObject
    Implements IKonfiguration

    ''' <summary>
    ''' Repository ID in CORBA IDL form: interface Konfiguration in module PCS, version 1.0.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/Konfiguration:1.0"
    ''' <summary>
    ''' Bare class name, kept apart from the qualified type ID above.
    ''' </summary>
    Private Const _sClassName As String = "Konfiguration"

End Class
