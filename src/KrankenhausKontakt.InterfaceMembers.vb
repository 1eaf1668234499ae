' Defines the serializable Record structure of public fields and connects the IKrankenhausKontakt
' interface to this class through private wrappers. Each wrapper forwards to the member of the
' same name. Control always passes straight through: a COM client calls the interface member, and
' the wrapper calls the class or base member with the same arguments in the same order and returns
' its result unchanged. No wrapper keeps state, checks input or catches errors. Values, exceptions
' and any required order of calls therefore come entirely from the forwarded members.
Imports System.Runtime.InteropServices
Imports IXRORIOComUtils.Common
Imports IXRORIOComUtils.Admin.Sitzung
Imports IXRORIOComProduktS.Produkt

Partial Public NotInheritable Class KrankenhausKontakt
    Inherits IXRORIOObject
    Implements IKrankenhausKontakt

    ''' <summary>
    ''' Serializable lets the runtime formatters write a Record field by field; the two Object
    ''' fields must then hold serializable values, or serialization throws. ComVisible(False) keeps
    ''' the structure out of what COM exposes, so COM clients cannot use Record directly even though
    ''' the class itself is reached through COM.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
#Region "interne Felder"
        ''' <summary>
        ''' As a structure, a new Record starts with every Integer at 0, every Boolean False, every
        ''' String and Object Nothing and every Date at Date.MinValue. Assigning a Record copies all
        ''' fields at once, though the Object fields still refer to the same instances afterwards.
        ''' </summary>
        Public nNummer As Integer
        Public sIK As String
        Public sName As String
        Public sBundesland As String
        Public lPostleitzahl As Integer
        Public sOrt As String
        Public sStraße As String
        Public sStatus As String
        Public sKIS As String
        Public sIXRORIOVersion As String
        Public lKontaktZahl As Integer
        ''' <summary>
        ''' Left unset, both dates stay at Date.MinValue; the structure does not enforce that the
        ''' first contact precedes the last.
        ''' </summary>
        Public dZeitpunktErsterKontakt As Date
        Public dZeitpunktLetzterKontakt As Date
        Public sAnsprechpartnerAnrede As String
        Public sAnsprechpartnerVorname As String
        Public sAnsprechpartnerVorname2 As String
        Public sAnsprechpartnerNachname As String
        Public sAnsprechpartnerPosition As String
        Public sAnsprechpartnerFax As String
        Public sAnsprechpartnerTelefongeschäftlich As String
        Public sAnsprechpartnerTelefonprivat As String
        Public sAnsprechpartnerMobiltelefon As String
        Public sAnsprechpartnerEMailAdresse As String
        ''' <summary>
        ''' Typed As Object, so it can hold any value including Nothing; code reading it must check
        ''' the runtime type before converting it.
        ''' </summary>
        Public vAnsprechpartnerAnmerkung As Object
        Public sKommentar As String
        ''' <summary>
        ''' The thirteen license dates from here to dLizenz295 are separate fields, each defaulting
        ''' to Date.MinValue on its own, so one set date says nothing about the others.
        ''' </summary>
        Public dLizenz3011 As Date
        Public dLizenz301PKV As Date
        Public dLizenz3014 As Date
        Public dLizenz302 As Date
        Public dLizenz300 As Date
        Public dLizenzFTAM As Date
        Public dLizenzX400 As Date
        Public dLizenzBasis As Date
        Public dLizenzL4L5 As Date
        Public dLizenz105 As Date
        Public dLizenzDALE As Date
        Public dLizenzQS As Date
        Public dLizenz295 As Date
        Public sKommunikationsweg As String
        Public lBettenzahl As Integer
        Public dLetzterNeustart As Date
        Public sIKServer As String
        Public sNameServer As String
        ''' <summary>
        ''' bSchlüsselVorhanden and dSchlüsselGültigBis are independent fields; nothing in the
        ''' structure keeps the flag and the date consistent with each other.
        ''' </summary>
        Public bSchlüsselVorhanden As Boolean
        Public dSchlüsselGültigBis As Date
        Public sDBTyp As String
        Public bSperrung As Boolean
        Public lDelay As Integer
        Public bSchlüsselOk As Boolean
        Public bLizenzOk As Boolean
        Public bVerarbeitungOk As Boolean
        Public bFehlOk As Boolean
        Public bGekündigt As Boolean
        Public bAMBO As Boolean
        Public sBACKOZeiten As String
        Public bNurFehler As Boolean
        Public sVerarbeitungsInfo As String
        ''' <summary>
        ''' Like vAnsprechpartnerAnmerkung, this Object field may carry any value and is the one
        ''' most likely to break serialization if it holds a non-serializable object.
        ''' </summary>
        Public vWeitereDaten As Object
