Imports System.Runtime.InteropServices

'''<summary>
'''* Die IDL:PCS/ZertifikatRequest:1.0 Klasse im Package PriteRia
'''</summary>
<ComVisible(True)> _
<Guid("5603189F-3AFB-5474-9799-60DA3ACEA56C")> _
<ProgId("PriteRia.ZertifikatRequest")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IZertifikatRequest))> _
Public NotInheritable Class ZertifikatRequest
    Inherits PCSObject
    Implements IZertifikatRequest

    '''<summary>
    '''* Eine eindeutige Kennung für diese Klasse.
    '''**  @attribute ReadOnly
    '''</summary>
    Const sTypeId As String = "IDL:PCS/ZertifikatRequest:1.0"
    '''<summary>
    '''* Eine eindeutige Kennung für diese Klasse.
    '''**  @attribute ReadOnly
    '''</summary>
    Const _sClassName As String = "ZertifikatRequest"

    ''' <summary>
    ''' Every member of this class forwards to the remote object through ClntOrbHelper, using
    ''' CheckRef() as the target. The class keeps no field values of its own, so each property read
    ''' or write is a separate call to the server. COM clients reach it only through
    ''' IZertifikatRequest (ClassInterfaceType.None). The Guid and ProgId above are what registered
    ''' clients bind to, so changing either breaks existing registrations.
    ''' </summary>
    Public Overrides Function getId() As String
        ' This returns the fixed IDL type id. Callers comparing it against the id string see
        ' exactly the constant above.
        Return sTypeId
    End Function

    ''' <summary>
    ''' This returns the short class name, not the IDL id that getId returns.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' The constant matches the text after the dot in the ProgId attribute,
            ' PriteRia.ZertifikatRequest, but nothing in the code ties the two together. Renaming
            ' one leaves the other unchanged, and getId keeps returning the longer IDL form in
            ' sTypeId.
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function Export(Optional ByVal isStruktur = Nothing)
        ' A Static local in an instance method is kept per instance and initialised once. This
        ' name array is built on the first call and reused after that. Its entries name the
        ' forwarded arguments in the same order as they are passed below, so they must change
        ' together.
        Static sa As String() = {"isStruktur"}
        ' CheckRef() is evaluated inside the Try, so a PCSVBException raised while getting the
        ' target becomes a COMException just like one raised by the remote call. Neither
        ' isStruktur nor the function result has a declared type, so both are Object. Whatever the
        ' helper returns is handed back without any conversion, and an omitted isStruktur goes out
        ' as Nothing.
        Try
            ' The remote method is named by a plain string. Renaming the .NET member leaves the
            ' remote call as it is, and a misspelt string fails only at run time on the server
            ' side.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", sa, isStruktur)
        Catch pe As PCSVBException
            ' COM callers see only the HRESULT built here: the fixed base &H800A0000 plus the
            ' server's error number. Number 13 arrives as &H800A000D. Numbers of &H10000 or more
            ' spill out of the low 16 bits. Only PCSVBException is translated; any other exception
            ' leaves this method unchanged.
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function ObjektLeseFelder()
        ' A call without parameters still passes a name array; here it is empty.
        Static sa As String() = {}
        ' The result is returned as an untyped Object, exactly as the helper gives it. The
        ' matching count comes from ObjektLeseFelderAnzahl, which is a call of its own. This
        ' method neither fetches nor checks that count, so the list and its count come from two
        ' separate requests.
        Try
            ' The remote name here is the same text as the .NET method name. fnv_ is the form this
            ' class uses for every call that takes no arguments and returns Object. The
            ' ObjektSchreibFelder, ObjektIdentifikationsFelder, ObjektKennung, ObjektKriterien and
            ' Liste members use it as well.
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sa)
        Catch pe As PCSVBException
            ' Worked value: pe.number 5 gives &H800A0005. In VB the literal &H800A0000 is an
            ' Integer with the sign bit set, which is -2146828288. The sum is therefore
            ' -2146828283, and a COM client sees that as the HRESULT 0x800A0005. A client that
            ' reads only the low 16 bits gets back the server's number 5.
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function ObjektSchreibFelder()
        ' Apart from the remote name, this is ObjektLeseFelder line for line. The count for this
        ' list comes from ObjektSchreibFelderAnzahl, again in a call of its own, and nothing here
        ' checks that the list and the count agree.
        Static sa As String() = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sa)
        Catch pe As PCSVBException
            ' A failure in the write list surfaces as the same kind of COMException as the read
            ' list, so a COM caller can only tell the two apart by which method it called.
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function ObjektIdentifikationsFelder()
        ' Unlike the read and write lists, this list has no Anzahl counterpart in the class. Its
        ' size can only be learned from the Object that comes back.
        Static sa As String() = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub ZertifikatRequestLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sSerienNummer As Object = Nothing, Optional ByRef lTrustCenter As Object = Nothing, Optional ByRef sTrustCenterName As Object = Nothing, Optional ByRef sTrustCenterStraße As Object = Nothing, Optional ByRef sTrustCenterOrt As Object = Nothing, Optional ByRef sTrustCenterTelefon As Object = Nothing, Optional ByRef sTrustCenterFax As Object = Nothing, Optional ByRef sTeilnehmerName As Object = Nothing, Optional ByRef sTeilnehmerIK As Object = Nothing, Optional ByRef sTeilnehmerISDN As Object = Nothing, Optional ByRef sTeilnehmerStraße As Object = Nothing, Optional ByRef sTeilnehmerOrt As Object = Nothing, Optional ByRef sTeilnehmerAnsprechpartner As Object = Nothing, Optional ByRef sTeilnehmerTelefon As Object = Nothing, Optional ByRef sTeilnehmerFax As Object = Nothing, Optional ByRef sTeilnehmerVerfahren As Object = Nothing, Optional ByRef sSchlüsselGeneriert As Object = Nothing, Optional ByRef sSchlüsselGültigAb As Object = Nothing, Optional ByRef sSchlüsselGültigBis As Object = Nothing, Optional ByRef sSchlüsselPrüfsumme As Object = Nothing, Optional ByRef sSchlüsselDatei As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sDatum As Object = Nothing, Optional ByRef sUnterschrift As Object = Nothing)
        ' There are 26 names, one for each ByRef argument, in the same order as the call below.
        ' The write list in ZertifikatRequestSchreiben has 25 because it has no nNummer.
        Static sa As String() = {"nNummer", "sKennung", "sSerienNummer", "lTrustCenter", "sTrustCenterName", "sTrustCenterStraße", "sTrustCenterOrt", "sTrustCenterTelefon", "sTrustCenterFax", "sTeilnehmerName", "sTeilnehmerIK", "sTeilnehmerISDN", "sTeilnehmerStraße", "sTeilnehmerOrt", "sTeilnehmerAnsprechpartner", "sTeilnehmerTelefon", "sTeilnehmerFax", "sTeilnehmerVerfahren", "sSchlüsselGeneriert", "sSchlüsselGültigAb", "sSchlüsselGültigBis", "sSchlüsselPrüfsumme", "sSchlüsselDatei", "sOrt", "sDatum", "sUnterschrift"}
        ' RecordLesen passes 26 array slots that all start as Nothing. Through that path, every
        ' ByRef argument therefore reaches the helper holding Nothing before the helper fills it.
        Try
            ' All 26 arguments are ByRef so the returned values land in the caller's variables.
            ' For an argument the caller omits, VB passes a temporary holding Nothing, and
            ' whatever comes back for it is dropped.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "ZertifikatRequestLesen", sa, nNummer, sKennung, sSerienNummer, lTrustCenter, sTrustCenterName, sTrustCenterStraße, sTrustCenterOrt, sTrustCenterTelefon, sTrustCenterFax, sTeilnehmerName, sTeilnehmerIK, sTeilnehmerISDN, sTeilnehmerStraße, sTeilnehmerOrt, sTeilnehmerAnsprechpartner, sTeilnehmerTelefon, sTeilnehmerFax, sTeilnehmerVerfahren, sSchlüsselGeneriert, sSchlüsselGültigAb, sSchlüsselGültigBis, sSchlüsselPrüfsumme, sSchlüsselDatei, sOrt, sDatum, sUnterschrift)
        Catch pe As PCSVBException
            ' A failure here ends RecordLesen before it builds its Record. That caller gets this
            ' COMException, never a Record with some fields filled and others left empty.
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub ZertifikatRequestSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sSerienNummer As Object = Nothing, Optional ByVal lTrustCenter As Object = Nothing, Optional ByVal sTrustCenterName As Object = Nothing, Optional ByVal sTrustCenterStraße As Object = Nothing, Optional ByVal sTrustCenterOrt As Object = Nothing, Optional ByVal sTrustCenterTelefon As Object = Nothing, Optional ByVal sTrustCenterFax As Object = Nothing, Optional ByVal sTeilnehmerName As Object = Nothing, Optional ByVal sTeilnehmerIK As Object = Nothing, Optional ByVal sTeilnehmerISDN As Object = Nothing, Optional ByVal sTeilnehmerStraße As Object = Nothing, Optional ByVal sTeilnehmerOrt As Object = Nothing, Optional ByVal sTeilnehmerAnsprechpartner As Object = Nothing, Optional ByVal sTeilnehmerTelefon As Object = Nothing, Optional ByVal sTeilnehmerFax As Object = Nothing, Optional ByVal sTeilnehmerVerfahren As Object = Nothing, Optional ByVal sSchlüsselGeneriert As Object = Nothing, Optional ByVal sSchlüsselGültigAb As Object = Nothing, Optional ByVal sSchlüsselGültigBis As Object = Nothing, Optional ByVal sSchlüsselPrüfsumme As Object = Nothing, Optional ByVal sSchlüsselDatei As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sDatum As Object = Nothing, Optional ByVal sUnterschrift As Object = Nothing)
        ' This list is the read list without nNummer, so the first name here is sKennung. Keep the
        ' order in step with the argument list below.
        Static sa As String() = {"sKennung", "sSerienNummer", "lTrustCenter", "sTrustCenterName", "sTrustCenterStraße", "sTrustCenterOrt", "sTrustCenterTelefon", "sTrustCenterFax", "sTeilnehmerName", "sTeilnehmerIK", "sTeilnehmerISDN", "sTeilnehmerStraße", "sTeilnehmerOrt", "sTeilnehmerAnsprechpartner", "sTeilnehmerTelefon", "sTeilnehmerFax", "sTeilnehmerVerfahren", "sSchlüsselGeneriert", "sSchlüsselGültigAb", "sSchlüsselGültigBis", "sSchlüsselPrüfsumme", "sSchlüsselDatei", "sOrt", "sDatum", "sUnterschrift"}
        ' Every parameter is optional and ByVal, so a caller can name only the fields it wants,
        ' for example sOrt:="X". The other 24 are still forwarded in their places as Nothing, so
        ' this call always carries 25 values.
        Try
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "ZertifikatRequestSchreiben", sa, sKennung, sSerienNummer, lTrustCenter, sTrustCenterName, sTrustCenterStraße, sTrustCenterOrt, sTrustCenterTelefon, sTrustCenterFax, sTeilnehmerName, sTeilnehmerIK, sTeilnehmerISDN, sTeilnehmerStraße, sTeilnehmerOrt, sTeilnehmerAnsprechpartner, sTeilnehmerTelefon, sTeilnehmerFax, sTeilnehmerVerfahren, sSchlüsselGeneriert, sSchlüsselGültigAb, sSchlüsselGültigBis, sSchlüsselPrüfsumme, sSchlüsselDatei, sOrt, sDatum, sUnterschrift)
        Catch pe As PCSVBException
            ' RecordSchreiben and the COM wrapper both reach the server through this call, so both
            ' report a failed bulk write as this COMException.
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is read-only both here and on the interface. NummerZiehen is a separate method that
    ''' also yields an Integer from the server, and nothing in this class links the two values or
    ''' stores either of them.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static sa As String() = {}
            Try
                ' Nummer has no put_ call in this class, which matches its absence from the
                ' ZertifikatRequestSchreiben list. In this class only AddNew takes a number going
                ' in.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sa)
            Catch pe As PCSVBException
                ' The getter can fail like any other member. Reading Nummer after a failed
                ' OpenObject or OpenRecordSet raises this COMException rather than returning 0.
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Writing Kennung and then reading it back takes two separate calls, put_Kennung and
    ''' get_Kennung. To change many fields at once, ZertifikatRequestSchreiben sends all 25 in one
    ''' call instead.
    ''' </summary>
    Public Property Kennung() As String
        Set(ByVal Value As String)
            ' The name sent is the lowercase string "value". VB ignores case in identifiers, but
            ' this string reaches the helper exactly as written, so its spelling and case must be
            ' kept as they are.
            Static sa As String() = {"value"}
            Try
                ' Value is typed String, so any conversion of the caller's value to text has
                ' already happened before this line runs. An Integer assigned from a COM Variant,
                ' for example, arrives here as its text form.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            ' This empty array is a Static local of its own, separate from the setter's {"value"}
            ' array. Each accessor of a property keeps its own name list.
            Static sa As String() = {}
            Try
                ' The read side uses fns_ and the write side uses prc_vs. Every other String
                ' property with a setter below follows the same pair, so a new String property
                ' should too.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The bulk counterpart is the argument named sSerienNummer. It is at position 3 in
    ''' ZertifikatRequestLesen but at position 2 in ZertifikatRequestSchreiben, because the write
    ''' list drops nNummer.
    ''' </summary>
    Public Property SerienNummer() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_SerienNummer", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SerienNummer", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Record.lTrustCenter is Int32 like this property. ZertifikatRequestLesen and
    ''' ZertifikatRequestSchreiben declare lTrustCenter as Object, though, so on the .NET side only
    ''' this property and the two Record methods fix its type.
    ''' </summary>
    Public Property TrustCenter() As Integer
        Set(ByVal Value As Integer)
            Static sa As String() = {"value"}
            Try
                ' TrustCenter is the only settable property here typed Integer rather than String,
                ' so it goes through a different helper from the string setters.
                ClntOrbHelper.prc_vl(CheckRef(), "put_TrustCenter", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                ' Reading uses fnl_, which returns an Integer, and writing uses prc_vl. Changing
                ' this property's type means switching to the pair that other members of the new
                ' type use, such as prc_vf and fnf_ for Single in PercentPosition.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_TrustCenter", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' In RecordLesen this value is slot 4, and in Record it is sTrustCenterName. Record is a
    ''' structure filled once when it is built, so a change made later through this property leaves
    ''' a Record already read unchanged.
    ''' </summary>
    Public Property TrustCenterName() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TrustCenterName", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TrustCenterName", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Only the remote strings are transliterated. The interface member, the Record field and the
    ''' bulk name arrays all keep ß; for example, the ZertifikatRequestLesen list sends
    ''' "sTrustCenterStraße" with ß. A search for one spelling will not find the other.
    ''' </summary>
    Public Property TrustCenterStraße() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' The remote name spells ß as ss, unlike the .NET property name. Keep the
                ' transliterated string when editing, because the server is called by this string.
                ClntOrbHelper.prc_vs(CheckRef(), "put_TrustCenterStrasse", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                ' Same transliteration as the setter. Both strings must stay spelt alike.
                Return ClntOrbHelper.fns_(CheckRef(), "get_TrustCenterStrasse", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each field here costs one call per read. Reading TrustCenterName, TrustCenterStraße,
    ''' TrustCenterOrt, TrustCenterTelefon and TrustCenterFax one by one makes five calls, while
    ''' RecordLesen gets all 26 values in one call.
    ''' </summary>
    Public Property TrustCenterOrt() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TrustCenterOrt", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TrustCenterOrt", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The value is String in the property and in Record, and RecordLesen fills it with
    ''' Convert.ToString. No numeric conversion of telephone values happens anywhere in this class.
    ''' </summary>
    Public Property TrustCenterTelefon() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TrustCenterTelefon", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TrustCenterTelefon", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Its Record field, sTrustCenterFax, is slot 8 in RecordLesen and the last of the TrustCenter
    ''' group. Slot 9 starts the Teilnehmer group.
    ''' </summary>
    Public Property TrustCenterFax() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TrustCenterFax", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TrustCenterFax", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The Teilnehmer group runs from slot 9 to slot 17 in RecordLesen, in the same order as these
    ''' nine properties are declared, from TeilnehmerName to TeilnehmerVerfahren.
    ''' </summary>
    Public Property TeilnehmerName() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerName", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerName", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' RecordLesen fills the matching field sTeilnehmerIK from slot 10. If that slot comes back as
    ''' Nothing, it becomes an empty string there, while this getter returns whatever fns_ yields.
    ''' </summary>
    Public Property TeilnehmerIK() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerIK", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerIK", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is slot 11 in RecordLesen. Like the other Teilnehmer fields, it is written singly
    ''' through put_ here or together with the rest through ZertifikatRequestSchreiben.
    ''' </summary>
    Public Property TeilnehmerISDN() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerISDN", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerISDN", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    Public Property TeilnehmerStraße() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' The remote name uses ss for ß, as with TrustCenterStrasse.
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerStrasse", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                ' The getter's remote string must match the setter's "put_TeilnehmerStrasse" apart
                ' from the prefix. Spelling it with ß here would call a name that the setter never
                ' uses.
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerStrasse", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' TeilnehmerOrt (slot 13) and the plain Ort property (slot 23) are different fields. Their
    ''' remote names, put_TeilnehmerOrt and put_Ort, differ only by the prefix, so the two are easy
    ''' to confuse when editing.
    ''' </summary>
    Public Property TeilnehmerOrt() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerOrt", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerOrt", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is slot 14 in RecordLesen and argument 14 of ZertifikatRequestSchreiben, since the
    ''' write list is shifted by one against the read list.
    ''' </summary>
    Public Property TeilnehmerAnsprechpartner() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerAnsprechpartner", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerAnsprechpartner", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Slots 15 and 16 hold TeilnehmerTelefon and TeilnehmerFax. Both are plain text with no
    ''' conversion on this side, like the TrustCenter telephone fields.
    ''' </summary>
    Public Property TeilnehmerTelefon() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerTelefon", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerTelefon", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    Public Property TeilnehmerFax() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerFax", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerFax", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is the last Teilnehmer field, slot 17. The five Schlüssel fields follow in slots 18 to
    ''' 22.
    ''' </summary>
    Public Property TeilnehmerVerfahren() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TeilnehmerVerfahren", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_TeilnehmerVerfahren", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The five Schlüssel properties fill slots 18 to 22 of RecordLesen in declaration order:
    ''' Generiert, GültigAb, GültigBis, Prüfsumme and Datei.
    ''' </summary>
    Public Property SchlüsselGeneriert() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' The remote names spell ü as ue, unlike the .NET name. This applies to all the
                ' Schluessel members below.
                ClntOrbHelper.prc_vs(CheckRef(), "put_SchluesselGeneriert", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SchluesselGeneriert", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' GültigAb and GültigBis are typed String, so this class neither parses dates nor checks that
    ''' Ab comes before Bis. Whatever text the server holds passes through unchanged.
    ''' </summary>
    Public Property SchlüsselGültigAb() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' Both the ü in Schlüssel and the one in Gültig become ue in the remote name.
                ClntOrbHelper.prc_vs(CheckRef(), "put_SchluesselGueltigAb", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SchluesselGueltigAb", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is slot 20 in RecordLesen. It is sent in the bulk write right after sSchlüsselGültigAb,
    ''' so swapping those two arguments would swap the stored dates without any error.
    ''' </summary>
    Public Property SchlüsselGültigBis() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' The remote name uses the same ue spelling as SchluesselGueltigAb.
                ClntOrbHelper.prc_vs(CheckRef(), "put_SchluesselGueltigBis", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SchluesselGueltigBis", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The checksum is handled as plain String. This class neither computes nor verifies it against
    ''' SchlüsselDatei or any other field.
    ''' </summary>
    Public Property SchlüsselPrüfsumme() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ' Both ü in this name become ue in the remote string.
                ClntOrbHelper.prc_vs(CheckRef(), "put_SchluesselPruefsumme", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SchluesselPruefsumme", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is slot 22, the last Schlüssel field. Like the others, its remote name spells Schlüssel
    ''' as Schluessel.
    ''' </summary>
    Public Property SchlüsselDatei() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_SchluesselDatei", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SchluesselDatei", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Ort, Datum and Unterschrift fill the last three slots, 23 to 25, and they are also the last
    ''' three arguments of both bulk calls, in the same order.
    ''' </summary>
    Public Property Ort() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Ort", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Ort", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Datum is a String, not a Date, so no culture-dependent date formatting or parsing happens in
    ''' this class in either direction.
    ''' </summary>
    Public Property Datum() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Datum", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Datum", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The value is passed as text like the other fields. No signing or checking of it is done in
    ''' this class.
    ''' </summary>
    Public Property Unterschrift() As String
        Set(ByVal Value As String)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Unterschrift", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Unterschrift", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Because this is the Default property, obj("Name") reads or writes one field by name through
    ''' get_Feld and put_Feld.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            ' sFeldName is sent as text and the result comes back as an untyped Object. The
            ' value's type is therefore whatever the helper returns, unlike the typed properties
            ' above.
            Static sa As String() = {"sFeldName"}
            Try
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sa, sFeldName)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The name comes before the value, matching the argument order of the call below.
            Static sa As String() = {"sFeldName", "value"}
            Try
                ' Setting a field by name is a single put_Feld call, just as each typed setter is
                ' a single call. Several fields set through Feld therefore take several calls.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sa, sFeldName, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The value is returned as Object without conversion, unlike Nummer, which is typed Integer.
    ''' Nothing is cached, so two reads make two calls.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is the only String among the three read-only Objekt properties. fns_ returns it typed,
    ''' while ObjektKennung and ObjektKriterien stay Object.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This property is read-only and untyped. There is no matching setter in this class or on the
    ''' interface.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        ' sFelder is Object, so a caller may pass any value. Omitting it forwards Nothing, and the
        ' result also comes back as an untyped Object.
        Static sa As String() = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sa, sFelder)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        ' OpenObject is the only member in the Open and Close group with a required String
        ' argument. OpenRecordSet takes only optional Object arguments, and both Close methods
        ' take none.
        Static sa As String() = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sa, sSessionId)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub CloseObject()
        ' Nothing in this class changes after CloseObject. Later members still call CheckRef() and
        ' the helper exactly as before.
        Static sa As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        ' bNoReadFirst is declared Object, not Boolean, so a caller can pass any value. The class
        ' forwards all three arguments without looking at them.
        Static sa As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' Omitted optional arguments are forwarded as Nothing, each in its own position.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sa, sWhere, sSortedBy, bNoReadFirst)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub CloseRecordSet()
        ' There is no cached record-set state in this class to reset, so this only forwards. BOF,
        ' EOF and the position properties are fetched from the server whenever they are read.
        Static sa As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        ' The count is returned typed as Integer via fnl_, while ObjektLeseFelder returns an
        ' untyped Object. They are separate calls, and nothing here checks that they agree.
        Static sa As String() = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer
        ' This is the count that matches ObjektSchreibFelder. It uses the same helper form and the
        ' same error translation as the read-side count.
        Static sa As String() = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' The setter sends sFelder and then the value. The getter sends only sFelder, so the two name
    ''' arrays differ.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal Value As Object)
            Static sa As String() = {"sFelder", "value"}
            Try
                ' Both sFelder and Value are Object, so the helper takes two untyped arguments.
                ' The two entries in the name array must stay in the order of this argument list.
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sa, sFelder, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {"sFelder"}
            Try
                ' The getter sends only sFelder, as its own one-name array shows. A caller that
                ' reads back with the same sFelder it used for writing makes two independent
                ' calls.
                Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sa, sFelder)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        ' Objekt and RecordSetAusgabe have the same shape, one optional Object sFelder and an
        ' Object result. They differ only in the remote name they call.
        Static sa As String() = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sa, sFelder)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' Liste is read-only and, unlike Objekt, takes no sFelder argument. Its result is returned as
    ''' an untyped Object.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        ' Inside this method the parameter Feld hides the Default property Feld, so every use of
        ' Feld here means the ByRef String and never the indexer.
        Static sa As String() = {"Feld", "Where"}
        Try
            ' Feld is ByRef, so this call uses a different helper from the one FelderLesen uses.
            ' Anything returned for Feld lands in the caller's string.
            Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sa, Feld, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        ' Felders is not inspected here; Felder is Object, so a caller can pass any value, and the
        ' class forwards it unchanged before the String Where.
        Static sa As String() = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sa, Felder, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        ' RecordSetLesen has the same argument list and the same helper as FelderLesen. Only the
        ' remote name differs, so when editing, the two strings are easy to mix up.
        Static sa As String() = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sa, Felder, Where)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    ''' No range check is made on this side. A negative or too large position is passed on as given,
    ''' and any PCSVBException the server raises for it becomes a COMException.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Set(ByVal Value As Integer)
            Static sa As String() = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' BOF and EOF are fetched in separate calls, so testing both costs two calls each time. fnb_
    ''' is the form every Boolean getter in this class uses: BOF, EOF, LockEdits and Restartable.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount call different remote names, get_Count and get_RowCount, and both return
    ''' Integer. This class does not relate the two values.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A loop that tests EOF and then calls MoveNext makes two calls per step, because neither
    ''' value is held locally.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' LockEdits can only be read. Neither this class nor the interface has a setter for it.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three read-only String getters that
    ''' use fns_. None of them can be set through this class.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The value is passed as given, with no check on its range. The getter uses fnf_, the only
    ''' Single-returning form in this class.
    ''' </summary>
    Public Property PercentPosition() As Single
        Set(ByVal Value As Single)
            Static sa As String() = {"value"}
            Try
                ' PercentPosition is a Single, the only floating-point value this class passes.
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sa, Value)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Set
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This is a read-only Boolean fetched on each access. It is not consulted by Requery or any
    ''' other member of this class.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' RowCount is a separate remote call from Count. Both return Integer and neither is cached.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Updatable is typed Integer, unlike BOF, EOF, LockEdits and Restartable, which are Boolean.
    ''' Any integer the server returns is passed on without being narrowed to true or false.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Static sa As String() = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sa)
            Catch pe As PCSVBException
                Throw New COMException(pe.p_description, &H800A0000 + pe.number)
            End Try
        End Get
    End Property

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Function NummerZiehen() As Integer
        ' The result is not kept, so each call makes a new request. Nothing here passes it on to
        ' AddNew or compares it with Nummer.
        Static sa As String() = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Function

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub Edit()
        ' Edit, AddNew, Update and Delete each send one call and keep no local state. This class
        ' does not check the order in which they are called.
        Static sa As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        ' nNummer is Object, so a caller can pass a number, text or nothing at all. The class
        ' forwards it without checking it.
        Static sa As String() = {"nNummer"}
        Try
            ' When the caller omits nNummer, Nothing is sent in its place.
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sa, nNummer)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub Update()
        ' Update takes no arguments. Whatever was set through the typed setters or Feld has
        ' already gone out in those earlier calls.
        Static sa As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub Delete()
        ' Delete has no confirmation or local bookkeeping. A second Delete sends a second call.
        Static sa As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", sa)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        ' nZeilen is required while KennungLesen is optional. Omitting KennungLesen sends Nothing
        ' in second place.
        Static sa As String() = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is a plain Integer while KennungLesen is Object, so the helper differs from
            ' the one used by MoveFirst and the other Move members.
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sa, nZeilen, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        ' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape. Each has its own Static
        ' array holding the same single name, KennungLesen.
        Static sa As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sa, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sa As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sa, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sa As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sa, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sa As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sa, KennungLesen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Exportierte Methode
    '''</summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        ' nZeilen is a required Integer, and no check is made on it here before it is forwarded.
        Static sa As String() = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sa, nZeilen)
        Catch pe As PCSVBException
            Throw New COMException(pe.p_description, &H800A0000 + pe.number)
        End Try
    End Sub

    ''' <summary>
    '''* Relation zum Zertifikat Request.
    '''</summary>
    <Serializable()> _
    <ComVisible(False)> _
    Public Structure Record

        '''<summary>
        '''* Nummer des Zertifikats.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public nNummer As Int32
        '''<summary>
        '''* Standardkennung des Zertifikats.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sKennung As String
        '''<summary>
        '''* Seriennummer des Zertifikats.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSerienNummer As String
        '''<summary>
        '''* Kleines Trust-Center auf dem das Zertifikat abgelegt ist.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public lTrustCenter As Int32
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTrustCenterName As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTrustCenterStraße As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTrustCenterOrt As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTrustCenterTelefon As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTrustCenterFax As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerName As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerIK As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerISDN As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerStraße As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerOrt As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerAnsprechpartner As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerTelefon As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerFax As String
        '''<summary>
        '''* Bezeichnung.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sTeilnehmerVerfahren As String
        '''<summary>
        '''* Generierung des Schlüssels.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSchlüsselGeneriert As String
        '''<summary>
        '''* GültigAb des Schlüssels.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSchlüsselGültigAb As String
        '''<summary>
        '''* GültigBis des Schlüssels.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSchlüsselGültigBis As String
        '''<summary>
        '''* Prüfsumme des Schlüssels.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSchlüsselPrüfsumme As String
        '''<summary>
        '''* Dateiname des Schlüssels.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sSchlüsselDatei As String
        '''<summary>
        '''* Praxis-Ort.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sOrt As String
        '''<summary>
        '''* Datum der Unterschrift.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sDatum As String
        '''<summary>
        '''* Unterschrift.
        ''' 
        '''*  @cardinality 1
        '''</summary>
        Public sUnterschrift As String

    End Structure

    ''' <summary>
    '''* Methode passend zu Record.
    '''</summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' With an upper bound of 25 the array has 26 slots, 0 through 25, one for each
        ' ZertifikatRequestLesen parameter.
        Dim oReturnParams(25) As Object

        ' VB passes array elements given to ByRef parameters by reference, so after this call each
        ' slot holds what came back for that parameter. The named arguments fix which slot feeds
        ' which parameter. These slot numbers must match the ones converted below.
        ZertifikatRequestLesen( _
            nNummer:=oReturnParams(0), _
            sKennung:=oReturnParams(1), _
            sSerienNummer:=oReturnParams(2), _
            lTrustCenter:=oReturnParams(3), _
            sTrustCenterName:=oReturnParams(4), _
            sTrustCenterStraße:=oReturnParams(5), _
            sTrustCenterOrt:=oReturnParams(6), _
            sTrustCenterTelefon:=oReturnParams(7), _
            sTrustCenterFax:=oReturnParams(8), _
            sTeilnehmerName:=oReturnParams(9), _
            sTeilnehmerIK:=oReturnParams(10), _
            sTeilnehmerISDN:=oReturnParams(11), _
            sTeilnehmerStraße:=oReturnParams(12), _
            sTeilnehmerOrt:=oReturnParams(13), _
            sTeilnehmerAnsprechpartner:=oReturnParams(14), _
            sTeilnehmerTelefon:=oReturnParams(15), _
            sTeilnehmerFax:=oReturnParams(16), _
            sTeilnehmerVerfahren:=oReturnParams(17), _
            sSchlüsselGeneriert:=oReturnParams(18), _
            sSchlüsselGültigAb:=oReturnParams(19), _
            sSchlüsselGültigBis:=oReturnParams(20), _
            sSchlüsselPrüfsumme:=oReturnParams(21), _
            sSchlüsselDatei:=oReturnParams(22), _
            sOrt:=oReturnParams(23), _
            sDatum:=oReturnParams(24), _
            sUnterschrift:=oReturnParams(25)
        )

        ' Convert turns a slot left as Nothing into 0 or an empty string, so an unset field cannot
        ' be told apart from a real 0 or empty value. A slot 0 or 3 holding text that is not a
        ' number, or DBNull, makes Convert.ToInt32 throw, and no Record is returned.
        Return New Record() With {.nNummer = Convert.ToInt32(oReturnParams(0)), _
            .sKennung = Convert.ToString(oReturnParams(1)), _
            .sSerienNummer = Convert.ToString(oReturnParams(2)), _
            .lTrustCenter = Convert.ToInt32(oReturnParams(3)), _
            .sTrustCenterName = Convert.ToString(oReturnParams(4)), _
            .sTrustCenterStraße = Convert.ToString(oReturnParams(5)), _
            .sTrustCenterOrt = Convert.ToString(oReturnParams(6)), _
            .sTrustCenterTelefon = Convert.ToString(oReturnParams(7)), _
            .sTrustCenterFax = Convert.ToString(oReturnParams(8)), _
            .sTeilnehmerName = Convert.ToString(oReturnParams(9)), _
            .sTeilnehmerIK = Convert.ToString(oReturnParams(10)), _
            .sTeilnehmerISDN = Convert.ToString(oReturnParams(11)), _
            .sTeilnehmerStraße = Convert.ToString(oReturnParams(12)), _
            .sTeilnehmerOrt = Convert.ToString(oReturnParams(13)), _
            .sTeilnehmerAnsprechpartner = Convert.ToString(oReturnParams(14)), _
            .sTeilnehmerTelefon = Convert.ToString(oReturnParams(15)), _
            .sTeilnehmerFax = Convert.ToString(oReturnParams(16)), _
            .sTeilnehmerVerfahren = Convert.ToString(oReturnParams(17)), _
            .sSchlüsselGeneriert = Convert.ToString(oReturnParams(18)), _
            .sSchlüsselGültigAb = Convert.ToString(oReturnParams(19)), _
            .sSchlüsselGültigBis = Convert.ToString(oReturnParams(20)), _
            .sSchlüsselPrüfsumme = Convert.ToString(oReturnParams(21)), _
            .sSchlüsselDatei = Convert.ToString(oReturnParams(22)), _
            .sOrt = Convert.ToString(oReturnParams(23)), _
            .sDatum = Convert.ToString(oReturnParams(24)), _
            .sUnterschrift = Convert.ToString(oReturnParams(25))}
    End Function

    ''' <summary>
    '''* Methode passend zu Record.
    '''</summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As ZertifikatRequest.Record)
        ' Record.nNummer is not sent because the write call has no number parameter. Every other
        ' field is passed on each call, including fields still Nothing in a freshly created
        ' Record. r.lTrustCenter is boxed into Object here.
        ZertifikatRequestSchreiben( _
            sKennung:=r.sKennung, _
            sSerienNummer:=r.sSerienNummer, _
            lTrustCenter:=r.lTrustCenter, _
            sTrustCenterName:=r.sTrustCenterName, _
            sTrustCenterStraße:=r.sTrustCenterStraße, _
            sTrustCenterOrt:=r.sTrustCenterOrt, _
            sTrustCenterTelefon:=r.sTrustCenterTelefon, _
            sTrustCenterFax:=r.sTrustCenterFax, _
            sTeilnehmerName:=r.sTeilnehmerName, _
            sTeilnehmerIK:=r.sTeilnehmerIK, _
            sTeilnehmerISDN:=r.sTeilnehmerISDN, _
            sTeilnehmerStraße:=r.sTeilnehmerStraße, _
            sTeilnehmerOrt:=r.sTeilnehmerOrt, _
            sTeilnehmerAnsprechpartner:=r.sTeilnehmerAnsprechpartner, _
            sTeilnehmerTelefon:=r.sTeilnehmerTelefon, _
            sTeilnehmerFax:=r.sTeilnehmerFax, _
            sTeilnehmerVerfahren:=r.sTeilnehmerVerfahren, _
            sSchlüsselGeneriert:=r.sSchlüsselGeneriert, _
            sSchlüsselGültigAb:=r.sSchlüsselGültigAb, _
            sSchlüsselGültigBis:=r.sSchlüsselGültigBis, _
            sSchlüsselPrüfsumme:=r.sSchlüsselPrüfsumme, _
            sSchlüsselDatei:=r.sSchlüsselDatei, _
            sOrt:=r.sOrt, _
            sDatum:=r.sDatum, _
            sUnterschrift:=r.sUnterschrift
        )
    End Sub

