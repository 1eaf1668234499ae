' Implements a client-side proxy for a remote printer object. Each member forwards its call
' through ClntOrbHelper, passing Me.CheckRef, a remote operation name and a Static array of
' parameter names, followed by the arguments in that same order. When the helper throws a
' PCSVBException, the member rethrows it as a COMException. The class declares no fields of its
' own beyond two constants and those per-member name arrays. The Record structure, together with
' RecordLesen and RecordSchreiben, wraps the sixteen loose arguments of DruckerLesen and
' DruckerSchreiben into one typed value for .NET callers.
Option Strict Off
Option Explicit On

Imports System
Imports vbbox
Imports System.Runtime.InteropServices

''' <summary>
''' COM identity of the class. Clients bind by this GUID and by the ProgId "PriteRia.Drucker", so
''' changing either breaks existing registrations. ClassInterfaceType.None means no class interface
''' is generated, and COM callers see only IDrucker. Public members without an Implements clause,
''' such as DruckerLesen, DruckerSchreiben, RecordLesen and RecordSchreiben, can be called from .NET
''' code only.
''' </summary>
<Guid("8972FF35-84E7-5D1C-A7A8-3239AFF134B8"), _
 ComVisible(True), ProgId("PriteRia.Drucker"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IDrucker))> _
Public NotInheritable Class Drucker
    Inherits IXRORIOObject
    Implements IDrucker
    ''' <summary>
    ''' Type identifier that getId returns unchanged. It follows the IDL:name:version pattern, so
    ''' the trailing version suffix belongs to the identifier and must stay with it.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/Drucker:1.0"
    ''' <summary>
    ''' Basic class name that the ClassName override returns. It must match the class name expected
    ''' wherever ClassName is read.
    ''' </summary>
    Private Const _sClassName As String = "Drucker"

    ''' <summary>native TypeId</summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>Name der Klasse in Basic</summary>
    ''' <value><c>_sClassName</c></value>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="isStruktur">Optionaler Parameter: Bedeutung (Type Boolean)</param>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDrucker.Export
        ' A Static local in an instance member is built once per instance on its first call and
        ' then reused. The names must line up one-to-one with the arguments that follow it in the
        ' helper call.
        Static aParameter As String() = {"isStruktur"}
        Try
            ' When isStruktur is omitted, Nothing is forwarded. The Object the helper produces is
            ' returned to the caller without any conversion.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", aParameter, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated here; any other exception type passes through
            ' untouched. The error number is added to &H800A0000, so a number of 13 yields the
            ' HRESULT &H800A000D together with the helper's description text.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="vVorgabe">Parameter: Bedeutung (Type String oder strukturierter String)</param>
    ''' <param name="vDummy">Optionaler Parameter: Bedeutung</param>
    Public Sub Import(ByVal vVorgabe As Object _
                      , Optional ByVal vDummy As Object = Nothing _
                      ) Implements IDrucker.Import
        ' Two names for two arguments, in call order. vDummy still takes a slot even when it is
        ' omitted, and is then sent as Nothing.
        Static aParameter As String() = {"vVorgabe", "vDummy"}
        Try
            ' The remote operation is named "_Import" with a leading underscore, unlike Export.
            ' The string must stay exactly as written, because the name is what the helper sends,
            ' not the .NET method name.
            ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", aParameter, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Function ObjektLeseFelder() As Object Implements IDrucker.ObjektLeseFelder
        ' A call without arguments still passes an empty name array rather than Nothing, so the
        ' helper always receives an array.
        Static aParameter As String() = New String() {}
        Try
            ' Returns the helper's Object result as is. Callers must inspect its runtime type
            ' themselves.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Function ObjektSchreibFelder() As Object Implements IDrucker.ObjektSchreibFelder
        Static aParameter As String() = New String() {}
        Try
            ' Same pattern as ObjektLeseFelder: no arguments, only a different remote operation
            ' name.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IDrucker.ObjektIdentifikationsFelder
        Static aParameter As String() = New String() {}
        Try
            ' Same pattern once more. Only the operation string "ObjektIdentifikationsFelder"
            ' distinguishes this call from the two before it.
            Return ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Bezeichnung">Bemerkung (Type Memo)</param>
    ''' <param name="SperrKennzeichen">Schalter (Type Boolean)</param>
    ''' <param name="DeviceNameServer">Groessen-Bezeichnung (Type String)</param>
    ''' <param name="DeviceNameClient">Groessen-Bezeichnung (Type String)</param>
    ''' <param name="Hinweis">Mehrzeilige Memo-Anzeige (Type MMemo)</param>
    ''' <param name="Fachabteilung">Regions-Kennung (Typ Longint)</param>
    ''' <param name="IKKH">Regions-Kennung (Typ Longint)</param>
    ''' <param name="GesetzesVorlage">Druckformats 1 oder STK-Format (Type FIELD-REF: KLN-KLASSEN-CLASS.ENUM-STK38SP22)</param>
    ''' <param name="NTV">Druckformats 1 oder STK-Format (Type FIELD-REF: KLN-KLASSEN-CLASS.ENUM-STK38SP22)</param>
    ''' <param name="Vorsystem">Laufende Nummer (Type Longint)</param>
    ''' <param name="Dauerauftrag">Laufende Nummer (Type Longint)</param>
    ''' <param name="NachrichtenTyp">Automat-Typ (Type ENUM-REF: NTV-AUTOMAT-TYP)</param>
    ''' <param name="AbweichungAusschliessen">Schalter (Type Boolean)</param>
    ''' <param name="Passwort">Numerischer, 4-stelliger Code (Type Integer)</param>
    Public Sub DruckerLesen(Optional ByRef Nummer As Object = Nothing _
                            , Optional ByRef Kennung As Object = Nothing _
                            , Optional ByRef Bezeichnung As Object = Nothing _
                            , Optional ByRef SperrKennzeichen As Object = Nothing _
                            , Optional ByRef DeviceNameServer As Object = Nothing _
                            , Optional ByRef DeviceNameClient As Object = Nothing _
                            , Optional ByRef Hinweis As Object = Nothing _
                            , Optional ByRef Fachabteilung As Object = Nothing _
                            , Optional ByRef IKKH As Object = Nothing _
                            , Optional ByRef GesetzesVorlage As Object = Nothing _
                            , Optional ByRef NTV As Object = Nothing _
                            , Optional ByRef Vorsystem As Object = Nothing _
                            , Optional ByRef Dauerauftrag As Object = Nothing _
                            , Optional ByRef NachrichtenTyp As Object = Nothing _
                            , Optional ByRef AbweichungAusschliessen As Object = Nothing _
                            , Optional ByRef Passwort As Object = Nothing _
                            ) Implements IDrucker.DruckerLesen
        ' Sixteen names, in the same order as the parameters. RecordLesen maps v(0) through v(15)
        ' to this order, so reordering here or in the signature shifts every field in Record.
        Static aParameter As String() = {"Nummer", "Kennung", "Bezeichnung", "SperrKennzeichen", "DeviceNameServer", "DeviceNameClient", "Hinweis", "Fachabteilung", "IKKH", "GesetzesVorlage", "NTV", "Vorsystem", "Dauerauftrag", "NachrichtenTyp", "AbweichungAusschliessen", "Passwort"}
        Try
            ' Every argument is declared ByRef, so values produced by the call can land in the
            ' caller's variables; RecordLesen relies on this to fill its array. An omitted
            ' argument starts as Nothing.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, "DruckerLesen", aParameter _
                                                , Nummer _
                                                , Kennung _
                                                , Bezeichnung _
                                                , SperrKennzeichen _
                                                , DeviceNameServer _
                                                , DeviceNameClient _
                                                , Hinweis _
                                                , Fachabteilung _
                                                , IKKH _
                                                , GesetzesVorlage _
                                                , NTV _
                                                , Vorsystem _
                                                , Dauerauftrag _
                                                , NachrichtenTyp _
                                                , AbweichungAusschliessen _
                                                , Passwort _
                                                )
        Catch ex As PCSVBException
            ' Converted the same way as everywhere else in the class. A failure partway through
            ' may leave some ByRef arguments already changed.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="ZeitHinzugefügt">Zeitstempel (Type TimeStamp)</param>
    ''' <param name="BenutzerHinzugefügt">Benutzer-Kennung (Type String)</param>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing _
                                          , Optional ByRef BenutzerHinzugefügt As Object = Nothing _
                                          , Optional ByRef ZeitModifiziert As Object = Nothing _
                                          , Optional ByRef BenutzerModifiziert As Object = Nothing _
                                          ) Implements IDrucker.ModifikationsNachweisLesen
        ' The names contain umlauts, and they are sent as written. Any change in spelling or
        ' encoding alters the name list the helper receives.
        Static aParameter As String() = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ' Four ByRef outputs carrying the added and modified timestamps and users. The caller
            ' passes only the arguments it wants filled.
            ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", aParameter _
                                  , ZeitHinzugefügt _
                                  , BenutzerHinzugefügt _
                                  , ZeitModifiziert _
                                  , BenutzerModifiziert _
                                  )
        Catch ex As PCSVBException
            ' Converts the helper's failure into a COMException, just as the other members do.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Bezeichnung">Bemerkung (Type Memo)</param>
    ''' <param name="SperrKennzeichen">Schalter (Type Boolean)</param>
    ''' <param name="DeviceNameServer">Groessen-Bezeichnung (Type String)</param>
    ''' <param name="DeviceNameClient">Groessen-Bezeichnung (Type String)</param>
    ''' <param name="Hinweis">Mehrzeilige Memo-Anzeige (Type MMemo)</param>
    ''' <param name="Fachabteilung">Regions-Kennung (Typ Longint)</param>
    ''' <param name="IKKH">Regions-Kennung (Typ Longint)</param>
    ''' <param name="GesetzesVorlage">Druckformats 1 oder STK-Format (Type FIELD-REF: KLN-KLASSEN-CLASS.ENUM-STK38SP22)</param>
    ''' <param name="NTV">Druckformats 1 oder STK-Format (Type FIELD-REF: KLN-KLASSEN-CLASS.ENUM-STK38SP22)</param>
    ''' <param name="Vorsystem">Laufende Nummer (Type Longint)</param>
    ''' <param name="Dauerauftrag">Laufende Nummer (Type Longint)</param>
    ''' <param name="NachrichtenTyp">Automat-Typ (Type ENUM-REF: NTV-AUTOMAT-TYP)</param>
    ''' <param name="AbweichungAusschliessen">Schalter (Type Boolean)</param>
    ''' <param name="Passwort">Numerischer, 4-stelliger Code (Type Integer)</param>
    Public Sub DruckerSchreiben(Optional ByRef Nummer As Object = Nothing _
                                , Optional ByVal Kennung As Object = Nothing _
                                , Optional ByVal Bezeichnung As Object = Nothing _
                                , Optional ByVal SperrKennzeichen As Object = Nothing _
                                , Optional ByVal DeviceNameServer As Object = Nothing _
                                , Optional ByVal DeviceNameClient As Object = Nothing _
                                , Optional ByVal Hinweis As Object = Nothing _
                                , Optional ByVal Fachabteilung As Object = Nothing _
                                , Optional ByVal IKKH As Object = Nothing _
                                , Optional ByVal GesetzesVorlage As Object = Nothing _
                                , Optional ByVal NTV As Object = Nothing _
                                , Optional ByVal Vorsystem As Object = Nothing _
                                , Optional ByVal Dauerauftrag As Object = Nothing _
                                , Optional ByVal NachrichtenTyp As Object = Nothing _
                                , Optional ByVal AbweichungAusschliessen As Object = Nothing _
                                , Optional ByVal Passwort As Object = Nothing _
                                ) Implements IDrucker.DruckerSchreiben
        ' Same sixteen names and order as DruckerLesen, so RecordSchreiben can pass the Record
        ' fields positionally.
        Static aParameter As String() = {"Nummer", "Kennung", "Bezeichnung", "SperrKennzeichen", "DeviceNameServer", "DeviceNameClient", "Hinweis", "Fachabteilung", "IKKH", "GesetzesVorlage", "NTV", "Vorsystem", "Dauerauftrag", "NachrichtenTyp", "AbweichungAusschliessen", "Passwort"}
        Try
            ' Only Nummer is ByRef. It is therefore the only argument through which a value can
            ' come back to the caller, which RecordSchreiben reads afterwards. All other values
            ' are copied in.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, "DruckerSchreiben", aParameter _
                                                  , Nummer _
                                                  , Kennung _
                                                  , Bezeichnung _
                                                  , SperrKennzeichen _
                                                  , DeviceNameServer _
                                                  , DeviceNameClient _
                                                  , Hinweis _
                                                  , Fachabteilung _
                                                  , IKKH _
                                                  , GesetzesVorlage _
                                                  , NTV _
                                                  , Vorsystem _
                                                  , Dauerauftrag _
                                                  , NachrichtenTyp _
                                                  , AbweichungAusschliessen _
                                                  , Passwort _
                                                  )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property Nummer() As Integer Implements IDrucker.Nummer
        Get
            ' Property getters use remote names with a "get_" prefix and setters use "put_", while
            ' the .NET property keeps the bare name.
            Static aParameter As String() = New String() {}
            Try
                ' fnl_ is used here, as for every other Integer-typed member in the class, so the
                ' result comes back already typed as Integer.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="sFeldName">Feldname</param>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDrucker.Feld
        Get
            Static aParameter As String() = {"sFeldName"}
            Try
                ' Default property with a parameter: drucker("Kennung") reads and
                ' drucker("Kennung") = x writes. For COM callers it is exposed as IDrucker.Feld.
                Return ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", aParameter, sFeldName)
            Catch ex As PCSVBException
                ' A failed read through the default property surfaces as a COMException, the same
                ' as a failed method call.
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter sends the field name first and the assigned value second, under the name
            ' "value". The names array needs both entries to match the two arguments.
            Static aParameter As String() = {"sFeldName", "value"}
            Try
                ' The assigned value is forwarded as an Object without any conversion, so the type
                ' check is left to the remote side.
                ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", aParameter, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IDrucker.ObjektKennung
        Get
            Static aParameter As String() = New String() {}
            Try
                ' ObjektKennung is returned as an Object, unlike ObjektEintrag just below, which
                ' is typed String.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IDrucker.ObjektEintrag
        Get
            Static aParameter As String() = New String() {}
            Try
                ' fns_ returns the result already typed as a String for the ObjektEintrag getter.
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IDrucker.ObjektKriterien
        Get
            Static aParameter As String() = New String() {}
            Try
                ' Another read-only getter that returns Object under the "get_" naming pattern.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <value><c>value(sFeldName[,sFeldName]...)</c></value>
    ''' <returns>Ergebnisfeld-Werte als Struktur(als variant)</returns>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDrucker.RecordSetAusgabe
        Static aParameter As String() = {"sFelder"}
        Try
            ' When sFelder is omitted, Nothing is forwarded. Per the doc comment, that asks for
            ' the default selection of fields.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", aParameter, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="sSessionId">Session-ID, mit der sich das Objekt registriert</param>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDrucker.OpenObject
        Static aParameter As String() = {"sSessionId"}
        Try
            ' sSessionId is the only argument and is passed by value as a String.
            ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", aParameter, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Sub CloseObject() Implements IDrucker.CloseObject
        Static aParameter As String() = New String() {}
        Try
            ' Takes no arguments and only forwards the remote CloseObject operation.
            ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="sWhere">Index-Eintrag oder Suchkriterium</param>
    ''' <param name="sSortedBy">Sortierkriterium mit Index-Name</param>
    ''' <param name="bNoReadFirst">Folgedaten lesen</param>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing _
                             , Optional ByVal sSortedBy As Object = Nothing _
                             , Optional ByVal bNoReadFirst As Object = Nothing _
                             ) Implements IDrucker.OpenRecordSet
        ' Three optional arguments. Each omitted one is still sent, as Nothing, so the positions
        ' stay fixed.
        Static aParameter As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' The arguments go out in the order sWhere, sSortedBy, bNoReadFirst, matching the
            ' names array above.
            ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", aParameter _
                        , sWhere _
                        , sSortedBy _
                        , bNoReadFirst _
                        )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Sub CloseRecordSet() Implements IDrucker.CloseRecordSet
        Static aParameter As String() = New String() {}
        Try
            ' Takes no arguments and forwards the remote CloseRecordSet operation, the counterpart
            ' of OpenRecordSet.
            ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="sFelder">Feldnamen</param>
    ''' <value><c>(sFeldName[,sFeldName]...):</c> strukturierte Daten</value>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IDrucker.RecordSet
        Set(ByVal Value As Object)
            ' Setter of the parameterised RecordSet property. It sends both the field selection
            ' and the new value, so its names array has two entries.
            Static aParameter As String() = {"sFelder", "value"}
            Try
                ' sFelder and Value are both forwarded as Objects, with no conversion in between.
                ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", aParameter, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            ' The getter needs only the field selection, so its own Static array holds a single
            ' name, kept apart from the setter's array.
            Static aParameter As String() = {"sFelder"}
            Try
                ' Uses the same helper as Export and Objekt; only the operation name
                ' "get_RecordSet" differs.
                Return ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", aParameter, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="sFelder">Felder, die in der Struktur enhalten sein sollen, optional. Default = alle Felder.</param>
    ''' <returns>Variant (Struktur als String, Felder mit <c>x</c> getrennt; fehlende = Null-Ref)</returns>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDrucker.Objekt
        Static aParameter As String() = {"sFelder"}
        Try
            ' When sFelder is omitted, Nothing is sent, which by the doc comment selects all
            ' fields.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", aParameter, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property Liste() As Object Implements IDrucker.Liste
        Get
            Static aParameter As String() = New String() {}
            Try
                ' Read-only property returning the helper's Object for "get_Liste" without any
                ' conversion.
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Feld"> Name des zu lesenden Feldes bzw. Feld-Aliases</param>
    ''' <param name="Where">  Suchbedingung</param>
    ''' <returns>Wert oder bei Null NullRef</returns>
    Public Function FeldLesen(ByRef Feld As String _
                              , ByVal Where As String _
                              ) As Object Implements IDrucker.FeldLesen
        ' Feld is ByRef and Where is ByVal. The names array must keep that order.
        Static aParameter As String() = {"Feld", "Where"}
        Try
            ' Because Feld is ByRef, whatever the helper leaves in it becomes visible in the
            ' caller's string variable after the call returns.
            Return ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", aParameter _
                            , Feld _
                            , Where _
                            )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Felder">  Feld, das gelesen werden sollen: Feld x Feld x...</param>
    ''' <param name="Where">   Suchbedingung</param>
    ''' <returns>Struktur mit <c>x</c> getrennt; fehlende Werte als Null-Ref</returns>
    Public Function FelderLesen(ByVal Felder As Object _
                                , ByVal Where As String _
                                ) As Object Implements IDrucker.FelderLesen
        ' Felder is an Object here, not a String, so the field list can be passed in any form the
        ' remote side accepts.
        Static aParameter As String() = {"Felder", "Where"}
        Try
            ' FelderLesen and RecordSetLesen use identical arguments and the same helper. Only the
            ' remote operation string decides which result comes back.
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", aParameter _
                            , Felder _
                            , Where _
                            )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Felder">  Feld, das gelesen werden sollen: Feld x Feld x...</param>
    ''' <param name="Where">   Suchbedingung</param>
    ''' <returns>IXRORIORecordsset</returns>
    Public Function RecordSetLesen(ByVal Felder As Object _
                                   , ByVal Where As String _
                                   ) As Object Implements IDrucker.RecordSetLesen
        Static aParameter As String() = {"Felder", "Where"}
        Try
            ' Uses the same call shape as FelderLesen, this time sent under the name
            ' "RecordSetLesen".
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", aParameter _
                            , Felder _
                            , Where _
                            )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Property AbsolutePosition() As Integer Implements IDrucker.AbsolutePosition
        Get
            Static aParameter As String() = New String() {}
            Try
                ' The read returns an Integer through fnl_.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            ' The setter's single name "value" pairs with the one Integer argument.
            Static aParameter As String() = {"value"}
            Try
                ' The setter forwards the Integer position under the remote name
                ' "put_AbsolutePosition".
                ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", aParameter, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property EOF() As Boolean Implements IDrucker.EOF
        Get
            Static aParameter As String() = New String() {}
            Try
                ' fnb_ returns a Boolean. A remote failure raises a COMException rather than
                ' returning False.
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public ReadOnly Property RowCount() As Integer Implements IDrucker.RowCount
        Get
            Static aParameter As String() = New String() {}
            Try
                ' RowCount comes back as an Integer from the remote getter.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", aParameter)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <returns>Nummer</returns>
    Public Function NummerZiehen() As Integer Implements IDrucker.NummerZiehen
        Static aParameter As String() = New String() {}
        Try
            ' Returns an Integer produced by the remote NummerZiehen operation.
            Return ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Sub Edit() Implements IDrucker.Edit
        Static aParameter As String() = New String() {}
        Try
            ' Takes no arguments. Any failure on the remote side surfaces as a COMException.
            ClntOrbHelper.prc_(Me.CheckRef, "Edit", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="nNummer">Nummer</param>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDrucker.AddNew
        Static aParameter As String() = {"nNummer"}
        Try
            ' When nNummer is omitted, Nothing is forwarded rather than zero.
            ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", aParameter, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    Public Sub Update() Implements IDrucker.Update
        Static aParameter As String() = New String() {}
        Try
            ' Takes no arguments and forwards the remote Update operation.
            ClntOrbHelper.prc_(Me.CheckRef, "Update", aParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="Nummer">Nummer</param>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDrucker.Delete
        Static aParameter As String() = {"Nummer"}
        Try
            ' When Nummer is omitted, Nothing is forwarded. The parameter is ByVal, so the
            ' caller's value never changes.
            ClntOrbHelper.prc_vv(Me.CheckRef, "Delete", aParameter, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="nZeilen">Anzahl der Zeilen, um die die Position verandert wird.</param>
    ''' <param name="KennungLesen">Feld, aus dem der Wert geholt werden soll(als variant)</param>
    Public Sub Move(ByVal nZeilen As Integer _
                    , Optional ByVal KennungLesen As Object = Nothing _
                    ) Implements IDrucker.Move
        ' nZeilen is a required Integer, while KennungLesen is optional.
        Static aParameter As String() = {"nZeilen", "KennungLesen"}
        Try
            ' The step count is sent as an Integer and the optional field as an Object, in that
            ' order.
            ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", aParameter _
                      , nZeilen _
                      , KennungLesen _
                      )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="KennungLesen">Feld, aus dem der Wert geholt werden soll(als variant)</param>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDrucker.MoveFirst
        Static aParameter As String() = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious each send only KennungLesen, which is
            ' Nothing when omitted. They differ solely in the operation name.
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", aParameter _
                       , KennungLesen _
                       )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="KennungLesen">Feld, aus dem der Wert geholt werden soll(als variant)</param>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDrucker.MoveLast
        Static aParameter As String() = {"KennungLesen"}
        Try
            ' Same call shape as MoveFirst, sent under the remote name "MoveLast".
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", aParameter _
                       , KennungLesen _
                       )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="KennungLesen">Feld, aus dem der Wert geholt werden soll(als variant)</param>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDrucker.MoveNext
        Static aParameter As String() = {"KennungLesen"}
        Try
            ' Same call shape, sent under the remote name "MoveNext".
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", aParameter _
                       , KennungLesen _
                       )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="KennungLesen">Feld, aus dem der Wert geholt werden soll(als variant)</param>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDrucker.MovePrevious
        Static aParameter As String() = {"KennungLesen"}
        Try
            ' Same call shape, sent under the remote name "MovePrevious".
            ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", aParameter _
                       , KennungLesen _
                       )
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>Drucker_G: Block zu vbbox.Drucker_G</summary>
    ''' <param name="nZeilen">Anzahl der neu zu lesenden Zeilen. &lt; 0: vorherige Positionen, &gt; 0: nachfolgende</param>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDrucker.Requery
        Static aParameter As String() = {"nZeilen"}
        Try
            ' nZeilen is forwarded as an Integer. By the doc comment, its sign picks earlier or
            ' later rows.
            ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", aParameter, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>
    ''' An Implements clause can only sit on a member declared in this class. This override
    ''' therefore exists just to map IDrucker.StringRef onto the base class property, and it
    ''' forwards both directions unchanged.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IDrucker.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Exists for the same reason as StringRef: it maps IDrucker.NoDestroy onto the base class
    ''' property and only forwards the get and set.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IDrucker.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property


    ''' <summary>
    ''' Typed snapshot of the sixteen DruckerLesen values, with fields in the same order as the
    ''' parameters. ComVisible(False) keeps it out of the COM view.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
        Public Nummer As Integer
        Public Kennung As String
        Public Bezeichnung As String
        Public SperrKennzeichen As Boolean
        Public DeviceNameServer As String
        Public DeviceNameClient As String
        ''' <summary>
        ''' Hinweis remains an Object because RecordLesen copies it without conversion. Whatever
        ''' runtime type the call produced is kept.
        ''' </summary>
        Public Hinweis As Object
        ''' <summary>
        ''' Fachabteilung and IKKH are held as Strings. RecordLesen fills them through
        ''' Convert.ToString.
        ''' </summary>
        Public Fachabteilung As String
        Public IKKH As String
        Public GesetzesVorlage As String
        Public NTV As String
        Public Vorsystem As Integer
        Public Dauerauftrag As Integer
        Public NachrichtenTyp As String
        Public AbweichungAusschliessen As Boolean
        ''' <summary>
        ''' Passwort is an Integer, filled through Convert.ToInt32.
        ''' </summary>
        Public Passwort As Integer
    End Structure

    ''' <summary>
    ''' Reads the current values into one Record by calling DruckerLesen with sixteen array slots.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        Dim v As Object()
        ' ReDim v(15) creates sixteen elements, indices 0 through 15, one for each DruckerLesen
        ' argument.
        ReDim v(15)
        ' Array elements are variables, so each one can be passed ByRef and receive its value.
        ' Slots the call leaves untouched stay Nothing.
        DruckerLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15))
        ' Convert turns Nothing into 0, an empty string or False. For example, an untouched v(11)
        ' gives Vorsystem = 0. A value Convert cannot handle throws, and that exception is not
        ' translated into a COMException.
        Return New Record() With {.Nummer = Convert.ToInt32(v(0)), _
                                  .Kennung = Convert.ToString(v(1)), _
                                  .Bezeichnung = Convert.ToString(v(2)), _
                                  .SperrKennzeichen = Convert.ToBoolean(v(3)), _
                                  .DeviceNameServer = Convert.ToString(v(4)), _
                                  .DeviceNameClient = Convert.ToString(v(5)), _
                                  .Hinweis = v(6), _
                                  .Fachabteilung = Convert.ToString(v(7)), _
                                  .IKKH = Convert.ToString(v(8)), _
                                  .GesetzesVorlage = Convert.ToString(v(9)), _
                                  .NTV = Convert.ToString(v(10)), _
                                  .Vorsystem = Convert.ToInt32(v(11)), _
                                  .Dauerauftrag = Convert.ToInt32(v(12)), _
                                  .NachrichtenTyp = Convert.ToString(v(13)), _
                                  .AbweichungAusschliessen = Convert.ToBoolean(v(14)), _
                                  .Passwort = Convert.ToInt32(v(15))}
    End Function

    ''' <summary>
    ''' Writes a Record through DruckerSchreiben and returns the number found in the Nummer argument
    ''' afterwards.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Nummer is copied into an Object local so that it can travel through the ByRef parameter
        ' and be read back after the call.
        Dim vNUMMER As Object = r.Nummer
        ' The other fields are passed by value in DruckerSchreiben's order. Hinweis goes through
        ' as the Object it already is.
        DruckerSchreiben(vNUMMER, r.Kennung, r.Bezeichnung, r.SperrKennzeichen, r.DeviceNameServer, r.DeviceNameClient, r.Hinweis, r.Fachabteilung, r.IKKH, r.GesetzesVorlage, r.NTV, r.Vorsystem, r.Dauerauftrag, r.NachrichtenTyp, r.AbweichungAusschliessen, r.Passwort)
        ' If the call left vNUMMER unchanged, this returns r.Nummer; otherwise it returns the new
        ' value, converted with Convert.ToInt32.
        Return Convert.ToInt32(vNUMMER)
    End Function
End Class
