' Gives COM clients and .NET code access to the EntgeltGruppen operations through IEntgeltGruppen,
' where every operation forwards to a helper rather than doing the work here. Each forwarding
' member passes CheckRef()'s result, a fixed procedure name and a parameter-name array, followed
' by its own arguments. A PCSVBException from the helper becomes a COMException with an HRESULT
' derived from its number. RecordLesen and RecordSchreiben add a typed Record layer for .NET
' callers on top of the untyped read and write members. Nothing in this class checks call order:
' pairs such as OpenObject/CloseObject or OpenRecordSet/CloseRecordSet only forward to the helper.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None with ComDefaultInterface means COM clients reach the class only through
''' IEntgeltGruppen, so a new public member is invisible to COM until it is added to that interface
''' and marked Implements. The Guid and ProgId are the registration identity, so changing either
''' breaks existing COM clients.
''' </summary>
<ComVisible(True), Guid("A6941089-BA62-59E6-8530-42C7AC3ECED6"), ProgId("PriteRia.EntgeltGruppen"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IEntgeltGruppen))> _
Public NotInheritable Class EntgeltGruppen
    Inherits IXRORIOObject
    Implements IEntgeltGruppen
    ''' <summary>
    ''' getId returns this type identifier string unchanged.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/EntgeltGruppen:1.0"
    ''' <summary>
    ''' The ClassName override returns this name.
    ''' </summary>
    Const _sClassName As String = "EntgeltGruppen"

    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Record is excluded from COM and is only used by RecordLesen and RecordSchreiben. Its field
    ''' order matches the argument order of EntgeltGruppenLesen and EntgeltGruppenSchreiben.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
        Public Nummer As Integer
        Public Kennung As String
        Public Kapitel As Integer
        Public Bezeichnung As String
        ''' <summary>
        ''' Hinweis stays Object because RecordLesen stores the read value without converting it.
        ''' </summary>
        Public Hinweis As Object
    End Structure

    ''' <summary>
    ''' Forwards under the name "Export". An omitted isStruktur reaches the helper as Nothing, and
    ''' the helper's result is returned as is.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IEntgeltGruppen.Export

        Const PROCNAME As String = "Export"
        ' A Static local in an instance method is built on the first call per instance and reused
        ' afterwards. Its names must stay in the same order as the arguments passed after it.
        Static asParamNames() As String = New String() {"isStruktur"}

        Try
            Export = fnv_vv(CheckRef(), PROCNAME, asParamNames, isStruktur)
        Catch poEx As PCSVBException
            ' The PCSVBException keeps its description as the message, and its number is added to
            ' &H800A0000 to form the HRESULT. For example, number 13 gives &H800A000D. The VB
            ' literal &H800A0000 is a negative Integer, so small numbers stay in Integer range.
            ' Other exception types are not caught and propagate unchanged. Every forwarding
            ' member up to Requery repeats this pattern.
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' The procedure name sent here is "_Import", not "Import", so keep that exact string when
    ''' editing. vDummy is forwarded even when omitted, arriving as Nothing.
    ''' </summary>
    Public Overloads Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IEntgeltGruppen.Import

        ' The name array lists two entries to match the two forwarded arguments vVorgabe and
        ' vDummy.
        Const PROCNAME As String = "_Import"
        Static asParamNames() As String = New String() {"vVorgabe", "vDummy"}

        Try
            prc_vvvv(CheckRef(), PROCNAME, asParamNames, vVorgabe, vDummy)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder take no arguments.
    ''' Each passes an empty name array and differs only in the procedure name.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IEntgeltGruppen.ObjektLeseFelder

        Const PROCNAME As String = "ObjektLeseFelder"
        Static asParamNames() As String = New String() {}

        Try
            ObjektLeseFelder = fnv_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    Public Function ObjektSchreibFelder() As Object Implements IEntgeltGruppen.ObjektSchreibFelder

        Const PROCNAME As String = "ObjektSchreibFelder"
        Static asParamNames() As String = New String() {}

        Try
            ObjektSchreibFelder = fnv_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IEntgeltGruppen.ObjektIdentifikationsFelder

        Const PROCNAME As String = "ObjektIdentifikationsFelder"
        Static asParamNames() As String = New String() {}

        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' All five parameters are ByRef, so any value the helper stores into them reaches the caller.
    ''' RecordLesen depends on this to fill its array.
    ''' </summary>
    Public Overloads Sub EntgeltGruppenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Kapitel As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef Hinweis As Object = Nothing) Implements IEntgeltGruppen.EntgeltGruppenLesen

        Const PROCNAME As String = "EntgeltGruppenLesen"
        Static asParamNames() As String = New String() {"Nummer", "Kennung", "Kapitel", "Bezeichnung", "Hinweis"}

        Try
            ' Arguments are passed in the order Nummer, Kennung, Kapitel, Bezeichnung, Hinweis,
            ' which matches asParamNames.
            prc_rvrvrvrvrv(CheckRef(), PROCNAME, asParamNames, Nummer, Kennung, Kapitel, Bezeichnung, Hinweis)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' The four ByRef parameters work like those of EntgeltGruppenLesen, so values written by the
    ''' helper flow back to the caller.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IEntgeltGruppen.ModifikationsNachweisLesen

        Const PROCNAME As String = "ModifikationsNachweisLesen"
        Static asParamNames() As String = New String() {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            prc_rvrvrvrv(CheckRef(), PROCNAME, asParamNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef; the other four are ByVal, so only a value stored into Nummer can come
    ''' back to the caller. RecordSchreiben reads it from there.
    ''' </summary>
    Public Sub EntgeltGruppenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Kapitel As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal Hinweis As Object = Nothing) Implements IEntgeltGruppen.EntgeltGruppenSchreiben

        Const PROCNAME As String = "EntgeltGruppenSchreiben"
        Static asParamNames() As String = New String() {"Nummer", "Kennung", "Kapitel", "Bezeichnung", "Hinweis"}

        Try
            ' The argument order must stay aligned with asParamNames, because the helper receives
            ' both.
            prc_rvvvvvvvvv(CheckRef(), PROCNAME, asParamNames, Nummer, Kennung, Kapitel, Bezeichnung, Hinweis)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Nummer is read-only here, and the Get forwards as "get_Nummer". With Option Strict Off the
    ''' helper's result is converted implicitly when assigned to Integer.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IEntgeltGruppen.Nummer

        Get
            Const PROCNAME As String = "get_Nummer"
            Static asParamNames() As String = New String() {}

            Try
                Nummer = fnl_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' As the default property, Feld lets callers write obj("Kennung") for reading and writing.
    ''' sFeldName is forwarded unchecked in both accessors.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IEntgeltGruppen.Feld

        Get
            Const PROCNAME As String = "get_Feld"
            Static asParamNames() As String = New String() {"sFeldName"}

            Try
                Feld = fnv_vs(CheckRef(), PROCNAME, asParamNames, sFeldName)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get
        Set(ByVal Value As Object)

            ' The Set forwards as "put_Feld" with names {"sFeldName", "value"}, so the helper
            ' receives the field name first and the new value second.
            Const PROCNAME As String = "put_Feld"
            Static asParamNames() As String = New String() {"sFeldName", "value"}

            Try
                prc_vsvv(CheckRef(), PROCNAME, asParamNames, sFeldName, Value)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Set

    End Property

    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are argument-less getters that differ only
    ''' in procedure name and declared return type. ObjektEintrag is declared String, so its result
    ''' is converted implicitly.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IEntgeltGruppen.ObjektKennung

        Get
            Const PROCNAME As String = "get_ObjektKennung"
            Static asParamNames() As String = New String() {}

            Try
                ObjektKennung = fnv_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements IEntgeltGruppen.ObjektEintrag

        Get
            Const PROCNAME As String = "get_ObjektEintrag"
            Static asParamNames() As String = New String() {}

            Try
                ObjektEintrag = fns_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IEntgeltGruppen.ObjektKriterien

        Get
            Const PROCNAME As String = "get_ObjektKriterien"
            Static asParamNames() As String = New String() {}

            Try
                ObjektKriterien = fnv_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' RecordSetAusgabe passes an omitted sFelder on as Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltGruppen.RecordSetAusgabe

        Const PROCNAME As String = "RecordSetAusgabe"
        Static asParamNames() As String = New String() {"sFelder"}

        Try
            RecordSetAusgabe = fnv_vv(CheckRef(), PROCNAME, asParamNames, sFelder)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' OpenObject forwards the session id string unchanged.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IEntgeltGruppen.OpenObject

        Const PROCNAME As String = "OpenObject"
        Static asParamNames() As String = New String() {"sSessionId"}

        Try
            prc_vs(CheckRef(), PROCNAME, asParamNames, sSessionId)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' CloseObject forwards with no arguments.
    ''' </summary>
    Public Sub CloseObject() Implements IEntgeltGruppen.CloseObject

        Const PROCNAME As String = "CloseObject"
        Static asParamNames() As String = New String() {}

        Try
            prc_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' All three optional arguments default to Nothing and are forwarded in the order sWhere,
    ''' sSortedBy, bNoReadFirst.
    ''' </summary>
    Public Overloads Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IEntgeltGruppen.OpenRecordSet

        Const PROCNAME As String = "OpenRecordSet"
        Static asParamNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            prc_vvvvvv(CheckRef(), PROCNAME, asParamNames, sWhere, sSortedBy, bNoReadFirst)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' CloseRecordSet forwards with no arguments.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IEntgeltGruppen.CloseRecordSet

        Const PROCNAME As String = "CloseRecordSet"
        Static asParamNames() As String = New String() {}

        Try
            prc_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Both accessors take sFelder. The Set sends it together with the assigned value under
    ''' "put_RecordSet", and the Get sends it alone under "get_RecordSet".
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IEntgeltGruppen.RecordSet

        Set(ByVal Value As Object)

            Const PROCNAME As String = "put_RecordSet"
            Static asParamNames() As String = New String() {"sFelder", "value"}

            Try
                prc_vvvv(CheckRef(), PROCNAME, asParamNames, sFelder, Value)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Set
        Get
            Const PROCNAME As String = "get_RecordSet"
            Static asParamNames() As String = New String() {"sFelder"}

            Try
                RecordSet = fnv_vv(CheckRef(), PROCNAME, asParamNames, sFelder)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' Objekt has the same shape as RecordSetAusgabe but sends the procedure name "Objekt".
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltGruppen.Objekt

        Const PROCNAME As String = "Objekt"
        Static asParamNames() As String = New String() {"sFelder"}

        Try
            Objekt = fnv_vv(CheckRef(), PROCNAME, asParamNames, sFelder)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' Liste is an argument-less getter that forwards as "get_Liste".
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IEntgeltGruppen.Liste

        Get
            Const PROCNAME As String = "get_Liste"
            Static asParamNames() As String = New String() {}

            Try
                Liste = fnv_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' Feld is ByRef, so a change the helper makes to the field name string is visible to the
    ''' caller after the call.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IEntgeltGruppen.FeldLesen

        Const PROCNAME As String = "FeldLesen"
        Static asParamNames() As String = New String() {"Feld", "Where"}

        Try
            FeldLesen = fnv_rsvs(CheckRef(), PROCNAME, asParamNames, Feld, Where)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen have identical signatures and forwarding calls. They differ
    ''' only in the procedure name sent to the helper.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEntgeltGruppen.FelderLesen

        Const PROCNAME As String = "FelderLesen"
        Static asParamNames() As String = New String() {"Felder", "Where"}

        Try
            FelderLesen = fnv_vvvs(CheckRef(), PROCNAME, asParamNames, Felder, Where)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEntgeltGruppen.RecordSetLesen

        Const PROCNAME As String = "RecordSetLesen"
        Static asParamNames() As String = New String() {"Felder", "Where"}

        Try
            RecordSetLesen = fnv_vvvs(CheckRef(), PROCNAME, asParamNames, Felder, Where)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' AbsolutePosition forwards both directions: the Get under "get_AbsolutePosition", and the Set
    ''' under "put_AbsolutePosition" with the single name "value".
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IEntgeltGruppen.AbsolutePosition

        Get
            Const PROCNAME As String = "get_AbsolutePosition"
            Static asParamNames() As String = New String() {}

            Try
                AbsolutePosition = fnl_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get
        Set(ByVal Value As Integer)

            Const PROCNAME As String = "put_AbsolutePosition"
            Static asParamNames() As String = New String() {"value"}

            Try
                prc_vl(CheckRef(), PROCNAME, asParamNames, Value)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Set

    End Property

    ''' <summary>
    ''' EOF and RowCount are read-only getters. Each call goes to the helper, and this class caches
    ''' no value.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IEntgeltGruppen.EOF

        Get
            Const PROCNAME As String = "get_EOF"
            Static asParamNames() As String = New String() {}

            Try
                EOF = fnb_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    Public ReadOnly Property RowCount() As Integer Implements IEntgeltGruppen.RowCount

        Get
            Const PROCNAME As String = "get_RowCount"
            Static asParamNames() As String = New String() {}

            Try
                RowCount = fnl_(CheckRef(), PROCNAME, asParamNames)
            Catch poEx As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' NummerZiehen returns the helper's result converted to Integer.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IEntgeltGruppen.NummerZiehen

        Const PROCNAME As String = "NummerZiehen"
        Static asParamNames() As String = New String() {}

        Try
            NummerZiehen = fnl_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Function

    ''' <summary>
    ''' Edit, Update and the two Close members forward with no arguments.
    ''' </summary>
    Public Sub Edit() Implements IEntgeltGruppen.Edit

        Const PROCNAME As String = "Edit"
        Static asParamNames() As String = New String() {}

        Try
            prc_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' An omitted nNummer reaches the helper as Nothing.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IEntgeltGruppen.AddNew

        Const PROCNAME As String = "AddNew"
        Static asParamNames() As String = New String() {"nNummer"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, nNummer)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    Public Sub Update() Implements IEntgeltGruppen.Update

        Const PROCNAME As String = "Update"
        Static asParamNames() As String = New String() {}

        Try
            prc_(CheckRef(), PROCNAME, asParamNames)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Delete forwards an optional Nummer. When it is omitted, Nothing is passed.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IEntgeltGruppen.Delete

        Const PROCNAME As String = "Delete"
        Static asParamNames() As String = New String() {"Nummer"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, Nummer)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Move takes nZeilen as Integer and KennungLesen as optional Object. MoveFirst, MoveLast,
    ''' MoveNext and MovePrevious forward only KennungLesen.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltGruppen.Move

        Const PROCNAME As String = "Move"
        Static asParamNames() As String = New String() {"nZeilen", "KennungLesen"}

        Try
            prc_vlvv(CheckRef(), PROCNAME, asParamNames, nZeilen, KennungLesen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltGruppen.MoveFirst

        Const PROCNAME As String = "MoveFirst"
        Static asParamNames() As String = New String() {"KennungLesen"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, KennungLesen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltGruppen.MoveLast

        Const PROCNAME As String = "MoveLast"
        Static asParamNames() As String = New String() {"KennungLesen"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, KennungLesen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltGruppen.MoveNext

        Const PROCNAME As String = "MoveNext"
        Static asParamNames() As String = New String() {"KennungLesen"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, KennungLesen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltGruppen.MovePrevious

        Const PROCNAME As String = "MovePrevious"
        Static asParamNames() As String = New String() {"KennungLesen"}

        Try
            prc_vv(CheckRef(), PROCNAME, asParamNames, KennungLesen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' Requery forwards only the row count nZeilen.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IEntgeltGruppen.Requery

        Const PROCNAME As String = "Requery"
        Static asParamNames() As String = New String() {"nZeilen"}

        Try
            prc_vl(CheckRef(), PROCNAME, asParamNames, nZeilen)
        Catch poEx As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(poEx.p_description, &H800A0000 + poEx.number)
        End Try

    End Sub

    ''' <summary>
    ''' StringRef only delegates to the base class. The override exists so the base value is
    ''' reachable through IEntgeltGruppen.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IEntgeltGruppen.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy also delegates directly to the base class, in both the Get and the Set.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IEntgeltGruppen.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' RecordLesen is hidden from COM and builds a typed Record from one EntgeltGruppenLesen call.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Dim aoWerte(4) creates five slots, indexes 0 to 4, one for each ByRef parameter.
        Dim aoWerte(4) As Object
        ' Array elements passed to ByRef parameters are written back into the array, so each slot
        ' receives whatever the helper stored.
        EntgeltGruppenLesen(aoWerte(0), aoWerte(1), aoWerte(2), aoWerte(3), aoWerte(4))
        ' Convert.ToInt32 turns Nothing into 0 and throws on DBNull or on text that is not a
        ' number; a Double such as 2.5 rounds to the even value 2. Hinweis is copied without
        ' conversion.
        Return New Record With {.Nummer = Convert.ToInt32(aoWerte(0)), .Kennung = Convert.ToString(aoWerte(1)), .Kapitel = Convert.ToInt32(aoWerte(2)), .Bezeichnung = Convert.ToString(aoWerte(3)), .Hinweis = aoWerte(4)}
    End Function

    ''' <summary>
    ''' RecordSchreiben is hidden from COM and writes a Record through EntgeltGruppenSchreiben,
    ''' returning the Nummer left in place after the call.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r.Nummer is boxed into an Object local so it can be passed to the ByRef Nummer parameter
        ' and read back afterwards.
        Dim oNummer As Object = r.Nummer
        EntgeltGruppenSchreiben(oNummer, r.Kennung, r.Kapitel, r.Bezeichnung, r.Hinweis)
        ' If the helper stored a new number, for example 17 for a record sent with 0, then 17 is
        ' returned; otherwise the original r.Nummer comes back.
        Return Convert.ToInt32(oNummer)
    End Function

End Class
