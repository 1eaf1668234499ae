' Wraps a remote DAV object for COM clients: nearly every member forwards to ClntOrbHelper,
' passing Me.CheckRef, the remote operation name as a string and a Static array of parameter names
' that lines up with the arguments after it. Only PCSVBException failures are caught, and they are
' rethrown as COMException with an HRESULT built from the error number. The COM-hidden RecordLesen
' and RecordSchreiben map between the long positional argument lists of DAVLesen and DAVSchreiben
' and the typed Record structure. Recordset state, such as the current position, the open
' recordset and edit mode, lives behind the remote calls, so OpenRecordSet, the Move methods,
' Edit, AddNew and Update all act on that shared remote state and not on fields of this class.
Imports System.Runtime.InteropServices

''' <summary>
''' COM clients reach this class through the ProgId or the fixed Guid. Because of
''' ClassInterfaceType.None, they see only the IDAV members as the default interface. Changing the
''' Guid or the ProgId means clients bound to the old values no longer find the class.
''' </summary>
<ComVisible(True), _
 Guid("358A95C2-D4F2-5434-9530-3F4243A7C432"), _
 ProgId("PriteRia.DAV"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IDAV))>
Public NotInheritable Class DAV
    Inherits PCSObject
    Implements IDAV

    ''' <summary>
    ''' Constant type id returned by getId, so every instance reports the same id whatever its
    ''' state.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/DAV:1.0"
    ''' <summary>
    ''' Constant name handed to the base class through the ClassName override.
    ''' </summary>
    Const _sClassName As String = "DAV"

    ''' <summary>
    ''' Returns the constant and makes no remote call, so it works before any object is opened.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Returns the constant name; the class is NotInheritable, so no subclass can change it.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Exportiert ein PCS Objekt als ASCII String oder als Struktur.
    ''' </summary>
    ''' <param name="isStruktur">
    ''' Optional; If True or not specified, then the Export function 
    ''' will return a variant array containing the properties 
    ''' of the instance.  If False, Export will return a single 
    ''' ASCII-String.
    ''' </param>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IDAV.Export
        ' Static locals in an instance method are initialized once per instance and reused on
        ' later calls. Each names array must keep the same order as the arguments passed after it
        ' in the helper call.
        Static sNames As String() = {
            "isStruktur"
        }
        Try
            ' When isStruktur is omitted it goes out as Nothing, and the remote side decides which
            ' form that produces; nothing here substitutes True.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", sNames, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated; any other exception propagates unchanged.
            ' -2146828288 is hex 800A0000, so the error number lands in the low word: number 5
            ' gives HRESULT -2146828283, which Visual Basic COM clients report as error 5. Every
            ' catch block in this class uses the same mapping.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Importiert ein PCS-Objekt-String.
    ''' </summary>
    ''' <param name="vVorgabe">
    ''' A PCS Object String
    ''' </param>
    Public Sub Import _
     (ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) _
     Implements IDAV.Import
        ' Two names for two arguments. vDummy is forwarded exactly as given, and as Nothing when
        ' omitted.
        Static sNames As String() = {
            "vVorgabe",
            "vDummy"
        }
        Try
            ' The remote operation name carries a leading underscore, unlike the method name. The
            ' string, not the method name, selects what runs remotely, so the two must not be
            ' aligned by editing the string.
            ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Liefert die Namen der lesbaren Objekt-Felder
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IDAV.ObjektLeseFelder
        ' An empty names array matches the helper call below, which passes no arguments.
        Static sNames As String() = {}
        Try
            ' Returns the list as untyped Object exactly as the remote side supplies it; nothing
            ' here checks or copies its contents.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Liefert die Namen der schreibbaren Objekt-Felder
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IDAV.ObjektSchreibFelder
        Static sNames As String() = {}
        Try
            ' Asks for the writable field names through a separate remote operation; nothing here
            ' derives them from the readable list.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Liefert die Namen der Identifikations-Felder
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IDAV.ObjektIdentifikationsFelder
        Static sNames As String() = {}
        Try
            ' Identification fields come from their own remote operation, fetched fresh on each
            ' call.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Reads one whole entry into the caller's variables. All 31 parameters are ByRef so that
    ''' results come back through them, and RecordLesen depends on exactly that. Every parameter is
    ''' optional, so a COM caller can supply only the slots it wants, by position or by name.
    ''' </summary>
    Public Sub DAVLesen _
        (<[Optional], DefaultParameterValue(Nothing)> ByRef Nummer As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Kennung As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Name As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Straße As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef PLZ As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Ort As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Telefon As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Hinweis As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnsprechPartner As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnsprechpartnerDirektruf As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnsprechpartnerTelefon As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnsprechpartnerFax As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnsprechpartnerVertreter As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AnzahlKontakte As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef ZeitberechnungFehler As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef FehlerService As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef SecurityTyp As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef AktivesAbholen As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef NachrichtenFilter As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Daueraufträge As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Zertifikat As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Bindungen As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef ResponderLogin As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef IsAOKDAV As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef ZertifikatZeichencode As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef ZertifikatSatzendeKennung As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef IsAnzeige As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef ExternerVerteiler As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef HinweisText As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef DefaultRZIK As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef Kommunikation As Object) Implements IDAV.DAVLesen
        ' 31 names, one per parameter in declaration order. They must stay aligned with the
        ' argument order of the call below and with the o(0) to o(30) indices RecordLesen reads.
        Static sNames As String() = {
            "Nummer",
            "Kennung",
            "Name",
            "Straße",
            "PLZ",
            "Ort",
            "Telefon",
            "Hinweis",
            "AnsprechPartner",
            "AnsprechpartnerDirektruf",
            "AnsprechpartnerTelefon",
            "AnsprechpartnerFax",
            "AnsprechpartnerVertreter",
            "AnzahlKontakte",
            "ZeitberechnungFehler",
            "FehlerService",
            "SecurityTyp",
            "AktivesAbholen",
            "NachrichtenFilter",
            "Daueraufträge",
            "Zertifikat",
            "Bindungen",
            "ResponderLogin",
            "IsAOKDAV",
            "ZertifikatZeichencode",
            "ZertifikatSatzendeKennung",
            "IsAnzeige",
            "ExternerVerteiler",
            "HinweisText",
            "DefaultRZIK",
            "Kommunikation"
        }
        Try
            ' Arguments follow the order of sNames. Zertifikat and Bindungen are included here
            ' even though DAVSchreiben takes no matching parameters.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, "DAVLesen", sNames, _
                Nummer, Kennung, Name, Straße, PLZ, Ort, Telefon, Hinweis, _
                AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, _
                AnsprechpartnerVertreter, AnzahlKontakte, ZeitberechnungFehler, FehlerService, _
                SecurityTyp, AktivesAbholen, NachrichtenFilter, Daueraufträge, Zertifikat, Bindungen, _
                ResponderLogin, IsAOKDAV, ZertifikatZeichencode, ZertifikatSatzendeKennung, IsAnzeige, ExternerVerteiler, _
                HinweisText, DefaultRZIK, Kommunikation)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Reads when and by whom the current entry was added and last modified. All four values come
    ''' back through ByRef parameters.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen _
        (<[Optional], DefaultParameterValue(Nothing)> ByRef sZeitHinzugefügt As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef sBenutzerHinzugefügt As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef sZeitModifiziert As Object,
         <[Optional], DefaultParameterValue(Nothing)> ByRef sBenutzerModifiziert As Object) Implements IDAV.ModifikationsNachweisLesen
        Static sNames As String() = {
            "sZeitHinzugefügt",
            "sBenutzerHinzugefügt",
            "sZeitModifiziert",
            "sBenutzerModifiziert"
        }
        Try
            ' Four ByRef arguments in sNames order. An omitted one is still passed as a temporary
            ' holding Nothing, so the remote call always receives four values.
            ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", sNames, _
                sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Writes an entry from 29 values. Only Nummer is ByRef, so a number set during the call can
    ''' reach the caller, and RecordSchreiben returns exactly that. Zertifikat and Bindungen, which
    ''' DAVLesen returns, are not in this list.
    ''' </summary>
    Public Sub DAVSchreiben _
        (<[Optional], DefaultParameterValue(Nothing)> ByRef Nummer As Object,
         Optional Kennung As Object = Nothing,
         Optional Name As Object = Nothing,
         Optional Straße As Object = Nothing,
         Optional PLZ As Object = Nothing,
         Optional Ort As Object = Nothing,
         Optional Telefon As Object = Nothing,
         Optional Hinweis As Object = Nothing,
         Optional AnsprechPartner As Object = Nothing,
         Optional AnsprechpartnerDirektruf As Object = Nothing,
         Optional AnsprechpartnerTelefon As Object = Nothing,
         Optional AnsprechpartnerFax As Object = Nothing,
         Optional AnsprechpartnerVertreter As Object = Nothing,
         Optional AnzahlKontakte As Object = Nothing,
         Optional ZeitberechnungFehler As Object = Nothing,
         Optional FehlerService As Object = Nothing,
         Optional SecurityTyp As Object = Nothing,
         Optional AktivesAbholen As Object = Nothing,
         Optional NachrichtenFilter As Object = Nothing,
         Optional Daueraufträge As Object = Nothing,
         Optional ResponderLogin As Object = Nothing,
         Optional IsAOKDAV As Object = Nothing,
         Optional ZertifikatZeichencode As Object = Nothing,
         Optional ZertifikatSatzendeKennung As Object = Nothing,
         Optional IsAnzeige As Object = Nothing,
         Optional ExternerVerteiler As Object = Nothing,
         Optional HinweisText As Object = Nothing,
         Optional DefaultRZIK As Object = Nothing,
         Optional Kommunikation As Object = Nothing) Implements IDAV.DAVSchreiben
        ' 29 names in parameter order. From ResponderLogin onward each position is two lower than
        ' in the DAVLesen list, so the two arrays cannot be shared or reordered independently.
        Static sNames As String() = {
            "Nummer",
            "Kennung",
            "Name",
            "Straße",
            "PLZ",
            "Ort",
            "Telefon",
            "Hinweis",
            "AnsprechPartner",
            "AnsprechpartnerDirektruf",
            "AnsprechpartnerTelefon",
            "AnsprechpartnerFax",
            "AnsprechpartnerVertreter",
            "AnzahlKontakte",
            "ZeitberechnungFehler",
            "FehlerService",
            "SecurityTyp",
            "AktivesAbholen",
            "NachrichtenFilter",
            "Daueraufträge",
            "ResponderLogin",
            "IsAOKDAV",
            "ZertifikatZeichencode",
            "ZertifikatSatzendeKennung",
            "IsAnzeige",
            "ExternerVerteiler",
            "HinweisText",
            "DefaultRZIK",
            "Kommunikation"
        }
        Try
            ' Omitted ByVal arguments go out as Nothing. Whether Nothing leaves a field unchanged
            ' or clears it is decided remotely, not here.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, "DAVSchreiben", sNames, _
                Nummer, Kennung, Name, Straße, PLZ, Ort, Telefon, Hinweis, _
                AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, _
                AnsprechpartnerVertreter, AnzahlKontakte, ZeitberechnungFehler, FehlerService, _
                SecurityTyp, AktivesAbholen, NachrichtenFilter, Daueraufträge, ResponderLogin, _
                IsAOKDAV, ZertifikatZeichencode, ZertifikatSatzendeKennung, IsAnzeige, _
                ExternerVerteiler, HinweisText, DefaultRZIK, Kommunikation)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Liefert die Objekt-Nummer
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IDAV.Nummer
        Get
            Static sNames As String() = {}
            Try
                ' Fetches just the number of the current entry through its own get_ operation and
                ' returns it as Integer, without the full DAVLesen round of 31 values.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liefert die Summe der Metadaten sowie das Feld mit dem Namen 
    ''' sFeldName. sFeldName kann dem Alias-Namen eines Records entsprechen. 
    ''' Mit IsType kann getestet werden, ob sFeldName einer der passenden 
    ''' Metadatennamen ist.
    ''' </summary>
    ''' <param name="sFeldName">
    ''' Feldname eines Records. 
    ''' </param>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDAV.Feld
        Get
            ' As the Default property, obj(name) lands here. The getter sends only the field name
            ' to get_Feld.
            Static sNames As String() = {
                "sFeldName"
            }
            Try
                ' No field-name validation happens here; an unknown name reaches the remote side
                ' and any PCSVBException it raises becomes a COMException.
                Return ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", sNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter sends the field name first and the new value second, matching this names
            ' array.
            Static sNames As String() = {
                "sFeldName",
                "value"
            }
            Try
                ' Nothing here checks that the field is writable; ObjektSchreibFelder is where
                ' those names can be listed.
                ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", sNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Liefert die Object-Kennung des aktuellen Objektes
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IDAV.ObjektKennung
        Get
            Static sNames As String() = {}
            Try
                ' Fetched fresh on every access; this wrapper caches nothing.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Die Objekt-Eintrag als ASCII String
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IDAV.ObjektEintrag
        Get
            Static sNames As String() = {}
            Try
                ' Comes back as String through a string-returning helper, while ObjektKennung and
                ' ObjektKriterien arrive as untyped Object.
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liefert die aktuelle Objekt Kriterien
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IDAV.ObjektKriterien
        Get
            Static sNames As String() = {}
            Try
                ' Returns the remote side's current criteria unchanged on each read.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liefert den Inhalt des Objektes oder ausgewählter Felder als Array
    ''' </summary>
    ''' <param name="sFelder">
    ''' Eine optionale Filedliste, welche durch Kommata getrennt ist. 
    ''' Wenn dieser Parameter weggelassen wird, so wird ein Array aller 
    ''' Eigenschaften des Objekts zurückgegeben.
    ''' </param>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDAV.RecordSetAusgabe
        Static sNames As String() = {
            "sFelder"
        }
        Try
            ' sFelder is forwarded untouched, so a comma-separated string and any other Object
            ' both pass through; splitting the list happens remotely.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All three arguments are ByRef, so values can come back through them. Callers that omit them
    ''' or pass literals get temporaries, and any returned values are then lost.
    ''' </summary>
    Public Sub DateienSofortSenden _
     (<[Optional], DefaultParameterValue(Nothing)> ByRef vNichtAbholen As Object,
      <[Optional], DefaultParameterValue(Nothing)> ByRef vIKRZ As Object,
      <[Optional], DefaultParameterValue(Nothing)> ByRef vDateiID As Object) Implements IDAV.DateienSofortSenden
        Static sNames As String() = {
            "vNichtAbholen",
            "vIKRZ",
            "vDateiID"
        }
        Try
            ' Three ByRef arguments in sNames order.
            ClntOrbHelper.prc_rvrvrv(Me.CheckRef, "DateienSofortSenden", sNames, _
                vNichtAbholen, vIKRZ, vDateiID)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' vDateiInhalt is a ByRef Array, so the caller's array variable can be replaced by the call.
    ''' Its element type is not checked here.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array) Implements IDAV.ZertifikatSchlüsselAusDateiEinlesen
        Static sNames As String() = {
            "vDateiInhalt"
        }
        Try
            ' The operation name is spelled with "ue" where the method name has "ü". This string
            ' is what selects the remote operation.
            ClntOrbHelper.prc_ray(Me.CheckRef, "ZertifikatSchluesselAusDateiEinlesen", sNames, _
                vDateiInhalt)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The two dates travel as Date and the remaining five options as String, not Boolean, so
    ''' callers must pass the text the remote side expects.
    ''' </summary>
    Public Sub ProtokollSofortDrucken _
     (ByVal dStartDatum As Date,
      ByVal dEndeDatum As Date,
      ByVal sTyp As String,
      ByVal sNurFehler As String,
      ByVal sVersendeteNachrichten As String,
      ByVal sKeineFehlerMeldung As String,
      ByVal sKeineAbgeschlossenenFälle As String) Implements IDAV.ProtokollSofortDrucken
        Static sNames As String() = {
            "dStartDatum",
            "dEndeDatum",
            "sTyp",
            "sNurFehler",
            "sVersendeteNachrichten",
            "sKeineFehlerMeldung",
            "sKeineAbgeschlossenenFälle"
        }
        Try
            ' Seven arguments in sNames order. The dates are not compared here, so an end date
            ' before the start date is passed on unchanged.
            ClntOrbHelper.prc_vdvdvsvsvsvsvs(Me.CheckRef, "ProtokollSofortDrucken", sNames, _
                dStartDatum, dEndeDatum, sTyp, sNurFehler, sVersendeteNachrichten, sKeineFehlerMeldung, _
                sKeineAbgeschlossenenFälle)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the session id to the remote OpenObject operation. No check is made here, so an empty
    ''' string or Nothing goes through as is.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDAV.OpenObject
        Static sNames As String() = {
            "sSessionId"
        }
        Try
            ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of OpenObject. This wrapper keeps no open or closed flag, so calling it twice or
    ''' without OpenObject is left to the remote side.
    ''' </summary>
    Public Sub CloseObject() Implements IDAV.CloseObject
        Static sNames As String() = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects; each omitted one goes out as Nothing.
    ''' </summary>
    Public Sub OpenRecordSet _
        (Optional ByVal sWhere As Object = Nothing,
         Optional ByVal sSortedBy As Object = Nothing,
         Optional ByVal bNoReadFirst As Object = Nothing) Implements IDAV.OpenRecordSet
        Static sNames As String() = {
            "sWhere",
            "sSortedBy",
            "bNoReadFirst"
        }
        Try
            ' bNoReadFirst is forwarded untouched, so whether a first row is read is decided
            ' remotely.
            ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Closes a RecordSet.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IDAV.CloseRecordSet
        Static sNames As String() = {}
        Try
            ' As with CloseObject, no local state records whether a recordset is open.
            ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Parameterized property. The getter sends sFelder to get_RecordSet, and the setter sends
    ''' sFelder and the new value to put_RecordSet. The two accessors share only the remote state.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IDAV.RecordSet
        Get
            Static sNames As String() = {
                "sFelder"
            }
            Try
                Return ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sNames As String() = {
                "sFelder",
                "value"
            }
            Try
                ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same helper and argument shape as Export and RecordSetAusgabe; only the remote operation
    ''' name differs.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDAV.Objekt
        Static sNames As String() = {
            "sFelder"
        }
        Try
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Ergebnis Liste nach einer Suche
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IDAV.Liste
        Get
            Static sNames As String() = {}
            Try
                ' Each read makes a new remote call, so reading Liste twice can return different
                ' results if a search ran in between.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liefert Feld aus der Datenbank
    ''' Where - Parameter wird als Suchkriterium genommen.
    ''' </summary>
    Public Function FeldLesen _
     (ByRef Feld As String,
      ByVal Where As String) As Object Implements IDAV.FeldLesen
        ' Feld is listed first and Where second, matching the helper argument order below.
        Static sNames As String() = {
            "Feld",
            "Where"
        }
        Try
            ' Feld is a ByRef String, so the remote call can change the caller's variable. Where
            ' is ByVal and goes out as plain text.
            Return ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", sNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Liefert mehr als nur ein Feld aus der Datenbank als Array
    ''' </summary>
    Public Function FelderLesen _
     (ByVal Felder As Object,
      ByVal Where As String) As Object Implements IDAV.FelderLesen
        Static sNames As String() = {
            "Felder",
            "Where"
        }
        Try
            ' Felder is an untyped Object, so both a single name and an array compile.
            ' Interpretation happens remotely.
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Liefert mehr als nur ein Feld aus der Datenbank als rowSet
    ''' </summary>
    Public Function RecordSetLesen _
     (ByVal Felder As Object,
      ByVal Where As String) As Object Implements IDAV.RecordSetLesen
        Static sNames As String() = {
            "Felder",
            "Where"
        }
        Try
            ' Same helper and arguments as FelderLesen; only the remote operation name decides
            ' whether an array or a row set comes back.
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Setzt Zeiger in einem RecordSet
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IDAV.AbsolutePosition
        Get
            Static sNames As String() = {}
            Try
                ' The position is read from the remote side each time as Integer. This code does
                ' not fix whether counting starts at 0 or 1.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames As String() = {
                "value"
            }
            Try
                ' Forwards the new position; out-of-range values are not rejected here.
                ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Aktuelle Zeiger auf die letzte Eintrag in RecordSet
    ''' false - Zeiger ist wird am Ende Recordset zurückgestellt
    ''' true - Zeiger ist auf letzte Eintrag in Recordset zurückgestellt worden
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IDAV.EOF
        Get
            Static sNames As String() = {}
            Try
                ' Each read is another ClntOrbHelper call, so a loop that checks EOF after every
                ' MoveNext costs one extra call per row.
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Liefert die Anzahl der Zeilen in einem RecordSet
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IDAV.RowCount
        Get
            Static sNames As String() = {}
            Try
                ' The count comes from the remote side; this wrapper does not count rows itself.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fordert eine eindeutige Nummer an
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IDAV.NummerZiehen
        Static sNames As String() = {}
        Try
            ' Each call asks the remote side for a new number; nothing here caches or reuses one.
            Return ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Bereitet eine Record in RecordSet auf Änderungen
    ''' </summary>
    Public Sub Edit() Implements IDAV.Edit
        Static sNames As String() = {}
        Try
            ' No local flag marks edit mode. The order of Edit or AddNew before Update is not
            ' enforced in this wrapper.
            ClntOrbHelper.prc_(Me.CheckRef, "Edit", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fügt eine neue Eintrag in RecordSet
    ''' </summary>
    Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IDAV.AddNew
        Static sNames As String() = {
            "Nummer"
        }
        Try
            ' Nummer goes out as Nothing when omitted, leaving the choice of number to the remote
            ' side.
            ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Aktualisiert die Änderungen
    ''' </summary>
    Public Sub Update() Implements IDAV.Update
        Static sNames As String() = {}
        Try
            ' Sends no arguments; which pending changes are saved depends entirely on the
            ' preceding Edit or AddNew on the remote side.
            ClntOrbHelper.prc_(Me.CheckRef, "Update", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDAV.Delete
        Static sNames As String() = {
            "Nummer"
        }
        Try
            ' When no number is given, Nothing is sent, and the remote side decides which entry
            ' that refers to.
            ClntOrbHelper.prc_vv(Me.CheckRef, "Delete", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Move _
     (ByVal nZeilen As Integer,
      Optional ByVal KennungLesen As Object = Nothing) Implements IDAV.Move
        Static sNames As String() = {
            "nZeilen",
            "KennungLesen"
        }
        Try
            ' nZeilen goes out as Integer without a bounds check; KennungLesen goes out as Nothing
            ' when omitted.
            ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", sNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the operation name; each
    ''' passes just KennungLesen.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDAV.MoveFirst
        Static sNames As String() = {
            "KennungLesen"
        }
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDAV.MoveLast
        Static sNames As String() = {
            "KennungLesen"
        }
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDAV.MoveNext
        Static sNames As String() = {
            "KennungLesen"
        }
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDAV.MovePrevious
        Static sNames As String() = {
            "KennungLesen"
        }
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is mandatory here, unlike the optional KennungLesen of the Move methods.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDAV.Requery
        Static sNames As String() = {
            "nZeilen"
        }
        Try
            ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", sNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Indentifikationsnummer
    ''' </summary>
    Public Property IK() As String Implements IDAV.IK
        Get
            Static sNames As String() = {}
            Try
                ' Read remotely on each access, like the other property getters.
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_IK", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames As String() = {
                "value"
            }
            Try
                ' Sends the new text through put_IK with no local checks.
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_IK", sNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Overridden only to attach Implements IDAV.StringRef. Both accessors delegate to PCSObject,
    ''' so behavior matches the base.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IDAV.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Overridden only to expose the base NoDestroy through IDAV; both accessors delegate
    ''' unchanged.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IDAV.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM. It gives .NET callers a typed Record by calling DAVLesen once and
    ''' converting each returned slot.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' o(30) declares 31 elements, indices 0 to 30, one per DAVLesen parameter in order.
        Dim o(30) As Object
        ' Array elements are passed ByRef, so the values DAVLesen writes back land in o.
        DAVLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), _
            o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), _
            o(20), o(21), o(22), o(23), o(24), o(25), o(26), o(27), o(28), o(29), o(30))
        ' Convert maps a Nothing slot to 0, an empty string or False. Text such as "12" is parsed,
        ' a Double 2.5 rounds to 2, and unparsable text throws a FormatException that is not
        ' turned into a COMException. Six slots, 18 to 22 and 30, are copied unconverted.
        Return New Record With {
            .Nummer = Convert.ToInt32(o(0)),
            .Kennung = Convert.ToString(o(1)),
            .Name = Convert.ToString(o(2)),
            .Straße = Convert.ToString(o(3)),
            .PLZ = Convert.ToString(o(4)),
            .Ort = Convert.ToString(o(5)),
            .Telefon = Convert.ToString(o(6)),
            .Hinweis = Convert.ToString(o(7)),
            .AnsprechPartner = Convert.ToString(o(8)),
            .AnsprechpartnerDirektruf = Convert.ToString(o(9)),
            .AnsprechpartnerTelefon = Convert.ToString(o(10)),
            .AnsprechpartnerFax = Convert.ToString(o(11)),
            .AnsprechpartnerVertreter = Convert.ToString(o(12)),
            .AnzahlKontakte = Convert.ToInt32(o(13)),
            .ZeitberechnungFehler = Convert.ToString(o(14)),
            .FehlerService = Convert.ToInt32(o(15)),
            .SecurityTyp = Convert.ToString(o(16)),
            .AktivesAbholen = Convert.ToBoolean(o(17)),
            .NachrichtenFilter = o(18),
            .Daueraufträge = o(19),
            .Zertifikat = o(20),
            .Bindungen = o(21),
            .ResponderLogin = o(22),
            .IsAOKDAV = Convert.ToBoolean(o(23)),
            .ZertifikatZeichencode = Convert.ToInt32(o(24)),
            .ZertifikatSatzendeKennung = Convert.ToString(o(25)),
            .IsAnzeige = Convert.ToBoolean(o(26)),
            .ExternerVerteiler = Convert.ToInt32(o(27)),
            .HinweisText = Convert.ToInt32(o(28)),
            .DefaultRZIK = Convert.ToString(o(29)),
            .Kommunikation = o(30)
        }
    End Function

    ''' <summary>
    ''' Hidden from COM. It writes a Record through DAVSchreiben and returns the Nummer value found
    ''' after the call, so a number set remotely reaches the caller. Record.Zertifikat and
    ''' Record.Bindungen are not sent.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Boxing r.Nummer gives DAVSchreiben a variable for its ByRef parameter. r itself is a
        ' copy of the caller's structure and is never updated.
        Dim o As Object = r.Nummer
        ' Integer and Boolean fields are boxed into Object parameters. A default Record sends 0,
        ' False and Nothing for the string fields.
        DAVSchreiben(o, r.Kennung, r.Name, r.Straße, r.PLZ, r.Ort, r.Telefon, r.Hinweis, _
            r.AnsprechPartner, r.AnsprechpartnerDirektruf, r.AnsprechpartnerTelefon, r.AnsprechpartnerFax, _
            r.AnsprechpartnerVertreter, r.AnzahlKontakte, r.ZeitberechnungFehler, r.FehlerService, _
            r.SecurityTyp, r.AktivesAbholen, r.NachrichtenFilter, r.Daueraufträge, r.ResponderLogin, _
            r.IsAOKDAV, r.ZertifikatZeichencode, r.ZertifikatSatzendeKennung, r.IsAnzeige, _
            r.ExternerVerteiler, r.HinweisText, r.DefaultRZIK, r.Kommunikation)
        ' If the slot came back as Nothing, Convert.ToInt32 yields 0.
        Return Convert.ToInt32(o)
    End Function

    ''' <summary>
    ''' Serializable value type whose fields follow DAVLesen's 31 slots in order. As a structure,
    ''' assigning or passing it copies every field.
    ''' </summary>
    <Serializable, ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Field order mirrors o(0) to o(30) in RecordLesen; inserting a field there requires the
        ''' matching slot shift.
        ''' </summary>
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
        Public AnzahlKontakte As Integer
        Public ZeitberechnungFehler As String
        Public FehlerService As Integer
        Public SecurityTyp As String
        Public AktivesAbholen As Boolean
        ''' <summary>
        ''' Object-typed fields keep whatever DAVLesen returned, without conversion, so their
        ''' runtime type is set remotely.
        ''' </summary>
        Public NachrichtenFilter As Object
        Public Daueraufträge As Object
        ''' <summary>
        ''' Zertifikat and Bindungen are filled by RecordLesen but ignored by RecordSchreiben.
        ''' </summary>
        Public Zertifikat As Object
        Public Bindungen As Object
        Public ResponderLogin As Object
        Public IsAOKDAV As Boolean
        Public ZertifikatZeichencode As Integer
        Public ZertifikatSatzendeKennung As String
        Public IsAnzeige As Boolean
        Public ExternerVerteiler As Integer
        Public HinweisText As Integer
        Public DefaultRZIK As String
        Public Kommunikation As Object
    End Structure
End Class
