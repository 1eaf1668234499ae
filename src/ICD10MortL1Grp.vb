' Acts as a COM-exposed client object whose interface members keep no data of their own. Apart
' from StringRef and NoDestroy, which defer to PCSObject, each member of IICD10MortL1Grp
' implemented here forwards the call to a ClntOrbHelper routine. It passes CheckRef, an operation
' name string, a static array naming the parameters, and then the argument values, and returns
' whatever the routine yields. A PCSVBException raised by any forwarded call is rethrown as a
' COMException carrying the exception's description and a code derived from its number. The nested
' Record structure and its RecordLesen/RecordSchreiben helpers give .NET callers a three-field
' view of the group read and write operations, and are hidden from COM.
Option Explicit On
Option Strict On
Imports System
''' <summary>
''' ClassInterface None together with ComDefaultInterface means COM clients reach the object only
''' through IICD10MortL1Grp. Members not listed in that interface are not exposed to them as a class
''' interface.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("31F167AC-D2E7-5DCB-8D7C-E8D452636531")> _
<System.Runtime.InteropServices.ProgId("PriteRia.ICD10MortL1Grp")> _
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IICD10MortL1Grp))> _
Public NotInheritable Class ICD10MortL1Grp
    Inherits PCSObject
    Implements IICD10MortL1Grp

    ''' <summary>
    ''' Type identifier returned by getId. Being a constant, it is the same for every instance
    ''' regardless of which record the object points at.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/ICD10MortL1Grp:1.0"
    ''' <summary>
    ''' Handed to PCSObject through the protected ClassName override rather than stored in a field.
    ''' </summary>
    Private Const _sClassName As String = "ICD10MortL1Grp"

    ''' <summary>
    ''' Only chains to the PCSObject constructor; nothing else is initialised in this class.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Overrides the base getId so callers asking any PCSObject for its id receive this class's
    ''' type string.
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
    ''' isStruktur is passed on untouched, so an omitted argument reaches the helper as Nothing. The
    ''' helper's Object result is returned as is.
    ''' </summary>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10MortL1Grp.Export
        Const PROCNAME As String = "Export"
        ' Static makes the name array be built once and then reused on later calls instead of
        ' being rebuilt each time. Its entries line up in order with the argument values passed
        ' after it.
        Static sParamName() As String = {"isStruktur"}

        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, sParamName, isStruktur)
        Catch exp As PCSVBException
            ' The COM error code is the base constant plus the PCSVBException number: a number of
            ' 5 gives -2146828288 + 5 = -2146828283, with p_description as the message. Every
            ' catch block below repeats this mapping, so a change here must be copied to each of
            ' them to keep error codes consistent.
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL1Grp.Import
        ' The name sent is "_Import" with a leading underscore, not the member name Import.
        ' Renaming the Sub does not change what the helper receives, while editing this string
        ' does.
        Const PROCNAME As String = "_Import"
        ' vDummy is listed and forwarded like a real argument, so the helper always gets two names
        ' and two values even when the caller omits it.
        Static sParamName() As String = {"vVorgabe", "vDummy"}

        Try
            Call ClntOrbHelper.prc_vvvv(CheckRef, PROCNAME, sParamName, vVorgabe, vDummy)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    Function ObjektLeseFelder() As Object Implements IICD10MortL1Grp.ObjektLeseFelder
        Const PROCNAME As String = "ObjektLeseFelder"
        ' An upper bound of -1 yields a zero-length array. Parameterless members therefore still
        ' hand the helper a non-null, empty name list.
        Static sParamName(-1) As String

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder: no arguments, an empty name list, and the helper's Object
    ''' result returned unchanged.
    ''' </summary>
    Function ObjektSchreibFelder() As Object Implements IICD10MortL1Grp.ObjektSchreibFelder
        Const PROCNAME As String = "ObjektSchreibFelder"
        Static sParamName(-1) As String

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    Function ObjektIdentifikationsFelder() As Object Implements IICD10MortL1Grp.ObjektIdentifikationsFelder
        Const PROCNAME As String = "ObjektIdentifikationsFelder"
        Static sParamName(-1) As String

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' All three arguments are ByRef, so values the helper writes into them reach the caller's
    ''' variables. RecordLesen depends on this to fill its array.
    ''' </summary>
    Sub ICD10_MortalitätsListe_1_GruppenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL1GrpCode As Object = Nothing, Optional ByRef MortL1GrpTi As Object = Nothing) Implements IICD10MortL1Grp.ICD10_MortalitätsListe_1_GruppenLesen
        ' The name sent uses the ASCII spelling "Mortalitaets" while the member name contains an
        ' umlaut. A search or rename based on one spelling will not find the other.
        Const PROCNAME As String = "ICD10_MortalitaetsListe_1_GruppenLesen"
        Static sParamName() As String = {"Nummer", "MortL1GrpCode", "MortL1GrpTi"}

        Try
            Call ClntOrbHelper.prc_rvrvrv(CheckRef, PROCNAME, sParamName, Nummer, MortL1GrpCode, MortL1GrpTi)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef here; code and title are ByVal. A value written back by the helper can
    ''' therefore only reach the caller through Nummer.
    ''' </summary>
    Sub ICD10_MortalitätsListe_1_GruppenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL1GrpCode As Object = Nothing, Optional ByVal MortL1GrpTi As Object = Nothing) Implements IICD10MortL1Grp.ICD10_MortalitätsListe_1_GruppenSchreiben
        Const PROCNAME As String = "ICD10_MortalitaetsListe_1_GruppenSchreiben"
        Static sParamName() As String = {"Nummer", "MortL1GrpCode", "MortL1GrpTi"}

        Try
            Call ClntOrbHelper.prc_rvvvvv(CheckRef, PROCNAME, sParamName, Nummer, MortL1GrpCode, MortL1GrpTi)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Accessors send their own names prefixed with get_ or put_, so reading and writing one
    ''' property are two separately named operations for the helper.
    ''' </summary>
    ReadOnly Property Nummer As Integer Implements IICD10MortL1Grp.Nummer
        Get
            Const PROPNAME As String = "get_Nummer"
            Static sParamName(-1) As String

            Try
                ' Under Option Strict On the helper's result is assigned straight to the Integer
                ' property value, with no conversion written here.
                Nummer = ClntOrbHelper.fnl_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default lets VB callers write obj("Name") as shorthand for obj.Feld("Name"). Getter and
    ''' setter forward the same sFeldName.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object Implements IICD10MortL1Grp.Feld
        Get
            Const PROPNAME As String = "get_Feld"
            Static sParamName() As String = {"sFeldName"}

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, PROPNAME, sParamName, sFeldName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Const PROPNAME As String = "put_Feld"
            ' The setter lists "value" after sFeldName, matching the order of the two arguments it
            ' hands to prc_vsvv.
            Static sParamName() As String = {"sFeldName", "value"}

            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef, PROPNAME, sParamName, sFeldName, Value)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returned as Object, so whatever shape the helper produces passes through unconverted.
    ''' </summary>
    ReadOnly Property ObjektKennung() As Object Implements IICD10MortL1Grp.ObjektKennung
        Get
            Const PROPNAME As String = "get_ObjektKennung"
            Static sParamName(-1) As String

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike most getters here this one is typed String and uses fns_, so the helper's result is
    ''' returned as a String.
    ''' </summary>
    ReadOnly Property ObjektEintrag() As String Implements IICD10MortL1Grp.ObjektEintrag
        Get
            Const PROPNAME As String = "get_ObjektEintrag"
            Static sParamName(-1) As String

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektKriterien() As Object Implements IICD10MortL1Grp.ObjektKriterien
        Get
            Const PROPNAME As String = "get_ObjektKriterien"
            Static sParamName(-1) As String

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional; when omitted the helper receives Nothing.
    ''' </summary>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL1Grp.RecordSetAusgabe
        Const PROCNAME As String = "RecordSetAusgabe"
        Static sParamName() As String = {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, sParamName, sFelder)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is a plain String rather than an optional Object, so callers must always
    ''' supply one.
    ''' </summary>
    Sub OpenObject(ByVal sSessionId As String) Implements IICD10MortL1Grp.OpenObject
        Const PROCNAME As String = "OpenObject"
        Static sParamName() As String = {"sSessionId"}

        Try
            Call ClntOrbHelper.prc_vs(CheckRef, PROCNAME, sParamName, sSessionId)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments; the empty name list is still passed so the helper receives the same call
    ''' shape as every other member.
    ''' </summary>
    Sub CloseObject() Implements IICD10MortL1Grp.CloseObject
        Const PROCNAME As String = "CloseObject"
        Static sParamName(-1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are Optional Object. An omitted one reaches the helper as Nothing, not
    ''' as an empty string or False, and the three names are sent in the same order as the values.
    ''' </summary>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10MortL1Grp.OpenRecordSet
        Const PROCNAME As String = "OpenRecordSet"
        Static sParamName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, PROCNAME, sParamName, sWhere, sSortedBy, bNoReadFirst)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    Sub CloseRecordSet() Implements IICD10MortL1Grp.CloseRecordSet
        Const PROCNAME As String = "CloseRecordSet"
        Static sParamName(-1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' This property takes sFelder in both accessors. The setter sends put_RecordSet with "sFelder"
    ''' then "value", while the getter sends get_RecordSet with "sFelder" only.
    ''' </summary>
    Property RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL1Grp.RecordSet
        Set(ByVal Value As Object)
            Const PROPNAME As String = "put_RecordSet"
            Static sParamName() As String = {"sFelder", "value"}

            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef, PROPNAME, sParamName, sFelder, Value)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Set
        Get
            Const PROPNAME As String = "get_RecordSet"
            Static sParamName() As String = {"sFelder"}

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, PROPNAME, sParamName, sFelder)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe and the RecordSet getter, differing only in the
    ''' operation name sent.
    ''' </summary>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL1Grp.Objekt
        Const PROCNAME As String = "Objekt"
        Static sParamName() As String = {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, sParamName, sFelder)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only and parameterless; each read calls the helper again, and no result is cached in
    ''' this object.
    ''' </summary>
    ReadOnly Property Liste() As Object Implements IICD10MortL1Grp.Liste
        Get
            Const PROPNAME As String = "get_Liste"
            Static sParamName(-1) As String

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the helper may replace the caller's string; Where is passed by value. The
    ''' name list gives both in that order.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL1Grp.FeldLesen
        Const PROCNAME As String = "FeldLesen"
        Static sParamName() As String = {"Feld", "Where"}

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, PROCNAME, sParamName, Feld, Where)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' Differs from FeldLesen in taking Felder as a ByVal Object, so nothing is written back into
    ''' the caller's argument.
    ''' </summary>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL1Grp.FelderLesen
        Const PROCNAME As String = "FelderLesen"
        Static sParamName() As String = {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, PROCNAME, sParamName, Felder, Where)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' Same parameters and helper routine as FelderLesen; only the operation name differs.
    ''' </summary>
    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL1Grp.RecordSetLesen
        Const PROCNAME As String = "RecordSetLesen"
        Static sParamName() As String = {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, PROCNAME, sParamName, Felder, Where)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' The getter returns the helper's result as Integer. The setter forwards the new value under
    ''' the single name "value".
    ''' </summary>
    Property AbsolutePosition() As Integer Implements IICD10MortL1Grp.AbsolutePosition
        Get
            Const PROPNAME As String = "get_AbsolutePosition"
            Static sParamName(-1) As String

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const PROPNAME As String = "put_AbsolutePosition"
            Static sParamName() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vl(CheckRef, PROPNAME, sParamName, Value)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' EOF is read from the helper on every access; no state here tracks whether the last Move
    ''' reached the end.
    ''' </summary>
    ReadOnly Property EOF() As Boolean Implements IICD10MortL1Grp.EOF
        Get
            Const PROPNAME As String = "get_EOF"
            Static sParamName(-1) As String

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read on each access, with nothing cached here.
    ''' </summary>
    ReadOnly Property RowCount() As Integer Implements IICD10MortL1Grp.RowCount
        Get
            Const PROPNAME As String = "get_RowCount"
            Static sParamName(-1) As String

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, PROPNAME, sParamName)
            Catch exp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each call goes to the helper again and returns its Integer result; this class keeps no copy
    ''' of the number obtained.
    ''' </summary>
    Function NummerZiehen() As Integer Implements IICD10MortL1Grp.NummerZiehen
        Const PROCNAME As String = "NummerZiehen"
        Static sParamName(-1) As String

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Function

    ''' <summary>
    ''' No check is made here whether a record set is open; the call is forwarded as is.
    ''' </summary>
    Sub Edit() Implements IICD10MortL1Grp.Edit
        Const PROCNAME As String = "Edit"
        Static sParamName(-1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional, so AddNew can be forwarded with Nothing.
    ''' </summary>
    Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL1Grp.AddNew
        Const PROCNAME As String = "AddNew"
        Static sParamName() As String = {"Nummer"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, Nummer)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' This class does not check whether Edit or AddNew came first; Update is forwarded
    ''' unconditionally.
    ''' </summary>
    Sub Update() Implements IICD10MortL1Grp.Update
        Const PROCNAME As String = "Update"
        Static sParamName(-1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, PROCNAME, sParamName)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape as AddNew; an omitted Nummer reaches the helper as Nothing.
    ''' </summary>
    Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL1Grp.Delete
        Const PROCNAME As String = "Delete"
        Static sParamName() As String = {"Nummer"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, Nummer)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer and KennungLesen is optional, so the helper always gets a row
    ''' count but may get Nothing for the second value.
    ''' </summary>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1Grp.Move
        Const PROCNAME As String = "Move"
        Static sParamName() As String = {"nZeilen", "KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, PROCNAME, sParamName, nZeilen, KennungLesen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one call shape. Only the operation name
    ''' string differs among them.
    ''' </summary>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1Grp.MoveFirst
        Const PROCNAME As String = "MoveFirst"
        Static sParamName() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, KennungLesen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1Grp.MoveLast
        Const PROCNAME As String = "MoveLast"
        Static sParamName() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, KennungLesen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1Grp.MoveNext
        Const PROCNAME As String = "MoveNext"
        Static sParamName() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, KennungLesen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1Grp.MovePrevious
        Const PROCNAME As String = "MovePrevious"
        Static sParamName() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, PROCNAME, sParamName, KennungLesen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes a required Integer, forwarded under the name "nZeilen".
    ''' </summary>
    Sub Requery(ByVal nZeilen As Integer) Implements IICD10MortL1Grp.Requery
        Const PROCNAME As String = "Requery"
        Static sParamName() As String = {"nZeilen"}

        Try
            Call ClntOrbHelper.prc_vl(CheckRef, PROCNAME, sParamName, nZeilen)
        Catch exp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(exp.p_description, -2146828288 + exp.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overridden only so the inherited value can appear in the Implements clause. Reads and writes
    ''' go straight to PCSObject.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IICD10MortL1Grp.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same delegation as StringRef: the value lives in PCSObject and this override exists only to
    ''' satisfy the interface.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IICD10MortL1Grp.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Serializable and hidden from COM. The fields are Object, so whatever the group read returns
    ''' through its ByRef arguments is stored without conversion.
    ''' </summary>
    <System.Serializable(), System.Runtime.InteropServices.ComVisible(False)> _
    Public Structure Record
        Public Nummer As Object
        Public MortL1GrpCode As Object
        Public MortL1GrpTi As Object
    End Structure

    <System.Runtime.InteropServices.ComVisible(False)> _
    Function RecordLesen() As Record
        ' Dim r(2) creates three elements, indices 0 to 2, one per field. Array elements can be
        ' passed ByRef, so the read call below writes directly into them.
        Dim r(2) As Object

        Call ICD10_MortalitätsListe_1_GruppenLesen(r(0), r(1), r(2))
        ' The copy follows the order in which the read call fills the array: index 0 to Nummer, 1
        ' to MortL1GrpCode, 2 to MortL1GrpTi.
        With RecordLesen
            .Nummer = r(0)
            .MortL1GrpCode = r(1)
            .MortL1GrpTi = r(2)
        End With
    End Function

    ''' <summary>
    ''' Hidden from COM, like RecordLesen, so only .NET callers can pass a Record.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        ' The parentheses around r.Nummer turn it into an expression, so the ByRef Nummer
        ' parameter gets a temporary. Any value the call writes back is discarded instead of
        ' changing the structure copy.
        Call ICD10_MortalitätsListe_1_GruppenSchreiben((r.Nummer), r.MortL1GrpCode, r.MortL1GrpTi)
    End Sub

End Class