#Region "Vb.net-Anbindung (.net-Wrapper)"
    ''' <summary>
    ''' The private IZertifikatRequest_ members carry the COM interface and only forward to the
    ''' public members. A new public member stays invisible to COM until it is declared on
    ''' IZertifikatRequest and wired up here.
    ''' </summary>
    Private Function IZertifikatRequest_Export(Optional ByVal isStruktur = Nothing) As Object _
        Implements IZertifikatRequest.Export
        ' isStruktur is passed straight through, including Nothing when the COM caller leaves it
        ' out.
        Return Export(isStruktur)
    End Function

    Private Function IZertifikatRequest_ObjektLeseFelder() As Object _
        Implements IZertifikatRequest.ObjektLeseFelder
        ' The result is returned unchanged, so the COM caller gets the same Object the public
        ' method returned.
        Return ObjektLeseFelder()
    End Function

    Private Function IZertifikatRequest_ObjektSchreibFelder() As Object _
        Implements IZertifikatRequest.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IZertifikatRequest_ObjektIdentifikationsFelder() As Object _
        Implements IZertifikatRequest.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' This wrapper is Private, so .NET code reaches it only through an IZertifikatRequest
    ''' reference. Other .NET code calls the public ZertifikatRequestLesen directly.
    ''' </summary>
    Private Sub IZertifikatRequest_ZertifikatRequestLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sSerienNummer As Object = Nothing, Optional ByRef lTrustCenter As Object = Nothing, Optional ByRef sTrustCenterName As Object = Nothing, Optional ByRef sTrustCenterStraße As Object = Nothing, Optional ByRef sTrustCenterOrt As Object = Nothing, Optional ByRef sTrustCenterTelefon As Object = Nothing, Optional ByRef sTrustCenterFax As Object = Nothing, Optional ByRef sTeilnehmerName As Object = Nothing, Optional ByRef sTeilnehmerIK As Object = Nothing, Optional ByRef sTeilnehmerISDN As Object = Nothing, Optional ByRef sTeilnehmerStraße As Object = Nothing, Optional ByRef sTeilnehmerOrt As Object = Nothing, Optional ByRef sTeilnehmerAnsprechpartner As Object = Nothing, Optional ByRef sTeilnehmerTelefon As Object = Nothing, Optional ByRef sTeilnehmerFax As Object = Nothing, Optional ByRef sTeilnehmerVerfahren As Object = Nothing, Optional ByRef sSchlüsselGeneriert As Object = Nothing, Optional ByRef sSchlüsselGültigAb As Object = Nothing, Optional ByRef sSchlüsselGültigBis As Object = Nothing, Optional ByRef sSchlüsselPrüfsumme As Object = Nothing, Optional ByRef sSchlüsselDatei As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sDatum As Object = Nothing, Optional ByRef sUnterschrift As Object = Nothing) Implements IZertifikatRequest.ZertifikatRequestLesen
        ' The arguments are positional, so their order must match the declaration of
        ' ZertifikatRequestLesen exactly. The ByRef arguments pass the returned values back out to
        ' the COM caller.
        ZertifikatRequestLesen(nNummer, sKennung, sSerienNummer, lTrustCenter, sTrustCenterName, sTrustCenterStraße, sTrustCenterOrt, sTrustCenterTelefon, sTrustCenterFax, sTeilnehmerName, sTeilnehmerIK, sTeilnehmerISDN, sTeilnehmerStraße, sTeilnehmerOrt, sTeilnehmerAnsprechpartner, sTeilnehmerTelefon, sTeilnehmerFax, sTeilnehmerVerfahren, sSchlüsselGeneriert, sSchlüsselGültigAb, sSchlüsselGültigBis, sSchlüsselPrüfsumme, sSchlüsselDatei, sOrt, sDatum, sUnterschrift)
    End Sub

    ''' <summary>
    ''' Parameters declared without As are Object, matching the public ZertifikatRequestSchreiben.
    ''' </summary>
    Private Sub IZertifikatRequest_ZertifikatRequestSchreiben(Optional ByVal sKennung = Nothing, Optional ByVal sSerienNummer = Nothing, Optional ByVal lTrustCenter = Nothing, Optional ByVal sTrustCenterName = Nothing, Optional ByVal sTrustCenterStraße = Nothing, Optional ByVal sTrustCenterOrt = Nothing, Optional ByVal sTrustCenterTelefon = Nothing, Optional ByVal sTrustCenterFax = Nothing, Optional ByVal sTeilnehmerName = Nothing, Optional ByVal sTeilnehmerIK = Nothing, Optional ByVal sTeilnehmerISDN = Nothing, Optional ByVal sTeilnehmerStraße = Nothing, Optional ByVal sTeilnehmerOrt = Nothing, Optional ByVal sTeilnehmerAnsprechpartner = Nothing, Optional ByVal sTeilnehmerTelefon = Nothing, Optional ByVal sTeilnehmerFax = Nothing, Optional ByVal sTeilnehmerVerfahren = Nothing, Optional ByVal sSchlüsselGeneriert = Nothing, Optional ByVal sSchlüsselGültigAb = Nothing, Optional ByVal sSchlüsselGültigBis = Nothing, Optional ByVal sSchlüsselPrüfsumme = Nothing, Optional ByVal sSchlüsselDatei = Nothing, Optional ByVal sOrt = Nothing, Optional ByVal sDatum = Nothing, Optional ByVal sUnterschrift = Nothing) Implements IZertifikatRequest.ZertifikatRequestSchreiben
        ' The arguments are positional, so their order must match the 25 parameters of
        ' ZertifikatRequestSchreiben.
        ZertifikatRequestSchreiben(sKennung, sSerienNummer, lTrustCenter, sTrustCenterName, sTrustCenterStraße, sTrustCenterOrt, sTrustCenterTelefon, sTrustCenterFax, sTeilnehmerName, sTeilnehmerIK, sTeilnehmerISDN, sTeilnehmerStraße, sTeilnehmerOrt, sTeilnehmerAnsprechpartner, sTeilnehmerTelefon, sTeilnehmerFax, sTeilnehmerVerfahren, sSchlüsselGeneriert, sSchlüsselGültigAb, sSchlüsselGültigBis, sSchlüsselPrüfsumme, sSchlüsselDatei, sOrt, sDatum, sUnterschrift)
    End Sub

