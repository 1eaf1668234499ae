' Client-side COM proxy for a KrankenhausGruppe object: most members hand a call on to
' ClntOrbHelper, passing CheckRef(), an operation name string, a parallel array of parameter names
' and the caller's arguments, and they return whatever the helper yields. A PCSVBException from
' the helper is rethrown as a COMException, so COM and .NET callers see a single error type. The
' members cover single-record reading and writing, record-set navigation (OpenRecordSet, the Move
' calls, EOF, AbsolutePosition, RowCount), edit operations, field access by name and several key
' and certificate operations. Besides the per-instance name arrays, the proxy keeps no data of its
' own, so every read makes a fresh helper call. RecordLesen and RecordSchreiben are .NET-only
' helpers that map the long ByRef argument lists onto the Record structure.
#Region "Imports"

Imports System.Runtime.InteropServices

#End Region

''' -----------------------------------------------------------------------------
''' 
''' <summary>
''' 	Proxy Klasse von KrankenhausGruppe
''' </summary>
''' -----------------------------------------------------------------------------
<ComVisible(True), Guid("EB5802FE-4B96-547A-BF10-AF88D0A5DDEF"), ProgId("PriteRia.KrankenhausGruppe"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKrankenhausGruppe))>
Public NotInheritable Class KrankenhausGruppe
    Inherits PCSObject
    Implements IKrankenhausGruppe

    ''' <summary>
    ''' Constant type id that getId returns; because it is a constant, every instance reports the
    ''' same id whatever CheckRef() currently resolves to.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/KrankenhausGruppe:1.0"
    ''' <summary>
    ''' Short type name returned through the ClassName override, separate from the longer id held in
    ''' sTypeId.
    ''' </summary>
    Private Const _sClassName As String = "KrankenhausGruppe"

    ''' <summary>
    ''' Gibt die Id des Objektes zurück
    ''' </summary>
    ''' <returns>Die ID in der Form "IDL:PCS/Class:1.0"</returns>
    Public Overrides Function getId() As String
        ' Returns the constant directly instead of going through ClntOrbHelper, so this override
        ' makes no helper call and cannot raise the COMException mapping used elsewhere.
        Return sTypeId
    End Function

    ''' <summary>
    ''' Type-Name des Objektes
    ''' </summary>
    ''' <value></value>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Public parameterless constructor; COM clients that create the class through its ProgId need
    ''' one, and all setup is left to PCSObject.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Overloads Function Export(Optional isStruktur As Object = Nothing) As Object Implements IKrankenhausGruppe.Export
        ' A Static local in an instance method is created once per object on the first call and
        ' reused afterwards, so the name array is not reallocated on each call. Its entries must
        ' stay in the same order as the arguments passed to the helper, because the two lists are
        ' paired by position.
        Static sParameter As String() = New String() {"isStruktur"}

        Try
            ' CheckRef() is evaluated as the first argument, before the helper runs. The result is
            ' assigned to the function name, so Export returns it once the Try block completes;
            ' when isStruktur is omitted, Nothing is forwarded.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParameter, isStruktur)

        Catch exc As PCSVBException
            ' Rethrows the helper's PCSVBException as a COMException whose HRESULT is -2146828288
            ' (hex 800A0000) plus exc.number; for number 5 this gives -2146828283 (hex 800A0005).
            ' Only PCSVBException is caught, and any other exception passes through unchanged.
            ' Every forwarding member below uses this same mapping.
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' The operation string is "_Import", with a leading underscore, not "Import". The .NET name
    ''' and the string are independent, so renaming only one of them changes which operation gets
    ''' called.
    ''' </summary>
    Public Overloads Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IKrankenhausGruppe.Import
        Static sParameter As String() = New String() {"vVorgabe", "vDummy"}

        Try
            ' Both arguments are forwarded even when vDummy is omitted; in that case the helper
            ' receives Nothing in the second position, paired with the name "vDummy".
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParameter, vVorgabe, vDummy)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub


    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder share one shape: no
    ''' arguments, an empty name array and an Object result passed straight through from the
    ''' operation of the same name.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IKrankenhausGruppe.ObjektLeseFelder
        Static sParameter As String() = New String() {}

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IKrankenhausGruppe.ObjektSchreibFelder
        Static sParameter As String() = New String() {}

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenhausGruppe.ObjektIdentifikationsFelder
        Static sParameter As String() = New String() {}

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' All 31 parameters are ByRef so the call can hand values back into the caller's variables. If
    ''' an optional ByRef argument is omitted, VB passes a hidden temporary, so whatever lands there
    ''' is discarded. RecordLesen depends on this exact parameter order, from index 0 for Nummer to
    ''' 30 for AnsprechpartnerEmail.
    ''' </summary>
    Public Overloads Sub KrankenhausGruppeLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Straße As Object = Nothing, Optional ByRef PLZ As Object = Nothing, Optional ByRef Ort As Object = Nothing, Optional ByRef Telefon As Object = Nothing, Optional ByRef Hinweis As Object = Nothing, Optional ByRef AnsprechPartner As Object = Nothing, Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, Optional ByRef AnsprechpartnerTelefon As Object = Nothing, Optional ByRef AnsprechpartnerFax As Object = Nothing, Optional ByRef AnsprechpartnerVertreter As Object = Nothing, Optional ByRef KostenträgerRückmeldung As Object = Nothing, Optional ByRef Bindungen As Object = Nothing, Optional ByRef InhausPartner As Object = Nothing, Optional ByRef KommunikationsPartner As Object = Nothing, Optional ByRef IsExternerIP As Object = Nothing, Optional ByRef AufnahmeAbwartenReha As Object = Nothing, Optional ByRef Umsatzsteuernummer As Object = Nothing, Optional ByRef UmsatzsteuerBefreit As Object = Nothing, Optional ByRef SkontoTabelle As Object = Nothing, Optional ByRef Umsatzsteuernummer105 As Object = Nothing, Optional ByRef UmsatzsteuerBefreit105 As Object = Nothing, Optional ByRef SkontoTabelle105 As Object = Nothing, Optional ByRef Umsatzsteuernummer300 As Object = Nothing, Optional ByRef UmsatzsteuerBefreit300 As Object = Nothing, Optional ByRef SkontoTabelle300 As Object = Nothing, Optional ByRef ZADNummer As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef AnsprechpartnerEmail As Object = Nothing) Implements IKrankenhausGruppe.KrankenhausGruppeLesen
        ' Holds 31 names in exactly the order of the parameters and of the argument list below.
        ' Adding or moving a field means changing the signature, this array, the helper arguments,
        ' the interface and RecordLesen's index mapping together.
        Static sParameter As String() = New String() {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "KostenträgerRückmeldung", "Bindungen", "InhausPartner", "KommunikationsPartner", "IsExternerIP", "AufnahmeAbwartenReha", "Umsatzsteuernummer", "UmsatzsteuerBefreit", "SkontoTabelle", "Umsatzsteuernummer105", "UmsatzsteuerBefreit105", "SkontoTabelle105", "Umsatzsteuernummer300", "UmsatzsteuerBefreit300", "SkontoTabelle300", "ZADNummer", "HinweisText", "AnsprechpartnerEmail"}

        Try
            ' The argument list must match sParameter element by element and must suit the chosen
            ' helper overload, which differs with the number and passing mode of the arguments.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "KrankenhausGruppeLesen", sParameter, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, KostenträgerRückmeldung, Bindungen, InhausPartner, KommunikationsPartner, IsExternerIP, AufnahmeAbwartenReha, Umsatzsteuernummer, UmsatzsteuerBefreit, SkontoTabelle, Umsatzsteuernummer105, UmsatzsteuerBefreit105, SkontoTabelle105, Umsatzsteuernummer300, UmsatzsteuerBefreit300, SkontoTabelle300, ZADNummer, HinweisText, AnsprechpartnerEmail)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the four audit values in one call through ByRef parameters. The read-only properties
    ''' ZeitHinzugefügt through BenutzerModifiziert below fetch values of the same names one at a
    ''' time, with one helper call each.
    ''' </summary>
    Public Overloads Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IKrankenhausGruppe.ModifikationsNachweisLesen
        Static sParameter As String() = New String() {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            ' The four names in sParameter pair positionally with the four ByRef arguments here;
            ' reordering one list without the other would mislabel the values.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParameter, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub


    ''' <summary>
    ''' Only Nummer is ByRef, and every other field is ByVal; RecordSchreiben relies on this to read
    ''' Nummer back after the call. The list has 28 entries: Bindungen, InhausPartner and
    ''' KommunikationsPartner, which KrankenhausGruppeLesen returns, are not part of it.
    ''' </summary>
    Public Overloads Sub KrankenhausGruppeSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal IK As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Straße As Object = Nothing, Optional ByVal PLZ As Object = Nothing, Optional ByVal Ort As Object = Nothing, Optional ByVal Telefon As Object = Nothing, Optional ByVal Hinweis As Object = Nothing, Optional ByVal AnsprechPartner As Object = Nothing, Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, Optional ByVal AnsprechpartnerTelefon As Object = Nothing, Optional ByVal AnsprechpartnerFax As Object = Nothing, Optional ByVal AnsprechpartnerVertreter As Object = Nothing, Optional ByVal KostenträgerRückmeldung As Object = Nothing, Optional ByVal IsExternerIP As Object = Nothing, Optional ByVal AufnahmeAbwartenReha As Object = Nothing, Optional ByVal Umsatzsteuernummer As Object = Nothing, Optional ByVal UmsatzsteuerBefreit As Object = Nothing, Optional ByVal SkontoTabelle As Object = Nothing, Optional ByVal Umsatzsteuernummer105 As Object = Nothing, Optional ByVal UmsatzsteuerBefreit105 As Object = Nothing, Optional ByVal SkontoTabelle105 As Object = Nothing, Optional ByVal Umsatzsteuernummer300 As Object = Nothing, Optional ByVal UmsatzsteuerBefreit300 As Object = Nothing, Optional ByVal SkontoTabelle300 As Object = Nothing, Optional ByVal ZADNummer As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal AnsprechpartnerEmail As Object = Nothing) Implements IKrankenhausGruppe.KrankenhausGruppeSchreiben
        ' Holds 28 names parallel to the arguments. Compared with KrankenhausGruppeLesen's array,
        ' the three entries after KostenträgerRückmeldung are absent, so from IsExternerIP onward
        ' the positions are shifted by three between the two arrays (17 there, 14 here).
        Static sParameter As String() = New String() {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "KostenträgerRückmeldung", "IsExternerIP", "AufnahmeAbwartenReha", "Umsatzsteuernummer", "UmsatzsteuerBefreit", "SkontoTabelle", "Umsatzsteuernummer105", "UmsatzsteuerBefreit105", "SkontoTabelle105", "Umsatzsteuernummer300", "UmsatzsteuerBefreit300", "SkontoTabelle300", "ZADNummer", "HinweisText", "AnsprechpartnerEmail"}

        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "KrankenhausGruppeSchreiben", sParameter, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, KostenträgerRückmeldung, IsExternerIP, AufnahmeAbwartenReha, Umsatzsteuernummer, UmsatzsteuerBefreit, SkontoTabelle, Umsatzsteuernummer105, UmsatzsteuerBefreit105, SkontoTabelle105, Umsatzsteuernummer300, UmsatzsteuerBefreit300, SkontoTabelle300, ZADNummer, HinweisText, AnsprechpartnerEmail)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub


    ''' <summary>
    ''' The helper is chosen by result type: Integer members use fnl_, String members use fns_, and
    ''' EOF, the only Boolean property, uses fnb_. Changing a property's declared type means
    ''' switching the helper as well.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IKrankenhausGruppe.Nummer
        Get
            Static sParameter As String() = New String() {}

            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The operation name spells the umlaut as "ue" (get_ZeitHinzugefuegt), while the .NET property
    ''' keeps "ü". The same transliteration appears in BenutzerHinzugefügt and in the Schlüssel and
    ''' Übernehmen operations further down.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IKrankenhausGruppe.ZeitHinzugefügt
        Get
            Static sParameter As String() = New String() {}

            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IKrankenhausGruppe.BenutzerHinzugefügt
        Get
            Static sParameter As String() = New String() {}

            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Nothing is cached in the proxy. Two reads in a row make two separate helper calls, and each
    ''' returns whatever that call yields.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IKrankenhausGruppe.ZeitModifiziert
        Get
            Static sParameter As String() = New String() {}

            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerModifiziert() As String Implements IKrankenhausGruppe.BenutzerModifiziert
        Get
            Static sParameter As String() = New String() {}

            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Ermöglicht einen gezielten Zugriff auf Eigenschaften des Objekts
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKrankenhausGruppe.Feld
        Get
            ' Default property, so VB callers can write obj("Name") instead of obj.Feld("Name").
            ' The field name is forwarded unchanged to get_Feld; the proxy checks neither its
            ' spelling nor whether it exists.
            Static sParameter As String() = New String() {"sFeldName"}

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParameter, sFeldName)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter sends two names, "sFeldName" and then "value", matching the argument
            ' order. The lowercase "value" is the name sent with the call and is independent of
            ' the setter's own Value parameter.
            Static sParameter As String() = New String() {"sFeldName", "value"}

            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParameter, sFeldName, Value)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and take no arguments. Only
    ''' ObjektEintrag is typed String; the other two return the helper's Object unchanged.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IKrankenhausGruppe.ObjektKennung
        Get
            Static sParameter As String() = New String() {}

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements IKrankenhausGruppe.ObjektEintrag
        Get
            Static sParameter As String() = New String() {}

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IKrankenhausGruppe.ObjektKriterien
        Get
            Static sParameter As String() = New String() {}

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and typed Object, so a single name, a list or Nothing can be passed.
    ''' When it is omitted, Nothing is forwarded under the name "sFelder".
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe.RecordSetAusgabe
        Static sParameter As String() = New String() {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParameter, sFelder)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' SchlüsselAbholen, SchlüsselBeantragen and CoCoNetSchlüsselÜbernehmen take no input and
    ''' return nothing. A failure shows up only as a COMException raised through the shared mapping.
    ''' </summary>
    Public Sub SchlüsselAbholen() Implements IKrankenhausGruppe.SchlüsselAbholen
        Static sParameter As String() = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "SchluesselAbholen", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Sub SchlüsselBeantragen() Implements IKrankenhausGruppe.SchlüsselBeantragen
        Static sParameter As String() = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "SchluesselBeantragen", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Sub CoCoNetSchlüsselÜbernehmen() Implements IKrankenhausGruppe.CoCoNetSchlüsselÜbernehmen
        Static sParameter As String() = New String() {}

        Try
            ' The .NET name contains both "ü" and "Ü", and the operation string replaces them with
            ' "ue" and "Ue".
            ClntOrbHelper.prc_(CheckRef(), "CoCoNetSchluesselUebernehmen", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' vDateiInhalt is declared ByRef As Array, and this is the only member that forwards through
    ''' prc_ray. The array reference itself is handed on; no copy is made in this method.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array) Implements IKrankenhausGruppe.ZertifikatSchlüsselAusDateiEinlesen
        Static sParameter As String() = New String() {"vDateiInhalt"}

        Try
            ClntOrbHelper.prc_ray(CheckRef(), "ZertifikatSchluesselAusDateiEinlesen", sParameter, vDateiInhalt)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Öffnet Objekt und liest ersten Datensatz
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKrankenhausGruppe.OpenObject
        ' The session id is the only input. The proxy stores no session id, so it is not sent
        ' again with later calls.
        Static sParameter As String() = New String() {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParameter, sSessionId)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Schließt das Objekt
    ''' </summary>
    Public Sub CloseObject() Implements IKrankenhausGruppe.CloseObject
        ' Like the other parameterless procedures, this passes an empty name array so the helper
        ' receives a name list and a value list of equal length, both zero.
        Static sParameter As String() = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Öffnen und Füllen eines RecordSets
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKrankenhausGruppe.OpenRecordSet
        ' All three arguments are optional Objects and are always forwarded, as Nothing when
        ' omitted. The three names pair with the three values in the order sWhere, sSortedBy,
        ' bNoReadFirst.
        Static sParameter As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParameter, sWhere, sSortedBy, bNoReadFirst)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Schließt das RecordSet
    ''' </summary>
    Public Sub CloseRecordSet() Implements IKrankenhausGruppe.CloseRecordSet
        Static sParameter As String() = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Schreibt und liest ein Feld des RecordSets
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IKrankenhausGruppe.RecordSet
        Set(ByVal Value As Object)
            ' The indexed setter sends sFelder first and then value, while the getter sends only
            ' sFelder. Both accessors take the same index argument, so obj.RecordSet(x) = v and
            ' obj.RecordSet(x) name the same field string.
            Static sParameter As String() = New String() {"sFelder", "value"}

            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParameter, sFelder, Value)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
        Get
            Static sParameter As String() = New String() {"sFelder"}

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParameter, sFelder)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liest die gefüllte Objekt-Liste
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe.Objekt
        ' Objekt takes an optional field selection and calls the operation "Objekt", whereas Liste
        ' below takes none and calls get_Liste. Both return the helper's Object unchanged.
        Static sParameter As String() = New String() {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParameter, sFelder)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' Liest die gefüllte Objekt-Liste
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IKrankenhausGruppe.Liste
        Get
            Static sParameter As String() = New String() {}

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Daten-Feldinhalte lesen
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenhausGruppe.FeldLesen
        ' Unlike Felder in FelderLesen, Feld here is ByRef. Where is a plain String and is
        ' required, so callers must pass a value (an empty string if they have nothing to filter).
        Static sParameter As String() = New String() {"Feld", "Where"}

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParameter, Feld, Where)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' Daten-Feldinhalte lesen
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe.FelderLesen
        ' FelderLesen and RecordSetLesen below have an identical signature and name array; only
        ' the operation string differs.
        Static sParameter As String() = New String() {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParameter, Felder, Where)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' Daten-Feldinhalte lesen
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe.RecordSetLesen
        Static sParameter As String() = New String() {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParameter, Felder, Where)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' Setzt den Positionspfeil auf den angegebenen Datensatz
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IKrankenhausGruppe.AbsolutePosition
        Get
            ' Get and Set are separate operations, get_AbsolutePosition and put_AbsolutePosition.
            ' Nothing here checks the range, so a negative value, or one beyond RowCount, is sent
            ' unchanged.
            Static sParameter As String() = New String() {}

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sParameter As String() = New String() {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParameter, Value)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Flag bestimmt das Ende des RecordSets
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IKrankenhausGruppe.EOF
        Get
            ' Fetched afresh on every access. A loop such as Do Until obj.EOF with obj.MoveNext()
            ' inside costs one helper call per check plus one per move.
            Static sParameter As String() = New String() {}

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Anzahl der Datensätze im RecordSet
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IKrankenhausGruppe.RowCount
        Get
            ' Returns the helper's Integer directly, with no caching, so it reflects whatever
            ' get_RowCount reports at the moment of the call.
            Static sParameter As String() = New String() {}

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Nächste verfügbare KrankenhausGruppeNummer holen
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKrankenhausGruppe.NummerZiehen
        Static sParameter As String() = New String() {}

        Try
            ' Each call is a new helper call with no arguments, and the Integer it yields is
            ' returned as-is. Nothing in the proxy remembers earlier results.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    ''' <summary>
    ''' Einen RecordSet zum Editieren anfordern
    ''' </summary>
    Public Sub Edit() Implements IKrankenhausGruppe.Edit
        Static sParameter As String() = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Einen neuen RecordSet anlegen
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IKrankenhausGruppe.AddNew
        ' nNummer is optional. When it is omitted, Nothing is forwarded, and whether a number is
        ' then assigned is decided by the operation, not by the proxy.
        Static sParameter As String() = New String() {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParameter, nNummer)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Datenänderungen speichern
    ''' </summary>
    Public Sub Update() Implements IKrankenhausGruppe.Update
        Static sParameter As String() = New String() {}

        Try
            ' Takes no arguments; any changes made earlier through Feld, RecordSet or IK are not
            ' resent here, because the proxy holds none of them.
            ClntOrbHelper.prc_(CheckRef(), "Update", sParameter)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Löschen des aktuellen Datensatzes
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IKrankenhausGruppe.Delete
        ' Nummer is optional. If it is omitted, Nothing is forwarded under the name "Nummer", and
        ' the proxy does not fall back to the Nummer property itself.
        Static sParameter As String() = New String() {"Nummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "Delete", sParameter, Nummer)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Positionspfeil um angegebenen Wert verschieben
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe.Move
        ' nZeilen is a signed Integer and is forwarded as-is, so negative values move in the other
        ' direction only if the operation treats them that way. KennungLesen is optional here, as
        ' it is in MoveFirst, MoveLast, MoveNext and MovePrevious.
        Static sParameter As String() = New String() {"nZeilen", "KennungLesen"}

        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParameter, nZeilen, KennungLesen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Positionspfeil auf ersten Datensatz verschieben
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe.MoveFirst
        Static sParameter As String() = New String() {"KennungLesen"}

        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in their operation
            ' string. Each forwards its single optional argument under the name "KennungLesen".
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParameter, KennungLesen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Positionspfeil auf letzten Datensatz verschieben
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe.MoveLast
        Static sParameter As String() = New String() {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParameter, KennungLesen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Positionspfeil auf nächsten Datensatz verschieben
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe.MoveNext
        Static sParameter As String() = New String() {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParameter, KennungLesen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Positionspfeil auf vorherigen Datensatz verschieben
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe.MovePrevious
        Static sParameter As String() = New String() {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParameter, KennungLesen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Daten-Recordset erneut lesen
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKrankenhausGruppe.Requery
        Static sParameter As String() = New String() {"nZeilen"}

        Try
            ' Unlike Move, Requery has no optional second argument, and nZeilen is required.
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParameter, nZeilen)

        Catch exc As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub


    ''' <summary>
    ''' The only named-field property here with a setter. Reading and writing are separate calls
    ''' (get_IK and put_IK), so the value read back is whatever get_IK returns, not a locally stored
    ''' copy.
    ''' </summary>
    Public Property IK() As String Implements IKrankenhausGruppe.IK
        Get
            Static sParameter As String() = New String() {}

            Try
                IK = ClntOrbHelper.fns_(CheckRef(), "get_IK", sParameter)

            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try


        End Get
        Set(ByVal Value As String)
            Static sParameter As String() = New String() {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IK", sParameter, Value)
            Catch exc As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Overrides only to bind the member to IKrankenhausGruppe. Both accessors delegate straight to
    ''' PCSObject, so behavior is entirely the base class's.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IKrankenhausGruppe.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as StringRef: the override exists so COM clients reach the base property
    ''' through the default interface.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IKrankenhausGruppe.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set
            MyBase.NoDestroy = Value
        End Set
    End Property

#Region "Structs"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Proxy Structure für einen Datensatz der KrankenhausGruppe
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    <ComVisible(False), Serializable()>
    Public Structure Record
        ''' <summary>
        ''' Field order mirrors KrankenhausGruppeLesen's parameters one for one, and RecordLesen
        ''' fills the fields by that index.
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
        ''' Typed Byte, so Convert.ToByte in RecordLesen throws OverflowException for any received
        ''' value outside 0 to 255.
        ''' </summary>
        Public KostenträgerRückmeldung As Byte
        ''' <summary>
        ''' Bindungen, InhausPartner and KommunikationsPartner are filled by RecordLesen but never
        ''' sent by RecordSchreiben, because KrankenhausGruppeSchreiben has no parameters for them.
        ''' </summary>
        Public Bindungen As Object
        Public InhausPartner As Integer
        Public KommunikationsPartner As Integer
        Public IsExternerIP As Boolean
        Public AufnahmeAbwartenReha As Boolean
        Public Umsatzsteuernummer As String
        Public UmsatzsteuerBefreit As Boolean
        ''' <summary>
        ''' The SkontoTabelle fields are Object and are copied exactly as received, without any
        ''' conversion in either direction.
        ''' </summary>
        Public SkontoTabelle As Object
        Public Umsatzsteuernummer105 As String
        Public UmsatzsteuerBefreit105 As Boolean
        Public SkontoTabelle105 As Object
        Public Umsatzsteuernummer300 As String
        Public UmsatzsteuerBefreit300 As Boolean
        Public SkontoTabelle300 As Object
        Public ZADNummer As String
        ''' <summary>
        ''' HinweisText is an Integer, unlike the String field Hinweis, and RecordLesen converts it
        ''' with Convert.ToInt32.
        ''' </summary>
        Public HinweisText As Integer
        Public AnsprechpartnerEmail As String
    End Structure
#End Region
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Lesen der Datensätze als Record-Struktur
    ''' </summary>
    ''' <returns>Record</returns>
    ''' -----------------------------------------------------------------------------
    <ComVisible(False)>
    Public Function RecordLesen() As KrankenhausGruppe.Record
        ' Declares 31 elements, indices 0 to 30, one for each ByRef parameter of
        ' KrankenhausGruppeLesen.
        Dim oRec(30) As Object

        ' Array elements are passed ByRef here, so values written back through the parameters land
        ' directly in oRec at the matching index.
        KrankenhausGruppeLesen(oRec(0), oRec(1), oRec(2), oRec(3), oRec(4), oRec(5), oRec(6), oRec(7), oRec(8), oRec(9), oRec(10), oRec(11), oRec(12), oRec(13), oRec(14), oRec(15), oRec(16), oRec(17), oRec(18), oRec(19), oRec(20), oRec(21), oRec(22), oRec(23), oRec(24), oRec(25), oRec(26), oRec(27), oRec(28), oRec(29), oRec(30))

        ' Each slot is converted to its field's type. A slot left as Nothing becomes 0, an empty
        ' string or False, because Convert treats null that way. Text that cannot be parsed, such
        ' as "abc" converted to Int32, throws a FormatException. The Object fields (Bindungen and
        ' the three SkontoTabelle fields) are taken unconverted.
        Return New KrankenhausGruppe.Record With {.Nummer = Convert.ToInt32(oRec(0)), .IK = Convert.ToString(oRec(1)), .Name = Convert.ToString(oRec(2)), .Straße = Convert.ToString(oRec(3)), .PLZ = Convert.ToString(oRec(4)), .Ort = Convert.ToString(oRec(5)), .Telefon = Convert.ToString(oRec(6)), .Hinweis = Convert.ToString(oRec(7)), .AnsprechPartner = Convert.ToString(oRec(8)), .AnsprechpartnerDirektruf = Convert.ToString(oRec(9)), .AnsprechpartnerTelefon = Convert.ToString(oRec(10)), .AnsprechpartnerFax = Convert.ToString(oRec(11)), .AnsprechpartnerVertreter = Convert.ToString(oRec(12)), .KostenträgerRückmeldung = Convert.ToByte(oRec(13)), .Bindungen = oRec(14), .InhausPartner = Convert.ToInt32(oRec(15)), .KommunikationsPartner = Convert.ToInt32(oRec(16)), .IsExternerIP = Convert.ToBoolean(oRec(17)), .AufnahmeAbwartenReha = Convert.ToBoolean(oRec(18)), .Umsatzsteuernummer = Convert.ToString(oRec(19)), .UmsatzsteuerBefreit = Convert.ToBoolean(oRec(20)), .SkontoTabelle = oRec(21), .Umsatzsteuernummer105 = Convert.ToString(oRec(22)), .UmsatzsteuerBefreit105 = Convert.ToBoolean(oRec(23)), .SkontoTabelle105 = oRec(24), .Umsatzsteuernummer300 = Convert.ToString(oRec(25)), .UmsatzsteuerBefreit300 = Convert.ToBoolean(oRec(26)), .SkontoTabelle300 = oRec(27), .ZADNummer = Convert.ToString(oRec(28)), .HinweisText = Convert.ToInt32(oRec(29)), .AnsprechpartnerEmail = Convert.ToString(oRec(30))}

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Abspeichern des Records als Datensatz
    ''' </summary>
    ''' <param name="r">Record, Zeilenstruktur des Datensatzes</param>
    ''' -----------------------------------------------------------------------------
    <ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As KrankenhausGruppe.Record) As Integer

        ' Held in an Object variable so that the value the call leaves in the ByRef Nummer
        ' parameter can be read afterwards. Every other field is passed ByVal.
        Dim oNummer As Object = r.Nummer

        KrankenhausGruppeSchreiben(oNummer, r.IK, r.Name, r.Straße, r.PLZ, r.Ort, r.Telefon, r.Hinweis, r.AnsprechPartner, r.AnsprechpartnerDirektruf, r.AnsprechpartnerTelefon, r.AnsprechpartnerFax, r.AnsprechpartnerVertreter, r.KostenträgerRückmeldung, r.IsExternerIP, r.AufnahmeAbwartenReha, r.Umsatzsteuernummer, r.UmsatzsteuerBefreit, r.SkontoTabelle, r.Umsatzsteuernummer105, r.UmsatzsteuerBefreit105, r.SkontoTabelle105, r.Umsatzsteuernummer300, r.UmsatzsteuerBefreit300, r.SkontoTabelle300, r.ZADNummer, r.HinweisText, r.AnsprechpartnerEmail)

        ' Returns that value as Integer. For example, if oNummer is left holding 17 the function
        ' returns 17, and if it is left as Nothing, Convert.ToInt32 yields 0.
        Return Convert.ToInt32(oNummer)
    End Function

End Class
