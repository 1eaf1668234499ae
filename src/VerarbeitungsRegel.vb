' Exposes a remote VerarbeitungsRegel object to COM clients as a thin proxy. Every interface
' member forwards to ClntOrbHelper, passing CheckRef, the remote operation name, a cached array of
' parameter names and the caller's arguments, and hands back whatever the helper returns. Property
' accessors use get_/put_ operation names, while methods mostly reuse their own name. A
' PCSVBException from the helper is always rethrown as a COMException, so COM callers see a
' VB-style HRESULT. Beyond the inherited reference, the class keeps no state of its own, so
' nothing here checks call order.
Imports System.Runtime.InteropServices
Imports IXRORIOComUT


''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients bound
''' through the ProgId reach the members only through IVerarbeitungsRegel, named as the default
''' interface; the Guid fixes the CLSID across builds.
''' </summary>
<ComVisible(True)>
<Guid("0D7E3BC2-72AE-5A7C-989D-F2A180DB8FCD")>
<ProgId("PriteRia.VerarbeitungsRegel")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IVerarbeitungsRegel))>
Public NotInheritable Class VerarbeitungsRegel
    Inherits IXRORIOObject
    Implements IVerarbeitungsRegel
    '-----------------------------------------------------------------------
    ' Klasse       : VerarbeitungsRegel
    ' Object       : IXRORIO_VerarbeitungsRegel
    '-----------------------------------------------------------------------

#Region " Declarations "
    ''' <summary>
    ''' Repository ID in the CORBA form
    ''' IDL:&lt;module&gt;/&lt;interface&gt;:&lt;major&gt;.&lt;minor&gt;, returned by getId;
    ''' changing it changes the type identity this proxy reports.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/VerarbeitungsRegel:1.0"
    ''' <summary>
    ''' Name returned by the ClassName override for the base class to use.
    ''' </summary>
    Private Const _sClassName As String = "VerarbeitungsRegel"
#End Region

#Region " Implementation "


    ''' <summary>
    ''' Overrides the base so the reported type ID is this class's constant rather than the base's.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function


    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

#End Region

