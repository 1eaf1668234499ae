' Exposes a COM-visible client object that forwards every interface member to a remote counterpart
' through ClntOrbHelper. Each call sends the base class's CheckRef, the remote member name, a
' parameter-name array and the arguments, and returns the helper's result unchanged. Property
' getters and setters go out under "get_" and "put_" names, while methods mostly keep their own
' names. A PCSVBException from the helper is rethrown as a COMException with a computed HRESULT.
' Two non-COM helpers, RecordLesen and RecordSchreiben, wrap the eleven-field read and write calls
' in a typed Record structure.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Imports PCSComUtils.Common
Imports PCSComUtils.PCSExc
Imports PCSComUtils.MetaData
Imports PCSComUtils.Common.BaseApplHelper

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface makes COM see IDateiReferenzNummern as
''' the default interface instead of a generated class interface. The Guid and ProgId are the
''' registration identity, so changing either breaks clients that create or look up the class by
''' them.
''' </summary>
<ClassInterface(ClassInterfaceType.None)>
<ComVisible(True)>
<Guid("E8302B9A-9CB1-50BF-A933-FF1F0C691BFB")>
<ProgId("PriteRia.DateiReferenzNummern")>
<ComDefaultInterface(GetType(IDateiReferenzNummern))>
Public NotInheritable Class DateiReferenzNummern
    Inherits PCSObject
    Implements IDateiReferenzNummern

    ''' <summary>
    ''' Returned as is by the getId override, so callers of PCSObject.getId get this identifier for
    ''' this class.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/DateiReferenzNummern:1.0"

    ''' <summary>
    ''' Backs the ClassName override, so PCSObject code that asks for the class name receives this
    ''' literal.
    ''' </summary>
    Const _sClassName As String = "DateiReferenzNummern"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' isStruktur defaults to Nothing when omitted, and that Nothing is forwarded as is, so the
    ''' remote side decides what an absent argument means.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiReferenzNummern.Export
        ' A Static local in an instance method is created once per instance and reused on later
        ' calls. Its names must stay in the same order as the arguments passed after it, because
        ' the two are sent together.
        Static FuncName() As String = {"isStruktur"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vv(CheckRef, "Export", FuncName, isStruktur)
        Catch ex As PCSVBException
            ' The HRESULT is the base &H800A0000 plus the exception's number, so number 5 gives
            ' &H800A0005. COM callers therefore see the error number in the low bits and the
            ' description as the message. Exceptions of other types are not caught here and pass
            ' through unchanged.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' The remote member name is "_Import", not "Import", so renaming either side breaks this call
    ''' even though the .NET method name matches the interface.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IDateiReferenzNummern.Import
        Static FuncName() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", FuncName, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' These parameterless calls send an empty name array, so the call carries only the remote
    ''' member name.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IDateiReferenzNummern.ObjektLeseFelder
        Static FuncName() As String = {}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IDateiReferenzNummern.ObjektSchreibFelder
        Static FuncName() As String = {}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IDateiReferenzNummern.ObjektIdentifikationsFelder
        Static FuncName() As String = {}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' All eleven parameters are ByRef, so values the remote call produces are written back into
    ''' the caller's variables. The method has no Implements clause, so it is not a member of
    ''' IDateiReferenzNummern.
    ''' </summary>
    Public Sub DateiReferenzNummerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef IKAbsender As Object = Nothing, Optional ByRef IKEmpfänger As Object = Nothing, Optional ByRef DateiReferenzNr As Object = Nothing, Optional ByRef SperrKennzeichen As Object = Nothing, Optional ByRef VersandEinheitsTypNr As Object = Nothing, Optional ByRef Test As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef UeberlaufReferenzNr As Object = Nothing, Optional ByRef UeberlaufDatum As Object = Nothing, Optional ByRef Dateiart As Object = Nothing)
        ' The order here has to match both the parameter list and the argument order in the helper
        ' call below.
        Static FuncName() As String = {"Nummer", "IKAbsender", "IKEmpfänger", "DateiReferenzNr", "SperrKennzeichen", "VersandEinheitsTypNr", "Test", "Vorsystem", "UeberlaufReferenzNr", "UeberlaufDatum", "Dateiart"}
        Try
            ' Because each parameter is Optional ByRef, a caller may omit any of them, and the
            ' helper then receives Nothing in that position.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef, "DateiReferenzNummerLesen", FuncName, Nummer, IKAbsender, IKEmpfänger, DateiReferenzNr, SperrKennzeichen, VersandEinheitsTypNr, Test, Vorsystem, UeberlaufReferenzNr, UeberlaufDatum, Dateiart)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef here, so the remote side can return a number to the caller through it.
    ''' All other fields are sent one way by value.
    ''' </summary>
    Public Sub DateiReferenzNummerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal IKAbsender As Object = Nothing, Optional ByVal IKEmpfänger As Object = Nothing, Optional ByVal DateiReferenzNr As Object = Nothing, Optional ByVal SperrKennzeichen As Object = Nothing, Optional ByVal VersandEinheitsTypNr As Object = Nothing, Optional ByVal Test As Object = Nothing, Optional ByVal Vorsystem As Object = Nothing, Optional ByVal UeberlaufReferenzNr As Object = Nothing, Optional ByVal UeberlaufDatum As Object = Nothing, Optional ByVal Dateiart As Object = Nothing)
        Static FuncName() As String = {"Nummer", "IKAbsender", "IKEmpfänger", "DateiReferenzNr", "SperrKennzeichen", "VersandEinheitsTypNr", "Test", "Vorsystem", "UeberlaufReferenzNr", "UeberlaufDatum", "Dateiart"}
        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvv(CheckRef, "DateiReferenzNummerSchreiben", FuncName, Nummer, IKAbsender, IKEmpfänger, DateiReferenzNr, SperrKennzeichen, VersandEinheitsTypNr, Test, Vorsystem, UeberlaufReferenzNr, UeberlaufDatum, Dateiart)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The Integer result comes straight from the helper's return under the remote name
    ''' "get_Nummer".
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IDateiReferenzNummern.Nummer
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Integer
            Try
                vReturnVal = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    ''' <summary>
    ''' As the Default property, obj("Name") reads or writes a single field by name. Reads go to
    ''' "get_Feld" and writes to "put_Feld".
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiReferenzNummern.Feld
        Get
            Static PropName() As String = {"sFeldName"}
            Dim vReturnVal As Object
            Try
                vReturnVal = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", PropName, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
        Set(ByVal Value As Object)
            Static PropName() As String = {"sFeldName", "value"}
            Try
                ' The field name and the new value are sent in the same order as PropName lists
                ' "sFeldName" and "value".
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", PropName, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only remote getters. Only
    ''' ObjektEintrag is typed as String, and the other two pass through as Object.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IDateiReferenzNummern.ObjektKennung
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Object
            Try
                vReturnVal = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements IDateiReferenzNummern.ObjektEintrag
        Get
            Static PropName() As String = {}
            Dim vReturnVal As String
            Try
                vReturnVal = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IDateiReferenzNummern.ObjektKriterien
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Object
            Try
                vReturnVal = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional. An omitted argument arrives remotely as Nothing, and the remote side
    ''' decides which fields that covers.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiReferenzNummern.RecordSetAusgabe
        Static FuncName() As String = {"sFelder"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", FuncName, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' The session id string is the only data sent. Any later calls that depend on an open object
    ''' rely on this forwarding having succeeded.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiReferenzNummern.OpenObject
        Static FuncName() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", FuncName, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the remote name, with no arguments, so any state to release is held on the remote
    ''' side.
    ''' </summary>
    Public Sub CloseObject() Implements IDateiReferenzNummern.CloseObject
        Static FuncName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three filters are optional Objects, so any left out are sent as Nothing rather than as
    ''' empty strings or False.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiReferenzNummern.OpenRecordSet
        Static FuncName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", FuncName, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IDateiReferenzNummern.CloseRecordSet
        Static FuncName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The indexed RecordSet property is exposed as a set_/get_ method pair. Its remote names are
    ''' "put_RecordSet" and "get_RecordSet", with sFelder sent ahead of the value.
    ''' </summary>
    Public Sub set_RecordSet(ByVal sFelder As Object, ByVal Value As Object) Implements IDateiReferenzNummern.set_RecordSet
        Static PropName() As String = {"sFelder", "value"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", PropName, sFelder, Value)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Function get_RecordSet(ByVal sFelder As Object) As Object Implements IDateiReferenzNummern.get_RecordSet
        Static PropName() As String = {"sFelder"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", PropName, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' Objekt takes the same optional sFelder argument as RecordSetAusgabe but goes to a different
    ''' remote member.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiReferenzNummern.Objekt
        Static FuncName() As String = {"sFelder"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", FuncName, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' Read-only getter forwarded as "get_Liste", with no arguments.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IDateiReferenzNummern.Liste
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Object
            Try
                vReturnVal = ClntOrbHelper.fnv_(CheckRef, "get_Liste", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the remote call can replace the caller's field name. Where is sent
    ''' by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiReferenzNummern.FeldLesen
        Static FuncName() As String = {"Feld", "Where"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", FuncName, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen share one signature and helper call shape. Only the remote
    ''' member name distinguishes them, so a change to one does not carry over to the other.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiReferenzNummern.FelderLesen
        Static FuncName() As String = {"Felder", "Where"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", FuncName, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiReferenzNummern.RecordSetLesen
        Static FuncName() As String = {"Felder", "Where"}
        Dim vReturnVal As Object
        Try
            vReturnVal = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", FuncName, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' The getter reads and the setter writes the position through "get_AbsolutePosition" and
    ''' "put_AbsolutePosition". The setter's PropName holds only "value".
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IDateiReferenzNummern.AbsolutePosition
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Integer
            Try
                vReturnVal = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
        Set(ByVal Value As Integer)
            Static PropName() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", PropName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Boolean is returned straight from the remote "get_EOF" call. Nothing is cached here, so
    ''' each read makes a fresh remote call.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IDateiReferenzNummern.EOF
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Boolean
            Try
                vReturnVal = ClntOrbHelper.fnb_(CheckRef, "get_EOF", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    ''' <summary>
    ''' Like EOF, RowCount is fetched fresh on every read, so it reflects the remote state at that
    ''' moment.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IDateiReferenzNummern.RowCount
        Get
            Static PropName() As String = {}
            Dim vReturnVal As Integer
            Try
                vReturnVal = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", PropName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Return vReturnVal
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer produced remotely by "NummerZiehen". No argument is sent.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IDateiReferenzNummern.NummerZiehen
        Static FuncName() As String = {}
        Dim vReturnVal As Integer
        Try
            vReturnVal = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return vReturnVal
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete forward only their own names and optional arguments.
    ''' Whatever order they must be called in is checked on the remote side, not here.
    ''' </summary>
    Public Sub Edit() Implements IDateiReferenzNummern.Edit
        Static FuncName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional, so AddNew without an argument sends Nothing.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDateiReferenzNummern.AddNew
        Static FuncName() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", FuncName, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub Update() Implements IDateiReferenzNummern.Update
        Static FuncName() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", FuncName)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional here too. An omitted value reaches the remote Delete as Nothing.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiReferenzNummern.Delete
        Static FuncName() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "Delete", FuncName, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer while KennungLesen stays an optional Object, and they go out in
    ''' that order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiReferenzNummern.Move
        Static FuncName() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", FuncName, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the remote name. Each forwards
    ''' the optional KennungLesen as its single argument.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiReferenzNummern.MoveFirst
        Static FuncName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", FuncName, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiReferenzNummern.MoveLast
        Static FuncName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", FuncName, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiReferenzNummern.MoveNext
        Static FuncName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", FuncName, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiReferenzNummern.MovePrevious
        Static FuncName() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", FuncName, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' These overrides only delegate to PCSObject so that StringRef and NoDestroy can carry
    ''' Implements clauses. Any behaviour comes from the base class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IDateiReferenzNummern.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    Public Overrides Property NoDestroy() As Boolean Implements IDateiReferenzNummern.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards the row count as an Integer under "Requery".
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiReferenzNummern.Requery
        Static FuncName() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", FuncName, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Hidden from COM, so only .NET callers can use this typed wrapper.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' vParam(10) declares eleven slots, 0 to 10, one for each ByRef parameter of
        ' DateiReferenzNummerLesen.
        Dim vParam(10) As Object
        ' Each array element is passed ByRef, so after the call the slots hold whatever the remote
        ' read wrote into them.
        DateiReferenzNummerLesen(vParam(0), vParam(1), vParam(2), vParam(3), vParam(4), vParam(5), vParam(6), vParam(7), vParam(8), vParam(9), vParam(10))
        ' The Convert calls map a missing (Nothing) value to 0, an empty string, False or
        ' DateTime.MinValue. They throw if a value cannot be converted, for example a non-numeric
        ' string for an Int32 field.
        Dim r As New Record With {
            .Nummer = Convert.ToInt32(vParam(0)),
            .IKAbsender = Convert.ToString(vParam(1)),
            .IKEmpfänger = Convert.ToString(vParam(2)),
            .DateiReferenzNr = Convert.ToInt32(vParam(3)),
            .SperrKennzeichen = Convert.ToBoolean(vParam(4)),
            .VersandEinheitsTypNr = Convert.ToInt32(vParam(5)),
            .Test = Convert.ToBoolean(vParam(6)),
            .Vorsystem = Convert.ToInt32(vParam(7)),
            .UeberlaufReferenzNr = Convert.ToInt32(vParam(8)),
            .UeberlaufDatum = Convert.ToDateTime(vParam(9)),
            .Dateiart = Convert.ToString(vParam(10))
        }
        Return r
    End Function

    <ComVisible(False)>
    Public Function RecordSchreiben(r As Record) As Integer
        ' Nummer is boxed into an Object local because the write call takes it ByRef as Object.
        ' This lets the remote side hand back a number.
        Dim vKey As Object = r.Nummer
        ' The field order must match DateiReferenzNummerSchreiben's parameter list, because the
        ' arguments are positional.
        DateiReferenzNummerSchreiben(vKey, r.IKAbsender, r.IKEmpfänger, r.DateiReferenzNr, r.SperrKennzeichen, r.VersandEinheitsTypNr, r.Test, r.Vorsystem, r.UeberlaufReferenzNr, r.UeberlaufDatum, r.Dateiart)
        ' Returns the possibly updated number from vKey. If the remote side left it untouched,
        ' this is the record's own Nummer.
        Return Convert.ToInt32(vKey)
    End Function

    ''' <summary>
    ''' A plain value structure holding the eleven fields, in the same order and meaning as the
    ''' parameters of DateiReferenzNummerLesen and DateiReferenzNummerSchreiben.
    ''' </summary>
    <Serializable, ComVisible(False)>
    Public Structure Record
        Public Nummer As Integer
        Public IKAbsender As String
        Public IKEmpfänger As String
        Public DateiReferenzNr As Integer
        Public SperrKennzeichen As Boolean
        Public VersandEinheitsTypNr As Integer
        Public Test As Boolean
        Public Vorsystem As Integer
        Public UeberlaufReferenzNr As Integer
        ''' <summary>
        ''' When the read returns no date, RecordLesen stores DateTime.MinValue here.
        ''' </summary>
        Public UeberlaufDatum As Date
        Public Dateiart As String
    End Structure

End Class
