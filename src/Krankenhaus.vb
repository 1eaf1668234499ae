' Exposes a record object to COM clients as a thin proxy. Each member that does work makes one
' call through ClntOrbHelper, passing the reference from CheckRef, an operation name, a list of
' parameter names and the arguments, and returns whatever comes back. Apart from the cached
' parameter-name arrays, no data is kept in this class; the only other state it touches is the
' inherited StringRef and NoDestroy. Each of those calls turns a PCSVBException into a
' COMException whose code is the exception number offset by a fixed base. RecordLesen and
' RecordSchreiben are hidden from COM and wrap the fifty-value read and the forty-eight-value
' write in the nested Record structure.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None no class interface is generated, so COM clients see the members
''' that IKrankenhaus declares, with IKrankenhaus named as the default interface. The Guid fixes the
''' class identifier, and the ProgId is the name under which COM clients create the class.
''' </summary>
<ComVisible(True)>
<Guid("B4C46206-FD5E-5B55-8550-508FD24D70A8")>
<ProgId("PriteRia.Krankenhaus")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IKrankenhaus))>
Public NotInheritable Class Krankenhaus
    Inherits IXRORIOObject
    Implements IKrankenhaus

    ''' <summary>
    ''' Type identifier returned by getId; it is a constant, so every instance reports the same
    ''' value.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/Krankenhaus:1.0"
    ''' <summary>
    ''' Name reported through the ClassName override.
    ''' </summary>
    Private Const _sClassName As String = "Krankenhaus"

    ''' <summary>
    ''' Returns sTypeId directly; it makes no call through ClntOrbHelper and so never raises the
    ''' COMException used elsewhere in this class.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Supplies the class name constant to IXRORIOObject; like getId it is answered locally without
    ''' a remote call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Sends isStruktur as the only argument and returns the reply unchanged as Object. The
    ''' parameter has no type, so any value may be passed, and an omitted argument is sent as
    ''' Nothing.
    ''' </summary>
    Public Function Export(Optional isStruktur = Nothing) As Object Implements IKrankenhaus.Export
        Const cFuncName As String = "Export"

        ' Static locals in an instance method are kept per instance, so this name list is built on
        ' the first call and reused afterwards. The order of the names must match the order of the
        ' arguments passed to the helper.
        Static asParamNames() As String = {"isStruktur"}
        Try
            ' Assigning to the function name sets the return value; if the helper throws, the
            ' Catch runs and no value is returned.
            Export = ClntOrbHelper.fnv_vv(CheckRef, cFuncName, asParamNames, isStruktur)
        Catch e As PCSVBException
            ' The PCSVBException is rethrown as a COMException so COM callers get an error code:
            ' the exception number is added to -2146828288, so number 5 gives -2146828283.
            ' Exceptions of any other type are not caught here and pass through unchanged.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' vVorgabe has neither ByVal nor ByRef, so it is passed ByVal. Both arguments travel as
    ''' Object, and vDummy is still sent as the second argument, as Nothing, when the caller leaves
    ''' it out.
    ''' </summary>
    Public Sub Import(vVorgabe, Optional ByVal vDummy = Nothing) Implements IKrankenhaus.Import
        ' The operation name sent is _Import, with a leading underscore, not the method name
        ' Import. Only this string decides what the helper receives.
        Const cFuncName As String = "_Import"

        Static asParamNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' Two arguments go with two names, in the same order as asParamNames.
            ClntOrbHelper.prc_vvvv(CheckRef, cFuncName, asParamNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub


    ''' <summary>
    ''' Takes no arguments and returns the reply as Object. Only the reference and the operation
    ''' name identify the call.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IKrankenhaus.ObjektLeseFelder
        Const cFuncName As String = "ObjektLeseFelder"

        ' The empty name array is still passed, so the name list and the argument list stay in
        ' step at zero entries.
        Static asParamNames() As String = {}

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function
    ''' <summary>
    ''' Same call shape as ObjektLeseFelder, but under its own operation name; nothing in this class
    ''' relates the two replies.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IKrankenhaus.ObjektSchreibFelder
        Const cFuncName As String = "ObjektSchreibFelder"

        Static asParamNames() As String = {}

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function
    ''' <summary>
    ''' Third member of this no-argument family, sent under the name ObjektIdentifikationsFelder.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenhaus.ObjektIdentifikationsFelder
        Const cFuncName As String = "ObjektIdentifikationsFelder"

        Static asParamNames() As String = {}

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function
    ''' <summary>
    ''' Fetches fifty values in one call. Every parameter is ByRef and Optional, so a caller passes
    ''' variables only for the values it wants, and each omitted one is bound to a temporary that
    ''' the caller never sees. RecordLesen passes fifty array elements in this order and converts
    ''' them afterwards.
    ''' </summary>
    Public Sub KrankenhausLesen(Optional ByRef Nummer = Nothing, _
                                                Optional ByRef IK = Nothing, _
                                                Optional ByRef Name = Nothing, _
                                                Optional ByRef Straße = Nothing, _
                                                Optional ByRef PLZ = Nothing, _
                                                Optional ByRef Ort = Nothing, _
                                                Optional ByRef Telefon = Nothing, _
                                                Optional ByRef Hinweis = Nothing, _
                                                Optional ByRef AnsprechPartner = Nothing, _
                                                Optional ByRef AnsprechpartnerDirektruf = Nothing, _
                                                Optional ByRef AnsprechpartnerTelefon = Nothing, _
                                                Optional ByRef AnsprechpartnerFax = Nothing, _
                                                Optional ByRef AnsprechpartnerVertreter = Nothing, _
                                                Optional ByRef NachrichtenFilter = Nothing, _
                                                Optional ByRef KrankenhausgruppeSendenKH = Nothing, _
                                                Optional ByRef KrankenhausGruppeKonfiguration = Nothing, _
                                                Optional ByRef KrankenhausGruppeProtokoll = Nothing, _
                                                Optional ByRef KrankenhausgruppeSendenKK = Nothing, _
                                                Optional ByRef KrankenhausGruppeEmpfang = Nothing, _
                                                Optional ByRef KostenträgerRückmeldung = Nothing, _
                                                Optional ByRef RegelnFachverfahren = Nothing, _
                                                Optional ByRef Verschlüsselung = Nothing, _
                                                Optional ByRef KostenträgerNr = Nothing, _
                                                Optional ByRef Zertifikat = Nothing, _
                                                Optional ByRef Bindungen = Nothing, _
                                                Optional ByRef Typ = Nothing, _
                                                Optional ByRef RegelnInaktiv = Nothing, _
                                                Optional ByRef AnzahlBetten = Nothing, _
                                                Optional ByRef DefaultNotfallText = Nothing, _
                                                Optional ByRef DefaultBNR = Nothing, _
                                                Optional ByRef DefaultFachabteilung = Nothing, _
                                                Optional ByRef QSRegistrierNrBQS = Nothing, _
                                                Optional ByRef QSSchlüssel3DESBQS = Nothing, _
                                                Optional ByRef QSRegistrierNrLQS = Nothing, _
                                                Optional ByRef QSSchlüssel3DESLQS = Nothing, _
                                                Optional ByRef QSFilterSWProdukt = Nothing, _
                                                Optional ByRef QSFilterSWVersion = Nothing, _
                                                Optional ByRef QSFilterSWHersteller = Nothing, _
                                                Optional ByRef QSKISProdukt = Nothing, _
                                                Optional ByRef QSKISHersteller = Nothing, _
                                                Optional ByRef QSVerantwortlicher = Nothing, _
                                                Optional ByRef QSModule = Nothing, _
                                                Optional ByRef ZADNummer = Nothing, _
                                                Optional ByRef HinweisText = Nothing, _
                                                Optional ByRef PKVRegisterNummer = Nothing, _
                                              Optional ByRef IBAN = Nothing, _
                                                Optional ByRef BIC = Nothing, _
                                                Optional ByRef Gekuendigt = Nothing, _
                                                Optional ByRef GekuendigtAb = Nothing, _
                                                Optional ByRef AnsprechpartnerEmail = Nothing)
        Const cFuncName As String = "KrankenhausLesen"

        ' Fifty names, one per parameter, in the same order as the signature and the helper call.
        ' Adding or moving a value means changing the signature, this array, the call and the v
        ' indices in RecordLesen together.
        Static asParamNames() As String = {"Nummer", _
                                                     "IK", _
                                                     "Name", _
                                                     "Straße", _
                                                     "PLZ", _
                                                     "Ort", _
                                                     "Telefon", _
                                                     "Hinweis", _
                                                    "AnsprechPartner", _
                                                     "AnsprechpartnerDirektruf", _
                                                     "AnsprechpartnerTelefon", _
                                                     "AnsprechpartnerFax", _
                                                     "AnsprechpartnerVertreter", _
                                                    "NachrichtenFilter", _
                                                     "KrankenhausgruppeSendenKH", _
                                                     "KrankenhausGruppeKonfiguration", _
                                                     "KrankenhausGruppeProtokoll", _
                                                     "KrankenhausgruppeSendenKK", _
                                                     "KrankenhausGruppeEmpfang", _
                                                     "KostenträgerRückmeldung", _
                                                     "RegelnFachverfahren", _
                                                     "Verschlüsselung", _
                                                    "KostenträgerNr", _
                                                     "Zertifikat", _
                                                     "Bindungen", _
                                                     "Typ", _
                                                     "RegelnInaktiv", _
                                                     "AnzahlBetten", _
                                                     "DefaultNotfallText", _
                                                     "DefaultBNR", _
                                                     "DefaultFachabteilung", _
                                                     "QSRegistrierNrBQS", _
                                                     "QSSchlüssel3DESBQS", _
                                                     "QSRegistrierNrLQS", _
                                                     "QSSchlüssel3DESLQS", _
                                                     "QSFilterSWProdukt", _
                                                     "QSFilterSWVersion", _
                                                     "QSFilterSWHersteller", _
                                                     "QSKISProdukt", _
                                                     "QSKISHersteller", _
                                                     "QSVerantwortlicher", _
                                                     "QSModule", _
                                                     "ZADNummer", _
                                                     "HinweisText", _
                                                     "PKVRegisterNummer", _
                                                     "IBAN", _
                                                     "BIC", _
                                                     "Gekuendigt", _
                                                     "GekuendigtAb", _
                                                     "AnsprechpartnerEmail"}

        Try
            ' The arguments are this method's own ByRef parameters, so whatever the helper stores
            ' into them reaches the caller's variables. The argument order here is what the index
            ' positions in RecordLesen rely on.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, cFuncName, asParamNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, NachrichtenFilter, KrankenhausgruppeSendenKH, KrankenhausGruppeKonfiguration, KrankenhausGruppeProtokoll, KrankenhausgruppeSendenKK, KrankenhausGruppeEmpfang, KostenträgerRückmeldung, RegelnFachverfahren, Verschlüsselung, KostenträgerNr, Zertifikat, Bindungen, Typ, RegelnInaktiv, AnzahlBetten, DefaultNotfallText, DefaultBNR, DefaultFachabteilung, QSRegistrierNrBQS, QSSchlüssel3DESBQS, QSRegistrierNrLQS, QSSchlüssel3DESLQS, QSFilterSWProdukt, QSFilterSWVersion, QSFilterSWHersteller, QSKISProdukt, QSKISHersteller, QSVerantwortlicher, QSModule, ZADNummer, HinweisText, PKVRegisterNummer, IBAN, BIC, Gekuendigt, GekuendigtAb, AnsprechpartnerEmail)



        Catch e As PCSVBException
            ' No conversion happens on this path; RecordLesen does its typed conversions only
            ' after this call has returned without an exception.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Reads four values into ByRef arguments in the order of asParamNames. Each one is Optional,
    ''' so a caller may pass variables for only some of them.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt = Nothing, Optional ByRef BenutzerHinzugefügt = Nothing, Optional ByRef ZeitModifiziert = Nothing, Optional ByRef BenutzerModifiziert = Nothing) Implements IKrankenhaus.ModifikationsNachweisLesen
        Const cFuncName As String = "ModifikationsNachweisLesen"

        ' Four names for the four arguments below, kept in the same order.
        Static asParamNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, cFuncName, asParamNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a record. Only Nummer is ByRef and the other forty-seven parameters are ByVal, so
    ''' Nummer is the only argument through which a value can come back to the caller. Zertifikat
    ''' and Bindungen, which KrankenhausLesen returns, have no parameter here and cannot be written
    ''' through this method.
    ''' </summary>
    Public Sub KrankenhausSchreiben(Optional ByRef Nummer = Nothing, Optional ByVal IK = Nothing, Optional ByVal Name = Nothing, Optional ByVal Straße = Nothing, Optional ByVal PLZ = Nothing, Optional ByVal Ort = Nothing, _
                                            Optional ByVal Telefon = Nothing, Optional ByVal Hinweis = Nothing, Optional ByVal AnsprechPartner = Nothing, Optional ByVal AnsprechpartnerDirektruf = Nothing, Optional ByVal AnsprechpartnerTelefon = Nothing, Optional ByVal AnsprechpartnerFax = Nothing, Optional ByVal AnsprechpartnerVertreter = Nothing, _
                                            Optional ByVal NachrichtenFilter = Nothing, Optional ByVal KrankenhausgruppeSendenKH = Nothing, Optional ByVal KrankenhausGruppeKonfiguration = Nothing, Optional ByVal KrankenhausGruppeProtokoll = Nothing, Optional ByVal KrankenhausgruppeSendenKK = Nothing, Optional ByVal KrankenhausGruppeEmpfang = Nothing, _
                                            Optional ByVal KostenträgerRückmeldung = Nothing, Optional ByVal RegelnFachverfahren = Nothing, Optional ByVal Verschlüsselung = Nothing, Optional ByVal KostenträgerNr = Nothing, Optional ByVal Typ = Nothing, Optional ByVal RegelnInaktiv = Nothing, _
                                            Optional ByVal AnzahlBetten = Nothing, Optional ByVal DefaultNotfallText = Nothing, Optional ByVal DefaultBNR = Nothing, Optional ByVal DefaultFachabteilung = Nothing, Optional ByVal QSRegistrierNrBQS = Nothing, Optional ByVal QSSchlüssel3DESBQS = Nothing, Optional ByVal QSRegistrierNrLQS = Nothing, _
                                            Optional ByVal QSSchlüssel3DESLQS = Nothing, Optional ByVal QSFilterSWProdukt = Nothing, Optional ByVal QSFilterSWVersion = Nothing, Optional ByVal QSFilterSWHersteller = Nothing, Optional ByVal QSKISProdukt = Nothing, Optional ByVal QSKISHersteller = Nothing, Optional ByVal QSVerantwortlicher = Nothing, _
                                            Optional ByVal QSModule = Nothing, Optional ByVal ZADNummer = Nothing, Optional ByVal HinweisText = Nothing, Optional ByVal PKVRegisterNummer = Nothing, Optional ByVal IBAN = Nothing, Optional ByVal BIC = Nothing, Optional ByVal Gekuendigt = Nothing, Optional ByVal GekuendigtAb = Nothing, Optional ByVal AnsprechpartnerEmail = Nothing)
        Const cFuncName As String = "KrankenhausSchreiben"

        ' Forty-eight names matching the parameters one to one. Here Typ directly follows
        ' KostenträgerNr, while the read list has Zertifikat and Bindungen between them, so
        ' positions in the two lists do not line up after KostenträgerNr.
        Static asParamNames() As String = {"Nummer", _
                                                     "IK", _
                                                     "Name", _
                                                     "Straße", _
                                                     "PLZ", _
                                                     "Ort", _
                                                     "Telefon", _
                                                     "Hinweis", _
                                                     "AnsprechPartner", _
                                                     "AnsprechpartnerDirektruf", _
                                                     "AnsprechpartnerTelefon", _
                                                     "AnsprechpartnerFax", _
                                                     "AnsprechpartnerVertreter", _
                                                     "NachrichtenFilter", _
                                                     "KrankenhausgruppeSendenKH", _
                                                     "KrankenhausGruppeKonfiguration", _
                                                     "KrankenhausGruppeProtokoll", _
                                                     "KrankenhausgruppeSendenKK", _
                                                     "KrankenhausGruppeEmpfang", _
                                                     "KostenträgerRückmeldung", _
                                                     "RegelnFachverfahren", _
                                                     "Verschlüsselung", _
                                                     "KostenträgerNr", _
                                                     "Typ", _
                                                     "RegelnInaktiv", _
                                                     "AnzahlBetten", _
                                                     "DefaultNotfallText", _
                                                     "DefaultBNR", _
                                                     "DefaultFachabteilung", _
                                                     "QSRegistrierNrBQS", _
                                                     "QSSchlüssel3DESBQS", _
                                                     "QSRegistrierNrLQS", _
                                                     "QSSchlüssel3DESLQS", _
                                                     "QSFilterSWProdukt", _
                                                     "QSFilterSWVersion", _
                                                     "QSFilterSWHersteller", _
                                                     "QSKISProdukt", _
                                                     "QSKISHersteller", _
                                                     "QSVerantwortlicher", _
                                                     "QSModule", _
                                                     "ZADNummer", _
                                                     "HinweisText", _
                                                     "PKVRegisterNummer", _
                                                     "IBAN", _
                                                     "BIC", _
                                                     "Gekuendigt", _
                                                     "GekuendigtAb", _
                                                     "AnsprechpartnerEmail"}

        Try
            ' The argument order follows asParamNames. RecordSchreiben supplies the Record fields
            ' in this order, with a boxed Nummer in the ByRef slot.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, cFuncName, asParamNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, NachrichtenFilter, KrankenhausgruppeSendenKH, KrankenhausGruppeKonfiguration, KrankenhausGruppeProtokoll, KrankenhausgruppeSendenKK, KrankenhausGruppeEmpfang, KostenträgerRückmeldung, RegelnFachverfahren, Verschlüsselung, KostenträgerNr, Typ, RegelnInaktiv, AnzahlBetten, DefaultNotfallText, DefaultBNR, DefaultFachabteilung, QSRegistrierNrBQS, QSSchlüssel3DESBQS, QSRegistrierNrLQS, QSSchlüssel3DESLQS, QSFilterSWProdukt, QSFilterSWVersion, QSFilterSWHersteller, QSKISProdukt, QSKISHersteller, QSVerantwortlicher, QSModule, ZADNummer, HinweisText, PKVRegisterNummer, IBAN, BIC, Gekuendigt, GekuendigtAb, AnsprechpartnerEmail)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only Integer fetched through get_Nummer. Nothing is cached, so each read makes a new
    ''' call.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IKrankenhaus.Nummer
        Get
            Const cFuncName As String = "get_Nummer"

            Static asParamNames() As String = {}

            Try
                ' The reply, taken as an Integer, is assigned to the property name, which makes it
                ' the getter's result.
                Nummer = ClntOrbHelper.fnl_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Default property, so obj("Name") in VB reaches this member; it implements IKrankenhaus.Item
    ''' although it is called Feld here. The field name is sent first on both reads and writes.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKrankenhaus.Item
        Get
            ' Reads are sent under get_Feld, not under the property name.
            Const cFuncName As String = "get_Feld"

            Static asParamNames() As String = {"sFeldName"}

            Try
                ' Only the field name is sent, and the value comes back as Object.
                Feld = ClntOrbHelper.fnv_vs(CheckRef, cFuncName, asParamNames, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As Object)
            ' Writes are sent under put_Feld, with the new value after the field name from the
            ' property index.
            Const cFuncName As String = "put_Feld"

            ' The value travels under the name value, matching the setter's argument.
            Static asParamNames() As String = {"sFeldName", "value"}

            Try
                ' The field name and the new value are forwarded as they are; no check of either
                ' is made in this class.
                ClntOrbHelper.prc_vsvv(CheckRef, cFuncName, asParamNames, sFeldName, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Fetched anew on each access through get_ObjektKennung and returned as an untyped Object.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IKrankenhaus.ObjektKennung
        Get
            Const cFuncName As String = "get_ObjektKennung"

            Static asParamNames() As String = {}

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Unlike the neighbouring getters, this one returns a String, so the reply is taken as a
    ''' string rather than as an Object.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IKrankenhaus.ObjektEintrag
        Get
            Const cFuncName As String = "get_ObjektEintrag"

            Static asParamNames() As String = {}

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Object fetched through get_ObjektKriterien on each access.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IKrankenhaus.ObjektKriterien
        Get
            Const cFuncName As String = "get_ObjektKriterien"

            Static asParamNames() As String = {}

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' sFelder is untyped and optional; when it is omitted, Nothing is sent as the field selection,
    ''' and the reply comes back as Object.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder = Nothing) As Object Implements IKrankenhaus.RecordSetAusgabe
        Const cFuncName As String = "RecordSetAusgabe"

        Static asParamNames() As String = {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, cFuncName, asParamNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' The method name contains ü, but the operation name sent is spelled with ue. Renaming the
    ''' method leaves what is sent unchanged.
    ''' </summary>
    Public Sub SchlüsselAbholen() Implements IKrankenhaus.SchlüsselAbholen
        Const cFuncName As String = "SchluesselAbholen"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' As with SchlüsselAbholen, the string sent spells the umlaut as ue.
    ''' </summary>
    Public Sub SchlüsselBeantragen() Implements IKrankenhaus.SchlüsselBeantragen
        Const cFuncName As String = "SchluesselBeantragen"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Here both umlauts are spelled out in the operation name, ü as ue and Ü as Ue.
    ''' </summary>
    Public Sub CoCoNetSchlüsselÜbernehmen() Implements IKrankenhaus.CoCoNetSchlüsselÜbernehmen
        Const cFuncName As String = "CoCoNetSchluesselUebernehmen"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' vDateiInhalt is a ByRef Array and the only array-typed argument in the class; it is handed
    ''' to the helper as is.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array) Implements IKrankenhaus.ZertifikatSchlüsselAusDateiEinlesen
        ' The umlaut in the method name is spelled ue in the operation name sent.
        Const cFuncName As String = "ZertifikatSchluesselAusDateiEinlesen"

        Static asParamNames() As String = {"vDateiInhalt"}

        Try
            ClntOrbHelper.prc_ray(CheckRef, cFuncName, asParamNames, vDateiInhalt)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the session identifier as a String; it is the only argument of this call.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKrankenhaus.OpenObject
        Const cFuncName As String = "OpenObject"

        Static asParamNames() As String = {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(CheckRef, cFuncName, asParamNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and returns nothing; any state it changes lives outside this class.
    ''' </summary>
    Public Sub CloseObject() Implements IKrankenhaus.CloseObject
        Const cFuncName As String = "CloseObject"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and untyped, so an omitted one is sent as Nothing. They
    ''' reach the helper under the names sWhere, sSortedBy and bNoReadFirst, in that order.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements IKrankenhaus.OpenRecordSet
        Const cFuncName As String = "OpenRecordSet"

        Static asParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, cFuncName, asParamNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try


    End Sub

    Public Sub CloseRecordSet() Implements IKrankenhaus.CloseRecordSet
        Const cFuncName As String = "CloseRecordSet"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Parameterised property in which both accessors take sFelder. The Set accessor comes before
    ''' Get, which VB allows.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object Implements IKrankenhaus.RecordSet
        Set(ByVal Value As Object)
            Const cFuncName As String = "put_RecordSet"

            ' The setter sends two names, the selection and then the new value.
            Static asParamNames() As String = {"sFelder", "value"}

            Try
                ClntOrbHelper.prc_vvvv(CheckRef, cFuncName, asParamNames, sFelder, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
        Get
            Const cFuncName As String = "get_RecordSet"

            ' The getter sends only sFelder, so its name list has one entry where the setter's has
            ' two.
            Static asParamNames() As String = {"sFelder"}

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, cFuncName, asParamNames, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe and the RecordSet getter: one optional untyped field
    ''' selection goes in and one Object comes out.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder = Nothing) As Object Implements IKrankenhaus.Objekt
        Const cFuncName As String = "Objekt"

        Static asParamNames() As String = {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, cFuncName, asParamNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Read-only; each read of Liste makes a new call through get_Liste.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IKrankenhaus.Liste
        Get
            Const cFuncName As String = "get_Liste"

            Static asParamNames() As String = {}

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is a ByRef String, so the caller's string variable is handed over by reference together
    ''' with the Where text; the result is returned as Object.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenhaus.FeldLesen
        Const cFuncName As String = "FeldLesen"

        Static asParamNames() As String = {"Feld", "Where"}

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, cFuncName, asParamNames, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is an untyped Object and is not checked here. It is sent unchanged together with the
    ''' Where string.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhaus.FelderLesen
        Const cFuncName As String = "FelderLesen"

        Static asParamNames() As String = {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, cFuncName, asParamNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Has the same signature and the same helper call as FelderLesen and differs only in the
    ''' operation name sent.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhaus.RecordSetLesen
        Const cFuncName As String = "RecordSetLesen"

        Static asParamNames() As String = {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, cFuncName, asParamNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Readable and writable Integer. No range check is made here, so zero or negative values reach
    ''' the remote side unchanged.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IKrankenhaus.AbsolutePosition
        Get
            Const cFuncName As String = "get_AbsolutePosition"

            Static asParamNames() As String = {}

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            ' Writes go out as put_AbsolutePosition, with the new value as the only argument.
            Const cFuncName As String = "put_AbsolutePosition"

            Static asParamNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef, cFuncName, asParamNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returns the Boolean produced by the helper. Nothing here tracks the position, so each read
    ''' asks again.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IKrankenhaus.EOF
        Get
            Const cFuncName As String = "get_EOF"

            Static asParamNames() As String = {}

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Integer fetched through get_RowCount; no count is kept locally.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IKrankenhaus.RowCount
        Get
            Const cFuncName As String = "get_RowCount"

            Static asParamNames() As String = {}

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, cFuncName, asParamNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an Integer from the operation NummerZiehen. No local counter is involved, so each
    ''' call makes its own request.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKrankenhaus.NummerZiehen
        Const cFuncName As String = "NummerZiehen"

        Static asParamNames() As String = {}

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Takes no arguments; whatever state it changes is held outside this class.
    ''' </summary>
    Public Sub Edit() Implements IKrankenhaus.Edit
        Const cFuncName As String = "Edit"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and untyped; when it is omitted, Nothing is sent in its place.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer = Nothing) Implements IKrankenhaus.AddNew
        Const cFuncName As String = "AddNew"

        Static asParamNames() As String = {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and returns nothing; an error comes back only as the mapped COMException.
    ''' </summary>
    Public Sub Update() Implements IKrankenhaus.Update
        Const cFuncName As String = "Update"

        Static asParamNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef, cFuncName, asParamNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The parameter Nummer hides the Nummer property inside this method, so the value sent is the
    ''' argument, never the property.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer = Nothing) Implements IKrankenhaus.Delete
        Const cFuncName As String = "Delete"

        Static asParamNames() As String = {"Nummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, Nummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer and KennungLesen an optional Object. Both go out in this
    ''' order, so a negative nZeilen is forwarded without change.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhaus.Move
        Const cFuncName As String = "Move"

        Static asParamNames() As String = {"nZeilen", "KennungLesen"}

        Try
            ClntOrbHelper.prc_vlvv(CheckRef, cFuncName, asParamNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
    ''' KennungLesen argument, sent as Nothing when omitted, under the method's own operation name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements IKrankenhaus.MoveFirst
        Const cFuncName As String = "MoveFirst"

        Static asParamNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements IKrankenhaus.MoveLast
        Const cFuncName As String = "MoveLast"

        Static asParamNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements IKrankenhaus.MoveNext
        Const cFuncName As String = "MoveNext"

        Static asParamNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements IKrankenhaus.MovePrevious
        Const cFuncName As String = "MovePrevious"

        Static asParamNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, cFuncName, asParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the move methods, whose argument is optional, nZeilen is required here and is sent as
    ''' an Integer.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKrankenhaus.Requery
        Const cFuncName As String = "Requery"

        Static asParamNames() As String = {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(CheckRef, cFuncName, asParamNames, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The override lets this class map IKrankenhaus.StringRef onto the base property; both
    ''' accessors defer to IXRORIOObject.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IKrankenhaus.StringRef
        Set(value As String)
            MyBase.StringRef = value
        End Set
        Get
            Return MyBase.StringRef
        End Get
    End Property

    ''' <summary>
    ''' Like StringRef, this override maps IKrankenhaus.NoDestroy onto the base property and passes
    ''' reads and writes to the base unchanged.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IKrankenhaus.NoDestroy
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
        Get
            Return MyBase.NoDestroy
        End Get
    End Property

    ''' <summary>
    ''' Hidden from COM; gives .NET callers the read result as a typed Record instead of fifty
    ''' separate variables.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record

        ' Dim v(49) creates fifty elements, indices 0 through 49, one for each ByRef parameter of
        ' KrankenhausLesen; all of them start as Nothing.
        Dim v(49) As Object

        ' Each array element is passed ByRef, so the values placed into KrankenhausLesen's
        ' parameters land in v. If that call throws, no Record is built.
        KrankenhausLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25), v(26), v(27), v(28), v(29), v(30), v(31), v(32), v(33), v(34), v(35), v(36), v(37), v(38), v(39), v(40), v(41), v(42), v(43), v(44), v(45), v(46), v(47), v(48), v(49))

        ' Positions map to fields by order: v(0) to Nummer, v(24) to Bindungen, v(49) to
        ' AnsprechpartnerEmail. Convert turns Nothing into 0, False or the minimum date. A value
        ' that cannot convert, such as the text abc for AnzahlBetten, or 300 for the Byte
        ' KostenträgerRückmeldung, throws FormatException or OverflowException, and that exception
        ' is not mapped to a COMException. Convert.ToInt32 rounds halves to even, so 2.5 becomes 2
        ' and 3.5 becomes 4. The seven Object fields are copied without conversion.
        Return New Record() With {.Nummer = Convert.ToInt32(v(0)), .IK = Convert.ToString(v(1)), .Name = Convert.ToString(v(2)), .Straße = Convert.ToString(v(3)), .PLZ = Convert.ToString(v(4)), .Ort = Convert.ToString(v(5)), .Telefon = Convert.ToString(v(6)), .Hinweis = Convert.ToString(v(7)), .AnsprechPartner = Convert.ToString(v(8)), .AnsprechpartnerDirektruf = Convert.ToString(v(9)), .AnsprechpartnerTelefon = Convert.ToString(v(10)), .AnsprechpartnerFax = Convert.ToString(v(11)), .AnsprechpartnerVertreter = Convert.ToString(v(12)), .NachrichtenFilter = v(13), .KrankenhausgruppeSendenKH = Convert.ToInt32(v(14)), .KrankenhausGruppeKonfiguration = Convert.ToInt32(v(15)), .KrankenhausGruppeProtokoll = Convert.ToInt32(v(16)), .KrankenhausgruppeSendenKK = Convert.ToInt32(v(17)), .KrankenhausGruppeEmpfang = Convert.ToInt32(v(18)), .KostenträgerRückmeldung = Convert.ToByte(v(19)), .RegelnFachverfahren = Convert.ToString(v(20)), .Verschlüsselung = v(21), .KostenträgerNr = v(22), .Zertifikat = v(23), .Bindungen = v(24), .Typ = Convert.ToString(v(25)), .RegelnInaktiv = v(26), .AnzahlBetten = Convert.ToInt32(v(27)), .DefaultNotfallText = Convert.ToString(v(28)), .DefaultBNR = Convert.ToString(v(29)), .DefaultFachabteilung = Convert.ToString(v(30)), .QSRegistrierNrBQS = Convert.ToString(v(31)), .QSSchlüssel3DESBQS = Convert.ToString(v(32)), .QSRegistrierNrLQS = Convert.ToString(v(33)), .QSSchlüssel3DESLQS = Convert.ToString(v(34)), .QSFilterSWProdukt = Convert.ToString(v(35)), .QSFilterSWVersion = Convert.ToString(v(36)), .QSFilterSWHersteller = Convert.ToString(v(37)), .QSKISProdukt = Convert.ToString(v(38)), .QSKISHersteller = Convert.ToString(v(39)), .QSVerantwortlicher = Convert.ToString(v(40)), .QSModule = v(41), .ZADNummer = Convert.ToString(v(42)), .HinweisText = Convert.ToInt32(v(43)), .PKVRegisterNummer = Convert.ToString(v(44)), .IBAN = Convert.ToString(v(45)), .BIC = Convert.ToString(v(46)), .Gekuendigt = Convert.ToBoolean(v(47)), .GekuendigtAb = Convert.ToDateTime(v(48)), .AnsprechpartnerEmail = Convert.ToString(v(49))}

    End Function

    ''' <summary>
    ''' Hidden from COM; sends a Record through KrankenhausSchreiben and returns the number as it
    ''' stands after the call.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordSchreiben(r As Record) As Integer

        ' Nummer is held in a local Object so that the ByRef Nummer parameter has a variable of
        ' its own type to write into, and the value after the call can be read from v.
        Dim v = CType(r.Nummer, Object)
        ' Zertifikat and Bindungen of the Record are not passed, because KrankenhausSchreiben has
        ' no parameters for them. The other fields go in the order of its parameter list.
        KrankenhausSchreiben(v, r.IK, r.Name, r.Straße, r.PLZ, r.Ort, r.Telefon, r.Hinweis, r.AnsprechPartner, r.AnsprechpartnerDirektruf, r.AnsprechpartnerTelefon, r.AnsprechpartnerFax, r.AnsprechpartnerVertreter, r.NachrichtenFilter, r.KrankenhausgruppeSendenKH, r.KrankenhausGruppeKonfiguration, r.KrankenhausGruppeProtokoll, r.KrankenhausgruppeSendenKK, r.KrankenhausGruppeEmpfang, r.KostenträgerRückmeldung, r.RegelnFachverfahren, r.Verschlüsselung, r.KostenträgerNr, r.Typ, r.RegelnInaktiv, r.AnzahlBetten, r.DefaultNotfallText, r.DefaultBNR, r.DefaultFachabteilung, r.QSRegistrierNrBQS, r.QSSchlüssel3DESBQS, r.QSRegistrierNrLQS, r.QSSchlüssel3DESLQS, r.QSFilterSWProdukt, r.QSFilterSWVersion, r.QSFilterSWHersteller, r.QSKISProdukt, r.QSKISHersteller, r.QSVerantwortlicher, r.QSModule, r.ZADNummer, r.HinweisText, r.PKVRegisterNummer, r.IBAN, r.BIC, r.Gekuendigt, r.GekuendigtAb, r.AnsprechpartnerEmail)

        ' If v still holds the number that was passed in, that number is returned. A Nothing left
        ' in v gives 0, and a value that is not numeric throws from Convert.
        Return Convert.ToInt32(v)


    End Function

    ''' <summary>
    ''' Serializable value type holding one record in typed fields. It is hidden from COM, and
    ''' within this class it is used by RecordLesen and RecordSchreiben.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False), Serializable>
    Public Structure Record
        ''' <summary>
        ''' Filled from v(0) by Convert.ToInt32 and sent as the ByRef Nummer argument when writing.
        ''' </summary>
        Public Nummer As Integer

        Public IK As String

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
        ''' Kept as Object: RecordLesen copies v(13) without conversion, and RecordSchreiben sends
        ''' it back as it is.
        ''' </summary>
        Public NachrichtenFilter As Object

        Public KrankenhausgruppeSendenKH As Integer

        Public KrankenhausGruppeKonfiguration As Integer

        Public KrankenhausGruppeProtokoll As Integer

        Public KrankenhausgruppeSendenKK As Integer

        Public KrankenhausGruppeEmpfang As Integer

        ''' <summary>
        ''' Byte range is 0 to 255; Convert.ToByte in RecordLesen throws OverflowException for a
        ''' read value outside it.
        ''' </summary>
        Public KostenträgerRückmeldung As Byte

        Public RegelnFachverfahren As String

        Public Verschlüsselung As Object

        Public KostenträgerNr As Object

        ''' <summary>
        ''' Filled by RecordLesen but never written, because RecordSchreiben has no slot for it.
        ''' </summary>
        Public Zertifikat As Object

        ''' <summary>
        ''' Like Zertifikat, filled on read from v(24) and left out of every write.
        ''' </summary>
        Public Bindungen As Object

        Public Typ As String

        Public RegelnInaktiv As Object

        ''' <summary>
        ''' Filled by Convert.ToInt32 from v(27), so a fractional reply is rounded to even.
        ''' </summary>
        Public AnzahlBetten As Integer

        Public DefaultNotfallText As String

        Public DefaultBNR As String

        Public DefaultFachabteilung As String

        Public QSRegistrierNrBQS As String

        Public QSSchlüssel3DESBQS As String

        Public QSRegistrierNrLQS As String

        Public QSSchlüssel3DESLQS As String

        Public QSFilterSWProdukt As String

        Public QSFilterSWVersion As String

        Public QSFilterSWHersteller As String

        Public QSKISProdukt As String

        Public QSKISHersteller As String

        Public QSVerantwortlicher As String

        Public QSModule As Object

        Public ZADNummer As String

        ''' <summary>
        ''' Integer; RecordLesen fills it with Convert.ToInt32 from v(43), so a reply that is not
        ''' numeric throws.
        ''' </summary>
        Public HinweisText As Integer

        Public PKVRegisterNummer As String

        Public IBAN As String

        Public BIC As String

        ''' <summary>
        ''' Convert.ToBoolean maps Nothing to False and any nonzero number to True.
        ''' </summary>
        Public Gekuendigt As Boolean

        ''' <summary>
        ''' A Nothing in v(48) becomes DateTime.MinValue through Convert.ToDateTime, and
        ''' RecordSchreiben then sends that date back unchanged.
        ''' </summary>
        Public GekuendigtAb As Date

        Public AnsprechpartnerEmail As String

    End Structure

End Class
