Imports System.Runtime.InteropServices
Imports vborb.net.ClntOrbHelper

Partial Public NotInheritable Class KrankenhausKontakt
  Inherits IXRORIOObject
  Implements IKrankenhausKontakt
#Region "Domain"
  ''' <summary>
  ''' The members that the IKrankenhausKontakt forwarders in KrankenhausKontakt.InterfaceMembers.vb call and no part
  ''' declared, in the shape of EV295 below.
  ''' </summary>
  Public Property X400Zertifikat As String
    Get
      ' The getter sends the operation name with an empty list of argument names, and fns_ is the
      ' helper used wherever a String property is read, so its result needs no conversion here.
      Static names As String() = {}
      Try
        ' Whatever the server returns is handed back as is, including an empty string. No default
        ' value or validation is applied on this side.
        Return fns_(CheckRef, "get_X400Zertifikat", names)
      Catch x As PCSVBException
        ' &H800A0000, a hex literal with no suffix, is the Integer -2146828288. That is the same
        ' base this class writes in decimal elsewhere, so a given server error number yields the
        ' same HRESULT from every member.
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      ' The one name "value" labels the single argument of the put_ call. The getter keeps its own
      ' empty array, so the two Static arrays of one property are separate and must not be
      ' swapped.
      Static names As String() = {"value"}
      Try
        ' Nothing is checked for Nothing or an empty string before the call. Whether the value is
        ' accepted is decided remotely, and a rejection arrives as the PCSVBException caught
        ' below.
        prc_vs(CheckRef, "put_X400Zertifikat", names, value)
      Catch x As PCSVBException
        ' Only PCSVBException is translated. Any other exception raised during the call reaches
        ' the caller unchanged.
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' Prozessgesperrt is the only Boolean member in this region, so it uses fnb_ and prc_vb instead
  ''' of the String helpers. A block copied from a String member and left with fns_ or prc_vs would
  ''' not match the declared Boolean type.
  ''' </summary>
  Public Property Prozessgesperrt As Boolean
    Get
      Static names As String() = {}
      Try
        ' fnb_ yields the Boolean directly, so the reply needs no parsing or comparison with text
        ' here.
        Return fnb_(CheckRef, "get_Prozessgesperrt", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As Boolean)
      Static names As String() = {"value"}
      Try
        ' The Boolean helpers keep reads and writes typed alike. If the property type changes,
        ' both helpers must change together.
        prc_vb(CheckRef, "put_Prozessgesperrt", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' The backup path is carried as an opaque string. Nothing here checks that it exists or is well
  ''' formed, so any such check happens on the server.
  ''' </summary>
  Public Property Sicherungspfad As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_Sicherungspfad", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_Sicherungspfad", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' EV members and LV members come in pairs with the same suffix, such as EV3011 and LV3011 below.
  ''' Each names its own remote operation, so a block copied from one to the other needs both its
  ''' get_ and put_ strings changed.
  ''' </summary>
  Public Property EV3011 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EV3011", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV3011", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' EV3014 and EV3014XML are separate remote operations. The shared start of their names gives
  ''' them no shared value on this side.
  ''' </summary>
  Public Property EV3014 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EV3014", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV3014", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EV302 As String
    Get
      Static names As String() = {}
      Try
        ' The getter takes no arguments, so supporting a parameter would need a helper that
        ' accepts values, as the Feld indexer uses, plus a matching entry in the names array.
        Return fns_(CheckRef, "get_EV302", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV302", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EV105 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EV105", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        ' Each write is a single remote call with one value. Setting several properties in a row
        ' therefore makes one call per property, with no grouping and no rollback if a later one
        ' fails.
        prc_vs(CheckRef, "put_EV105", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EV300 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EV300", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV300", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EVDALE As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EVDALE", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        ' DALE appears in both EVDALE and LVDALE, and each one's get_ and put_ strings must keep
        ' their own prefix.
        prc_vs(CheckRef, "put_EVDALE", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' Each property is a plain pass-through with no local cache. Every read and every write is its
  ''' own remote call, so reading the same property twice costs two round trips.
  ''' </summary>
  Public Property EV295 As String
    Get
      ' Static keeps one array per instance, so it is not rebuilt on each read. It is empty
      ' because the getter sends no arguments.
      Static names As String() = {}
      Try
        ' The server resolves this operation by its string name, so the string must match the
        ' server's name exactly. Renaming the .NET property does not rename the remote operation.
        Return fns_(CheckRef, "get_EV295", names)
      Catch x As PCSVBException
        ' A server error becomes a COM error in the 0x800A0000 HRESULT range used for Visual Basic
        ' errors, with the server's number added to that base. For example, number 5 becomes
        ' &H800A0005. The server's description is passed on as the message.
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      ' It holds exactly one name, which lines up with the single value passed to prc_vs below.
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV295", names, value)
      Catch x As PCSVBException
        ' A rejected write reaches the caller the same way. No local state exists, so nothing here
        ' is left half-changed.
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' This has the same shape as EV295. Only the property name inside the get_ and put_ strings
  ''' differs, and it must match its own property, or a different remote field is read or written.
  ''' </summary>
  Public Property EVEDIKUR As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EVEDIKUR", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EVEDIKUR", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' No XML is parsed or checked here. The value goes to and from the server as a plain string.
  ''' </summary>
  Public Property EV3014XML As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_EV3014XML", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV3014XML", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EVPKV As String
    Get
      Static names As String() = {}
      Try
        ' EVPKV follows the same String pattern. The operation string, not the property name, is
        ' what the server resolves.
        Return fns_(CheckRef, "get_EVPKV", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EVPKV", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property EV3011BG As String
    Get
      Static names As String() = {}
      Try
        ' EV3011BG is a distinct operation from EV3011. The BG suffix is part of the exact string
        ' sent, so dropping it would read EV3011 instead.
        Return fns_(CheckRef, "get_EV3011BG", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_EV3011BG", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  ''' <summary>
  ''' The seven LV members from here on use the first seven EV suffixes in the same order: 3011,
  ''' 3014, 302, 105, 300, DALE and 295.
  ''' </summary>
  Public Property LV3011 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_LV3011", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LV3011", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LV3014 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_LV3014", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LV3014", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LV302 As String
    Get
      Static names As String() = {}
      Try
        ' The result is returned without caching, so a read after a write by another client shows
        ' whatever the server holds at the moment of the call.
        Return fns_(CheckRef, "get_LV302", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LV302", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LV105 As String
    Get
      Static names As String() = {}
      Try
        Return fns_(CheckRef, "get_LV105", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LV105", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LV300 As String
    Get
      Static names As String() = {}
      Try
        ' An error raised by the server for this read becomes a COMException whose code is the
        ' base plus the server's number. For example, number 91 gives &H800A005B.
        Return fns_(CheckRef, "get_LV300", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LV300", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LVDALE As String
    Get
      Static names As String() = {}
      Try
        ' LVDALE mirrors EVDALE with its own operation strings. Changing one of the pair has no
        ' effect on the other.
        Return fns_(CheckRef, "get_LVDALE", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        prc_vs(CheckRef, "put_LVDALE", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
  Public Property LV295 As String
    Get
      Static names As String() = {}
      Try
        ' LV295 pairs with EV295 and has the same shape, differing only in the LV prefix inside
        ' its get_ and put_ strings.
        Return fns_(CheckRef, "get_LV295", names)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static names As String() = {"value"}
      Try
        ' A failed write gives the caller a COMException and leaves no local value to roll back.
        ' The state of the remote field after a failure is whatever the server kept.
        prc_vs(CheckRef, "put_LV295", names, value)
      Catch x As PCSVBException
        Throw New COMException(x.p_description, &H800A0000 + x.number)
      End Try
    End Set
  End Property
#End Region 'Domain
End Class
