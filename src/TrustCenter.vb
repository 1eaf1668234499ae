' Wraps a remote trust-center object for COM clients. Each public member builds a fixed array of
' parameter names and hands it, with a method name and the arguments, to the object returned by
' CheckRef(), then returns whatever comes back. Getters go out as "get_" plus the property name
' and setters as "put_", and a few names are respelled on the way, such as "_Import" or ü written
' as "ue". A PCSVBException from that call is rethrown as a COMException carrying the error
' number, while other exceptions pass through unchanged. Record, RecordLesen and RecordSchreiben
' sit on top of TrustCenterLesen and TrustCenterSchreiben to give .NET callers one typed value per
' entry, and because the class holds no fields of its own, nothing here checks the order of calls
' such as OpenRecordSet, the Move calls, Edit or AddNew, and Update.
Option Explicit On
Option Strict On

Imports IDB.Orb

''' <summary>
''' The COM attributes fix the identity that registered clients depend on, so the Guid and ProgId
''' must stay unchanged for existing callers to find the class. ClassInterfaceType.None together
''' with ComDefaultInterface means COM clients see only the ITrustCenter members and no generated
''' class interface. NotInheritable stops subclasses from widening that surface.
''' </summary>
<Runtime.InteropServices.ComVisible(True), _
    Runtime.InteropServices.Guid("2D3DFC69-DE2A-5179-BE29-D0555CE16EC8"), _
    Runtime.InteropServices.ProgId("PriteRia.TrustCenter"), _
    Runtime.InteropServices.ClassInterface(Runtime.InteropServices.ClassInterfaceType.None), _
    Runtime.InteropServices.ComDefaultInterface(GetType(ITrustCenter))> _
