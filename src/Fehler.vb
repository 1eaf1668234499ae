' Exposes one COM-creatable class whose members hand each call to helper methods inherited from
' IXRORIOObject. Each call passes CheckRef, the member's name as a string, a static array naming
' its parameters, and the argument values. The members cover reading and writing a record's
' fields, opening and closing an object or record set, moving through rows, and adding, editing,
' updating or deleting. Every forwarding member turns a PCSVBException from its helper into a
' COMException; other exception types pass through unchanged. Two .NET-only methods at the end
' convert the five fields to and from a typed Record.
Imports System.Convert
Imports System.Runtime.InteropServices
Imports IXRORIOComProxy

''' <summary>
''' COM clients register and create this class by its fixed Guid and ProgId, so changing either
''' breaks existing registrations. With ClassInterfaceType.None and IFehler as the default
''' interface, COM clients see only IFehler members. Public members without an Implements IFehler
''' clause, such as getId, RecordLesen and RecordSchreiben, are not reached through it.
''' </summary>
<Guid("1E9B237F-720F-52A1-B14A-EA3048AD1B56"), ComVisible(True), ProgId("PriteRia.Fehler"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IFehler))> _
Public NotInheritable Class Fehler
    Inherits IXRORIOObject
    Implements IFehler

    ''' <summary>
    ''' getId hands this out unchanged, so every instance reports the same id string.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/Fehler:1.0"
    ''' <summary>
    ''' Backs the ClassName override, which is the only code here that refers to it.
    ''' </summary>
    Const _sClassName = "Fehler"


    ''' <summary>
    ''' Returns the constant directly without a helper call, so unlike the forwarding members below
    ''' it cannot raise a COMException.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Every forwarding member follows this shape. The helper receives CheckRef, the name string,
    ''' the parameter names and the values. Its result is assigned to the function name, which VB
    ''' returns on exit. An omitted isStruktur is forwarded as Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IFehler.Export
        Const sFuncName As String = "Export"
        ' Static in an instance method gives each Fehler instance one array, built on the first
        ' call and reused afterwards. The names line up in order with the values passed after
        ' them, so a new parameter needs an entry at the same position.
        Static sFields() As String = {"isStruktur"}
        Try
            Export = fnv_vv(CheckRef, sFuncName, sFields, isStruktur)
        Catch s As PCSVBException
            ' The HRESULT is the constant plus the helper's error number. The constant is hex
            ' 800A0000, so number 13 gives -2146828275, hex 800A000D, and a COM client reads 13
            ' back from the low word. A number above 65535 would change the upper word as well.
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IFehler.Import
        ' The name string sent here is _Import, with a leading underscore. Other members send
        ' their own name, or get_ or put_ plus the property name, so the string does not always
        ' equal the .NET member name.
        Const sFuncName As String = "_Import"
        Static sFields() As String = {"vVorgabe", "vDummy"}
        Try
            prc_vvvv(CheckRef, sFuncName, sFields, vVorgabe, vDummy)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IFehler.ObjektLeseFelder
        Const sFuncName As String = "ObjektLeseFelder"
        ' An upper bound of -1 declares an empty array, so the helper receives zero parameter
        ' names to match zero values.
        Static sFields(-1) As String
        Try
            ObjektLeseFelder = fnv_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IFehler.ObjektSchreibFelder
        Const sFuncName As String = "ObjektSchreibFelder"
        Static sFields(-1) As String
        Try
            ObjektSchreibFelder = fnv_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Identical to ObjektLeseFelder and ObjektSchreibFelder apart from the name string, which is
    ''' the only thing that tells the three calls apart.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IFehler.ObjektIdentifikationsFelder
        Const sFuncName As String = "ObjektIdentifikationsFelder"
        Static sFields(-1) As String
        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function


    ''' <summary>
    ''' All five arguments are ByRef so the call can hand the fields back in them.
    ''' </summary>
    Public Sub FehlerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef FehlerText As Object = Nothing, Optional ByRef Service As Object = Nothing) Implements IFehler.FehlerLesen
        Const sFuncName As String = "FehlerLesen"
        Static sFields() As String = {"Nummer", "Kennung", "Typ", "FehlerText", "Service"}
        Try
            ' RecordLesen relies on this order, Nummer, Kennung, Typ, FehlerText, Service, when it
            ' reads the results from o(0) to o(4).
            prc_rvrvrvrvrv(CheckRef, sFuncName, sFields, Nummer, Kennung, Typ, FehlerText, Service)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Follows FehlerLesen's ByRef pattern for the four modification fields. No typed wrapper
    ''' exists for them, so .NET callers must convert the returned Objects themselves.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IFehler.ModifikationsNachweisLesen
        Const sFuncName As String = "ModifikationsNachweisLesen"
        Static sFields() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            prc_rvrvrvrv(CheckRef, sFuncName, sFields, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer alone is ByRef, and the value left in it after the call is what RecordSchreiben
    ''' returns. The other four fields are only sent.
    ''' </summary>
    Public Sub FehlerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal FehlerText As Object = Nothing, Optional ByVal Service As Object = Nothing) Implements IFehler.FehlerSchreiben
        Const sFuncName As String = "FehlerSchreiben"
        Static sFields() As String = {"Nummer", "Kennung", "Typ", "FehlerText", "Service"}
        Try
            ' Only Nummer is passed by reference. The other four are ByVal copies here, so nothing
            ' the helper does to them reaches the caller.
            prc_rvvvvvvvvv(CheckRef, sFuncName, sFields, Nummer, Kennung, Typ, FehlerText, Service)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only with no arguments; the helper's result is assigned to the Integer property.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IFehler.Nummer
        Get
            Const sFuncName As String = "get_Nummer"
            Static sFields(-1) As String
            Try
                Nummer = fnl_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A default property mapped to IFehler.Feld, so callers can write obj("Name") to read or
    ''' set a single field by name.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IFehler.Feld
        Get
            ' Accessors send get_ and put_ prefixes in their name strings, so the getter and
            ' setter of one property reach the helpers under different names.
            Const sFuncName As String = "get_Feld"
            Static sFields() As String = {"sFeldName"}
            Try
                Feld = fnv_vs(CheckRef, sFuncName, sFields, sFeldName)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Const sFuncName As String = "put_Feld"
            Static sFields() As String = {"sFeldName", "value"}
            Try
                ' Sends the field name first and the new value second, matching the order in
                ' sFields.
                prc_vsvv(CheckRef, sFuncName, sFields, sFeldName, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object Implements IFehler.ObjektKennung
        Get
            Const sFuncName As String = "get_ObjektKennung"
            Static sFields(-1) As String
            Try
                ObjektKennung = fnv_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The only member here that returns String, so it uses a different helper from the
    ''' Object-returning getters around it.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IFehler.ObjektEintrag
        Get
            Const sFuncName As String = "get_ObjektEintrag"
            Static sFields(-1) As String
            Try
                ObjektEintrag = fns_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IFehler.ObjektKriterien
        Get
            Const sFuncName As String = "get_ObjektKriterien"
            Static sFields(-1) As String
            Try
                ObjektKriterien = fnv_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and is forwarded as Nothing when omitted, as in Objekt and the RecordSet
    ''' getter.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IFehler.RecordSetAusgabe
        Const sFuncName As String = "RecordSetAusgabe"
        Static sFields() As String = {"sFelder"}
        Try
            RecordSetAusgabe = fnv_vv(CheckRef, sFuncName, sFields, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Among the open and close calls, only this one has a required argument, a String; CloseObject
    ''' below takes none.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IFehler.OpenObject
        Const sFuncName As String = "OpenObject"
        Static sFields() As String = {"sSessionId"}
        Try
            prc_vs(CheckRef, sFuncName, sFields, sSessionId)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub CloseObject() Implements IFehler.CloseObject
        Const sFuncName As String = "CloseObject"
        Static sFields(-1) As String
        Try
            prc_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects, so a caller may pass only a filter, only a sort
    ''' order, or nothing at all.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IFehler.OpenRecordSet
        Const sFuncName As String = "OpenRecordSet"
        Static sFields() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            prc_vvvvvv(CheckRef, sFuncName, sFields, sWhere, sSortedBy, bNoReadFirst)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IFehler.CloseRecordSet
        Const sFuncName As String = "CloseRecordSet"
        Static sFields(-1) As String
        Try
            prc_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IFehler.RecordSet
        Set(ByVal value As Object)
            Const sFuncName As String = "put_RecordSet"
            Static sFields() As String = {"sFelder", "value"}
            Try
                prc_vvvv(CheckRef, sFuncName, sFields, sFelder, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
        Get
            Const sFuncName As String = "get_RecordSet"
            Static sFields() As String = {"sFelder"}
            Try
                RecordSet = fnv_vv(CheckRef, sFuncName, sFields, sFelder)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IFehler.Objekt
        Const sFuncName As String = "Objekt"
        Static sFields() As String = {"sFelder"}
        Try
            Objekt = fnv_vv(CheckRef, sFuncName, sFields, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements IFehler.Liste
        Get
            Const sFuncName As String = "get_Liste"
            Static sFields(-1) As String
            Try
                Liste = fnv_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Feld is declared ByRef and Where ByVal. Both are sent in that order, matching the names in
    ''' sFields.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IFehler.FeldLesen
        Const sFuncName As String = "FeldLesen"
        Static sFields() As String = {"Feld", "Where"}
        Try
            FeldLesen = fnv_rsvs(CheckRef, sFuncName, sFields, Feld, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFehler.FelderLesen
        Const sFuncName As String = "FelderLesen"
        Static sFields() As String = {"Felder", "Where"}
        Try
            FelderLesen = fnv_vvvs(CheckRef, sFuncName, sFields, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function


    ''' <summary>
    ''' Uses the same helper and argument order as FelderLesen; only the name string differs.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFehler.RecordSetLesen
        Const sFuncName As String = "RecordSetLesen"
        Static sFields() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = fnv_vvvs(CheckRef, sFuncName, sFields, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function


    ''' <summary>
    ''' Has both accessors. The getter sends no arguments, and the setter sends the new position as
    ''' its single value through the helper Requery also uses.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IFehler.AbsolutePosition
        Get
            Const sFuncName As String = "get_AbsolutePosition"
            Static sFields(-1) As String
            Try
                AbsolutePosition = fnl_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Const sFuncName As String = "put_AbsolutePosition"
            Static sFields() As String = {"value"}
            Try
                prc_vl(CheckRef, sFuncName, sFields, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Forwards with no arguments, like RowCount, so its value comes entirely from the helper.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IFehler.EOF
        Get
            Const sFuncName As String = "get_EOF"
            Static sFields(-1) As String
            Try
                EOF = fnb_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property


    Public ReadOnly Property RowCount() As Integer Implements IFehler.RowCount
        Get
            Const sFuncName As String = "get_RowCount"
            Static sFields(-1) As String
            Try
                RowCount = fnl_(CheckRef, sFuncName, sFields)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Takes no arguments and returns Integer through the same helper as the Nummer and RowCount
    ''' getters.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IFehler.NummerZiehen
        Const sFuncName As String = "NummerZiehen"
        Static sFields(-1) As String
        Try
            NummerZiehen = fnl_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, Update, CloseObject and CloseRecordSet share one no-argument helper and differ only in
    ''' their name strings.
    ''' </summary>
    Public Sub Edit() Implements IFehler.Edit
        Const sFuncName As String = "Edit"
        Static sFields(-1) As String
        Try
            prc_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional; when omitted, the helper receives Nothing in its place.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IFehler.AddNew
        Const sFuncName As String = "AddNew"
        Static sFields() As String = {"nNummer"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, nNummer)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub Update() Implements IFehler.Update
        Const sFuncName As String = "Update"
        Static sFields(-1) As String
        Try
            prc_(CheckRef, sFuncName, sFields)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional here, as in AddNew, and is forwarded as Nothing when left out.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IFehler.Delete
        Const sFuncName As String = "Delete"
        Static sFields() As String = {"Nummer"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, Nummer)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer, unlike the optional Object KennungLesen. For that reason Move
    ''' uses a different helper from MoveFirst, MoveLast, MoveNext and MovePrevious.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IFehler.Move
        Const sFuncName As String = "Move"
        Static sFields() As String = {"nZeilen", "KennungLesen"}
        Try
            prc_vlvv(CheckRef, sFuncName, sFields, nZeilen, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' The four fixed moves each send only KennungLesen and differ from one another only in the
    ''' name string.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IFehler.MoveFirst
        Const sFuncName As String = "MoveFirst"
        Static sFields() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IFehler.MoveLast
        Const sFuncName As String = "MoveLast"
        Static sFields() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IFehler.MoveNext
        Const sFuncName As String = "MoveNext"
        Static sFields() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IFehler.MovePrevious
        Const sFuncName As String = "MovePrevious"
        Static sFields() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, sFuncName, sFields, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes a required Integer and forwards it through the same helper as the AbsolutePosition
    ''' setter.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IFehler.Requery
        Const sFuncName As String = "Requery"
        Static sFields() As String = {"nZeilen"}
        Try
            prc_vl(CheckRef, sFuncName, sFields, nZeilen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overriding and forwarding to MyBase lets this member carry the Implements IFehler clause. VB
    ''' maps interface members only to members declared in the implementing class. The value itself
    ''' stays in the base class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IFehler.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to MyBase like StringRef, so IFehler exposes the base class flag without a second
    ''' copy of it here.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IFehler.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Typed form of the five FehlerLesen fields. It is marked not COM-visible, so COM clients use
    ''' FehlerLesen and FehlerSchreiben with Object arguments instead.
    ''' </summary>
    <Serializable(), ComVisible(False)>
    Public Structure Record
        Public Nummer As Integer
        Public Kennung As String
        Public Typ As String
        Public FehlerText As String
        Public Service As Integer
    End Structure

    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Bound 4 gives five slots, o(0) to o(4), one per field in FehlerLesen's order. VB passes
        ' array elements as true references, so the values the call leaves behind land in the
        ' array.
        Dim o(4) As Object
        FehlerLesen(o(0), o(1), o(2), o(3), o(4))
        ' Nothing converts to 0 for the Integer fields and to an empty string for the text fields.
        ' Text that is not a number makes ToInt32 throw, and that exception is not wrapped as a
        ' COMException. ToString is qualified because an unqualified call would bind to the
        ' object's own ToString instead of the imported Convert member.
        Dim s As New Record() With {
                                    .Nummer = ToInt32(o(0)),
                                    .Kennung = Convert.ToString(o(1)),
                                    .Typ = Convert.ToString(o(2)),
                                    .FehlerText = Convert.ToString(o(3)),
                                    .Service = ToInt32(o(4))
                                   }
        Return s
    End Function

    <ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Boxing Nummer into an Object lets it go to FehlerSchreiben's ByRef parameter. Because r
        ' is a copy of the caller's structure, if the call leaves 42 in o, the method returns 42
        ' while the caller's Record keeps its old Nummer.
        Dim o As Object = r.Nummer
        FehlerSchreiben(o, r.Kennung, r.Typ, r.FehlerText, r.Service)
        ' A value left in o that ToInt32 cannot convert throws here, outside any Try, so it
        ' reaches the caller as is.
        Return ToInt32(o)
    End Function

End Class
