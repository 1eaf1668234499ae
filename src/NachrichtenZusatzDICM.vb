' Wraps one NachrichtenZusatzDICM object behind the COM interface INachrichtenZusatzDICM. Apart
' from StringRef and NoDestroy, every interface member forwards to ClntOrbHelper, passing it the
' reference from CheckRef(), an operation name, an array of parameter names and the argument
' values. Property reads use a get_ prefix on the operation name and writes use put_, while
' methods mostly keep their own names. Each forwarded call catches PCSVBException and rethrows it
' as a COMException with the same description and an HRESULT built from &H800A0000 plus the error
' number. The nested Record structure, with RecordLesen and RecordSchreiben, gives .NET callers a
' typed way to move every field at once through the two bulk calls NachrichtenZusatzDICMLesen and
' NachrichtenZusatzDICMSchreiben.
Option Strict Off
Option Explicit On

''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach these
''' members only through INachrichtenZusatzDICM, which ComDefaultInterface names as the default. The
''' ProgId and the fixed Guid are what COM registration records, so changing either one breaks
''' clients already bound to them. Because the class is NotInheritable, no subclass can change how
''' these interface members are forwarded.
''' </summary>
<System.Runtime.InteropServices.ProgId("PriteRia.NachrichtenZusatzDICM"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.Guid("CF21839C-1F03-5C09-B165-A9E31AD15205"), System.Runtime.InteropServices.ComDefaultInterface(GetType(INachrichtenZusatzDICM)), System.Runtime.InteropServices.ComVisible(True)> _
Public NotInheritable Class NachrichtenZusatzDICM
    Inherits IXRORIOObject

    Implements INachrichtenZusatzDICM


    ''' <summary>
    ''' Type id in the IDL:module/name:version form, returned by getId. It is a constant, so every
    ''' instance reports the same id.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/NachrichtenZusatzDICM:1.0"
    ''' <summary>
    ''' Name returned by the protected ClassName override. It is kept separate from sTypeId, so the
    ''' two can be changed independently.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenZusatzDICM"

    ''' <summary>
    ''' Overrides the base member, so code that holds this object as an IXRORIOObject also gets this
    ''' class's constant id rather than the base's.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' Only the class hierarchy can read this, because the property is Protected. It yields
            ' the short name, not the type id.
            ClassName = _sClassName
        End Get
    End Property

    ' -------- Anfang der Methoden und Properties --------------


    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatzDICM.Export
        ' Forwards the optional isStruktur as a single value and returns whatever the helper
        ' returns, without checking it. When a caller omits the argument, Nothing is sent under
        ' the name "isStruktur"; the wrapper cannot tell that apart from a caller who passes
        ' Nothing on purpose.
        Const sMethodMethod As String = "Export"
        ' Static keeps this array for the life of the instance, so it is built on the first call
        ' only. Its names follow the same order as the values passed after it, because the helper
        ' receives names and values as separate lists.
        Static Param() As String = {"isStruktur"}
        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef(), sMethodMethod, Param, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated here; any other exception type leaves the Try
            ' unchanged. The HRESULT is &H800A0000 plus ex.number. For example, number 91 gives
            ' &H800A005B, so for numbers below &H10000 a COM client can read the number back from
            ' the low word.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatzDICM.Import
        ' The operation name sent to the helper is "_Import", not "Import", so the .NET name and
        ' the target name differ here. Renaming either side has to keep that mapping. Both
        ' arguments are ByVal, so nothing is returned to the caller.
        Const sMethodMethod As String = "_Import"
        Static Param() As String = {"vVorgabe", "vDummy"}
        Try
            ' The prc_ helpers are used for Subs and setters and give no return value; the fn
            ' helpers serve the Functions and getters.
            ClntOrbHelper.prc_vvvv(CheckRef(), sMethodMethod, Param, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    Public Function ObjektLeseFelder() As Object Implements INachrichtenZusatzDICM.ObjektLeseFelder
        ' There are no arguments, so Param(-1) declares an array with upper bound -1, which has
        ' zero elements. Only the operation name separates this call from ObjektSchreibFelder.
        Const sMethodMethod As String = "ObjektLeseFelder"
        Static Param(-1) As String
        Try
            ' The result is typed Object, so its shape depends entirely on what the helper hands
            ' back; nothing here checks or converts it.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements INachrichtenZusatzDICM.ObjektSchreibFelder
        ' Same shape as ObjektLeseFelder with a different operation name.
        ' ObjektSchreibFelderAnzahl is a separate call, and this wrapper does not tie the two
        ' results together.
        Const sMethodMethod As String = "ObjektSchreibFelder"
        Static Param(-1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Sub NachrichtenZusatzDICMLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef lNachrichtNr As Object = Nothing, _
        Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sKKGIK As Object = Nothing, _
        Optional ByRef sVKNR As Object = Nothing, Optional ByRef sKartenIK As Object = Nothing, Optional ByRef sLANR As Object = Nothing, Optional ByRef sBSNR As Object = Nothing, _
        Optional ByRef sFachbereich As Object = Nothing, Optional ByRef sQuartal As Object = Nothing, Optional ByRef sRechnungsNR As Object = Nothing, _
        Optional ByRef sRechnungsbetrag As Object = Nothing, Optional ByRef dRechnungsdatum As Object = Nothing, Optional ByRef sVersichertenNr As Object = Nothing, _
        Optional ByRef sStatus As Object = Nothing, Optional ByRef sIKArzt As Object = Nothing, Optional ByRef dErsterTag As Object = Nothing, Optional ByRef sIKKHG As Object = Nothing) Implements INachrichtenZusatzDICM.NachrichtenZusatzDICMLesen
        ' Reads all 19 fields in one helper call. Every parameter is ByRef, so the helper can fill
        ' the caller's variables, and RecordLesen depends on that. Each parameter is an Optional
        ' Object, so a caller can pass only the slots it wants; for an omitted argument VB uses a
        ' temporary, and any value written to it is lost.
        Const sMethodMethod As String = "NachrichtenZusatzDICMLesen"
        ' These 19 names line up one for one with the arguments below. nNummer is first here but
        ' absent from NachrichtenZusatzDICMSchreiben, so the number can be read in bulk but not
        ' written in bulk.
        Static Param() As String = {"nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sFachbereich", "sQuartal", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "sIKKHG"}
        Try
            ' The arguments are passed on without conversion, so the values that come back have
            ' whatever runtime types the helper stores in the Object slots. RecordLesen converts
            ' them afterwards.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), sMethodMethod, Param, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sFachbereich, sQuartal, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, sIKKHG)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub NachrichtenZusatzDICMSchreiben(Optional ByRef lNachrichtNr As Object = Nothing, Optional ByVal sLeistungserbringerIK As Object = Nothing, _
        Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sKKGIK As Object = Nothing, Optional ByVal sVKNR As Object = Nothing, _
        Optional ByVal sKartenIK As Object = Nothing, Optional ByVal sLANR As Object = Nothing, Optional ByVal sBSNR As Object = Nothing, Optional ByVal sFachbereich As Object = Nothing, _
        Optional ByVal sQuartal As Object = Nothing, Optional ByVal sRechnungsNR As Object = Nothing, Optional ByVal sRechnungsbetrag As Object = Nothing, Optional ByVal dRechnungsdatum As Object = Nothing, _
        Optional ByVal sVersichertenNr As Object = Nothing, Optional ByVal sStatus As Object = Nothing, Optional ByVal sIKArzt As Object = Nothing, _
        Optional ByVal dErsterTag As Object = Nothing, Optional ByVal sIKKHG As Object = Nothing) Implements INachrichtenZusatzDICM.NachrichtenZusatzDICMSchreiben
        ' Writes 18 fields and leaves out nNummer. lNachrichtNr is the only ByRef parameter, so it
        ' is the one value the helper can hand back to the caller, and RecordSchreiben returns it
        ' after this call.
        Const sMethodMethod As String = "NachrichtenZusatzDICMSchreiben"
        ' There are 18 names, without nNummer, in the same order as the arguments below; adding a
        ' field means changing this list, the signature and Record together.
        Static Param() As String = {"lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sFachbereich", "sQuartal", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "sIKKHG"}
        Try
            ' Omitted fields are sent as Nothing, so a caller who wants to keep a stored value has
            ' no separate way to say "unchanged" through this wrapper.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), sMethodMethod, Param, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sFachbereich, sQuartal, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, sIKKHG)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public ReadOnly Property Nummer() As Integer Implements INachrichtenZusatzDICM.Nummer
        Get
            ' This property has only a getter, so the number cannot be set directly; AddNew
            ' accepts an optional nNummer argument instead.
            Static Param(-1) As String
            Try
                ' Getters put the operation name inline instead of using a sMethodMethod constant.
                ' The string is the property name with get_ in front, and the matching setter uses
                ' put_, so a rename must change both strings.
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Property NachrichtNr() As Integer Implements INachrichtenZusatzDICM.NachrichtNr
        Get
            Static Param(-1) As String
            Try
                ' fnl_ is the helper used for every Integer getter in this class, just as fns_
                ' serves String, fnd_ serves Date, fnb_ serves Boolean, fnf_ serves Single and
                ' fnv_ serves Object. The same Integer type appears on the lNachrichtNr field of
                ' Record.
                NachrichtNr = ClntOrbHelper.fnl_(CheckRef(), "get_NachrichtNr", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            ' The setter sends one value named "value". prc_vl is the helper paired with Integer
            ' arguments here, as in put_AbsolutePosition and Requery.
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_NachrichtNr", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property LeistungserbringerIK() As String Implements INachrichtenZusatzDICM.LeistungserbringerIK
        Get
            ' Each field property makes its own helper call, so reading all 19 fields this way
            ' takes 19 calls, while NachrichtenZusatzDICMLesen needs only one.
            Static Param(-1) As String
            Try
                LeistungserbringerIK = ClntOrbHelper.fns_(CheckRef(), "get_LeistungserbringerIK", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ' The string goes straight to the helper. This wrapper checks neither its length
                ' nor its format.
                ClntOrbHelper.prc_vs(CheckRef(), "put_LeistungserbringerIK", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property KrankenkassenIK() As String Implements INachrichtenZusatzDICM.KrankenkassenIK
        Get
            ' Like the other field properties, this keeps no local copy, so two reads in a row
            ' make two helper calls and may return different values.
            Static Param(-1) As String
            Try
                KrankenkassenIK = ClntOrbHelper.fns_(CheckRef(), "get_KrankenkassenIK", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KrankenkassenIK", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property KKGIK() As String Implements INachrichtenZusatzDICM.KKGIK
        Get
            Static Param(-1) As String
            Try
                KKGIK = ClntOrbHelper.fns_(CheckRef(), "get_KKGIK", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ' Setting Nothing passes Nothing to the helper; the wrapper does not turn it into
                ' an empty string first.
                ClntOrbHelper.prc_vs(CheckRef(), "put_KKGIK", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property VKNR() As String Implements INachrichtenZusatzDICM.VKNR
        Get
            Static Param(-1) As String
            Try
                VKNR = ClntOrbHelper.fns_(CheckRef(), "get_VKNR", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ' Every String setter uses prc_vs, the same helper OpenObject uses for its session
                ' id.
                ClntOrbHelper.prc_vs(CheckRef(), "put_VKNR", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property KartenIK() As String Implements INachrichtenZusatzDICM.KartenIK
        Get
            ' The same field appears as the sKartenIK parameter of both bulk calls and as a Record
            ' field. All four places have to be renamed together to stay in step.
            Static Param(-1) As String
            Try
                KartenIK = ClntOrbHelper.fns_(CheckRef(), "get_KartenIK", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KartenIK", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property LANR() As String Implements INachrichtenZusatzDICM.LANR
        Get
            ' In VB, a Static local in an instance member belongs to the instance, so each wrapper
            ' object builds its own copy of this empty array on first use.
            Static Param(-1) As String
            Try
                LANR = ClntOrbHelper.fns_(CheckRef(), "get_LANR", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LANR", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property BSNR() As String Implements INachrichtenZusatzDICM.BSNR
        Get
            Static Param(-1) As String
            Try
                BSNR = ClntOrbHelper.fns_(CheckRef(), "get_BSNR", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ' The value in the put_ call is passed directly from the ByVal String parameter.
                ClntOrbHelper.prc_vs(CheckRef(), "put_BSNR", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Fachbereich() As String Implements INachrichtenZusatzDICM.Fachbereich
        Get
            Static Param(-1) As String
            Try
                Fachbereich = ClntOrbHelper.fns_(CheckRef(), "get_Fachbereich", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Fachbereich", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Quartal() As String Implements INachrichtenZusatzDICM.Quartal
        Get
            ' The quarter is kept as text; no date or period parsing happens in this wrapper.
            Static Param(-1) As String
            Try
                Quartal = ClntOrbHelper.fns_(CheckRef(), "get_Quartal", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Quartal", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property RechnungsNR() As String Implements INachrichtenZusatzDICM.RechnungsNR
        Get
            Static Param(-1) As String
            Try
                RechnungsNR = ClntOrbHelper.fns_(CheckRef(), "get_RechnungsNR", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ' The wrapper does nothing to make invoice numbers unique; whatever the caller
                ' sets is forwarded.
                ClntOrbHelper.prc_vs(CheckRef(), "put_RechnungsNR", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Rechnungsbetrag() As String Implements INachrichtenZusatzDICM.Rechnungsbetrag
        Get
            ' The invoice amount is a String in this property, in both bulk calls and in Record.
            ' No decimal parsing or culture-dependent formatting happens on any path through this
            ' class.
            Static Param(-1) As String
            Try
                Rechnungsbetrag = ClntOrbHelper.fns_(CheckRef(), "get_Rechnungsbetrag", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Rechnungsbetrag", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Rechnungsdatum() As Date Implements INachrichtenZusatzDICM.Rechnungsdatum
        Get
            Static Param(-1) As String
            Try
                ' fnd_ is the Date getter helper, also used by ErsterTag. In VB, assigning Nothing
                ' to a Date gives DateTime.MinValue.
                Rechnungsdatum = ClntOrbHelper.fnd_(CheckRef(), "get_Rechnungsdatum", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Date)
            Static Param() As String = {"value"}
            Try
                ' A Date cannot be Nothing, so this setter has no way to send an "empty" date. A
                ' caller that leaves the value at its default sends DateTime.MinValue.
                ClntOrbHelper.prc_vd(CheckRef(), "put_Rechnungsdatum", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property VersichertenNr() As String Implements INachrichtenZusatzDICM.VersichertenNr
        Get
            Static Param(-1) As String
            Try
                ' The insured person's number is passed as a String, so any leading zeros in the
                ' caller's text are kept by this wrapper.
                VersichertenNr = ClntOrbHelper.fns_(CheckRef(), "get_VersichertenNr", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VersichertenNr", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Status() As String Implements INachrichtenZusatzDICM.Status
        Get
            Static Param(-1) As String
            Try
                ' The status is plain text, and the wrapper does not check it against any fixed
                ' set of values.
                Status = ClntOrbHelper.fns_(CheckRef(), "get_Status", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Status", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property IKArzt() As String Implements INachrichtenZusatzDICM.IKArzt
        Get
            Static Param(-1) As String
            Try
                ' Same get/put pattern as the other String fields, under the operation names
                ' get_IKArzt and put_IKArzt.
                IKArzt = ClntOrbHelper.fns_(CheckRef(), "get_IKArzt", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IKArzt", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property ErsterTag() As Date Implements INachrichtenZusatzDICM.ErsterTag
        Get
            Static Param(-1) As String
            Try
                ' This Date field has the same read and write path as Rechnungsdatum: fnd_ to read
                ' and prc_vd to write.
                ErsterTag = ClntOrbHelper.fnd_(CheckRef(), "get_ErsterTag", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Date)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_ErsterTag", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property IKKHG() As String Implements INachrichtenZusatzDICM.IKKHG
        Get
            Static Param(-1) As String
            Try
                ' IKKHG is the last field; it sits at vValues(18) in RecordLesen and is the final
                ' argument of both bulk calls.
                IKKHG = ClntOrbHelper.fns_(CheckRef(), "get_IKKHG", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IKKHG", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Because this is the Default property, callers can write obj("Name") to read a field and
    ''' obj("Name") = x to write one. The field name is a String that the wrapper does not check
    ''' against the typed properties above.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatzDICM.Feld
        Get
            Static Param() As String = {"sFeldName"}
            Try
                ' An unknown field name is not caught here; any resulting PCSVBException reaches
                ' the caller as a COMException.
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", Param, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' For a write, the field name comes first and the value second, in the same order as
            ' the two arguments passed below.
            Static Param() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", Param, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatzDICM.ObjektKennung
        Get
            Static Param(-1) As String
            Try
                ' The result is returned as an Object with no conversion, so the caller has to
                ' know its runtime type.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements INachrichtenZusatzDICM.ObjektEintrag
        Get
            Static Param(-1) As String
            Try
                ' This read-only String is fetched fresh from the helper on every access.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatzDICM.ObjektKriterien
        Get
            Static Param(-1) As String
            Try
                ' The result is an Object, returned without interpretation, like ObjektKennung.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzDICM.RecordSetAusgabe
        ' sFelder is optional, so leaving it out forwards Nothing. This has the same call shape as
        ' Objekt and the RecordSet getter but a different operation name.
        Const sMethodMethod As String = "RecordSetAusgabe"
        Static Param() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), sMethodMethod, Param, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatzDICM.OpenObject
        ' The session id is a required String; the wrapper does not check it for Nothing before
        ' the call.
        Const sMethodMethod As String = "OpenObject"
        Static Param() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), sMethodMethod, Param, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub CloseObject() Implements INachrichtenZusatzDICM.CloseObject
        ' Takes no arguments. CloseObject and CloseRecordSet are separate operations, and calling
        ' one does not call the other.
        Const sMethodMethod As String = "CloseObject"
        Static Param(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatzDICM.OpenRecordSet
        ' All three parameters are optional Objects, so an omitted bNoReadFirst is sent as
        ' Nothing, not False, even though its name suggests a flag. The where and sort strings are
        ' forwarded without any checks.
        Const sMethodMethod As String = "OpenRecordSet"
        Static Param() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), sMethodMethod, Param, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements INachrichtenZusatzDICM.CloseRecordSet
        Const sMethodMethod As String = "CloseRecordSet"
        Static Param(-1) As String
        Try
            ' Same empty-argument shape as CloseObject and Edit; only the operation name differs.
            ClntOrbHelper.prc_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatzDICM.ObjektLeseFelderAnzahl
        ' This is a Function rather than a property, but it uses the same fnl_ helper as the
        ' Integer properties.
        Const sMethodMethod As String = "ObjektLeseFelderAnzahl"
        Static Param(-1) As String
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatzDICM.ObjektSchreibFelderAnzahl
        ' The write-side counterpart of ObjektLeseFelderAnzahl. The two counts are fetched
        ' independently and may differ.
        Const sMethodMethod As String = "ObjektSchreibFelderAnzahl"
        Static Param(-1) As String
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatzDICM.RecordSet
        Set(ByVal value As Object)
            ' sFelder is required for this parameterised property, unlike the optional sFelder of
            ' RecordSetAusgabe and Objekt. For a write, sFelder goes first and value second.
            Const sMethodMethod As String = "put_RecordSet"
            Static Param() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), sMethodMethod, Param, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            ' Read side of the same parameterised property. It has the same call shape as
            ' RecordSetAusgabe but a different operation name.
            Const sMethodMethod As String = "get_RecordSet"
            Static Param() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), sMethodMethod, Param, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzDICM.Objekt
        ' Forwards the optional sFelder and returns the helper's Object result without converting
        ' it.
        Const sMethodMethod As String = "Objekt"
        Static Param() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), sMethodMethod, Param, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatzDICM.Liste
        Get
            Static Param(-1) As String
            Try
                ' Each read of Liste is a fresh helper call with no local caching.
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachrichtenZusatzDICM.FeldLesen
        ' The parameter Feld hides the Default property Feld inside this method. Because Feld is
        ' ByRef, the helper may replace the caller's string as well as return a value.
        Const sMethodMethod As String = "FeldLesen"
        Static Param() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), sMethodMethod, Param, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzDICM.FelderLesen
        ' FelderLesen and RecordSetLesen have the same signature and the same helper, and differ
        ' only in the operation name they send.
        Const sMethodMethod As String = "FelderLesen"
        Static Param() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sMethodMethod, Param, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzDICM.RecordSetLesen
        Const sMethodMethod As String = "RecordSetLesen"
        Static Param() As String = {"Felder", "Where"}
        Try
            ' Where is a String, passed as given; this wrapper builds no query text of its own.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sMethodMethod, Param, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Property AbsolutePosition() As Integer Implements INachrichtenZusatzDICM.AbsolutePosition
        Get
            Static Param(-1) As String
            Try
                ' AbsolutePosition can be both read and written, so moving by setting it goes
                ' through put_AbsolutePosition rather than Move.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatzDICM.BOF
        Get
            Static Param(-1) As String
            Try
                ' Each read is a fresh helper call, so a loop that checks EOF before every
                ' MoveNext makes two helper calls per row: for 100 rows, 200 calls plus the final
                ' EOF check.
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property Count() As Integer Implements INachrichtenZusatzDICM.Count
        Get
            Static Param(-1) As String
            Try
                ' Count and RowCount are fetched by separate operations, and this wrapper does not
                ' relate the two.
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatzDICM.EOF
        Get
            Static Param(-1) As String
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property LockEdits() As Boolean Implements INachrichtenZusatzDICM.LockEdits
        Get
            Static Param(-1) As String
            Try
                ' This is read-only; the wrapper has no setter for the locking mode.
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameEnvironment() As String Implements INachrichtenZusatzDICM.NameEnvironment
        Get
            Static Param(-1) As String
            Try
                ' This name and the two below are read-only Strings that differ only in their get_
                ' operation names.
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String Implements INachrichtenZusatzDICM.NameConnection
        Get
            Static Param(-1) As String
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String Implements INachrichtenZusatzDICM.NameRecordSet
        Get
            Static Param(-1) As String
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Property PercentPosition() As Single Implements INachrichtenZusatzDICM.PercentPosition
        Get
            Static Param(-1) As String
            Try
                ' PercentPosition is the only Single in the class; fnf_ reads it and prc_vf writes
                ' it.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static Param() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", Param, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable() As Boolean Implements INachrichtenZusatzDICM.Restartable
        Get
            Static Param(-1) As String
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer Implements INachrichtenZusatzDICM.RowCount
        Get
            Static Param(-1) As String
            Try
                ' Read-only Integer fetched through fnl_, like Count.
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property Updatable() As Integer Implements INachrichtenZusatzDICM.Updatable
        Get
            Static Param(-1) As String
            Try
                ' Typed as Integer, unlike the Boolean LockEdits and Restartable, so callers get a
                ' number, not a flag.
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", Param)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Function NummerZiehen() As Integer Implements INachrichtenZusatzDICM.NummerZiehen
        Const sMethodMethod As String = "NummerZiehen"
        Static Param(-1) As String
        Try
            ' Takes no arguments and returns an Integer; two calls make two separate helper
            ' requests.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    Public Sub Edit() Implements INachrichtenZusatzDICM.Edit
        Const sMethodMethod As String = "Edit"
        Static Param(-1) As String
        Try
            ' Edit, Update and Delete share this empty-argument shape. The wrapper does not
            ' enforce the order in which they are called.
            ClntOrbHelper.prc_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatzDICM.AddNew
        Const sMethodMethod As String = "AddNew"
        Static Param() As String = {"nNummer"}
        Try
            ' nNummer is optional, so AddNew with no argument forwards Nothing.
            ClntOrbHelper.prc_vv(CheckRef(), sMethodMethod, Param, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub Update() Implements INachrichtenZusatzDICM.Update
        Const sMethodMethod As String = "Update"
        Static Param(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub Delete() Implements INachrichtenZusatzDICM.Delete
        Const sMethodMethod As String = "Delete"
        Static Param(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), sMethodMethod, Param)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required ByVal Integer; KennungLesen is optional and is sent as Nothing when
    ''' left out.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzDICM.Move
        Const sMethodMethod As String = "Move"
        Static Param() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), sMethodMethod, Param, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzDICM.MoveFirst
        Const sMethodMethod As String = "MoveFirst"
        Static Param() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this body and differ only in
            ' the operation name.
            ClntOrbHelper.prc_vv(CheckRef(), sMethodMethod, Param, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzDICM.MoveLast
        Const sMethodMethod As String = "MoveLast"
        Static Param() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sMethodMethod, Param, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzDICM.MoveNext
        Const sMethodMethod As String = "MoveNext"
        Static Param() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sMethodMethod, Param, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzDICM.MovePrevious
        Const sMethodMethod As String = "MovePrevious"
        Static Param() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), sMethodMethod, Param, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatzDICM.Requery
        Const sMethodMethod As String = "Requery"
        Static Param() As String = {"nZeilen"}
        Try
            ' nZeilen is required here, unlike the optional arguments of the Move methods.
            ClntOrbHelper.prc_vl(CheckRef(), sMethodMethod, Param, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' This override exists only to attach the Implements clause. Get and Set go straight to
    ''' MyBase, with no ClntOrbHelper call and no PCSVBException translation.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements INachrichtenZusatzDICM.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same forwarding as StringRef: base state only, with no helper call.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements INachrichtenZusatzDICM.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ' User defined data types automation

    <System.Runtime.InteropServices.ComVisible(False), Serializable()> _
    Public Structure Record
        ''' <summary>
        ''' The Structure is hidden from COM and is Serializable. Its field order and types mirror
        ''' the parameters of NachrichtenZusatzDICMLesen; nNummer is filled by RecordLesen but never
        ''' sent by RecordSchreiben.
        ''' </summary>
        Public nNummer As Integer
        Public lNachrichtNr As Integer
        Public sLeistungserbringerIK As String
        Public sKrankenkassenIK As String
        Public sKKGIK As String
        Public sVKNR As String
        Public sKartenIK As String
        Public sLANR As String
        Public sBSNR As String
        Public sFachbereich As String
        Public sQuartal As String
        Public sRechnungsNR As String
        Public sRechnungsbetrag As String
        ''' <summary>
        ''' Both Date fields default to DateTime.MinValue in a new Record.
        ''' </summary>
        Public dRechnungsdatum As Date
        Public sVersichertenNr As String
        Public sStatus As String
        Public sIKArzt As String
        Public dErsterTag As Date
        Public sIKKHG As String
    End Structure

    ''' <summary>
    ''' Hidden from COM because Record is hidden too, so only .NET callers use this typed read.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordLesen() As NachrichtenZusatzDICM.Record
        ' Declaring vValues(18) gives 19 slots, indexes 0 to 18, one for each ByRef parameter;
        ' every slot starts as Nothing.
        Dim vValues(18) As Object
        ' VB passes array elements ByRef, so whatever the helper writes to each parameter ends up
        ' in the matching slot.
        NachrichtenZusatzDICMLesen(vValues(0), vValues(1), vValues(2), vValues(3), vValues(4), vValues(5), vValues(6), vValues(7), vValues(8), vValues(9), vValues(10), vValues(11), vValues(12), vValues(13), vValues(14), vValues(15), vValues(16), vValues(17), vValues(18))
        ' A slot still holding Nothing becomes 0 or DateTime.MinValue. A slot holding "12"
        ' converts to nNummer 12, but text that is not a number throws FormatException, so one bad
        ' slot fails the whole read and returns no partial Record.
        Return New NachrichtenZusatzDICM.Record With {.nNummer = Convert.ToInt32(vValues(0)), .lNachrichtNr = Convert.ToInt32(vValues(1)), .sLeistungserbringerIK = Convert.ToString(vValues(2)), .sKrankenkassenIK = Convert.ToString(vValues(3)), .sKKGIK = Convert.ToString(vValues(4)), .sVKNR = Convert.ToString(vValues(5)), .sKartenIK = Convert.ToString(vValues(6)), .sLANR = Convert.ToString(vValues(7)), .sBSNR = Convert.ToString(vValues(8)), .sFachbereich = Convert.ToString(vValues(9)), .sQuartal = Convert.ToString(vValues(10)), .sRechnungsNR = Convert.ToString(vValues(11)), .sRechnungsbetrag = Convert.ToString(vValues(12)), .dRechnungsdatum = Convert.ToDateTime(vValues(13)), .sVersichertenNr = Convert.ToString(vValues(14)), .sStatus = Convert.ToString(vValues(15)), .sIKArzt = Convert.ToString(vValues(16)), .dErsterTag = Convert.ToDateTime(vValues(17)), .sIKKHG = Convert.ToString(vValues(18))}
    End Function

    ''' <summary>
    ''' Hidden from COM like RecordLesen; it writes a whole Record through one bulk call.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As NachrichtenZusatzDICM.Record) As Integer
        ' This Object local lets the method read back the ByRef result after the call. r is a
        ' ByVal copy, so changing r would never reach the caller anyway.
        Dim vlNachrichtNr As Object = r.lNachrichtNr
        ' The remaining fields are passed ByVal, so the helper cannot change them. r.nNummer is
        ' left out because the bulk write has no slot for it.
        NachrichtenZusatzDICMSchreiben(vlNachrichtNr, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sKKGIK, r.sVKNR, r.sKartenIK, r.sLANR, r.sBSNR, r.sFachbereich, r.sQuartal, r.sRechnungsNR, r.sRechnungsbetrag, r.dRechnungsdatum, r.sVersichertenNr, r.sStatus, r.sIKArzt, r.dErsterTag, r.sIKKHG)
        ' If the helper leaves the slot untouched, the caller gets back the lNachrichtNr it passed
        ' in. If the slot comes back as Nothing, Convert.ToInt32 returns 0.
        Return Convert.ToInt32(vlNachrichtNr)
    End Function


End Class