Public NotInheritable Class TrustCenter
    Inherits PCSObject
    Implements ITrustCenter
    ''' <summary>
    ''' Type id in the "IDL:name:version" form. getId returns it verbatim, so any caller that
    ''' matches on this exact string depends on its spelling and its version suffix.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/TrustCenter:1.0"
    ''' <summary>
    ''' Overrides the PCSObject member so the base type reports this class's type id rather than its
    ''' own.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Constant text returned by the ClassName override just below, so each instance reports the
    ''' same name without building a string.
    ''' </summary>
    Private Const _sClassName As String = "TrustCenter"
    ''' <summary>
    ''' Supplies PCSObject with this class's name. It is Protected, so only the base and derived
    ''' code can read it, and COM clients cannot.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Forwarded under the same name with isStruktur as its only argument, and the result is
    ''' returned unconverted. When the caller omits isStruktur, Nothing is sent, so the remote side
    ''' always receives exactly one argument.
    ''' </summary>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object _
    Implements ITrustCenter.Export
        ' Static keeps this array alive for the lifetime of the instance, so it is built on the
        ' first call only. Its order has to match the order of the arguments handed to the helper
        ' on the next line, a rule every method below follows.
        Static Dim sParamNamen() As String = {"isStruktur"}
        Try
            Return CheckRef().fnv_vv("Export", sParamNamen, isStruktur)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            ' Only PCSVBException is caught here, and the cast on the line above adds nothing
            ' beyond the Catch type. p_description becomes the message, and the HRESULT is
            ' -2146828288 (&H800A0000) plus the error number, so error 5 becomes &H800A0005. CInt
            ' needs the sum to stay inside Int32, and an error number below -655360 would push it
            ' out.
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' The call is sent as "_Import", not "Import", so the .NET name and the remote name are
    ''' changed independently. vDummy is forwarded as well and defaults to Nothing, so the remote
    ''' method always gets two arguments.
    ''' </summary>
    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) _
    Implements ITrustCenter.Import
        Static Dim sParamNamen() As String = {"vVorgabe", "vDummy"}
        Try
            ' The parameter-name array has two entries because both vVorgabe and vDummy travel,
            ' even when vDummy was omitted.
            CheckRef().prc_vvvv("_Import", sParamNamen, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments but still passes the empty name array, which keeps the helper call the
    ''' same shape as the other methods. The remote result is returned as an untyped Object.
    ''' </summary>
    Function ObjektLeseFelder() As Object _
    Implements ITrustCenter.ObjektLeseFelder
        Static Dim sParamNamen() As String = {}
        Try
            Return CheckRef().fnv_("ObjektLeseFelder", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Same no-argument forward as ObjektLeseFelder, differing only in the remote name.
    ''' </summary>
    Function ObjektSchreibFelder() As Object _
    Implements ITrustCenter.ObjektSchreibFelder
        Static Dim sParamNamen() As String = {}
        Try
            Return CheckRef().fnv_("ObjektSchreibFelder", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Same no-argument forward again, returning the remote value for "ObjektIdentifikationsFelder"
    ''' unchanged.
    ''' </summary>
    Function ObjektIdentifikationsFelder() As Object _
    Implements ITrustCenter.ObjektIdentifikationsFelder
        Static Dim sParamNamen() As String = {}
        Try
            Return CheckRef().fnv_("ObjektIdentifikationsFelder", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Reads one entry into 27 parameters, each of them optional and ByRef. Because they are ByRef,
    ''' whatever the helper stores in an argument is visible to the caller afterwards, which is how
    ''' RecordLesen gathers its values. A caller may pass only the slots it cares about, and the
    ''' omitted ones receive Nothing.
    ''' </summary>
    Sub TrustCenterLesen(
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Nummer As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Kennung As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Name As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Straße As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef PLZ As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Ort As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Telefon As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Hinweis As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnsprechPartner As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnsprechpartnerDirektruf As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnsprechpartnerTelefon As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnsprechpartnerFax As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnsprechpartnerVertreter As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AnzahlKontakte As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ZeitberechnungFehler As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef FehlerService As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef SecurityTyp As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef AktivesAbholen As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Daueraufträge As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Zertifikat As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Bindungen As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ResponderLogin As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ZertifikatZeichencode As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ZertifikatSatzendeKennung As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef HinweisText As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef EmailSchluesselantrag As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Kommunikation As Object _
                ) _
    Implements ITrustCenter.TrustCenterLesen
        ' There are 27 names here, paired one to one and in order with the 27 arguments below.
        ' Adding, removing or moving a field means changing this array, the parameter list and the
        ' helper call together, and the Record structure as well.
        Static Dim sParamNamen() As String = {"Nummer", "Kennung", "Name", "Straße", "PLZ", "Ort", "Telefon", _
                                                    "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", _
                                                    "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", _
                                                    "AnzahlKontakte", "ZeitberechnungFehler", "FehlerService", _
                                                    "SecurityTyp", "AktivesAbholen", "Daueraufträge", "Zertifikat", "Bindungen", "ResponderLogin", _
                                                    "ZertifikatZeichencode", "ZertifikatSatzendeKennung", "HinweisText", "EmailSchluesselantrag", "Kommunikation"}
        Try
            ' The local ByRef variables go to the helper in the same order as sParamNamen, and the
            ' values come back through them after the call.
            CheckRef().prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv("TrustCenterLesen", sParamNamen, Nummer, _
                                                            Kennung, Name, Straße, PLZ, Ort, Telefon, Hinweis, _
                                                            AnsprechPartner, AnsprechpartnerDirektruf, _
                                                            AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, _
                                                            AnzahlKontakte, ZeitberechnungFehler, FehlerService, _
                                                            SecurityTyp, AktivesAbholen, Daueraufträge, Zertifikat, Bindungen, ResponderLogin, _
                                                            ZertifikatZeichencode, ZertifikatSatzendeKennung, HinweisText, EmailSchluesselantrag, Kommunikation)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same ByRef read pattern as TrustCenterLesen, here for four values. Arguments the
    ''' caller omits default to Nothing and are still forwarded.
    ''' </summary>
    Sub ModifikationsNachweisLesen( _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ZeitHinzugefügt As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef BenutzerHinzugefügt As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef ZeitModifiziert As Object, _
                    <Runtime.InteropServices.Optional(), _
                        Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef BenutzerModifiziert As Object _
                ) _
    Implements ITrustCenter.ModifikationsNachweisLesen
        Static Dim sParamNamen() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ' All four values go ByRef so the caller's variables receive the results, in the order
            ' given by sParamNamen.
            CheckRef().prc_rvrvrvrv("ModifikationsNachweisLesen", sParamNamen, ZeitHinzugefügt, BenutzerHinzugefügt, _
                                                                    ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Writes an entry. Only Nummer is ByRef, so it is the single value this call can hand back,
    ''' and RecordSchreiben depends on that to return the resulting number. The method has 25
    ''' parameters because Zertifikat and Bindungen, which TrustCenterLesen reads, cannot be written
    ''' here.
    ''' </summary>
    Sub TrustCenterSchreiben(
                    <Runtime.InteropServices.Optional(), _
                            Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> ByRef Nummer As Object, _
                    Optional ByVal Kennung As Object = Nothing, _
                    Optional ByVal Name As Object = Nothing, _
                    Optional ByVal Straße As Object = Nothing, _
                    Optional ByVal PLZ As Object = Nothing, _
                    Optional ByVal Ort As Object = Nothing, _
                    Optional ByVal Telefon As Object = Nothing, _
                    Optional ByVal Hinweis As Object = Nothing, _
                    Optional ByVal AnsprechPartner As Object = Nothing, _
                    Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, _
                    Optional ByVal AnsprechpartnerTelefon As Object = Nothing, _
                    Optional ByVal AnsprechpartnerFax As Object = Nothing, _
                    Optional ByVal AnsprechpartnerVertreter As Object = Nothing, _
                    Optional ByVal AnzahlKontakte As Object = Nothing, _
                    Optional ByVal ZeitberechnungFehler As Object = Nothing, _
                    Optional ByVal FehlerService As Object = Nothing, _
                    Optional ByVal SecurityTyp As Object = Nothing, _
                    Optional ByVal AktivesAbholen As Object = Nothing, _
                    Optional ByVal Daueraufträge As Object = Nothing, _
                    Optional ByVal ResponderLogin As Object = Nothing, _
                    Optional ByVal ZertifikatZeichencode As Object = Nothing, _
                    Optional ByVal ZertifikatSatzendeKennung As Object = Nothing, _
                    Optional ByVal HinweisText As Object = Nothing, _
                    Optional ByVal EmailSchluesselantrag As Object = Nothing, _
                    Optional ByVal Kommunikation As Object = Nothing _
                ) _
    Implements ITrustCenter.TrustCenterSchreiben
        ' There are 25 names, the list from TrustCenterLesen without "Zertifikat" and "Bindungen".
        ' The array and the argument list below must stay in step, position by position.
        Static Dim sParamNamen() As String = {"Nummer", "Kennung", "Name", "Straße", "PLZ", "Ort", "Telefon", _
                                                    "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", _
                                                    "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", _
                                                    "AnzahlKontakte", "ZeitberechnungFehler", "FehlerService", _
                                                    "SecurityTyp", "AktivesAbholen", "Daueraufträge", "ResponderLogin", _
                                                    "ZertifikatZeichencode", "ZertifikatSatzendeKennung", "HinweisText", "EmailSchluesselantrag", "Kommunikation"}
        Try
            ' Every argument except Nummer is a ByVal parameter of this method, so anything the
            ' helper does to them never reaches the caller's variables.
            CheckRef().prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv("TrustCenterSchreiben", sParamNamen, _
                                                                             Nummer, _
                                                            Kennung, Name, Straße, PLZ, Ort, Telefon, Hinweis, _
                                                            AnsprechPartner, AnsprechpartnerDirektruf, _
                                                            AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, _
                                                            AnzahlKontakte, ZeitberechnungFehler, FehlerService, _
                                                            SecurityTyp, AktivesAbholen, Daueraufträge, ResponderLogin, _
                                                            ZertifikatZeichencode, ZertifikatSatzendeKennung, _
                                                            HinweisText, EmailSchluesselantrag, Kommunikation)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub


    ''' <summary>
    ''' Read-only. Option Strict is on, so fnl_ must already return a type that widens to Integer,
    ''' and no conversion happens here.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements ITrustCenter.Nummer
        Get
            Static Dim sParamNamen() As String = {}
            Try
                ' Sent as "get_Nummer", following the getter naming used throughout the class.
                Return CheckRef().fnl_("get_Nummer", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' As the Default property, it lets clients read or assign a field by name, for example
    ''' tc("Name"). The getter sends "get_Feld" with the name, and the setter sends "put_Feld" with
    ''' the name followed by the new value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements ITrustCenter.Feld
        Get
            Static Dim sParamNamen() As String = {"sFeldName"}
            Try
                Return CheckRef().fnv_vs("get_Feld", sParamNamen, sFeldName)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter needs two names because the value travels as a second argument after
            ' sFeldName.
            Static Dim sParamNamen() As String = {"sFeldName", "value"}
            Try
                CheckRef().prc_vsvv("put_Feld", sParamNamen, sFeldName, Value)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Forwarded as "get_ObjektKennung". The value is re-read on each access, and the result passes
    ''' through unconverted.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements ITrustCenter.ObjektKennung
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnv_("get_ObjektKennung", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike its Object-typed neighbours, this property returns a String through fns_.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements ITrustCenter.ObjektEintrag
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fns_("get_ObjektEintrag", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Forwarded as "get_ObjektKriterien". The value is read from the remote side on every access,
    ''' and no conversion is applied.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements ITrustCenter.ObjektKriterien
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnv_("get_ObjektKriterien", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder defaults to Nothing and is forwarded as it is, and the remote result is returned
    ''' without conversion.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ITrustCenter.RecordSetAusgabe
        Static Dim sParamNamen() As String = {"sFelder"}
        Try
            Return CheckRef().fnv_vv("RecordSetAusgabe", sParamNamen, sFelder)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Sent as "SchluesselSofortAbholen", with ü spelled "ue" in the remote name. The .NET member
    ''' name and the forwarded string therefore differ and must be edited separately.
    ''' </summary>
    Public Sub SchlüsselSofortAbholen() Implements ITrustCenter.SchlüsselSofortAbholen
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("SchluesselSofortAbholen", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Same ü to "ue" respelling in the forwarded name. The call takes no arguments and returns
    ''' nothing.
    ''' </summary>
    Public Sub KommunikationsPartnerSchlüsselSofortAbholen() Implements ITrustCenter.KommunikationsPartnerSchlüsselSofortAbholen
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("KommunikationsPartnerSchluesselSofortAbholen", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub


    ''' <summary>
    ''' The IK string is forwarded by value under the "ue" spelling, and the caller's string is not
    ''' altered.
    ''' </summary>
    Public Sub IKSchlüsselSofortAbholen(ByVal sIK As String) Implements ITrustCenter.IKSchlüsselSofortAbholen
        Static Dim sParamNamen() As String = {"sIK"}
        Try
            CheckRef().prc_vs("IKSchluesselSofortAbholen", sParamNamen, sIK)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' vDateiInhalt must hold a Byte array or be Nothing. Any other array type makes the CType
    ''' throw InvalidCastException, which is not a PCSVBException, so it reaches the caller without
    ''' being mapped to a COMException.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array) Implements ITrustCenter.ZertifikatSchlüsselAusDateiEinlesen
        Static Dim sParamNamen() As String = {"vDateiInhalt"}
        Try
            Dim abDateiInhalt As Byte() = CType(vDateiInhalt, Byte())
            ' The byte array goes ByRef, so the helper may replace it. The next line copies
            ' whatever ends up in abDateiInhalt back into the caller's vDateiInhalt.
            CheckRef().prc_ray("ZertifikatSchluesselAusDateiEinlesen", sParamNamen, abDateiInhalt)
            vDateiInhalt = abDateiInhalt
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the session id string. The class keeps no copy of it, so every later call relies on
    ''' whatever state CheckRef() returns.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements ITrustCenter.OpenObject
        Static Dim sParamNamen() As String = {"sSessionId"}
        Try
            CheckRef().prc_vs("OpenObject", sParamNamen, sSessionId)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Forwarded with no arguments. Nothing is cleared locally, because this class holds no state.
    ''' </summary>
    Public Sub CloseObject() Implements ITrustCenter.CloseObject
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("CloseObject", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments default to Nothing and are forwarded even when omitted, so the remote
    ''' call always receives three values. bNoReadFirst is typed Object rather than Boolean, which
    ''' allows it to remain Nothing.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, _
                             Optional ByVal sSortedBy As Object = Nothing, _
                             Optional ByVal bNoReadFirst As Object = Nothing) Implements ITrustCenter.OpenRecordSet
        Static Dim sParamNamen() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            CheckRef().prc_vvvvvv("OpenRecordSet", sParamNamen, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Forwarded with no arguments. Nothing is cleared locally, because this class holds no state.
    ''' </summary>
    Public Sub CloseRecordSet() Implements ITrustCenter.CloseRecordSet
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("CloseRecordSet", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' A parameterised property, so both accessors take sFelder.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements ITrustCenter.RecordSet
        Set(ByVal Value As Object)
            Static Dim sParamNamen() As String = {"sFelder", "value"}
            Try
                ' The setter sends sFelder followed by the new value as "put_RecordSet".
                CheckRef().prc_vvvv("put_RecordSet", sParamNamen, sFelder, Value)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Set
        Get
            Static Dim sParamNamen() As String = {"sFelder"}
            Try
                ' The getter sends sFelder alone as "get_RecordSet" and returns the result
                ' unconverted.
                Return CheckRef().fnv_vv("get_RecordSet", sParamNamen, sFelder)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Forwards the optional sFelder, which is Nothing when omitted, and returns the remote result
    ''' as an untyped Object.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ITrustCenter.Objekt
        Static Dim sParamNamen() As String = {"sFelder"}
        Try
            Return CheckRef().fnv_vv("Objekt", sParamNamen, sFelder)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' The list is fetched again on every read of the property, and nothing is cached here.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements ITrustCenter.Liste
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnv_("get_Liste", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the call can replace the field name the caller passed in. Where
    ''' goes by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ITrustCenter.FeldLesen
        Static Dim sParamNamen() As String = {"Feld", "Where"}
        Try
            Return CheckRef().fnv_rsvs("FeldLesen", sParamNamen, Feld, Where)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Has the same shape as RecordSetLesen below, and the two differ only in the remote method
    ''' name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ITrustCenter.FelderLesen
        Static Dim sParamNamen() As String = {"Felder", "Where"}
        Try
            Return CheckRef().fnv_vvvs("FelderLesen", sParamNamen, Felder, Where)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Forwards Felder and Where by value and returns the remote result unconverted.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ITrustCenter.RecordSetLesen
        Static Dim sParamNamen() As String = {"Felder", "Where"}
        Try
            Return CheckRef().fnv_vvvs("RecordSetLesen", sParamNamen, Felder, Where)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Read/write. The getter reads the position as an Integer, and the setter sends the new
    ''' position as its single "value" argument.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements ITrustCenter.AbsolutePosition
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnl_("get_AbsolutePosition", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static Dim sParamNamen() As String = {"value"}
            Try
                ' A Value of 0 or below is still forwarded, and this class applies no range check.
                CheckRef().prc_vl("put_AbsolutePosition", sParamNamen, Value)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read from the remote side on every access and never cached, so each loop test such as Do
    ''' Until tc.EOF costs one forwarded call.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements ITrustCenter.EOF
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnb_("get_EOF", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fetched anew each time, so a count taken before AddNew or Delete is not updated here.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements ITrustCenter.RowCount
        Get
            Static Dim sParamNamen() As String = {}
            Try
                Return CheckRef().fnl_("get_RowCount", sParamNamen)
            Catch ex As PCSVBException
                Dim e As PCSVBException = CType(ex, PCSVBException)
                Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the remote Integer result directly, with no arguments sent.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements ITrustCenter.NummerZiehen
        Static Dim sParamNamen() As String = {}
        Try
            Return CheckRef().fnl_("NummerZiehen", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Function

    ''' <summary>
    ''' Forwarded with no arguments.
    ''' </summary>
    Public Sub Edit() Implements ITrustCenter.Edit
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("Edit", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and is sent as Nothing when omitted, so the remote side always receives
    ''' one argument.
    ''' </summary>
    Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements ITrustCenter.AddNew
        Static Dim sParamNamen() As String = {"Nummer"}
        Try
            CheckRef().prc_vv("AddNew", sParamNamen, Nummer)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Forwarded with no arguments.
    ''' </summary>
    Public Sub Update() Implements ITrustCenter.Update
        Static Dim sParamNamen() As String = {}
        Try
            CheckRef().prc_("Update", sParamNamen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and is sent as Nothing when omitted.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements ITrustCenter.Delete
        Static Dim sParamNamen() As String = {"Nummer"}
        Try
            CheckRef().prc_vv("Delete", sParamNamen, Nummer)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is an Integer, so it is always sent, even when it is 0. KennungLesen stays Nothing
    ''' when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ITrustCenter.Move
        Static Dim sParamNamen() As String = {"nZeilen", "KennungLesen"}
        Try
            CheckRef().prc_vlvv("Move", sParamNamen, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape, in which a single optional
    ''' KennungLesen is forwarded under the method's own name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ITrustCenter.MoveFirst
        Static Dim sParamNamen() As String = {"KennungLesen"}
        Try
            CheckRef().prc_vv("MoveFirst", sParamNamen, KennungLesen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ITrustCenter.MoveLast
        Static Dim sParamNamen() As String = {"KennungLesen"}
        Try
            CheckRef().prc_vv("MoveLast", sParamNamen, KennungLesen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ITrustCenter.MoveNext
        Static Dim sParamNamen() As String = {"KennungLesen"}
        Try
            CheckRef().prc_vv("MoveNext", sParamNamen, KennungLesen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ITrustCenter.MovePrevious
        Static Dim sParamNamen() As String = {"KennungLesen"}
        Try
            CheckRef().prc_vv("MovePrevious", sParamNamen, KennungLesen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is forwarded as an Integer, with no local check on its value.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements ITrustCenter.Requery
        Static Dim sParamNamen() As String = {"nZeilen"}
        Try
            CheckRef().prc_vl("Requery", sParamNamen, nZeilen)
        Catch ex As PCSVBException
            Dim e As PCSVBException = CType(ex, PCSVBException)
            Throw New System.Runtime.InteropServices.COMException(e.p_description, CInt(-2146828288 + e.number))
        End Try
    End Sub

    ''' <summary>
    ''' Adds nothing to PCSObject beyond the Implements clause, so COM clients reach the base
    ''' property through ITrustCenter.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ITrustCenter.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to PCSObject for the same reason as StringRef, which is to expose the base property
    ''' on ITrustCenter.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements ITrustCenter.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' A typed snapshot of one entry for .NET callers, hidden from COM. The fields mirror the
    ''' TrustCenterLesen parameters in order. The Object-typed ones (Daueraufträge, Zertifikat,
    ''' Bindungen, ResponderLogin and Kommunikation) keep the raw remote value, because RecordLesen
    ''' copies them without conversion.
    ''' </summary>
    <Serializable()> _
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Structure Record
        Public Nummer As Integer
        Public Kennung As String
        Public Name As String
        Public Straße As String
        Public PLZ As String
        Public Ort As String
        Public Telefon As String
        Public Hinweis As String
        Public AnsprechPartner As String
        Public AnsprechpartnerDirektruf As String
        Public AnsprechpartnerTelefon As String
        Public AnsprechpartnerFax As String
        Public AnsprechpartnerVertreter As String
        ''' <summary>
        ''' AnzahlKontakte is filled through Convert.ToInt32, so a missing value arrives as 0.
        ''' </summary>
        Public AnzahlKontakte As Integer
        Public ZeitberechnungFehler As String
        Public FehlerService As Integer
        Public SecurityTyp As String
        Public AktivesAbholen As Boolean
        ''' <summary>
        ''' Daueraufträge is stored as whatever object the remote call returned, so its type depends
        ''' on that call.
        ''' </summary>
        Public Daueraufträge As Object
        Public Zertifikat As Object
        Public Bindungen As Object
        Public ResponderLogin As Object
        Public ZertifikatZeichencode As Integer
        Public ZertifikatSatzendeKennung As String
        ''' <summary>
        ''' HinweisText is an Integer, and RecordLesen fills it with Convert.ToInt32, so a
        ''' non-numeric string from the remote side throws FormatException.
        ''' </summary>
        Public HinweisText As Integer
        Public EmailSchluesselantrag As String
        Public Kommunikation As Object
    End Structure

    ''' <summary>
    ''' Builds a Record by calling TrustCenterLesen with one local variable per field and converting
    ''' each value with System.Convert.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' These locals start as Nothing. Any that the remote call leaves untouched convert to 0 or
        ' False below.
        Dim vNummer As Object
        Dim vKennung As Object
        Dim vName As Object
        Dim vStraße As Object
        Dim vPLZ As Object
        Dim vOrt As Object
        Dim vTelefon As Object
        Dim vHinweis As Object
        Dim vAnsprechPartner As Object
        Dim vAnsprechpartnerDirektruf As Object
        Dim vAnsprechpartnerTelefon As Object
        Dim vAnsprechpartnerFax As Object
        Dim vAnsprechpartnerVertreter As Object
        Dim vAnzahlKontakte As Object
        Dim vZeitberechnungFehler As Object
        Dim vFehlerService As Object
        Dim vSecurityTyp As Object
        Dim vAktivesAbholen As Object
        Dim vDaueraufträge As Object
        Dim vZertifikat As Object
        Dim vBindungen As Object
        Dim vResponderLogin As Object
        Dim vZertifikatZeichencode As Object
        Dim vZertifikatSatzendeKennung As Object
        Dim vHinweisText As Object
        Dim vEmailSchluesselantrag As Object
        Dim vKommunikation As Object

        ' Passing locals to the ByRef parameters is what lets the read values land here. Omitting
        ' an argument would leave that field at its default in the Record.
        TrustCenterLesen( _
                        vNummer, _
                        vKennung, _
                        vName, _
                        vStraße, _
                        vPLZ, _
                        vOrt, _
                        vTelefon, _
                        vHinweis, _
                        vAnsprechPartner, _
                        vAnsprechpartnerDirektruf, _
                        vAnsprechpartnerTelefon, _
                        vAnsprechpartnerFax, _
                        vAnsprechpartnerVertreter, _
                        vAnzahlKontakte, _
                        vZeitberechnungFehler, _
                        vFehlerService, _
                        vSecurityTyp, _
                        vAktivesAbholen, _
                        vDaueraufträge, _
                        vZertifikat, _
                        vBindungen, _
                        vResponderLogin, _
                        vZertifikatZeichencode, _
                        vZertifikatSatzendeKennung, _
                        vHinweisText, _
                        vEmailSchluesselantrag, _
                        vKommunikation _
                    )
        ' Convert.ToInt32 accepts numeric types and numeric strings, and it rounds a Double to
        ' even, so 2.5 gives 2 and 3.5 gives 4. A DBNull throws InvalidCastException. The five
        ' Object fields are copied as they are.
        Return New Record With { _
            .Nummer = Convert.ToInt32(vNummer), _
            .Kennung = Convert.ToString(vKennung), _
            .Name = Convert.ToString(vName), _
            .Straße = Convert.ToString(vStraße), _
            .PLZ = Convert.ToString(vPLZ), _
            .Ort = Convert.ToString(vOrt), _
            .Telefon = Convert.ToString(vTelefon), _
            .Hinweis = Convert.ToString(vHinweis), _
            .AnsprechPartner = Convert.ToString(vAnsprechPartner), _
            .AnsprechpartnerDirektruf = Convert.ToString(vAnsprechpartnerDirektruf), _
            .AnsprechpartnerTelefon = Convert.ToString(vAnsprechpartnerTelefon), _
            .AnsprechpartnerFax = Convert.ToString(vAnsprechpartnerFax), _
            .AnsprechpartnerVertreter = Convert.ToString(vAnsprechpartnerVertreter), _
            .AnzahlKontakte = Convert.ToInt32(vAnzahlKontakte), _
            .ZeitberechnungFehler = Convert.ToString(vZeitberechnungFehler), _
            .FehlerService = Convert.ToInt32(vFehlerService), _
            .SecurityTyp = Convert.ToString(vSecurityTyp), _
            .AktivesAbholen = Convert.ToBoolean(vAktivesAbholen), _
            .Daueraufträge = vDaueraufträge, _
            .Zertifikat = vZertifikat, _
            .Bindungen = vBindungen, _
            .ResponderLogin = vResponderLogin, _
            .ZertifikatZeichencode = Convert.ToInt32(vZertifikatZeichencode), _
            .ZertifikatSatzendeKennung = Convert.ToString(vZertifikatSatzendeKennung), _
            .HinweisText = Convert.ToInt32(vHinweisText), _
            .EmailSchluesselantrag = Convert.ToString(vEmailSchluesselantrag), _
            .Kommunikation = vKommunikation _
        }
    End Function

    ''' <summary>
    ''' Writes every field of r except Zertifikat and Bindungen, which TrustCenterSchreiben has no
    ''' parameters for. It returns Nummer as it stands after the call.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' The Object local receives any value handed back through the ByRef Nummer parameter. r is
        ' a ByVal copy, so writing into it could not reach the caller in any case. For example,
        ' with r.Nummer = 0, if the call stores 17 in Nummer, the function returns 17.
        Dim vNummer As Object = r.Nummer
        ' The remaining fields are boxed into the ByVal Object parameters, so an Integer field
        ' such as HinweisText arrives remotely as a number, not text.
        TrustCenterSchreiben( _
            vNummer, _
            r.Kennung, _
            r.Name, _
            r.Straße, _
            r.PLZ, _
            r.Ort, _
            r.Telefon, _
            r.Hinweis, _
            r.AnsprechPartner, _
            r.AnsprechpartnerDirektruf, _
            r.AnsprechpartnerTelefon, _
            r.AnsprechpartnerFax, _
            r.AnsprechpartnerVertreter, _
            r.AnzahlKontakte, _
            r.ZeitberechnungFehler, _
            r.FehlerService, _
            r.SecurityTyp, _
            r.AktivesAbholen, _
            r.Daueraufträge, _
            r.ResponderLogin, _
            r.ZertifikatZeichencode, _
            r.ZertifikatSatzendeKennung, _
            r.HinweisText, _
            r.EmailSchluesselantrag, _
            r.Kommunikation _
        )
        ' Converts the boxed value back to Integer. If the call left it unchanged, the original
        ' r.Nummer is returned.
        Return Convert.ToInt32(vNummer)
    End Function
End Class