#End Region

#Region "Attribute"
    ''' <summary>
    ''' The interface exposes Nummer as read-only, like the public property.
    ''' </summary>
    Private ReadOnly Property IZertifikatRequest_Nummer() As Integer _
        Implements IZertifikatRequest.Nummer
        Get
            ' Any COMException from the public getter passes through this wrapper unchanged. The
            ' wrappers add no error handling of their own.
            Return Nummer
        End Get
    End Property

    Private Property IZertifikatRequest_Kennung() As String _
        Implements IZertifikatRequest.Kennung
        Set(ByVal Value As String)
            ' Assigning to Kennung here runs the public setter, so a write through the interface
            ' becomes a put_Kennung call and is not stored in a field.
            Kennung = Value
        End Set
        Get
            Return Kennung
        End Get
    End Property

    Private Property IZertifikatRequest_SerienNummer() As String _
        Implements IZertifikatRequest.SerienNummer
        Set(ByVal Value As String)
            SerienNummer = Value
        End Set
        Get
            Return SerienNummer
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenter() As Integer _
        Implements IZertifikatRequest.TrustCenter
        Set(ByVal Value As Integer)
            ' Value is Integer on both sides, so nothing is converted between the interface and
            ' the public property.
            TrustCenter = Value
        End Set
        Get
            Return TrustCenter
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenterName() As String _
        Implements IZertifikatRequest.TrustCenterName
        Set(ByVal Value As String)
            TrustCenterName = Value
        End Set
        Get
            Return TrustCenterName
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenterStraße() As String _
        Implements IZertifikatRequest.TrustCenterStraße
        Set(ByVal Value As String)
            ' The interface member keeps ß in its name. Only the remote string inside the public
            ' property uses ss.
            TrustCenterStraße = Value
        End Set
        Get
            Return TrustCenterStraße
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenterOrt() As String _
        Implements IZertifikatRequest.TrustCenterOrt
        Set(ByVal Value As String)
            TrustCenterOrt = Value
        End Set
        Get
            Return TrustCenterOrt
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenterTelefon() As String _
        Implements IZertifikatRequest.TrustCenterTelefon
        Set(ByVal Value As String)
            TrustCenterTelefon = Value
        End Set
        Get
            Return TrustCenterTelefon
        End Get
    End Property

    Private Property IZertifikatRequest_TrustCenterFax() As String _
        Implements IZertifikatRequest.TrustCenterFax
        Set(ByVal Value As String)
            TrustCenterFax = Value
        End Set
        Get
            Return TrustCenterFax
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerName() As String _
        Implements IZertifikatRequest.TeilnehmerName
        Set(ByVal Value As String)
            TeilnehmerName = Value
        End Set
        Get
            Return TeilnehmerName
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerIK() As String _
        Implements IZertifikatRequest.TeilnehmerIK
        Set(ByVal Value As String)
            TeilnehmerIK = Value
        End Set
        Get
            Return TeilnehmerIK
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerISDN() As String _
        Implements IZertifikatRequest.TeilnehmerISDN
        Set(ByVal Value As String)
            TeilnehmerISDN = Value
        End Set
        Get
            Return TeilnehmerISDN
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerStraße() As String _
        Implements IZertifikatRequest.TeilnehmerStraße
        Set(ByVal Value As String)
            TeilnehmerStraße = Value
        End Set
        Get
            Return TeilnehmerStraße
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerOrt() As String _
        Implements IZertifikatRequest.TeilnehmerOrt
        Set(ByVal Value As String)
            TeilnehmerOrt = Value
        End Set
        Get
            Return TeilnehmerOrt
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerAnsprechpartner() As String _
        Implements IZertifikatRequest.TeilnehmerAnsprechpartner
        Set(ByVal Value As String)
            TeilnehmerAnsprechpartner = Value
        End Set
        Get
            Return TeilnehmerAnsprechpartner
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerTelefon() As String _
        Implements IZertifikatRequest.TeilnehmerTelefon
        Set(ByVal Value As String)
            TeilnehmerTelefon = Value
        End Set
        Get
            Return TeilnehmerTelefon
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerFax() As String _
        Implements IZertifikatRequest.TeilnehmerFax
        Set(ByVal Value As String)
            TeilnehmerFax = Value
        End Set
        Get
            Return TeilnehmerFax
        End Get
    End Property

    Private Property IZertifikatRequest_TeilnehmerVerfahren() As String _
        Implements IZertifikatRequest.TeilnehmerVerfahren
        Set(ByVal Value As String)
            TeilnehmerVerfahren = Value
        End Set
        Get
            Return TeilnehmerVerfahren
        End Get
    End Property

    Private Property IZertifikatRequest_SchlüsselGeneriert() As String _
        Implements IZertifikatRequest.SchlüsselGeneriert
        Set(ByVal Value As String)
            ' The interface, the wrapper and the public property all spell Schlüssel with ü. The
            ' ue spelling appears only in the remote strings.
            SchlüsselGeneriert = Value
        End Set
        Get
            Return SchlüsselGeneriert
        End Get
    End Property

    Private Property IZertifikatRequest_SchlüsselGültigAb() As String _
        Implements IZertifikatRequest.SchlüsselGültigAb
        Set(ByVal Value As String)
            SchlüsselGültigAb = Value
        End Set
        Get
            Return SchlüsselGültigAb
        End Get
    End Property

    Private Property IZertifikatRequest_SchlüsselGültigBis() As String _
        Implements IZertifikatRequest.SchlüsselGültigBis
        Set(ByVal Value As String)
            SchlüsselGültigBis = Value
        End Set
        Get
            Return SchlüsselGültigBis
        End Get
    End Property

    Private Property IZertifikatRequest_SchlüsselPrüfsumme() As String _
        Implements IZertifikatRequest.SchlüsselPrüfsumme
        Set(ByVal Value As String)
            SchlüsselPrüfsumme = Value
        End Set
        Get
            Return SchlüsselPrüfsumme
        End Get
    End Property

    Private Property IZertifikatRequest_SchlüsselDatei() As String _
        Implements IZertifikatRequest.SchlüsselDatei
        Set(ByVal Value As String)
            SchlüsselDatei = Value
        End Set
        Get
            Return SchlüsselDatei
        End Get
    End Property

    Private Property IZertifikatRequest_Ort() As String _
        Implements IZertifikatRequest.Ort
        Set(ByVal Value As String)
            Ort = Value
        End Set
        Get
            Return Ort
        End Get
    End Property

    Private Property IZertifikatRequest_Datum() As String _
        Implements IZertifikatRequest.Datum
        Set(ByVal Value As String)
            Datum = Value
        End Set
        Get
            Return Datum
        End Get
    End Property

    Private Property IZertifikatRequest_Unterschrift() As String _
        Implements IZertifikatRequest.Unterschrift
        Set(ByVal Value As String)
            Unterschrift = Value
        End Set
        Get
            Return Unterschrift
        End Get
    End Property

    ''' <summary>
    ''' The indexer forwards both ways to the Default property Feld.
    ''' </summary>
    Private Property IZertifikatRequest_Feld(ByVal sFeldName As String) As Object _
        Implements IZertifikatRequest.Feld
        Get
            ' sFeldName is passed unchanged. Because Feld is the Default property, Feld(sFeldName)
            ' and Me(sFeldName) make the same call.
            Return Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            Feld(sFeldName) = Value
        End Set
    End Property

    Private ReadOnly Property IZertifikatRequest_ObjektKennung() As Object _
        Implements IZertifikatRequest.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_ObjektEintrag() As String _
        Implements IZertifikatRequest.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_ObjektKriterien() As Object _
        Implements IZertifikatRequest.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