#End Region
    End Structure


    ''' <summary>
    ''' Every interface member is implemented privately, so it can be called only through an
    ''' IKrankenhausKontakt reference, as COM clients do. The unqualified name on the right resolves
    ''' to a member of this class, either in another part of the partial class or inherited from
    ''' IXRORIOObject. The class is NotInheritable, so nothing can override these, and each
    ''' interface member needs exactly one Implements clause here or the class does not compile.
    ''' </summary>
    Private Property IKrankenhausKontakt_X400Zertifikat As String Implements IKrankenhausKontakt.X400Zertifikat
        Get
            ' The getter hands back the member's current value without conversion, so a Nothing
            ' string from the class reaches the interface caller as Nothing.
            Return X400Zertifikat
        End Get
        Set(value As String)
            X400Zertifikat = value
        End Set
    End Property

    ''' <summary>
    ''' A Set with no parameter list uses the implicit Value of the property's type, Boolean here;
    ''' it behaves exactly like the explicit form above.
    ''' </summary>
    Private Property IKrankenhausKontakt_Prozessgesperrt As Boolean Implements IKrankenhausKontakt.Prozessgesperrt
        Get
            Return Prozessgesperrt
        End Get
        Set
            Prozessgesperrt = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_Sicherungspfad As String Implements IKrankenhausKontakt.Sicherungspfad
        Get
            Return Sicherungspfad
        End Get
        Set
            Sicherungspfad = Value
        End Set
    End Property

    ''' <summary>
    ''' The EV properties from EV3011 to EV3011BG use the same eleven suffixes as the LV properties
    ''' below. Each property forwards on its own, and no wrapper here links an EV value to its LV
    ''' partner. A new suffix needs an interface member and a wrapper for each side.
    ''' </summary>
    Private Property IKrankenhausKontakt_EV3011 As String Implements IKrankenhausKontakt.EV3011
        Get
            Return EV3011
        End Get
        Set
            EV3011 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV3014 As String Implements IKrankenhausKontakt.EV3014
        Get
            Return EV3014
        End Get
        Set
            EV3014 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV302 As String Implements IKrankenhausKontakt.EV302
        Get
            Return EV302
        End Get
        Set
            EV302 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV105 As String Implements IKrankenhausKontakt.EV105
        Get
            Return EV105
        End Get
        Set
            EV105 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV300 As String Implements IKrankenhausKontakt.EV300
        Get
            Return EV300
        End Get
        Set
            EV300 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EVDALE As String Implements IKrankenhausKontakt.EVDALE
        Get
            Return EVDALE
        End Get
        Set
            EVDALE = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV295 As String Implements IKrankenhausKontakt.EV295
        Get
            Return EV295
        End Get
        Set
            EV295 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EVEDIKUR As String Implements IKrankenhausKontakt.EVEDIKUR
        Get
            Return EVEDIKUR
        End Get
        Set
            EVEDIKUR = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV3014XML As String Implements IKrankenhausKontakt.EV3014XML
        Get
            Return EV3014XML
        End Get
        Set
            EV3014XML = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EVPKV As String Implements IKrankenhausKontakt.EVPKV
        Get
            Return EVPKV
        End Get
        Set
            EVPKV = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_EV3011BG As String Implements IKrankenhausKontakt.EV3011BG
        Get
            Return EV3011BG
        End Get
        Set
            EV3011BG = Value
        End Set
    End Property

    ''' <summary>
    ''' The LV counterparts follow the same pattern as the EV group, one independent String
    ''' pass-through per suffix.
    ''' </summary>
    Private Property IKrankenhausKontakt_LV3011 As String Implements IKrankenhausKontakt.LV3011
        Get
            Return LV3011
        End Get
        Set
            LV3011 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV3014 As String Implements IKrankenhausKontakt.LV3014
        Get
            Return LV3014
        End Get
        Set
            LV3014 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV302 As String Implements IKrankenhausKontakt.LV302
        Get
            Return LV302
        End Get
        Set
            LV302 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV105 As String Implements IKrankenhausKontakt.LV105
        Get
            Return LV105
        End Get
        Set
            LV105 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV300 As String Implements IKrankenhausKontakt.LV300
        Get
            Return LV300
        End Get
        Set
            LV300 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LVDALE As String Implements IKrankenhausKontakt.LVDALE
        Get
            Return LVDALE
        End Get
        Set
            LVDALE = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV295 As String Implements IKrankenhausKontakt.LV295
        Get
            Return LV295
        End Get
        Set
            LV295 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LVEDIKUR As String Implements IKrankenhausKontakt.LVEDIKUR
        Get
            Return LVEDIKUR
        End Get
        Set
            LVEDIKUR = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV3014XML As String Implements IKrankenhausKontakt.LV3014XML
        Get
            Return LV3014XML
        End Get
        Set
            LV3014XML = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LVPKV As String Implements IKrankenhausKontakt.LVPKV
        Get
            Return LVPKV
        End Get
        Set
            LVPKV = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_LV3011BG As String Implements IKrankenhausKontakt.LV3011BG
        Get
            Return LV3011BG
        End Get
        Set
            LV3011BG = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_BetriebsSystem As String Implements IKrankenhausKontakt.BetriebsSystem
        Get
            Return BetriebsSystem
        End Get
        Set
            BetriebsSystem = Value
        End Set
    End Property

    ''' <summary>
    ''' NegativListeMelden, Framework2035 and Framework40 are plain Boolean pass-throughs; none of
    ''' these wrappers touches another flag.
    ''' </summary>
    Private Property IKrankenhausKontakt_NegativListeMelden As Boolean Implements IKrankenhausKontakt.NegativListeMelden
        Get
            Return NegativListeMelden
        End Get
        Set
            NegativListeMelden = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_Framework2035 As Boolean Implements IKrankenhausKontakt.Framework2035
        Get
            Return Framework2035
        End Get
        Set
            Framework2035 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_Framework40 As Boolean Implements IKrankenhausKontakt.Framework40
        Get
            Return Framework40
        End Get
        Set
            Framework40 = Value
        End Set
    End Property

    Private Property IKrankenhausKontakt_ProxyInfo As String Implements IKrankenhausKontakt.ProxyInfo
        Get
            Return ProxyInfo
        End Get
        Set
            ProxyInfo = Value
        End Set
    End Property


    ''' <summary>
    ''' The brackets only escape the names, so this is the same as Feld(sFeldName) = Value. The
    ''' field name is passed on unchanged, so an unknown name is handled by the underlying Feld
    ''' alone.
    ''' </summary>
    Private Property IKrankenhausKontakt_Item(sFeldName As String) As Object Implements IKrankenhausKontakt.Feld
        Get
            ' Indexed by field name, this is the generic access path next to the typed properties
            ' above; whatever type the underlying Feld returns is passed back as Object.
            Return Feld(sFeldName)
        End Get
        Set
            [Feld](sFeldName) = [Value]
        End Set
    End Property

    ''' <summary>
    ''' The interface declares ObjektKennung, ObjektEintrag and ObjektKriterien ReadOnly, so callers
    ''' using the interface can only read them, whatever the class member allows.
    ''' </summary>
    Private ReadOnly Property IKrankenhausKontakt_ObjektKennung As Object Implements IKrankenhausKontakt.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_ObjektEintrag As String Implements IKrankenhausKontakt.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_ObjektKriterien As Object Implements IKrankenhausKontakt.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    ''' <summary>
    ''' When a caller omits sFelder, the interface default Nothing is passed on explicitly. Any
    ''' default of the underlying RecordSetAusgabe therefore never applies, and it receives Nothing
    ''' instead.
    ''' </summary>
    Private Function IKrankenhausKontakt_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IKrankenhausKontakt.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    ''' <summary>
    ''' The session id string is passed through unchanged; this wrapper neither checks nor stores
    ''' it.
    ''' </summary>
    Private Sub IKrankenhausKontakt_OpenObject(sSessionId As String) Implements IKrankenhausKontakt.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IKrankenhausKontakt_CloseObject() Implements IKrankenhausKontakt.CloseObject
        CloseObject()
    End Sub

    ''' <summary>
    ''' All three optional arguments arrive as Nothing when omitted and are forwarded in the same
    ''' order. A caller who wants only sSortedBy must name it or pass Nothing for sWhere.
    ''' </summary>
    Private Sub IKrankenhausKontakt_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IKrankenhausKontakt.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IKrankenhausKontakt_CloseRecordSet() Implements IKrankenhausKontakt.CloseRecordSet
        CloseRecordSet()
    End Sub

    ''' <summary>
    ''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl return the underlying counts unchanged,
    ''' so separate read and write field counts come from the class.
    ''' </summary>
    Private Function IKrankenhausKontakt_ObjektLeseFelderAnzahl() As Integer Implements IKrankenhausKontakt.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function IKrankenhausKontakt_ObjektSchreibFelderAnzahl() As Integer Implements IKrankenhausKontakt.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' Unlike Objekt and RecordSetAusgabe, sFelder is not optional here, so every read or write
    ''' must supply it, although Nothing is still a legal Object value.
    ''' </summary>
    Private Property IKrankenhausKontakt_RecordSet(sFelder As Object) As Object Implements IKrankenhausKontakt.RecordSet
        Get
            Return RecordSet(sFelder)
        End Get
        Set(Value As Object)
            RecordSet(sFelder) = Value
        End Set
    End Property

    ''' <summary>
    ''' Objekt forwards an omitted sFelder as Nothing, like RecordSetAusgabe.
    ''' </summary>
    Private Function IKrankenhausKontakt_Objekt(Optional sFelder As Object = Nothing) As Object Implements IKrankenhausKontakt.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IKrankenhausKontakt_Liste As Object Implements IKrankenhausKontakt.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so if the called FeldLesen also takes it ByRef, a change made there flows
    ''' back to the interface caller. Inside this method the parameter name Feld hides the Feld
    ''' property.
    ''' </summary>
    Private Function IKrankenhausKontakt_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IKrankenhausKontakt.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen take the same Object plus Where string pair and pass both
    ''' unchanged.
    ''' </summary>
    Private Function IKrankenhausKontakt_FelderLesen(Felder As Object, Where As String) As Object Implements IKrankenhausKontakt.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IKrankenhausKontakt_RecordSetLesen(Felder As Object, Where As String) As Object Implements IKrankenhausKontakt.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' AbsolutePosition and PercentPosition are the only navigation values settable through the
    ''' interface. Setting either simply assigns the class member, which decides how the position
    ''' changes.
    ''' </summary>
    Private Property IKrankenhausKontakt_AbsolutePosition As Integer Implements IKrankenhausKontakt.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set
            AbsolutePosition = Value
        End Set
    End Property

    ''' <summary>
    ''' BOF, Count and EOF are read-only through the interface, so record-set state can change only
    ''' through the Move, Open and Requery calls.
    ''' </summary>
    Private ReadOnly Property IKrankenhausKontakt_BOF As Boolean Implements IKrankenhausKontakt.BOF
        Get
            Return BOF
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_Count As Integer Implements IKrankenhausKontakt.Count
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_EOF As Boolean Implements IKrankenhausKontakt.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_LockEdits As Boolean Implements IKrankenhausKontakt.LockEdits
        Get
            Return LockEdits
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_NameEnvironment As String Implements IKrankenhausKontakt.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_NameConnection As String Implements IKrankenhausKontakt.NameConnection
        Get
            Return NameConnection
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_NameRecordSet As String Implements IKrankenhausKontakt.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property

    Private Property IKrankenhausKontakt_PercentPosition As Single Implements IKrankenhausKontakt.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set
            PercentPosition = Value
        End Set
    End Property

    Private ReadOnly Property IKrankenhausKontakt_Restartable As Boolean Implements IKrankenhausKontakt.Restartable
        Get
            Return Restartable
        End Get
    End Property

    Private ReadOnly Property IKrankenhausKontakt_RowCount As Integer Implements IKrankenhausKontakt.RowCount
        Get
            Return RowCount
        End Get
    End Property

    ''' <summary>
    ''' Updatable is typed Integer rather than Boolean, so it reaches interface callers as a number.
    ''' </summary>
    Private ReadOnly Property IKrankenhausKontakt_Updatable As Integer Implements IKrankenhausKontakt.Updatable
        Get
            Return Updatable
        End Get
    End Property

    ''' <summary>
    ''' The number is returned as is; whatever uniqueness it has comes from the underlying
    ''' NummerZiehen.
    ''' </summary>
    Private Function IKrankenhausKontakt_NummerZiehen() As Integer Implements IKrankenhausKontakt.NummerZiehen
        Return NummerZiehen()
    End Function


    ''' <summary>
    ''' Edit, AddNew, Update and Delete only forward. Any required order, such as Edit or AddNew
    ''' before Update, is enforced by the called members and not here.
    ''' </summary>
    Private Sub IKrankenhausKontakt_Edit() Implements IKrankenhausKontakt.Edit
        Edit()
    End Sub

    ''' <summary>
    ''' If nNummer is omitted, AddNew receives Nothing and decides itself how to number the new
    ''' entry.
    ''' </summary>
    Private Sub IKrankenhausKontakt_AddNew(Optional nNummer As Object = Nothing) Implements IKrankenhausKontakt.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub IKrankenhausKontakt_Update() Implements IKrankenhausKontakt.Update
        Update()
    End Sub

    Private Sub IKrankenhausKontakt_Delete() Implements IKrankenhausKontakt.Delete
        Delete()
    End Sub

    ''' <summary>
    ''' nZeilen is required and passed as given, so negative or zero counts are handled entirely by
    ''' the underlying Move.
    ''' </summary>
    Private Sub IKrankenhausKontakt_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IKrankenhausKontakt.Move
        Move(nZeilen, KennungLesen)
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious all forward an omitted KennungLesen as
    ''' Nothing.
    ''' </summary>
    Private Sub IKrankenhausKontakt_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IKrankenhausKontakt.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IKrankenhausKontakt_MoveLast(Optional KennungLesen As Object = Nothing) Implements IKrankenhausKontakt.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IKrankenhausKontakt_MoveNext(Optional KennungLesen As Object = Nothing) Implements IKrankenhausKontakt.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IKrankenhausKontakt_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IKrankenhausKontakt.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    ''' <summary>
    ''' Requery takes a required row count, unlike the Move calls with their optional argument.
    ''' </summary>
    Private Sub IKrankenhausKontakt_Requery(nZeilen As Integer) Implements IKrankenhausKontakt.Requery
        Requery(nZeilen)
    End Sub

    Private Property IKrankenhausKontakt_StringRef As String Implements IKrankenhausKontakt.StringRef
        Get
            Return StringRef
        End Get
        Set
            StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy is a plain Boolean pass-through; its effect, if any, lies in the class members
    ''' that read it.
    ''' </summary>
    Private Property IKrankenhausKontakt_NoDestroy As Boolean Implements IKrankenhausKontakt.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set
            NoDestroy = Value
        End Set
    End Property


End Class
