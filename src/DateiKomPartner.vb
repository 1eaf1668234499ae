' Exposes a COM-visible object for file communication partner records. Each forwarding member
' hands its arguments to ClntOrbHelper, together with the reference from CheckRef, an operation
' name string and a matching array of parameter names, and returns whatever the helper returns.
' The class declares no instance fields, so all data is fetched or changed through those calls.
' RecordLesen, RecordSchreiben and the Record structure pack the long argument lists of the read
' and write operations into one value. Every forwarding member turns a PCSVBException from the
' helper into a COMException, so COM callers see one error shape.
Imports System.Runtime.InteropServices
Imports vbBedrock
Imports vbBedrock.Interfaces
Imports IXRORIOComProxy


''' <summary>
''' Fixed Guid and ProgId give COM clients a stable identity for registration and late-bound
''' creation. With ClassInterfaceType.None no class interface is generated, so COM reaches the
''' members only through IDateiKomPartner, which is also the default interface. Changing either
''' identifier means existing registrations no longer match this class.
''' </summary>
<Guid("83E63C4F-0E6B-5A10-B8CF-893354ADB260"), _
 ProgId("PriteRia.DateiKomPartner"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IDateiKomPartner)), _
 ComVisible(True)> _
Public NotInheritable Class DateiKomPartner
    Inherits IXRORIOObject
    Implements IDateiKomPartner

    ''' <summary>
    ''' Overrides the inherited property so it can be bound to IDateiKomPartner.StringRef. Reading
    ''' and writing both go straight to the base, so its behaviour is whatever IXRORIOObject
    ''' defines.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IDateiKomPartner.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(Value As String)
            MyBase.StringRef = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pass-through as StringRef, mapping the base NoDestroy flag onto the interface with no
    ''' extra logic.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IDateiKomPartner.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Calls only the base constructor. The class declares no instance fields, so there is nothing
    ''' else to initialise; later calls rely on inherited state reached through CheckRef.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Type identifier returned by getId. As a constant it is the same for every instance.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/DateiKomPartner:1.0"
    ''' <summary>
    ''' Reports sTypeId. The value is neither computed nor dependent on the instance.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Name reported by the protected ClassName override, shared by all instances like sTypeId.
    ''' </summary>
    Private Const _sClassName As String = "DateiKomPartner"
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    '''<summary>
    ''' Exportiert den Inhalt eines Objektes.
    '''</summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiKomPartner.Export
        ' The names are listed in the same order as the arguments that follow the operation name.
        ' As a Static local in an instance method, the array is built once per object and reused
        ' on later calls. Omitting isStruktur sends Nothing, which cannot be told apart here from
        ' an explicit Nothing.
        Static asNamen() As String = {"isStruktur"}
        Try
            ' Forwards under the operation name "Export". The helper's result is handed back as is
            ' through the function-name variable.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", asNamen, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated; any other exception passes through untouched. The
            ' HRESULT is the helper's error number added to -2146828288, so number 5 gives
            ' -2146828283, and the description becomes the COMException message. Every other
            ' member below uses the same translation.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Legt die Feldeigenschaften für die Objekt-Lese-Operationen fest.
    '''</summary>
    Public Function ObjektLeseFelder() As Object Implements IDateiKomPartner.ObjektLeseFelder
        ' Operations without arguments still pass an empty names array, so the call keeps the same
        ' shape as the others.
        Static asNamen() As String = {}
        Try
            ' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in
            ' the operation name they send. The result comes back as Object and its type is not
            ' checked here.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Legt die Feldeigenschaften für die Objekt-Schreib-Operationen fest.
    '''</summary>
    Public Function ObjektSchreibFelder() As Object Implements IDateiKomPartner.ObjektSchreibFelder
        Static asNamen() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Legt die Feldeigenschaften fest, die die Identifikation des Objektes bestimmen.
    '''</summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IDateiKomPartner.ObjektIdentifikationsFelder
        Static asNamen() As String = {}
        Try
            ' Same forwarding as the two methods above, with its own operation name.
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liest die Parameter eines Dateikommunikationspartners. Der lesende Teil dieser Property ist nicht mandatfaehig.
    '''</summary>
    Public Sub DateiKommunikationsPartnerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Richtung As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef EigentümerIK As Object = Nothing, Optional ByRef AbsenderIK As Object = Nothing, Optional ByRef EmpfängerIK As Object = Nothing, Optional ByRef PhysikalischerEmpfängerIK As Object = Nothing, Optional ByRef StatusVerarbeitung As Object = Nothing, Optional ByRef Bereitstellung As Object = Nothing, Optional ByRef ÜbertragungBeginn As Object = Nothing, Optional ByRef ÜbertragungEnde As Object = Nothing, Optional ByRef EinspielungBeginn As Object = Nothing, Optional ByRef EinspielungEnde As Object = Nothing, Optional ByRef PrüfungBeginn As Object = Nothing, Optional ByRef PrüfungEnde As Object = Nothing, Optional ByRef AnzahlNachrichten As Object = Nothing, Optional ByRef AnzahlNachrichtenOk As Object = Nothing, Optional ByRef AnzahlNachrichtenFehler As Object = Nothing, Optional ByRef AnzahlZeilenDefekt As Object = Nothing, Optional ByRef DateiGrößeNutzdaten As Object = Nothing, Optional ByRef DateiGrößeSendedaten As Object = Nothing, Optional ByRef VerfahrensKennung As Object = Nothing, Optional ByRef Transfernummer As Object = Nothing, Optional ByRef SecurityTyp As Object = Nothing, Optional ByRef Kompression As Object = Nothing, Optional ByRef Verschlüsselung As Object = Nothing, Optional ByRef ElektronischeUnterschrift As Object = Nothing, Optional ByRef FehlerNummer As Object = Nothing, Optional ByRef FehlerText As Object = Nothing, Optional ByRef AnzahlVersuche As Object = Nothing, Optional ByRef DateiReferenzNr As Object = Nothing, Optional ByRef TestDaten As Object = Nothing, Optional ByRef Protokoll As Object = Nothing, Optional ByRef Bindungen As Object = Nothing, Optional ByRef FehlerNachrichten As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef VersandEinheitsTyp As Object = Nothing, Optional ByRef PhysischerDateiName As Object = Nothing, Optional ByRef GesamtAufstellungGedruckt As Object = Nothing, Optional ByRef BegleitZettelGedruckt As Object = Nothing, Optional ByRef EtikettenGedruckt As Object = Nothing, Optional ByRef VerfahrenNr As Object = Nothing, Optional ByRef SicherungsVerzeichnis As Object = Nothing, Optional ByRef PapierAnnahmestelle As Object = Nothing, Optional ByRef AuftragsDatei As Object = Nothing, Optional ByRef Unterschreiber As Object = Nothing, Optional ByRef Verschlüssler As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef TimeOut As Object = Nothing, Optional ByRef VerzeichnisAblage As Object = Nothing, Optional ByRef CheckSumme As Object = Nothing, Optional ByRef DateiModus As Object = Nothing, Optional ByRef D2DEventId As Object = Nothing) Implements IDateiKomPartner.DateiKommunikationsPartnerLesen
        ' Holds 54 names, one per ByRef parameter, in exact parameter order. Entries 33 to 35
        ' (Protokoll, Bindungen, FehlerNachrichten) have no counterpart in
        ' DateiKommunikationsPartnerSchreiben. Inserting or moving a name without the same change
        ' in the argument list, in RecordLesen's indices and in Record would shift every later
        ' value by one.
        Static asNamen() As String = {"Nummer", "Richtung", "Name", "Verzeichnis", "EigentümerIK", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "StatusVerarbeitung", "Bereitstellung",
                                      "ÜbertragungBeginn", "ÜbertragungEnde", "EinspielungBeginn", "EinspielungEnde", "PrüfungBeginn", "PrüfungEnde", "AnzahlNachrichten", "AnzahlNachrichtenOk", "AnzahlNachrichtenFehler", "AnzahlZeilenDefekt",
                                      "DateiGrößeNutzdaten", "DateiGrößeSendedaten", "VerfahrensKennung", "Transfernummer", "SecurityTyp", "Kompression", "Verschlüsselung", "ElektronischeUnterschrift", "FehlerNummer", "FehlerText",
                                      "AnzahlVersuche", "DateiReferenzNr", "TestDaten", "Protokoll", "Bindungen", "FehlerNachrichten", "GesetzesVorlage", "VersandEinheitsTyp", "PhysischerDateiName", "GesamtAufstellungGedruckt",
                                      "BegleitZettelGedruckt", "EtikettenGedruckt", "VerfahrenNr", "SicherungsVerzeichnis", "PapierAnnahmestelle", "AuftragsDatei", "Unterschreiber", "Verschlüssler", "HinweisText", "TimeOut",
                                      "VerzeichnisAblage", "CheckSumme", "DateiModus", "D2DEventId"}
        Try
            ' All 54 arguments are passed ByRef, so values the helper sets flow back to the
            ' caller's variables. For an argument the caller leaves out, VB passes a hidden
            ' temporary, so that value is dropped. RecordLesen relies on this ByRef flow to fill
            ' its array.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "DateiKommunikationsPartnerLesen", asNamen, Nummer, Richtung, Name, Verzeichnis, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, StatusVerarbeitung, Bereitstellung, ÜbertragungBeginn, ÜbertragungEnde, EinspielungBeginn, EinspielungEnde, PrüfungBeginn, PrüfungEnde, AnzahlNachrichten, AnzahlNachrichtenOk, AnzahlNachrichtenFehler, AnzahlZeilenDefekt, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, SecurityTyp, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, AnzahlVersuche, DateiReferenzNr, TestDaten, Protokoll, Bindungen, FehlerNachrichten, GesetzesVorlage, VersandEinheitsTyp, PhysischerDateiName, GesamtAufstellungGedruckt, BegleitZettelGedruckt, EtikettenGedruckt, VerfahrenNr, SicherungsVerzeichnis, PapierAnnahmestelle, AuftragsDatei, Unterschreiber, Verschlüssler, HinweisText, TimeOut, VerzeichnisAblage, CheckSumme, DateiModus, D2DEventId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Schreibt die Parameter eines Dateikommunikationspartners. Der schreibende Teil dieser Property ist nicht Mandatfaehig.
    '''</summary>
    Public Sub DateiKommunikationsPartnerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Richtung As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Verzeichnis As Object = Nothing, Optional ByVal EigentümerIK As Object = Nothing, Optional ByVal AbsenderIK As Object = Nothing, Optional ByVal EmpfängerIK As Object = Nothing, Optional ByVal PhysikalischerEmpfängerIK As Object = Nothing, Optional ByVal StatusVerarbeitung As Object = Nothing, Optional ByVal Bereitstellung As Object = Nothing, Optional ByVal ÜbertragungBeginn As Object = Nothing, Optional ByVal ÜbertragungEnde As Object = Nothing, Optional ByVal EinspielungBeginn As Object = Nothing, Optional ByVal EinspielungEnde As Object = Nothing, Optional ByVal PrüfungBeginn As Object = Nothing, Optional ByVal PrüfungEnde As Object = Nothing, Optional ByVal AnzahlNachrichten As Object = Nothing, Optional ByVal AnzahlNachrichtenOk As Object = Nothing, Optional ByVal AnzahlNachrichtenFehler As Object = Nothing, Optional ByVal AnzahlZeilenDefekt As Object = Nothing, Optional ByVal DateiGrößeNutzdaten As Object = Nothing, Optional ByVal DateiGrößeSendedaten As Object = Nothing, Optional ByVal VerfahrensKennung As Object = Nothing, Optional ByVal Transfernummer As Object = Nothing, Optional ByVal SecurityTyp As Object = Nothing, Optional ByVal Kompression As Object = Nothing, Optional ByVal Verschlüsselung As Object = Nothing, Optional ByVal ElektronischeUnterschrift As Object = Nothing, Optional ByVal FehlerNummer As Object = Nothing, Optional ByVal FehlerText As Object = Nothing, Optional ByVal AnzahlVersuche As Object = Nothing, Optional ByVal DateiReferenzNr As Object = Nothing, Optional ByVal TestDaten As Object = Nothing, Optional ByVal GesetzesVorlage As Object = Nothing, Optional ByVal VersandEinheitsTyp As Object = Nothing, Optional ByVal PhysischerDateiName As Object = Nothing, Optional ByVal GesamtAufstellungGedruckt As Object = Nothing, Optional ByVal BegleitZettelGedruckt As Object = Nothing, Optional ByVal EtikettenGedruckt As Object = Nothing, Optional ByVal VerfahrenNr As Object = Nothing, Optional ByVal SicherungsVerzeichnis As Object = Nothing, Optional ByVal PapierAnnahmestelle As Object = Nothing, Optional ByVal AuftragsDatei As Object = Nothing, Optional ByVal Unterschreiber As Object = Nothing, Optional ByVal Verschlüssler As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal TimeOut As Object = Nothing, Optional ByVal VerzeichnisAblage As Object = Nothing, Optional ByVal CheckSumme As Object = Nothing, Optional ByVal DateiModus As Object = Nothing, Optional ByVal D2DEventId As Object = Nothing) Implements IDateiKomPartner.DateiKommunikationsPartnerSchreiben
        ' Holds 51 names: the read list without Protokoll, Bindungen and FehlerNachrichten. From
        ' GesetzesVorlage on, positions are three lower than in DateiKommunikationsPartnerLesen;
        ' for example, GesetzesVorlage is entry 36 there and 33 here.
        Static asNamen() As String = {"Nummer", "Richtung", "Name", "Verzeichnis", "EigentümerIK", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "StatusVerarbeitung", "Bereitstellung",
                                      "ÜbertragungBeginn", "ÜbertragungEnde", "EinspielungBeginn", "EinspielungEnde", "PrüfungBeginn", "PrüfungEnde", "AnzahlNachrichten", "AnzahlNachrichtenOk", "AnzahlNachrichtenFehler", "AnzahlZeilenDefekt",
                                      "DateiGrößeNutzdaten", "DateiGrößeSendedaten", "VerfahrensKennung", "Transfernummer", "SecurityTyp", "Kompression", "Verschlüsselung", "ElektronischeUnterschrift", "FehlerNummer", "FehlerText",
                                      "AnzahlVersuche", "DateiReferenzNr", "TestDaten", "GesetzesVorlage", "VersandEinheitsTyp", "PhysischerDateiName", "GesamtAufstellungGedruckt", "BegleitZettelGedruckt", "EtikettenGedruckt", "VerfahrenNr",
                                      "SicherungsVerzeichnis", "PapierAnnahmestelle", "AuftragsDatei", "Unterschreiber", "Verschlüssler", "HinweisText", "TimeOut", "VerzeichnisAblage", "CheckSumme", "DateiModus",
                                      "D2DEventId"}
        Try
            ' Nummer is the only argument passed ByRef, so only it can come back changed from the
            ' helper. The other 50 values go out ByVal, and changes to them are not seen by the
            ' caller.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "DateiKommunikationsPartnerSchreiben", asNamen, Nummer, Richtung, Name, Verzeichnis, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, StatusVerarbeitung, Bereitstellung, ÜbertragungBeginn, ÜbertragungEnde, EinspielungBeginn, EinspielungEnde, PrüfungBeginn, PrüfungEnde, AnzahlNachrichten, AnzahlNachrichtenOk, AnzahlNachrichtenFehler, AnzahlZeilenDefekt, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, SecurityTyp, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, AnzahlVersuche, DateiReferenzNr, TestDaten, GesetzesVorlage, VersandEinheitsTyp, PhysischerDateiName, GesamtAufstellungGedruckt, BegleitZettelGedruckt, EtikettenGedruckt, VerfahrenNr, SicherungsVerzeichnis, PapierAnnahmestelle, AuftragsDatei, Unterschreiber, Verschlüssler, HinweisText, TimeOut, VerzeichnisAblage, CheckSumme, DateiModus, D2DEventId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Liefert Zugriff auf jeden Wert eines Objektes.
    '''</summary>
    Public ReadOnly Property Nummer As Integer Implements IDateiKomPartner.Nummer
        Get
            Static asNamen() As String = {}
            Try
                ' Property getters send "get_" plus the property name as the operation. The
                ' Integer here is a 32-bit value taken from the helper's result.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asNamen)
            Catch ex As PCSVBException
                ' Errors raised while reading a property surface as the same COMException and
                ' HRESULT scheme as method calls.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Liefert Zugriff auf jedes Feld eines Objektes.
    '''</summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiKomPartner.Feld
        Get
            ' Feld is the Default property, so obj("Name") reads or writes through these
            ' accessors. The getter sends the field name under "get_Feld".
            Static asNamen() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", asNamen, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter's names list ends with "value", matching Value as the last argument sent
            ' with "put_Feld". sFeldName comes first in both accessors.
            Static asNamen() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", asNamen, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    '''<summary>
    ''' Liefert die eindeutige Kennung des Objektes.
    '''</summary>
    Public ReadOnly Property ObjektKennung As Object Implements IDateiKomPartner.ObjektKennung
        Get
            Static asNamen() As String = {}
            Try
                ' Read-only and not cached: each access makes a new helper call, so two reads can
                ' return different values if the data changed in between.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Liefert die Zeile eines Objektes im Eintragsformat.
    '''</summary>
    Public ReadOnly Property ObjektEintrag As String Implements IDateiKomPartner.ObjektEintrag
        Get
            Static asNamen() As String = {}
            Try
                ' Uses the string-returning helper, unlike ObjektKennung and ObjektKriterien,
                ' which return Object.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Liefert die Zeile eines Objektes im Kriterienformat.
    '''</summary>
    Public ReadOnly Property ObjektKriterien As Object Implements IDateiKomPartner.ObjektKriterien
        Get
            Static asNamen() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Ausgabe eines Teild eines Objektes im Record-Set-Format.
    '''</summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiKomPartner.RecordSetAusgabe
        Static asNamen() As String = {"sFelder"}
        Try
            ' Omitting sFelder sends Nothing. Which fields are produced in that case is not
            ' decided in this class.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", asNamen, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Entschlüsselt die Nachricht.
    '''</summary>
    Public Sub ErneutesEntschlüsseln() Implements IDateiKomPartner.ErneutesEntschlüsseln
        Static asNamen() As String = {}
        Try
            ' The operation name is spelled "ErneutesEntschluesseln" with ue, unlike the member
            ' name. The string is what the helper receives, so renaming the .NET member leaves the
            ' call unaffected, while editing the string changes which operation is requested.
            ClntOrbHelper.prc_(CheckRef, "ErneutesEntschluesseln", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Liest die Nachricht erneut ein.
    '''</summary>
    Public Sub ErneutesEinlesen(Optional ByVal sBenutzerKennungProtokoll As Object = Nothing, Optional ByVal sBenutzerKennungDokumentation As Object = Nothing) Implements IDateiKomPartner.ErneutesEinlesen
        Static asNamen() As String = {"sBenutzerKennungProtokoll", "sBenutzerKennungDokumentation"}
        Try
            ' Both user IDs are optional and go out as Nothing when omitted. The two-entry names
            ' list pairs with the two arguments in order.
            ClntOrbHelper.prc_vvvv(CheckRef, "ErneutesEinlesen", asNamen, sBenutzerKennungProtokoll, sBenutzerKennungDokumentation)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Prueft die Nachricht erneut.
    '''</summary>
    Public Sub ErneutesVorprüfen(Optional ByVal bNachrichtenZurücksetzen As Object = Nothing, Optional ByRef sBenutzerKennung As Object = Nothing) Implements IDateiKomPartner.ErneutesVorprüfen
        Static asNamen() As String = {"bNachrichtenZurücksetzen", "sBenutzerKennung"}
        Try
            ' Sent in ASCII spelling as "ErneutesVorpruefen", while the names list keeps the
            ' umlaut in "bNachrichtenZurücksetzen". sBenutzerKennung is ByRef, so a value the
            ' helper writes there reaches the caller.
            ClntOrbHelper.prc_vvrv(CheckRef, "ErneutesVorpruefen", asNamen, bNachrichtenZurücksetzen, sBenutzerKennung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Versendet die Nachricht erneut.
    '''</summary>
    Public Sub ErneutesVersenden(Optional ByVal sBenutzerKennung As Object = Nothing) Implements IDateiKomPartner.ErneutesVersenden
        Static asNamen() As String = {"sBenutzerKennung"}
        Try
            ' A single optional user ID, sent as Nothing when left out.
            ClntOrbHelper.prc_vv(CheckRef, "ErneutesVersenden", asNamen, sBenutzerKennung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards DateiTransfernummerNeuErmitteln with no arguments and returns the helper's Integer.
    ''' Nothing is stored on this object, so each call asks the helper again.
    ''' </summary>
    Public Function DateiTransfernummerNeuErmitteln() As Integer Implements IDateiKomPartner.DateiTransfernummerNeuErmitteln
        Static asNamen() As String = {}
        Try
            DateiTransfernummerNeuErmitteln = ClntOrbHelper.fnl_(CheckRef, "DateiTransfernummerNeuErmitteln", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as DateiTransfernummerNeuErmitteln, with its own operation name.
    ''' </summary>
    Public Function DateiReferenznummerNeuErmitteln() As Integer Implements IDateiKomPartner.DateiReferenznummerNeuErmitteln
        Static asNamen() As String = {}
        Try
            DateiReferenznummerNeuErmitteln = ClntOrbHelper.fnl_(CheckRef, "DateiReferenznummerNeuErmitteln", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Aktiviert das Objekt.
    '''</summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiKomPartner.OpenObject
        Static asNamen() As String = {"sSessionId"}
        Try
            ' sSessionId is a required String. This class does not keep the session ID, so no
            ' later call here reuses it.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", asNamen, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Desaktiviert das Objekt.
    '''</summary>
    Public Sub CloseObject() Implements IDateiKomPartner.CloseObject
        Static asNamen() As String = {}
        Try
            ' Nothing in this class blocks calls after CloseObject; each later call is forwarded
            ' the same way.
            ClntOrbHelper.prc_(CheckRef, "CloseObject", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Aktiviert die Recordmenge und positioniert auf dem ersten Eintrag.
    '''</summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiKomPartner.OpenRecordSet
        Static asNamen() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' All three arguments are optional and arrive as Nothing when omitted. The class has
            ' no fields for cursor position or row data, so Move, EOF, RowCount and the field
            ' calls depend on state not held in this class, and no order of calls is checked here.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", asNamen, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Deaktiviert die Recordmenge.
    '''</summary>
    Public Sub CloseRecordSet() Implements IDateiKomPartner.CloseRecordSet
        Static asNamen() As String = {}
        Try
            ' Forwarded without arguments and without clearing anything locally, since there is no
            ' local cursor state.
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Indexed by sFelder in both accessors. The getter sends "get_RecordSet" with sFelder; the
    ''' setter sends "put_RecordSet" with sFelder first and the new value last, matching {"sFelder",
    ''' "value"}.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IDateiKomPartner.RecordSet
        Set(ByVal Value As Object)
            Static asNamen() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", asNamen, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static asNamen() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", asNamen, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Ausgabe ausgewählter Felder eines Objektes im Objekt-Format.
    '''</summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiKomPartner.Objekt
        Static asNamen() As String = {"sFelder"}
        Try
            ' Same single optional sFelder argument as RecordSetAusgabe, with a different
            ' operation name.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", asNamen, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liefert TM-Kurzbezeichnung, TP-Kurzbezeichnung, OS und auftraege.
    '''</summary>
    Public ReadOnly Property Liste As Object Implements IDateiKomPartner.Liste
        Get
            Static asNamen() As String = {}
            Try
                ' Read-only getter with no arguments; each access is a fresh helper call.
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Liest einen Feld.
    '''</summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal [Where] As String) As Object Implements IDateiKomPartner.FeldLesen
        Static asNamen() As String = {"Feld", "Where"}
        Try
            ' Feld is passed ByRef, so the helper can hand back a changed field name as well as
            ' the returned value. [Where] is bracketed only because Where is a keyword, and its
            ' entry in the names list is plain "Where".
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", asNamen, Feld, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liest einen oder mehrere Felder.
    '''</summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal [Where] As String) As Object Implements IDateiKomPartner.FelderLesen
        Static asNamen() As String = {"Felder", "Where"}
        Try
            ' Felder goes out as Object and Where as String. FelderLesen and RecordSetLesen send
            ' the same argument shape and differ only in the operation name.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", asNamen, Felder, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liest einen oder mehrere Records.
    '''</summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal [Where] As String) As Object Implements IDateiKomPartner.RecordSetLesen
        Static asNamen() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", asNamen, Felder, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Bei Abfragen der Position liefert die Property die Indexposition der, Recordmenge Zusätzlich können mit der Property die Position in der Recordmenge eingestellt werden.
    '''</summary>
    Public Property AbsolutePosition As Integer Implements IDateiKomPartner.AbsolutePosition
        Get
            Static asNamen() As String = {}
            Try
                ' Returns the position reported by the helper as Integer; no local copy is kept.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asNamen() As String = {"value"}
            Try
                ' Sends the new Integer under "put_AbsolutePosition". There is no range check
                ' here, so a negative or too-large value reaches the helper as given.
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", asNamen, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    '''<summary>
    ''' Position der Recordmenge ist ausserhalb.
    '''</summary>
    Public ReadOnly Property EOF As Boolean Implements IDateiKomPartner.EOF
        Get
            Static asNamen() As String = {}
            Try
                ' Queried afresh on each access, so a loop like Do Until EOF ... MoveNext makes
                ' one helper call per check plus one per move.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Ermitteln der Anzahl Zeilen in der Recordmenge, Returncode ist Anzahl der Zeilen.
    '''</summary>
    Public ReadOnly Property RowCount As Integer Implements IDateiKomPartner.RowCount
        Get
            Static asNamen() As String = {}
            Try
                ' Each read makes a new helper call, so the count reflects the moment of the call
                ' rather than a stored value.
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", asNamen)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Forwards NummerZiehen without arguments and returns the helper's Integer; nothing is kept on
    ''' this object.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IDateiKomPartner.NummerZiehen
        Static asNamen() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Editierung starten.
    '''</summary>
    Public Sub Edit() Implements IDateiKomPartner.Edit
        Static asNamen() As String = {}
        Try
            ' Edit, AddNew, Update and Delete are forwarded one to one. This class does not track
            ' whether Edit or AddNew came before Update.
            ClntOrbHelper.prc_(CheckRef, "Edit", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Schreibt Property-Eigenschaften mit einen neuen Wert.
    '''</summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDateiKomPartner.AddNew
        Static asNamen() As String = {"nNummer"}
        Try
            ' nNummer is optional; Nothing is sent when it is omitted.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", asNamen, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Schreibt den editierbaren Inhalt des Stammsatzes in die Datenbank.
    '''</summary>
    Public Sub Update() Implements IDateiKomPartner.Update
        Static asNamen() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Löscht einen Record der Recordmenge dabei wird der Inhalt der Komponente gelöscht.
    '''</summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiKomPartner.Delete
        Static asNamen() As String = {"Nummer"}
        Try
            ' This Nummer argument is separate from the read-only Nummer property and is sent as
            ' Nothing when left out.
            ClntOrbHelper.prc_vv(CheckRef, "Delete", asNamen, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Bewegt die Position in der Recordmenge um die angegebene Anzahl Zeilen.
    '''</summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiKomPartner.Move
        Static asNamen() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is a required Integer sent as is, so a negative count passes through
            ' unchanged. KennungLesen is optional and goes out as Nothing.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", asNamen, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Bewegt die Position in der Recordmenge auf den ersten Eintrag.
    '''</summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiKomPartner.MoveFirst
        Static asNamen() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
            ' KennungLesen sent under the method's own name.
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", asNamen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Bewegt die Position in der Recordmenge auf den letzten Eintrag.
    '''</summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiKomPartner.MoveLast
        Static asNamen() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", asNamen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Bewegt die Position in der Recordmenge um eine Zeile vorwärts.
    '''</summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiKomPartner.MoveNext
        Static asNamen() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", asNamen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Bewegt die Position in der Recordmenge um eine Zeile zurück.
    '''</summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiKomPartner.MovePrevious
        Static asNamen() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", asNamen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Schliesst die Recordmenge neu, dadurch können Veränderungen des Datenbestandes berücksichtigt werden.
    '''</summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiKomPartner.Requery
        Static asNamen() As String = {"nZeilen"}
        Try
            ' Unlike OpenRecordSet, Requery takes a required Integer nZeilen, which is sent
            ' unchanged.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", asNamen, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    '''<summary>
    ''' Lesen der Zusatzdatei.
    '''</summary>
    Public Function ZusatzErmitteln(ByVal lDateiNummer As Integer, ByRef DateiName As String, ByRef vZusatz302 As Object) As Object Implements IDateiKomPartner.ZusatzErmitteln
        Static asNamen() As String = {"lDateiNummer", "DateiName", "vZusatz302"}
        Try
            ' lDateiNummer goes out by value, while DateiName and vZusatz302 are ByRef, so both
            ' can come back changed alongside the returned Object.
            ZusatzErmitteln = ClntOrbHelper.fnv_vlrsrv(CheckRef, "ZusatzErmitteln", asNamen, lDateiNummer, DateiName, vZusatz302)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Lese die Verdichtungsnachrichten.
    '''</summary>
    Public Function NachrichtenBindungen(ByVal lDateiNummer As Integer, ByVal sVET As String) As Object Implements IDateiKomPartner.NachrichtenBindungen
        Static asNamen() As String = {"lDateiNummer", "sVET"}
        Try
            ' Both arguments go out by value; only the returned Object carries results.
            NachrichtenBindungen = ClntOrbHelper.fnv_vlvs(CheckRef, "NachrichtenBindungen", asNamen, lDateiNummer, sVET)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Takes a file number and returns the helper's String result, with no conversion or check
    ''' applied here.
    ''' </summary>
    Public Function DateiImSicherungsVerzeichnisVorhanden(ByVal lDateiNr As Integer) As String Implements IDateiKomPartner.DateiImSicherungsVerzeichnisVorhanden
        Static asNamen() As String = {"lDateiNr"}
        Try
            DateiImSicherungsVerzeichnisVorhanden = ClntOrbHelper.fns_vl(CheckRef, "DateiImSicherungsVerzeichnisVorhanden", asNamen, lDateiNr)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Datei aus dem Sicherungsverzeichnis erneut in den Dialogmanager einspielen.
    '''</summary>
    Public Function DateiErneutEinspielen(ByVal lDateiNr As Integer) As String Implements IDateiKomPartner.DateiErneutEinspielen
        Static asNamen() As String = {"lDateiNr"}
        Try
            ' Same argument and result shape as DateiImSicherungsVerzeichnisVorhanden.
            DateiErneutEinspielen = ClntOrbHelper.fns_vl(CheckRef, "DateiErneutEinspielen", asNamen, lDateiNr)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liefert Recordset indem alle offenen Datei-Nummern enthalten sind (Datei-Record eingelesen aber noch nicht gepür).
    '''</summary>
    Public Function DIRDateienverzeichnis() As Object Implements IDateiKomPartner.DIRDateienverzeichnis
        Static asNamen() As String = {}
        Try
            ' No arguments; the returned Object is passed through without inspection.
            DIRDateienverzeichnis = ClntOrbHelper.fnv_(CheckRef, "DIRDateienverzeichnis", asNamen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Liefert je Kommunikationspartner und Transfernummer die Datei ohne Quittung.
    '''</summary>
    Public Function DIRDefekteVerzeichnis(ByRef IKIP As String, ByRef lGV As Integer) As Object Implements IDateiKomPartner.DIRDefekteVerzeichnis
        Static asNamen() As String = {"IKIP", "lGV"}
        Try
            ' IKIP and lGV are both ByRef, so the caller's variables can be changed by this call
            ' in addition to the returned Object.
            DIRDefekteVerzeichnis = ClntOrbHelper.fnv_rsrl(CheckRef, "DIRDefekteVerzeichnis", asNamen, IKIP, lGV)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Loescht das Datei-Verzeichnis fuer die angegebene Datei.
    '''</summary>
    Public Function DateienVerzeichnisLöschen(ByVal sDateiName As String) As Object Implements IDateiKomPartner.DateienVerzeichnisLöschen
        Static asNamen() As String = {"sDateiName"}
        Try
            ' Sent in ASCII spelling as "DateienVerzeichnisLoeschen"; the .NET member name keeps
            ' the ö.
            DateienVerzeichnisLöschen = ClntOrbHelper.fnv_vs(CheckRef, "DateienVerzeichnisLoeschen", asNamen, sDateiName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Abfrage des Dateikopfes einer Datei.
    '''</summary>
    Public Function DateiKopf(ByVal lDateiKK As Integer) As Object Implements IDateiKomPartner.DateiKopf
        Static asNamen() As String = {"lDateiKK"}
        Try
            ' DateiKopf and DateiEnde take the same Integer argument and differ only in the
            ' operation name.
            DateiKopf = ClntOrbHelper.fnv_vl(CheckRef, "DateiKopf", asNamen, lDateiKK)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    '''<summary>
    ''' Abfrage des Dateiendes einer Datei.
    '''</summary>
    Public Function DateiEnde(ByVal lDateiKK As Integer) As Object Implements IDateiKomPartner.DateiEnde
        Static asNamen() As String = {"lDateiKK"}
        Try
            DateiEnde = ClntOrbHelper.fnv_vl(CheckRef, "DateiEnde", asNamen, lDateiKK)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Hidden from COM like Record. Reads one partner record by calling
    ''' DateiKommunikationsPartnerLesen with 54 array slots and copying them into a Record. A
    ''' COMException from that call propagates, and no Record is returned.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As PriteRia.DateiKomPartner.Record
        ' Upper bound 53 gives 54 slots, one per ByRef parameter. Each slot starts as Nothing, so
        ' a value the helper does not set stays Nothing in the Record.
        Dim aoWerte(53) As Object
        ' Array elements are passed ByRef directly, so values written by the helper land in
        ' aoWerte. Each slot's index equals the parameter's position; for example, aoWerte(33)
        ' receives Protokoll.
        DateiKommunikationsPartnerLesen(aoWerte(0), aoWerte(1), aoWerte(2), aoWerte(3), aoWerte(4), aoWerte(5), aoWerte(6), aoWerte(7), aoWerte(8), aoWerte(9), aoWerte(10), aoWerte(11), aoWerte(12), aoWerte(13), aoWerte(14), aoWerte(15), aoWerte(16), aoWerte(17), aoWerte(18), aoWerte(19), aoWerte(20), aoWerte(21), aoWerte(22), aoWerte(23), aoWerte(24), aoWerte(25), aoWerte(26), aoWerte(27), aoWerte(28), aoWerte(29), aoWerte(30), aoWerte(31), aoWerte(32), aoWerte(33), aoWerte(34), aoWerte(35), aoWerte(36), aoWerte(37), aoWerte(38), aoWerte(39), aoWerte(40), aoWerte(41), aoWerte(42), aoWerte(43), aoWerte(44), aoWerte(45), aoWerte(46), aoWerte(47), aoWerte(48), aoWerte(49), aoWerte(50), aoWerte(51), aoWerte(52), aoWerte(53))
        ' Copies slots into fields by index, mirroring the parameter order, so aoWerte(36) is
        ' GesetzesVorlage and aoWerte(53) is D2DEventId. RecordLesen is the function's own return
        ' variable, a Structure that begins with every field Nothing.
        RecordLesen.Nummer = aoWerte(0)
        RecordLesen.Richtung = aoWerte(1)
        RecordLesen.Name = aoWerte(2)
        RecordLesen.Verzeichnis = aoWerte(3)
        RecordLesen.EigentümerIK = aoWerte(4)
        RecordLesen.AbsenderIK = aoWerte(5)
        RecordLesen.EmpfängerIK = aoWerte(6)
        RecordLesen.PhysikalischerEmpfängerIK = aoWerte(7)
        RecordLesen.StatusVerarbeitung = aoWerte(8)
        RecordLesen.Bereitstellung = aoWerte(9)
        RecordLesen.ÜbertragungBeginn = aoWerte(10)
        RecordLesen.ÜbertragungEnde = aoWerte(11)
        RecordLesen.EinspielungBeginn = aoWerte(12)
        RecordLesen.EinspielungEnde = aoWerte(13)
        RecordLesen.PrüfungBeginn = aoWerte(14)
        RecordLesen.PrüfungEnde = aoWerte(15)
        RecordLesen.AnzahlNachrichten = aoWerte(16)
        RecordLesen.AnzahlNachrichtenOk = aoWerte(17)
        RecordLesen.AnzahlNachrichtenFehler = aoWerte(18)
        RecordLesen.AnzahlZeilenDefekt = aoWerte(19)
        RecordLesen.DateiGrößeNutzdaten = aoWerte(20)
        RecordLesen.DateiGrößeSendedaten = aoWerte(21)
        RecordLesen.VerfahrensKennung = aoWerte(22)
        RecordLesen.Transfernummer = aoWerte(23)
        RecordLesen.SecurityTyp = aoWerte(24)
        RecordLesen.Kompression = aoWerte(25)
        RecordLesen.Verschlüsselung = aoWerte(26)
        RecordLesen.ElektronischeUnterschrift = aoWerte(27)
        RecordLesen.FehlerNummer = aoWerte(28)
        RecordLesen.FehlerText = aoWerte(29)
        RecordLesen.AnzahlVersuche = aoWerte(30)
        RecordLesen.DateiReferenzNr = aoWerte(31)
        RecordLesen.TestDaten = aoWerte(32)
        ' Protokoll, Bindungen and FehlerNachrichten exist only on the read side; RecordSchreiben
        ' does not send them.
        RecordLesen.Protokoll = aoWerte(33)
        RecordLesen.Bindungen = aoWerte(34)
        RecordLesen.FehlerNachrichten = aoWerte(35)
        RecordLesen.GesetzesVorlage = aoWerte(36)
        RecordLesen.VersandEinheitsTyp = aoWerte(37)
        RecordLesen.PhysischerDateiName = aoWerte(38)
        RecordLesen.GesamtAufstellungGedruckt = aoWerte(39)
        RecordLesen.BegleitZettelGedruckt = aoWerte(40)
        RecordLesen.EtikettenGedruckt = aoWerte(41)
        RecordLesen.VerfahrenNr = aoWerte(42)
        RecordLesen.SicherungsVerzeichnis = aoWerte(43)
        RecordLesen.PapierAnnahmestelle = aoWerte(44)
        RecordLesen.AuftragsDatei = aoWerte(45)
        RecordLesen.Unterschreiber = aoWerte(46)
        RecordLesen.Verschlüssler = aoWerte(47)
        RecordLesen.HinweisText = aoWerte(48)
        RecordLesen.TimeOut = aoWerte(49)
        RecordLesen.VerzeichnisAblage = aoWerte(50)
        RecordLesen.CheckSumme = aoWerte(51)
        RecordLesen.DateiModus = aoWerte(52)
        RecordLesen.D2DEventId = aoWerte(53)
    End Function

    ''' <summary>
    ''' Hidden from COM like RecordLesen. Sends a Record's fields to
    ''' DateiKommunikationsPartnerSchreiben in parameter order, leaving out Protokoll, Bindungen and
    ''' FehlerNachrichten, so values in those three fields are not written.
    ''' </summary>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As PriteRia.DateiKomPartner.Record)
        ' r.Nummer feeds the ByRef Nummer parameter. Because r is a ByVal copy, any value returned
        ' into it stays in this method and does not reach the caller's Record.
        DateiKommunikationsPartnerSchreiben(r.Nummer, r.Richtung, r.Name, r.Verzeichnis, r.EigentümerIK, r.AbsenderIK, r.EmpfängerIK, r.PhysikalischerEmpfängerIK, r.StatusVerarbeitung, r.Bereitstellung, r.ÜbertragungBeginn, r.ÜbertragungEnde, r.EinspielungBeginn, r.EinspielungEnde, r.PrüfungBeginn, r.PrüfungEnde, r.AnzahlNachrichten, r.AnzahlNachrichtenOk, r.AnzahlNachrichtenFehler, r.AnzahlZeilenDefekt, r.DateiGrößeNutzdaten, r.DateiGrößeSendedaten, r.VerfahrensKennung, r.Transfernummer, r.SecurityTyp, r.Kompression, r.Verschlüsselung, r.ElektronischeUnterschrift, r.FehlerNummer, r.FehlerText, r.AnzahlVersuche, r.DateiReferenzNr, r.TestDaten, r.GesetzesVorlage, r.VersandEinheitsTyp, r.PhysischerDateiName, r.GesamtAufstellungGedruckt, r.BegleitZettelGedruckt, r.EtikettenGedruckt, r.VerfahrenNr, r.SicherungsVerzeichnis, r.PapierAnnahmestelle, r.AuftragsDatei, r.Unterschreiber, r.Verschlüssler, r.HinweisText, r.TimeOut, r.VerzeichnisAblage, r.CheckSumme, r.DateiModus, r.D2DEventId)
    End Sub

    ''' <summary>
    ''' Serializable value type with one Object field per read parameter, in the same order. Untyped
    ''' fields can hold whatever the helper returns, including Nothing. As a Structure, assigning a
    ''' Record copies it, so changing the copy leaves the original untouched.
    ''' </summary>
    <Serializable(), _
     ComVisible(False)> _
    Structure Record
        ''' <summary>
        ''' Field order matches the aoWerte indices in RecordLesen, starting with Nummer at 0.
        ''' </summary>
        Dim Nummer As Object
        Dim Richtung As Object
        Dim Name As Object
        Dim Verzeichnis As Object
        Dim EigentümerIK As Object
        Dim AbsenderIK As Object
        Dim EmpfängerIK As Object
        Dim PhysikalischerEmpfängerIK As Object
        Dim StatusVerarbeitung As Object
        Dim Bereitstellung As Object
        Dim ÜbertragungBeginn As Object
        Dim ÜbertragungEnde As Object
        Dim EinspielungBeginn As Object
        Dim EinspielungEnde As Object
        Dim PrüfungBeginn As Object
        Dim PrüfungEnde As Object
        Dim AnzahlNachrichten As Object
        Dim AnzahlNachrichtenOk As Object
        Dim AnzahlNachrichtenFehler As Object
        Dim AnzahlZeilenDefekt As Object
        Dim DateiGrößeNutzdaten As Object
        Dim DateiGrößeSendedaten As Object
        Dim VerfahrensKennung As Object
        Dim Transfernummer As Object
        Dim SecurityTyp As Object
        Dim Kompression As Object
        Dim Verschlüsselung As Object
        Dim ElektronischeUnterschrift As Object
        Dim FehlerNummer As Object
        Dim FehlerText As Object
        Dim AnzahlVersuche As Object
        Dim DateiReferenzNr As Object
        Dim TestDaten As Object
        ''' <summary>
        ''' Protokoll, Bindungen and FehlerNachrichten are filled by RecordLesen but ignored by
        ''' RecordSchreiben.
        ''' </summary>
        Dim Protokoll As Object
        Dim Bindungen As Object
        Dim FehlerNachrichten As Object
        Dim GesetzesVorlage As Object
        Dim VersandEinheitsTyp As Object
        Dim PhysischerDateiName As Object
        Dim GesamtAufstellungGedruckt As Object
        Dim BegleitZettelGedruckt As Object
        Dim EtikettenGedruckt As Object
        Dim VerfahrenNr As Object
        Dim SicherungsVerzeichnis As Object
        Dim PapierAnnahmestelle As Object
        Dim AuftragsDatei As Object
        Dim Unterschreiber As Object
        Dim Verschlüssler As Object
        Dim HinweisText As Object
        Dim TimeOut As Object
        Dim VerzeichnisAblage As Object
        Dim CheckSumme As Object
        Dim DateiModus As Object
        ''' <summary>
        ''' Last field, index 53, matching the final ByRef parameter of
        ''' DateiKommunikationsPartnerLesen and the final argument of
        ''' DateiKommunikationsPartnerSchreiben.
        ''' </summary>
        Dim D2DEventId As Object
    End Structure

End Class
