' Acts as a COM-visible client proxy. Most public operations, property accessors and record-set
' navigation calls hand their arguments to ClntOrbHelper, together with CheckRef, a remote
' function name and a static array of parameter names. The class declares no fields besides
' constants, so nothing is kept here apart from what the base class holds. Each forwarding member
' wraps the helper call in the same Try block, which turns a PCSVBException into a COMException
' whose HRESULT is a fixed base plus the exception's number. The private IICD10Kapitel_* members
' at the end route interface calls back to the public members, so both entry points share one
' path. RecordLesen and RecordSchreiben pack the three positional values of ICD10_KapitelLesen and
' ICD10_KapitelSchreiben into the Record structure for .NET callers.
Imports System.Runtime.InteropServices

''' <summary>
''' COM clients find and create the class through the fixed Guid and ProgId, so clients bound to the
''' current values would no longer find it if either changed. ClassInterfaceType.None together with
''' ComDefaultInterface means COM sees only IICD10Kapitel, so a public member that is not on that
''' interface cannot be reached from COM.
''' </summary>
<ComVisible(True)> _
<Guid("A8F000DD-5DB4-5A4C-A7CF-245F271AA39A")> _
<ProgId("PriteRia.ICD10Kapitel")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IICD10Kapitel))> _
Public NotInheritable Class ICD10Kapitel
    Inherits IXRORIOObject
    Implements IICD10Kapitel
    ''' <summary>
    ''' Identifier returned by getId; as a constant it is the same for every instance and needs no
    ''' remote call.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/ICD10Kapitel:1.0"
    ''' <summary>
    ''' Reaches the base class only through the protected ClassName override below.
    ''' </summary>
    Private Const _sClassName As String = "ICD10Kapitel"

    ''' <summary>
    ''' Unlike the forwarding members below, this answers locally from the constant and never calls
    ''' ClntOrbHelper.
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
    ''' The single optional argument is sent as given; when the caller omits it, Nothing is sent,
    ''' and the returned Object is whatever the helper yields, assigned through the function name.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' This string, not the .NET member name, is what goes to the remote side, so it must match
        ' that side exactly.
        Const sFunctionName As String = "Export"
        ' A Static local in an instance member is created on the first call for each object and
        ' reused on later calls; its entries must stay in the same order as the values passed to
        ' the helper.
        Static saParams() As String = {"isStruktur"}
        Try
            ' VB evaluates arguments left to right, so CheckRef is evaluated before the remaining
            ' arguments on every call.
            Export = ClntOrbHelper.fnv_vv( _
                CheckRef, sFunctionName, _
                saParams, isStruktur)
        Catch pe As PCSVBException
            ' The HRESULT is -2146828288 plus pe.number; for example, pe.number 5 gives
            ' -2146828283 and 0 gives the base itself. Exceptions of any other type are not caught
            ' here and pass through unchanged.
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Returns nothing; both values go by value, and vDummy is Nothing when the caller leaves it
    ''' out.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' The remote name has a leading underscore that the .NET name lacks, so renaming either
        ' side alone would send calls to a different name.
        Const sFunctionName As String = "_Import"
        Static saParams() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv( _
                CheckRef, sFunctionName, _
                saParams, vVorgabe, vDummy)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' With no arguments, only the name and an empty parameter list go out, and the remote side
    ''' alone decides what the returned Object holds.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        Const sFunctionName As String = "ObjektLeseFelder"
        ' An empty array rather than Nothing keeps the name list matched to the zero values
        ' passed.
        Static saParams() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape and helper as ObjektLeseFelder; only the remote name sent differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Const sFunctionName As String = "ObjektSchreibFelder"
        Static saParams() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Third member of the same shape; only the remote name distinguishes it from the two above.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Const sFunctionName As String = "ObjektIdentifikationsFelder"
        Static saParams() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' All three parameters are ByRef, so any value the helper assigns reaches the caller's
    ''' variables. An omitted argument starts as Nothing in a hidden temporary, and anything written
    ''' to it is discarded. RecordLesen relies on this write-back to fill its array.
    ''' </summary>
    Public Sub ICD10_KapitelLesen(Optional ByRef Nummer As Object = Nothing, _
                Optional ByRef KapNr As Object = Nothing, Optional ByRef KapTi As Object = Nothing)
        Const sFunctionName As String = "ICD10_KapitelLesen"
        Static saParams() As String = {"Nummer", "KapNr", "KapTi"}
        Try
            ClntOrbHelper.prc_rvrvrv( _
                CheckRef, sFunctionName, _
                saParams, Nummer, KapNr, KapTi)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef, so a value assigned to it by the helper can come back to the caller,
    ''' while KapNr and KapTi travel one way. It uses a different helper from ICD10_KapitelLesen.
    ''' </summary>
    Public Sub ICD10_KapitelSchreiben(Optional ByRef Nummer As Object = Nothing, _
                Optional ByVal KapNr As Object = Nothing, Optional ByVal KapTi As Object = Nothing)
        Const sFunctionName As String = "ICD10_KapitelSchreiben"
        Static saParams() As String = {"Nummer", "KapNr", "KapTi"}
        Try
            ClntOrbHelper.prc_rvvvvv( _
                CheckRef, sFunctionName, _
                saParams, Nummer, KapNr, KapTi)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    '-----------------------------------------------------------------------
    ' Property: Nummer
    '-----------------------------------------------------------------------
    Public ReadOnly Property Nummer() As Integer
        Get
            ' Read-only on the .NET side; every read makes a fresh helper call, because no value
            ' is cached in this class.
            Const sFunctionName As String = "get_Nummer"
            Static saParams() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property
    '-----------------------------------------------------------------------
    ' Property: Feld
    '-----------------------------------------------------------------------
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            ' This is the Default property, so obj("KapTi") reads a field by name. The getter
            ' sends only sFeldName.
            Const sFunctionName As String = "get_Feld"
            Static saParams() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs( _
                    CheckRef, sFunctionName, _
                    saParams, sFeldName)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter uses the put_ prefix and lists sFeldName and then value, in the same
            ' order as the arguments below. Each write goes straight to the helper, with nothing
            ' buffered here before Update.
            Const sFunctionName As String = "put_Feld"
            Static saParams() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv( _
                    CheckRef, sFunctionName, _
                    saParams, sFeldName, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Set
    End Property
    '-----------------------------------------------------------------------
    ' Property: ObjektKennung
    '-----------------------------------------------------------------------
    Public ReadOnly Property ObjektKennung() As Object
        Get
            ' Returns Object, so the value keeps whatever runtime type the helper produced.
            Const sFunctionName As String = "get_ObjektKennung"
            Static saParams() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property
    '-----------------------------------------------------------------------
    ' Property: ObjektEintrag
    '-----------------------------------------------------------------------
    Public ReadOnly Property ObjektEintrag() As String
        Get
            ' Typed String, unlike the neighbouring Objekt properties, and read through fns_
            ' rather than fnv_.
            Const sFunctionName As String = "get_ObjektEintrag"
            Static saParams() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property
    '-----------------------------------------------------------------------
    ' Property: ObjektKriterien
    '-----------------------------------------------------------------------
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            ' Same read-only, uncached pattern as ObjektKennung; only the remote name differs.
            Const sFunctionName As String = "get_ObjektKriterien"
            Static saParams() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is an optional Object passed on untouched, so omitting it sends Nothing and the
    ''' remote side decides how to treat it.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Const sFunctionName As String = "RecordSetAusgabe"
        Static saParams() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv( _
                CheckRef, sFunctionName, _
                saParams, sFelder)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is sent as given. This class records no open state, so it does not check that
    ''' OpenObject ran before other members or that CloseObject follows.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Const sFunctionName As String = "OpenObject"
        Static saParams() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs( _
                CheckRef, sFunctionName, _
                saParams, sSessionId)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the name with an empty list; no local state is cleared, because the class holds
    ''' none.
    ''' </summary>
    Public Sub CloseObject()
        Const sFunctionName As String = "CloseObject"
        Static saParams() As String = {}
        Try
            ClntOrbHelper.prc_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' The three optional Objects are sent in the order sWhere, sSortedBy, bNoReadFirst, and each
    ''' omitted one reaches the helper as Nothing.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Const sFunctionName As String = "OpenRecordSet"
        Static saParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv( _
                CheckRef, sFunctionName, _
                saParams, sWhere, sSortedBy, bNoReadFirst)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' This class keeps no cursor of its own, so position, EOF and row count after this call are
    ''' known only by asking the helper.
    ''' </summary>
    Public Sub CloseRecordSet()
        Const sFunctionName As String = "CloseRecordSet"
        Static saParams() As String = {}
        Try
            ClntOrbHelper.prc_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Parameterised property: the getter returns a value for the given sFelder, and the setter
    ''' sends sFelder followed by the new value, written in VB as obj.RecordSet(x) = v.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            Const sFunctionName As String = "get_RecordSet"
            Static saParams() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv( _
                    CheckRef, sFunctionName, _
                    saParams, sFelder)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The name list has two entries to match the two values passed, sFelder and then the
            ' assigned value.
            Const sFunctionName As String = "put_RecordSet"
            Static saParams() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv( _
                    CheckRef, sFunctionName, _
                    saParams, sFelder, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same optional-sFelder shape and helper as RecordSetAusgabe; only the remote name differs.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Const sFunctionName As String = "Objekt"
        Static saParams() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv( _
                CheckRef, sFunctionName, _
                saParams, sFelder)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only and uncached, so each access to Liste is a separate helper call.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Const sFunctionName As String = "get_Liste"
            Static saParams() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so a String the helper writes into it replaces the caller's variable, while
    ''' Where goes one way. The function result is returned separately from that written-back value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Const sFunctionName As String = "FeldLesen"
        Static saParams() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs( _
                CheckRef, sFunctionName, _
                saParams, Feld, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is an Object passed by value, so a single name or an array can be sent unchanged,
    ''' followed by the Where string.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const sFunctionName As String = "FelderLesen"
        Static saParams() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs( _
                CheckRef, sFunctionName, _
                saParams, Felder, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Same arguments and helper as FelderLesen; only the remote name tells the two apart.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const sFunctionName As String = "RecordSetLesen"
        Static saParams() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs( _
                CheckRef, sFunctionName, _
                saParams, Felder, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    '-----------------------------------------------------------------------
    ' Property: AbsolutePosition
    '-----------------------------------------------------------------------
    Public Property AbsolutePosition() As Integer
        Get
            ' The getter asks the helper for the current position on each read, so a value read
            ' after a set comes from the remote side, not from a field here.
            Const sFunctionName As String = "get_AbsolutePosition"
            Static saParams() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            ' The only name listed is value, because this property has no index parameter.
            Const sFunctionName As String = "put_AbsolutePosition"
            Static saParams() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl( _
                    CheckRef, sFunctionName, _
                    saParams, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Set
    End Property
    '-----------------------------------------------------------------------
    ' Property: EOF
    '-----------------------------------------------------------------------
    Public ReadOnly Property EOF() As Boolean
        Get
            ' Nothing is cached, so a loop that calls MoveNext and then reads EOF makes two helper
            ' calls per row.
            Const sFunctionName As String = "get_EOF"
            Static saParams() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property
    '-----------------------------------------------------------------------
    ' Property: RowCount
    '-----------------------------------------------------------------------
    Public ReadOnly Property RowCount() As Integer
        Get
            ' Integer result read fresh from the helper on each access, with no local count kept.
            Const sFunctionName As String = "get_RowCount"
            Static saParams() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_( _
                    CheckRef, sFunctionName, _
                    saParams)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, _
                    -2146828288 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the helper's Integer directly; nothing in this class stores or checks the value.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Const sFunctionName As String = "NummerZiehen"
        Static saParams() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Only forwards the call; since put_Feld writes go out immediately, no local edit buffer is
    ''' started here.
    ''' </summary>
    Public Sub Edit()
        Const sFunctionName As String = "Edit"
        Static saParams() As String = {}
        Try
            ClntOrbHelper.prc_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional, and Nothing is sent when it is omitted.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Const sFunctionName As String = "AddNew"
        Static saParams() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, nNummer)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no field values itself; any values set through Feld were already passed to the helper
    ''' when they were assigned.
    ''' </summary>
    Public Sub Update()
        Const sFunctionName As String = "Update"
        Static saParams() As String = {}
        Try
            ClntOrbHelper.prc_( _
                CheckRef, sFunctionName, _
                saParams)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional, so calling Delete() with no argument sends Nothing and the remote side
    ''' decides which row is meant.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Const sFunctionName As String = "Delete"
        Static saParams() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, Nummer)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is an Integer, so negative counts are accepted at this boundary; this class does not
    ''' check the range, and KennungLesen is Nothing when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Const sFunctionName As String = "Move"
        Static saParams() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv( _
                CheckRef, sFunctionName, _
                saParams, nZeilen, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: each sends only KennungLesen
    ''' through the same helper, and only the remote name differs.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Const sFunctionName As String = "MoveFirst"
        Static saParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Const sFunctionName As String = "MoveLast"
        Static saParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Const sFunctionName As String = "MoveNext"
        Static saParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Const sFunctionName As String = "MovePrevious"
        Static saParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv( _
                CheckRef, sFunctionName, _
                saParams, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Move, nZeilen is required here and is the only value sent.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Const sFunctionName As String = "Requery"
        Static saParams() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl( _
                CheckRef, sFunctionName, _
                saParams, nZeilen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, _
                -2146828288 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Passes straight through to the base implementation, and reading or writing it makes no
    ''' remote call.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef: no helper call and no local storage.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    '-----------------------------------------------------------------------
    <Serializable()> _
    <ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' The fields are Object to match the ByRef Object parameters of ICD10_KapitelLesen, so
        ''' each value keeps the runtime type the helper produced. The structure is hidden from COM
        ''' and can be serialized.
        ''' </summary>
        Dim Nummer As Object
        Dim KapNr As Object
        Dim KapTi As Object
    End Structure
    '-----------------------------------------------------------------------
    <ComVisible(False)> _
    Public Function RecordLesen() As ICD10Kapitel.Record
        ' oPars(2) declares three elements, indexes 0 to 2, each starting as Nothing; VB passes
        ' array elements by reference, so the helper's writes land in them.
        Dim oPars(2) As Object
        ICD10_KapitelLesen(oPars(0), oPars(1), oPars(2))

        ' The positions map in the order of the Lesen parameters: 0 to Nummer, 1 to KapNr and 2 to
        ' KapTi.
        Dim ret As ICD10Kapitel.Record = New ICD10Kapitel.Record
        ret.Nummer = oPars(0)
        ret.KapNr = oPars(1)
        ret.KapTi = oPars(2)

        Return ret
    End Function

    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As ICD10Kapitel.Record)
        ' r arrives as a copy, so a value the helper writes back into Nummer changes only this
        ' copy, and the caller's Record keeps its old Nummer.
        ICD10_KapitelSchreiben(r.Nummer, r.KapNr, r.KapTi)
    End Sub

    '-----------------------------------------------------------------------
    ' Explicit Interface Implementatinos
    '-----------------------------------------------------------------------    
    Private Function IICD10Kapitel_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10Kapitel.Export
        ' These explicit implementations are Private, so they can be reached only through
        ' IICD10Kapitel. Each calls the public member of the same name, so COM and .NET callers
        ' share one error-mapping path.
        Return Export(isStruktur)
    End Function

    Private Sub IICD10Kapitel_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10Kapitel.Import
        Import(vVorgabe, vDummy)
    End Sub

    Private Function IICD10Kapitel_ObjektLeseFelder() As Object Implements IICD10Kapitel.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IICD10Kapitel_ObjektSchreibFelder() As Object Implements IICD10Kapitel.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IICD10Kapitel_ObjektIdentifikationsFelder() As Object Implements IICD10Kapitel.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The ByRef parameters are passed on by reference, so values written by ICD10_KapitelLesen
    ''' reach the interface caller's variables.
    ''' </summary>
    Private Sub IICD10Kapitel_ICD10_KapitelLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef KapNr As Object = Nothing, Optional ByRef KapTi As Object = Nothing) Implements IICD10Kapitel.ICD10_KapitelLesen
        ICD10_KapitelLesen(Nummer, KapNr, KapTi)
    End Sub

    Private Sub IICD10Kapitel_ICD10_KapitelSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal KapNr As Object = Nothing, Optional ByVal KapTi As Object = Nothing) Implements IICD10Kapitel.ICD10_KapitelSchreiben
        ' Nummer stays ByRef through both layers, so a value written back reaches the interface
        ' caller, while KapNr and KapTi stay by value.
        ICD10_KapitelSchreiben(Nummer, KapNr, KapTi)
    End Sub

    Private ReadOnly Property IICD10Kapitel_Nummer() As Integer Implements IICD10Kapitel.Nummer
        Get
            Return Nummer
        End Get
    End Property

    Private Property IICD10Kapitel_Feld(ByVal sFeldName As String) As Object Implements IICD10Kapitel.Feld
        Get
            ' Calls the Default property by name, so interface access and obj("x") syntax both
            ' lead to the same get_Feld call.
            Return Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            ' Assigns through the public setter, so the value goes out through put_Feld
            ' immediately.
            Feld(sFeldName) = Value
        End Set
    End Property

    Private ReadOnly Property IICD10Kapitel_ObjektKennung() As Object Implements IICD10Kapitel.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IICD10Kapitel_ObjektEintrag() As String Implements IICD10Kapitel.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IICD10Kapitel_ObjektKriterien() As Object Implements IICD10Kapitel.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IICD10Kapitel_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10Kapitel.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IICD10Kapitel_OpenObject(ByVal sSessionId As String) Implements IICD10Kapitel.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IICD10Kapitel_CloseObject() Implements IICD10Kapitel.CloseObject
        CloseObject()
    End Sub

    Private Sub IICD10Kapitel_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10Kapitel.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IICD10Kapitel_CloseRecordSet() Implements IICD10Kapitel.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Property IICD10Kapitel_RecordSet(ByVal sFelder As Object) As Object Implements IICD10Kapitel.RecordSet
        Get
            ' Reaches get_RecordSet with the same sFelder the interface caller gave.
            Return RecordSet(sFelder)
        End Get

        Set(ByVal Value As Object)
            ' Assigns through the public setter, sending sFelder and then the value.
            RecordSet(sFelder) = Value
        End Set
    End Property

    Private Function IICD10Kapitel_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10Kapitel.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IICD10Kapitel_Liste() As Object Implements IICD10Kapitel.Liste
        Get
            Return Liste
        End Get
    End Property

    Private Function IICD10Kapitel_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10Kapitel.FeldLesen
        ' Feld is passed on by reference, so the String written back by the helper reaches the
        ' interface caller.
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IICD10Kapitel_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10Kapitel.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IICD10Kapitel_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10Kapitel.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property IICD10Kapitel_AbsolutePosition() As Integer Implements IICD10Kapitel.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            ' Assigns through the public setter, so the new position is sent to the helper at
            ' once.
            AbsolutePosition = Value
        End Set
    End Property

    Private ReadOnly Property IICD10Kapitel_EOF() As Boolean Implements IICD10Kapitel.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IICD10Kapitel_RowCount() As Integer Implements IICD10Kapitel.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private Function IICD10Kapitel_NummerZiehen() As Integer Implements IICD10Kapitel.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IICD10Kapitel_Edit() Implements IICD10Kapitel.Edit
        Edit()
    End Sub

    Private Sub IICD10Kapitel_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IICD10Kapitel.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub IICD10Kapitel_Update() Implements IICD10Kapitel.Update
        Update()
    End Sub

    Private Sub IICD10Kapitel_Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10Kapitel.Delete
        Delete(Nummer)
    End Sub

    Private Sub IICD10Kapitel_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Kapitel.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IICD10Kapitel_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Kapitel.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IICD10Kapitel_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Kapitel.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IICD10Kapitel_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Kapitel.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IICD10Kapitel_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Kapitel.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IICD10Kapitel_Requery(ByVal nZeilen As Integer) Implements IICD10Kapitel.Requery
        Requery(nZeilen)
    End Sub

    Private Property IICD10Kapitel_StringRef() As String Implements IICD10Kapitel.StringRef
        Get
            ' Goes through the Overrides property, which returns the base value without any remote
            ' call.
            Return StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property

    Private Property IICD10Kapitel_NoDestroy() As Boolean Implements IICD10Kapitel.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            ' Assigns through the public override, which stores the value on the base class.
            NoDestroy = Value
        End Set
    End Property

End Class
