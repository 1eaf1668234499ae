Imports System.Runtime.InteropServices
Imports vbBedrock
Imports vbBedrock.Interfaces
Imports vbBedrock.FileUtils

''' =========================================================================================
''' <summary>
''' Session - Anmelden, Abmelden, Server beenden
''' </summary>
Partial Public NotInheritable Class Session
    Inherits IXRORIOObject
    Implements ISession


    ''' <summary>
    ''' The result is the server's Boolean from fnb_, returned without change; nothing is cached
    ''' here, so each call goes through the helper again.
    ''' </summary>
    Public Function InfoListenAnzeigen() As Boolean
        ' Static keeps one array per Session instance, built on the first call, and VB.NET locks
        ' that first initialization against concurrent callers. An empty array goes with a call
        ' that passes no arguments after sFuncs.
        Static sFuncs() As String = {}
        ' The Try covers evaluating CheckRef as well as the helper call, so a PCSVBException
        ' thrown by either is mapped the same way.
        Try
            Return ClntOrbHelper.fnb_(CheckRef, "InfoListenAnzeigen", sFuncs)
        Catch ex As PCSVBException
            ' -2146828288 is &H800A0000, the HRESULT base for Visual Basic runtime errors, so the
            ' server's error number becomes the low word. For example, number 5 gives -2146828283
            ' (&H800A0005). A number above 65535 or below zero would carry into the facility bits.
            ' Only PCSVBException is translated here, and any other exception passes out
            ' unchanged. Every method below repeats this mapping, so change them all together.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as InfoListenAnzeigen: no arguments, an empty name array, and the server's
    ''' Boolean handed back as received.
    ''' </summary>
    Public Function AnzeigeAMD() As Boolean
        Static sFuncs() As String = {}
        Try
            Return ClntOrbHelper.fnb_(CheckRef, "AnzeigeAMD", sFuncs)
        Catch ex As PCSVBException
            ' -2146828288 is the same Integer as the hex literal &H800A0000 in the sign-in
            ' members, since VB reads that literal as a negative Integer, so both files produce
            ' identical COM error codes for the same ex.number.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function EinstellungLesen(Kennung As String, Referenz1 As Object, Referenz2 As Object) As Object
        ' The names follow the order of the arguments passed after sFuncs, so add, remove or
        ' reorder both together.
        Static sFuncs() As String = {"Kennung", "Referenz1", "Referenz2"}
        Try
            ' The Object from fnv_vsvvvv is returned as is. Nothing here checks Kennung, Referenz1
            ' or Referenz2, so Nothing or an empty string goes to the helper as given.
            Return ClntOrbHelper.fnv_vsvvvv(CheckRef, "EinstellungLesen", sFuncs, Kennung, Referenz1, Referenz2)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Einstellungen, EinstellungsReferenzen1 and EinstellungsReferenzen2 differ only in the remote
    ''' name. Each sends Kennung as its single argument and returns the helper's Object unchanged.
    ''' </summary>
    Public Function Einstellungen(Kennung As String) As Object
        Static sFuncs() As String = {"Kennung"}
        Try
            Return ClntOrbHelper.fnv_vs(CheckRef, "Einstellungen", sFuncs, Kennung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function EinstellungsReferenzen1(Kennung As String) As Object
        Static sFuncs() As String = {"Kennung"}
        Try
            ' Kennung is not validated here, so an empty string reaches the server and any
            ' complaint about it comes back as the mapped COMException.
            Return ClntOrbHelper.fnv_vs(CheckRef, "EinstellungsReferenzen1", sFuncs, Kennung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function EinstellungsReferenzen2(Kennung As String) As Object
        Static sFuncs() As String = {"Kennung"}
        Try
            Return ClntOrbHelper.fnv_vs(CheckRef, "EinstellungsReferenzen2", sFuncs, Kennung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Reading BenutzerEinstellung(name) or assigning BenutzerEinstellung(name) = x each makes one
    ''' helper call keyed by sExeName, with no local copy of the setting kept between calls.
    ''' </summary>
    Public Property BenutzerEinstellung(sExeName As String) As Object

        Get
            ' The getter and setter keep separate Static arrays, so this list names only sExeName
            ' while the setter's list adds value.
            Static sFuncs() As String = {"sExeName"}
            Try
                ' Getter and setter go to the server under separate names, get_BenutzerEinstellung
                ' and put_BenutzerEinstellung, not under the property name.
                Return ClntOrbHelper.fnv_vs(CheckRef, "get_BenutzerEinstellung", sFuncs, sExeName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(value As Object)
            ' sExeName comes first and the new value last, matching the order of the arguments
            ' passed to prc_vsvv.
            Static sFuncs() As String = {"sExeName", "value"}
            Try
                ' The setter returns nothing. A PCSVBException from the server surfaces as the
                ' COMException below, and otherwise the assignment completes silently.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_BenutzerEinstellung", sFuncs, sExeName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' An omitted BerichtNummer is forwarded as Nothing. DatumVon and DatumBis are passed as given,
    ''' with no check of their order here.
    ''' </summary>
    Public Function DALEBerichtStatus(IKMandant As String, DatumVon As Date, DatumBis As Date, Optional BerichtNummer As Object = Nothing) As Object
        ' The array always holds four names, so BerichtNummer is named even when the caller omits
        ' it, and the helper then receives Nothing under that name.
        Static sFuncs() As String = {"IKMandant", "DatumVon", "DatumBis", "BerichtNummer"}
        Try
            ' Both Date values go out as Date. Nothing here formats them as text or strips their
            ' time part before the call.
            Return ClntOrbHelper.fnv_vsvdvdvv(CheckRef, "DALEBerichtStatus", sFuncs, IKMandant, DatumVon, DatumBis, BerichtNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' KatalogListe and SchluesselListe share one shape: a single Object argument sent through
    ''' fnv_vv and an Object result returned unchanged, so an array or Nothing reaches the server as
    ''' given.
    ''' </summary>
    Public Function KatalogListe(Kataloge As Object) As Object
        Static sFuncs() As String = {"Kataloge"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "KatalogListe", sFuncs, Kataloge)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' ------------------------------------------------------------------------------------------
    ' 16.03.2011:
    '
    ' Eine Liste von Keys alphabetisch geordnet zurückgeben
    '
    Public Function SchluesselListe(Schluessel As Object) As Object
        Static sFuncs() As String = {"Schluessel"}
        Try
            ' This method does not sort anything itself. Whatever order the returned list has
            ' comes from the helper's result.
            Return ClntOrbHelper.fnv_vv(CheckRef, "SchluesselListe", sFuncs, Schluessel)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    '
    ' Ende der Modifikationen 16.03.2011
    ' ------------------------------------------------------------------------------------------

    Public Function SessionsAktiv() As Object
        ' No arguments. The Object result is handed back as received, with no conversion to a
        ' typed collection.
        Static sFuncs() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, "SessionsAktiv", sFuncs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The Integer returned here has the same type as the iAuftragsID taken by the four
    ''' DokumentAusgabe methods below, so a caller can keep that one value and pass it to them.
    ''' </summary>
    Public Function DokumentAusgabeStarten(sTyp As String, vNummern As Object) As Integer
        Static sFuncs() As String = {"sTyp", "vNummern"}
        Try
            ' vNummern is an Object and goes out without any check of its shape or length. sTyp is
            ' likewise sent as given.
            Return ClntOrbHelper.fnl_vsvv(CheckRef, "DokumentAusgabeStarten", sFuncs, sTyp, vNummern)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' DokumentAusgabeStatus and DokumentAusgabeInfo send the same single Integer through fns_vl
    ''' and differ only in the remote name, so both return the server's String for that iAuftragsID.
    ''' </summary>
    Public Function DokumentAusgabeStatus(iAuftragsID As Integer) As String
        Static sFuncs() As String = {"iAuftragsID"}
        Try
            Return ClntOrbHelper.fns_vl(CheckRef, "DokumentAusgabeStatus", sFuncs, iAuftragsID)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This takes the same argument as the status call, but the result comes through fnv_vl as
    ''' Object, so its shape is whatever the server returns.
    ''' </summary>
    Public Function DokumentAusgabeAuslesen(iAuftragsID As Integer) As Object
        Static sFuncs() As String = {"iAuftragsID"}
        Try
            Return ClntOrbHelper.fnv_vl(CheckRef, "DokumentAusgabeAuslesen", sFuncs, iAuftragsID)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The ID is not checked against any local list, so what an unknown ID yields, false or a
    ''' raised error, depends on the server.
    ''' </summary>
    Public Function DokumentAusgabeAbbrechen(iAuftragsID As Integer) As Boolean
        Static sFuncs() As String = {"iAuftragsID"}
        Try
            Return ClntOrbHelper.fnb_vl(CheckRef, "DokumentAusgabeAbbrechen", sFuncs, iAuftragsID)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function DokumentAusgabeInfo(iAuftragsID As Integer) As String
        Static sFuncs() As String = {"iAuftragsID"}
        Try
            Return ClntOrbHelper.fns_vl(CheckRef, "DokumentAusgabeInfo", sFuncs, iAuftragsID)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This takes no argument and returns an Integer through fnl_, the same type as the iAuftragsID
    ''' used above.
    ''' </summary>
    Public Function DokumentAusgabeAktiveAuftragsID() As Integer
        Static sFuncs() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, "DokumentAusgabeAktiveAuftragsID", sFuncs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' StringRef and NoDestroy only pass through to the base class and add no behaviour of their
    ''' own.
    ''' </summary>
    Public Overrides Property StringRef As String
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    Public Overrides Property NoDestroy As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#Region "Interface implementations"
    ''' <summary>
    ''' From here down, the explicit ISession implementations are Private and forward to the member
    ''' of the same name on this class, so they can only be reached through an ISession reference.
    ''' </summary>
    Private Function ISession_ModuleTime(ModuleName As String) As Date Implements ISession.ModuleTime
        ' ModuleTime and ModuleData forward ModuleName unchanged and return the class member's
        ' result as the interface result.
        Return ModuleTime(ModuleName)
    End Function

    Private Function ISession_ModuleData(ModuleName As String) As String Implements ISession.ModuleData
        Return ModuleData(ModuleName)
    End Function

    ''' <summary>
    ''' dLetztesLogin is ByRef both here and in SessionAnmelden, so a value assigned to it during
    ''' sign-in reaches a caller that holds only an ISession reference.
    ''' </summary>
    Private Function ISession_SessionAnmelden(sKennung As String, sKennwort As String, sSessionId As String, Optional ByRef dLetztesLogin As Object = Nothing) As Boolean Implements ISession.SessionAnmelden
        Return SessionAnmelden(sKennung, sKennwort, sSessionId, dLetztesLogin)
    End Function

    ''' <summary>
    ''' Each Sub here only calls the public member of the same name, so those members' remote names
    ''' and error mapping apply unchanged through the interface.
    ''' </summary>
    Private Sub ISession_SessionAbmelden() Implements ISession.SessionAbmelden
        SessionAbmelden()
    End Sub

    ''' <summary>
    ''' sPassAlt and sPassNeu are both String, so swapping them still compiles. Their order must
    ''' match SessionPasswordÄndern's parameters.
    ''' </summary>
    Private Sub ISession_SessionPasswordÄndern(sPassAlt As String, sPassNeu As String) Implements ISession.SessionPasswordÄndern
        SessionPasswordÄndern(sPassAlt, sPassNeu)
    End Sub

    ''' <summary>
    ''' All twenty arguments are passed by position, and most are String, so swapping two still
    ''' compiles. Keep this order identical to the parameter list of MandantenDatenÄndern.
    ''' </summary>
    Private Sub ISession_MandantenDatenÄndern(IK As String, Name As String, Straße As String, PLZ As String, Ort As String, EMail As String, AnsprechpartnerRuf As String, Hinweis As String, AnsprechpartnerName As String, AnsprechpartnerVorname As String, AnsprechpartnerTelefon As String, AnsprechpartnerFax As String, AnsprechpartnerVertreter As String, GesetzesVorlage As Integer, AbrechnungsCode As String, Tarifkennzeichen As String, Rechnungsart As String, Bundesland As String, KVBezirk As String, Passwort As String) Implements ISession.MandantenDatenÄndern
        MandantenDatenÄndern(IK, Name, Straße, PLZ, Ort, EMail, AnsprechpartnerRuf, Hinweis, AnsprechpartnerName, AnsprechpartnerVorname, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, GesetzesVorlage, AbrechnungsCode, Tarifkennzeichen, Rechnungsart, Bundesland, KVBezirk, Passwort)
    End Sub

    Private Function ISession_SessionAktuell() As Boolean Implements ISession.SessionAktuell
        Return SessionAktuell()
    End Function

    ''' <summary>
    ''' Klasse is forwarded as given, and the Object from CreateObject is passed on to the interface
    ''' caller without a cast or check.
    ''' </summary>
    Private Function ISession_CreateObject(Klasse As String) As Object Implements ISession.CreateObject
        Return CreateObject(Klasse)
    End Function

    ''' <summary>
    ''' BeginTrans, CommitTrans and RollbackTrans each forward with no argument. Nothing here
    ''' records whether a transaction is open, so keeping them in the right order is left to the
    ''' caller and the server.
    ''' </summary>
    Private Sub ISession_BeginTrans() Implements ISession.BeginTrans
        BeginTrans()
    End Sub

    Private Sub ISession_CommitTrans() Implements ISession.CommitTrans
        CommitTrans()
    End Sub

    Private Sub ISession_RollbackTrans() Implements ISession.RollbackTrans
        RollbackTrans()
    End Sub

    ''' <summary>
    ''' ServerBeenden, ServerRestarten and ServerWindowsRestarten only forward. No confirmation or
    ''' local state change happens on this side before the call.
    ''' </summary>
    Private Sub ISession_ServerBeenden() Implements ISession.ServerBeenden
        ServerBeenden()
    End Sub

    Private Sub ISession_ServerRestarten() Implements ISession.ServerRestarten
        ServerRestarten()
    End Sub

    Private Sub ISession_ServerWindowsRestarten() Implements ISession.ServerWindowsRestarten
        ServerWindowsRestarten()
    End Sub

    ''' <summary>
    ''' An omitted argument arrives as Nothing and is forwarded as Nothing, so the defaults of the
    ''' interface and of the class member agree.
    ''' </summary>
    Private Function ISession_BerechtigungPrüfen(Optional nMandant As Object = Nothing, Optional nFunktion As Object = Nothing) As Boolean Implements ISession.BerechtigungPrüfen
        Return BerechtigungPrüfen(nMandant, nFunktion)
    End Function

    ''' <summary>
    ''' Each property forward below reads the class property again on every access. For the getters
    ''' shown in the sign-in members, that means one helper call per read, since they keep no cached
    ''' value.
    ''' </summary>
    Private ReadOnly Property ISession_BenutzerKennung() As String Implements ISession.BenutzerKennung
        Get
            Return BenutzerKennung
        End Get
    End Property

    Private ReadOnly Property ISession_BenutzerNummer() As Integer Implements ISession.BenutzerNummer
        Get
            Return BenutzerNummer
        End Get
    End Property

    Private ReadOnly Property ISession_BenutzerDrucker() As String Implements ISession.BenutzerDrucker
        Get
            Return BenutzerDrucker
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungAlleVorsysteme() As Boolean Implements ISession.BerechtigungAlleVorsysteme
        Get
            Return BerechtigungAlleVorsysteme
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigteVorsysteme() As Object Implements ISession.BerechtigteVorsysteme
        Get
            Return BerechtigteVorsysteme
        End Get
    End Property

    ''' <summary>
    ''' SessionNummer is Short on both sides, so no conversion happens in this forward.
    ''' </summary>
    Private ReadOnly Property ISession_SessionNummer() As Short Implements ISession.SessionNummer
        Get
            Return SessionNummer
        End Get
    End Property

    Private ReadOnly Property ISession_SessionId() As String Implements ISession.SessionId
        Get
            Return SessionId
        End Get
    End Property

    Private ReadOnly Property ISession_SperrKennzeichen() As Boolean Implements ISession.SperrKennzeichen
        Get
            Return SperrKennzeichen
        End Get
    End Property

    ''' <summary>
    ''' From here on, the Berechtigung properties follow one pattern: a Boolean read passed straight
    ''' through, with no combining or default applied on this side.
    ''' </summary>
    Private ReadOnly Property ISession_BerechtigungBenutzerAnzeigen() As Boolean Implements ISession.BerechtigungBenutzerAnzeigen
        Get
            Return BerechtigungBenutzerAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungBenutzerÄndern() As Boolean Implements ISession.BerechtigungBenutzerÄndern
        Get
            Return BerechtigungBenutzerÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKrankenhausAnzeigen() As Boolean Implements ISession.BerechtigungKrankenhausAnzeigen
        Get
            Return BerechtigungKrankenhausAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKrankenhausÄndern() As Boolean Implements ISession.BerechtigungKrankenhausÄndern
        Get
            Return BerechtigungKrankenhausÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKrankenkasseAnzeigen() As Boolean Implements ISession.BerechtigungKrankenkasseAnzeigen
        Get
            Return BerechtigungKrankenkasseAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKrankenkasseÄndern() As Boolean Implements ISession.BerechtigungKrankenkasseÄndern
        Get
            Return BerechtigungKrankenkasseÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKatalogAnzeigen() As Boolean Implements ISession.BerechtigungKatalogAnzeigen
        Get
            Return BerechtigungKatalogAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungKatalogÄndern() As Boolean Implements ISession.BerechtigungKatalogÄndern
        Get
            Return BerechtigungKatalogÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungTerminAnzeigen() As Boolean Implements ISession.BerechtigungTerminAnzeigen
        Get
            Return BerechtigungTerminAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungTerminÄndern() As Boolean Implements ISession.BerechtigungTerminÄndern
        Get
            Return BerechtigungTerminÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungServiceAnzeigen() As Boolean Implements ISession.BerechtigungServiceAnzeigen
        Get
            Return BerechtigungServiceAnzeigen
        End Get
    End Property

    ''' <summary>
    ''' ProzessAnzeige sits among the Berechtigung properties, but it is forwarded the same way,
    ''' Boolean to Boolean.
    ''' </summary>
    Private ReadOnly Property ISession_ProzessAnzeige() As Boolean Implements ISession.ProzessAnzeige
        Get
            Return ProzessAnzeige
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungServiceÄndern() As Boolean Implements ISession.BerechtigungServiceÄndern
        Get
            Return BerechtigungServiceÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungNachrichtAnzeigen() As Boolean Implements ISession.BerechtigungNachrichtAnzeigen
        Get
            Return BerechtigungNachrichtAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungNachrichtÄndern() As Boolean Implements ISession.BerechtigungNachrichtÄndern
        Get
            Return BerechtigungNachrichtÄndern
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungVerfahrenAnzeigen() As Boolean Implements ISession.BerechtigungVerfahrenAnzeigen
        Get
            Return BerechtigungVerfahrenAnzeigen
        End Get
    End Property

    Private ReadOnly Property ISession_BerechtigungVerfahrenÄndern() As Boolean Implements ISession.BerechtigungVerfahrenÄndern
        Get
            Return BerechtigungVerfahrenÄndern
        End Get
    End Property

    ''' <summary>
    ''' This is the last forward. A class that implements ISession must implement every member, so
    ''' each new ISession member needs a Private forward like these or the class will not compile.
    ''' </summary>
    Private ReadOnly Property ISession_BerechtigungProtokollAnzeigen() As Boolean Implements ISession.BerechtigungProtokollAnzeigen
        Get
            Return BerechtigungProtokollAnzeigen
        End Get
    End Property
#End Region

End Class
