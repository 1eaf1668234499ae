' Exposes a remote e-mail record object to COM and .NET callers by forwarding each member to
' ClntOrbHelper, passing the target reference returned by CheckRef(), a remote operation name, a
' static array of parameter names and the arguments in the same order. Any PCSVBException raised
' during a call is turned into a COMException whose HRESULT is &H800A0000 plus the exception
' number. Property getters and setters forward to remote names prefixed "get_" and "put_". Private
' IEMail_ members route interface calls back to the public methods. The nested Record structure,
' with RecordLesen and RecordSchreiben, gives .NET callers a typed view of the ten fields that
' EMailLesen and EMailSchreiben exchange.
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None, COM clients see no class interface, only implemented interfaces,
''' with IEMail as the default. Public members that do not implement IEMail themselves are reached
''' from COM only through the private IEMail_ wrappers further down. The Guid and ProgId fix the
''' registered COM identity, so changing them breaks clients that are already registered against
''' these values.
''' </summary>
<ComVisible(True)> _
<Guid("9F7855C5-4240-54A6-9F73-68B958D836B7")> _
<ProgId("PriteRia.EMail")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IEMail))> _
Public NotInheritable Class EMail
    Inherits IXRORIOObject
    Implements IEMail

    ''' <summary>
    ''' Remote type identifier that getId returns. It is kept as a constant so every instance
    ''' reports the same identifier.
    ''' </summary>
    Private Const sTypeId = "IDL:IXRORIO/EMail:1.0"
    ''' <summary>
    ''' Name reported by the ClassName override. It is held separately from the type identifier.
    ''' </summary>
    Private Const _sClassName = "EMail"

''' <summary>
''' Returns the IDL type identifier, not the class name. Callers that need the short name go through
''' ClassName.
''' </summary>
Public Overrides Function getId() As String
    getId = sTypeId ' IDL-ID
End Function
Protected Overrides ReadOnly Property ClassName() As String
Get
    ClassName = _sClassName
End Get
End Property


'Interface EMail  
Public Function Export(Optional ByVal isStruktur As System.Object = Nothing) As System.Object
    ' A Static local in an instance method is created once per instance and reused on later calls,
    ' so the names array is not rebuilt each time. Its entries must stay in the same order as the
    ' arguments passed to the helper.
    Static aryParam As String() = {"isStruktur"}
    Try
        ' The error mapping puts ex.number in the low bits of the HRESULT. For example, number 13
        ' produces &H800A000D, and the description travels in the exception message.
        Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", aryParam, isStruktur)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Sub Import(ByVal vVorgabe As System.Object, Optional ByVal vDummy As System.Object = Nothing)
    Static aryParam As String() = {"vVorgabe", "vDummy"}
    Try
        ' The remote operation name sent here is "_Import", with a leading underscore. The public
        ' method is named Import, so a search for the remote name must use the underscore form.
        Call ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", aryParam, vVorgabe, vDummy)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Function ObjektLeseFelder() As System.Object
    ' The array is empty because the remote call takes no arguments. The helper still receives an
    ' array, never Nothing.
    Static aryParam As String() = {}
    Try
        ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Function ObjektSchreibFelder() As System.Object
    Static aryParam As String() = {}
    Try
        ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Function ObjektIdentifikationsFelder() As System.Object
    Static aryParam As String() = {}
    Try
        ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
