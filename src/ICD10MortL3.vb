' Exposes the ICD10MortL3 object to COM and .NET callers as a thin proxy that keeps no data of its
' own. Each interface member forwards to an operation through ClntOrbHelper and returns what the
' helper returns. Each call passes CheckRef, the operation's name string, a static array of
' parameter names and the argument values. Any record values, cursor position and recordset state
' therefore live behind CheckRef, and no call order (open, move, edit or add, update) is checked
' here. Each member catches only PCSVBException and rethrows it as a COMException, so COM clients
' receive a failing HRESULT. The Record structure with RecordLesen and RecordSchreiben gives .NET
' callers a typed wrapper over the read and write operations.
Option Explicit On

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the members
''' of IICD10MortL3 and no generated class interface. The fixed Guid and ProgId are how registered
''' clients find this class, so changing either breaks existing registrations.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("3E95FF41-BCB5-5A4C-81BF-C975D2D370C3")>
<System.Runtime.InteropServices.ProgId("PriteRia.ICD10MortL3")>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IICD10MortL3))>
Public NotInheritable Class ICD10MortL3
    Inherits PCSObject
    Implements IICD10MortL3

    ''' <summary>
    ''' This string has the CORBA repository-ID form and is what getId reports for this type, so it
    ''' must stay in step with the identity the far side expects.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/ICD10MortL3:1.0"

    ''' <summary>
    ''' Because this overrides the PCSObject member, code holding only a PCSObject reference still
    ''' gets this type's ID string.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Returned by the ClassName override, so instances report this literal name even if the .NET
    ''' type were renamed.
    ''' </summary>
    Const _sClassName As String = "ICD10MortL3"
    ' IIcd10MortL3 Nummer Beschreibung ICD10_MortalitäisListe 

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ' hier Funktionen, die auf alten COM-Kompaenten als 
    ' vtbl-Eintrag Nummer 7 , 8 und 9 fest eingetragen waren
    Public Function Export(Optional ByVal isStruktur = Nothing) As Object Implements IICD10MortL3.Export

        ' A Static local in an instance method is created once per object, so this array is built
        ' on the first call and then reused. Its entries name the parameters in the same order as
        ' the values that follow in the helper call, so adding or reordering a parameter means
        ' changing both.
        Static params As String() = {"isStruktur"}

        Try
            ' An omitted isStruktur goes across as Nothing, and the helper's result is returned
            ' unchanged as Object.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", params, isStruktur)
        Catch verr As PCSVBException
            ' The HRESULT is the base value plus the exception's number; for example, verr.number
            ' 5 gives -2146828288 + 5 = -2146828283, with p_description as the message. Exceptions
            ' of any other type are not caught and pass through unwrapped, and every member below
            ' repeats this same mapping.
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL3.Import

        Static params As String() = {"vVorgabe", "vDummy"}
        Try
            ' The operation name here is "_Import", with a leading underscore unlike the .NET
            ' name. vDummy is forwarded as given, Nothing when omitted.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", params, vVorgabe, vDummy)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Function ObjektLeseFelder() As Object Implements IICD10MortL3.ObjektLeseFelder

        ' Operations without arguments still receive an empty names array, so every helper call
        ' has the same shape.
        Static params As String() = {}

        Try
            ' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in
            ' the operation name, and each returns the helper's result as Object.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Function ObjektSchreibFelder() As Object Implements IICD10MortL3.ObjektSchreibFelder

        Static params As String() = {}

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Function ObjektIdentifikationsFelder() As Object Implements IICD10MortL3.ObjektIdentifikationsFelder

        Static params As String() = {}

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function

    Public Sub ICD10_MortalitätsListe_3Lesen( _
                Optional ByRef Nummer As Object = Nothing, _
                Optional ByRef MortL3Code As Object = Nothing, _
                Optional ByRef MortL3GrpCode As Object = Nothing, _
                Optional ByRef MortL3Ti As Object = Nothing) Implements IICD10MortL3.ICD10_MortalitätsListe_3Lesen

        ' All four parameters are ByRef, so the helper can write the read values back into the
        ' caller's variables. Omitted arguments still occupy their slot as Nothing.
        Static params As String() = {"Nummer", "MortL3Code", "MortL3GrpCode", "MortL3Ti"}

        Try
            ' The operation name spells "Mortalitaets" with "ae" while the .NET name uses the
            ' umlaut. The string must stay as written, whatever the method is called.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ICD10_MortalitaetsListe_3Lesen", params, Nummer, MortL3Code, MortL3GrpCode, MortL3Ti)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    ''' <summary>
    ''' Only Nummer is ByRef here, so it is the only argument whose change by the call can reach the
    ''' caller. The other three values are sent as copies.
    ''' </summary>
    Public Sub ICD10_MortalitätsListe_3Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL3Code As Object = Nothing, Optional ByVal MortL3GrpCode As Object = Nothing, Optional ByVal MortL3Ti As Object = Nothing) Implements IICD10MortL3.ICD10_MortalitätsListe_3Schreiben

        Static params As String() = {"Nummer", "MortL3Code", "MortL3GrpCode", "MortL3Ti"}

        Try
            ClntOrbHelper.prc_rvvvvvvv(CheckRef, "ICD10_MortalitaetsListe_3Schreiben", params, Nummer, MortL3Code, MortL3GrpCode, MortL3Ti)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub

    ' hier Funktionen, die auf alten COM-Kompaenten als 
    ' fester vtbl Eintrag hatten
    Public ReadOnly Property Nummer() As Integer Implements IICD10MortL3.Nummer
        Get
            Static params As String() = {}
            Try
                ' Property accessors forward to operations named with a get_ or put_ prefix. This
                ' getter expects an Integer from the helper.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Declared Default, so VB callers can write obj("name") instead of obj.Feld("name"). The
    ''' getter sends only the field name, and the setter sends the name and the new value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IICD10MortL3.Feld
        Get
            Static params As String() = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", params, sFeldName)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
        Set(ByVal value As Object)
            ' Get and Set each own their Static array, because a Static local belongs to the
            ' single accessor that declares it.
            Static params As String() = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", params, sFeldName, value)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Set
    End Property


    Public ReadOnly Property ObjektKennung() As Object Implements IICD10MortL3.ObjektKennung
        Get
            Static params As String() = {}
            Try
                ' ObjektKennung, ObjektEintrag and ObjektKriterien follow the same no-argument
                ' getter pattern. Only ObjektEintrag is typed String rather than Object.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ObjektEintrag() As String Implements IICD10MortL3.ObjektEintrag
        Get
            Static params As String() = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ObjektKriterien() As Object Implements IICD10MortL3.ObjektKriterien
        Get
            Static params As String() = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object Implements IICD10MortL3.RecordSetAusgabe

        Static params As String() = {"sFelder"}

        Try
            ' sFelder is untyped and optional, so it is Object and goes across as Nothing when
            ' omitted.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", params, sFelder)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Sub OpenObject(ByVal sSessionId As String) Implements IICD10MortL3.OpenObject

        Static params As String() = {"sSessionId"}

        Try
            ' The session ID string is passed unchanged. CloseObject below is the matching call
            ' with no arguments.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", params, sSessionId)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub CloseObject() Implements IICD10MortL3.CloseObject

        Static params As String() = {}

        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements IICD10MortL3.OpenRecordSet

        Static params As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ' The three optional values are sent in the order where, sort and read flag, and
            ' omitted ones are sent as Nothing.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", params, sWhere, sSortedBy, bNoReadFirst)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub CloseRecordSet() Implements IICD10MortL3.CloseRecordSet

        Static params As String() = {}

        Try
            ' CloseRecordSet takes no arguments and is the counterpart of OpenRecordSet.
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL3.RecordSet
        Set(ByVal value As Object)
            ' The setter sends both the sFelder argument and the assigned value to put_RecordSet.
            ' The getter below sends only sFelder.
            Static params As String() = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", params, sFelder, value)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Set
        Get
            Static params As String() = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", params, sFelder)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public Function Objekt(Optional ByVal sFelder = Nothing) As Object Implements IICD10MortL3.Objekt

        Static params As String() = {"sFelder"}

        Try
            ' Like RecordSetAusgabe, Objekt forwards one optional field argument and returns the
            ' result as Object.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", params, sFelder)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public ReadOnly Property Liste() As Object Implements IICD10MortL3.Liste
        Get
            Static params As String() = {}
            Try
                ' Liste is a no-argument getter that returns the helper result unchanged.
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL3.FeldLesen

        Static params As String() = {"Feld", "Where"}

        Try
            ' Feld is ByRef String, so the call can replace the caller's string, while Where is
            ' passed by value.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", params, Feld, Where)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL3.FelderLesen

        Static params As String() = {"Felder", "Where"}

        Try
            ' FelderLesen and RecordSetLesen use the same helper and argument layout and differ
            ' only in the operation name.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", params, Felder, Where)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL3.RecordSetLesen

        Static params As String() = {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", params, Felder, Where)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function

    Public Property AbsolutePosition() As Integer Implements IICD10MortL3.AbsolutePosition
        Get
            Static params As String() = {}
            Try
                ' AbsolutePosition is read and written as an Integer through separate get_ and
                ' put_ operations.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
        Set(ByVal value As Integer)
            Static params As String() = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", params, value)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Set
    End Property


    Public ReadOnly Property EOF() As Boolean Implements IICD10MortL3.EOF
        Get
            Static params As String() = {}
            Try
                ' EOF is returned as a Boolean from the helper, and RowCount below as an Integer.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property RowCount() As Integer Implements IICD10MortL3.RowCount
        Get
            Static params As String() = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", params)
            Catch verr As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
            End Try
        End Get
    End Property


    Public Function NummerZiehen() As Integer Implements IICD10MortL3.NummerZiehen

        Static params As String() = {}

        Try
            ' NummerZiehen takes no arguments and returns an Integer taken from the helper result.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Function


    Public Sub Edit() Implements IICD10MortL3.Edit

        Static params As String() = {}

        Try
            ' Edit, AddNew, Update and Delete only forward the call. Any state they depend on,
            ' such as an open recordset or a current row, is not checked here.
            ClntOrbHelper.prc_(CheckRef, "Edit", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub AddNew(Optional ByVal Nummer = Nothing) Implements IICD10MortL3.AddNew

        Static params As String() = {"Nummer"}

        Try
            ' An omitted Nummer is sent as Nothing, and the same holds for Delete below.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", params, Nummer)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub Update() Implements IICD10MortL3.Update

        Static params As String() = {}

        Try
            ClntOrbHelper.prc_(CheckRef, "Update", params)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub Delete(Optional ByVal Nummer = Nothing) Implements IICD10MortL3.Delete

        Static params As String() = {"Nummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "Delete", params, Nummer)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3.Move

        Static params As String() = {"nZeilen", "KennungLesen"}

        Try
            ' nZeilen is the only required argument, and KennungLesen defaults to Nothing.
            ' MoveFirst, MoveLast, MoveNext and MovePrevious forward only KennungLesen.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", params, nZeilen, KennungLesen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements IICD10MortL3.MoveFirst

        Static params As String() = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", params, KennungLesen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements IICD10MortL3.MoveLast

        Static params As String() = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", params, KennungLesen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements IICD10MortL3.MoveNext

        Static params As String() = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", params, KennungLesen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements IICD10MortL3.MovePrevious

        Static params As String() = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", params, KennungLesen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Sub Requery(ByVal nZeilen As Integer) Implements IICD10MortL3.Requery

        Static params As String() = {"nZeilen"}

        Try
            ' Requery forwards only the Integer nZeilen.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", params, nZeilen)
        Catch verr As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(verr.p_description, (-2146828288 + verr.number))
        End Try
    End Sub


    Public Overrides Property StringRef() As String Implements IICD10MortL3.StringRef
        Get
            ' Overrides plus Implements maps this interface member onto the base implementation,
            ' so COM clients reach PCSObject's StringRef through IICD10MortL3 with no added logic.
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property


    Public Overrides Property NoDestroy() As Boolean Implements IICD10MortL3.NoDestroy
        Get
            ' NoDestroy follows the same pattern, exposing the base property through the interface
            ' unchanged.
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ' dies Definition nur für COM-Client-Kompatibilität
    <Serializable()> _
    <Runtime.InteropServices.ComVisible(False)> _
    Public Shadows Structure Record
        ''' <summary>
        ''' The four Object fields hold the same four values, in the same order, as the Lesen and
        ''' Schreiben operations. Shadows hides any base member named Record, and ComVisible(False)
        ''' keeps the structure out of COM type information.
        ''' </summary>
        Public Nummer, MortL3Code, MortL3GrpCode, MortL3Ti As Object
    End Structure

    ''' <summary>
    ''' ComVisible(False) keeps this off the COM surface, so only .NET callers can use this typed
    ''' read.
    ''' </summary>
    <Runtime.InteropServices.ComVisible(False)> _
    Public Shadows Function RecordLesen() As Record

        ' These locals start as Nothing and are filled through the ByRef parameters of the read
        ' call.
        Dim Nummer, MortL3Code, MortL3GrpCode, MortL3Ti As Object
        ICD10_MortalitätsListe_3Lesen(Nummer, MortL3Code, MortL3GrpCode, MortL3Ti)
        ' The values are copied into the implicit return variable. If the read leaves MortL3Ti as
        ' Nothing, that field of the returned Record is Nothing too.
        RecordLesen.Nummer = Nummer : RecordLesen.MortL3Code = MortL3Code : RecordLesen.MortL3GrpCode = MortL3GrpCode : RecordLesen.MortL3Ti = MortL3Ti

    End Function

    ''' <summary>
    ''' This typed write is likewise hidden from COM by ComVisible(False).
    ''' </summary>
    <Runtime.InteropServices.ComVisible(False)> _
    Public Shadows Sub RecordSchreiben(ByVal r As Record)

        ' r is a ByVal copy of the structure, so any value the call writes back into r.Nummer
        ' stays in that copy and does not reach the caller.
        ICD10_MortalitätsListe_3Schreiben(r.Nummer, r.MortL3Code, r.MortL3GrpCode, r.MortL3Ti)

    End Sub

End Class
