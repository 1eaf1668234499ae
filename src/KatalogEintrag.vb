' Exposes catalog-entry operations to COM clients through IKatalogEintrag, and every member
' forwards to a ClntOrbHelper call that receives CheckRef, an operation name, a cached array of
' argument names and the argument values in the same order. The members cover reading and writing
' whole entries, named field access, modification stamps, and a record-set style cursor with open,
' move, edit, add, update, delete and close operations. This class keeps no cursor or session
' state of its own and checks no call order, so each call is passed on as it stands. Failures
' raised as PCSVBException are rethrown as COMException so that COM callers see an HRESULT. The
' nested Record structure, with RecordLesen and RecordSchreiben, gives .NET callers a typed
' wrapper over the two Object-typed whole-entry methods.
Imports System.Runtime.InteropServices

Imports vbBabs

Imports vbAccessBabs


''' <summary>
''' The fixed Guid and ProgId keep the CLSID and ProgId the same across builds.
''' ClassInterfaceType.None stops a class interface from being generated, so COM clients reach
''' members only through IKatalogEintrag or other implemented interfaces. Public members without an
''' Implements clause, such as KatalogEintragLesen and KatalogEintragSchreiben, are not on that
''' vtable.
''' </summary>
<ComVisible(True), Guid("F0EDA4AE-209D-5F59-B018-6BF9177D3840"), ProgId("PriteRia.KatalogEintrag")>
<ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKatalogEintrag))>
Public NotInheritable Class KatalogEintrag
    Inherits PCSObject
    Implements IKatalogEintrag 'early binding with vtable-interface

    ''' <summary>
    ''' getId returns this string, which is the same for every instance whichever entry the object
    ''' refers to.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/KatalogEintrag:1.0"
    ''' <summary>
    ''' Surfaced through the ClassName override, so PCSObject, which declares that property, sees
    ''' this value.
    ''' </summary>
    Const _sClassName As String = "KatalogEintrag"

    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName As String
        Get
            ClassName = _sClassName
        End Get
    End Property


