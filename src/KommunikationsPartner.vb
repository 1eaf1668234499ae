' Wraps a remote KommunikationsPartner object for COM and .NET callers. Each public member sends
' three things in one call on ClntOrbHelper: its operation name, a static list of argument names
' and the argument values. The call goes to the reference from CheckRef, and the member hands back
' whatever result comes back. Any PCSVBException from that call is rethrown as a COMException
' whose error number is shifted into an HRESULT, so every member reports failures the same way.
' The record-set members (OpenRecordSet, Move..., EOF, AbsolutePosition, Edit, AddNew, Update)
' only forward calls; this class keeps no field of its own for a cursor or current record.
' RecordLesen and RecordSchreiben at the end map the thirty loose parameters of
' KommunikationsPartnerLesen and KommunikationsPartnerSchreiben to and from a typed Record
' structure.
Option Explicit On
Option Strict On
Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic

''' <summary>
''' COM clients register and bind by the Guid and ProgId, so changing either breaks existing
''' registrations. ClassInterfaceType.None means COM sees only the implemented interfaces, with
''' IKommunikationsPartner as the default, so a public member without an Implements clause is not
''' reachable through COM.
''' </summary>
<Guid("7F34BBFE-DAD8-5AF0-8FFB-F4DC585889A2"), ComVisible(True), ProgIdAttribute("PriteRia.KommunikationsPartner"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKommunikationsPartner))>
Public NotInheritable Class KommunikationsPartner
    Inherits IXRORIOObject
    Implements IKommunikationsPartner

    ''' <summary>
    ''' CORBA-style repository ID in the form IDL:module/interface:version, handed out by the getId
    ''' override below in place of the base implementation.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/KommunikationsPartner:1.0"
    ''' <summary>
    ''' Returned by the ClassName override; kept as a constant so the name is fixed at compile time.
    ''' </summary>
    Const _sClassName As String = "KommunikationsPartner"

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Assigns to the property name instead of using Return; the result is the same constant either
    ''' way.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' isStruktur is forwarded unchanged and is sent as Nothing when omitted. The remote result
    ''' becomes the return value without any conversion here.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IKommunikationsPartner.Export
        Const methodeName As String = "Export"
        ' A Static local in an instance method is created once per instance on the first call and
        ' then reused, so the array is not rebuilt on every call. Its entries must match, one for
        ' one and in order, the values passed to the helper after it.
        Static vArgNames() As String = {"isStruktur"}
        Try
            ' CheckRef supplies the remote reference, and methodeName is the operation name handed
            ' to the helper; the result is returned as the Object the helper gives back.
            Export = ClntOrbHelper.fnv_vv(CheckRef, methodeName, vArgNames, isStruktur)
        Catch ex As PCSVBException
            ' Subtracting 2146828288 (hex 800A0000) turns a plain error number into a negative
            ' Int32 HRESULT: number 5 gives -2146828283, which is 0x800A0005. Every member below
            ' repeats this mapping, so a change to it has to be made in all of them.
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKommunikationsPartner.Import
        ' The operation name sent is "_Import", not the member name "Import", so editing this
        ' string changes which remote operation is requested.
        Const methodeName As String = "_Import"
        ' Both names are sent even when vDummy is omitted; it then goes out as Nothing.
        Static vArgNames() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, methodeName, vArgNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IKommunikationsPartner.ObjektLeseFelder
        Const methodeName As String = "ObjektLeseFelder"
        ' With no arguments the array is empty, but it still has to be passed, matching the zero
        ' values that follow CheckRef and the name. ObjektSchreibFelder and
        ' ObjektIdentifikationsFelder below follow the same form.
        Static vArgNames() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IKommunikationsPartner.ObjektSchreibFelder
        Const methodeName As String = "ObjektSchreibFelder"
        Static vArgNames() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IKommunikationsPartner.ObjektIdentifikationsFelder
        Const methodeName As String = "ObjektIdentifikationsFelder"
        Static vArgNames() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function


    ''' <summary>
    ''' Every one of the thirty parameters is ByRef and is handed ByRef to the helper, so values the
    ''' remote side returns can land in the caller's variables; RecordLesen depends on this. There
    ''' is no Implements clause, so under ClassInterfaceType.None this Sub is callable from .NET
    ''' code only, not through the COM interface.
    ''' </summary>
    Sub KommunikationsPartnerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Param301 As Object = Nothing, Optional ByRef ParamL4L5 As Object = Nothing, Optional ByRef Param302 As Object = Nothing, Optional ByRef ParamPKV As Object = Nothing, Optional ByRef Param3014 As Object = Nothing, Optional ByRef Param105 As Object = Nothing, Optional ByRef Param300 As Object = Nothing, Optional ByRef Param21 As Object = Nothing, Optional ByRef ParamDALE As Object = Nothing, Optional ByRef ParamQS As Object = Nothing, Optional ByRef ParamLDT As Object = Nothing, Optional ByRef Param295 As Object = Nothing, Optional ByRef ParamEDIKUR As Object = Nothing, Optional ByRef Param3014XML As Object = Nothing, Optional ByRef ParamASV As Object = Nothing, Optional ByRef ParamDICM As Object = Nothing, Optional ByRef DateiReferenzNummer As Object = Nothing, Optional ByRef NachrichtenFilter As Object = Nothing, Optional ByRef Abgrenzung As Object = Nothing, Optional ByRef Zertifikat As Object = Nothing, Optional ByRef IsICD10 As Object = Nothing, Optional ByRef IsAOK As Object = Nothing, Optional ByRef IsQuittung As Object = Nothing, Optional ByRef MitZeilenendeZeichen As Object = Nothing, Optional ByRef DiagnoseUC As Object = Nothing, Optional ByRef AlleDateienSenden As Object = Nothing, Optional ByRef EMailAdresse As Object = Nothing)
        Const methodeName As String = "KommunikationsPartnerLesen"
        ' Thirty names in the same order as the thirty parameters. Adding, removing or reordering
        ' a parameter needs the same change here, in the helper call, in the Record structure and
        ' in the index mapping of RecordLesen.
        Static vArgNames() As String = {"Nummer", "IK", "Typ", "Param301", "ParamL4L5", "Param302", "ParamPKV", "Param3014", "Param105", "Param300", "Param21", "ParamDALE", "ParamQS", "ParamLDT", "Param295", "ParamEDIKUR", "Param3014XML", "ParamASV", "ParamDICM", "DateiReferenzNummer", "NachrichtenFilter", "Abgrenzung", "Zertifikat", "IsICD10", "IsAOK", "IsQuittung", "MitZeilenendeZeichen", "DiagnoseUC", "AlleDateienSenden", "EMailAdresse"}
        Try
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, methodeName, vArgNames, Nummer, IK, Typ, Param301, ParamL4L5, Param302, ParamPKV, Param3014, Param105, Param300, Param21, ParamDALE, ParamQS, ParamLDT, Param295, ParamEDIKUR, Param3014XML, ParamASV, ParamDICM, DateiReferenzNummer, NachrichtenFilter, Abgrenzung, Zertifikat, IsICD10, IsAOK, IsQuittung, MitZeilenendeZeichen, DiagnoseUC, AlleDateienSenden, EMailAdresse)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef, so it alone can carry a value back to the caller, and RecordSchreiben
    ''' returns that value; every other parameter goes out by value. Like the Lesen sub, it has no
    ''' Implements clause and is not part of the COM interface.
    ''' </summary>
    Sub KommunikationsPartnerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal IK As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal Param301 As Object = Nothing, Optional ByVal ParamL4L5 As Object = Nothing, Optional ByVal Param302 As Object = Nothing, Optional ByVal ParamPKV As Object = Nothing, Optional ByVal Param3014 As Object = Nothing, Optional ByVal Param105 As Object = Nothing, Optional ByVal Param300 As Object = Nothing, Optional ByVal Param21 As Object = Nothing, Optional ByVal ParamDALE As Object = Nothing, Optional ByVal ParamQS As Object = Nothing, Optional ByVal ParamLDT As Object = Nothing, Optional ByVal Param295 As Object = Nothing, Optional ByVal ParamEDIKUR As Object = Nothing, Optional ByVal Param3014XML As Object = Nothing, Optional ByVal ParamASV As Object = Nothing, Optional ByVal ParamDICM As Object = Nothing, Optional ByVal DateiReferenzNummer As Object = Nothing, Optional ByVal NachrichtenFilter As Object = Nothing, Optional ByVal Abgrenzung As Object = Nothing, Optional ByVal Zertifikat As Object = Nothing, Optional ByVal IsICD10 As Object = Nothing, Optional ByVal IsAOK As Object = Nothing, Optional ByVal IsQuittung As Object = Nothing, Optional ByVal MitZeilenendeZeichen As Object = Nothing, Optional ByVal DiagnoseUC As Object = Nothing, Optional ByVal AlleDateienSenden As Object = Nothing, Optional ByVal EMailAdresse As Object = Nothing)
        Const methodeName As String = "KommunikationsPartnerSchreiben"
        ' Same names and order as in KommunikationsPartnerLesen, so one Record layout serves both
        ' directions.
        Static vArgNames() As String = {"Nummer", "IK", "Typ", "Param301", "ParamL4L5", "Param302", "ParamPKV", "Param3014", "Param105", "Param300", "Param21", "ParamDALE", "ParamQS", "ParamLDT", "Param295", "ParamEDIKUR", "Param3014XML", "ParamASV", "ParamDICM", "DateiReferenzNummer", "NachrichtenFilter", "Abgrenzung", "Zertifikat", "IsICD10", "IsAOK", "IsQuittung", "MitZeilenendeZeichen", "DiagnoseUC", "AlleDateienSenden", "EMailAdresse"}
        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, methodeName, vArgNames, Nummer, IK, Typ, Param301, ParamL4L5, Param302, ParamPKV, Param3014, Param105, Param300, Param21, ParamDALE, ParamQS, ParamLDT, Param295, ParamEDIKUR, Param3014XML, ParamASV, ParamDICM, DateiReferenzNummer, NachrichtenFilter, Abgrenzung, Zertifikat, IsICD10, IsAOK, IsQuittung, MitZeilenendeZeichen, DiagnoseUC, AlleDateienSenden, EMailAdresse)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Read-only and fetched with a remote call on every access, since nothing is cached in this
    ''' class; repeated reads each cost a round trip.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements IKommunikationsPartner.Nummer
        Get
            ' Property accessors send names prefixed with get_ or put_, while methods send their
            ' bare name.
            Const proprtName As String = "get_Nummer"
            Static vArgNames() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default makes obj(name) shorthand for Feld(name). The getter sends only sFeldName under
    ''' get_Feld, and the setter sends sFeldName and then the new value under put_Feld.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKommunikationsPartner.Feld
        Get
            Const proprtName As String = "get_Feld"
            Static vArgNames() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, proprtName, vArgNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get

        Set(ByVal value As Object)
            Const proprtName As String = "put_Feld"
            ' The index argument is listed before value because the setter sends them in that
            ' order.
            Static vArgNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, proprtName, vArgNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung As Object Implements IKommunikationsPartner.ObjektKennung
        Get
            Const proprtName As String = "get_ObjektKennung"
            Static vArgNames() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This property is typed String, unlike its Object-typed neighbours, so it uses the helper
    ''' form fns_, whose result is assigned straight to the String.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag As String Implements IKommunikationsPartner.ObjektEintrag
        Get
            Const proprtName As String = "get_ObjektEintrag"
            Static vArgNames() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien As Object Implements IKommunikationsPartner.ObjektKriterien
        Get
            Const proprtName As String = "get_ObjektKriterien"
            Static vArgNames() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and is sent as Nothing when omitted; the result comes back as an untyped
    ''' Object.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IKommunikationsPartner.RecordSetAusgabe
        Const methodeName As String = "RecordSetAusgabe"
        Static vArgNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, methodeName, vArgNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    ''' <summary>
    ''' sKennung is required and typed String, while sService and vParameter are optional Objects
    ''' sent as Nothing when left out; all three names are always sent.
    ''' </summary>
    Sub DauerauftragSofortStarten(ByVal sKennung As String, Optional sService As Object = Nothing, Optional vParameter As Object = Nothing) Implements IKommunikationsPartner.DauerauftragSofortStarten
        Const methodeName As String = "DauerauftragSofortStarten"
        Static vArgNames() As String = {"sKennung", "sService", "vParameter"}
        Try
            ClntOrbHelper.prc_vsvvvv(CheckRef, methodeName, vArgNames, sKennung, sService, vParameter)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' The session id is forwarded as is. Nothing here checks that OpenObject runs before other
    ''' calls or that CloseObject follows; any such order is up to the remote side.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKommunikationsPartner.OpenObject
        Const methodeName As String = "OpenObject"
        Static vArgNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, methodeName, vArgNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments; this class frees no local state on close because it keeps none.
    ''' </summary>
    Public Sub CloseObject() Implements IKommunikationsPartner.CloseObject
        Const methodeName As String = "CloseObject"
        Static vArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and go out as Nothing when omitted, so a call with none
    ''' still sends three names and three values.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IKommunikationsPartner.OpenRecordSet
        Const methodeName As String = "OpenRecordSet"
        Static vArgNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, methodeName, vArgNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Pairs with OpenRecordSet; like the other calls it only forwards and keeps no local flag for
    ''' an open set.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IKommunikationsPartner.CloseRecordSet
        Const methodeName As String = "CloseRecordSet"
        Static vArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Parameterised property: the getter sends sFelder under get_RecordSet, and the setter sends
    ''' sFelder followed by the new value under put_RecordSet.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IKommunikationsPartner.RecordSet
        Get
            Const proprtName As String = "get_RecordSet"
            Static vArgNames() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, proprtName, vArgNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get

        Set(ByVal value As Object)
            Const proprtName As String = "put_RecordSet"
            Static vArgNames() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, proprtName, vArgNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same forwarding form as RecordSetAusgabe, differing only in the operation name sent.
    ''' </summary>
    Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IKommunikationsPartner.Objekt
        Const methodeName As String = "Objekt"
        Static vArgNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, methodeName, vArgNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    ''' <summary>
    ''' No arguments; the whole result is whatever Object the remote call returns.
    ''' </summary>
    Public ReadOnly Property Liste As Object Implements IKommunikationsPartner.Liste
        Get
            Const proprtName As String = "get_Liste"
            Static vArgNames() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef and is handed on ByRef, so the helper can write a value back into the caller's
    ''' String variable; Where goes by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKommunikationsPartner.FeldLesen
        Const methodeName As String = "FeldLesen"
        Static vArgNames() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, methodeName, vArgNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen send identical argument lists and differ only in the
    ''' operation name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKommunikationsPartner.FelderLesen
        Const methodeName As String = "FelderLesen"
        Static vArgNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, methodeName, vArgNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKommunikationsPartner.RecordSetLesen
        Const methodeName As String = "RecordSetLesen"
        Static vArgNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, methodeName, vArgNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    ''' <summary>
    ''' Getter and setter are separate remote calls under get_AbsolutePosition and
    ''' put_AbsolutePosition; the setter sends the Integer as its single value.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements IKommunikationsPartner.AbsolutePosition
        Get
            Const proprtName As String = "get_AbsolutePosition"
            Static vArgNames() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get

        Set(ByVal value As Integer)
            Const proprtName As String = "put_AbsolutePosition"
            Static vArgNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, proprtName, vArgNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean result from the remote call; a loop that tests EOF before each MoveNext makes two
    ''' remote calls per row.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements IKommunikationsPartner.EOF
        Get
            Const proprtName As String = "get_EOF"
            Static vArgNames() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer count from the remote call, fetched fresh on each read.
    ''' </summary>
    Public ReadOnly Property RowCount As Integer Implements IKommunikationsPartner.RowCount
        Get
            Const proprtName As String = "get_RowCount"
            Static vArgNames() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, proprtName, vArgNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (ex.number - 2146828288))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer the remote call produces; nothing here stores it.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKommunikationsPartner.NummerZiehen
        Const methodeName As String = "NummerZiehen"
        Static vArgNames() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete are each a separate remote call, and this class does not
    ''' enforce any order among them.
    ''' </summary>
    Public Sub Edit() Implements IKommunikationsPartner.Edit
        Const methodeName As String = "Edit"
        Static vArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and goes out as Nothing when omitted.
    ''' </summary>
    Public Sub AddNew(Optional Nummer As Object = Nothing) Implements IKommunikationsPartner.AddNew
        Const methodeName As String = "AddNew"
        Static vArgNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    Public Sub Update() Implements IKommunikationsPartner.Update
        Const methodeName As String = "Update"
        Static vArgNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, methodeName, vArgNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' Same argument form as AddNew: an optional Nummer sent as Nothing when not given.
    ''' </summary>
    Public Sub Delete(Optional Nummer As Object = Nothing) Implements IKommunikationsPartner.Delete
        Const methodeName As String = "Delete"
        Static vArgNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is declared Int32, the same type as Integer, and is sent ahead of the optional
    ''' KennungLesen.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Int32, Optional KennungLesen As Object = Nothing) Implements IKommunikationsPartner.Move
        Const methodeName As String = "Move"
        Static vArgNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, methodeName, vArgNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious each send only KennungLesen, which is Nothing
    ''' when omitted.
    ''' </summary>
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IKommunikationsPartner.MoveFirst
        Const methodeName As String = "MoveFirst"
        Static vArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IKommunikationsPartner.MoveLast
        Const methodeName As String = "MoveLast"
        Static vArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IKommunikationsPartner.MoveNext
        Const methodeName As String = "MoveNext"
        Static vArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IKommunikationsPartner.MovePrevious
        Const methodeName As String = "MovePrevious"
        Static vArgNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, methodeName, vArgNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required here and is the only value sent.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKommunikationsPartner.Requery
        Const methodeName As String = "Requery"
        Static vArgNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, methodeName, vArgNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (ex.number - 2146828288))
        End Try
    End Sub

    ''' <summary>
    ''' This is overridden only to attach the Implements clause that puts StringRef on the COM
    ''' interface. Behaviour stays that of IXRORIOObject.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IKommunikationsPartner.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Pass-through to the base property, like StringRef, so NoDestroy appears on the COM interface
    ''' too.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IKommunikationsPartner.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

