''' <summary>
''' Exposes one record type to COM clients as a thin proxy. Most members forward to a ClntOrbHelper
''' routine, handing it the result of CheckRef(), a fixed remote operation name and a static array
''' of parameter names, then pass back whatever that routine returns. The class keeps no field state
''' of its own, so the current record, cursor position, open recordset and session all live behind
''' the reference CheckRef() supplies and the inherited IXRORIOObject. A PCSVBException raised
''' inside a forwarded call is rethrown as a COMException whose HRESULT is a fixed base plus the
''' exception's number. The Record structure, with RecordLesen and RecordSchreiben, gives .NET
''' callers a typed whole-record alternative to the per-field properties, built on the bulk calls
''' NachrichtenZusatzASVLesen and NachrichtenZusatzASVSchreiben.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("B4DE3309-3953-553F-90F1-2E9413EAB06F")> _
<System.Runtime.InteropServices.ProgId("PriteRia.NachrichtenZusatzASV")> _
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
<System.Runtime.InteropServices.ComDefaultInterface(GetType(INachrichtenZusatzASV))> _
Public NotInheritable Class NachrichtenZusatzASV
Inherits IXRORIOObject
Implements INachrichtenZusatzASV

    ' RecordStructure for NachrichtenZusatzASV
    <System.Serializable()> _
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Structure Record
    ''' <summary>
    ''' Field order mirrors the parameter order of NachrichtenZusatzASVLesen and the o() indices 0
    ''' to 18 in RecordLesen, so adding, removing or reordering a field means changing all three
    ''' together. nNummer is filled by RecordLesen but is never sent by RecordSchreiben.
    ''' </summary>
    Public  nNummer As Integer
    ''' <summary>
    ''' The only field that RecordSchreiben passes by reference. A value written back by the
    ''' forwarded call reaches the caller only through RecordSchreiben's return value, because the
    ''' Record argument is a copy.
    ''' </summary>
    Public  lNachrichtNr As Integer
    Public  sLeistungserbringerIK As System.String
    Public  sKrankenkassenIK As System.String
    Public  sKKGIK As System.String
    Public  sVKNR As System.String
    Public  sKartenIK As System.String
    Public  sLANR As System.String
    Public  sBSNR As System.String
    Public  sTeamNR As System.String
    Public  sQuartal As System.String
    Public  sRechnungsNR As System.String
    ''' <summary>
    ''' Held as a String, not a number. RecordLesen applies Convert.ToString to it, so no numeric
    ''' parsing, rounding or culture-dependent formatting happens on this side.
    ''' </summary>
    Public  sRechnungsbetrag As System.String
    ''' <summary>
    ''' When the bulk read leaves this slot as Nothing, Convert.ToDateTime yields DateTime.MinValue.
    ''' A missing date therefore cannot be told apart from that value once it is in the structure,
    ''' and the same holds for dErsterTag.
    ''' </summary>
    Public  dRechnungsdatum As System.DateTime
    Public  sVersichertenNr As System.String
    Public  sStatus As System.String
    Public  sIKArzt As System.String
    Public  dErsterTag As System.DateTime
    Public  sIKKHG As System.String
    End Structure

    ''' <summary>
    ''' Returned unchanged by getId. It has the layout of a CORBA IDL repository id: prefix, path to
    ''' the interface name, then version.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/NachrichtenZusatzASV:1.0"
    ''' <summary>
    ''' Returned by the ClassName override. Kept apart from sTypeId, which carries the full typed
    ''' identifier rather than the bare name.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenZusatzASV"

    ''' <summary>
    ''' Answers from a constant without calling CheckRef() or ClntOrbHelper, so no remote round trip
    ''' happens here and no exception translation is needed.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function
    ''' <summary>
    ''' Like getId, it is a constant and touches no remote reference.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property
    ''' <summary>
    ''' isStruktur is forwarded exactly as received. When the caller omits it, Nothing is sent, so
    ''' the receiving side cannot tell an omitted argument from an explicit Nothing. The returned
    ''' Object is passed back untouched, and its shape is not checked here.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatzASV.Export
        ' The string sent across as the operation name; the VB member name itself is never
        ' transmitted. Renaming the VB method is harmless, but changing this constant changes
        ' which remote operation is invoked.
        Const sFuncName As String = "Export"
        ' A Static local in an instance method is initialised once per instance and kept between
        ' calls, so the array is not rebuilt on each call. Its entries must line up position by
        ' position with the arguments that follow sa0 in the helper call.
        Static sa0() As String = {"isStruktur"}
        Try
            ' The result of CheckRef() is evaluated on every call, never cached in this class. Any
            ' exception other than PCSVBException, whether from CheckRef() or the helper, passes
            ' through the Catch unchanged.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), sFuncName, sa0, isStruktur)
        Catch x As PCSVBException
            ' Translation to COM: the HRESULT is the constant -2146828288 plus x.number, and the
            ' text is x.p_description. For example, x.number = 91 gives -2146828197. Every
            ' forwarding member in this class repeats this exact mapping, so COM clients can rely
            ' on one numbering scheme.
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' vDummy is optional and is forwarded as Nothing when omitted. Both arguments go across in a
    ''' single call.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatzASV.Import
        ' The only method whose operation name differs from its VB name, here by a leading
        ' underscore. Keep the underscore if the method is renamed or copied.
        Const sFuncName As String = "_Import"
        Static sa0() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), sFuncName, sa0, vVorgabe, vDummy)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, hence the empty sa0. The Object result is whatever the forwarded call
    ''' returns. ObjektLeseFelderAnzahl supplies a matching count as an Integer through a separate
    ''' call.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements INachrichtenZusatzASV.ObjektLeseFelder
        Const sFuncName As String = "ObjektLeseFelder"
        Static sa0() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' Write-side counterpart of ObjektLeseFelder, with the same empty parameter list and untyped
    ''' result. Its count comes from ObjektSchreibFelderAnzahl.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements INachrichtenZusatzASV.ObjektSchreibFelder
        Const sFuncName As String = "ObjektSchreibFelder"
        Static sa0() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function

    ''' <summary>
    ''' Bulk read of all 19 values in one round trip. Every parameter is Optional ByRef Object, so
    ''' the call can write into whichever variables the caller supplies. For an omitted argument VB
    ''' passes a hidden temporary, whose value is discarded afterwards. Values arrive untyped, and
    ''' conversion to the Record field types is left to the caller, as RecordLesen does.
    ''' </summary>
    Public Sub NachrichtenZusatzASVLesen( _
                  Optional ByRef nNummer As Object = Nothing, _
                  Optional ByRef lNachrichtNr As Object = Nothing, _
                  Optional ByRef sLeistungserbringerIK As Object = Nothing, _
                  Optional ByRef sKrankenkassenIK As Object = Nothing, _
                  Optional ByRef sKKGIK As Object = Nothing, _
                  Optional ByRef sVKNR As Object = Nothing, _
                  Optional ByRef sKartenIK As Object = Nothing, _
                  Optional ByRef sLANR As Object = Nothing, _
                  Optional ByRef sBSNR As Object = Nothing, _
                  Optional ByRef sTeamNR As Object = Nothing, _
                  Optional ByRef sQuartal As Object = Nothing, _
                  Optional ByRef sRechnungsNR As Object = Nothing, _
                  Optional ByRef sRechnungsbetrag As Object = Nothing, _
                  Optional ByRef dRechnungsdatum As Object = Nothing, _
                  Optional ByRef sVersichertenNr As Object = Nothing, _
                  Optional ByRef sStatus As Object = Nothing, _
                  Optional ByRef sIKArzt As Object = Nothing, _
                  Optional ByRef dErsterTag As Object = Nothing, _
                  Optional ByRef sIKKHG As Object = Nothing _
              )
        Const sFuncName As String = "NachrichtenZusatzASVLesen"
        ' Names are in the same order as the parameters, the Record fields and RecordLesen's o()
        ' indices 0 to 18. A reordering here without the others would misplace values.
        Static sa0() As String = {"nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sTeamNR", "sQuartal", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "sIKKHG"}
        Try
            ' All 19 variables are handed over in one call, so a single failure raises one
            ' COMException and leaves it open which of the variables were already written.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(
            CheckRef(), sFuncName, sa0, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sTeamNR, sQuartal, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, sIKKHG)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Bulk write. Only lNachrichtNr is ByRef, so it is the single value that can come back to the
    ''' caller; the other 17 are ByVal and cannot be changed by the call. There is no nNummer
    ''' parameter, so the number is not written through this method.
    ''' </summary>
    Public Sub NachrichtenZusatzASVSchreiben( _
                  Optional ByRef lNachrichtNr As Object = Nothing, _
                  Optional ByVal sLeistungserbringerIK As Object = Nothing, _
                  Optional ByVal sKrankenkassenIK As Object = Nothing, _
                  Optional ByVal sKKGIK As Object = Nothing, _
                  Optional ByVal sVKNR As Object = Nothing, _
                  Optional ByVal sKartenIK As Object = Nothing, _
                  Optional ByVal sLANR As Object = Nothing, _
                  Optional ByVal sBSNR As Object = Nothing, _
                  Optional ByVal sTeamNR As Object = Nothing, _
                  Optional ByVal sQuartal As Object = Nothing, _
                  Optional ByVal sRechnungsNR As Object = Nothing, _
                  Optional ByVal sRechnungsbetrag As Object = Nothing, _
                  Optional ByVal dRechnungsdatum As Object = Nothing, _
                  Optional ByVal sVersichertenNr As Object = Nothing, _
                  Optional ByVal sStatus As Object = Nothing, _
                  Optional ByVal sIKArzt As Object = Nothing, _
                  Optional ByVal dErsterTag As Object = Nothing, _
                  Optional ByVal sIKKHG As Object = Nothing _
              )
        Const sFuncName As String = "NachrichtenZusatzASVSchreiben"
        ' Eighteen names, starting at lNachrichtNr. Compared with the read list, nNummer is
        ' absent, so these indices are one lower than the matching o() indices in RecordLesen.
        Static sa0() As String = {"lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sTeamNR", "sQuartal", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "sIKKHG"}
        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
            CheckRef(), sFuncName, sa0, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sTeamNR, sQuartal, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, sIKKHG)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only here, so no put_Nummer is ever sent. The only members that name an nNummer
    ''' argument are AddNew and NachrichtenZusatzASVLesen.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements INachrichtenZusatzASV.Nummer
        Get
            ' Property accessors use get_ or put_ followed by the property name as the operation
            ' name. Each accessor keeps its own Static sa0.
            Const sFuncName As String = "get_Nummer"
            Static sa0() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike Nummer, this property has a setter. It is also the field that
    ''' NachrichtenZusatzASVSchreiben can hand back through its ByRef parameter.
    ''' </summary>
    Public Property NachrichtNr() As Integer Implements INachrichtenZusatzASV.NachrichtNr
        Get
            Const sFuncName As String = "get_NachrichtNr"
            Static sa0() As String = {}
            Try
                NachrichtNr = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Const sFuncName As String = "put_NachrichtNr"
            Static sa0() As String = {"value"}
            Try
                ' Sends the new value under the name "value", as listed in sa0. Nothing is stored
                ' locally, so a later get makes a fresh round trip instead of returning this
                ' value.
                ClntOrbHelper.prc_vl(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each get and each put is a separate round trip. Reading many fields one property at a time
    ''' costs one call per field, whereas NachrichtenZusatzASVLesen fetches all of them in a single
    ''' call.
    ''' </summary>
    Public Property LeistungserbringerIK() As System.String Implements INachrichtenZusatzASV.LeistungserbringerIK
        Get
            Const sFuncName As String = "get_LeistungserbringerIK"
            Static sa0() As String = {}
            Try
                LeistungserbringerIK = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_LeistungserbringerIK"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The setter forwards the string unchanged, including Nothing. No length check, trimming or
    ''' validation is applied on this side.
    ''' </summary>
    Public Property KrankenkassenIK() As System.String Implements INachrichtenZusatzASV.KrankenkassenIK
        Get
            Const sFuncName As String = "get_KrankenkassenIK"
            Static sa0() As String = {}
            Try
                KrankenkassenIK = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_KrankenkassenIK"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pattern as the other string fields. A failure in either accessor surfaces
    ''' only as the translated COMException.
    ''' </summary>
    Public Property KKGIK() As System.String Implements INachrichtenZusatzASV.KKGIK
        Get
            Const sFuncName As String = "get_KKGIK"
            Static sa0() As String = {}
            Try
                KKGIK = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_KKGIK"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read and written as a plain String, with no formatting or padding rules enforced here.
    ''' </summary>
    Public Property VKNR() As System.String Implements INachrichtenZusatzASV.VKNR
        Get
            Const sFuncName As String = "get_VKNR"
            Static sa0() As String = {}
            Try
                VKNR = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_VKNR"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property KartenIK() As System.String Implements INachrichtenZusatzASV.KartenIK
        Get
            Const sFuncName As String = "get_KartenIK"
            Static sa0() As String = {}
            Try
                KartenIK = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_KartenIK"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Forwarded exactly as the other string properties are, with one call per access and no local
    ''' caching.
    ''' </summary>
    Public Property LANR() As System.String Implements INachrichtenZusatzASV.LANR
        Get
            Const sFuncName As String = "get_LANR"
            Static sa0() As String = {}
            Try
                LANR = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_LANR"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property BSNR() As System.String Implements INachrichtenZusatzASV.BSNR
        Get
            Const sFuncName As String = "get_BSNR"
            Static sa0() As String = {}
            Try
                BSNR = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_BSNR"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property TeamNR() As System.String Implements INachrichtenZusatzASV.TeamNR
        Get
            Const sFuncName As String = "get_TeamNR"
            Static sa0() As String = {}
            Try
                TeamNR = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_TeamNR"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String, so no check of its format is made by this class before it is sent.
    ''' </summary>
    Public Property Quartal() As System.String Implements INachrichtenZusatzASV.Quartal
        Get
            Const sFuncName As String = "get_Quartal"
            Static sa0() As String = {}
            Try
                Quartal = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_Quartal"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property RechnungsNR() As System.String Implements INachrichtenZusatzASV.RechnungsNR
        Get
            Const sFuncName As String = "get_RechnungsNR"
            Static sa0() As String = {}
            Try
                RechnungsNR = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_RechnungsNR"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed String rather than Decimal, so no numeric conversion or rounding happens here in
    ''' either direction.
    ''' </summary>
    Public Property Rechnungsbetrag() As System.String Implements INachrichtenZusatzASV.Rechnungsbetrag
        Get
            Const sFuncName As String = "get_Rechnungsbetrag"
            Static sa0() As String = {}
            Try
                Rechnungsbetrag = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_Rechnungsbetrag"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The property type is a non-nullable DateTime, so this getter cannot report an absent date as
    ''' Nothing. The bulk read in NachrichtenZusatzASVLesen returns the same value as Object
    ''' instead.
    ''' </summary>
    Public Property Rechnungsdatum() As System.DateTime Implements INachrichtenZusatzASV.Rechnungsdatum
        Get
            Const sFuncName As String = "get_Rechnungsdatum"
            Static sa0() As String = {}
            Try
                Rechnungsdatum = ClntOrbHelper.fnd_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.DateTime)
            Const sFuncName As String = "put_Rechnungsdatum"
            Static sa0() As String = {"value"}
            Try
                ' Dates use a separate helper from the string setters. The DateTime goes across as
                ' is, with no local conversion to text.
                ClntOrbHelper.prc_vd(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property VersichertenNr() As System.String Implements INachrichtenZusatzASV.VersichertenNr
        Get
            Const sFuncName As String = "get_VersichertenNr"
            Static sa0() As String = {}
            Try
                VersichertenNr = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_VersichertenNr"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Plain String with no restriction on its values here; any meaning of particular status values
    ''' is decided outside this class.
    ''' </summary>
    Public Property Status() As System.String Implements INachrichtenZusatzASV.Status
        Get
            Const sFuncName As String = "get_Status"
            Static sa0() As String = {}
            Try
                Status = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_Status"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    Public Property IKArzt() As System.String Implements INachrichtenZusatzASV.IKArzt
        Get
            Const sFuncName As String = "get_IKArzt"
            Static sa0() As String = {}
            Try
                IKArzt = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_IKArzt"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Second DateTime field, handled like Rechnungsdatum in both directions.
    ''' </summary>
    Public Property ErsterTag() As System.DateTime Implements INachrichtenZusatzASV.ErsterTag
        Get
            Const sFuncName As String = "get_ErsterTag"
            Static sa0() As String = {}
            Try
                ErsterTag = ClntOrbHelper.fnd_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.DateTime)
            Const sFuncName As String = "put_ErsterTag"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Last of the per-field properties. Its position matches the final slot, index 18, in the bulk
    ''' read.
    ''' </summary>
    Public Property IKKHG() As System.String Implements INachrichtenZusatzASV.IKKHG
        Get
            Const sFuncName As String = "get_IKKHG"
            Static sa0() As String = {}
            Try
                IKKHG = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As System.String)
            Const sFuncName As String = "put_IKKHG"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Declared Default, so a caller can write obj("Name") instead of obj.Feld("Name"). The field
    ''' name is passed through untouched and is not checked against the typed properties here.
    ''' </summary>
    Public Default Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatzASV.Feld
        Get
            Const sFuncName As String = "get_Feld"
            Static sa0() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), sFuncName, sa0, sFeldName)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Const sFuncName As String = "put_Feld"
            Static sa0() As String = {"sFeldName", "value"}
            Try
                ' Sends the field name before the value, matching the order in sa0. Swapping the
                ' arguments without the names would mislabel both.
                ClntOrbHelper.prc_vsvv(CheckRef(), sFuncName, sa0, sFeldName, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only and untyped; the value is passed back exactly as the forwarded call returns it.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatzASV.ObjektKennung
        Get
            Const sFuncName As String = "get_ObjektKennung"
            Static sa0() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same read-only forwarding as ObjektKennung, but typed String.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As System.String Implements INachrichtenZusatzASV.ObjektEintrag
        Get
            Const sFuncName As String = "get_ObjektEintrag"
            Static sa0() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Untyped and read-only, with no local interpretation of the returned value.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatzASV.ObjektKriterien
        Get
            Const sFuncName As String = "get_ObjektKriterien"
            Static sa0() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and becomes Nothing when omitted. The returned Object is not inspected.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzASV.RecordSetAusgabe
        Const sFuncName As String = "RecordSetAusgabe"
        Static sa0() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), sFuncName, sa0, sFelder)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is forwarded and not kept in this class, so anything that depends on the open
    ''' session is tracked behind CheckRef() rather than here.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatzASV.OpenObject
        Const sFuncName As String = "OpenObject"
        Static sa0() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), sFuncName, sa0, sSessionId)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' No local state is cleared, because this class holds none. Later calls still go through
    ''' CheckRef() as before.
    ''' </summary>
    Public Sub CloseObject() Implements INachrichtenZusatzASV.CloseObject
        Const sFuncName As String = "CloseObject"
        Static sa0() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and are sent as Nothing when omitted. bNoReadFirst is typed
    ''' Object rather than Boolean, so any value passes unchecked. sWhere and sSortedBy are
    ''' forwarded as given, without quoting or escaping on this side.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatzASV.OpenRecordSet
        Const sFuncName As String = "OpenRecordSet"
        Static sa0() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), sFuncName, sa0, sWhere, sSortedBy, bNoReadFirst)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing here prevents calling this without an open recordset. The outcome is decided by the
    ''' forwarded call, and any error comes back as a COMException.
    ''' </summary>
    Public Sub CloseRecordSet() Implements INachrichtenZusatzASV.CloseRecordSet
        Const sFuncName As String = "CloseRecordSet"
        Static sa0() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a count as an Integer, paired with ObjektLeseFelder, but fetched in its own round
    ''' trip. The two values are not taken from one consistent snapshot by this code.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatzASV.ObjektLeseFelderAnzahl
        Const sFuncName As String = "ObjektLeseFelderAnzahl"
        Static sa0() As String = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' Write-side count paired with ObjektSchreibFelder, also fetched separately.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatzASV.ObjektSchreibFelderAnzahl
        Const sFuncName As String = "ObjektSchreibFelderAnzahl"
        Static sa0() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function

    ''' <summary>
    ''' A parameterised property. The getter sends sFelder alone, and the setter sends sFelder then
    ''' value, in the order listed in its sa0.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatzASV.RecordSet
        Get
            Const sFuncName As String = "get_RecordSet"
            Static sa0() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), sFuncName, sa0, sFelder)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Const sFuncName As String = "put_RecordSet"
            Static sa0() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), sFuncName, sa0, sFelder, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same untyped forwarding shape as RecordSetAusgabe, distinguished only by the operation name.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzASV.Objekt
        Const sFuncName As String = "Objekt"
        Static sa0() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), sFuncName, sa0, sFelder)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' Read-only list, returned untyped and not copied or cached here.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatzASV.Liste
        Get
            Const sFuncName As String = "get_Liste"
            Static sa0() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the forwarded call may write back into the caller's variable. Where
    ''' is ByVal and is sent as is, with no local checks.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachrichtenZusatzASV.FeldLesen
        Const sFuncName As String = "FeldLesen"
        Static sa0() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), sFuncName, sa0, Feld, Where)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' Same argument shape as RecordSetLesen. The two differ only by operation name, so swapping
    ''' the constants would silently swap behaviour.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzASV.FelderLesen
        Const sFuncName As String = "FelderLesen"
        Static sa0() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFuncName, sa0, Felder, Where)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function
    ''' <summary>
    ''' Felder is untyped and Where is a String. Both are forwarded unchanged, and the untyped
    ''' result is passed back.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzASV.RecordSetLesen
        Const sFuncName As String = "RecordSetLesen"
        Static sa0() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFuncName, sa0, Felder, Where)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function

    ''' <summary>
    ''' Both accessors are round trips. Setting the value moves the position remotely and does not
    ''' affect any local state.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements INachrichtenZusatzASV.AbsolutePosition
        Get
            Const sFuncName As String = "get_AbsolutePosition"
            Static sa0() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Const sFuncName As String = "put_AbsolutePosition"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Every read is a round trip, so a loop written as Do Until EOF costs one extra call per
    ''' iteration besides the Move call.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatzASV.BOF
        Get
            Const sFuncName As String = "get_BOF"
            Static sa0() As String = {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Count and RowCount use distinct operation names. This code does not relate the two values or
    ''' guarantee that they agree.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements INachrichtenZusatzASV.Count
        Get
            Const sFuncName As String = "get_Count"
            Static sa0() As String = {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Like BOF, it is evaluated remotely on each access and never cached.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatzASV.EOF
        Get
            Const sFuncName As String = "get_EOF"
            Static sa0() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Read-only Boolean. No local editing lock is applied or checked by this class.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements INachrichtenZusatzASV.LockEdits
        Get
            Const sFuncName As String = "get_LockEdits"
            Static sa0() As String = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three independent read-only strings,
    ''' each fetched in its own call.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As System.String Implements INachrichtenZusatzASV.NameEnvironment
        Get
            Const sFuncName As String = "get_NameEnvironment"
            Static sa0() As String = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NameConnection() As System.String Implements INachrichtenZusatzASV.NameConnection
        Get
            Const sFuncName As String = "get_NameConnection"
            Static sa0() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NameRecordSet() As System.String Implements INachrichtenZusatzASV.NameRecordSet
        Get
            Const sFuncName As String = "get_NameRecordSet"
            Static sa0() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Typed Single in both directions. Any range check on the value is left to the forwarded call.
    ''' </summary>
    Public Property PercentPosition() As Single Implements INachrichtenZusatzASV.PercentPosition
        Get
            Const sFuncName As String = "get_PercentPosition"
            Static sa0() As String = {}
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Const sFuncName As String = "put_PercentPosition"
            Static sa0() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), sFuncName, sa0, value)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean fetched on each access.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements INachrichtenZusatzASV.Restartable
        Get
            Const sFuncName As String = "get_Restartable"
            Static sa0() As String = {}
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property RowCount() As Integer Implements INachrichtenZusatzASV.RowCount
        Get
            Const sFuncName As String = "get_RowCount"
            Static sa0() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Typed Integer rather than Boolean, so callers should compare against the values actually
    ''' returned instead of treating it as True/False.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements INachrichtenZusatzASV.Updatable
        Get
            Const sFuncName As String = "get_Updatable"
            Static sa0() As String = {}
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
            Catch x As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns an Integer from the forwarded call. The number is not stored here, so Nummer must be
    ''' read separately if it is needed afterwards.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements INachrichtenZusatzASV.NummerZiehen
        Const sFuncName As String = "NummerZiehen"
        Static sa0() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete are independent forwards. This class enforces no order
    ''' between them, so any required sequence is checked only by the receiving side.
    ''' </summary>
    Public Sub Edit() Implements INachrichtenZusatzASV.Edit
        Const sFuncName As String = "Edit"
        Static sa0() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and is forwarded as Nothing when omitted. It is the only write-path
    ''' member that takes a number argument.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatzASV.AddNew
        Const sFuncName As String = "AddNew"
        Static sa0() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sFuncName, sa0, nNummer)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwarded with no arguments, and no local buffer is flushed, because field setters already
    ''' went across one by one.
    ''' </summary>
    Public Sub Update() Implements INachrichtenZusatzASV.Update
        Const sFuncName As String = "Update"
        Static sa0() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' Acts on whatever record the remote side currently holds, because no record identity is
    ''' tracked in this class.
    ''' </summary>
    Public Sub Delete() Implements INachrichtenZusatzASV.Delete
        Const sFuncName As String = "Delete"
        Static sa0() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), sFuncName, sa0)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a relative row count sent as Integer. KennungLesen is optional and untyped, and
    ''' becomes Nothing when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzASV.Move
        Const sFuncName As String = "Move"
        Static sa0() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), sFuncName, sa0, nZeilen, KennungLesen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
    ''' KennungLesen argument.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzASV.MoveFirst
        Const sFuncName As String = "MoveFirst"
        Static sa0() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sFuncName, sa0, KennungLesen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzASV.MoveLast
        Const sFuncName As String = "MoveLast"
        Static sa0() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sFuncName, sa0, KennungLesen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzASV.MoveNext
        Const sFuncName As String = "MoveNext"
        Static sa0() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sFuncName, sa0, KennungLesen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzASV.MovePrevious
        Const sFuncName As String = "MovePrevious"
        Static sa0() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sFuncName, sa0, KennungLesen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is sent as Integer without range checking.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatzASV.Requery
        Const sFuncName As String = "Requery"
        Static sa0() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), sFuncName, sa0, nZeilen)
        Catch x As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(x.p_description, -2146828288 + x.number)
        End Try
    End Sub

''' <summary>
''' Overridden only to delegate to MyBase. This lets the property carry the Implements clause for
''' the interface while keeping the base class behaviour.
''' </summary>
Public Overrides Property StringRef As String Implements INachrichtenZusatzASV.StringRef
	Get
		Return MyBase.StringRef
	End Get
	Set
		MyBase.StringRef = Value
	End Set
End Property

''' <summary>
''' Same pure delegation as StringRef, needed so that the interface member is implemented by a
''' member declared in this class.
''' </summary>
Public Overrides Property NoDestroy As Boolean Implements INachrichtenZusatzASV.NoDestroy
	Get
		Return MyBase.NoDestroy
	End Get
	Set
		MyBase.NoDestroy = Value
	End Set
End Property

    ''' <summary>
    ''' Hidden from COM, like the Record type it returns, so only .NET callers use it. It makes a
    ''' single bulk read and converts each slot to the field's declared type.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Overloads Function RecordLesen() As NachrichtenZusatzASV.Record
      ' The bound 18 gives 19 slots, indices 0 to 18, one for each parameter of
      ' NachrichtenZusatzASVLesen.
      Dim o(18) As Object
      ' Array elements passed ByRef are passed as true references in VB, so values written by the
      ' call land directly in o().
      NachrichtenZusatzASVLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18))
      ' With RecordLesen fills the function's implicit return value. It starts as a default
      ' Record, and every field is assigned below.
      With RecordLesen
        ' Convert.ToInt32 turns Nothing into 0. A non-numeric string throws FormatException, which
        ' is not translated into a COMException because this method has no Try block.
        .nNummer = System.Convert.ToInt32(o(0))
        .lNachrichtNr = System.Convert.ToInt32(o(1))
        ' Convert.ToString turns Nothing into an empty String, so string fields of the result are
        ' never Nothing.
        .sLeistungserbringerIK = System.Convert.ToString(o(2))
        .sKrankenkassenIK = System.Convert.ToString(o(3))
        .sKKGIK = System.Convert.ToString(o(4))
        .sVKNR = System.Convert.ToString(o(5))
        .sKartenIK = System.Convert.ToString(o(6))
        .sLANR = System.Convert.ToString(o(7))
        .sBSNR = System.Convert.ToString(o(8))
        .sTeamNR = System.Convert.ToString(o(9))
        .sQuartal = System.Convert.ToString(o(10))
        .sRechnungsNR = System.Convert.ToString(o(11))
        .sRechnungsbetrag = System.Convert.ToString(o(12))
        ' Nothing becomes DateTime.MinValue. A string value would be parsed with the current
        ' culture, so the same text can convert differently on machines with different settings.
        .dRechnungsdatum = System.Convert.ToDateTime(o(13))
        .sVersichertenNr = System.Convert.ToString(o(14))
        .sStatus = System.Convert.ToString(o(15))
        .sIKArzt = System.Convert.ToString(o(16))
        .dErsterTag = System.Convert.ToDateTime(o(17))
        .sIKKHG = System.Convert.ToString(o(18))
      End With
    End Function

    ''' <summary>
    ''' Hidden from COM. It writes one Record through the bulk write and returns the message number
    ''' handed back through the ByRef parameter.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Overloads Function RecordSchreiben(ByVal r As NachrichtenZusatzASV.Record) As Integer
      Dim o As Object
      ' Boxed into a local Object so the ByRef parameter has a variable of its own type to write
      ' back into. Reading it afterwards needs no implicit copy-back into the structure field.
      o = r.lNachrichtNr
      ' nNummer from the Record is not sent. The string and date fields are boxed into the ByVal
      ' Object parameters and cannot change.
      NachrichtenZusatzASVSchreiben(o, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sKKGIK, r.sVKNR, r.sKartenIK, r.sLANR, r.sBSNR, r.sTeamNR, r.sQuartal, r.sRechnungsNR, r.sRechnungsbetrag, r.dRechnungsdatum, r.sVersichertenNr, r.sStatus, r.sIKArzt, r.dErsterTag, r.sIKKHG)
      ' Returns what the call left in o. For example, if r.lNachrichtNr is 0 and the call writes
      ' back 17, the result is 17. If the call leaves it untouched the input comes back, and
      ' Nothing converts to 0.
      RecordSchreiben = System.Convert.ToInt32(o)
    End Function
End Class
