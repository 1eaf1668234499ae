' Exposes a remote object to COM through this class. Each public method or property takes its
' arguments, an array of their parameter names and a fixed operation name, and passes them with
' CheckRef to a ClntOrbHelper routine, then returns that routine's result. The class holds no
' field values of its own, so every read of a property such as Kennung or EOF is a new remote
' call. A PCSVBException from any call becomes a COMException, so COM callers get an HRESULT. The
' private members at the end route IOP301Codes calls to the public members, and RecordLesen and
' RecordSchreiben bundle the eight-value read and the seven-value write into a Record.
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic
Imports vbAdd = Microsoft.VisualBasic

''' <summary>
''' With ClassInterfaceType.None no class interface is generated. COM clients therefore reach this
''' object only through IOP301Codes, which ComDefaultInterface names as the default. The fixed Guid
''' and ProgId let clients create it by identifier or by name.
''' </summary>
<ComVisible(true)> _
<Guid("1EF9583F-DA2D-5DFB-A5A2-20011A2C5994")> _
<ProgId("PriteRia.OP301Codes")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IOP301Codes))> _
Public NotInheritable Class OP301Codes
    Inherits PCSObject
    Implements IOP301Codes

    ''' <summary>
    ''' Type identifier in the IDL:name:version layout returned by getId. Code that compares
    ''' identifiers must match this exact text, including the version suffix.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/OP301Codes:1.0"
    ''' <summary>
    ''' Fixed name returned by ClassName. It is independent of sTypeId, so renaming one does not
    ''' change the other.
    ''' </summary>
    Const _sClassName As String = "OP301Codes"

    ''' <summary>
    ''' Returns the constant without any remote call, so it answers even when no remote reference is
    ''' in place.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Overrides the base ClassName with the local constant. Like getId, it makes no call through
    ''' ClntOrbHelper.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get

    End Property

    ''' <summary>
    ''' Forwards to the remote "Export" operation. An omitted isStruktur reaches the helper as
    ''' Nothing, and the result comes back untyped as Object.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object

        ' Left unassigned until the helper returns. If the helper throws, the Catch rethrows, so
        ' Export never hands back an unset vRet.
        Dim vRet As Object

        ' Static, so the names array is built once per instance and reused on every call. Its
        ' entries follow the order of the arguments passed after it, and both must change together
        ' when a parameter is added.
        Static VB_aNames() As String = {"isStruktur"}

        Try
            ' The helper suffix vv matches the single argument here. The multi-argument helpers
            ' below repeat such a pair once per argument.
            vRet = ClntOrbHelper.fnv_vv(CheckRef, "Export", VB_aNames, isStruktur)
        Catch s As PCSVBException
            ' -2146828288 is hexadecimal 800A0000 as a signed 32-bit value, so s.number lands in
            ' the low word. For example, number 91 gives -2146828197, which is 800A005B. Only
            ' PCSVBException is converted here, and any other exception passes through unchanged.
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        Export = vRet
    End Function

    ''' <summary>
    ''' The remote operation name is "_Import", with a leading underscore, unlike the method name.
    ''' Any rename must keep the exact string the server expects.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)

        ' Two names for two arguments. An omitted vDummy is still sent, as Nothing, under its
        ' name.
        Static VB_aNames() As String = {"vVorgabe", "vDummy"}

        Try
            ' prc_vvvv carries two vv pairs, one for each argument, and returns nothing, which
            ' matches this Sub.
            Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", VB_aNames, vVorgabe, vDummy)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and returns the remote result of "ObjektLeseFelder" as an Object. Its
    ''' shape is decided by the server.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object

        Dim vRet As Object
        ' With zero arguments the upper bound below is -1, which VB treats as an empty array. The
        ' helper therefore receives a Length 0 array instead of Nothing.
        Const VB_nargs As Integer = 0

        ' Declared with bound VB_nargs - 1, so for 0 it has no elements. The same idiom recurs in
        ' every parameterless member below.
        Static VB_aNames(VB_nargs - 1) As String

        Try
            vRet = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        ObjektLeseFelder = vRet
    End Function

    ''' <summary>
    ''' Counterpart of ObjektLeseFelder for the remote "ObjektSchreibFelder" operation, and equally
    ''' free of arguments.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object

        Dim vRet As Object
        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            vRet = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        ObjektSchreibFelder = vRet
    End Function
    ''' <summary>
    ''' Forwards to the remote "ObjektIdentifikationsFelder" operation with an empty names array and
    ''' returns its Object result unchanged.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object

        Dim vRet As Object
        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            vRet = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        ObjektIdentifikationsFelder = vRet
    End Function
    ''' <summary>
    ''' Every parameter is Optional ByRef and is passed straight through. Whatever the helper stores
    ''' into them shows up in the caller's variables. RecordLesen depends on this to fill its eight
    ''' array slots.
    ''' </summary>
    Public Sub OP301_CodesLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lKapitel As Object = Nothing, Optional ByRef lGruppe As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bIsMarked As Object = Nothing, Optional ByRef lCodeLänge As Object = Nothing, Optional ByRef vHinweis As Object = Nothing)

        ' Eight names in the same order as the eight Record fields and the aret indices 0 to 7
        ' used by RecordLesen.
        Static VB_aNames() As String = {"nNummer", "sKennung", "lKapitel", "lGruppe", "sBezeichnung", "bIsMarked", "lCodeLänge", "vHinweis"}

        Try
            ' The helper suffix repeats rv eight times, one pair per ByRef argument, just as
            ' ModifikationsNachweisLesen uses four pairs for its four outputs.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef, "OP301_CodesLesen", VB_aNames, nNummer, sKennung, lKapitel, lGruppe, sBezeichnung, bIsMarked, lCodeLänge, vHinweis)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' Returns four values in one remote call through ByRef arguments. The read-only properties
    ''' ZeitHinzugefügt through BenutzerModifiziert fetch the same kinds of values one remote call
    ''' each.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)

        ' The names keep the umlaut spelling here, while the single-value properties below send
        ' get_ names spelled with ue.
        Static VB_aNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", VB_aNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends seven values by value. No number parameter exists, so Nummer cannot be set through
    ''' this call. Numbers come from NummerZiehen or the optional argument of AddNew.
    ''' </summary>
    Public Sub OP301_CodesSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lKapitel As Object = Nothing, Optional ByVal lGruppe As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal bIsMarked As Object = Nothing, Optional ByVal lCodeLänge As Object = Nothing, Optional ByVal vHinweis As Object = Nothing)

        ' Seven names for seven arguments. The order follows OP301_CodesLesen minus its leading
        ' nNummer.
        Static VB_aNames() As String = {"sKennung", "lKapitel", "lGruppe", "sBezeichnung", "bIsMarked", "lCodeLänge", "vHinweis"}

        Try
            ' The suffix holds seven vv pairs, one per argument. Adding a parameter means choosing
            ' a helper with one more pair.
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvv(CheckRef, "OP301_CodesSchreiben", VB_aNames, sKennung, lKapitel, lGruppe, sBezeichnung, bIsMarked, lCodeLänge, vHinweis)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' Read-only, with no setter, which matches the lack of a number parameter in
    ''' OP301_CodesSchreiben. fnl_ yields the Integer returned here.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                ' Each read makes a new remote call. Callers that use the value repeatedly should
                ' keep it in a local variable.
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Nummer = nRet
        End Get

    End Property
    ''' <summary>
    ''' The public name uses ü, but the remote operation is spelled get_ZeitHinzugefuegt. Renaming
    ''' either side must keep the wire string as it is.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                ' fns_ supplies the String result. Like the other string getters, it returns
                ' whatever the helper gives without checking it.
                sRet = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            ZeitHinzugefügt = sRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only view of one value from ModifikationsNachweisLesen. The remote name again writes ü
    ''' as ue.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            BenutzerHinzugefügt = sRet
        End Get

    End Property
    ''' <summary>
    ''' One remote call per read. The wire name get_ZeitModifiziert needs no transliteration.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            ZeitModifiziert = sRet
        End Get

    End Property
    ''' <summary>
    ''' Last of the four single-value modification getters. It forwards to get_BenutzerModifiziert
    ''' through fns_.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            BenutzerModifiziert = sRet
        End Get

    End Property
    ''' <summary>
    ''' Read and write go to separate remote operations, get_Kennung and put_Kennung. Each accessor
    ''' keeps its own Static names array.
    ''' </summary>
    Public Property Kennung() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_Kennung", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Kennung = sRet
        End Get

        Set(ByVal value As String)

            ' The setter's names array holds only "value", matching the one argument sent through
            ' prc_vs.
            Static VB_aNames() As String = {"value"}

            Try
                ' The vs pair on prc_vs matches the String argument. The Integer setters below use
                ' vl and the Boolean setter uses vb.
                Call ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Integer value through fnl_ for reading and prc_vl for writing. Nothing here checks the range
    ''' before the value goes out.
    ''' </summary>
    Public Property Kapitel() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_Kapitel", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Kapitel = nRet
        End Get

        Set(ByVal value As Integer)

            Static VB_aNames() As String = {"value"}

            Try
                ' The value is sent as passed. Whether a given number is accepted is left to the
                ' remote side.
                Call ClntOrbHelper.prc_vl(CheckRef, "put_Kapitel", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Same pattern as Kapitel, against get_Gruppe and put_Gruppe.
    ''' </summary>
    Public Property Gruppe() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_Gruppe", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Gruppe = nRet
        End Get

        Set(ByVal value As Integer)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vl(CheckRef, "put_Gruppe", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' String property forwarding to get_Bezeichnung and put_Bezeichnung. Nothing here limits its
    ''' length or content.
    ''' </summary>
    Public Property Bezeichnung() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_Bezeichnung", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Bezeichnung = sRet
        End Get

        Set(ByVal value As String)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vs(CheckRef, "put_Bezeichnung", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Boolean property. fnb_ and prc_vb carry the value, mirroring the b-typed helpers used by BOF
    ''' and EOF.
    ''' </summary>
    Public Property IsMarked() As Boolean

        Get
            Dim bRet As Boolean
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                bRet = ClntOrbHelper.fnb_(CheckRef, "get_IsMarked", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            IsMarked = bRet
        End Get

        Set(ByVal value As Boolean)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vb(CheckRef, "put_IsMarked", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' As with ZeitHinzugefügt, the remote names get_CodeLaenge and put_CodeLaenge spell ä as ae.
    ''' </summary>
    Public Property CodeLänge() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_CodeLaenge", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            CodeLänge = nRet
        End Get

        Set(ByVal value As Integer)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vl(CheckRef, "put_CodeLaenge", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Typed Object on both sides, so any value, Nothing included, is passed through the vv helpers
    ''' without conversion.
    ''' </summary>
    Public Property Hinweis() As Object

        Get
            Dim vRet As Object
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                vRet = ClntOrbHelper.fnv_(CheckRef, "get_Hinweis", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Hinweis = vRet
        End Get

        Set(ByVal value As Object)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vv(CheckRef, "put_Hinweis", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Default property, so obj("name") reads or writes a field by its name. The name travels as a
    ''' String alongside the value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object

        Get
            Dim vRet As Object

            Static VB_aNames() As String = {"sFeldName"}

            Try
                ' fnv_vs pairs a vs slot with the String field name and returns an Object, because
                ' field types vary.
                vRet = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", VB_aNames, sFeldName)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Feld = vRet
        End Get

        Set(ByVal value As Object)

            ' The setter sends the field name first and the value second, and the names array
            ' lists them in that order.
            Static VB_aNames() As String = {"sFeldName", "value"}

            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", VB_aNames, sFeldName, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Read-only Object result of get_ObjektKennung, passed through without conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object

        Get
            Dim vRet As Object
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                vRet = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            ObjektKennung = vRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only String from get_ObjektEintrag. Each access is a separate remote call.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            ObjektEintrag = sRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only Object from get_ObjektKriterien. Its content and shape come entirely from the
    ''' remote side.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object

        Get
            Dim vRet As Object
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                vRet = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            ObjektKriterien = vRet
        End Get

    End Property
    ''' <summary>
    ''' sFelder is Optional and typed Object. When omitted it is sent as Nothing under the name
    ''' "sFelder".
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

        Dim vRet As Object

        Static VB_aNames() As String = {"sFelder"}

        Try
            vRet = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", VB_aNames, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        RecordSetAusgabe = vRet
    End Function

    ''' <summary>
    ''' Passes the session id string to the remote "OpenObject" operation. The code here does not
    ''' track whether an object is open.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)

        Static VB_aNames() As String = {"sSessionId"}

        Try
            Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", VB_aNames, sSessionId)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Parameterless counterpart of OpenObject, sent as "CloseObject". No local state is cleared.
    ''' </summary>
    Public Sub CloseObject()

        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseObject", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are Optional Objects, so omitted ones arrive as Nothing. prc_vvvvvv
    ''' carries three vv pairs for them.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)

        Static VB_aNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", VB_aNames, sWhere, sSortedBy, bNoReadFirst)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "CloseRecordSet" with no arguments. Pairing it with OpenRecordSet is up to the caller,
    ''' since nothing here enforces it.
    ''' </summary>
    Public Sub CloseRecordSet()

        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Integer count from the remote side through fnl_. It is fetched separately from the list
    ''' returned by ObjektLeseFelder.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer

        Dim nRet As Integer
        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            nRet = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        ObjektLeseFelderAnzahl = nRet
    End Function

    ''' <summary>
    ''' Integer counterpart for the write fields. Each call is its own round trip.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer

        Dim nRet As Integer
        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            nRet = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        ObjektSchreibFelderAnzahl = nRet
    End Function

    ''' <summary>
    ''' Parameterized property: reading sends sFelder, and writing sends sFelder followed by the new
    ''' value.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object

        Get
            Dim vRet As Object

            Static VB_aNames() As String = {"sFelder"}

            Try
                vRet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", VB_aNames, sFelder)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            RecordSet = vRet
        End Get

        Set(ByVal value As Object)

            ' Setter names follow argument order: the key first, then "value". prc_vvvv takes two
            ' vv pairs.
            Static VB_aNames() As String = {"sFelder", "value"}

            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", VB_aNames, sFelder, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Same call shape as RecordSetAusgabe, with an optional sFelder sent as Nothing when omitted,
    ''' but against the "Objekt" operation.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

        Dim vRet As Object

        Static VB_aNames() As String = {"sFelder"}

        Try
            vRet = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", VB_aNames, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        Objekt = vRet
    End Function

    ''' <summary>
    ''' Read-only Object from get_Liste. Callers get a new remote result each time.
    ''' </summary>
    Public ReadOnly Property Liste() As Object

        Get
            Dim vRet As Object
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                vRet = ClntOrbHelper.fnv_(CheckRef, "get_Liste", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Liste = vRet
        End Get

    End Property
    ''' <summary>
    ''' Feld is ByRef, and the helper fnv_rsvs gives its first pair an r. A value the helper stores
    ''' in Feld comes back into the caller's String variable.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object

        Dim vRet As Object

        Static VB_aNames() As String = {"Feld", "Where"}

        Try
            ' The Where text is sent as given, with no quoting or checks on this side.
            vRet = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", VB_aNames, Feld, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        FeldLesen = vRet
    End Function

    ''' <summary>
    ''' Felder is typed Object and is passed unchanged through a vv pair. Where goes through a vs
    ''' pair.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

        Dim vRet As Object

        Static VB_aNames() As String = {"Felder", "Where"}

        Try
            vRet = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", VB_aNames, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        FelderLesen = vRet
    End Function

    ''' <summary>
    ''' Same arguments as FelderLesen, sent to the remote "RecordSetLesen" operation instead.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

        Dim vRet As Object

        Static VB_aNames() As String = {"Felder", "Where"}

        Try
            vRet = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", VB_aNames, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        RecordSetLesen = vRet
    End Function

    ''' <summary>
    ''' Read and write Integer position through get_AbsolutePosition and put_AbsolutePosition. Range
    ''' limits, if any, are applied remotely.
    ''' </summary>
    Public Property AbsolutePosition() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            AbsolutePosition = nRet
        End Get

        Set(ByVal value As Integer)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Boolean from get_BOF. It reflects the remote position at the time of the call.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean

        Get
            Dim bRet As Boolean
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                bRet = ClntOrbHelper.fnb_(CheckRef, "get_BOF", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            BOF = bRet
        End Get

    End Property
    ''' <summary>
    ''' Integer from get_Count. It is a separate remote operation from get_RowCount, and nothing
    ''' here ties the two together.
    ''' </summary>
    Public ReadOnly Property Count() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_Count", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Count = nRet
        End Get

    End Property
    ''' <summary>
    ''' Boolean from get_EOF. A loop that tests it before each MoveNext makes one remote call per
    ''' test.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean

        Get
            Dim bRet As Boolean
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                bRet = ClntOrbHelper.fnb_(CheckRef, "get_EOF", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            EOF = bRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only Boolean through fnb_. There is no local setter.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean

        Get
            Dim bRet As Boolean
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                bRet = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            LockEdits = bRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only String from get_NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            NameEnvironment = sRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only String from get_NameConnection.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            NameConnection = sRet
        End Get

    End Property
    ''' <summary>
    ''' Read-only String from get_NameRecordSet.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String

        Get
            Dim sRet As String
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                sRet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            NameRecordSet = sRet
        End Get

    End Property
    ''' <summary>
    ''' Single value. It uses the f-typed helpers fnf_ and prc_vf, the only Single-typed pair in
    ''' this class.
    ''' </summary>
    Public Property PercentPosition() As Single

        Get
            Dim fRet As Single
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                fRet = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            PercentPosition = fRet
        End Get

        Set(ByVal value As Single)

            Static VB_aNames() As String = {"value"}

            Try
                Call ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", VB_aNames, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set

    End Property
    ''' <summary>
    ''' Read-only Boolean from get_Restartable.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean

        Get
            Dim bRet As Boolean
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                bRet = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Restartable = bRet
        End Get

    End Property
    ''' <summary>
    ''' Integer from get_RowCount, fetched independently of Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            RowCount = nRet
        End Get

    End Property
    ''' <summary>
    ''' Returned as Integer through fnl_, not as Boolean, so callers should compare it with numbers.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer

        Get
            Dim nRet As Integer
            Const VB_nargs As Integer = 0

            Static VB_aNames(VB_nargs - 1) As String

            Try
                nRet = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", VB_aNames)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, -2146828288 + s.number)
            End Try
            Updatable = nRet
        End Get

    End Property
    ''' <summary>
    ''' Returns the Integer produced by the remote "NummerZiehen" operation. Each call is another
    ''' remote request.
    ''' </summary>
    Public Function NummerZiehen() As Integer

        Dim nRet As Integer
        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            nRet = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
        NummerZiehen = nRet
    End Function

    ''' <summary>
    ''' Sends "Edit" with no arguments. Any follow-up such as Update is left to the caller.
    ''' </summary>
    Public Sub Edit()

        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, "Edit", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is Optional. When omitted it is sent as Nothing, so the caller may supply a number
    ''' or leave the choice to the remote side.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)

        Static VB_aNames() As String = {"nNummer"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "AddNew", VB_aNames, nNummer)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "Update" with no arguments. The values set earlier through the property setters were
    ''' already sent one call at a time.
    ''' </summary>
    Public Sub Update()

        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, "Update", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "Delete" with no arguments. The class keeps no cursor of its own to adjust.
    ''' </summary>
    Public Sub Delete()

        Const VB_nargs As Integer = 0

        Static VB_aNames(VB_nargs - 1) As String

        Try
            Call ClntOrbHelper.prc_(CheckRef, "Delete", VB_aNames)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen travels through a vl pair as Integer and KennungLesen through a vv pair. prc_vlvv
    ''' names this order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)

        Static VB_aNames() As String = {"nZeilen", "KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", VB_aNames, nZeilen, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' KennungLesen is Optional and is sent as Nothing when omitted. MoveLast, MoveNext and
    ''' MovePrevious share this shape.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)

        Static VB_aNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", VB_aNames, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same single optional argument as MoveFirst, sent to "MoveLast".
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)

        Static VB_aNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast", VB_aNames, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same single optional argument, sent to "MoveNext".
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)

        Static VB_aNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext", VB_aNames, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same single optional argument, sent to "MovePrevious".
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)

        Static VB_aNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", VB_aNames, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required here, unlike Move's optional second argument, and is sent through
    ''' prc_vl.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)

        Static VB_aNames() As String = {"nZeilen"}

        Try
            Call ClntOrbHelper.prc_vl(CheckRef, "Requery", VB_aNames, nZeilen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub


    ''' <summary>
    ''' Overrides only to pass through to the base StringRef, so the behavior stays that of
    ''' PCSObject.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef, for the Boolean NoDestroy flag kept by the base class.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Plain holder for one OP301_CodesLesen result. Every field is Object because the remote
    ''' values arrive untyped. ComVisible(False) keeps it out of the COM interface.
    ''' </summary>
    <Serializable()>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Filled from slot 0 by RecordLesen. RecordSchreiben never sends it.
        ''' </summary>
        Dim nNummer As Object
        ''' <summary>
        ''' Slot 1. RecordSchreiben also copies it into its local key before sending.
        ''' </summary>
        Dim sKennung As Object
        Dim lKapitel As Object
        Dim lGruppe As Object
        Dim sBezeichnung As Object
        Dim bIsMarked As Object
        ''' <summary>
        ''' Slot 6, holding the remote CodeLänge value.
        ''' </summary>
        Dim lCodeLänge As Object
        ''' <summary>
        ''' Slot 7, the last of the eight values.
        ''' </summary>
        Dim vHinweis As Object
    End Structure

    ''' <summary>
    ''' Hidden from COM because it returns a Record. It reads all eight values with one remote call
    ''' instead of eight property reads.
    ''' </summary>
    <ComVisible(False)>
    Public Overloads Function RecordLesen() As Record
        Dim ret As Record
        ' Upper bound 7 gives eight slots, indices 0 to 7, one for each ByRef argument of
        ' OP301_CodesLesen.
        Dim aret(7) As Object
        ' Array elements are passed ByRef, so the values the helper stores land directly in aret.
        OP301_CodesLesen(aret(0), aret(1), aret(2), aret(3), aret(4), aret(5), aret(6), aret(7))
        With ret
            .nNummer = aret(0)
            .sKennung = aret(1)
            .lKapitel = aret(2)
            .lGruppe = aret(3)
            .sBezeichnung = aret(4)
            .bIsMarked = aret(5)
            .lCodeLänge = aret(6)
            .vHinweis = aret(7)
        End With
        ' Record is a Structure, so the caller receives a copy. Changing it does not affect
        ' anything remote until RecordSchreiben is called.
        Return ret
    End Function

    ''' <summary>
    ''' Writes a Record with one remote call. nNummer is ignored because OP301_CodesSchreiben has no
    ''' number parameter.
    ''' </summary>
    <ComVisible(False)>
    Public Overloads Sub RecordSchreiben(ByVal r As Record)
        Dim key As Object
        With r
            ' key only holds sKennung before it is passed on. It is the first of the seven values
            ' sent.
            key = .sKennung
            OP301_CodesSchreiben(key, .lKapitel, .lGruppe, .sBezeichnung, .bIsMarked, .lCodeLänge, .vHinweis)
        End With
    End Sub
    ''' <summary>
    ''' Private interface implementations forward to the public members. A call through IOP301Codes
    ''' therefore runs the same code as a direct call, and changes belong in the public member.
    ''' </summary>
    Private Function IOP301Codes_Export(Optional isStruktur As Object = Nothing) As Object Implements IOP301Codes.Export
        Return Export(isStruktur)
    End Function
    Private Sub IOP301Codes_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IOP301Codes.Import
        Import(vVorgabe, vDummy)
    End Sub
    Private Function IOP301Codes_ObjektLeseFelder() As Object Implements IOP301Codes.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function
    Private Function IOP301Codes_ObjektSchreibFelder() As Object Implements IOP301Codes.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function
    Private Function IOP301Codes_ObjektIdentifikationsFelder() As Object Implements IOP301Codes.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function
    ''' <summary>
    ''' Passes every ByRef argument on ByRef, so values written by the public method reach the
    ''' interface caller.
    ''' </summary>
    Private Sub IOP301Codes_OP301_CodesLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lKapitel As Object = Nothing, Optional ByRef lGruppe As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bIsMarked As Object = Nothing, Optional ByRef lCodeLänge As Object = Nothing, Optional ByRef vHinweis As Object = Nothing) Implements IOP301Codes.OP301_CodesLesen
        OP301_CodesLesen(nNummer, sKennung, lKapitel, lGruppe, sBezeichnung, bIsMarked, lCodeLänge, vHinweis)
    End Sub
    Private Sub IOP301Codes_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IOP301Codes.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub
    ''' <summary>
    ''' Passes all seven values through unchanged. As with the public method, no number is sent.
    ''' </summary>
    Private Sub IOP301Codes_OP301_CodesSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lKapitel As Object = Nothing, Optional ByVal lGruppe As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal bIsMarked As Object = Nothing, Optional ByVal lCodeLänge As Object = Nothing, Optional ByVal vHinweis As Object = Nothing) Implements IOP301Codes.OP301_CodesSchreiben
        OP301_CodesSchreiben(sKennung, lKapitel, lGruppe, sBezeichnung, bIsMarked, lCodeLänge, vHinweis)
    End Sub
    ''' <summary>
    ''' Read-only on the interface as well, matching the public Nummer.
    ''' </summary>
    Private ReadOnly Property IOP301Codes_Nummer() As Integer Implements IOP301Codes.Nummer
        Get
            Return Nummer
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_ZeitHinzugefügt() As String Implements IOP301Codes.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_BenutzerHinzugefügt() As String Implements IOP301Codes.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_ZeitModifiziert() As String Implements IOP301Codes.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_BenutzerModifiziert() As String Implements IOP301Codes.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property
    ''' <summary>
    ''' Both accessors go through the public Kennung, so each interface read or write is still one
    ''' remote call.
    ''' </summary>
    Private Property IOP301Codes_Kennung() As String Implements IOP301Codes.Kennung
        Get
            Return Kennung
        End Get
        Set(value As String)
            Kennung = value
        End Set
    End Property
    Private Property IOP301Codes_Kapitel() As Integer Implements IOP301Codes.Kapitel
        Get
            Return Kapitel
        End Get
        Set(value As Integer)
            Kapitel = value
        End Set
    End Property
    Private Property IOP301Codes_Gruppe() As Integer Implements IOP301Codes.Gruppe
        Get
            Return Gruppe
        End Get
        Set(value As Integer)
            Gruppe = value
        End Set
    End Property
    Private Property IOP301Codes_Bezeichnung() As String Implements IOP301Codes.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(value As String)
            Bezeichnung = value
        End Set
    End Property
    Private Property IOP301Codes_IsMarked() As Boolean Implements IOP301Codes.IsMarked
        Get
            Return IsMarked
        End Get
        Set(value As Boolean)
            IsMarked = value
        End Set
    End Property
    Private Property IOP301Codes_CodeLänge() As Integer Implements IOP301Codes.CodeLänge
        Get
            Return CodeLänge
        End Get
        Set(value As Integer)
            CodeLänge = value
        End Set
    End Property
    Private Property IOP301Codes_Hinweis() As Object Implements IOP301Codes.Hinweis
        Get
            Return Hinweis
        End Get
        Set(value As Object)
            Hinweis = value
        End Set
    End Property
    ''' <summary>
    ''' The field name is passed to the public default property Feld in both directions.
    ''' </summary>
    Private Property IOP301Codes_Feld(sFeldName As String) As Object Implements IOP301Codes.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(value As Object)
            Feld(sFeldName) = value
        End Set
    End Property
    Private ReadOnly Property IOP301Codes_ObjektKennung() As Object Implements IOP301Codes.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_ObjektEintrag() As String Implements IOP301Codes.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_ObjektKriterien() As Object Implements IOP301Codes.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property
    Private Function IOP301Codes_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IOP301Codes.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function
    Private Sub IOP301Codes_OpenObject(sSessionId As String) Implements IOP301Codes.OpenObject
        OpenObject(sSessionId)
    End Sub
    Private Sub IOP301Codes_CloseObject() Implements IOP301Codes.CloseObject
        CloseObject()
    End Sub
    Private Sub IOP301Codes_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IOP301Codes.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub
    Private Sub IOP301Codes_CloseRecordSet() Implements IOP301Codes.CloseRecordSet
        CloseRecordSet()
    End Sub
    Private Function IOP301Codes_ObjektLeseFelderAnzahl() As Integer Implements IOP301Codes.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function
    Private Function IOP301Codes_ObjektSchreibFelderAnzahl() As Integer Implements IOP301Codes.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function
    ''' <summary>
    ''' Keeps the sFelder key for both accessors and hands it to the public RecordSet property.
    ''' </summary>
    Private Property IOP301Codes_RecordSet(sFelder As Object) As Object Implements IOP301Codes.RecordSet
        Get
            Return RecordSet(sFelder)
        End Get
        Set(value As Object)
            RecordSet(sFelder) = value
        End Set
    End Property
    Private Function IOP301Codes_Objekt(Optional sFelder As Object = Nothing) As Object Implements IOP301Codes.Objekt
        Return Objekt(sFelder)
    End Function
    Private ReadOnly Property IOP301Codes_Liste() As Object Implements IOP301Codes.Liste
        Get
            Return Liste
        End Get
    End Property
    ''' <summary>
    ''' Feld is passed ByRef again, so a value written back by FeldLesen returns to the interface
    ''' caller.
    ''' </summary>
    Private Function IOP301Codes_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IOP301Codes.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function
    Private Function IOP301Codes_FelderLesen(Felder As Object, Where As String) As Object Implements IOP301Codes.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function
    Private Function IOP301Codes_RecordSetLesen(Felder As Object, Where As String) As Object Implements IOP301Codes.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function
    Private Property IOP301Codes_AbsolutePosition() As Integer Implements IOP301Codes.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(value As Integer)
            AbsolutePosition = value
        End Set
    End Property
    Private ReadOnly Property IOP301Codes_BOF() As Boolean Implements IOP301Codes.BOF
        Get
            Return BOF
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_Count() As Integer Implements IOP301Codes.Count
        Get
            Return Count
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_EOF() As Boolean Implements IOP301Codes.EOF
        Get
            Return EOF
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_LockEdits() As Boolean Implements IOP301Codes.LockEdits
        Get
            Return LockEdits
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_NameEnvironment() As String Implements IOP301Codes.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_NameConnection() As String Implements IOP301Codes.NameConnection
        Get
            Return NameConnection
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_NameRecordSet() As String Implements IOP301Codes.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property
    Private Property IOP301Codes_PercentPosition() As Single Implements IOP301Codes.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set(value As Single)
            PercentPosition = value
        End Set
    End Property
    Private ReadOnly Property IOP301Codes_Restartable() As Boolean Implements IOP301Codes.Restartable
        Get
            Return Restartable
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_RowCount() As Integer Implements IOP301Codes.RowCount
        Get
            Return RowCount
        End Get
    End Property
    Private ReadOnly Property IOP301Codes_Updatable() As Integer Implements IOP301Codes.Updatable
        Get
            Return Updatable
        End Get
    End Property
    Private Function IOP301Codes_NummerZiehen() As Integer Implements IOP301Codes.NummerZiehen
        Return NummerZiehen()
    End Function
    Private Sub IOP301Codes_Edit() Implements IOP301Codes.Edit
        Edit()
    End Sub
    ''' <summary>
    ''' An omitted nNummer arrives as Nothing here and is passed on unchanged.
    ''' </summary>
    Private Sub IOP301Codes_AddNew(Optional nNummer As Object = Nothing) Implements IOP301Codes.AddNew
        AddNew(nNummer)
    End Sub
    Private Sub IOP301Codes_Update() Implements IOP301Codes.Update
        Update()
    End Sub
    Private Sub IOP301Codes_Delete() Implements IOP301Codes.Delete
        Delete()
    End Sub
    ''' <summary>
    ''' Passes both Move arguments through in their original order.
    ''' </summary>
    Private Sub IOP301Codes_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IOP301Codes.Move
        Move(nZeilen, KennungLesen)
    End Sub
    Private Sub IOP301Codes_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IOP301Codes.MoveFirst
        MoveFirst(KennungLesen)
    End Sub
    Private Sub IOP301Codes_MoveLast(Optional KennungLesen As Object = Nothing) Implements IOP301Codes.MoveLast
        MoveLast(KennungLesen)
    End Sub
    Private Sub IOP301Codes_MoveNext(Optional KennungLesen As Object = Nothing) Implements IOP301Codes.MoveNext
        MoveNext(KennungLesen)
    End Sub
    Private Sub IOP301Codes_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IOP301Codes.MovePrevious
        MovePrevious(KennungLesen)
    End Sub
    Private Sub IOP301Codes_Requery(nZeilen As Integer) Implements IOP301Codes.Requery
        Requery(nZeilen)
    End Sub
    ''' <summary>
    ''' Routes to the overridden StringRef, which in turn passes through to the base class.
    ''' </summary>
    Private Property IOP301Codes_StringRef() As String Implements IOP301Codes.StringRef
        Get
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property
    ''' <summary>
    ''' Routes to the overridden NoDestroy, so the interface reads and writes the base class flag.
    ''' </summary>
    Private Property IOP301Codes_NoDestroy() As Boolean Implements IOP301Codes.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property
End Class
