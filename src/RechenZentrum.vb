' Exposes this object to COM clients. Each public method passes CheckRef, a method name string,
' the argument names and the argument values to a helper routine, then returns whatever that
' routine returns. Any PCSVBException raised along the way is rethrown as a COMException, so COM
' callers see an HRESULT instead of a .NET exception.
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports ixrorioComClientTools.ClntOrbHelper

<ComVisible(True)>
<Guid("791B7CB2-D003-5D3D-9D32-CA082754E639")>
<ProgId("PriteRia.RechenZentrum")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IRechenZentrum))>
Partial Public NotInheritable Class RechenZentrum
  Inherits IXRORIOObject

  Implements IRechenZentrum


#Region "constants "
  ''' <summary>
  ''' Type identifier string that getId returns to callers.
  ''' </summary>
  Const sTypeId As String = "IDL:IXRORIO/RechenZentrum:1.0"
  Const _sClassName As String = "RechenZentrum"
#End Region

  Public Sub New()
    MyBase.New()
  End Sub

  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property

  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
    ' Static, so this instance builds the name array once and reuses it on later calls; its order
    ' matches the values passed after it.
    Static sArgNames() As String = {"isStruktur"}
    Try
      Export = fnv_vv(CheckRef, "Export", sArgNames, isStruktur)
    Catch vbNetExc As PCSVBException
      ' The error number is added to &H800A0000, so number 13 becomes HRESULT &H800A000D.
      Throw New COMException(vbNetExc.p_description, vbNetExc.number + &H800A0000)
    End Try
  End Function

  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    Static sArgNames() As String = {"vVorgabe", "vDummy"}
    Try
      ' The name passed here is "_Import", with a leading underscore, unlike the public method
      ' name.
      prc_vvvv(CheckRef, "_Import", sArgNames, vVorgabe, vDummy)
    Catch vbNetExc As PCSVBException
      Throw New COMException(vbNetExc.p_description, vbNetExc.number + &H800A0000)
    End Try
  End Sub

  Public Function ObjektLeseFelder() As Object
    ' Empty name list, since no argument values follow in the call.
    Static sArgNames() As String = {}
    Try
      ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", sArgNames)
    Catch vbNetExc As PCSVBException
      Throw New COMException(vbNetExc.p_description, vbNetExc.number + &H800A0000)
    End Try
  End Function

  Public Function ObjektSchreibFelder() As Object
    Static sArgNames() As String = {}
    Try
      ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", sArgNames)
    Catch vbNetExc As PCSVBException
      Throw New COMException(vbNetExc.p_description, vbNetExc.number + &H800A0000)
    End Try
  End Function

  Public Function ObjektIdentifikationsFelder() As Object
    Static sArgNames() As String = {}
    Try
      ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", sArgNames)
    Catch vbNetExc As PCSVBException
      Throw New COMException(vbNetExc.p_description, vbNetExc.number + &H800A0000)
    End Try
  End Function


End Class
