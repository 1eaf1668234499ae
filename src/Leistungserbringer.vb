' Exposes this class to COM under a fixed GUID and ProgId, with ILeistungserbringer as its default
' interface and no generated class interface.
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic

<ComVisible(True)>
<Guid("B61F2EBF-4410-54C4-A064-6E27BA115CF5")>
<ProgId("PriteRia.Leistungserbringer")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(ILeistungserbringer))>
Partial Public NotInheritable Class Leistungserbringer
    Inherits PCSObject
    Implements ILeistungserbringer

    ''' <summary>
    ''' With no access modifier, these class-level constants are Private.
    ''' </summary>
    Const sTypeId$ = "IDL:PCS/Leistungserbringer:1.0"
    Const _sClassName$ = "Leistungserbringer"

End Class