''' <summary>
''' All ten parameters are ByRef, so the remote call can hand values back through them. RecordLesen
''' relies on this by passing array elements and reading them after the call. The order of the names
''' in aryParam matches the argument order.
''' </summary>
Public Sub EMailLesen(Optional ByRef Nummer As System.Object = Nothing, Optional ByRef Status As System.Object = Nothing, Optional ByRef Absender As System.Object = Nothing, Optional ByRef Empfänger As System.Object = Nothing, Optional ByRef Kopie As System.Object = Nothing, Optional ByRef BlindKopie As System.Object = Nothing, Optional ByRef Thema As System.Object = Nothing, Optional ByRef Inhalt As System.Object = Nothing, Optional ByRef Eigentümer As System.Object = Nothing, Optional ByRef Bereitstellung As System.Object = Nothing) Implements IEMail.EMailLesen
    Static aryParam As String() = {"Nummer", "Status", "Absender", "Empfänger", "Kopie", "BlindKopie", "Thema", "Inhalt", "Eigentümer", "Bereitstellung"}
    Try
        Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrv(CheckRef(), "EMailLesen", aryParam, Nummer, Status, Absender, Empfänger, Kopie, BlindKopie, Thema, Inhalt, Eigentümer, Bereitstellung)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
''' <summary>
''' Only Nummer is ByRef, so the remote side can return a number through it, while the other nine
''' values are sent one way. RecordSchreiben reads that returned number back from its array element.
''' </summary>
Public Sub EMailSchreiben(Optional ByRef Nummer As System.Object = Nothing, Optional ByVal Status As System.Object = Nothing, Optional ByVal Absender As System.Object = Nothing, Optional ByVal Empfänger As System.Object = Nothing, Optional ByVal Kopie As System.Object = Nothing, Optional ByVal BlindKopie As System.Object = Nothing, Optional ByVal Thema As System.Object = Nothing, Optional ByVal Inhalt As System.Object = Nothing, Optional ByVal Eigentümer As System.Object = Nothing, Optional ByVal Bereitstellung As System.Object = Nothing) Implements IEMail.EMailSchreiben
    Static aryParam As String() = {"Nummer", "Status", "Absender", "Empfänger", "Kopie", "BlindKopie", "Thema", "Inhalt", "Eigentümer", "Bereitstellung"}
    Try
        Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvv(CheckRef(), "EMailSchreiben", aryParam, Nummer, Status, Absender, Empfänger, Kopie, BlindKopie, Thema, Inhalt, Eigentümer, Bereitstellung)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public ReadOnly Property Nummer() As Integer
Get
    ' Getters name their empty array vbLeseArr instead of aryParam. It plays the same part,
    ' listing no parameter names because none are sent.
    Static vbLeseArr As String() = {}
    Try
        ' The remote value is returned as Integer, unlike most members here, which return Object.
        Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
''' <summary>
''' This is the class's default property, so Me(name) and obj(name) both resolve here. The getter
''' sends only sFeldName, while the setter sends both the name and the new value.
''' </summary>
Default Public Property Feld(ByVal sFeldName As String) As System.Object
Get
    Static aryParam As String() = {"sFeldName"}
    Try
        Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", aryParam, sFeldName)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
Set(ByVal value As System.Object)
    Static aryParam As String() = {"sFeldName", "value"}
    Try
        ' The setter's names array lists "value" after "sFeldName" to match the argument order in
        ' this call.
        Call ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", aryParam, sFeldName, value)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Set 
End Property
Public ReadOnly Property ObjektKennung() As System.Object
Get
    Static vbLeseArr As String() = {}
    Try
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
Public ReadOnly Property ObjektEintrag() As String
Get
    Static vbLeseArr As String() = {}
    Try
        ' This is the only member that returns String, so callers get typed text instead of an
        ' Object.
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
Public ReadOnly Property ObjektKriterien() As System.Object
Get
    Static vbLeseArr As String() = {}
    Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
Public Function RecordSetAusgabe(Optional ByVal sFelder As System.Object = Nothing) As System.Object
    Static aryParam As String() = {"sFelder"}
    Try
        RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", aryParam, sFelder)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Sub OpenObject(ByVal sSessionId As String)
    Static aryParam As String() = {"sSessionId"}
    Try
        Call ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", aryParam, sSessionId)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub CloseObject()
    Static aryParam As String() = {}
    Try
        Call ClntOrbHelper.prc_(CheckRef(), "CloseObject", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub OpenRecordSet(Optional ByVal sWhere As System.Object = Nothing, Optional ByVal sSortedBy As System.Object = Nothing, Optional ByVal bNoReadFirst As System.Object = Nothing)
    Static aryParam As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
        ' The three optional arguments default to Nothing and are forwarded even when omitted.
        ' Whatever the remote side does with an absent filter, sort or flag is decided there.
        Call ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", aryParam, sWhere, sSortedBy, bNoReadFirst)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub CloseRecordSet()
    Static aryParam As String() = {}
    Try
        Call ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
''' <summary>
''' The parameterised property forwards sFelder on both get and put. The setter sends sFelder first
''' and the value second.
''' </summary>
Public Property RecordSet(ByVal sFelder As System.Object) As System.Object
Get
    Static aryParam As String() = {"sFelder"}
    Try
        RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", aryParam, sFelder)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
Set(ByVal value As System.Object)
    Static aryParam As String() = {"sFelder", "value"}
    Try
        Call ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", aryParam, sFelder, value)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Set 
End Property
Public Function Objekt(Optional ByVal sFelder As System.Object = Nothing) As System.Object
    Static aryParam As String() = {"sFelder"}
    Try
        Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", aryParam, sFelder)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public ReadOnly Property Liste() As System.Object
Get
    Static vbLeseArr As String() = {}
    Try
        Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
''' <summary>
''' Feld is ByRef, so the remote call can overwrite the caller's string. Where is sent one way.
''' </summary>
Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As System.Object
    Static aryParam As String() = {"Feld", "Where"}
    Try
        FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", aryParam, Feld, Where)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Function FelderLesen(ByVal Felder As System.Object, ByVal Where As String) As System.Object
    Static aryParam As String() = {"Felder", "Where"}
    Try
        FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", aryParam, Felder, Where)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Function RecordSetLesen(ByVal Felder As System.Object, ByVal Where As String) As System.Object
    Static aryParam As String() = {"Felder", "Where"}
    Try
        RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", aryParam, Felder, Where)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