#Region " Interface VerarbeitungsRegel "
    ''' <summary>
    ''' isStruktur is Optional with Nothing as default, so omitting it still forwards a Nothing
    ''' argument rather than dropping the parameter.
    ''' </summary>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVerarbeitungsRegel.Export
        ' A Static local is initialised once per instance and reused on every later call, so the
        ' name array is not rebuilt each time; its order must match the argument order passed to
        ' the helper.
        Static Dim szParams() As String = {"isStruktur"}
        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", szParams, isStruktur)
        Catch Exc As PCSVBException
            ' The base &H800A0000 is the VB error-code range, so the exception number is added to
            ' its low word; for example number 5 yields HRESULT &H800A0005, and the exception's
            ' p_description becomes the COM error message.
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVerarbeitungsRegel.Import
        Static Dim szParams() As String = {"vVorgabe", "vDummy"}
        Try
            ' The operation name sent is "_Import", not "Import", so the remote side is addressed
            ' under that underscored name; vDummy is forwarded even when left as Nothing.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", szParams, vVorgabe, vDummy)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' An empty name array is passed for operations with no arguments, so the helper still receives
    ''' a non-null list.
    ''' </summary>
    Function ObjektLeseFelder() As Object Implements IVerarbeitungsRegel.ObjektLeseFelder
        Static Dim szParams() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Function ObjektSchreibFelder() As Object Implements IVerarbeitungsRegel.ObjektSchreibFelder
        Static Dim szParams() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Function ObjektIdentifikationsFelder() As Object Implements IVerarbeitungsRegel.ObjektIdentifikationsFelder
        Static Dim szParams() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    ReadOnly Property Nummer As Integer Implements IVerarbeitungsRegel.Nummer
        Get
            Static Dim szParams() As String = {}
            Try
                ' Read-only properties map to a "get_" operation; there is no put_Nummer, so
                ' Nummer cannot be assigned through this class.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default makes this the indexer, so obj("Name") on the COM or VB side reads or writes
    ''' Feld("Name").
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object Implements IVerarbeitungsRegel.Feld
        Get
            Static Dim szParams() As String = {"sFeldName"}
            Try
                ' The field name goes as the only argument of get_Feld, so the result for a
                ' missing or empty name is whatever the remote side returns or raises.
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", szParams, sFeldName)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter sends the index argument first and the new value last, under the names
            ' "sFeldName" and "value", mirroring the order put_Feld receives them.
            Static Dim szParams() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", szParams, sFeldName, Value)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Set
    End Property

    ReadOnly Property ObjektKennung As Object Implements IVerarbeitungsRegel.ObjektKennung
        Get
            Static Dim szParams() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektEintrag As String Implements IVerarbeitungsRegel.ObjektEintrag
        Get
            Static Dim szParams() As String = {}
            Try
                ' ObjektEintrag is typed String here, so the helper's result is assigned to a
                ' String return.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektKriterien As Object Implements IVerarbeitungsRegel.ObjektKriterien
        Get
            Static Dim szParams() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is an Object, so a single field name or a collection of names can be passed; Nothing
    ''' forwards an absent selection.
    ''' </summary>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerarbeitungsRegel.RecordSetAusgabe
        Static Dim szParams() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", szParams, sFelder)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    ''' <summary>
    ''' The session ID is forwarded as a String to OpenObject; CloseObject below takes no arguments.
    ''' </summary>
    Sub OpenObject(ByVal sSessionId As String) Implements IVerarbeitungsRegel.OpenObject
        Static Dim szParams() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", szParams, sSessionId)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub CloseObject() Implements IVerarbeitungsRegel.CloseObject
        Static Dim szParams() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVerarbeitungsRegel.OpenRecordSet
        ' Three names for three arguments; all are Optional, so a bare OpenRecordSet() sends three
        ' Nothing values in the order sWhere, sSortedBy, bNoReadFirst.
        Static Dim szParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", szParams, sWhere, sSortedBy, bNoReadFirst)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub CloseRecordSet() Implements IVerarbeitungsRegel.CloseRecordSet
        Static Dim szParams() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Indexed read/write property: reading sends sFelder to get_RecordSet, and writing sends
    ''' sFelder followed by Value to put_RecordSet.
    ''' </summary>
    Property RecordSet(ByVal sFelder As Object) As Object Implements IVerarbeitungsRegel.RecordSet
        Get
            Static Dim szParams() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", szParams, sFelder)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static Dim szParams() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", szParams, sFelder, Value)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Set
    End Property

    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerarbeitungsRegel.Objekt
        Static Dim szParams() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", szParams, sFelder)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    ReadOnly Property Liste As Object Implements IVerarbeitungsRegel.Liste
        Get
            Static Dim szParams() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef at this interface, so any value the helper leaves in it after the call reaches
    ''' the caller's variable, alongside the returned result.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVerarbeitungsRegel.FeldLesen
        Static Dim szParams() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", szParams, Feld, Where)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen take the same arguments and differ only in the operation name
    ''' they send.
    ''' </summary>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerarbeitungsRegel.FelderLesen
        Static Dim szParams() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", szParams, Felder, Where)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerarbeitungsRegel.RecordSetLesen
        Static Dim szParams() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", szParams, Felder, Where)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Property AbsolutePosition As Integer Implements IVerarbeitungsRegel.AbsolutePosition
        Get
            Static Dim szParams() As String = {}
            Try
                ' AbsolutePosition reads and writes an Integer on the remote side through
                ' get_/put_ operations.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static Dim szParams() As String = {"value"}
            Try
                ' The setter passes only the new Integer under the name "value", since this
                ' property has no index argument.
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", szParams, Value)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Set
    End Property

    ReadOnly Property EOF As Boolean Implements IVerarbeitungsRegel.EOF
        Get
            Static Dim szParams() As String = {}
            Try
                ' EOF is fetched from the remote side on every read, so a loop testing it costs
                ' one remote call per test.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    ReadOnly Property RowCount As Integer Implements IVerarbeitungsRegel.RowCount
        Get
            Static Dim szParams() As String = {}
            Try
                ' RowCount is likewise fetched on each read rather than cached here.
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", szParams)
            Catch Exc As PCSVBException
                Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
            End Try
        End Get
    End Property

    Function NummerZiehen() As Integer Implements IVerarbeitungsRegel.NummerZiehen
        Static Dim szParams() As String = {}
        Try
            ' NummerZiehen is a method, not a property, and returns an Integer from the remote
            ' side on each call.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Function

    Sub Edit() Implements IVerarbeitungsRegel.Edit
        Static Dim szParams() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVerarbeitungsRegel.AddNew
        Static Dim szParams() As String = {"nNummer"}
        Try
            ' nNummer is Optional; omitting it forwards Nothing, leaving the choice of number to
            ' the remote AddNew.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", szParams, nNummer)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub Update() Implements IVerarbeitungsRegel.Update
        Static Dim szParams() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", szParams)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IVerarbeitungsRegel.Delete
        Static Dim szParams() As String = {"Nummer"}
        Try
            ' Delete forwards an optional Nummer the same way; Nothing is sent when none is given.
            ClntOrbHelper.prc_vv(CheckRef, "Delete", szParams, Nummer)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVerarbeitungsRegel.Move
        Static Dim szParams() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is passed as an Integer before the optional KennungLesen, so a negative or
            ' zero count reaches the remote Move unchanged.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", szParams, nZeilen, KennungLesen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVerarbeitungsRegel.MoveFirst
        Static Dim szParams() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape and send only
            ' KennungLesen, differing solely in the operation name.
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", szParams, KennungLesen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVerarbeitungsRegel.MoveLast
        Static Dim szParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", szParams, KennungLesen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVerarbeitungsRegel.MoveNext
        Static Dim szParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", szParams, KennungLesen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVerarbeitungsRegel.MovePrevious
        Static Dim szParams() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", szParams, KennungLesen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    Sub Requery(ByVal nZeilen As Integer) Implements IVerarbeitungsRegel.Requery
        Static Dim szParams() As String = {"nZeilen"}
        Try
            ' Requery forwards its required row count as an Integer with no optional flag.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", szParams, nZeilen)
        Catch Exc As PCSVBException
            Throw New COMException(Exc.p_description, &H800A0000 + Exc.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overrides that only delegate to the base so the inherited StringRef can satisfy the
    ''' IVerarbeitungsRegel member through Implements.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IVerarbeitungsRegel.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy is delegated to the base in the same way, so reading or setting it through the
    ''' interface acts on the inherited value.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IVerarbeitungsRegel.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property


#End Region

End Class
