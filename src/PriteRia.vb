' Defines the ISession wiring for Session and a COM-creatable SessionFactory that talks to a
' remote object through ClntOrbHelper. Session implements ISession with private members, and each
' one forwards the call or property access unchanged to the class member of the matching name.
' Interface callers and direct callers therefore reach the same logic and state. SessionFactory
' keeps an ORB object reference from ClntOrbHelper, fetches it again when it is Nothing, and turns
' each method into a named remote call whose argument names sit in a static array for that method.
' A remote PCSVBException is rethrown as a COMException, so COM clients get an HRESULT and a
' description.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
    Inherits IXRORIOObject
    Implements ISession

    ''' <summary>
    ''' Each read-only pass-through like this one reads the class member on every access and caches
    ''' nothing, so a later change to the underlying member shows through the interface at once.
    ''' </summary>
    Private ReadOnly Property ISession_BerechtigungProtokollÄndern() As Boolean Implements ISession.BerechtigungProtokollÄndern
        Get
            Return BerechtigungProtokollÄndern
        End Get
    End Property
    Private ReadOnly Property ISession_BerechtigungMandant() As String Implements ISession.BerechtigungMandant
        Get
            Return BerechtigungMandant
        End Get
    End Property
    Private ReadOnly Property ISession_DefaultGesetzesvorlage() As Integer Implements ISession.DefaultGesetzesvorlage
        Get
            Return DefaultGesetzesvorlage
        End Get
    End Property
    Private ReadOnly Property ISession_AnzeigeTyp() As Integer Implements ISession.AnzeigeTyp
        Get
            Return AnzeigeTyp
        End Get
    End Property
    Private ReadOnly Property ISession_MenüBelvevik() As Boolean Implements ISession.MenüBelvevik
        Get
            Return MenüBelvevik
        End Get
    End Property
    Private ReadOnly Property ISession_MenüKKSKH() As Boolean Implements ISession.MenüKKSKH
        Get
            Return MenüKKSKH
        End Get
    End Property
    Private ReadOnly Property ISession_MenüEDialog() As Boolean Implements ISession.MenüEDialog
        Get
            Return MenüEDialog
        End Get
    End Property
    Private ReadOnly Property ISession_MenüSediGate() As Boolean Implements ISession.MenüSediGate
        Get
            Return MenüSediGate
        End Get
    End Property
    Private ReadOnly Property ISession_MenüAnzeige() As Boolean Implements ISession.MenüAnzeige
        Get
            Return MenüAnzeige
        End Get
    End Property
    Private ReadOnly Property ISession_ÜberMeldungenInformieren() As Boolean Implements ISession.ÜberMeldungenInformieren
        Get
            Return ÜberMeldungenInformieren
        End Get
    End Property
    ''' <summary>
    ''' StartModul is handed back as the class member's String, with no check or default added here,
    ''' so an empty or Nothing value reaches the interface caller unchanged.
    ''' </summary>
    Private ReadOnly Property ISession_StartModul() As String Implements ISession.StartModul
        Get
            Return StartModul
        End Get
    End Property

    Private ReadOnly Property ISession_BenutzerName() As String Implements ISession.BenutzerName
        Get
            Return BenutzerName
        End Get
    End Property
    ''' <summary>
    ''' DialogText can be written through the interface, unlike most members here; the setter
    ''' assigns to the class's DialogText and the getter reads that same member back.
    ''' </summary>
    Private Property ISession_DialogText() As String Implements ISession.DialogText
        Get
            Return DialogText
        End Get
        Set(ByVal Value As String)
            DialogText = Value
        End Set
    End Property
    Private ReadOnly Property ISession_Version() As String Implements ISession.Version
        Get
            Return Version
        End Get
    End Property
    Private ReadOnly Property ISession_VersionDatum() As Date Implements ISession.VersionDatum
        Get
            Return VersionDatum
        End Get
    End Property

    Private ReadOnly Property ISession_EinrichtungsTyp() As String Implements ISession.EinrichtungsTyp
        Get
            Return EinrichtungsTyp
        End Get
    End Property

    ''' <summary>
    ''' The result is typed as Object, so callers get whatever the class member holds with no
    ''' conversion and must cast it themselves.
    ''' </summary>
    Private ReadOnly Property ISession_Lizenzen() As Object Implements ISession.Lizenzen
        Get
            Return Lizenzen
        End Get
    End Property

    ''' <summary>
    ''' Optional arguments default to Nothing and are passed on as Nothing, so the class's IsLizenz
    ''' sees an omitted sIK or bTest exactly as Nothing, not as a substituted value.
    ''' </summary>
    Private Function ISession_IsLizenz(ByVal sLizenz As String, Optional ByVal sIK As Object = Nothing, Optional ByVal bTest As Object = Nothing) As Boolean Implements ISession.IsLizenz
        Return IsLizenz(sLizenz, sIK, bTest)
    End Function

    ''' <summary>
    ''' The private name ISession_Item differs from the member it implements; through ISession it is
    ''' IsIKLizenz, a read-only property with three index arguments that are passed in the same
    ''' order to the class's IsIKLizenz.
    ''' </summary>
    Private ReadOnly Property ISession_Item(ByVal sIK As String, ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean Implements ISession.IsIKLizenz
        Get
            Return Me.IsIKLizenz(sIK, bTest, vGesetzesVorlage)
        End Get
    End Property
    ''' <summary>
    ''' Works like IsIKLizenz but without an IK argument; bTest and the Object-typed
    ''' vGesetzesVorlage are passed on positionally and untouched.
    ''' </summary>
    Private ReadOnly Property ISession_IsGVLizenz(ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean Implements ISession.IsGVLizenz
        Get
            Return Me.IsGVLizenz(bTest, vGesetzesVorlage)
        End Get
    End Property

    ''' <summary>
    ''' The db lookups that follow share one shape: the Object key nNummer is forwarded untouched
    ''' and the Object result is returned as it comes, and this wrapper adds no key conversion or
    ''' not-found handling.
    ''' </summary>
    Private Function ISession_dbGesetzesVorlage(ByVal nNummer As Object) As Object Implements ISession.dbGesetzesVorlage
        Return dbGesetzesVorlage(nNummer)
    End Function

    Private Function ISession_dbPrüfverfahren(ByVal nNummer As Object) As Object Implements ISession.dbPrüfverfahren
        Return dbPrüfverfahren(nNummer)
    End Function

    Private Function ISession_dbNachrichtenGruppenTyp(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenGruppenTyp
        Return dbNachrichtenGruppenTyp(nNummer)
    End Function

    Private Function ISession_dbNachrichtenGruppenTypZuordnung(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenGruppenTypZuordnung
        Return dbNachrichtenGruppenTypZuordnung(nNummer)
    End Function

    Private Function ISession_dbNachrichtenTyp(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenTyp
        Return dbNachrichtenTyp(nNummer)
    End Function

    Private Function ISession_dbNachrichtenTypVariante(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenTypVariante
        Return dbNachrichtenTypVariante(nNummer)
    End Function

    Private Function ISession_dbNachrichtenTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenTypVariantenVorgabe
        Return dbNachrichtenTypVariantenVorgabe(nNummer)
    End Function

    Private Function ISession_dbNachrichtenTypZuordnung(ByVal nNummer As Object) As Object Implements ISession.dbNachrichtenTypZuordnung
        Return dbNachrichtenTypZuordnung(nNummer)
    End Function

    Private Function ISession_dbReferenzFeldTyp(ByVal nNummer As Object) As Object Implements ISession.dbReferenzFeldTyp
        Return dbReferenzFeldTyp(nNummer)
    End Function

    Private Function ISession_dbReferenzObjektTyp(ByVal nNummer As Object) As Object Implements ISession.dbReferenzObjektTyp
        Return dbReferenzObjektTyp(nNummer)
    End Function

    Private Function ISession_dbRegelnFachverfahren(ByVal nNummer As Object) As Object Implements ISession.dbRegelnFachverfahren
        Return dbRegelnFachverfahren(nNummer)
    End Function

    Private Function ISession_dbSegmentGruppenTyp(ByVal nNummer As Object) As Object Implements ISession.dbSegmentGruppenTyp
        Return dbSegmentGruppenTyp(nNummer)
    End Function

    Private Function ISession_dbSegmentGruppenTypVariante(ByVal nNummer As Object) As Object Implements ISession.dbSegmentGruppenTypVariante
        Return dbSegmentGruppenTypVariante(nNummer)
    End Function

    Private Function ISession_dbSegmentGruppenTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements ISession.dbSegmentGruppenTypVariantenVorgabe
        Return dbSegmentGruppenTypVariantenVorgabe(nNummer)
    End Function

    Private Function ISession_dbSegmentGruppenTypZuordnung(ByVal nNummer As Object) As Object Implements ISession.dbSegmentGruppenTypZuordnung
        Return dbSegmentGruppenTypZuordnung(nNummer)
    End Function

    Private Function ISession_dbSegmentTyp(ByVal nNummer As Object) As Object Implements ISession.dbSegmentTyp
        Return dbSegmentTyp(nNummer)
    End Function

    Private Function ISession_dbSegmentTypVariante(ByVal nNummer As Object) As Object Implements ISession.dbSegmentTypVariante
        Return dbSegmentTypVariante(nNummer)
    End Function

    Private Function ISession_dbSegmentTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements ISession.dbSegmentTypVariantenVorgabe
        Return dbSegmentTypVariantenVorgabe(nNummer)
    End Function

    ''' <summary>
    ''' This lookup differs from its neighbours because its key is a segment type variant value
    ''' rather than a number, yet it is still forwarded unchanged.
    ''' </summary>
    Private Function ISession_dbSegmentFelder(ByVal vSegmentTypVariante As Object) As Object Implements ISession.dbSegmentFelder
        Return dbSegmentFelder(vSegmentTypVariante)
    End Function

    Private Function ISession_dbSegmentFeldTyp(ByVal nNummer As Object) As Object Implements ISession.dbSegmentFeldTyp
        Return dbSegmentFeldTyp(nNummer)
    End Function

    Private Function ISession_dbSegmentFeldTypZuordnung(ByVal nNummer As Object) As Object Implements ISession.dbSegmentFeldTypZuordnung
        Return dbSegmentFeldTypZuordnung(nNummer)
    End Function

    Private Function ISession_dbVersandEinheitsTyp(ByVal nNummer As Object) As Object Implements ISession.dbVersandEinheitsTyp
        Return dbVersandEinheitsTyp(nNummer)
    End Function

    Private Function ISession_dbVerfahrensKennung(ByVal nNummer As Object) As Object Implements ISession.dbVerfahrensKennung
        Return dbVerfahrensKennung(nNummer)
    End Function

    Private Function ISession_dbVerfahrenTyp(ByVal nNummer As Object) As Object Implements ISession.dbVerfahrenTyp
        Return dbVerfahrenTyp(nNummer)
    End Function

    Private Function ISession_dbBenutzer(ByVal nNummer As Object) As Object Implements ISession.dbBenutzer
        Return dbBenutzer(nNummer)
    End Function

    Private Function ISession_dbModul(ByVal nNummer As Object) As Object Implements ISession.dbModul
        Return dbModul(nNummer)
    End Function

    ''' <summary>
    ''' The table is chosen only by the sStrukturTabelle string, which is passed through with no
    ''' validation, so an unknown name is handled, or not, by the class member.
    ''' </summary>
    Private Function ISession_StrukturTabellenListe(ByVal sStrukturTabelle As String) As Object Implements ISession.StrukturTabellenListe
        Return StrukturTabellenListe(sStrukturTabelle)
    End Function

    ''' <summary>
    ''' Both arguments are optional and arrive as Nothing when omitted; the wrapper does no
    ''' reloading of its own and passes them on in the same order.
    ''' </summary>
    Private Sub ISession_StrukturTabellenErneutLaden(Optional ByVal sStrukturTabelle As Object = Nothing, Optional ByVal lNummer As Object = Nothing) Implements ISession.StrukturTabellenErneutLaden
        StrukturTabellenErneutLaden(sStrukturTabelle, lNummer)
    End Sub

    Private Function ISession_NutzerBereich() As String Implements ISession.NutzerBereich
        Return NutzerBereich()
    End Function
    Private Function ISession_NutzArt() As String Implements ISession.NutzArt
        Return NutzArt()
    End Function
    Private Function ISession_ProduktArt() As String Implements ISession.ProduktArt
        Return ProduktArt()
    End Function
    Private Function ISession_ProduktKennung() As String Implements ISession.ProduktKennung
        Return ProduktKennung()
    End Function

    ''' <summary>
    ''' Assigning to the function name instead of using Return yields the same result; dZeitpunkt
    ''' stays Nothing when the caller gives no time.
    ''' </summary>
    Private Function ISession_ProtokollSchreiben(ByVal sTyp As String, ByVal nCode As Integer, ByVal nObjektTyp As Byte, ByVal nObjektNummer As Integer, ByVal sBenutzer As String, ByVal sMeldung As String, Optional ByVal dZeitpunkt As Object = Nothing) As Boolean Implements ISession.ProtokollSchreiben
        ISession_ProtokollSchreiben = ProtokollSchreiben(sTyp, nCode, nObjektTyp, nObjektNummer, sBenutzer, sMeldung, dZeitpunkt)
    End Function
    Private Function ISession_DBHinweise() As Object Implements ISession.DBHinweise
        Return DBHinweise()
    End Function
    ''' <summary>
    ''' Modus is typed Object and forwarded as it is, so any mode value the caller supplies reaches
    ''' DBDebug without a type check.
    ''' </summary>
    Private Function ISession_DBDebug(ByVal Modus As Object) As Object Implements ISession.DBDebug
        Return DBDebug(Modus)
    End Function
    Private Function ISession_PrinterListeServer() As Object Implements ISession.PrinterListeServer
        Return PrinterListeServer()
    End Function
    Private Function ISession_IKInfo(ByVal IKen As Object) As Object Implements ISession.IKInfo
        Return IKInfo(IKen)
    End Function
    Private ReadOnly Property ISession_JobinDir() As String Implements ISession.JobinDir
        Get
            Return JobinDir
        End Get
    End Property
    ''' <summary>
    ''' DateiNr and MandantenIK are declared ByRef, so values assigned to them by Einlesen reach the
    ''' interface caller whenever Einlesen also takes them by reference; the other optional
    ''' arguments arrive as Nothing when omitted.
    ''' </summary>
    Private Function ISession_Einlesen(ByVal Test As Boolean, ByVal Speichern As Boolean, ByVal Datei As String, Optional ByRef DateiNr As Object = Nothing, Optional ByVal DateiName As Object = Nothing, Optional ByVal Bereich As Object = Nothing, Optional ByVal Inkrementell As Object = Nothing, Optional ByVal Auftrag As Object = Nothing, Optional ByVal ExistPrüfen As Object = Nothing, Optional ByVal Verfahren As Object = Nothing, Optional ByRef MandantenIK As Object = Nothing) As Object Implements ISession.Einlesen
        ISession_Einlesen = Me.Einlesen(Test, Speichern, Datei, DateiNr, DateiName, Bereich, Inkrementell, Auftrag, ExistPrüfen, Verfahren, MandantenIK)
    End Function

    Private Function ISession_AbholListe(Optional ByVal Bereich As Object = Nothing) As Object Implements ISession.AbholListe
        ISession_AbholListe = AbholListe(Bereich)
    End Function

    ''' <summary>
    ''' AuftragsDatei is ByRef, like the Einlesen outputs, so an assignment made by DateiAbholen can
    ''' reach the caller, while the String result is returned separately.
    ''' </summary>
    Private Function ISession_DateiAbholen(ByVal Nummer As String, ByVal Name As String, Optional ByRef AuftragsDatei As Object = Nothing) As String Implements ISession.DateiAbholen
        ISession_DateiAbholen = DateiAbholen(Nummer, Name, AuftragsDatei)
    End Function

    Private Function ISession_FallInfo(ByVal sIKKH As String, ByVal vFallNrKH As Object, Optional ByVal dVon As Object = Nothing) As Object Implements ISession.FallInfo
        ISession_FallInfo = FallInfo(sIKKH, vFallNrKH, dVon)
    End Function

    Private Function ISession_GetStati(ByVal vDOKIDs As Object) As Object Implements ISession.GetStati
        ISession_GetStati = GetStati(vDOKIDs)
    End Function
    Private Function ISession_ModulListe() As Object Implements ISession.ModulListe
        Return ModulListe()
    End Function

    ''' <summary>
    ''' Call is only the syntax used to invoke the Sub here; the interface caller gets no result and
    ''' relies on the class member's side effects.
    ''' </summary>
    Private Sub ISession_PatchLevelAktualisieren() Implements ISession.PatchLevelAktualisieren
        Call PatchLevelAktualisieren()
    End Sub
    Private Function ISession_PatchLevelErmitteln() As String Implements ISession.PatchLevelErmitteln
        Return PatchLevelErmitteln()
    End Function
    Private Sub ISession_LizenzErmitteln() Implements ISession.LizenzErmitteln
        Call LizenzErmitteln()
    End Sub
    Private Function ISession_TabellenFelder(ByVal TabellenName As String) As Object Implements ISession.TabellenFelder
        ISession_TabellenFelder = TabellenFelder(TabellenName)
    End Function

    Private Function ISession_GetDBMS() As String Implements ISession.GetDBMS
        ISession_GetDBMS = GetDBMS()
    End Function
    ''' <summary>
    ''' sPfad is optional and becomes Nothing when left out; it is passed on with sKennung in that
    ''' order.
    ''' </summary>
    Private Function ISession_Verzeichnis(ByVal sKennung As String, Optional ByVal sPfad As Object = Nothing) As Object Implements ISession.Verzeichnis
        ISession_Verzeichnis = Me.Verzeichnis(sKennung, sPfad)
    End Function

    Private Function ISession_InfoListenAnzeigen() As Boolean Implements ISession.InfoListenAnzeigen
        ISession_InfoListenAnzeigen = InfoListenAnzeigen()
    End Function

    Private Function ISession_AnzeigeAMD() As Boolean Implements ISession.AnzeigeAMD
        ISession_AnzeigeAMD = AnzeigeAMD()
    End Function
    ''' <summary>
    ''' The two references are typed Object and passed on positionally, so their order must match
    ''' the class's EinstellungLesen.
    ''' </summary>
    Private Function ISession_EinstellungLesen(ByVal Kennung As String, ByVal Referenz1 As Object, ByVal Referenz2 As Object) As Object Implements ISession.EinstellungLesen
        ISession_EinstellungLesen = EinstellungLesen(Kennung, Referenz1, Referenz2)
    End Function
    Private Function ISession_Einstellungen(ByVal Kennung As String) As Object Implements ISession.Einstellungen
        ISession_Einstellungen = Einstellungen(Kennung)
    End Function
    Private Function ISession_EinstellungsReferenzen1(ByVal Kennung As String) As Object Implements ISession.EinstellungsReferenzen1
        ISession_EinstellungsReferenzen1 = EinstellungsReferenzen1(Kennung)
    End Function
    Private Function ISession_EinstellungsReferenzen2(ByVal Kennung As String) As Object Implements ISession.EinstellungsReferenzen2
        ISession_EinstellungsReferenzen2 = EinstellungsReferenzen2(Kennung)
    End Function
    ''' <summary>
    ''' This is a read-write property with a parameter; both accessors forward sExeName unchanged,
    ''' so a Set and a later Get with the same key go to the same indexed member of the class.
    ''' </summary>
    Private Property ISession_BenutzerEinstellung(ByVal sExeName As String) As Object Implements ISession.BenutzerEinstellung
        Get
            Return BenutzerEinstellung(sExeName)
        End Get
        Set(ByVal value As Object)
            BenutzerEinstellung(sExeName) = value
        End Set
    End Property

    ''' <summary>
    ''' The date range and the optional BerichtNummer are forwarded in the order given; an omitted
    ''' BerichtNummer reaches DALEBerichtStatus as Nothing.
    ''' </summary>
    Private Function ISession_DALEBerichtStatus(ByVal IKMandant As String, ByVal DatumVon As Date, ByVal DatumBis As Date, Optional ByVal BerichtNummer As Object = Nothing) As Object Implements ISession.DALEBerichtStatus
        ISession_DALEBerichtStatus = DALEBerichtStatus(IKMandant, DatumVon, DatumBis, BerichtNummer)
    End Function
    Private Function ISession_KatalogListe(ByVal Kataloge As Object) As Object Implements ISession.KatalogListe
        ISession_KatalogListe = KatalogListe(Kataloge)
    End Function
    Private Function ISession_SchluesselListe(ByVal Schluessel As Object) As Object Implements ISession.SchluesselListe
        ISession_SchluesselListe = SchluesselListe(Schluessel)
    End Function
    Private Function ISession_SessionsAktiv() As Object Implements ISession.SessionsAktiv
        Return SessionsAktiv()
    End Function

    ''' <summary>
    ''' Returns an Integer of the same type that the DokumentAusgabe members below take as
    ''' iAuftragsID; each of those members forwards that ID unchanged.
    ''' </summary>
    Private Function ISession_DokumentAusgabeStarten(ByVal sTyp As String, ByVal vNummern As Object) As Integer Implements ISession.DokumentAusgabeStarten
        Return DokumentAusgabeStarten(sTyp, vNummern)
    End Function
    Private Function ISession_DokumentAusgabeStatus(ByVal iAuftragsID As Integer) As String Implements ISession.DokumentAusgabeStatus
        Return DokumentAusgabeStatus(iAuftragsID)
    End Function
    Private Function ISession_DokumentAusgabeAuslesen(ByVal iAuftragsID As Integer) As Object Implements ISession.DokumentAusgabeAuslesen
        Return DokumentAusgabeAuslesen(iAuftragsID)
    End Function
    Private Function ISession_DokumentAusgabeAbbrechen(ByVal iAuftragsID As Integer) As Boolean Implements ISession.DokumentAusgabeAbbrechen
        Return DokumentAusgabeAbbrechen(iAuftragsID)
    End Function
    Private Function ISession_DokumentAusgabeInfo(ByVal iAuftragsID As Integer) As String Implements ISession.DokumentAusgabeInfo
        Return DokumentAusgabeInfo(iAuftragsID)
    End Function
    ''' <summary>
    ''' Takes no ID and returns an Integer of the same kind that the other DokumentAusgabe members
    ''' accept.
    ''' </summary>
    Private Function ISession_DokumentAusgabeAktiveAuftragsID() As Integer Implements ISession.DokumentAusgabeAktiveAuftragsID
        Return DokumentAusgabeAktiveAuftragsID()
    End Function

    ''' <summary>
    ''' StringRef and NoDestroy can also be written through ISession; each accessor reads or assigns
    ''' the class member of the same name.
    ''' </summary>
    Private Property ISession_StringRef() As String Implements ISession.StringRef
        Get
            Return StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property
    Private Property ISession_NoDestroy() As Boolean Implements ISession.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            NoDestroy = Value
        End Set
    End Property
End Class

''' <summary>
''' The fixed Guid and ProgId give COM clients a stable class identity and a name to create it by.
''' ClassInterfaceType.None with ISessionFactory as the default interface means COM sees only that
''' interface's members, with no class interface generated.
''' </summary>
<ComVisible(True),
    Guid("A2355CC0-959A-5599-AE89-D4FB3EBC2C40"),
    ProgId("PriteRia.SessionFactory"),
    ClassInterface(ClassInterfaceType.None),
    ComDefaultInterface(GetType(ISessionFactory))>
Public NotInheritable Class SessionFactory
    Inherits IXRORIOObject
    Implements ISessionFactory
    ''' <summary>
    ''' This identifier is returned unchanged by getId as the type id of this proxy.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/SessionFactory:1.0"
    ''' <summary>
    ''' ClassName is overridden to return this fixed name.
    ''' </summary>
    Private Const _sClassName As String = "SessionFactory"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' COM creation needs this public parameterless constructor. CheckFactRef is called before
    ''' oFactRef is read, so the helper can set up its factory reference first, and the instance
    ''' then stores that reference in _oObjRef.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ClntOrbHelper.CheckFactRef()
        _oObjRef = ClntOrbHelper.oFactRef
    End Sub
    ''' <summary>
    ''' Every remote call below passes CheckRef rather than _oObjRef. A reference that is Nothing is
    ''' fetched again from ClntOrbHelper before use, and one that is not Nothing is returned with no
    ''' further check.
    ''' </summary>
    Protected Overrides Function CheckRef() As IDB.Orb.OrbObjRef
        If _oObjRef Is Nothing Then
            ClntOrbHelper.CheckFactRef()
            _oObjRef = ClntOrbHelper.oFactRef
        End If
        Return _oObjRef
    End Function
    ''' <summary>
    ''' asIn(-1) declares an empty array because NewSession sends no arguments, and Static creates
    ''' it once per instance for reuse on later calls. The Object result is narrowed to Session with
    ''' CType, so a result of another type raises InvalidCastException, which is not caught because
    ''' the Catch handles only PCSVBException.
    ''' </summary>
    Public Function NewSession() As Session Implements ISessionFactory.NewSession
        Static asIn(-1) As String
        Try
            NewSession = CType(ClntOrbHelper.fno_(CheckRef, "NewSession", asIn), Session)
        Catch oIXRORIOEx As PCSVBException
            ' The HRESULT is a fixed base plus the remote error number: number 5 gives -2146828288
            ' + 5 = -2146828283, so a COM client can get the number back by subtracting the base.
            ' The description is carried over as the message.
            Throw New COMException(oIXRORIOEx.p_description, -2146828288 + oIXRORIOEx.number)
        End Try
    End Function

    Public Function ModuleTime(ByVal ModulName As String) As Date Implements ISessionFactory.ModuleTime
        ' The names in asIn line up by position with the values passed after it; here the single
        ' name ModulName goes with the ModulName argument.
        Static asIn() As String = {"ModulName"}
        Try
            ModuleTime = ClntOrbHelper.fnd_vs(CheckRef, "ModuleTime", asIn, ModulName)
        Catch oIXRORIOEx As PCSVBException
            ' Same translation as in NewSession: only PCSVBException is turned into a
            ' COMException, and any other exception passes through unchanged.
            Throw New COMException(oIXRORIOEx.p_description, -2146828288 + oIXRORIOEx.number)
        End Try
    End Function
    ''' <summary>
    ''' Two names are listed for two values, ModulName and Data, in the same order as the arguments.
    ''' Data is declared ByRef, so the helper can hand a different array back to the caller.
    ''' </summary>
    Public Sub ModuleData(ByVal ModulName As String, ByRef Data As Array) Implements ISessionFactory.ModuleData
        Static asIn() As String = {"ModulName", "Data"}
        Try
            ClntOrbHelper.prc_vsray(CheckRef, "ModuleData", asIn, ModulName, Data)
        Catch oIXRORIOEx As PCSVBException
            Throw New COMException(oIXRORIOEx.p_description, -2146828288 + oIXRORIOEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' [Class] is bracketed because Class is a reserved word. The value is sent under the parameter
    ''' name "Class", and the created object comes back as Object, so the caller must know what to
    ''' cast it to.
    ''' </summary>
    Public Function Create(ByVal [Class] As String) As Object Implements ISessionFactory.Create
        Static asIn() As String = {"Class"}
        Try
            Create = ClntOrbHelper.fno_vs(CheckRef, "Create", asIn, [Class])
        Catch oIXRORIOEx As PCSVBException
            Throw New COMException(oIXRORIOEx.p_description, -2146828288 + oIXRORIOEx.number)
        End Try
    End Function

    ''' <summary>
    ''' StringRef and NoDestroy only delegate to IXRORIOObject. They are overridden so they can
    ''' carry the Implements clause for ISessionFactory while the base class keeps the value.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ISessionFactory.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property
    Public Overrides Property NoDestroy() As Boolean Implements ISessionFactory.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property
End Class
