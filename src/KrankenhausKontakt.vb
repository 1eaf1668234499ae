' Exposes a COM-visible partial class to COM clients only through IKrankenhausKontakt, since
' ClassInterfaceType.None suppresses an automatic class interface.
Imports System.Runtime.InteropServices

<ComVisible(True)>
<Guid("99D6B307-9B65-53A5-80BF-BEBD44EBC3D4")>
<ProgId("PriteRia.KrankenhausKontakt")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IKrankenhausKontakt))>
Partial Public NotInheritable Class KrankenhausKontakt
    Inherits PCSObject
    Implements IKrankenhausKontakt


    ''' <summary>
    ''' Without an access modifier, a class-level Const in VB is Private, like the constant below.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/KrankenhausKontakt:1.0"
    ''' <summary>
    ''' Matches the declared class name exactly.
    ''' </summary>
    Private Const _sClassName As String = "KrankenhausKontakt"

End Class
