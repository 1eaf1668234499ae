' Wraps one remote message object for COM clients. Each public operation sends a fixed
' operation-name string, the `CheckRef` value, an array of parameter names and the arguments to a
' `ClntOrbHelper` routine, then returns whatever that routine hands back. Any `PCSVBException`
' that comes back is turned into a `COMException`. The `Record` structure, together with
' `RecordLesen` and `RecordSchreiben`, lets .NET callers move the message fields as one typed
' value instead of through the long variant parameter lists. The private members at the end
' implement `INachricht` by calling the matching public members, so COM callers and .NET callers
' run the same code.
Imports System.Runtime.InteropServices
Imports vbportObjProxy


''' <summary>
''' `ClassInterfaceType.None` combined with `ComDefaultInterface` means COM clients see only
''' `INachricht` and no generated class interface. Members outside that interface are not reachable
''' from COM. The fixed `Guid` and `ProgId` identify the registered class, so changing either one
''' breaks clients that already create it by those values.
''' </summary>
<ComVisible(True), _
Guid("FDDC4A65-85CF-515A-98EB-ECC880FC0F0C"), _
ProgId("PriteRia.Nachricht"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(INachricht))> _
Public NotInheritable Class Nachricht
Inherits PCSObject
Implements INachricht

    ''' <summary>
    ''' Type identifier that `getId` reports for this class.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/Nachricht:1.0"

    ''' <summary>
    ''' Holds one message as typed fields. Its field order is exactly the parameter order of
    ''' `NachrichtLesen` and the order of `saNames` there, because `RecordLesen` copies values by
    ''' array index. If a field is added or moved here, `RecordLesen`, `RecordSchreiben` and both
    ''' name arrays must change with it. `ComVisible(False)` keeps the structure out of the COM type
    ''' information.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
	    Public [Nummer] As Integer
        Public [NachrichtenTypVariante] As Integer
        Public [Empfänger] As String
        Public [FallNr] As Integer
        Public [FallNrKK] As Integer
        Public [NachrichtStatus] As String
        ''' <summary>
        ''' When the remote side leaves a date slot as `Nothing`, `Convert.ToDateTime` in
        ''' `RecordLesen` stores `DateTime.MinValue` in this field and the following date fields.
        ''' </summary>
        Public [NachrichtDatum] As Date
        Public [Eingelesen] As Date
        Public [Geprüft] As Date
        Public [Manipuliert] As Date
        Public [Ausgegeben] As Date
        Public [Gedruckt] As Date
        Public [TestNachricht] As Boolean
        Public [Herkunft] As String
        Public [NachrichtenKennung] As String
        ''' <summary>
        ''' Object-typed fields, such as this one and `VersandEinheiten`, `Bindungen`, `GebundenAn`,
        ''' `Berechtigung`, `Quittung`, `Fehler` and `Verteilung`, are copied without conversion.
        ''' They hold whatever object or array the remote call returned.
        ''' </summary>
        Public [Segmente] As [Object]
        Public [VersandEinheiten] As [Object]
        Public [Bindungen] As [Object]
        Public [GebundenAn] As [Object]
        Public [KrankenhausNr] As Integer
        Public [Berechtigung] As [Object]
        Public [KrankenkasseNr] As Integer
        Public [LevelQuittung] As String
        Public [Quittung] As [Object]
        Public [Fehler] As [Object]
        Public [Vorsystem] As Integer
        Public [BearbeitungsStatus] As Integer
        Public [HinweisText] As Integer
        Public [Benutzer] As String
        Public [FallNrBST] As Integer
        Public [AblagePfad] As String
        Public [SystemHinweis] As Integer
        Public [NachrichtVersandAbwarten] As Integer
        Public [OriginalText] As Integer
        Public [Verteilung] As [Object]
    End Structure

    ''' <summary>
    ''' Overrides the base member to return the fixed type identifier. The value never comes from a
    ''' remote call.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function
    Const _sClassName As String = "Nachricht"

    ''' <summary>
    ''' Supplies the fixed class name to `PCSObject`. What the base class does with it is not part
    ''' of this file.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ' Konstruktor
    Public Sub New()
        ' All construction work is left to `PCSObject`. No remote call happens here, so the remote
        ' operations are only reached later through `CheckRef`.
        MyBase.New()
    End Sub

    ' Transformations-Funktionen 
    Public Function Export(Optional ByVal [isStruktur] As [Object] = Nothing) As [Object]
        ' A `Static` local is created once per instance on the first call and then reused. Each
        ' entry names the argument in the same position of the helper call, so the names and the
        ' arguments must stay in matching order.
        Static saNames() As String = {"isStruktur"}
        Try
            ' Sends `isStruktur` to the remote `Export` operation. When the caller omits it,
            ' `Nothing` is passed on.
            Return ClntOrbHelper.fnv_vv(CheckRef, "Export", saNames, isStruktur)
        Catch ex As PCSVBException
            ' Converts the remote error into a COM error. The message comes from `p_description`
            ' and the HRESULT is the constant plus `ex.Number`; for example, `ex.Number` 13 gives
            ' -2146828275. Only `PCSVBException` is caught, so any other exception passes through
            ' unchanged.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is named `_Import`, not `Import`. Renaming this method must not change
    ''' that string. Both arguments are forwarded, including the optional `vDummy`.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As [Object], Optional ByVal vDummy As [Object] = Nothing)
        Static saNames() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", saNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ' Standard Funktionen 
    Public Function ObjektLeseFelder() As [Object]
        ' An operation without arguments still gets a names array, which is empty, so every helper
        ' call has the same shape.
        Static saNames() As String = {}
        Try
            ' Returns the remote result as an untyped object. The shape of that object is decided
            ' by the remote side.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As [Object]
        Static saNames() As String = {}
        Try
            ' This call has the same structure as `ObjektLeseFelder` and differs only in the
            ' operation name.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As [Object]
        Static saNames() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function DatenKontainer() As [Object]
        Static saNames() As String = {}
        Try
            ' Passes the container through unchanged. `Vorprüfung` and `Fachverfahren` take a
            ' container argument by reference.
            Return ClntOrbHelper.fnv_(CheckRef, "DatenKontainer", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Reads all 35 message fields in one remote call. Every parameter is `ByRef`, so the helper
    ''' can write a value back into each one. A caller passes variables only for the fields it
    ''' wants; an omitted argument becomes a temporary whose result is dropped. `RecordLesen`
    ''' depends on this parameter order.
    ''' </summary>
    Public Sub NachrichtLesen(Optional ByRef [Nummer] As [Object] = Nothing, Optional ByRef [NachrichtenTypVariante] As [Object] = Nothing, Optional ByRef [Empfänger] As [Object] = Nothing, Optional ByRef [FallNr] As [Object] = Nothing, Optional ByRef [FallNrKK] As [Object] = Nothing, Optional ByRef [NachrichtStatus] As [Object] = Nothing, Optional ByRef [NachrichtDatum] As [Object] = Nothing, Optional ByRef [Eingelesen] As [Object] = Nothing, Optional ByRef [Geprüft] As [Object] = Nothing, Optional ByRef [Manipuliert] As [Object] = Nothing, Optional ByRef [Ausgegeben] As [Object] = Nothing, Optional ByRef [Gedruckt] As [Object] = Nothing, Optional ByRef [TestNachricht] As [Object] = Nothing, Optional ByRef [Herkunft] As [Object] = Nothing, Optional ByRef [NachrichtenKennung] As [Object] = Nothing, Optional ByRef [Segmente] As [Object] = Nothing, Optional ByRef [VersandEinheiten] As [Object] = Nothing, Optional ByRef [Bindungen] As [Object] = Nothing, Optional ByRef [GebundenAn] As [Object] = Nothing, Optional ByRef [KrankenhausNr] As [Object] = Nothing, Optional ByRef [Berechtigung] As [Object] = Nothing, Optional ByRef [KrankenkasseNr] As [Object] = Nothing, Optional ByRef [LevelQuittung] As [Object] = Nothing, Optional ByRef [Quittung] As [Object] = Nothing, Optional ByRef [Fehler] As [Object] = Nothing, Optional ByRef [Vorsystem] As [Object] = Nothing, Optional ByRef [BearbeitungsStatus] As [Object] = Nothing, Optional ByRef [HinweisText] As [Object] = Nothing, Optional ByRef [Benutzer] As [Object] = Nothing, Optional ByRef [FallNrBST] As [Object] = Nothing, Optional ByRef [AblagePfad] As [Object] = Nothing, Optional ByRef [SystemHinweis] As [Object] = Nothing, Optional ByRef [NachrichtVersandAbwarten] As [Object] = Nothing, Optional ByRef [OriginalText] As [Object] = Nothing, Optional ByRef [Verteilung] As [Object] = Nothing)
        ' Contains 35 names in the same order as the parameters and the helper arguments, which is
        ' also the index order `RecordLesen` uses.
        Static saNames() As String = {"Nummer", "NachrichtenTypVariante", "Empfänger", "FallNr", "FallNrKK", "NachrichtStatus", "NachrichtDatum", "Eingelesen", "Geprüft", "Manipuliert", "Ausgegeben", "Gedruckt", "TestNachricht", "Herkunft", "NachrichtenKennung", "Segmente", "VersandEinheiten", "Bindungen", "GebundenAn", "KrankenhausNr", "Berechtigung", "KrankenkasseNr", "LevelQuittung", "Quittung", "Fehler", "Vorsystem", "BearbeitungsStatus", "HinweisText", "Benutzer", "FallNrBST", "AblagePfad", "SystemHinweis", "NachrichtVersandAbwarten", "OriginalText", "Verteilung"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "NachrichtLesen", saNames, [Nummer], [NachrichtenTypVariante], [Empfänger], [FallNr], [FallNrKK], [NachrichtStatus], [NachrichtDatum], [Eingelesen], [Geprüft], [Manipuliert], [Ausgegeben], [Gedruckt], [TestNachricht], [Herkunft], [NachrichtenKennung], [Segmente], [VersandEinheiten], [Bindungen], [GebundenAn], [KrankenhausNr], [Berechtigung], [KrankenkasseNr], [LevelQuittung], [Quittung], [Fehler], [Vorsystem], [BearbeitungsStatus], [HinweisText], [Benutzer], [FallNrBST], [AblagePfad], [SystemHinweis], [NachrichtVersandAbwarten], [OriginalText], [Verteilung])
        Catch ex As PCSVBException
            ' This is the same error conversion as the other members. If the helper fails, values
            ' already written into the ByRef arguments may be partly filled.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the message fields in one remote call. Only `Nummer` is `ByRef`, so it is the only
    ''' value the call can pass back, as `RecordSchreiben` relies on. The 31 parameters leave out
    ''' `NachrichtenKennung`, `KrankenhausNr`, `Berechtigung` and `KrankenkasseNr`, so those four
    ''' cannot be written through this method.
    ''' </summary>
    Public Sub NachrichtSchreiben(Optional ByRef [Nummer] As [Object] = Nothing, Optional ByVal [NachrichtenTypVariante] As [Object] = Nothing, Optional ByVal [Empfänger] As [Object] = Nothing, Optional ByVal [FallNr] As [Object] = Nothing, Optional ByVal [FallNrKK] As [Object] = Nothing, Optional ByVal [NachrichtStatus] As [Object] = Nothing, Optional ByVal [NachrichtDatum] As [Object] = Nothing, Optional ByVal [Eingelesen] As [Object] = Nothing, Optional ByVal [Geprüft] As [Object] = Nothing, Optional ByVal [Manipuliert] As [Object] = Nothing, Optional ByVal [Ausgegeben] As [Object] = Nothing, Optional ByVal [Gedruckt] As [Object] = Nothing, Optional ByVal [TestNachricht] As [Object] = Nothing, Optional ByVal [Herkunft] As [Object] = Nothing, Optional ByVal [Segmente] As [Object] = Nothing, Optional ByVal [VersandEinheiten] As [Object] = Nothing, Optional ByVal [Bindungen] As [Object] = Nothing, Optional ByVal [GebundenAn] As [Object] = Nothing, Optional ByVal [LevelQuittung] As [Object] = Nothing, Optional ByVal [Quittung] As [Object] = Nothing, Optional ByVal [Fehler] As [Object] = Nothing, Optional ByVal [Vorsystem] As [Object] = Nothing, Optional ByVal [BearbeitungsStatus] As [Object] = Nothing, Optional ByVal [HinweisText] As [Object] = Nothing, Optional ByVal [Benutzer] As [Object] = Nothing, Optional ByVal [FallNrBST] As [Object] = Nothing, Optional ByVal [AblagePfad] As [Object] = Nothing, Optional ByVal [SystemHinweis] As [Object] = Nothing, Optional ByVal [NachrichtVersandAbwarten] As [Object] = Nothing, Optional ByVal [OriginalText] As [Object] = Nothing, Optional ByVal [Verteilung] As [Object] = Nothing)
        ' Contains 31 names in the same order as this method's parameters. This list is shorter
        ' than the one in `NachrichtLesen` because of the four omitted fields.
        Static saNames() As String = {"Nummer", "NachrichtenTypVariante", "Empfänger", "FallNr", "FallNrKK", "NachrichtStatus", "NachrichtDatum", "Eingelesen", "Geprüft", "Manipuliert", "Ausgegeben", "Gedruckt", "TestNachricht", "Herkunft", "Segmente", "VersandEinheiten", "Bindungen", "GebundenAn", "LevelQuittung", "Quittung", "Fehler", "Vorsystem", "BearbeitungsStatus", "HinweisText", "Benutzer", "FallNrBST", "AblagePfad", "SystemHinweis", "NachrichtVersandAbwarten", "OriginalText", "Verteilung"}
        Try
            ' The first argument is passed as an assignable reference and all others are passed by
            ' value, matching the parameter list.
            Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "NachrichtSchreiben", saNames, [Nummer], [NachrichtenTypVariante], [Empfänger], [FallNr], [FallNrKK], [NachrichtStatus], [NachrichtDatum], [Eingelesen], [Geprüft], [Manipuliert], [Ausgegeben], [Gedruckt], [TestNachricht], [Herkunft], [Segmente], [VersandEinheiten], [Bindungen], [GebundenAn], [LevelQuittung], [Quittung], [Fehler], [Vorsystem], [BearbeitungsStatus], [HinweisText], [Benutzer], [FallNrBST], [AblagePfad], [SystemHinweis], [NachrichtVersandAbwarten], [OriginalText], [Verteilung])
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Every read of this property makes a new remote call through `get_Nummer`. A caller that
    ''' needs the value several times should keep it in a local variable.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is the default property, so Visual Basic callers can write `obj("Name")`. Both the
    ''' getter and the setter go to the remote side through `get_Feld` and `put_Feld`, using the
    ''' field name as given.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As [Object]
        Get
            Static saNames() As String = {"sFeldName"}
            Try
                Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", saNames, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
        Set(ByVal value As [Object])
            ' The setter sends the field name first and the new value second, matching the order
            ' of this array.
            Static saNames() As String = {"sFeldName", "value"}
            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", saNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Reads the identifier object remotely on each access; no value is stored locally.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As [Object]
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String
        Get
            ' The result is returned as a string because the helper routine used here returns one.
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As [Object]
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ' Spezifische Funktionen  
    Public Function RecordSetAusgabe(Optional ByVal sFelder As [Object] = Nothing) As [Object]
        ' Passes the optional `sFelder` argument as given, or `Nothing` when it is omitted, and
        ' returns the remote result.
        Static saNames() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", saNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Returns the Boolean produced remotely for the given table. Its result matches the
    ''' `bFehlerVorhanden` argument that `DruckVerfahrenEinleiten` takes.
    ''' </summary>
    Public Function FehlerVorhanden(ByVal vNachrichtTab As [Object]) As Boolean
        Static saNames() As String = {"vNachrichtTab"}
        Try
            Return ClntOrbHelper.fnb_vv(CheckRef, "FehlerVorhanden", saNames, vNachrichtTab)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Sends one segment object and returns the string the remote side builds from it.
    ''' </summary>
    Public Function FehlerAnzeigeAufbereiten(ByVal vFehlerSegment As [Object]) As String
        Static saNames() As String = {"vFehlerSegment"}
        Try
            Return ClntOrbHelper.fns_vv(CheckRef, "FehlerAnzeigeAufbereiten", saNames, vFehlerSegment)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The three arguments are a string, a string and a Boolean. Their names in `saNames` follow
    ''' that same order.
    ''' </summary>
    Public Function DruckVerfahrenEinleiten(ByVal sDateiTyp As String, ByVal sNachrichtTyp As String, ByVal bFehlerVorhanden As Boolean) As Boolean
        Static saNames() As String = {"sDateiTyp", "sNachrichtTyp", "bFehlerVorhanden"}
        Try
            Return ClntOrbHelper.fnb_vsvsvb(CheckRef, "DruckVerfahrenEinleiten", saNames, sDateiTyp, sNachrichtTyp, bFehlerVorhanden)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is spelled `Vorpruefung`, without the umlaut, unlike this method's
    ''' name. All four arguments are `ByRef`, so the container, both tables and `bPolyFehler` can
    ''' come back changed, in addition to the returned object.
    ''' </summary>
    Public Function Vorprüfung(ByRef vDatenKontainer As [Object], ByRef vNachrichtTab As [Object], ByRef vFehlerTab As [Object], ByRef bPolyFehler As Boolean) As [Object]
        Static saNames() As String = {"vDatenKontainer", "vNachrichtTab", "vFehlerTab", "bPolyFehler"}
        Try
            Return ClntOrbHelper.fnv_rvrvrvrb(CheckRef, "Vorpruefung", saNames, vDatenKontainer, vNachrichtTab, vFehlerTab, bPolyFehler)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The container, the segments and the optional feedback argument are all `ByRef`, so the
    ''' remote call can hand back values in all three.
    ''' </summary>
    Public Sub Fachverfahren(ByRef vDatenKontainer As [Object], ByRef vSegmente As [Object], Optional ByRef lRückmeldungFachverfahrenKH As [Object] = Nothing)
        Static saNames() As String = {"vDatenKontainer", "vSegmente", "lRückmeldungFachverfahrenKH"}
        Try
            Call ClntOrbHelper.prc_rvrvrv(CheckRef, "Fachverfahren", saNames, vDatenKontainer, vSegmente, lRückmeldungFachverfahrenKH)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' `sInListeNummern` is `ByRef`, so the remote call can return a value through it as well as
    ''' through the function result.
    ''' </summary>
    Public Function NachrichtenBindungenAnzeigen(ByVal lNummer As Integer, Optional ByRef sInListeNummern As [Object] = Nothing) As [Object]
        Static saNames() As String = {"lNummer", "sInListeNummern"}
        Try
            Return ClntOrbHelper.fnv_vlrv(CheckRef, "NachrichtenBindungenAnzeigen", saNames, lNummer, sInListeNummern)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' This extends `NachrichtenBindungenAnzeigen` with an optional by-value `sNTVKennung`
    ''' argument. It keeps the same ByRef list argument and uses a different operation name.
    ''' </summary>
    Public Function NachrichtenGebundenAnAnzeigen(ByVal lNummer As Integer, Optional ByRef sInListeNummern As [Object] = Nothing, Optional ByVal sNTVKennung As [Object] = Nothing) As [Object]
        Static saNames() As String = {"lNummer", "sInListeNummern", "sNTVKennung"}
        Try
            Return ClntOrbHelper.fnv_vlrvvv(CheckRef, "NachrichtenGebundenAnAnzeigen", saNames, lNummer, sInListeNummern, sNTVKennung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is spelled `UebersichtsListe`, with `Ue` in place of `Ü`. That string
    ''' must be kept even if this method is renamed.
    ''' </summary>
    Public Function ÜbersichtsListe(ByVal vNachrichten As [Object], ByVal vFelder As [Object]) As [Object]
        Static saNames() As String = {"vNachrichten", "vFelder"}
        Try
            Return ClntOrbHelper.fnv_vvvv(CheckRef, "UebersichtsListe", saNames, vNachrichten, vFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same helper routine and argument pattern as `NummerGebundeneNachricht`. Only the
    ''' remote operation name differs.
    ''' </summary>
    Public Function StatusGebundeneNachricht(ByVal Nachr As Integer, Optional ByRef GebundeneNachricht As [Object] = Nothing) As String
        Static saNames() As String = {"Nachr", "GebundeneNachricht"}
        Try
            Return ClntOrbHelper.fns_vlrv(CheckRef, "StatusGebundeneNachricht", saNames, Nachr, GebundeneNachricht)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Like `StatusGebundeneNachricht`, `GebundeneNachricht` is `ByRef` and optional, so callers
    ''' that leave it out do not receive the value written back.
    ''' </summary>
    Public Function NummerGebundeneNachricht(ByVal Nachr As Integer, Optional ByRef GebundeneNachricht As [Object] = Nothing) As String
        Static saNames() As String = {"Nachr", "GebundeneNachricht"}
        Try
            Return ClntOrbHelper.fns_vlrv(CheckRef, "NummerGebundeneNachricht", saNames, Nachr, GebundeneNachricht)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Sends seven arguments in declared order. Only `AbrechnungsCode` is `ByRef`, so it is the one
    ''' argument the remote call can change. The two optional trailing arguments are sent as
    ''' `Nothing` when omitted.
    ''' </summary>
    Public Function Routing(ByVal GV As Integer, ByRef AbrechnungsCode As String, ByVal IKKH As [Object], ByVal IKKK As [Object], ByVal ArtDerDatenlieferung As String, Optional ByVal IKLE As [Object] = Nothing, Optional ByVal vKKGausFall As [Object] = Nothing) As [Object]
        Static saNames() As String = {"GV", "AbrechnungsCode", "IKKH", "IKKK", "ArtDerDatenlieferung", "IKLE", "vKKGausFall"}
        Try
            Return ClntOrbHelper.fnv_vlrsvvvvvsvvvv(CheckRef, "Routing", saNames, GV, AbrechnungsCode, IKKH, IKKK, ArtDerDatenlieferung, IKLE, vKKGausFall)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Forwards the session identifier string to the remote `OpenObject` operation.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static saNames() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", saNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the object with a remote call that takes no arguments. No state is kept or cleared on
    ''' the client side here.
    ''' </summary>
    Public Sub CloseObject()
        Static saNames() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseObject", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the three optional arguments is sent as `Nothing` when omitted. The remote side
    ''' decides how it treats missing filter, sort or read flags.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As [Object] = Nothing, Optional ByVal sSortedBy As [Object] = Nothing, Optional ByVal bNoReadFirst As [Object] = Nothing)
        Static saNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", saNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Matches `OpenRecordSet`. The wrapper itself does not check that a record set was opened
    ''' before this call.
    ''' </summary>
    Public Sub CloseRecordSet()
        Static saNames() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' This is a parameterized property. The optional `sFelder` index goes with both the getter and
    ''' the setter.
    ''' </summary>
    Public Property RecordSet(Optional ByVal sFelder As [Object] = Nothing) As [Object]
        Set(ByVal value As [Object])
            ' The setter sends `sFelder` first and then `value`, matching the order in this array.
            Static saNames() As String = {"sFelder", "value"}
            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", saNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
        Get
            Static saNames() As String = {"sFelder"}
            Try
                ' The getter sends only `sFelder` and returns the remote result unchanged.
                Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", saNames, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Has the same argument shape as the `RecordSet` getter but calls the remote `Objekt`
    ''' operation.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As [Object] = Nothing) As [Object]
        Static saNames() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "Objekt", saNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Calls `get_Liste` remotely each time the property is read.
    ''' </summary>
    Public ReadOnly Property Liste() As [Object]
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' `Feld` is `ByRef`, so the remote call can replace the caller's field-name string. `Where` is
    ''' passed by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As [Object]
        Static saNames() As String = {"Feld", "Where"}
        Try
            Return ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", saNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Shares its helper routine and argument order with `RecordSetLesen`. Only the operation name
    ''' tells the two apart.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As [Object], ByVal Where As String) As [Object]
        Static saNames() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", saNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As [Object], ByVal Where As String) As [Object]
        Static saNames() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", saNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Both reading and setting the position are remote calls, through `get_AbsolutePosition` and
    ''' `put_AbsolutePosition`. Reading right after setting therefore costs two round trips.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static saNames() As String = {"value"}
            Try
                ' The new position goes through the `value` entry of this setter's own names
                ' array.
                Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", saNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each read is a separate remote call. A loop that checks this property on every pass makes
    ''' one round trip per check.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Like `EOF`, the count is fetched remotely on every read.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static saNames() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", saNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the integer produced by the remote `NummerZiehen` operation.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static saNames() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Forwards the call to the remote `Edit` operation without arguments.
    ''' </summary>
    Public Sub Edit()
        Static saNames() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, "Edit", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' When `nNummer` is omitted, `Nothing` is sent. Whether a number is then chosen is up to the
    ''' remote side.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As [Object] = Nothing)
        Static saNames() As String = {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "AddNew", saNames, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Calls the remote `Update` operation without arguments. Any values set before this call live
    ''' only on the remote side.
    ''' </summary>
    Public Sub Update()
        Static saNames() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, "Update", saNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' When `Nummer` is omitted, this parameter's `Nothing` is sent rather than the current value
    ''' of the `Nummer` property.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As [Object] = Nothing)
        Static saNames() As String = {"Nummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "Delete", saNames, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the row count `nZeilen` and the optional `KennungLesen` flag to the remote `Move`
    ''' operation.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As [Object] = Nothing)
        Static saNames() As String = {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", saNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' `MoveFirst`, `MoveLast`, `MoveNext` and `MovePrevious` all use the same helper routine with
    ''' one optional argument; only the operation name differs.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As [Object] = Nothing)
        Static saNames() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", saNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As [Object] = Nothing)
        Static saNames() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast", saNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As [Object] = Nothing)
        Static saNames() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext", saNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As [Object] = Nothing)
        Static saNames() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", saNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes a required integer that is passed on to the remote `Requery` operation as is.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static saNames() As String = {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef, "Requery", saNames, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Updates one field of the message given by `lNachricht`. The field name and the value are
    ''' sent in that order.
    ''' </summary>
    Public Sub FeldUpdaten(ByVal lNachricht As Integer, ByVal sFeld As String, ByVal vWert As [Object])
        Static saNames() As String = {"lNachricht", "sFeld", "vWert"}
        Try
            Call ClntOrbHelper.prc_vlvsvv(CheckRef, "FeldUpdaten", saNames, lNachricht, sFeld, vWert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends all field values in one object together with the message number, in a single remote
    ''' call.
    ''' </summary>
    Public Sub FelderUpdaten(ByVal lNachricht As Integer, ByVal vFelderWerte As [Object])
        Static saNames() As String = {"lNachricht", "vFelderWerte"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, "FelderUpdaten", saNames, lNachricht, vFelderWerte)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Only forwards to `PCSObject`. This override exists so the same property can also be reached
    ''' through `INachricht.StringRef`.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Like `StringRef`, this override forwards both the getter and the setter to the base class
    ''' unchanged.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' `ComVisible(False)`, and the `Record` type is not part of `INachricht`, so only .NET callers
    ''' can use this method.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' A bound of 34 gives 35 slots, indexes 0 to 34, one for each parameter of
        ' `NachrichtLesen`.
        Dim vWerte(34) As [Object]
        ' Visual Basic passes array elements by reference, so each value written back by
        ' `NachrichtLesen` lands directly in the matching `vWerte` slot.
        NachrichtLesen(vWerte(0), vWerte(1), vWerte(2), vWerte(3), vWerte(4), vWerte(5), vWerte(6), vWerte(7), vWerte(8), vWerte(9), vWerte(10), vWerte(11), vWerte(12), vWerte(13), vWerte(14), vWerte(15), vWerte(16), vWerte(17), vWerte(18), vWerte(19), vWerte(20), vWerte(21), vWerte(22), vWerte(23), vWerte(24), vWerte(25), vWerte(26), vWerte(27), vWerte(28), vWerte(29), vWerte(30), vWerte(31), vWerte(32), vWerte(33), vWerte(34))
        ' Converts each slot to the type of its field. A slot left as `Nothing` becomes 0, `False`
        ' or `DateTime.MinValue`. A value that cannot be converted raises `InvalidCastException`,
        ' `FormatException` or `OverflowException`, which are not turned into `COMException` here.
        ' For example, a `Double` of 42.0 in slot 0 gives `Nummer` 42.
        Return New Record With { _
            .Nummer = Convert.ToInt32(vWerte(0)), _
            .NachrichtenTypVariante = Convert.ToInt32(vWerte(1)), _
            .Empfänger = Convert.ToString(vWerte(2)), _
            .FallNr = Convert.ToInt32(vWerte(3)), _
            .FallNrKK = Convert.ToInt32(vWerte(4)), _
            .NachrichtStatus = Convert.ToString(vWerte(5)), _
            .NachrichtDatum = Convert.ToDateTime(vWerte(6)), _
            .Eingelesen = Convert.ToDateTime(vWerte(7)), _
            .Geprüft = Convert.ToDateTime(vWerte(8)), _
            .Manipuliert = Convert.ToDateTime(vWerte(9)), _
            .Ausgegeben = Convert.ToDateTime(vWerte(10)), _
            .Gedruckt = Convert.ToDateTime(vWerte(11)), _
            .TestNachricht = Convert.ToBoolean(vWerte(12)), _
            .Herkunft = Convert.ToString(vWerte(13)), _
            .NachrichtenKennung = Convert.ToString(vWerte(14)), _
            .Segmente = vWerte(15), _
            .VersandEinheiten = vWerte(16), _
            .Bindungen = vWerte(17), _
            .GebundenAn = vWerte(18), _
            .KrankenhausNr = Convert.ToInt32(vWerte(19)), _
            .Berechtigung = vWerte(20), _
            .KrankenkasseNr = Convert.ToInt32(vWerte(21)), _
            .LevelQuittung = Convert.ToString(vWerte(22)), _
            .Quittung = vWerte(23), _
            .Fehler = vWerte(24), _
            .Vorsystem = Convert.ToInt32(vWerte(25)), _
            .BearbeitungsStatus = Convert.ToInt32(vWerte(26)), _
            .HinweisText = Convert.ToInt32(vWerte(27)), _
            .Benutzer = Convert.ToString(vWerte(28)), _
            .FallNrBST = Convert.ToInt32(vWerte(29)), _
            .AblagePfad = Convert.ToString(vWerte(30)), _
            .SystemHinweis = Convert.ToInt32(vWerte(31)), _
            .NachrichtVersandAbwarten = Convert.ToInt32(vWerte(32)), _
            .OriginalText = Convert.ToInt32(vWerte(33)), _
            .Verteilung = vWerte(34)}
    End Function

    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Boxes the number into an `Object` variable because `NachrichtSchreiben` takes `Nummer`
        ' by reference. A value written back by the call then stays readable here.
        Dim vNummer As [Object] = r.Nummer
        ' Passes 31 of the record's fields. `NachrichtenKennung`, `KrankenhausNr`, `Berechtigung`
        ' and `KrankenkasseNr` from the record are not sent.
        NachrichtSchreiben(vNummer, r.NachrichtenTypVariante, r.Empfänger, r.FallNr, r.FallNrKK, r.NachrichtStatus, r.NachrichtDatum, r.Eingelesen, r.Geprüft, r.Manipuliert, r.Ausgegeben, r.Gedruckt, r.TestNachricht, r.Herkunft, r.Segmente, r.VersandEinheiten, r.Bindungen, r.GebundenAn, r.LevelQuittung, r.Quittung, r.Fehler, r.Vorsystem, r.BearbeitungsStatus, r.HinweisText, r.Benutzer, r.FallNrBST, r.AblagePfad, r.SystemHinweis, r.NachrichtVersandAbwarten, r.OriginalText, r.Verteilung)
        ' Returns whatever the call left in `vNummer`. If the remote side did not change it, the
        ' input `r.Nummer` comes back; a non-numeric value raises a conversion exception.
        Return Convert.ToInt32(vNummer)
    End Function

#Region "implemented Interface"

    ''' <summary>
    ''' Every member below implements `INachricht` privately by calling the public member of the
    ''' same name. Any change to behavior belongs in the public member.
    ''' </summary>
    Private Function INachricht_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachricht.Export
        Return Export(isStruktur)
    End Function

    Private Sub INachricht_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachricht.Import
        Import(vVorgabe, vDummy)
    End Sub

    Private Function INachricht_ObjektLeseFelder() As Object Implements INachricht.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function INachricht_ObjektSchreibFelder() As Object Implements INachricht.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function INachricht_ObjektIdentifikationsFelder() As Object Implements INachricht.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    Private Function INachricht_DatenKontainer() As Object Implements INachricht.DatenKontainer
        Return DatenKontainer()
    End Function

    Private Sub INachricht_NachrichtLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef NachrichtenTypVariante As Object = Nothing, Optional ByRef Empfänger As Object = Nothing, Optional ByRef FallNr As Object = Nothing, Optional ByRef FallNrKK As Object = Nothing, Optional ByRef NachrichtStatus As Object = Nothing, Optional ByRef NachrichtDatum As Object = Nothing, Optional ByRef Eingelesen As Object = Nothing, Optional ByRef Geprüft As Object = Nothing, Optional ByRef Manipuliert As Object = Nothing, Optional ByRef Ausgegeben As Object = Nothing, Optional ByRef Gedruckt As Object = Nothing, Optional ByRef TestNachricht As Object = Nothing, Optional ByRef Herkunft As Object = Nothing, Optional ByRef NachrichtenKennung As Object = Nothing, Optional ByRef Segmente As Object = Nothing, Optional ByRef VersandEinheiten As Object = Nothing, Optional ByRef Bindungen As Object = Nothing, Optional ByRef GebundenAn As Object = Nothing, Optional ByRef KrankenhausNr As Object = Nothing, Optional ByRef Berechtigung As Object = Nothing, Optional ByRef KrankenkasseNr As Object = Nothing, Optional ByRef LevelQuittung As Object = Nothing, Optional ByRef Quittung As Object = Nothing, Optional ByRef Fehler As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef BearbeitungsStatus As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef Benutzer As Object = Nothing, Optional ByRef FallNrBST As Object = Nothing, Optional ByRef AblagePfad As Object = Nothing, Optional ByRef SystemHinweis As Object = Nothing, Optional ByRef NachrichtVersandAbwarten As Object = Nothing, Optional ByRef OriginalText As Object = Nothing, Optional ByRef Verteilung As Object = Nothing) Implements INachricht.NachrichtLesen
        ' All arguments are forwarded by reference, so values the remote call writes back reach
        ' the COM caller through both layers.
        NachrichtLesen(Nummer, NachrichtenTypVariante, Empfänger, FallNr, FallNrKK, NachrichtStatus, NachrichtDatum, Eingelesen, Geprüft, Manipuliert, Ausgegeben, Gedruckt, TestNachricht, Herkunft, NachrichtenKennung, Segmente, VersandEinheiten, Bindungen, GebundenAn, KrankenhausNr, Berechtigung, KrankenkasseNr, LevelQuittung, Quittung, Fehler, Vorsystem, BearbeitungsStatus, HinweisText, Benutzer, FallNrBST, AblagePfad, SystemHinweis, NachrichtVersandAbwarten, OriginalText, Verteilung)
    End Sub

    Private Sub INachricht_NachrichtSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal NachrichtenTypVariante As Object = Nothing, Optional ByVal Empfänger As Object = Nothing, Optional ByVal FallNr As Object = Nothing, Optional ByVal FallNrKK As Object = Nothing, Optional ByVal NachrichtStatus As Object = Nothing, Optional ByVal NachrichtDatum As Object = Nothing, Optional ByVal Eingelesen As Object = Nothing, Optional ByVal Geprüft As Object = Nothing, Optional ByVal Manipuliert As Object = Nothing, Optional ByVal Ausgegeben As Object = Nothing, Optional ByVal Gedruckt As Object = Nothing, Optional ByVal TestNachricht As Object = Nothing, Optional ByVal Herkunft As Object = Nothing, Optional ByVal Segmente As Object = Nothing, Optional ByVal VersandEinheiten As Object = Nothing, Optional ByVal Bindungen As Object = Nothing, Optional ByVal GebundenAn As Object = Nothing, Optional ByVal LevelQuittung As Object = Nothing, Optional ByVal Quittung As Object = Nothing, Optional ByVal Fehler As Object = Nothing, Optional ByVal Vorsystem As Object = Nothing, Optional ByVal BearbeitungsStatus As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal Benutzer As Object = Nothing, Optional ByVal FallNrBST As Object = Nothing, Optional ByVal AblagePfad As Object = Nothing, Optional ByVal SystemHinweis As Object = Nothing, Optional ByVal NachrichtVersandAbwarten As Object = Nothing, Optional ByVal OriginalText As Object = Nothing, Optional ByVal Verteilung As Object = Nothing) Implements INachricht.NachrichtSchreiben
        ' Forwards `Nummer` by reference and all other arguments by value, matching the public
        ' method.
        NachrichtSchreiben(Nummer, NachrichtenTypVariante, Empfänger, FallNr, FallNrKK, NachrichtStatus, NachrichtDatum, Eingelesen, Geprüft, Manipuliert, Ausgegeben, Gedruckt, TestNachricht, Herkunft, Segmente, VersandEinheiten, Bindungen, GebundenAn, LevelQuittung, Quittung, Fehler, Vorsystem, BearbeitungsStatus, HinweisText, Benutzer, FallNrBST, AblagePfad, SystemHinweis, NachrichtVersandAbwarten, OriginalText, Verteilung)
    End Sub

    Private ReadOnly Property INachricht_Nummer() As Integer Implements INachricht.Nummer
        Get
            ' Calls the public property, so each interface read also makes a remote call.
            Return Nummer
        End Get
    End Property

    Private Property INachricht_Feld(ByVal sFeldName As String) As Object Implements INachricht.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            ' The interface setter forwards through the public default property, which sends the
            ' remote `put_Feld` call.
            Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property INachricht_ObjektKennung() As Object Implements INachricht.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property INachricht_ObjektEintrag() As String Implements INachricht.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property INachricht_ObjektKriterien() As Object Implements INachricht.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function INachricht_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachricht.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Function INachricht_FehlerVorhanden(ByVal vNachrichtTab As Object) As Boolean Implements INachricht.FehlerVorhanden
        Return FehlerVorhanden(vNachrichtTab)
    End Function

    Private Function INachricht_FehlerAnzeigeAufbereiten(ByVal vFehlerSegment As Object) As String Implements INachricht.FehlerAnzeigeAufbereiten
        Return FehlerAnzeigeAufbereiten(vFehlerSegment)
    End Function

    Private Function INachricht_DruckVerfahrenEinleiten(ByVal sDateiTyp As String, ByVal sNachrichtTyp As String, ByVal bFehlerVorhanden As Boolean) As Boolean Implements INachricht.DruckVerfahrenEinleiten
        Return DruckVerfahrenEinleiten(sDateiTyp, sNachrichtTyp, bFehlerVorhanden)
    End Function

    Private Function INachricht_Vorprüfung(ByRef vDatenKontainer As Object, ByRef vNachrichtTab As Object, ByRef vFehlerTab As Object, ByRef bPolyFehler As Boolean) As Object Implements INachricht.Vorprüfung
        ' Keeps all four arguments `ByRef` through the forwarding layer, so changes made remotely
        ' reach the COM caller.
        Return Vorprüfung(vDatenKontainer, vNachrichtTab, vFehlerTab, bPolyFehler)
    End Function

    Private Sub INachricht_Fachverfahren(ByRef vDatenKontainer As Object, ByRef vSegmente As Object, Optional ByRef lRückmeldungFachverfahrenKH As Object = Nothing) Implements INachricht.Fachverfahren
        ' Forwards all three `ByRef` arguments of `Fachverfahren` to the public member.
        Fachverfahren(vDatenKontainer, vSegmente, lRückmeldungFachverfahrenKH)
    End Sub

    Private Function INachricht_NachrichtenBindungenAnzeigen(ByVal lNummer As Integer, Optional ByRef sInListeNummern As Object = Nothing) As Object Implements INachricht.NachrichtenBindungenAnzeigen
        Return NachrichtenBindungenAnzeigen(lNummer, sInListeNummern)
    End Function

    Private Function INachricht_NachrichtenGebundenAnAnzeigen(ByVal lNummer As Integer, Optional ByRef sInListeNummern As Object = Nothing, Optional ByVal sNTVKennung As Object = Nothing) As Object Implements INachricht.NachrichtenGebundenAnAnzeigen
        Return NachrichtenGebundenAnAnzeigen(lNummer, sInListeNummern, sNTVKennung)
    End Function

    Private Function INachricht_ÜbersichtsListe(ByVal vNachrichten As Object, ByVal vFelder As Object) As Object Implements INachricht.ÜbersichtsListe
        Return ÜbersichtsListe(vNachrichten, vFelder)
    End Function

    Private Function INachricht_StatusGebundeneNachricht(ByVal Nachr As Integer, Optional ByRef GebundeneNachricht As Object = Nothing) As String Implements INachricht.StatusGebundeneNachricht
        Return StatusGebundeneNachricht(Nachr, GebundeneNachricht)
    End Function

    Private Function INachricht_NummerGebundeneNachricht(ByVal Nachr As Integer, Optional ByRef GebundeneNachricht As Object = Nothing) As String Implements INachricht.NummerGebundeneNachricht
        Return NummerGebundeneNachricht(Nachr, GebundeneNachricht)
    End Function

    Private Function INachricht_Routing(ByVal GV As Integer, ByRef AbrechnungsCode As String, ByVal IKKH As Object, ByVal IKKK As Object, ByVal ArtDerDatenlieferung As String, Optional ByVal IKLE As Object = Nothing, Optional ByVal vKKGausFall As Object = Nothing) As Object Implements INachricht.Routing
        ' `AbrechnungsCode` stays `ByRef` on this layer too, so a changed code reaches the COM
        ' caller.
        Return Routing(GV, AbrechnungsCode, IKKH, IKKK, ArtDerDatenlieferung, IKLE, vKKGausFall)
    End Function

    Private Sub INachricht_OpenObject(ByVal sSessionId As String) Implements INachricht.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub INachricht_CloseObject() Implements INachricht.CloseObject
        CloseObject()
    End Sub

    Private Sub INachricht_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachricht.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub INachricht_CloseRecordSet() Implements INachricht.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Property INachricht_RecordSet(Optional ByVal sFelder As Object = Nothing) As Object Implements INachricht.RecordSet
        Set(ByVal value As Object)
            ' Assigns through the public parameterized property, which sends `sFelder` and the
            ' value to the remote side.
            RecordSet(sFelder) = value
        End Set
        Get
            Return RecordSet(sFelder)
        End Get
    End Property

    Private Function INachricht_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachricht.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property INachricht_Liste() As Object Implements INachricht.Liste
        Get
            Return Liste
        End Get
    End Property

    Private Function INachricht_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachricht.FeldLesen
        ' `Feld` is passed by reference through this layer as well, so a rewritten field name
        ' reaches the COM caller.
        Return FeldLesen(Feld, Where)
    End Function

    Private Function INachricht_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachricht.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function INachricht_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachricht.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property INachricht_AbsolutePosition() As Integer Implements INachricht.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            ' Assigning the public property triggers the remote `put_AbsolutePosition` call.
            AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property INachricht_EOF() As Boolean Implements INachricht.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property INachricht_RowCount() As Integer Implements INachricht.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private Function INachricht_NummerZiehen() As Integer Implements INachricht.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub INachricht_Edit() Implements INachricht.Edit
        Edit()
    End Sub

    Private Sub INachricht_AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachricht.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub INachricht_Update() Implements INachricht.Update
        Update()
    End Sub

    Private Sub INachricht_Delete(Optional ByVal Nummer As Object = Nothing) Implements INachricht.Delete
        Delete(Nummer)
    End Sub

    Private Sub INachricht_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachricht.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub INachricht_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachricht.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub INachricht_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachricht.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub INachricht_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachricht.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub INachricht_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachricht.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub INachricht_Requery(ByVal nZeilen As Integer) Implements INachricht.Requery
        Requery(nZeilen)
    End Sub

    Private Sub INachricht_FeldUpdaten(ByVal lNachricht As Integer, ByVal sFeld As String, ByVal vWert As Object) Implements INachricht.FeldUpdaten
        FeldUpdaten(lNachricht, sFeld, vWert)
    End Sub

    Private Sub INachricht_FelderUpdaten(ByVal lNachricht As Integer, ByVal vFelderWerte As Object) Implements INachricht.FelderUpdaten
        FelderUpdaten(lNachricht, vFelderWerte)
    End Sub

    Private Property INachricht_StringRef As String Implements INachricht.StringRef
        Get
            ' Reads the public override, which in turn returns the value held by `PCSObject`.
            Return StringRef
        End Get
        Set(ByVal value As String)
            StringRef = value
        End Set
    End Property

    Private Property INachricht_NoDestroy As Boolean Implements INachricht.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal value As Boolean)
            ' Assigning the public override stores the value in `PCSObject`.
            NoDestroy = value
        End Set
    End Property

#End Region


End Class