#Region "Interface to PCS.Anlag3e"

    ''' <summary>
    ''' Every forwarding member below has this shape. sFktName names the operation, asArgNames lists
    ''' parameter names in the order of the values passed after it, and a function returns the
    ''' helper's result without conversion. isStruktur defaults to Nothing, so leaving it out still
    ''' passes Nothing in its slot.
    ''' </summary>
    Public Function Export(Optional isStruktur = Nothing) Implements IKatalogEintrag.Export
        Const sFktName As String = "Export"
        ' A Static local in an instance method is created once per object, so the name array is
        ' built on the first call and reused afterwards. Anything that changed its contents would
        ' affect every later call on that object.
        Static asArgNames() As String = {"isStruktur"}
        Try
            ' CheckRef is evaluated as an argument before the helper runs, and any exception it
            ' raises other than PCSVBException is not caught here.
            Export = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asArgNames, isStruktur)
        Catch e As PCSVBException
            ' Only PCSVBException is translated. Its number is added to -2146828288 to form the
            ' HRESULT, so number 5 gives -2146828283, and p_description becomes the message. Other
            ' exception types pass through unchanged, and every member below repeats the same
            ' translation.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Sub Import(vVorgabe, Optional vDummy = Nothing) Implements IKatalogEintrag.Import
        ' The name sent is "_Import" with a leading underscore rather than the method's own name.
        ' The two entries in asArgNames must keep matching the two values passed.
        Const sFktName As String = "_Import"
        Static asArgNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' Both values are forwarded even when vDummy is omitted, in which case Nothing fills
            ' its slot.
            ClntOrbHelper.prc_vvvv(CheckRef, sFktName, asArgNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub


    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder take no arguments, so
    ''' their asArgNames arrays are empty. Each returns whatever Object the helper yields.
    ''' </summary>
    Public Function ObjektLeseFelder() Implements IKatalogEintrag.ObjektLeseFelder
        Const sFktName As String = "ObjektLeseFelder"
        Static asArgNames() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() Implements IKatalogEintrag.ObjektSchreibFelder
        Const sFktName As String = "ObjektSchreibFelder"
        Static asArgNames() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() Implements IKatalogEintrag.ObjektIdentifikationsFelder
        Const sFktName As String = "ObjektIdentifikationsFelder"
        Static asArgNames() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ' Die gesamten Daten
    Public Sub KatalogEintragLesen(Optional ByRef Nummer = Nothing, Optional ByRef Bezeichnung = Nothing, _
        Optional ByRef KatalogNummer = Nothing, Optional ByRef Schlüssel = Nothing, Optional ByRef Umschlüssel = Nothing)
        ' All five parameters are optional and ByRef, so the caller's variables can receive values
        ' through the helper call. RecordLesen depends on this to fill its args array.
        Const sFktName As String = "KatalogEintragLesen"
        ' This order must match the values passed below and the field mapping used by RecordLesen
        ' and RecordSchreiben.
        Static asArgNames() As String = {"Nummer", "Bezeichnung", "KatalogNummer", "Schlüssel", "Umschlüssel"}
        Try
            ClntOrbHelper.prc_rvrvrvrvrv(CheckRef, sFktName, asArgNames, _
                Nummer, Bezeichnung, KatalogNummer, Schlüssel, Umschlüssel)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ' Die Zeit- und Benutzerstempel lesen
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt = Nothing, _
        Optional ByRef BenutzerHinzugefügt = Nothing, _
        Optional ByRef ZeitModifiziert = Nothing, _
        Optional ByRef BenutzerModifiziert = Nothing) Implements IKatalogEintrag.ModifikationsNachweisLesen
        ' Like KatalogEintragLesen, all four stamps are ByRef outputs, but no typed Record wrapper
        ' exists for them.
        Const sFktName As String = "ModifikationsNachweisLesen"
        Static asArgNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFktName, asArgNames, _
                ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ' Einen Katalogeintrag dauerhaft in die Datenbank schreiben; unter einer neuen Ordinalnummer (Nummer) oder an der
    ' vorgegebenen Stelle; Nummer liefert die Ordinalnummer zurück
    Public Sub KatalogEintragSchreiben(Optional ByRef Nummer = Nothing, Optional Bezeichnung = Nothing, _
        Optional KatalogNummer = Nothing, Optional Schlüssel = Nothing, Optional Umschlüssel = Nothing)
        Const sFktName As String = "KatalogEintragSchreiben"
        Static asArgNames() As String = {"Nummer", "Bezeichnung", "KatalogNummer", "Schlüssel", "Umschlüssel"}
        Try
            ' Only Nummer is ByRef here. The other four are ByVal, so changes the helper makes to
            ' them do not reach the caller, and RecordSchreiben reads the resulting number back
            ' from Nummer alone.
            ClntOrbHelper.prc_rvvvvvvvvv(CheckRef, sFktName, asArgNames, _
                Nummer, Bezeichnung, KatalogNummer, Schlüssel, Umschlüssel)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ' Eigenschaften
    ReadOnly Property Nummer As Integer Implements IKatalogEintrag.Nummer
        Get
            ' This is read-only on this side. Numbers are supplied through the Nummer arguments of
            ' KatalogEintragSchreiben, AddNew and Delete.
            Const sFktName As String = "get_Nummer"
            Static asArgNames() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' As the default property, Feld lets a caller write entry("Name") instead of
    ''' entry.Feld("Name"). The getter maps to get_Feld, and the setter maps to put_Feld, sending
    ''' the field name first and the new value second, as its asArgNames records.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) Implements IKatalogEintrag.Feld
        Get
            Const sFktName As String = "get_Feld"
            Static asArgNames() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, sFktName, asArgNames, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal value)
            Const sFktName As String = "put_Feld"
            Static asArgNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, sFktName, asArgNames, sFeldName, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ReadOnly Property ObjektKennung Implements IKatalogEintrag.ObjektKennung
        Get
            ' The result is returned as an untyped Object, with no conversion.
            Const sFktName As String = "get_ObjektKennung"
            Static asArgNames() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektEintrag As String Implements IKatalogEintrag.ObjektEintrag
        Get
            ' Unlike the neighbouring Objekt properties, this one is String-typed, so the helper's
            ' result reaches the caller as text.
            Const sFktName As String = "get_ObjektEintrag"
            Static asArgNames() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektKriterien Implements IKatalogEintrag.ObjektKriterien
        Get
            Const sFktName As String = "get_ObjektKriterien"
            Static asArgNames() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ' Zugriff über RecordSet

    Public Function RecordSetAusgabe(Optional sFelder = Nothing) Implements IKatalogEintrag.RecordSetAusgabe
        ' sFelder is optional, and when it is omitted Nothing is forwarded, leaving the field
        ' selection to the helper call.
        Const sFktName As String = "RecordSetAusgabe"
        Static asArgNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asArgNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is forwarded as given. CloseObject takes no arguments and this class stores
    ''' no session, so pairing OpenObject with CloseObject rests with the caller.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKatalogEintrag.OpenObject
        Const sFktName As String = "OpenObject"
        Static asArgNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, sFktName, asArgNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub CloseObject() Implements IKatalogEintrag.CloseObject
        Const sFktName As String = "CloseObject"
        Static asArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and are forwarded in the order sWhere, sSortedBy,
    ''' bNoReadFirst, with Nothing in any slot that was omitted.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere = Nothing, Optional sSortedBy = Nothing, Optional bNoReadFirst = Nothing) Implements IKatalogEintrag.OpenRecordSet
        Const sFktName As String = "OpenRecordSet"
        Static asArgNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, sFktName, asArgNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IKatalogEintrag.CloseRecordSet
        Const sFktName As String = "CloseRecordSet"
        Static asArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Both accessors are parameterised by sFelder. The setter passes sFelder then value under
    ''' put_RecordSet, and the getter passes only sFelder under get_RecordSet.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) Implements IKatalogEintrag.RecordSet
        Set(ByVal value)
            Const sFktName As String = "put_RecordSet"
            Static asArgNames() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, sFktName, asArgNames, sFelder, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
        Get
            Const sFktName As String = "get_RecordSet"
            Static asArgNames() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asArgNames, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    Public Function Objekt(Optional sFelder = Nothing) Implements IKatalogEintrag.Objekt
        Const sFktName As String = "Objekt"
        Static asArgNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asArgNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ReadOnly Property Liste Implements IKatalogEintrag.Liste
        Get
            ' No argument is sent, and the result is returned as an untyped Object.
            Const sFktName As String = "get_Liste"
            Static asArgNames() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ' navigation within recordset

    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) Implements IKatalogEintrag.FeldLesen
        ' Feld is a ByRef String, so a value written into it can flow back to the caller. The
        ' function's own Object result is a separate output.
        Const sFktName As String = "FeldLesen"
        Static asArgNames() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFktName, asArgNames, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen send the same argument shape and differ only in operation
    ''' name. Felder is ByVal, so the caller's variable cannot be replaced, though an array or
    ''' object it refers to may still be changed.
    ''' </summary>
    Public Function FelderLesen(Felder As Object, ByVal Where As String) Implements IKatalogEintrag.FelderLesen
        Const sFktName As String = "FelderLesen"
        Static asArgNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, asArgNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Function RecordSetLesen(Felder As Object, ByVal Where As String) Implements IKatalogEintrag.RecordSetLesen
        Const sFktName As String = "RecordSetLesen"
        Static asArgNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, asArgNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Property AbsolutePosition As Integer Implements IKatalogEintrag.AbsolutePosition
        Get
            ' Both reading and setting go through the helper, so the position is never cached
            ' locally.
            Const sFktName As String = "get_AbsolutePosition"
            Static asArgNames() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As Integer)
            ' The new position is the only argument and travels under the name "value".
            Const sFktName As String = "put_AbsolutePosition"
            Static asArgNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, sFktName, asArgNames, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ReadOnly Property EOF As Boolean Implements IKatalogEintrag.EOF
        Get
            ' EOF and RowCount are fetched anew on each access, so a loop that tests EOF makes one
            ' helper call per iteration.
            Const sFktName As String = "get_EOF"
            Static asArgNames() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property RowCount As Integer Implements IKatalogEintrag.RowCount
        Get
            Const sFktName As String = "get_RowCount"
            Static asArgNames() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, sFktName, asArgNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' No argument is sent, and the Integer result comes straight from the helper call.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKatalogEintrag.NummerZiehen
        Const sFktName As String = "NummerZiehen"
        Static asArgNames() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete are forwarded independently, and this class does not check
    ''' that Edit or AddNew comes before Update.
    ''' </summary>
    Public Sub Edit() Implements IKatalogEintrag.Edit
        Const sFktName As String = "Edit"
        Static asArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and ByVal, and omitting it forwards Nothing.
    ''' </summary>
    Public Sub AddNew(Optional Nummer = Nothing) Implements IKatalogEintrag.AddNew
        Const sFktName As String = "AddNew"
        Static asArgNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, Nummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub Update() Implements IKatalogEintrag.Update
        Const sFktName As String = "Update"
        Static asArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, asArgNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors AddNew: leaving Nummer out forwards Nothing rather than the current Nummer
    ''' property.
    ''' </summary>
    Public Sub Delete(Optional Nummer = Nothing) Implements IKatalogEintrag.Delete
        Const sFktName As String = "Delete"
        Static asArgNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, Nummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is forwarded without any range check, so zero or negative counts reach the helper
    ''' unchanged, together with the optional KennungLesen.
    ''' </summary>
    Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IKatalogEintrag.Move
        Const sFktName As String = "Move"
        Static asArgNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, sFktName, asArgNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in operation name and forward
    ''' KennungLesen as given.
    ''' </summary>
    Public Sub MoveFirst(Optional KennungLesen = Nothing) Implements IKatalogEintrag.MoveFirst
        Const sFktName As String = "MoveFirst"
        Static asArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional KennungLesen = Nothing) Implements IKatalogEintrag.MoveLast
        Const sFktName As String = "MoveLast"
        Static asArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional KennungLesen = Nothing) Implements IKatalogEintrag.MoveNext
        Const sFktName As String = "MoveNext"
        Static asArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional KennungLesen = Nothing) Implements IKatalogEintrag.MovePrevious
        Const sFktName As String = "MovePrevious"
        Static asArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, asArgNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the Move methods, Requery needs its row count, which is passed on without checks.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKatalogEintrag.Requery
        Const sFktName As String = "Requery"
        Static asArgNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, sFktName, asArgNames, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub


    ''' <summary>
    ''' This override only delegates to PCSObject, and it exists so the property can carry the
    ''' Implements clause that exposes it through IKatalogEintrag.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IKatalogEintrag.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal v As String)
            MyBase.StringRef = v
        End Set
    End Property

    ''' <summary>
    ''' Like StringRef, this delegates to the base class and exists to carry the Implements clause.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IKatalogEintrag.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal v As Boolean)
            MyBase.NoDestroy = v
        End Set
    End Property