''' <summary>
''' This is the only read-write Integer property. Its setter sends the position under the parameter
''' name "value".
''' </summary>
Public Property AbsolutePosition() As Integer
Get
    Static vbLeseArr As String() = {}
    Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
Set(ByVal value As Integer)
    Static aryParam As String() = {"value"}
    Try
        Call ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", aryParam, value)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Set 
End Property
Public ReadOnly Property EOF() As Boolean
Get
    Static vbLeseArr As String() = {}
    Try
        ' Returns a Boolean.
        EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
Public ReadOnly Property RowCount() As Integer
Get
    Static vbLeseArr As String() = {}
    Try
        RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", vbLeseArr)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Get 
End Property
''' <summary>
''' The result is returned as Integer. Nothing on the client side checks or caches the number it
''' gives back.
''' </summary>
Public Function NummerZiehen() As Integer
    Static aryParam As String() = {}
    Try
        NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Function 
Public Sub Edit()
    Static aryParam As String() = {}
    Try
        Call ClntOrbHelper.prc_(CheckRef(), "Edit", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub AddNew(Optional ByVal nNummer As System.Object = Nothing)
    Static aryParam As String() = {"nNummer"}
    Try
        ' When nNummer is omitted, Nothing is forwarded, and the remote side decides how to treat
        ' it.
        Call ClntOrbHelper.prc_vv(CheckRef(), "AddNew", aryParam, nNummer)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub Update()
    Static aryParam As String() = {}
    Try
        Call ClntOrbHelper.prc_(CheckRef(), "Update", aryParam)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub Delete(Optional ByVal Nummer As System.Object = Nothing)
    Static aryParam As String() = {"Nummer"}
    Try
        Call ClntOrbHelper.prc_vv(CheckRef(), "Delete", aryParam, Nummer)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As System.Object = Nothing)
    Static aryParam As String() = {"nZeilen", "KennungLesen"}
    Try
        ' nZeilen is an Integer row offset. The optional KennungLesen argument is forwarded the
        ' same way as in the other Move methods.
        Call ClntOrbHelper.prc_vlvv(CheckRef(), "Move", aryParam, nZeilen, KennungLesen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub MoveFirst(Optional ByVal KennungLesen As System.Object = Nothing)
    Static aryParam As String() = {"KennungLesen"}
    Try
        Call ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", aryParam, KennungLesen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub MoveLast(Optional ByVal KennungLesen As System.Object = Nothing)
    Static aryParam As String() = {"KennungLesen"}
    Try
        Call ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", aryParam, KennungLesen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub MoveNext(Optional ByVal KennungLesen As System.Object = Nothing)
    Static aryParam As String() = {"KennungLesen"}
    Try
        Call ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", aryParam, KennungLesen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub MovePrevious(Optional ByVal KennungLesen As System.Object = Nothing)
    Static aryParam As String() = {"KennungLesen"}
    Try
        Call ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", aryParam, KennungLesen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 
Public Sub Requery(ByVal nZeilen As Integer)
    Static aryParam As String() = {"nZeilen"}
    Try
        ' Requery takes the same Integer parameter name as Move, but it is the only argument it
        ' sends.
        Call ClntOrbHelper.prc_vl(CheckRef(), "Requery", aryParam, nZeilen)
    Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
End Sub 

''' <summary>
''' Both accessors only pass through to the base class, so behaviour stays the base's. The override
''' is the member that IEMail_StringRef reads and writes.
''' </summary>
Public Overrides Property StringRef() As String
    Get
        Return MyBase.StringRef
    End Get
    Set(value As String)
        MyBase.StringRef = value
    End Set
End Property

''' <summary>
''' Same pass-through to the base as StringRef. IEMail_NoDestroy routes through it.
''' </summary>
Public Overrides Property NoDestroy() As Boolean
    Get
        Return MyBase.NoDestroy
    End Get
    Set(value As Boolean)
        MyBase.NoDestroy = value
    End Set
End Property

''' <summary>
''' The structure is not visible to COM, which is why RecordLesen and RecordSchreiben, whose
''' signatures use it, are hidden from COM as well.
''' </summary>
<Serializable()> _
<ComVisible(False)> _
Public Structure Record
'Record EMail
    Public Nummer As Integer 
    Public Status As String 
    Public Absender As String 
    Public Empfänger As String 
    Public Kopie As String 
    Public BlindKopie As String 
    Public Thema As String 
    Public Inhalt As String 
    Public Eigentümer As String 
    ''' <summary>
    ''' Bereitstellung is the only Date field. It is converted with Convert.ToDateTime when read.
    ''' </summary>
    Public Bereitstellung As Date 
End Structure
<ComVisible(False)> _
Public Function RecordLesen() As Record
    ' Dim felder(9) gives ten slots, indexed 0 to 9, one for each ByRef parameter of EMailLesen.
    Dim felder(9) As System.Object

    ' Array elements are passed ByRef directly, so values written by the remote call land in
    ' felder without any copying back.
    EMailLesen(felder(0), felder(1), felder(2), felder(3), felder(4), felder(5), felder(6), felder(7), felder(8), felder(9))

    ' Converting from Object follows Convert's rules. Nothing becomes 0, String.Empty, or
    ' DateTime.MinValue for the date. A non-numeric string in slot 0 throws FormatException. A
    ' Double 2.5 rounds to even and becomes 2.
    With RecordLesen
        .Nummer = Convert.ToInt32(felder(0))
        .Status = Convert.ToString(felder(1))
        .Absender = Convert.ToString(felder(2))
        .Empfänger = Convert.ToString(felder(3))
        .Kopie = Convert.ToString(felder(4))
        .BlindKopie = Convert.ToString(felder(5))
        .Thema = Convert.ToString(felder(6))
        .Inhalt = Convert.ToString(felder(7))
        .Eigentümer = Convert.ToString(felder(8))
        .Bereitstellung = Convert.ToDateTime(felder(9))
    End With
End Function
<ComVisible(False)> _
Public Function RecordSchreiben(ByVal recPar As Record) As Integer
    Dim felderPar(9) As System.Object
 
    ' Nummer is placed in the array instead of being passed as recPar.Nummer. recPar is a ByVal
    ' copy, so a value written back there would be lost, whereas the array slot keeps it.
    felderPar(0) = recPar.Nummer
    ' The other nine fields are passed straight from the record because their parameters are
    ' ByVal. The Date is boxed into the Object parameter.
    Call EMailSchreiben(felderPar(0), recPar.Status, recPar.Absender, recPar.Empfänger, recPar.Kopie, recPar.BlindKopie, recPar.Thema, recPar.Inhalt, recPar.Eigentümer, recPar.Bereitstellung)
' Returns the number as it stands after the remote call. If the remote side leaves it unchanged,
' the caller gets back the Nummer it supplied.
RecordSchreiben = Convert.ToInt32(felderPar(0))
End Function
''' <summary>
''' Each private IEMail_ member calls the public member of the same name. COM and interface calls
''' therefore take the same forwarding and error mapping as direct .NET calls.
''' </summary>
Private Function IEMail_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IEMail.Export
IEMail_Export = Export(isStruktur)
End Function
Private Sub IEMail_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IEMail.Import
Import(vVorgabe, vDummy)
End Sub
Private Function IEMail_ObjektLeseFelder() As Object Implements IEMail.ObjektLeseFelder
IEMail_ObjektLeseFelder = ObjektLeseFelder()
End Function
Private Function IEMail_ObjektSchreibFelder() As Object Implements IEMail.ObjektSchreibFelder
IEMail_ObjektSchreibFelder = ObjektSchreibFelder()
End Function
Private Function IEMail_ObjektIdentifikationsFelder() As Object Implements IEMail.ObjektIdentifikationsFelder
IEMail_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
End Function
Private ReadOnly Property IEMail_Nummer() As Integer Implements IEMail.Nummer
Get
IEMail_Nummer = Nummer
End Get
End Property
Private Property IEMail_Feld(ByVal sFeldName As String) As Object Implements IEMail.Feld
Get
' Me(sFeldName) goes through the default Feld property, so both accessors use the "get_Feld" and
' "put_Feld" remote calls.
IEMail_Feld = Me(sFeldName)
End Get
Set(value As Object)
Me(sFeldName) = value
End Set
End Property
Private ReadOnly Property IEMail_ObjektKennung() As Object Implements IEMail.ObjektKennung
Get
IEMail_ObjektKennung = ObjektKennung
End Get
End Property
Private ReadOnly Property IEMail_ObjektEintrag() As String Implements IEMail.ObjektEintrag
Get
IEMail_ObjektEintrag = ObjektEintrag
End Get
End Property
Private ReadOnly Property IEMail_ObjektKriterien() As Object Implements IEMail.ObjektKriterien
Get
IEMail_ObjektKriterien = ObjektKriterien
End Get
End Property
Private Function IEMail_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEMail.RecordSetAusgabe
IEMail_RecordSetAusgabe = RecordSetAusgabe(sFelder)
End Function
Private Sub IEMail_OpenObject(ByVal sSessionId As String) Implements IEMail.OpenObject
OpenObject(sSessionId)
End Sub
Private Sub IEMail_CloseObject() Implements IEMail.CloseObject
CloseObject()
End Sub
Private Sub IEMail_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IEMail.OpenRecordSet
OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
End Sub
Private Sub IEMail_CloseRecordSet() Implements IEMail.CloseRecordSet
CloseRecordSet()
End Sub
Private Property IEMail_RecordSet(ByVal sFelder As Object) As Object Implements IEMail.RecordSet
Get
IEMail_RecordSet = RecordSet(sFelder)
End Get
Set(value As Object)
' Assigning through the parameterised property calls its setter, which sends sFelder and the value
' to "put_RecordSet".
RecordSet(sFelder) = value
End Set
End Property
Private Function IEMail_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IEMail.Objekt
IEMail_Objekt = Objekt(sFelder)
End Function
Private ReadOnly Property IEMail_Liste() As Object Implements IEMail.Liste
Get
IEMail_Liste = Liste
End Get
End Property
Private Function IEMail_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IEMail.FeldLesen
' Feld is passed on ByRef, so a value written back by the remote call reaches the interface caller
' through both layers.
IEMail_FeldLesen = FeldLesen(Feld, Where)
End Function
Private Function IEMail_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEMail.FelderLesen
IEMail_FelderLesen = FelderLesen(Felder, Where)
End Function
Private Function IEMail_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEMail.RecordSetLesen
IEMail_RecordSetLesen = RecordSetLesen(Felder, Where)
End Function
Private Property IEMail_AbsolutePosition() As Integer Implements IEMail.AbsolutePosition
Get
IEMail_AbsolutePosition = AbsolutePosition
End Get
Set(value As Integer)
AbsolutePosition = value
End Set
End Property
Private ReadOnly Property IEMail_EOF() As Boolean Implements IEMail.EOF
Get
IEMail_EOF = EOF
End Get
End Property
Private ReadOnly Property IEMail_RowCount() As Integer Implements IEMail.RowCount
Get
IEMail_RowCount = RowCount
End Get
End Property
Private Function IEMail_NummerZiehen() As Integer Implements IEMail.NummerZiehen
IEMail_NummerZiehen = NummerZiehen()
End Function
Private Sub IEMail_Edit() Implements IEMail.Edit
Edit()
End Sub
Private Sub IEMail_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IEMail.AddNew
AddNew(nNummer)
End Sub
Private Sub IEMail_Update() Implements IEMail.Update
Update()
End Sub
Private Sub IEMail_Delete(Optional ByVal Nummer As Object = Nothing) Implements IEMail.Delete
Delete(Nummer)
End Sub
Private Sub IEMail_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IEMail.Move
Move(nZeilen, KennungLesen)
End Sub
Private Sub IEMail_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IEMail.MoveFirst
MoveFirst(KennungLesen)
End Sub
Private Sub IEMail_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IEMail.MoveLast
MoveLast(KennungLesen)
End Sub
Private Sub IEMail_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IEMail.MoveNext
MoveNext(KennungLesen)
End Sub
Private Sub IEMail_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IEMail.MovePrevious
MovePrevious(KennungLesen)
End Sub
Private Sub IEMail_Requery(ByVal nZeilen As Integer) Implements IEMail.Requery
Requery(nZeilen)
End Sub
Private Property IEMail_StringRef() As String Implements IEMail.StringRef
Get
' Reads through the overriding StringRef, which returns the base's value.
IEMail_StringRef = StringRef
End Get
Set(value As String)
StringRef = value
End Set
End Property
Private Property IEMail_NoDestroy() As Boolean Implements IEMail.NoDestroy
Get
IEMail_NoDestroy = NoDestroy
End Get
Set(value As Boolean)
' Writes through the NoDestroy override into the base class. This is the last member reachable
' through IEMail.
NoDestroy = value
End Set
End Property
End Class