#End Region

#Region "Methoden"
    Private Function IZertifikatRequest_RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object _
        Implements IZertifikatRequest.RecordSetAusgabe
        ' sFelder has no As clause here, so it is Object, matching the public parameter.
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IZertifikatRequest_OpenObject(ByVal sSessionId As String) _
        Implements IZertifikatRequest.OpenObject
        ' The session id goes through untouched as a String. An empty string is forwarded like any
        ' other value.
        OpenObject(sSessionId)
    End Sub

    Private Sub IZertifikatRequest_CloseObject() _
        Implements IZertifikatRequest.CloseObject
        CloseObject()
    End Sub

    Private Sub IZertifikatRequest_OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) _
        Implements IZertifikatRequest.OpenRecordSet
        ' The three arguments are positional and must stay in the order sWhere, sSortedBy,
        ' bNoReadFirst to match the public OpenRecordSet.
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IZertifikatRequest_CloseRecordSet() _
        Implements IZertifikatRequest.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Function IZertifikatRequest_ObjektLeseFelderAnzahl() As Integer _
        Implements IZertifikatRequest.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function IZertifikatRequest_ObjektSchreibFelderAnzahl() As Integer _
        Implements IZertifikatRequest.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    Private Property IZertifikatRequest_RecordSet(ByVal sFelder As Object) As Object _
        Implements IZertifikatRequest.RecordSet
        Set(ByVal Value As Object)
            ' The same sFelder that the interface receives is used for both set and get of the
            ' indexed public property.
            RecordSet(sFelder) = Value
        End Set
        Get
            Return RecordSet(sFelder)
        End Get
    End Property

    Private Function IZertifikatRequest_Objekt(Optional ByVal sFelder = Nothing) As Object _
        Implements IZertifikatRequest.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IZertifikatRequest_Liste() As Object _
        Implements IZertifikatRequest.Liste
        Get
            Return Liste
        End Get
    End Property

    Private Function IZertifikatRequest_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object _
        Implements IZertifikatRequest.FeldLesen
        ' The ByRef argument is handed straight through, so a value written back reaches the COM
        ' caller's variable.
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IZertifikatRequest_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object _
        Implements IZertifikatRequest.FelderLesen
        ' Felder and Where are forwarded positionally. Swapping them would hand an Object to the
        ' String parameter.
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IZertifikatRequest_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object _
        Implements IZertifikatRequest.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property IZertifikatRequest_AbsolutePosition() As Integer _
        Implements IZertifikatRequest.AbsolutePosition
        Set(ByVal Value As Integer)
            ' Both sides use Integer, so the value reaches put_AbsolutePosition exactly as the COM
            ' caller passed it.
            AbsolutePosition = Value
        End Set
        Get
            Return AbsolutePosition
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_BOF() As Boolean _
        Implements IZertifikatRequest.BOF
        Get
            Return BOF
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_Count() As Integer _
        Implements IZertifikatRequest.Count
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_EOF() As Boolean _
        Implements IZertifikatRequest.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_LockEdits() As Boolean _
        Implements IZertifikatRequest.LockEdits
        Get
            Return LockEdits
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_NameEnvironment() As String _
        Implements IZertifikatRequest.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_NameConnection() As String _
        Implements IZertifikatRequest.NameConnection
        Get
            Return NameConnection
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_NameRecordSet() As String _
        Implements IZertifikatRequest.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property

    Private Property IZertifikatRequest_PercentPosition() As Single _
        Implements IZertifikatRequest.PercentPosition
        Set(ByVal Value As Single)
            ' Single on both sides, so no rounding happens between the interface and prc_vf.
            PercentPosition = Value
        End Set
        Get
            Return PercentPosition
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_Restartable() As Boolean _
        Implements IZertifikatRequest.Restartable
        Get
            Return Restartable
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_RowCount() As Integer _
        Implements IZertifikatRequest.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private ReadOnly Property IZertifikatRequest_Updatable() As Integer _
        Implements IZertifikatRequest.Updatable
        Get
            Return Updatable
        End Get
    End Property

    Private Function IZertifikatRequest_NummerZiehen() As Integer _
        Implements IZertifikatRequest.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IZertifikatRequest_Edit() _
        Implements IZertifikatRequest.Edit
        Edit()
    End Sub

    Private Sub IZertifikatRequest_AddNew(Optional ByVal nNummer = Nothing) _
        Implements IZertifikatRequest.AddNew
        ' When the COM caller leaves out nNummer, this wrapper's own default of Nothing is passed,
        ' and the public AddNew then forwards it.
        AddNew(nNummer)
    End Sub

    Private Sub IZertifikatRequest_Update() _
        Implements IZertifikatRequest.Update
        Update()
    End Sub

    Private Sub IZertifikatRequest_Delete() _
        Implements IZertifikatRequest.Delete
        Delete()
    End Sub

    Private Sub IZertifikatRequest_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) _
        Implements IZertifikatRequest.Move
        ' This wrapper declares KennungLesen As Object, while the other Move wrappers leave it
        ' untyped. Both forms are Object.
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IZertifikatRequest_MoveFirst(Optional ByVal KennungLesen = Nothing) _
        Implements IZertifikatRequest.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IZertifikatRequest_MoveLast(Optional ByVal KennungLesen = Nothing) _
        Implements IZertifikatRequest.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IZertifikatRequest_MoveNext(Optional ByVal KennungLesen = Nothing) _
        Implements IZertifikatRequest.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IZertifikatRequest_MovePrevious(Optional ByVal KennungLesen = Nothing) _
        Implements IZertifikatRequest.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IZertifikatRequest_Requery(ByVal nZeilen As Integer) _
        Implements IZertifikatRequest.Requery
        Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' This routes through the Overrides below, so the value is held by PCSObject.
    ''' </summary>
    Private Property IZertifikatRequest_StringRef() As String _
        Implements IZertifikatRequest.StringRef
        Get
            ' Reading StringRef through the interface calls the Overrides below, which reads
            ' MyBase.StringRef. The class is NotInheritable, so no further override can come in
            ' between.
            Return StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property

    Private Property IZertifikatRequest_NoDestroy() As Boolean _
        Implements IZertifikatRequest.NoDestroy
        Get
            ' NoDestroy follows the same route as StringRef, through the Overrides to MyBase.
            Return NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            NoDestroy = Value
        End Set
    End Property

#End Region

#Region "Vererben aus PCSObject"
    ''' <summary>
    ''' This override only hands the value to the base class and keeps no state of its own. It
    ''' exists so the interface member above has a member of this class to call.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Set(ByVal Value As String)
            ' Setting through MyBase runs PCSObject's own setter. This class adds nothing before
            ' or after it.
            MyBase.StringRef = Value
        End Set
        Get
            Return MyBase.StringRef
        End Get
    End Property
    ''' <summary>
    ''' Like StringRef, the value is stored and read only through MyBase.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Set(ByVal Value As Boolean)
            ' As with StringRef, any effect of NoDestroy comes from the base setter alone.
            MyBase.NoDestroy = Value
        End Set
        Get
            Return MyBase.NoDestroy
        End Get
    End Property
#End Region

End Class
