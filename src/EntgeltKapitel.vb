' Exposes a COM-visible client object whose members mostly forward one named operation each to
' ClntOrbHelper. Each call passes CheckRef, a fixed operation name, the parameter names and the
' caller's arguments, and returns the helper's result unchanged. Every forwarding member catches
' PCSVBException and rethrows it as a COMException whose HRESULT is the exception number added to
' -2146828288. The private members at the end implement IEntgeltKapitel by calling the matching
' public member, so COM clients using the interface and .NET callers using the class share one
' path. RecordLesen and RecordSchreiben are hidden from COM and wrap the read and write operations
' in a typed Record structure for .NET callers.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports PCSMAIN
Imports PCSDB

''' <summary>
''' ClassInterfaceType.None means COM gets no generated class interface and reaches the object
''' through IEntgeltKapitel, the default interface. A public member added here is therefore visible
''' to COM only once IEntgeltKapitel and a forwarding implementation below carry it too.
''' </summary>
<ComVisible(True), Guid("711CEFE9-7662-592F-8BE7-F6974D66D677"), ProgId("PriteRia.EntgeltKapitel"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IEntgeltKapitel))>
Public NotInheritable Class EntgeltKapitel
    Inherits IXRORIOObject
    Implements PriteRia.IEntgeltKapitel

    ''' <summary>
    ''' Type identifier returned by getId; it is separate from _sClassName, which ClassName reports.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/EntgeltKapitel:1.0"
    Private Const _sClassName As String = "EntgeltKapitel"

    ''' <summary>
    ''' Answers from the constant without any helper call, so it works whatever state the remote
    ''' side is in.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Sends isStruktur under the name "isStruktur"; when the caller omits it, Nothing is what gets
    ''' sent.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object

        Const sFktName As String = "Export"
        Const nArgCount As Short = 1
        ' Static keeps one name array per instance, built on first use and reused on later calls;
        ' keep its entries in the same order as the values passed after them.
        Static argNames() As String = {"isStruktur"}
        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef, sFktName, argNames, isStruktur)
        Catch e As PCSVBException
            ' The HRESULT is the exception number offset by a fixed base, e.g. e.number 5 gives
            ' -2146828288 + 5 = -2146828283, and the description text is passed on unchanged.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Both values go out ByVal, so nothing the operation does to them comes back to the caller.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)

        ' The operation name sent is "_Import", which differs from the member name, unlike the
        ' other members where the two match; renaming the method must not change this constant.
        Const sFktName As String = "_Import"
        Const nArgCount As Short = 2
        Static argNames() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, sFktName, argNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Function ObjektLeseFelder() As Object

        Const sFktName As String = "ObjektLeseFelder"
        Const nArgCount As Short = 0
        ' With nArgCount 0 this declares argNames(-1), a zero-length array, so the helper gets an
        ' empty name list for a call with no arguments.
        Static argNames(nArgCount - 1) As String
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object

        Const sFktName As String = "ObjektSchreibFelder"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name differs.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object

        Const sFktName As String = "ObjektIdentifikationsFelder"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' All three parameters are ByRef so the call can write the values back into the caller's
    ''' variables; RecordLesen depends on this to fill its array slots.
    ''' </summary>
    Public Sub EntgeltKapitelLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing)

        Const sFktName As String = "EntgeltKapitelLesen"
        Const nArgCount As Short = 3
        Static argNames() As String = {"Nummer", "Kennung", "Bezeichnung"}
        Try
            ClntOrbHelper.prc_rvrvrv(CheckRef, sFktName, argNames, Nummer, Kennung, Bezeichnung)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Four ByRef outputs, filled the same way as in EntgeltKapitelLesen; callers pass variables
    ''' for the fields they want back.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)

        Const sFktName As String = "ModifikationsNachweisLesen"
        Const nArgCount As Short = 4
        Static argNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFktName, argNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef, so a number set by the write can reach the caller, while Kennung and
    ''' Bezeichnung are sent one way; RecordSchreiben returns that Nummer.
    ''' </summary>
    Public Sub EntgeltKapitelSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing)

        Const sFktName As String = "EntgeltKapitelSchreiben"
        Const nArgCount As Short = 3
        Static argNames() As String = {"Nummer", "Kennung", "Bezeichnung"}
        Try
            ClntOrbHelper.prc_rvvvvv(CheckRef, sFktName, argNames, Nummer, Kennung, Bezeichnung)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing is cached here, so every read of Nummer makes a new helper call.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer

        Get
            Const sFktName As String = "get_Nummer"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                ' Option Strict Off lets the helper result be assigned to the Integer property
                ' without an explicit conversion.
                Nummer = ClntOrbHelper.fnl_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Default lets callers write obj("Name") for this property; Get sends only the field name, Set
    ''' sends the name plus the new value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object

        Get
            Const sFktName As String = "get_Feld"
            Const nArgCount As Short = 1
            Static argNames() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, sFktName, argNames, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Const sFktName As String = "put_Feld"
            Const nArgCount As Short = 2
            ' The value goes under the name "value" after the field name, in the same order as the
            ' arguments passed to prc_vsvv.
            Static argNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, sFktName, argNames, sFeldName, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set

    End Property

    ''' <summary>
    ''' Read-only and fetched on every access, like the other Objekt* properties below.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object

        Get
            Const sFktName As String = "get_ObjektKennung"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' The declared type is String, unlike the Object-typed ObjektKennung and ObjektKriterien.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String

        Get
            Const sFktName As String = "get_ObjektEintrag"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property ObjektKriterien() As Object

        Get
            Const sFktName As String = "get_ObjektKriterien"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Takes an optional field list; an omitted sFelder is sent as Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

        Const sFktName As String = "RecordSetAusgabe"
        Const nArgCount As Short = 1
        Static argNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFktName, argNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' The session id is the only argument and is sent as a String.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)

        Const sFktName As String = "OpenObject"
        Const nArgCount As Short = 1
        Static argNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, sFktName, argNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub CloseObject()

        Const sFktName As String = "CloseObject"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' All three arguments are optional, and any one left out is sent as Nothing rather than being
    ''' dropped from the call.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)

        Const sFktName As String = "OpenRecordSet"
        Const nArgCount As Short = 3
        Static argNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, sFktName, argNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Takes no arguments, like CloseObject, and uses the same helper routine.
    ''' </summary>
    Public Sub CloseRecordSet()

        Const sFktName As String = "CloseRecordSet"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Parameterized read-write property keyed by sFelder; the setter sends sFelder and the value,
    ''' and the getter sends sFelder alone.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object

        Set(ByVal Value As Object)
            Const sFktName As String = "put_RecordSet"
            Const nArgCount As Short = 2
            Static argNames() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, sFktName, argNames, sFelder, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
        Get
            Const sFktName As String = "get_RecordSet"
            Const nArgCount As Short = 1
            Static argNames() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFktName, argNames, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe and the RecordSet getter; only the operation name
    ''' differs.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

        Const sFktName As String = "Objekt"
        Const nArgCount As Short = 1
        Static argNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFktName, argNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Read-only and fetched anew on every access.
    ''' </summary>
    Public ReadOnly Property Liste() As Object

        Get
            Const sFktName As String = "get_Liste"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Feld is ByRef, so the call can replace the caller's field-name string; the interface member
    ''' below passes its own ByRef parameter so COM callers see that change too.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object

        Const sFktName As String = "FeldLesen"
        Const nArgCount As Short = 2
        Static argNames() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFktName, argNames, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen have the same signature and the same helper routine; only the
    ''' operation name sent tells them apart.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

        Const sFktName As String = "FelderLesen"
        Const nArgCount As Short = 2
        Static argNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, argNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

        Const sFktName As String = "RecordSetLesen"
        Const nArgCount As Short = 2
        Static argNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, argNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Both directions are helper calls, so writing the position and then reading it back costs two
    ''' calls.
    ''' </summary>
    Public Property AbsolutePosition() As Integer

        Get
            Const sFktName As String = "get_AbsolutePosition"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const sFktName As String = "put_AbsolutePosition"
            Const nArgCount As Short = 1
            Static argNames() As String = {"value"}
            Try
                ' The new position is the single argument, listed under the name "value".
                ClntOrbHelper.prc_vl(CheckRef, sFktName, argNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set

    End Property

    ''' <summary>
    ''' Fetched anew on each read, so a loop that tests EOF makes one helper call per test.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean

        Get
            Const sFktName As String = "get_EOF"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Row count comes from the helper on each read; nothing is stored locally.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer

        Get
            Const sFktName As String = "get_RowCount"
            Const nArgCount As Short = 0
            Static argNames(nArgCount - 1) As String
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, sFktName, argNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' A function rather than a property, returning the helper's Integer result from a fresh call
    ''' each time.
    ''' </summary>
    Public Function NummerZiehen() As Integer

        Const sFktName As String = "NummerZiehen"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Edit, Update and the parameterless Close* members use the same helper routine and differ
    ''' only in the operation name sent.
    ''' </summary>
    Public Sub Edit()

        Const sFktName As String = "Edit"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' The number is optional; when it is omitted, Nothing is sent.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)

        Const sFktName As String = "AddNew"
        Const nArgCount As Short = 1
        Static argNames() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub Update()

        Const sFktName As String = "Update"
        Const nArgCount As Short = 0
        Static argNames(nArgCount - 1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, sFktName, argNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Nummer is optional and sent ByVal; when it is omitted, Nothing is sent.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)

        Const sFktName As String = "Delete"
        Const nArgCount As Short = 1
        Static argNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, Nummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' nZeilen is required and typed Integer, while KennungLesen is optional and sent as Nothing
    ''' when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)

        Const sFktName As String = "Move"
        Const nArgCount As Short = 2
        Static argNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, sFktName, argNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one call shape and differ only in the
    ''' operation name sent.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)

        Const sFktName As String = "MoveFirst"
        Const nArgCount As Short = 1
        Static argNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)

        Const sFktName As String = "MoveLast"
        Const nArgCount As Short = 1
        Static argNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)

        Const sFktName As String = "MoveNext"
        Const nArgCount As Short = 1
        Static argNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)

        Const sFktName As String = "MovePrevious"
        Const nArgCount As Short = 1
        Static argNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, sFktName, argNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Takes a required Integer row count, sent through the same helper routine as the
    ''' AbsolutePosition setter.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)

        Const sFktName As String = "Requery"
        Const nArgCount As Short = 1
        Static argNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, sFktName, argNames, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub


    ''' <summary>
    ''' Passes straight through to the base implementation with no helper call; the
    ''' IEntgeltKapitel.StringRef implementation below reaches the base value through here.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property


    ''' <summary>
    ''' Like StringRef, this reads and writes the base value directly and makes no helper call.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Typed copy of the three values EntgeltKapitelLesen returns; ComVisible(False) keeps it away
    ''' from COM, which only works with the Object-typed members.
    ''' </summary>
    <Serializable(), System.Runtime.InteropServices.ComVisible(False)> Public Structure Record
        Dim Nummer As Integer
        Dim Kennung As String
        Dim Bezeichnung As String
    End Structure

    <ComVisible(False)> Public Function RecordLesen() As Record

        ' Three slots that start as Nothing and are passed ByRef as array elements, so whatever
        ' the read stores in them is visible here afterwards.
        Dim r(2) As Object
        EntgeltKapitelLesen(r(0), r(1), r(2))
        Dim result As New Record()
        ' Convert.ToInt32 turns Nothing into 0 and a numeric string such as "12" into 12; a
        ' non-numeric value throws here, outside any Try, so that error reaches the caller as a
        ' .NET exception rather than a COMException.
        result.Nummer = Convert.ToInt32(r(0))
        result.Kennung = Convert.ToString(r(1))
        result.Bezeichnung = Convert.ToString(r(2))
        Return result

    End Function

    ''' <summary>
    ''' Writes the record and returns the number the write leaves in Nummer, e.g. if 0 goes in and
    ''' the call stores 17, the method returns 17.
    ''' </summary>
    <ComVisible(False)> Public Function RecordSchreiben(r As Record) As Integer

        ' o carries the number into the ByRef parameter and holds whatever the call writes back,
        ' which the return statement then converts to Integer.
        Dim o As Object = r.Nummer
        EntgeltKapitelSchreiben(o, r.Kennung, r.Bezeichnung)
        Return Convert.ToInt32(o)

    End Function

    ''' <summary>
    ''' Each private member from here on implements one IEntgeltKapitel member by calling the public
    ''' member of the same name, so both paths go through the same error mapping.
    ''' </summary>
    Private Function IEntgeltKapitel_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IEntgeltKapitel.Export
        Return Export(isStruktur)
    End Function

    Private Sub IEntgeltKapitel_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IEntgeltKapitel.Import
        Import(vVorgabe, vDummy)
    End Sub

    Private Function IEntgeltKapitel_ObjektLeseFelder() As Object Implements IEntgeltKapitel.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IEntgeltKapitel_ObjektSchreibFelder() As Object Implements IEntgeltKapitel.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IEntgeltKapitel_ObjektIdentifikationsFelder() As Object Implements IEntgeltKapitel.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The ByRef parameters are passed straight through, so values written by the read reach the
    ''' COM caller's variables.
    ''' </summary>
    Private Sub IEntgeltKapitel_EntgeltKapitelLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing) Implements IEntgeltKapitel.EntgeltKapitelLesen
        EntgeltKapitelLesen(Nummer, Kennung, Bezeichnung)
    End Sub

    Private Sub IEntgeltKapitel_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IEntgeltKapitel.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' Nummer stays ByRef through this forwarding, so a number set by the write comes back to COM
    ''' callers as well.
    ''' </summary>
    Private Sub IEntgeltKapitel_EntgeltKapitelSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing) Implements IEntgeltKapitel.EntgeltKapitelSchreiben
        EntgeltKapitelSchreiben(Nummer, Kennung, Bezeichnung)
    End Sub

    Private ReadOnly Property IEntgeltKapitel_Nummer() As Integer Implements IEntgeltKapitel.Nummer
        Get
            Return Nummer
        End Get
    End Property

    ''' <summary>
    ''' Forwards both Get and Set to the Default property Feld using the same field name.
    ''' </summary>
    Private Property IEntgeltKapitel_Feld(ByVal sFeldName As String) As Object Implements IEntgeltKapitel.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            Feld(sFeldName) = Value
        End Set
    End Property

    Private ReadOnly Property IEntgeltKapitel_ObjektKennung() As Object Implements IEntgeltKapitel.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IEntgeltKapitel_ObjektEintrag() As String Implements IEntgeltKapitel.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IEntgeltKapitel_ObjektKriterien() As Object Implements IEntgeltKapitel.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IEntgeltKapitel_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltKapitel.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IEntgeltKapitel_OpenObject(ByVal sSessionId As String) Implements IEntgeltKapitel.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IEntgeltKapitel_CloseObject() Implements IEntgeltKapitel.CloseObject
        CloseObject()
    End Sub

    Private Sub IEntgeltKapitel_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IEntgeltKapitel.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IEntgeltKapitel_CloseRecordSet() Implements IEntgeltKapitel.CloseRecordSet
        CloseRecordSet()
    End Sub

    ''' <summary>
    ''' Forwards both directions of the parameterized RecordSet property with the same sFelder key.
    ''' </summary>
    Private Property IEntgeltKapitel_RecordSet(ByVal sFelder As Object) As Object Implements IEntgeltKapitel.RecordSet
        Set(ByVal Value As Object)
            RecordSet(sFelder) = Value
        End Set
        Get
            Return RecordSet(sFelder)
        End Get
    End Property

    Private Function IEntgeltKapitel_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltKapitel.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IEntgeltKapitel_Liste() As Object Implements IEntgeltKapitel.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' The ByRef Feld is handed on unchanged, so a replaced field name flows back to the interface
    ''' caller.
    ''' </summary>
    Private Function IEntgeltKapitel_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IEntgeltKapitel.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IEntgeltKapitel_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEntgeltKapitel.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IEntgeltKapitel_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEntgeltKapitel.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' Reading and writing go through the public property, so each direction makes one helper call.
    ''' </summary>
    Private Property IEntgeltKapitel_AbsolutePosition() As Integer Implements IEntgeltKapitel.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            AbsolutePosition = Value
        End Set
    End Property

    Private ReadOnly Property IEntgeltKapitel_EOF() As Boolean Implements IEntgeltKapitel.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IEntgeltKapitel_RowCount() As Integer Implements IEntgeltKapitel.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private Function IEntgeltKapitel_NummerZiehen() As Integer Implements IEntgeltKapitel.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IEntgeltKapitel_Edit() Implements IEntgeltKapitel.Edit
        Edit()
    End Sub

    Private Sub IEntgeltKapitel_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IEntgeltKapitel.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub IEntgeltKapitel_Update() Implements IEntgeltKapitel.Update
        Update()
    End Sub

    Private Sub IEntgeltKapitel_Delete(Optional ByVal Nummer As Object = Nothing) Implements IEntgeltKapitel.Delete
        Delete(Nummer)
    End Sub

    Private Sub IEntgeltKapitel_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltKapitel.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IEntgeltKapitel_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltKapitel.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IEntgeltKapitel_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltKapitel.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IEntgeltKapitel_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltKapitel.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IEntgeltKapitel_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltKapitel.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IEntgeltKapitel_Requery(ByVal nZeilen As Integer) Implements IEntgeltKapitel.Requery
        Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Goes to the StringRef override above, which in turn uses the base value.
    ''' </summary>
    Private Property IEntgeltKapitel_StringRef() As String Implements IEntgeltKapitel.StringRef
        Get
            Return StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Goes to the NoDestroy override above, which reads and writes the base value without any
    ''' helper call.
    ''' </summary>
    Private Property IEntgeltKapitel_NoDestroy() As Boolean Implements IEntgeltKapitel.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            NoDestroy = Value
        End Set
    End Property
End Class