#End Region


#Region "Record"
    ''' <summary>
    ''' Eine Datensatzstruktur für die vorliegende Klasse. 
    ''' Wird von RecordLesen ausgegeben und von RecordSchreiben geschrieben
    ''' </summary>
    <Serializable, ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' The fields mirror, in order, the five arguments of KatalogEintragLesen and
        ''' KatalogEintragSchreiben. Nummer and KatalogNummer are Integer here, although those
        ''' arguments are Object-typed.
        ''' </summary>
        Public Nummer As Integer
        Public Bezeichnung As String
        Public KatalogNummer As Integer
        Public Schlüssel As String
        Public Umschlüssel As String
    End Structure

    ''' <summary>
    ''' Liest einen Datensatz für Katalogeintrag
    ''' </summary>
    ''' <returns></returns>
    <ComVisible(False)>
    Public Function RecordLesen() As KatalogEintrag.Record
        ' r is a value-type local, filled inside the With block and returned as a copy.
        Dim r As New Record
        With r
            ' args(4) declares five slots, indices 0 to 4, one per ByRef argument. Each starts as
            ' Nothing and holds whatever the read leaves in it.
            Dim args(4) As Object
            KatalogEintragLesen(args(0), args(1), args(2), args(3), args(4))
            ' Convert.ToInt32 turns Nothing into 0 and numeric text into numbers, so "42" gives
            ' 42. It throws FormatException for non-numeric text, and such exceptions escape as
            ' they are rather than as COMException.
            .Nummer = Convert.ToInt32(args(0))
            .Bezeichnung = Convert.ToString(args(1))
            ' KatalogNummer follows the same conversion rules as Nummer.
            .KatalogNummer = Convert.ToInt32(args(2))
            .Schlüssel = Convert.ToString(args(3))
            .Umschlüssel = Convert.ToString(args(4))
        End With
        Return r
    End Function
    ''' <summary>
    ''' Schreibt einen Datensatz für Katalogeintrag
    ''' </summary>
    ''' <param name="r"></param>
    <ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r arrives by value, so the caller's structure is never updated, and the written number
        ' is reported only through the return value.
        With r
            ' The number is copied into an Object local because the Nummer parameter is ByRef
            ' Object, and the local is read after the call. If r.Nummer is 0 and the call leaves
            ' 17 in it, the function returns 17.
            Dim Nummer As Object = .Nummer
            KatalogEintragSchreiben(Nummer, .Bezeichnung, .KatalogNummer, .Schlüssel, .Umschlüssel)
            ' If the call leaves Nothing in the local, Convert.ToInt32 returns 0.
            Return Convert.ToInt32(Nummer)
        End With
    End Function
#End Region

End Class
