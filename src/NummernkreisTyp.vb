' Exposes a remote number-range object to COM clients by forwarding each interface member to a
' ClntOrbHelper call on the reference returned by CheckRef(). The class declares no fields of its
' own besides constants, so the current record, field values and positions all live on the remote
' side, and each property read, write or navigation step is a separate round trip. Each forwarding
' member pairs its arguments with a static array of parameter names and turns a PCSVBException
' into a COMException. RecordLesen and RecordSchreiben are hidden from COM and bundle the
' four-value read and the three-value write into a Record structure for .NET callers.
Option Explicit On
Option Strict On

Imports System
Imports System.Runtime.CompilerServices
Imports vborb.net
Imports System.ComponentModel
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the members
''' of INummernkreisTyp, reached through that interface as the default. The Guid and ProgId are what
''' registered clients use to create the class, so changing either breaks existing late-bound or
''' early-bound callers.
''' </summary>
<ComVisible(True)>
<Guid("C34EB6F8-3ADE-56B7-BE3E-D352B93D5028")>
<ProgId("PriteRia.NummernkreisTyp")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(INummernkreisTyp))>
Public NotInheritable Class NummernkreisTyp
    Inherits PCSObject
    Implements INummernkreisTyp

    ''' <summary>
    ''' Repository id in the IDL:path:version form used for CORBA interfaces; getId reports it, so
    ''' editing the text changes which remote interface this class claims to be.
    ''' </summary>
    Const sTypeId = "IDL:PCS/NummernkreisTyp:1.0"

    ''' <summary>
    ''' Returns the constant above unchanged; nothing per instance affects the result.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Const _sClassName = "NummernkreisTyp"

    ''' <summary>
    ''' Supplies the fixed class name to the base class through an override; the base decides what
    ''' it is used for.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    

    ''' <summary>
    ''' Passes isStruktur through as an Object, so omitting it sends Nothing and leaves the remote
    ''' side to choose the default.
    ''' </summary>
    Function Export(Optional isStruktur As Object = Nothing) As Object Implements INummernkreisTyp.Export

        ' A Static local in an instance method is created once per instance and then reused on
        ' later calls. The names must stay in the same order as the values handed to the helper,
        ' because each name labels the value at its position.
        Static sNames() As String = {"isStruktur"}

        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sNames, isStruktur)
        Catch e As PCSVBException
            ' Only PCSVBException is translated; any other exception passes through unchanged. The
            ' error number is added to a fixed base, so for example e.number 5 gives the HRESULT
            ' -2146828283, and the description text is carried over as the message.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' The remote operation is called "_Import" with a leading underscore, unlike the member name.
    ''' The literal has to stay as it is even if the .NET method is renamed.
    ''' </summary>
    Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements INummernkreisTyp.Import
        Static sNames() As String = {"vVorgabe", "vDummy"}

        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Takes no arguments, so its names array is empty. The helper still receives it so that every
    ''' call has the same shape.
    ''' </summary>
    Function ObjektLeseFelder() As Object Implements INummernkreisTyp.ObjektLeseFelder
        Static sNames() As String = {}

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    Function ObjektSchreibFelder() As Object Implements INummernkreisTyp.ObjektSchreibFelder
        Static sNames() As String = {}

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    Function ObjektIdentifikationsFelder() As Object Implements INummernkreisTyp.ObjektIdentifikationsFelder
        Static sNames() As String = {}

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' All four parameters are ByRef Objects, so values the helper assigns come back through the
    ''' caller's variables. If a caller omits one, VB passes a temporary Nothing and that result is
    ''' dropped. RecordLesen depends on this write-back to fill its array.
    ''' </summary>
    Sub NummernkreisLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTabellenName As Object = Nothing, Optional ByRef lZähler As Object = Nothing) Implements INummernkreisTyp.NummernkreisLesen
        Static sNames() As String = {"nNummer", "sKennung", "sTabellenName", "lZähler"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "NummernkreisLesen", sNames, nNummer, sKennung, sTabellenName, lZähler)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Same write-back pattern as NummernkreisLesen: four ByRef Objects, filled by the helper under
    ''' the names listed below.
    ''' </summary>
    Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements INummernkreisTyp.ModifikationsNachweisLesen
        Static sNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends three values. There is no number parameter, so the value read as nNummer by
    ''' NummernkreisLesen cannot be set through this call.
    ''' </summary>
    Sub NummernkreisSchreiben(Optional sKennung As Object = Nothing, Optional sTabellenName As Object = Nothing, Optional lZähler As Object = Nothing) Implements INummernkreisTyp.NummernkreisSchreiben
        Static sNames() As String = {"sKennung", "sTabellenName", "lZähler"}

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "NummernkreisSchreiben", sNames, sKennung, sTabellenName, lZähler)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only: no setter exists. fnl_ delivers the result that is assigned to this Integer
    ''' property.
    ''' </summary>
    ReadOnly Property Nummer() As Integer Implements INummernkreisTyp.Nummer
        Get
            Static sNames() As String = {}

            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property


    ReadOnly Property ZeitHinzugefügt() As String Implements INummernkreisTyp.ZeitHinzugefügt
        Get
            Static sNames() As String = {}

            Try
                ' The remote property name spells the umlaut as "ue" while the .NET name keeps
                ' "ü". Renaming the property must not touch this literal. The other "Hinzugefügt"
                ' and "Zähler" members follow the same rule.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property BenutzerHinzugefügt() As String Implements INummernkreisTyp.BenutzerHinzugefügt
        Get
            Static sNames() As String = {}

            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property ZeitModifiziert() As String Implements INummernkreisTyp.ZeitModifiziert
        Get
            Static sNames() As String = {}

            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property BenutzerModifiziert() As String Implements INummernkreisTyp.BenutzerModifiziert
        Get
            Static sNames() As String = {}

            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Getter and setter are separate remote calls, get_Kennung and put_Kennung. A value written
    ''' here is visible locally only by reading it back from the remote object.
    ''' </summary>
    Property Kennung() As String Implements INummernkreisTyp.Kennung
        Get
            Static sNames() As String = {}

            Try
                Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As String)
            ' The setter labels its argument "value" in lower case. The name is sent as written,
            ' so keep the case unchanged.
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    Property TabellenName() As String Implements INummernkreisTyp.TabellenName
        Get
            Static sNames() As String = {}

            Try
                TabellenName = ClntOrbHelper.fns_(CheckRef(), "get_TabellenName", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As String)
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TabellenName", sNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read/write Integer counterpart to the lZähler value handled by NummernkreisLesen and
    ''' NummernkreisSchreiben, reached through get_Zaehler and put_Zaehler.
    ''' </summary>
    Property Zähler() As Integer Implements INummernkreisTyp.Zähler
        Get
            Static sNames() As String = {}

            Try
                Zähler = ClntOrbHelper.fnl_(CheckRef(), "get_Zaehler", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As Integer)
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_Zaehler", sNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' As the Default property with a parameter, it lets VB callers write obj("Name") instead of
    ''' obj.Feld("Name"). The field name is sent as a string and the value travels as an Object in
    ''' both directions.
    ''' </summary>
    Default Property Feld(sFeldName As String) As Object Implements INummernkreisTyp.Feld
        Get
            Static sNames() As String = {"sFeldName"}

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sNames, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As Object)
            Static sNames() As String = {"sFeldName", "value"}

            Try
                ' The field name goes first and the new value second, matching the order of the
                ' two names in sNames.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sNames, sFeldName, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Returned as Object, so its shape is whatever the helper delivers; callers must check the
    ''' type themselves.
    ''' </summary>
    ReadOnly Property ObjektKennung() As Object Implements INummernkreisTyp.ObjektKennung
        Get
            Static sNames() As String = {}

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Unlike ObjektKennung and ObjektKriterien, this read is typed as String and goes through
    ''' fns_.
    ''' </summary>
    ReadOnly Property ObjektEintrag() As String Implements INummernkreisTyp.ObjektEintrag
        Get
            Static sNames() As String = {}

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektKriterien() As Object Implements INummernkreisTyp.ObjektKriterien
        Get
            Static sNames() As String = {}

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder is sent as Nothing, just as for Objekt and Export.
    ''' </summary>
    Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements INummernkreisTyp.RecordSetAusgabe
        Static sNames() As String = {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is the only input. It is sent as a plain string, labelled sSessionId.
    ''' </summary>
    Sub OpenObject(sSessionId As String) Implements INummernkreisTyp.OpenObject
        Static sNames() As String = {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Carries no arguments. After this call the object is still only as usable as the remote side
    ''' allows.
    ''' </summary>
    Sub CloseObject() Implements INummernkreisTyp.CloseObject
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects, so a call with none sends three Nothing values,
    ''' each labelled in order as sWhere, sSortedBy and bNoReadFirst.
    ''' </summary>
    Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements INummernkreisTyp.OpenRecordSet
        Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub CloseRecordSet() Implements INummernkreisTyp.CloseRecordSet
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the count as an Integer through fnl_. It is a separate remote call from
    ''' ObjektLeseFelder, so the two results come from two different round trips.
    ''' </summary>
    Function ObjektLeseFelderAnzahl() As Integer Implements INummernkreisTyp.ObjektLeseFelderAnzahl
        Static sNames() As String = {}

        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    Function ObjektSchreibFelderAnzahl() As Integer Implements INummernkreisTyp.ObjektSchreibFelderAnzahl
        Static sNames() As String = {}

        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' A property with a parameter: reading sends only sFelder, while writing sends sFelder and
    ''' then the value. The order of the two names in the setter's array has to match that order.
    ''' </summary>
    Public Property RecordSet(sFelder As Object) As Object Implements INummernkreisTyp.RecordSet
        Get
            Static sNames() As String = {"sFelder"}

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sNames, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As Object)
            Static sNames() As String = {"sFelder", "value"}

            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sNames, sFelder, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Same call shape as RecordSetAusgabe, with an optional field selection forwarded as an
    ''' Object.
    ''' </summary>
    Function Objekt(Optional sFelder As Object = Nothing) As Object Implements INummernkreisTyp.Objekt
        Static sNames() As String = {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' A parameterless read whose Object result is passed back unchanged.
    ''' </summary>
    ReadOnly Property Liste() As Object Implements INummernkreisTyp.Liste
        Get
            Static sNames() As String = {}

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so whatever the helper assigns to it replaces the caller's string after the
    ''' call. Where is passed by value.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements INummernkreisTyp.FeldLesen
        Static sNames() As String = {"Feld", "Where"}

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sNames, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' FelderLesen and RecordSetLesen share the same helper and argument layout. Only the remote
    ''' operation name tells them apart.
    ''' </summary>
    Function FelderLesen(Felder As Object, Where As String) As Object Implements INummernkreisTyp.FelderLesen
        Static sNames() As String = {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function
    Function RecordSetLesen(Felder As Object, Where As String) As Object Implements INummernkreisTyp.RecordSetLesen
        Static sNames() As String = {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Both directions are Integer, through fnl_ for the read and prc_vl for the write.
    ''' </summary>
    Property AbsolutePosition() As Integer Implements INummernkreisTyp.AbsolutePosition
        Get
            Static sNames() As String = {}

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As Integer)
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF, EOF and the other Boolean reads each call fnb_ afresh. Caching a value locally would
    ''' miss moves made by later calls.
    ''' </summary>
    ReadOnly Property BOF() As Boolean Implements INummernkreisTyp.BOF
        Get
            Static sNames() As String = {}

            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote reads (get_Count and get_RowCount). Nothing here
    ''' relates their values.
    ''' </summary>
    ReadOnly Property Count() As Integer Implements INummernkreisTyp.Count
        Get
            Static sNames() As String = {}

            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property EOF() As Boolean Implements INummernkreisTyp.EOF
        Get
            Static sNames() As String = {}

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A read-only Boolean. No put_LockEdits call exists here, so it cannot be changed through this
    ''' class.
    ''' </summary>
    ReadOnly Property LockEdits() As Boolean Implements INummernkreisTyp.LockEdits
        Get
            Static sNames() As String = {}

            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are string reads through fns_, each a
    ''' separate round trip.
    ''' </summary>
    ReadOnly Property NameEnvironment() As String Implements INummernkreisTyp.NameEnvironment
        Get
            Static sNames() As String = {}

            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property NameConnection() As String Implements INummernkreisTyp.NameConnection
        Get
            Static sNames() As String = {}

            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property NameRecordSet() As String Implements INummernkreisTyp.NameRecordSet
        Get
            Static sNames() As String = {}

            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Single in both directions, using fnf_ to read and prc_vf to write, unlike the Integer
    ''' position above.
    ''' </summary>
    Property PercentPosition() As Single Implements INummernkreisTyp.PercentPosition
        Get
            Static sNames() As String = {}

            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(Value As Single)
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ReadOnly Property Restartable() As Boolean Implements INummernkreisTyp.Restartable
        Get
            Static sNames() As String = {}

            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property RowCount() As Integer Implements INummernkreisTyp.RowCount
        Get
            Static sNames() As String = {}

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed as Integer and read with fnl_, so callers get a number rather than a Boolean.
    ''' </summary>
    ReadOnly Property Updatable() As Integer Implements INummernkreisTyp.Updatable
        Get
            Static sNames() As String = {}

            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer delivered by the remote NummerZiehen operation. Each call is a new round
    ''' trip, so two calls can return different values.
    ''' </summary>
    Function NummerZiehen() As Integer Implements INummernkreisTyp.NummerZiehen
        Static sNames() As String = {}

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Sub Edit() Implements INummernkreisTyp.Edit
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional. When omitted, Nothing is sent and the remote side decides what number,
    ''' if any, is used.
    ''' </summary>
    Sub AddNew(Optional nNummer As Object = Nothing) Implements INummernkreisTyp.AddNew
        Static sNames() As String = {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub Update() Implements INummernkreisTyp.Update
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub Delete() Implements INummernkreisTyp.Delete
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer. KennungLesen is optional and is forwarded as Nothing when
    ''' left out, as in the other Move variants.
    ''' </summary>
    Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements INummernkreisTyp.Move
        Static sNames() As String = {"nZeilen", "KennungLesen"}

        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements INummernkreisTyp.MoveFirst
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements INummernkreisTyp.MoveLast
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements INummernkreisTyp.MoveNext
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub
    Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements INummernkreisTyp.MovePrevious
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the same required Integer row argument as Move and passes it through prc_vl.
    ''' </summary>
    Sub Requery(nZeilen As Integer) Implements INummernkreisTyp.Requery
        Static sNames() As String = {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sNames, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Boolean result of the remote NummernkreisReparieren operation unchanged.
    ''' </summary>
    Function NummernkreisReparieren() As Boolean Implements INummernkreisTyp.NummernkreisReparieren
        Static sNames() As String = {}

        Try
            NummernkreisReparieren = ClntOrbHelper.fnb_(CheckRef(), "NummernkreisReparieren", sNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The override only forwards to the base implementation. It exists so that the base's
    ''' StringRef can be bound to the INummernkreisTyp member and so reach COM clients.
    ''' </summary>
    Public Overrides Property StringRef As String Implements INummernkreisTyp.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the base in the same way as StringRef, so the base's NoDestroy is exposed
    ''' through the interface.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements INummernkreisTyp.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM and marked Serializable. It holds the same four values as NummernkreisLesen,
    ''' with fixed .NET types instead of Objects.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Structure Record
        Public nNummer As Integer
        Public sKennung, sTabellenName As String
        Public lZähler As Integer
    End Structure

    ''' <summary>
    ''' Hidden from COM. It reads the whole number range in one remote call and converts the loosely
    ''' typed results into a Record.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Dim p(3) declares indices 0 to 3, so the array has four slots, one for each ByRef
        ' parameter of NummernkreisLesen.
        Dim p(3) As Object

        NummernkreisLesen(p(0), p(1), p(2), p(3))
        ' Convert rounds and parses rather than casting. A Double 2.5 in p(0) becomes 2 and 3.6
        ' becomes 4 (round half to even), a string "17" becomes 17, a slot left as Nothing becomes
        ' 0, and a non-numeric string throws FormatException.
        Return New Record With {
            .nNummer = Convert.ToInt32(p(0)),
            .sKennung = Convert.ToString(p(1)),
            .sTabellenName = Convert.ToString(p(2)),
            .lZähler = Convert.ToInt32(p(3))
        }
    End Function

    ''' <summary>
    ''' Hidden from COM. It writes sKennung, sTabellenName and lZähler through
    ''' NummernkreisSchreiben, and the record's nNummer is not sent.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(r As Record)
        Dim Kennung As Object

        With r
            ' The string is copied into an Object variable before the call. The other two fields
            ' are passed directly and boxed into the Optional Object parameters.
            Kennung = .sKennung

            NummernkreisSchreiben(Kennung,
                        .sTabellenName,
                        .lZähler)
        End With
    End Sub

End Class