#Region "Helpers (nicht in com sichtbar)"

    ''' <summary>
    ''' Typed counterpart of the thirty Lesen and Schreiben parameters, in the same order. Nummer,
    ''' IK, Typ, the six flags and EMailAdresse have fixed types, and the rest stay Object and are
    ''' copied without conversion. It is serializable and hidden from COM.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
        Dim Nummer As Integer
        Dim IK As String
        Dim Typ As String
        Dim Param301 As Object
        Dim ParamL4L5 As Object
        Dim Param302 As Object
        Dim ParamPKV As Object
        Dim Param3014 As Object
        Dim Param105 As Object
        Dim Param300 As Object
        Dim Param21 As Object
        Dim ParamDALE As Object
        Dim ParamQS As Object
        Dim ParamLDT As Object
        Dim Param295 As Object
        Dim ParamEDIKUR As Object
        Dim Param3014XML As Object
        Dim ParamASV As Object
        Dim ParamDICM As Object
        Dim DateiReferenzNummer As Object
        Dim NachrichtenFilter As Object
        Dim Abgrenzung As Object
        Dim Zertifikat As Object
        ''' <summary>
        ''' The six Boolean fields are filled through Convert.ToBoolean in RecordLesen and boxed
        ''' again when RecordSchreiben sends them.
        ''' </summary>
        Dim IsICD10 As Boolean
        Dim IsAOK As Boolean
        Dim IsQuittung As Boolean
        Dim MitZeilenendeZeichen As Boolean
        Dim DiagnoseUC As Boolean
        Dim AlleDateienSenden As Boolean
        Dim EMailAdresse As String
    End Structure

    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Record is a structure, so ret starts with every field at its default until the
        ' assignments below fill it.
        Dim ret As New Record()

        ' i(29) declares thirty slots, indexes 0 to 29, one for each ByRef parameter. They start
        ' as Nothing, so a slot the call leaves untouched becomes 0 or False in the conversions
        ' below.
        Dim i(29) As Object
        ' Array elements are passed ByRef directly, so anything the call writes back lands in its
        ' slot. Index n holds parameter n+1; for example, i(0) is Nummer and i(29) is
        ' EMailAdresse.
        KommunikationsPartnerLesen(i(0), i(1), i(2), i(3), i(4), i(5), i(6), i(7), i(8), i(9), i(10), i(11), i(12), i(13), i(14), i(15), i(16), i(17), i(18), i(19), i(20), i(21), i(22), i(23), i(24), i(25), i(26), i(27), i(28), i(29))
        ' Convert.ToInt32 accepts numeric values and numeric strings. A value it cannot convert
        ' throws here, after the remote read has already finished.
        ret.Nummer = Convert.ToInt32(i(0))
        ret.IK = Convert.ToString(i(1))
        ret.Typ = Convert.ToString(i(2))
        ' Indexes 3 to 22 are copied unchanged into the Object fields; i(16), for example, is
        ' Param3014XML.
        ret.Param301 = i(3)
        ret.ParamL4L5 = i(4)
        ret.Param302 = i(5)
        ret.ParamPKV = i(6)
        ret.Param3014 = i(7)
        ret.Param105 = i(8)
        ret.Param300 = i(9)
        ret.Param21 = i(10)
        ret.ParamDALE = i(11)
        ret.ParamQS = i(12)
        ret.ParamLDT = i(13)
        ret.Param295 = i(14)
        ret.ParamEDIKUR = i(15)
        ret.Param3014XML = i(16)
        ret.ParamASV = i(17)
        ret.ParamDICM = i(18)
        ret.DateiReferenzNummer = i(19)
        ret.NachrichtenFilter = i(20)
        ret.Abgrenzung = i(21)
        ret.Zertifikat = i(22)
        ' Convert.ToBoolean(Nothing) gives False, and the string "True" converts, but a string
        ' such as "1" throws FormatException.
        ret.IsICD10 = Convert.ToBoolean(i(23))
        ret.IsAOK = Convert.ToBoolean(i(24))
        ret.IsQuittung = Convert.ToBoolean(i(25))
        ret.MitZeilenendeZeichen = Convert.ToBoolean(i(26))
        ret.DiagnoseUC = Convert.ToBoolean(i(27))
        ret.AlleDateienSenden = Convert.ToBoolean(i(28))
        ret.EMailAdresse = Convert.ToString(i(29))

        Return ret
    End Function

    ''' <summary>
    ''' Returns the number that the write leaves in Nummer, so the caller sees any number assigned
    ''' by the remote side.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r.Nummer is boxed into an Object local because the ByRef Object parameter needs a
        ' variable. If the call writes back a new number, it replaces this box; otherwise the
        ' result is r.Nummer unchanged, so 0 stays 0.
        Dim nummer As Object = r.Nummer
        KommunikationsPartnerSchreiben(nummer, r.IK, r.Typ, r.Param301, r.ParamL4L5, r.Param302, r.ParamPKV, r.Param3014, r.Param105, r.Param300, r.Param21, r.ParamDALE, r.ParamQS, r.ParamLDT, r.Param295, r.ParamEDIKUR, r.Param3014XML, r.ParamASV, r.ParamDICM, r.DateiReferenzNummer, r.NachrichtenFilter, r.Abgrenzung, r.Zertifikat, r.IsICD10, r.IsAOK, r.IsQuittung, r.MitZeilenendeZeichen, r.DiagnoseUC, r.AlleDateienSenden, r.EMailAdresse)
        ' Converts whatever came back in the ByRef slot; a value that is not numeric throws after
        ' the write has been sent.
        Return Convert.ToInt32(nummer)
    End Function

#End Region

End Class
