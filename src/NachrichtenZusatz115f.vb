' Exposes one record type to COM clients as a thin client-side proxy: every property, method and
' cursor operation forwards to a remote object through ClntOrbHelper. Each call passes the
' reference returned by CheckRef(), a remote member name, an array of argument names and the
' argument values. Apart from constants and Static name arrays, the class keeps no state of its
' own, so every read and every write is a separate remote call. Any PCSVBException raised on the
' way is rethrown as a COMException. For .NET callers, RecordLesen and RecordSchreiben pack the
' bulk read and write calls into the Record structure.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None and ComDefaultInterface, COM clients see only the members of
''' INachrichtenZusatz115f and get no generated class interface. The Guid and ProgId fix the
''' identity under which the class is registered, so changing either one changes what existing COM
''' clients must ask for.
''' </summary>
<ComVisible(True)>
<Guid("438817FF-11C3-55B1-A8C9-B3922EB30595")>
<ProgId("PriteRia.NachrichtenZusatz115f")>
<ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(INachrichtenZusatz115f))>
Public NotInheritable Class NachrichtenZusatz115f
    Inherits PCSObject
    Implements INachrichtenZusatz115f

    ''' <summary>
    ''' Type identifier in the IDL:module/name:version form, handed out unchanged by getId.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/NachrichtenZusatz115f:1.0"

    ''' <summary>
    ''' Name reported through the ClassName override below; it is kept as a constant so the value
    ''' cannot differ between calls.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenZusatz115f"

    ''' <summary>
    ''' Overrides the base-class member so that PCSObject code can ask for the concrete class name
    ''' without knowing this type.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    '////GET_ID////

    Public Overrides Function getId() As String
        ' Unlike almost every other member, this makes no remote call, so it cannot raise the
        ' COMException mapping used elsewhere.
        Return sTypeId
    End Function


    '////METHOD////

    Public Function Export(
       Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatz115f.Export
        ' A Static local in an instance method is created on the first call and then reused by
        ' that instance, so the name array is not rebuilt on every call. Names are matched to
        ' values by position, so their order must follow the values passed to the helper.
        Static svArgsNames() As String = New String() {"isStruktur"}
        Try
            ' An omitted isStruktur is forwarded as Nothing. The result comes back as an untyped
            ' Object and is returned without any conversion.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", svArgsNames, isStruktur)
        Catch ex As PCSVBException
            ' -2146828288 is &H800A0000. Adding ex.number places the error number in the low 16
            ' bits, so for example number 5 becomes -2146828283, which is &H800A0005. COM clients
            ' then see the original number inside the HRESULT and the message as its description.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The remote name sent is "_Import", not "Import", so renaming this member must leave that
    ''' string alone.
    ''' </summary>
    Public Sub [Import](
       ByVal vVorgabe As Object,
       Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatz115f.Import
        ' Two names for two values, in the same order as the arguments passed to the helper. An
        ' omitted vDummy still takes up its slot and is sent as Nothing.
        Static sArgsNames() As String = New String() {
           "vVorgabe", "vDummy"}
        Try
            ' This is a procedure call, so any value the remote side produces is thrown away and
            ' only an error can reach the caller.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sArgsNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The result is assigned to the function name rather than returned. If the helper throws, the
    ''' assignment never happens and the COMException leaves the function instead.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements INachrichtenZusatz115f.ObjektLeseFelder
        Static sArgNames() As String = New String() {}
        Try
            ' An empty name array matches a call with no arguments. The remote result is returned
            ' as an Object without inspection.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This is the write counterpart of ObjektLeseFelder. It uses the same helper and the same
    ''' empty argument list and differs only in the remote name.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements INachrichtenZusatz115f.ObjektSchreibFelder
        Static sArgNames() As String = New String() {}
        Try
            ' No local check is made that the returned field set agrees with ObjektLeseFelder;
            ' each call is answered on its own.
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function


    '////METHOD////

    Public Sub NachrichtenZusatz115fLesen(
       Optional ByRef nNummer As Object = Nothing,
       Optional ByRef lNachrichtNr As Object = Nothing,
       Optional ByRef sLeistungserbringerIK As Object = Nothing,
       Optional ByRef sKrankenkassenIK As Object = Nothing,
       Optional ByRef sKKGIK As Object = Nothing,
       Optional ByRef sVKNR As Object = Nothing,
       Optional ByRef sKartenIK As Object = Nothing,
       Optional ByRef sLANR As Object = Nothing,
       Optional ByRef sBSNR As Object = Nothing,
       Optional ByRef sRechnungsNR As Object = Nothing,
       Optional ByRef sRechnungsbetrag As Object = Nothing,
       Optional ByRef dRechnungsdatum As Object = Nothing,
       Optional ByRef sVersichertenNr As Object = Nothing,
       Optional ByRef sStatus As Object = Nothing,
       Optional ByRef sIKArzt As Object = Nothing,
       Optional ByRef dErsterTag As Object = Nothing,
       Optional ByRef dLetzterTag As Object = Nothing,
       Optional ByRef sIKKHG As Object = Nothing)
        ' NachrichtenZusatz115fLesen reads all eighteen fields in one remote call instead of
        ' eighteen property reads. Every parameter is ByRef, so the helper can write the remote
        ' values back into the caller's variables. An omitted Optional parameter binds to a
        ' temporary, so that field's value is simply lost to the caller. The method has no
        ' Implements clause, so COM clients do not reach it through the default interface.
        Static sArgsNames() As String = New String() {
           "nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "dLetzterTag", "sIKKHG"}
        Try
            ' The eighteen names and eighteen variables must stay in the same order. RecordLesen
            ' depends on this order index by index, from nNummer in slot 0 to sIKKHG in slot 17.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "NachrichtenZusatz115fLesen", sArgsNames,
nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, dLetzterTag, sIKKHG)
        Catch ex As PCSVBException
            ' The COMException carries no values back, so after an error the ByRef variables may
            ' hold whatever the helper had written before it failed.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only lNachrichtNr is ByRef, so it is the one value the remote side can hand back;
    ''' RecordSchreiben returns it. Unlike the read call, there is no nNummer parameter, so the
    ''' number is never sent through this method. Like NachrichtenZusatz115fLesen, it is not part of
    ''' INachrichtenZusatz115f.
    ''' </summary>
    Public Sub NachrichtenZusatz115fSchreiben(
       Optional ByRef lNachrichtNr As Object = Nothing,
       Optional ByVal sLeistungserbringerIK As Object = Nothing,
       Optional ByVal sKrankenkassenIK As Object = Nothing,
       Optional ByVal sKKGIK As Object = Nothing,
       Optional ByVal sVKNR As Object = Nothing,
       Optional ByVal sKartenIK As Object = Nothing,
       Optional ByVal sLANR As Object = Nothing,
       Optional ByVal sBSNR As Object = Nothing,
       Optional ByVal sRechnungsNR As Object = Nothing,
       Optional ByVal sRechnungsbetrag As Object = Nothing,
       Optional ByVal dRechnungsdatum As Object = Nothing,
       Optional ByVal sVersichertenNr As Object = Nothing,
       Optional ByVal sStatus As Object = Nothing,
       Optional ByVal sIKArzt As Object = Nothing,
       Optional ByVal dErsterTag As Object = Nothing,
       Optional ByVal dLetzterTag As Object = Nothing,
       Optional ByVal sIKKHG As Object = Nothing)
        ' Seventeen names, starting with lNachrichtNr. The order must match both the argument list
        ' at the helper call and the field order that RecordSchreiben passes.
        Static sArgsNames() As String = New String() {
           "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKKGIK", "sVKNR", "sKartenIK", "sLANR", "sBSNR", "sRechnungsNR", "sRechnungsbetrag", "dRechnungsdatum", "sVersichertenNr", "sStatus", "sIKArzt", "dErsterTag", "dLetzterTag", "sIKKHG"}
        Try
            ' Omitted parameters reach the helper as Nothing, so at this layer an omitted field
            ' cannot be told apart from one passed explicitly as Nothing.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "NachrichtenZusatz115fSchreiben", sArgsNames,
lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKKGIK, sVKNR, sKartenIK, sLANR, sBSNR, sRechnungsNR, sRechnungsbetrag, dRechnungsdatum, sVersichertenNr, sStatus, sIKArzt, dErsterTag, dLetzterTag, sIKKHG)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is read-only here and has no put_ call. The only number input in this class is the
    ''' optional nNummer of AddNew.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements INachrichtenZusatz115f.Nummer
        Get
            Static sArgsNames() As String = New String() {}
            Try
                ' The remote value is returned as Integer. No caching is done, so two reads mean
                ' two remote calls that may return different values.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Property accessors map to remote members named get_ and put_ followed by the property name.
    ''' Renaming a property therefore also means changing these strings, or the remote side will not
    ''' find the member.
    ''' </summary>
    Public Property NachrichtNr() As Integer Implements INachrichtenZusatz115f.NachrichtNr
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_NachrichtNr", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            ' A setter always sends exactly one argument, under the name "value", which is the
            ' setter's own parameter.
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_NachrichtNr", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The string properties all follow one pattern: the getter reads a String through fns_ and the
    ''' setter sends it through prc_vs. No trimming, length check or format check is done on this
    ''' side.
    ''' </summary>
    Public Property LeistungserbringerIK() As String Implements INachrichtenZusatz115f.LeistungserbringerIK
        Get
            Static sArgsNames() As String = New String() {}
            Try
                ' Nothing is converted here; whatever string the remote side returns, including an
                ' empty one, is passed straight through.
                Return ClntOrbHelper.fns_(CheckRef(), "get_LeistungserbringerIK", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LeistungserbringerIK", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string read and write pattern as LeistungserbringerIK, aimed at the remote
    ''' get_KrankenkassenIK and put_KrankenkassenIK.
    ''' </summary>
    Public Property KrankenkassenIK() As String Implements INachrichtenZusatz115f.KrankenkassenIK
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KrankenkassenIK", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KrankenkassenIK", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' KKGIK is a separate remote field from KrankenkassenIK and KartenIK; this class keeps no link
    ''' between the three values.
    ''' </summary>
    Public Property KKGIK() As String Implements INachrichtenZusatz115f.KKGIK
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KKGIK", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KKGIK", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' VKNR is handled as a String, so any leading zeros are kept exactly as sent and received.
    ''' </summary>
    Public Property VKNR() As String Implements INachrichtenZusatz115f.VKNR
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_VKNR", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VKNR", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string pattern; the setter sends the value unchanged, even Nothing.
    ''' </summary>
    Public Property KartenIK() As String Implements INachrichtenZusatz115f.KartenIK
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KartenIK", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KartenIK", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' LANR and BSNR (below) are separate remote fields, and neither one is checked against the
    ''' other.
    ''' </summary>
    Public Property LANR() As String Implements INachrichtenZusatz115f.LANR
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_LANR", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LANR", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string read and write pattern, under the BSNR remote names.
    ''' </summary>
    Public Property BSNR() As String Implements INachrichtenZusatz115f.BSNR
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BSNR", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_BSNR", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' RechnungsNR is a String, so invoice numbers are never converted to a number and keep
    ''' whatever text the remote side stores.
    ''' </summary>
    Public Property RechnungsNR() As String Implements INachrichtenZusatz115f.RechnungsNR
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_RechnungsNR", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_RechnungsNR", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The invoice amount is carried as a String, not as a number, here and in Record. Any decimal
    ''' separator or formatting is therefore exactly what the remote side returns or receives.
    ''' </summary>
    Public Property Rechnungsbetrag() As String Implements INachrichtenZusatz115f.Rechnungsbetrag
        Get
            Static sArgsNames() As String = New String() {}
            Try
                ' No numeric parsing happens, so a value such as "12,50" stays text and callers
                ' must convert it themselves.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Rechnungsbetrag", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Rechnungsbetrag", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Date properties use fnd_ to read and prc_vd to write, so the value crosses as a Date rather
    ''' than as text.
    ''' </summary>
    Public Property Rechnungsdatum() As Date Implements INachrichtenZusatz115f.Rechnungsdatum
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_Rechnungsdatum", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Date)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ' The setter sends the Date value as given; time-of-day parts are not removed on
                ' this side.
                ClntOrbHelper.prc_vd(CheckRef(), "put_Rechnungsdatum", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string pattern, under the VersichertenNr remote names.
    ''' </summary>
    Public Property VersichertenNr() As String Implements INachrichtenZusatz115f.VersichertenNr
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_VersichertenNr", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VersichertenNr", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Status is free text at this layer; no set of allowed values is enforced here.
    ''' </summary>
    Public Property Status() As String Implements INachrichtenZusatz115f.Status
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Status", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Status", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string read and write pattern, under the IKArzt remote names.
    ''' </summary>
    Public Property IKArzt() As String Implements INachrichtenZusatz115f.IKArzt
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IKArzt", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IKArzt", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ErsterTag and LetzterTag are written independently. This class never checks that the first
    ''' day is not after the last day.
    ''' </summary>
    Public Property ErsterTag() As Date Implements INachrichtenZusatz115f.ErsterTag
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_ErsterTag", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Date)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_ErsterTag", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same Date pattern as ErsterTag. A write here does not touch ErsterTag.
    ''' </summary>
    Public Property LetzterTag() As Date Implements INachrichtenZusatz115f.LetzterTag
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_LetzterTag", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Date)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_LetzterTag", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Last of the field properties; it matches the last entry, sIKKHG, in both the bulk read and
    ''' the bulk write lists.
    ''' </summary>
    Public Property IKKHG() As String Implements INachrichtenZusatz115f.IKKHG
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IKKHG", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IKKHG", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is the Default property and implements the interface member Item, so obj("Name") reads
    ''' or writes a field by name. The field name is sent as text, so an unknown name is reported by
    ''' the remote side, not at compile time.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatz115f.Item
        Get
            Static sArgsNames() As String = New String() {"sFeldName"}
            Try
                ' The getter sends one named argument, and the result comes back as an Object
                ' whose type depends on the field.
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sArgsNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static sArgsNames() As String = New String() {"sFeldName", "value"}
            Try
                ' The setter sends the field name first and then the value, matching the two-name
                ' array above.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sArgsNames, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only and returned as Object; its shape is whatever the remote get_ObjektKennung
    ''' delivers.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatz115f.ObjektKennung
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike ObjektKennung, this comes back typed as String.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements INachrichtenZusatz115f.ObjektEintrag
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Object, fetched again on each access.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatz115f.ObjektKriterien
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder is forwarded as Nothing; the result is returned unconverted as Object.
    ''' </summary>
    Public Function RecordSetAusgabe(
       Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz115f.RecordSetAusgabe
        Static sArgsNames() As String = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sArgsNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is forwarded as given. This class records nothing about whether an object is
    ''' open, so any rule on call order is kept, if at all, by the remote side.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatz115f.OpenObject
        Static sArgsNames() As String = New String() {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sArgsNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No local state is cleared, because none is held; the call only reaches the remote side.
    ''' </summary>
    Public Sub CloseObject() Implements INachrichtenZusatz115f.CloseObject
        Static sArgsNames() As String = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are optional Objects. Omitted ones are sent as Nothing, so the remote
    ''' side receives three values every time, named in the order sWhere, sSortedBy, bNoReadFirst.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatz115f.OpenRecordSet
        Static sArgsNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sArgsNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of OpenRecordSet. Nothing here stops cursor members from being called after it;
    ''' such calls still go remote.
    ''' </summary>
    Public Sub CloseRecordSet() Implements INachrichtenZusatz115f.CloseRecordSet
        Static sArgsNames() As String = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The count is fetched separately from ObjektLeseFelder, so the two results come from two
    ''' independent calls.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatz115f.ObjektLeseFelderAnzahl
        Static sArgsNames() As String = New String() {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Write-side counterpart of ObjektLeseFelderAnzahl, with the same independence from the
    ''' field-list call.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatz115f.ObjektSchreibFelderAnzahl
        Static sArgsNames() As String = New String() {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Written as a method pair instead of a property: this one sends to the remote put_RecordSet,
    ''' with sFelder first and the value second.
    ''' </summary>
    Public Sub set_RecordSet(ByVal sFelder As Object, ByVal Value As Object) Implements INachrichtenZusatz115f.set_RecordSet
        Static sArgsNames() As String = New String() {"sFelder", "value"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sArgsNames, sFelder, Value)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Reads through get_RecordSet using the same sFelder key that set_RecordSet takes.
    ''' </summary>
    Public Function get_RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatz115f.get_RecordSet
        Static sArgsNames() As String = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sArgsNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe, sent under the remote name "Objekt".
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz115f.Objekt
        Static sArgsNames() As String = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sArgsNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object, returned exactly as the remote get_Liste delivers it.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatz115f.Liste
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the remote side can overwrite the caller's field-name variable as well as
    ''' returning a value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String,
       ByVal Where As String) As Object Implements INachrichtenZusatz115f.FeldLesen
        Static sArgsNames() As String = New String() {"Feld", "Where"}
        Try
            Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sArgsNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen use the same helper and argument names and differ only in the
    ''' remote member they call.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object,
       ByVal Where As String) As Object Implements INachrichtenZusatz115f.FelderLesen
        Static sArgsNames() As String = New String() {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sArgsNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is passed as an untyped Object, so no check is made here that it is a list of names.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object,
       ByVal Where As String) As Object Implements INachrichtenZusatz115f.RecordSetLesen
        Static sArgsNames() As String = New String() {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sArgsNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Cursor position is read and written as Integer; no range check is made locally, so an
    ''' out-of-range value is handled remotely.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements INachrichtenZusatz115f.AbsolutePosition
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF and EOF are each fetched on demand, so a loop testing EOF makes one remote call per
    ''' test.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatz115f.BOF
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote reads; this class does not make them agree.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements INachrichtenZusatz115f.Count
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typically tested after MoveNext; each test is a fresh remote call.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatz115f.EOF
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean; edits are not locked or unlocked from this side.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements INachrichtenZusatz115f.LockEdits
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three separate read-only string
    ''' lookups.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements INachrichtenZusatz115f.NameEnvironment
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String, fetched again on each access.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements INachrichtenZusatz115f.NameConnection
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String, fetched again on each access.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements INachrichtenZusatz115f.NameRecordSet
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The position is carried as Single, through fnf_ to read and prc_vf to write; no clamping is
    ''' done here.
    ''' </summary>
    Public Property PercentPosition() As Single Implements INachrichtenZusatz115f.PercentPosition
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Static sArgsNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sArgsNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean, fetched on each access.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements INachrichtenZusatz115f.Restartable
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returned as Integer, just like Count, but from the separate remote get_RowCount.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements INachrichtenZusatz115f.RowCount
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared as Integer, not Boolean, so callers get the remote numeric value unchanged.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements INachrichtenZusatz115f.Updatable
        Get
            Static sArgsNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sArgsNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer the remote side produces. Nothing here stores it or passes it on to
    ''' AddNew.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements INachrichtenZusatz115f.NummerZiehen
        Static sArgsNames() As String = New String() {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' No arguments and no local state change; the call only reaches the remote member of the same
    ''' name.
    ''' </summary>
    Public Sub Edit() Implements INachrichtenZusatz115f.Edit
        Static sArgsNames() As String = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' An omitted nNummer is sent as Nothing; a value passed here is the only number this class
    ''' ever forwards for a new entry.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatz115f.AddNew
        Static sArgsNames() As String = New String() {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sArgsNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no field values itself; whatever was set through the properties or Feld beforehand is
    ''' what the remote side holds.
    ''' </summary>
    Public Sub Update() Implements INachrichtenZusatz115f.Update
        Static sArgsNames() As String = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sent with no arguments, so it acts on whatever entry the remote side currently holds.
    ''' </summary>
    Public Sub Delete() Implements INachrichtenZusatz115f.Delete
        Static sArgsNames() As String = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", sArgsNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer, and KennungLesen is optional and sent as Nothing when
    ''' omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer,
       Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz115f.Move
        Static sArgsNames() As String = New String() {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sArgsNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one call shape and differ only in the
    ''' remote name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz115f.MoveFirst
        Static sArgsNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sArgsNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape as MoveFirst, sent under the remote name "MoveLast".
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz115f.MoveLast
        Static sArgsNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sArgsNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape as MoveFirst, sent under the remote name "MoveNext".
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz115f.MoveNext
        Static sArgsNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sArgsNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape as MoveFirst, sent under the remote name "MovePrevious".
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz115f.MovePrevious
        Static sArgsNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sArgsNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes a required Integer, sent under the name nZeilen.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatz115f.Requery
        Static sArgsNames() As String = New String() {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sArgsNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overloads Overrides with plain delegation lets the interface expose StringRef while the
    ''' value stays stored in PCSObject; no remote call is made here.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String Implements INachrichtenZusatz115f.StringRef
        Get
            Return MyBase.StringRef()
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef() = Value
        End Set
    End Property

    ''' <summary>
    ''' Delegates to PCSObject in the same way as StringRef, purely so that INachrichtenZusatz115f
    ''' can expose the flag.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean Implements INachrichtenZusatz115f.NoDestroy
        Get
            Return MyBase.NoDestroy()
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy() = Value
        End Set
    End Property

    ''' <summary>
    ''' Typed snapshot of one entry. Its fields follow the parameter order of
    ''' NachrichtenZusatz115fLesen, and the Integer, String and Date types match what the properties
    ''' expose. ComVisible(False) keeps it off the COM surface.
    ''' </summary>
    <Serializable, ComVisible(False)>
    Public Structure Record
        Public nNummer As Integer
        Public lNachrichtNr As Integer
        Public sLeistungserbringerIK As String
        Public sKrankenkassenIK As String
        Public sKKGIK As String
        Public sVKNR As String
        Public sKartenIK As String
        Public sLANR As String
        Public sBSNR As String
        Public sRechnungsNR As String
        Public sRechnungsbetrag As String
        Public dRechnungsdatum As Date
        Public sVersichertenNr As String
        Public sStatus As String
        Public sIKArzt As String
        Public dErsterTag As Date
        Public dLetzterTag As Date
        Public sIKKHG As String
    End Structure

    ''' <summary>
    ''' RecordLesen makes one bulk remote read and converts each returned Object into a typed field.
    ''' It has no Try block, so a PCSVBException arrives as a COMException from
    ''' NachrichtenZusatz115fLesen, while conversion errors surface as ordinary .NET exceptions.
    ''' </summary>
    <ComVisible(False)> Public Function RecordLesen() As Record
        Dim res As Record
        ' The upper bound is 17, which gives 18 slots, one for each ByRef parameter of
        ' NachrichtenZusatz115fLesen.
        Dim p(17) As Object
        ' Array elements passed ByRef are real references, so the values the helper writes end up
        ' in p. Slots it leaves alone stay Nothing.
        NachrichtenZusatz115fLesen(p(0), p(1), p(2), p(3), p(4), p(5), p(6), p(7), p(8), p(9), p(10), p(11), p(12), p(13), p(14), p(15), p(16), p(17))
        ' Convert.ToInt32 turns Nothing into 0, parses a numeric string, and throws
        ' FormatException or OverflowException for text it cannot fit into an Int32.
        res.nNummer = Convert.ToInt32(p(0))
        res.lNachrichtNr = Convert.ToInt32(p(1))
        ' Convert.ToString turns Nothing into an empty string, so a slot the remote side left
        ' unset looks the same as an empty value.
        res.sLeistungserbringerIK = Convert.ToString(p(2))
        res.sKrankenkassenIK = Convert.ToString(p(3))
        res.sKKGIK = Convert.ToString(p(4))
        res.sVKNR = Convert.ToString(p(5))
        res.sKartenIK = Convert.ToString(p(6))
        res.sLANR = Convert.ToString(p(7))
        res.sBSNR = Convert.ToString(p(8))
        res.sRechnungsNR = Convert.ToString(p(9))
        ' Kept as a string, so the remote text is copied without any numeric parsing.
        res.sRechnungsbetrag = Convert.ToString(p(10))
        ' Convert.ToDateTime turns Nothing into Date.MinValue; a string value is parsed using the
        ' current culture.
        res.dRechnungsdatum = Convert.ToDateTime(p(11))
        res.sVersichertenNr = Convert.ToString(p(12))
        res.sStatus = Convert.ToString(p(13))
        res.sIKArzt = Convert.ToString(p(14))
        ' ErsterTag and LetzterTag are converted independently; an unset slot becomes
        ' Date.MinValue without any error.
        res.dErsterTag = Convert.ToDateTime(p(15))
        res.dLetzterTag = Convert.ToDateTime(p(16))
        ' The last slot, index 17, maps to sIKKHG, matching the final name in the read call's
        ' array.
        res.sIKKHG = Convert.ToString(p(17))
        Return res
    End Function

    ''' <summary>
    ''' RecordSchreiben sends every Record field except nNummer through
    ''' NachrichtenZusatz115fSchreiben and returns the message number the remote side leaves in the
    ''' ByRef slot. As a ByVal structure, r is a copy, so the caller's Record is never changed.
    ''' </summary>
    <ComVisible(False)> Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' The Integer is boxed into an Object variable because the ByRef parameter is an Object.
        ' Only through this variable can a value written by the remote side be seen after the
        ' call.
        Dim o As Object = r.lNachrichtNr
        ' Strings and Dates are boxed into the ByVal Object parameters. Empty strings and
        ' Date.MinValue are sent as they are, not as Nothing.
        NachrichtenZusatz115fSchreiben(o, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sKKGIK, r.sVKNR, r.sKartenIK, r.sLANR, r.sBSNR, r.sRechnungsNR, r.sRechnungsbetrag, r.dRechnungsdatum, r.sVersichertenNr, r.sStatus, r.sIKArzt, r.dErsterTag, r.dLetzterTag, r.sIKKHG)
        ' If the remote side leaves o untouched, the original number is returned; for example,
        ' r.lNachrichtNr = 7 gives 7. If it writes, say, 42 into o, then 42 is returned. A value
        ' that does not convert to Int32 throws here.
        Return Convert.ToInt32(o)
    End Function

End Class
