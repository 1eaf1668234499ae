' Provides a COM-visible client object whose members hold no logic of their own. Each member
' forwards its call by name to a ClntOrbHelper routine, passing CheckRef, a static array of
' parameter names and the argument values, and returns what the helper gives back or leaves it in
' the ByRef arguments. Nothing is cached, so every property read or method call is a fresh helper
' call. Every forwarding member turns a PCSVBException into a COMException, so COM callers see a
' single error form. Record, RecordLesen and RecordSchreiben add a typed .NET layer over the two
' many-argument calls DateiInhausPartnerLesen and DateiInhausPartnerSchreiben, converting between
' structure fields and Object arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic

''' <summary>
''' ClassInterfaceType.None suppresses the automatically generated class interface. COM clients
''' therefore reach this object only through IDateiInhausPartner, which ComDefaultInterface makes
''' the default. A public member added here is visible to COM only if it is also declared on that
''' interface and linked with Implements. The Guid and ProgId identify the class in the COM
''' registration, so existing clients that look it up by them depend on both staying unchanged.
''' </summary>
<ComVisible(True), Guid("3A0A9A09-9D57-550F-9309-3F055154CDEC"), ProgId("PriteRia.DateiInhausPartner"), ComDefaultInterface(GetType(IDateiInhausPartner)), ClassInterface(ClassInterfaceType.None)> Public NotInheritable Class DateiInhausPartner
	Inherits PCSObject
    Implements IDateiInhausPartner

    ''' <summary>TypeID</summary>
    Private Const sTypeId As String = "IDL:PCS/DateiInhausPartner:1.0"

    ''' <summary>
    ''' Returns the fixed type identifier held in sTypeId. Because this overrides the PCSObject
    ''' member, a call made through a PCSObject reference also yields this string. No helper call is
    ''' made.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>Klassenname</summary>
    Private Const _sClassName As String = "DateiInhausPartner"
    ''' <summary>
    ''' Supplies the class name constant through the overridable ClassName property of PCSObject.
    ''' Like getId, it is answered locally without a helper call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Ruft Ojekt als Struktur ab
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiInhausPartner.Export
        ' The Static local array is built on the first call and reused by later calls on the same
        ' instance. It lists one name per argument, in the same order as the arguments that follow
        ' in the helper call. The same pattern repeats in every forwarding member below.
        Static ahsParameterName() As String = {"isStruktur"}
        Try
            ' isStruktur is passed exactly as given, which is Nothing when the caller omits it.
            ' The helper's result is returned as an untyped Object.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", ahsParameterName, isStruktur)
        Catch oPCSVBEx As PCSVBException
            ' The HRESULT is the fixed base plus the PCSVBException number, so number 5 becomes
            ' -2146828283 and number 0 gives the base itself. The exception's description becomes
            ' the COM error message. Every Catch block in this class uses the same formula, so
            ' error numbers seen by COM clients stay consistent across members.
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Liste der Objekt-Eigenschaften
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IDateiInhausPartner.ObjektLeseFelder
        ' The empty name array goes with a call that sends no arguments. It is still passed, so
        ' every helper call starts with the same reference, method name and name array.
        Static ahsParameterName() As String = {}
        Try
            ' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in
            ' the remote method name they send. Each returns the helper's list unchanged as an
            ' Object.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Liste der für insert bzw. update nötigen Felder
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IDateiInhausPartner.ObjektSchreibFelder
        Static ahsParameterName() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Liste der Eigenschaften, die zur Identifikation dienen können.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IDateiInhausPartner.ObjektIdentifikationsFelder
        Static ahsParameterName() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function


    ''' <summary>
    ''' Lese alle Felder anhand Objekt Schlüssel
    ''' </summary>
    Public Sub DateiInhausPartnerLesen(Optional ByVal Nummer As Object = Nothing, Optional ByRef Richtung As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef EigentümerIK As Object = Nothing, Optional ByRef StatusVerarbeitung As Object = Nothing, Optional ByRef Bereitstellung As Object = Nothing, Optional ByRef EinspielungBeginn As Object = Nothing, Optional ByRef EinspielungEnde As Object = Nothing, Optional ByRef PrüfungBeginn As Object = Nothing, Optional ByRef PrüfungEnde As Object = Nothing, Optional ByRef AnzahlNachrichten As Object = Nothing, Optional ByRef AnzahlNachrichtenOk As Object = Nothing, Optional ByRef AnzahlNachrichtenFehler As Object = Nothing, Optional ByRef AnzahlZeilenDefekt As Object = Nothing, Optional ByRef VerfahrenNr As Object = Nothing, Optional ByRef Dateiart As Object = Nothing, Optional ByRef DateiReferenzNr As Object = Nothing, Optional ByRef TestDaten As Object = Nothing, Optional ByRef Protokoll As Object = Nothing, Optional ByRef Bindungen As Object = Nothing, Optional ByRef FehlerNachrichten As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef VersandEinheitsTyp As Object = Nothing, Optional ByRef AbsenderIK As Object = Nothing, Optional ByRef EmpfängerIK As Object = Nothing, Optional ByRef PhysikalischerEmpfängerIK As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef SicherungsVerzeichnis As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef TimeOut As Object = Nothing, Optional ByRef Transfernummer As Object = Nothing, Optional ByRef CheckSumme As Object = Nothing, Optional ByRef DateiModus As Object = Nothing)
        ' Thirty-four names, one per parameter. They include Protokoll, Bindungen and
        ' FehlerNachrichten, which DateiInhausPartnerSchreiben neither accepts nor sends.
        ' RecordLesen reads its results back by position, param(0) to param(33), so this order and
        ' the parameter order must change together.
        Static ahsParameterName() As String = {"Nummer", "Richtung", "Name", "Verzeichnis", "EigentümerIK", "StatusVerarbeitung", "Bereitstellung", "EinspielungBeginn", "EinspielungEnde", "PrüfungBeginn", "PrüfungEnde", "AnzahlNachrichten", "AnzahlNachrichtenOk", "AnzahlNachrichtenFehler", "AnzahlZeilenDefekt", "VerfahrenNr", "Dateiart", "DateiReferenzNr", "TestDaten", "Protokoll", "Bindungen", "FehlerNachrichten", "GesetzesVorlage", "VersandEinheitsTyp", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "Vorsystem", "SicherungsVerzeichnis", "HinweisText", "TimeOut", "Transfernummer", "CheckSumme", "DateiModus"}
        Try
            ' Nummer is the only ByVal parameter; the other 33 are ByRef, so values the helper
            ' writes into them reach the caller's variables. An argument the caller leaves out
            ' becomes a temporary, and anything written to it is discarded. This Sub has no
            ' Implements clause, so with ClassInterfaceType.None it is callable only from .NET, as
            ' RecordLesen does.
            ClntOrbHelper.prc_vvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "DateiInhausPartnerLesen", ahsParameterName, Nummer, Richtung, Name, Verzeichnis, EigentümerIK, StatusVerarbeitung, Bereitstellung, EinspielungBeginn, EinspielungEnde, PrüfungBeginn, PrüfungEnde, AnzahlNachrichten, AnzahlNachrichtenOk, AnzahlNachrichtenFehler, AnzahlZeilenDefekt, VerfahrenNr, Dateiart, DateiReferenzNr, TestDaten, Protokoll, Bindungen, FehlerNachrichten, GesetzesVorlage, VersandEinheitsTyp, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, Vorsystem, SicherungsVerzeichnis, HinweisText, TimeOut, Transfernummer, CheckSumme, DateiModus)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub


    ''' <summary>
    ''' Schreibe alle Felder anhand Objekt Schlüssel
    ''' </summary>
    Public Sub DateiInhausPartnerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Richtung As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Verzeichnis As Object = Nothing, Optional ByVal EigentümerIK As Object = Nothing, Optional ByVal StatusVerarbeitung As Object = Nothing, Optional ByVal Bereitstellung As Object = Nothing, Optional ByVal EinspielungBeginn As Object = Nothing, Optional ByVal EinspielungEnde As Object = Nothing, Optional ByVal PrüfungBeginn As Object = Nothing, Optional ByVal PrüfungEnde As Object = Nothing, Optional ByVal AnzahlNachrichten As Object = Nothing, Optional ByVal AnzahlNachrichtenOk As Object = Nothing, Optional ByVal AnzahlNachrichtenFehler As Object = Nothing, Optional ByVal AnzahlZeilenDefekt As Object = Nothing, Optional ByVal VerfahrenNr As Object = Nothing, Optional ByVal Dateiart As Object = Nothing, Optional ByVal DateiReferenzNr As Object = Nothing, Optional ByVal TestDaten As Object = Nothing, Optional ByVal GesetzesVorlage As Object = Nothing, Optional ByVal VersandEinheitsTyp As Object = Nothing, Optional ByVal AbsenderIK As Object = Nothing, Optional ByVal EmpfängerIK As Object = Nothing, Optional ByVal PhysikalischerEmpfängerIK As Object = Nothing, Optional ByVal Vorsystem As Object = Nothing, Optional ByVal SicherungsVerzeichnis As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal TimeOut As Object = Nothing, Optional ByVal Transfernummer As Object = Nothing, Optional ByVal CheckSumme As Object = Nothing, Optional ByVal DateiModus As Object = Nothing)
        ' Thirty-one names, because Protokoll, Bindungen and FehlerNachrichten from the read call
        ' are absent. As a result, positions here no longer match the read list for any field
        ' after TestDaten.
        Static ahsParameterName() As String = {"Nummer", "Richtung", "Name", "Verzeichnis", "EigentümerIK", "StatusVerarbeitung", "Bereitstellung", "EinspielungBeginn", "EinspielungEnde", "PrüfungBeginn", "PrüfungEnde", "AnzahlNachrichten", "AnzahlNachrichtenOk", "AnzahlNachrichtenFehler", "AnzahlZeilenDefekt", "VerfahrenNr", "Dateiart", "DateiReferenzNr", "TestDaten", "GesetzesVorlage", "VersandEinheitsTyp", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "Vorsystem", "SicherungsVerzeichnis", "HinweisText", "TimeOut", "Transfernummer", "CheckSumme", "DateiModus"}
        Try
            ' The argument directions are the reverse of the read call: Nummer is the only ByRef
            ' argument, so a number the helper assigns comes back in it, and every other field is
            ' sent by value. RecordSchreiben depends on that write-back for its return value. Like
            ' the read call, this Sub is not on the COM interface.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "DateiInhausPartnerSchreiben", ahsParameterName, Nummer, Richtung, Name, Verzeichnis, EigentümerIK, StatusVerarbeitung, Bereitstellung, EinspielungBeginn, EinspielungEnde, PrüfungBeginn, PrüfungEnde, AnzahlNachrichten, AnzahlNachrichtenOk, AnzahlNachrichtenFehler, AnzahlZeilenDefekt, VerfahrenNr, Dateiart, DateiReferenzNr, TestDaten, GesetzesVorlage, VersandEinheitsTyp, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, Vorsystem, SicherungsVerzeichnis, HinweisText, TimeOut, Transfernummer, CheckSumme, DateiModus)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the number through get_Nummer on every access. With Option Strict Off, any conversion
    ''' of the helper's result to Integer happens implicitly at run time.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IDateiInhausPartner.Nummer
        Get
            Static ahsParameterName() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feldwert des angegebenen Feldes lesen, schreiben
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiInhausPartner.Feld
        Get
            ' As the Default property, Feld lets callers write obj("Feldname") for both reading
            ' and writing. The getter sends get_Feld with the field name only.
            Static ahsParameterName() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", ahsParameterName, sFeldName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static ahsParameterName() As String = {"sFeldName", "value"}
            Try
                ' The setter sends put_Feld with the field name followed by the new value,
                ' matching its two-entry name array. No field name is validated here; a rejected
                ' name surfaces only as the converted exception below.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", ahsParameterName, sFeldName, value)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Liste der Werte der Eigenschaften, die zur Identifikation dienen können.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IDateiInhausPartner.ObjektKennung
        Get
            Static ahsParameterName() As String = {}
            Try
                ' The identification values are fetched freshly on each read. Two reads can
                ' therefore differ if the object changed in between.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Objekt als String: Key1;Key2; ...
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IDateiInhausPartner.ObjektEintrag
        Get
            Static ahsParameterName() As String = {}
            Try
                ' This is the only one of the three identification getters typed String. The key
                ' text is returned exactly as the helper produces it, with no splitting or
                ' trimming here.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Bedingungszeichenfolge mit Feldnamen = Wert Kriterien
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IDateiInhausPartner.ObjektKriterien
        Get
            Static ahsParameterName() As String = {}
            Try
                ' ObjektKriterien returns an Object rather than a String, so callers must convert
                ' it themselves before using it as a condition text.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Erneut Einlesen
    ''' </summary>
    Public Sub ErneutesEinlesen(Optional ByVal sBenutzerKennungProtokoll As Object = Nothing, Optional ByVal sBenutzerKennungDokumentation As Object = Nothing) Implements IDateiInhausPartner.ErneutesEinlesen
        Static ahsParameterName() As String = {"sBenutzerKennungProtokoll", "sBenutzerKennungDokumentation"}
        Try
            ' Both user identifiers are optional and are sent as Nothing when omitted. This method
            ' checks neither value.
            ClntOrbHelper.prc_vvvv(CheckRef, "ErneutesEinlesen", ahsParameterName, sBenutzerKennungProtokoll, sBenutzerKennungDokumentation)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Erneut Prüfen
    ''' </summary>
    Public Sub ErneutesVorprüfen(Optional ByVal bNachrichtenZurücksetzen As Object = Nothing, Optional ByVal sBenutzerKennung As Object = Nothing) Implements IDateiInhausPartner.ErneutesVorprüfen
        Static ahsParameterName() As String = {"bNachrichtenZurücksetzen", "sBenutzerKennung"}
        Try
            ' The remote method name is spelled ErneutesVorpruefen, without the umlaut the .NET
            ' method name carries. The two spellings are independent, so renaming the method does
            ' not change what is sent.
            ClntOrbHelper.prc_vvvv(CheckRef, "ErneutesVorpruefen", ahsParameterName, bNachrichtenZurücksetzen, sBenutzerKennung)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Erneut Übersetzen
    ''' </summary>
    Public Sub ErneutesFachverfahren(Optional ByVal Nummer As Object = Nothing, Optional ByVal sBenutzerKennung As Object = Nothing) Implements IDateiInhausPartner.ErneutesFachverfahren
        Static ahsParameterName() As String = {"Nummer", "sBenutzerKennung"}
        Try
            ' This uses its own Nummer argument, not the Nummer property. The number sent is
            ' whatever the caller passes, or Nothing if it is omitted.
            ClntOrbHelper.prc_vvvv(CheckRef, "ErneutesFachverfahren", ahsParameterName, Nummer, sBenutzerKennung)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Erneut Versenden
    ''' </summary>
    Public Sub ErneutesVersenden(Optional ByVal sBenutzerKennung As Object = Nothing) Implements IDateiInhausPartner.ErneutesVersenden
        Static ahsParameterName() As String = {"sBenutzerKennung"}
        Try
            ' A single optional argument, sent through prc_vv with its one-entry name array.
            ClntOrbHelper.prc_vv(CheckRef, "ErneutesVersenden", ahsParameterName, sBenutzerKennung)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' DateiReferenznummerNeuErmitteln
    ''' </summary>
    Public Function DateiReferenznummerNeuErmitteln() As Integer Implements IDateiInhausPartner.DateiReferenznummerNeuErmitteln
        Static ahsParameterName() As String = {}
        Try
            ' Returns the helper's Integer. The value is not stored on this object, so a later
            ' read of the property or field goes back to the helper.
            DateiReferenznummerNeuErmitteln = ClntOrbHelper.fnl_(CheckRef, "DateiReferenznummerNeuErmitteln", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' DateiTransfernummerNeuErmitteln
    ''' </summary>
    Public Function DateiTransfernummerNeuErmitteln() As Integer Implements IDateiInhausPartner.DateiTransfernummerNeuErmitteln
        Static ahsParameterName() As String = {}
        Try
            ' Same shape as DateiReferenznummerNeuErmitteln, differing only in the remote method
            ' name.
            DateiTransfernummerNeuErmitteln = ClntOrbHelper.fnl_(CheckRef, "DateiTransfernummerNeuErmitteln", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function


    ''' <summary>
    ''' Ruft Felderstruktur ab
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiInhausPartner.RecordSetAusgabe
        Static ahsParameterName() As String = {"sFelder"}
        Try
            ' sFelder is optional and passed untouched. The result is returned as an untyped
            ' Object.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", ahsParameterName, sFelder)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Objekt öffnen
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiInhausPartner.OpenObject
        Static ahsParameterName() As String = {"sSessionId"}
        Try
            ' sSessionId is a required String, unlike most arguments here, which are optional
            ' Objects.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", ahsParameterName, sSessionId)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Objekt schließen
    ''' </summary>
    Public Sub CloseObject() Implements IDateiInhausPartner.CloseObject
        Static ahsParameterName() As String = {}
        Try
            ' Takes no arguments. Any later call on this instance still goes through CheckRef, and
            ' nothing here blocks it after closing.
            ClntOrbHelper.prc_(CheckRef, "CloseObject", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Recordset öffnen
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiInhausPartner.OpenRecordSet
        Static ahsParameterName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' All three arguments are optional Objects sent in the order of the name array.
            ' bNoReadFirst is not interpreted locally.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", ahsParameterName, sWhere, sSortedBy, bNoReadFirst)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Recordset schließen
    ''' </summary>
    Public Sub CloseRecordSet() Implements IDateiInhausPartner.CloseRecordSet
        Static ahsParameterName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub


    ''' <summary>
    ''' RecordSet schreiben
    ''' </summary>
    Property RecordSet(ByVal sFelder As Object) As Object Implements IDateiInhausPartner.RecordSet
        Set(ByVal value As Object)
            ' The setter comes before the getter, which VB allows in any order. put_RecordSet
            ' receives sFelder and then the assigned value.
            Static ahsParameterName() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", ahsParameterName, sFelder, value)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Set
        Get
            Static ahsParameterName() As String = {"sFelder"}
            Try
                ' The getter sends only sFelder to get_RecordSet, matching its one-entry name
                ' array.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", ahsParameterName, sFelder)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Objekt lesen
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiInhausPartner.Objekt
        Static ahsParameterName() As String = {"sFelder"}
        Try
            ' Same helper routine as RecordSetAusgabe and Export. Only the remote method name and
            ' the sFelder value differ.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", ahsParameterName, sFelder)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' The list is read freshly on every property access, so a loop that reads Liste repeatedly
    ''' makes one helper call per read.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IDateiInhausPartner.Liste
        Get
            Static ahsParameterName() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feldliste lesen Recordset
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiInhausPartner.FeldLesen
        Static ahsParameterName() As String = {"Feld", "Where"}
        Try
            ' Feld is ByRef, so text the helper writes back into the field-name argument replaces
            ' the caller's string. FelderLesen below takes Felder ByVal instead.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", ahsParameterName, Feld, Where)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Feldliste lesen Recordset
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiInhausPartner.FelderLesen
        Static ahsParameterName() As String = {"Felder", "Where"}
        Try
            ' Felder is an Object, so it can hold a single name or a list. Where is a required
            ' String.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", ahsParameterName, Felder, Where)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Recordset lesen
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiInhausPartner.RecordSetLesen
        Static ahsParameterName() As String = {"Felder", "Where"}
        Try
            ' Uses the same helper routine as FelderLesen, differing only in the remote method
            ' name.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", ahsParameterName, Felder, Where)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Die absolute Position liest oder schreibt den Satznummer aktuellen Datensatz.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IDateiInhausPartner.AbsolutePosition
        Get
            Static ahsParameterName() As String = {}
            Try
                ' The position is read from the helper on each access and is not kept locally.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static ahsParameterName() As String = {"value"}
            Try
                ' The new position is sent as an Integer through prc_vl. No range is checked here.
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", ahsParameterName, value)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Ende des Recordset
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IDateiInhausPartner.EOF
        Get
            Static ahsParameterName() As String = {}
            Try
                ' EOF is queried remotely on each read. A loop testing it once per row costs one
                ' helper call per iteration in addition to the move call.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Anzahl der Zeilen im Recordset
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IDateiInhausPartner.RowCount
        Get
            Static ahsParameterName() As String = {}
            Try
                ' Returns the helper's row count as an Integer on each read.
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", ahsParameterName)
            Catch oPCSVBEx As PCSVBException
                Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Object Nummer ziehen
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IDateiInhausPartner.NummerZiehen
        Static ahsParameterName() As String = {}
        Try
            ' Returns the drawn number. It is not written to the Nummer property or any local
            ' state.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit
    ''' </summary>
    Public Sub Edit() Implements IDateiInhausPartner.Edit
        Static ahsParameterName() As String = {}
        Try
            ' Edit, AddNew, Update and Delete each forward one call and keep no edit state
            ' locally.
            ClntOrbHelper.prc_(CheckRef, "Edit", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' AddNew
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDateiInhausPartner.AddNew
        Static ahsParameterName() As String = {"nNummer"}
        Try
            ' nNummer is optional; when it is omitted, the helper receives Nothing.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", ahsParameterName, nNummer)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Update
    ''' </summary>
    Public Sub Update() Implements IDateiInhausPartner.Update
        Static ahsParameterName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", ahsParameterName)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Löschen
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiInhausPartner.Delete
        Static ahsParameterName() As String = {"Nummer"}
        Try
            ' Nummer is optional here as well. This Sub does not read the Nummer property to fill
            ' it in.
            ClntOrbHelper.prc_vv(CheckRef, "Delete", ahsParameterName, Nummer)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Gehe zu Zeile im Recordset
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiInhausPartner.Move
        Static ahsParameterName() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is a signed Integer, so a negative count is passed through unchanged.
            ' KennungLesen is optional, as in the four Move variants below.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", ahsParameterName, nZeilen, KennungLesen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Gehe zu erste Zeile im Recordset
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiInhausPartner.MoveFirst
        Static ahsParameterName() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape, each passing only
            ' KennungLesen under its own remote method name.
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", ahsParameterName, KennungLesen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Gehe zu letzte Zeile im Recordset
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiInhausPartner.MoveLast
        Static ahsParameterName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", ahsParameterName, KennungLesen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Gehe zu nächste Zeile im Recordset
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiInhausPartner.MoveNext
        Static ahsParameterName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", ahsParameterName, KennungLesen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Gehe zu voriger Zeile im Recordset
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiInhausPartner.MovePrevious
        Static ahsParameterName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", ahsParameterName, KennungLesen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Requery - nZeilen mehr abholen
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiInhausPartner.Requery
        Static ahsParameterName() As String = {"nZeilen"}
        Try
            ' nZeilen is sent as an Integer through prc_vl, with no check on its sign or size.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", ahsParameterName, nZeilen)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Ermittlung, ob eine physische Datei innerhalb des vorhanden ist
    ''' </summary>
    Public Function DateiImSicherungsVerzeichnisVorhanden(ByVal lDateiNr As Integer) As String Implements IDateiInhausPartner.DateiImSicherungsVerzeichnisVorhanden
        Static ahsParameterName() As String = {"lDateiNr"}
        Try
            ' Returns a String rather than a Boolean. The text comes from the helper unchanged.
            DateiImSicherungsVerzeichnisVorhanden = ClntOrbHelper.fns_vl(CheckRef, "DateiImSicherungsVerzeichnisVorhanden", ahsParameterName, lDateiNr)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Erneutes Einspielen einer physischen Datei
    ''' </summary>
    Public Function DateiErneutEinspielen(ByVal lDateiNr As Integer, Optional ByVal bVerprobung As Object = Nothing, Optional ByVal vNurVerzeichnis As Object = Nothing) As String Implements IDateiInhausPartner.DateiErneutEinspielen
        Static ahsParameterName() As String = {"lDateiNr", "bVerprobung", "vNurVerzeichnis"}
        Try
            ' lDateiNr is required; bVerprobung and vNurVerzeichnis are optional and sent as
            ' Nothing when omitted. The result is returned as the helper's String.
            DateiErneutEinspielen = ClntOrbHelper.fns_vlvvvv(CheckRef, "DateiErneutEinspielen", ahsParameterName, lDateiNr, bVerprobung, vNurVerzeichnis)
        Catch oPCSVBEx As PCSVBException
            Throw New COMException(oPCSVBEx.p_description, -2146828288 + oPCSVBEx.number)
        End Try
    End Function


    ''' <summary>
    ''' Re-declared to bind the inherited member to the interface through Implements. Both accessors
    ''' forward to MyBase, so the behavior is that of PCSObject.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String Implements IDateiInhausPartner.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as StringRef: the override exists for the Implements clause, and both accessors
    ''' delegate to MyBase.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean Implements IDateiInhausPartner.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' A typed mirror of the 34 parameters of DateiInhausPartnerLesen, in the same order.
    ''' ComVisible(False) keeps it off the COM surface, along with the two members that use it.
    ''' Protokoll, Bindungen and FehlerNachrichten stay Object because RecordLesen copies them
    ''' without conversion.
    ''' </summary>
    <Serializable(), ComVisible(False)> Public Structure Record
        Dim Nummer As Integer
        Dim Richtung As String
        Dim Name As String
        Dim Verzeichnis As String
        Dim EigentümerIK As String
        Dim StatusVerarbeitung As String
        Dim Bereitstellung As Date
        Dim EinspielungBeginn As Date
        Dim EinspielungEnde As Date
        Dim PrüfungBeginn As Date
        Dim PrüfungEnde As Date
        Dim AnzahlNachrichten As Integer
        Dim AnzahlNachrichtenOk As Integer
        Dim AnzahlNachrichtenFehler As Integer
        Dim AnzahlZeilenDefekt As Integer
        Dim VerfahrenNr As Integer
        Dim Dateiart As String
        Dim DateiReferenzNr As Integer
        Dim TestDaten As Boolean
        Dim Protokoll As Object
        Dim Bindungen As Object
        Dim FehlerNachrichten As Object
        Dim GesetzesVorlage As Integer
        Dim VersandEinheitsTyp As Integer
        Dim AbsenderIK As String
        Dim EmpfängerIK As String
        Dim PhysikalischerEmpfängerIK As String
        Dim Vorsystem As Integer
        Dim SicherungsVerzeichnis As String
        Dim HinweisText As Integer
        Dim TimeOut As Date
        Dim Transfernummer As Integer
        Dim CheckSumme As String
        Dim DateiModus As String
    End Structure

    ''' <summary>
    ''' Lese alle Felder anhand Objekt Schlüssel
    ''' </summary>
    <ComVisible(False)> Public Function RecordLesen() As Record
        ' param(33) declares indices 0 through 33, which is 34 slots, one per read parameter.
        ' Every slot starts as Nothing.
        Dim param(33) As Object
        ' Array elements can be passed to ByRef parameters, so values the helper fills in land
        ' directly in the matching slot of param.
        DateiInhausPartnerLesen(param(0), param(1), param(2), param(3), param(4), param(5), param(6), param(7), param(8), param(9), param(10), param(11), param(12), param(13), param(14), param(15), param(16), param(17), param(18), param(19), param(20), param(21), param(22), param(23), param(24), param(25), param(26), param(27), param(28), param(29), param(30), param(31), param(32), param(33))

        ' Each slot is converted with Convert. A slot still holding Nothing yields 0, an empty
        ' string, Date.MinValue or False. A value that cannot be converted, such as non-numeric
        ' text for an Int32 field, throws a FormatException or InvalidCastException, which is not
        ' turned into a COMException here.
        RecordLesen.Nummer = Convert.ToInt32(param(0))
        RecordLesen.Richtung = Convert.ToString(param(1))
        RecordLesen.Name = Convert.ToString(param(2))
        RecordLesen.Verzeichnis = Convert.ToString(param(3))
        RecordLesen.EigentümerIK = Convert.ToString(param(4))
        RecordLesen.StatusVerarbeitung = Convert.ToString(param(5))
        RecordLesen.Bereitstellung = Convert.ToDateTime(param(6))
        RecordLesen.EinspielungBeginn = Convert.ToDateTime(param(7))
        RecordLesen.EinspielungEnde = Convert.ToDateTime(param(8))
        RecordLesen.PrüfungBeginn = Convert.ToDateTime(param(9))
        RecordLesen.PrüfungEnde = Convert.ToDateTime(param(10))
        RecordLesen.AnzahlNachrichten = Convert.ToInt32(param(11))
        RecordLesen.AnzahlNachrichtenOk = Convert.ToInt32(param(12))
        RecordLesen.AnzahlNachrichtenFehler = Convert.ToInt32(param(13))
        RecordLesen.AnzahlZeilenDefekt = Convert.ToInt32(param(14))
        RecordLesen.VerfahrenNr = Convert.ToInt32(param(15))
        RecordLesen.Dateiart = Convert.ToString(param(16))
        RecordLesen.DateiReferenzNr = Convert.ToInt32(param(17))
        RecordLesen.TestDaten = Convert.ToBoolean(param(18))
        ' Slots 19 to 21 are copied as they are, so their runtime type is whatever the helper
        ' returned.
        RecordLesen.Protokoll = param(19)
        RecordLesen.Bindungen = param(20)
        RecordLesen.FehlerNachrichten = param(21)
        ' From here on, the slot index is three higher than the same field's position in the write
        ' call, because the write call lacks the three slots above. For example, GesetzesVorlage
        ' is slot 22 here but the twentieth argument there.
        RecordLesen.GesetzesVorlage = Convert.ToInt32(param(22))
        RecordLesen.VersandEinheitsTyp = Convert.ToInt32(param(23))
        RecordLesen.AbsenderIK = Convert.ToString(param(24))
        RecordLesen.EmpfängerIK = Convert.ToString(param(25))
        RecordLesen.PhysikalischerEmpfängerIK = Convert.ToString(param(26))
        RecordLesen.Vorsystem = Convert.ToInt32(param(27))
        RecordLesen.SicherungsVerzeichnis = Convert.ToString(param(28))
        RecordLesen.HinweisText = Convert.ToInt32(param(29))
        ' TimeOut is converted to a Date like the other time fields. A Nothing slot therefore
        ' gives Date.MinValue.
        RecordLesen.TimeOut = Convert.ToDateTime(param(30))
        RecordLesen.Transfernummer = Convert.ToInt32(param(31))
        RecordLesen.CheckSumme = Convert.ToString(param(32))
        ' Slot 33 is the last one, matching the upper bound used when param was declared.
        RecordLesen.DateiModus = Convert.ToString(param(33))
    End Function

    ''' <summary>
    ''' Speichern aller Felder
    ''' </summary>
    <ComVisible(False)> Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' tmp_Nummer gives the ByRef Nummer parameter an Object variable to write into. The number
        ' the helper leaves there can then be read after the call.
        Dim tmp_Nummer As Object = r.Nummer
        ' The remaining fields are boxed into the ByVal Object parameters. Fields the caller never
        ' set go out as structure defaults: 0, False, Nothing for strings, and Date.MinValue for
        ' dates. Protokoll, Bindungen and FehlerNachrichten are not sent, because the write call
        ' has no parameters for them.
        DateiInhausPartnerSchreiben(tmp_Nummer, r.Richtung, r.Name, r.Verzeichnis, r.EigentümerIK, r.StatusVerarbeitung, r.Bereitstellung, r.EinspielungBeginn, r.EinspielungEnde, r.PrüfungBeginn, r.PrüfungEnde, r.AnzahlNachrichten, r.AnzahlNachrichtenOk, r.AnzahlNachrichtenFehler, r.AnzahlZeilenDefekt, r.VerfahrenNr, r.Dateiart, r.DateiReferenzNr, r.TestDaten, r.GesetzesVorlage, r.VersandEinheitsTyp, r.AbsenderIK, r.EmpfängerIK, r.PhysikalischerEmpfängerIK, r.Vorsystem, r.SicherungsVerzeichnis, r.HinweisText, r.TimeOut, r.Transfernummer, r.CheckSumme, r.DateiModus)

        ' Returns the number as it stands after the call. If the helper left it untouched, for
        ' example, an r.Nummer of 42 comes back as 42. A Nothing written back converts to 0.
        RecordSchreiben = Convert.ToInt32(tmp_Nummer)
    End Function


End Class
