' Exposes a COM-visible client object in which almost every member forwards one call through
' ClntOrbHelper, passing the reference returned by CheckRef() as the target. Each forwarder sends
' the remote operation name, a Static array of parameter names in the same order as the arguments,
' and the arguments themselves. Results come back as the return value or through ByRef arguments.
' Any PCSVBException is rethrown as a COMException whose HRESULT is -2146828288 plus the
' exception's Number. The nested Record structure, with RecordLesen and RecordSchreiben, gives
' .NET callers a typed view over the positional VorsystemLesen and VorsystemSchreiben calls.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the
''' IVorsystem members. Public members without an Implements clause are reachable only from .NET
''' code.
''' </summary>
<ComVisible(True),
ClassInterface(ClassInterfaceType.None),
ComDefaultInterface(GetType(IVorsystem)),
Guid("AE90D140-2992-5959-A66F-4B537B09535D"),
ProgId("PriteRia.Vorsystem")>
Public NotInheritable Class Vorsystem
    Inherits PCSObject
    Implements IVorsystem

    ''' <summary>
    ''' Returned unchanged by getId, which overrides the PCSObject member.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Vorsystem:1.0"
    ''' <summary>
    ''' Returned by the ClassName override, so PCSObject code reading ClassName gets this value.
    ''' </summary>
    Private Const _sClassName As String = "Vorsystem"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property


    ''' <summary>
    ''' Omitting isStruktur forwards Nothing, and the helper receives it as it is; no default is
    ''' chosen here.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVorsystem.Export
        ' A Static local is initialised once per instance and reused on later calls. Its entries
        ' must stay in the same order as the arguments after it, because names and values are
        ' paired by position.
        Static sFs() As String = {"isStruktur"}

        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sFs, isStruktur)
        Catch ex As PCSVBException
            ' The HRESULT is a plain sum. For example, ex.Number 13 gives -2146828288 + 13 =
            ' -2146828275. Only the description and the number are carried over; the
            ' PCSVBException is not attached as an inner exception, so its stack trace is lost to
            ' the COM caller.
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' vDummy is forwarded like any other argument, so its name must stay second in sFs.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVorsystem.Import
        Static sFs() As String = {"vVorgabe", "vDummy"}

        Try
            ' The remote operation is named "_Import", with a leading underscore, unlike the .NET
            ' method name. Renaming either one does not rename the other.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sFs, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IVorsystem.ObjektLeseFelder
        ' Even with no arguments, an empty name array is passed so every helper call has the same
        ' shape.
        Static sFs() As String = {}

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IVorsystem.ObjektSchreibFelder
        Static sFs() As String = {}

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IVorsystem.ObjektIdentifikationsFelder
        Static sFs() As String = {}

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' This method has no Implements clause, so COM clients cannot call it through IVorsystem.
    ''' RecordLesen is its typed .NET caller.
    ''' </summary>
    Public Sub VorsystemLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef IsDefault As Object = Nothing, Optional ByRef KrankenhausGruppeUmleitung As Object = Nothing, Optional ByRef QuittungsZuordnung As Object = Nothing, Optional ByRef NachrichtenFilter As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef VorsystemUmleitung As Object = Nothing)
        Static sFs() As String = {"Nummer", "Kennung", "Bezeichnung", "IsDefault", "KrankenhausGruppeUmleitung", "QuittungsZuordnung", "NachrichtenFilter", "HinweisText", "VorsystemUmleitung"}

        Try
            ' All nine arguments are ByRef. An argument the caller omits is bound to a compiler
            ' temporary, so whatever the helper writes to it is discarded.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrv(CheckRef(), "VorsystemLesen", sFs, Nummer, Kennung, Bezeichnung, IsDefault, KrankenhausGruppeUmleitung, QuittungsZuordnung, NachrichtenFilter, HinweisText, VorsystemUmleitung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' The same four values are also available one at a time through the read-only properties
    ''' below, at one helper call each.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IVorsystem.ModifikationsNachweisLesen
        Static sFs() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sFs, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is not among the parameters, so the number cannot be changed through this call.
    ''' RecordSchreiben relies on this order of eight values.
    ''' </summary>
    Public Sub VorsystemSchreiben(Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal IsDefault As Object = Nothing, Optional ByVal KrankenhausGruppeUmleitung As Object = Nothing, Optional ByVal QuittungsZuordnung As Object = Nothing, Optional ByVal NachrichtenFilter As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal VorsystemUmleitung As Object = Nothing)
        Static sFs() As String = {"Kennung", "Bezeichnung", "IsDefault", "KrankenhausGruppeUmleitung", "QuittungsZuordnung", "NachrichtenFilter", "HinweisText", "VorsystemUmleitung"}

        Try
            ' Eight values are passed. Their order must match the eight names in sFs exactly, or
            ' the values reach the wrong remote fields.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvv(CheckRef(), "VorsystemSchreiben", sFs, Kennung, Bezeichnung, IsDefault, KrankenhausGruppeUmleitung, QuittungsZuordnung, NachrichtenFilter, HinweisText, VorsystemUmleitung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public ReadOnly Property Nummer() As Integer Implements IVorsystem.Nummer
        Get
            Static sFs() As String = {}

            Try
                ' The result is typed as Integer here; the helper delivers it already in that
                ' type.
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ZeitHinzugefügt() As String Implements IVorsystem.ZeitHinzugefügt
        Get
            Static sFs() As String = {}

            Try
                ' The remote name spells the umlaut as "ue" ("get_ZeitHinzugefuegt"), while the
                ' .NET property uses "ü". This is also true of BenutzerHinzugefügt. Keep both
                ' spellings as they are when editing.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IVorsystem.BenutzerHinzugefügt
        Get
            Static sFs() As String = {}

            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ZeitModifiziert() As String Implements IVorsystem.ZeitModifiziert
        Get
            Static sFs() As String = {}

            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerModifiziert() As String Implements IVorsystem.BenutzerModifiziert
        Get
            Static sFs() As String = {}

            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is the default property, exposed to COM as IVorsystem.Item, so obj("Kennung") in VB
    ''' reads or writes one field by name. The getter sends "get_Feld" and the setter sends
    ''' "put_Feld".
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IVorsystem.Item
        Get
            Static sFs() As String = {"sFeldName"}

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sFs, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' Each accessor has its own Static array. The setter's array has two names because the
            ' field name and the new value are both sent, field name first.
            Static sFs() As String = {"sFeldName", "value"}

            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sFs, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returned as Object, so its shape is whatever the remote side supplies.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IVorsystem.ObjektKennung
        Get
            Static sFs() As String = {}

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements IVorsystem.ObjektEintrag
        Get
            Static sFs() As String = {}

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IVorsystem.ObjektKriterien
        Get
            Static sFs() As String = {}

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder is forwarded as Nothing; no field list is built locally.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVorsystem.RecordSetAusgabe
        Static sFs() As String = {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sFs, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is passed as a String, unlike most parameters here, which are Object.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IVorsystem.OpenObject
        Static sFs() As String = {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sFs, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub CloseObject() Implements IVorsystem.CloseObject
        Static sFs() As String = {}

        Try
            ' Nothing is released locally; closing happens only through this forwarded call.
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are optional Object values; an omitted one is sent as Nothing rather
    ''' than as an empty string or False.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVorsystem.OpenRecordSet
        Static sFs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sFs, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IVorsystem.CloseRecordSet
        Static sFs() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' This is a parameterised property: both accessors send sFelder, and the setter also sends the
    ''' assigned value. The setter uses the "put_" prefix and the getter uses the "get_" prefix, as
    ''' Feld does.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IVorsystem.RecordSet
        Set(ByVal Value As Object)
            Static sFs() As String = {"sFelder", "value"}

            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sFs, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
        Get
            Static sFs() As String = {"sFelder"}

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sFs, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVorsystem.Objekt
        Static sFs() As String = {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sFs, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements IVorsystem.Liste
        Get
            Static sFs() As String = {}

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so any value the helper leaves in it is visible to the caller after the call
    ''' returns.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVorsystem.FeldLesen
        Static sFs() As String = {"Feld", "Where"}

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sFs, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen have the same signature and differ only in the remote
    ''' operation name they send.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVorsystem.FelderLesen
        Static sFs() As String = {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sFs, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVorsystem.RecordSetLesen
        Static sFs() As String = {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sFs, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' The getter and the setter are separate helper calls. Setting a value and reading it back
    ''' costs two calls and returns whatever the remote side reports.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IVorsystem.AbsolutePosition
        Get
            Static sFs() As String = {}

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFs() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sFs, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Nothing is cached: each read of EOF, RowCount or AbsolutePosition is a fresh helper call. A
    ''' loop that tests EOF on every row therefore makes one extra call per row.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IVorsystem.EOF
        Get
            Static sFs() As String = {}

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer Implements IVorsystem.RowCount
        Get
            Static sFs() As String = {}

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sFs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an Integer produced remotely; this class does not count or store numbers itself.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IVorsystem.NummerZiehen
        Static sFs() As String = {}

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete each forward at once and buffer nothing here. Any pending
    ''' edit exists only on the remote side, between calls.
    ''' </summary>
    Public Sub Edit() Implements IVorsystem.Edit
        Static sFs() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional; when it is omitted, Nothing is sent and the remote side decides what
    ''' happens.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVorsystem.AddNew
        Static sFs() As String = {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sFs, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub Update() Implements IVorsystem.Update
        Static sFs() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sFs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer here is a parameter that shadows the read-only Nummer property inside this method; it
    ''' is sent as given.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IVorsystem.Delete
        Static sFs() As String = {"Nummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "Delete", sFs, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer, and KennungLesen is optional and sent as Nothing when
    ''' omitted. The four MoveFirst, MoveLast, MoveNext and MovePrevious forwarders share the same
    ''' single optional argument.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVorsystem.Move
        Static sFs() As String = {"nZeilen", "KennungLesen"}

        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sFs, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVorsystem.MoveFirst
        Static sFs() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sFs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVorsystem.MoveLast
        Static sFs() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sFs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVorsystem.MoveNext
        Static sFs() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sFs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVorsystem.MovePrevious
        Static sFs() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sFs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub


    ''' <summary>
    ''' Unlike Move, this takes only the Integer and has no optional argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IVorsystem.Requery
        Static sFs() As String = {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sFs, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' This override only forwards to PCSObject. It exists so that the base value can be listed as
    ''' an IVorsystem member for COM clients.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IVorsystem.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy is forwarded to PCSObject in the same way as StringRef, so it also appears on
    ''' IVorsystem.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IVorsystem.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' The structure is marked Serializable and hidden from COM, so it is for .NET callers only.
    ''' QuittungsZuordnung, NachrichtenFilter and HinweisText stay as Object because RecordLesen
    ''' copies them without conversion.
    ''' </summary>
    <Serializable, ComVisible(False)>
    Structure Record
        Dim Nummer As Integer
        Dim Kennung As String
        Dim Bezeichnung As String
        Dim IsDefault As Boolean
        Dim KrankenhausGruppeUmleitung As Integer
        Dim QuittungsZuordnung As Object
        Dim NachrichtenFilter As Object
        Dim HinweisText As Object
        Dim VorsystemUmleitung As Integer
    End Structure

    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Dim r(8) declares nine slots, indexes 0 to 8, one for each ByRef parameter of
        ' VorsystemLesen.
        Dim r(8) As Object

        ' The array elements are passed ByRef, so the values written by VorsystemLesen land
        ' directly in r.
        VorsystemLesen(r(0), r(1), r(2), r(3), r(4), r(5), r(6), r(7), r(8))

        ' Convert turns an unset slot (Nothing) into 0 or False, and turns a numeric string such
        ' as "12" into 12. A DBNull or a non-numeric string makes Convert.ToInt32 or
        ' Convert.ToBoolean throw InvalidCastException or FormatException. That exception is not
        ' converted to a COMException.
        Return New Record With {
            .Nummer = Convert.ToInt32(r(0)),
            .Kennung = Convert.ToString(r(1)),
            .Bezeichnung = Convert.ToString(r(2)),
            .IsDefault = Convert.ToBoolean(r(3)),
            .KrankenhausGruppeUmleitung = Convert.ToInt32(r(4)),
            .QuittungsZuordnung = r(5),
            .NachrichtenFilter = r(6),
            .HinweisText = r(7),
            .VorsystemUmleitung = Convert.ToInt32(r(8))
        }
    End Function

    <ComVisible(False)>
    Public Sub RecordSchreiben(r As Record)
        ' r.Nummer is not sent, because VorsystemSchreiben has no such parameter. Changing Nummer
        ' in the Record before writing it has no effect on the stored number.
        VorsystemSchreiben(r.Kennung, r.Bezeichnung, r.IsDefault, r.KrankenhausGruppeUmleitung, r.QuittungsZuordnung, r.NachrichtenFilter, r.HinweisText, r.VorsystemUmleitung)
    End Sub


End Class
