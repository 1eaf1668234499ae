' Exposes a remote SegmentFeldTyp record to COM and .NET callers through a thin client-side stub.
' Each interface method or property sends CheckRef, a fixed operation-name string, a Static array
' of parameter names and its own arguments to one ClntOrbHelper call, and returns whatever that
' call returns. The stub keeps no record data, so every property read is its own remote round
' trip, and a value can change between two reads. A PCSVBException from the helper is rethrown as
' a COMException whose HRESULT is &H800A0000 plus the exception number. RecordLesen and
' RecordSchreiben add a typed, .NET-only view on top of the bulk read and write calls.
Imports System.Runtime.InteropServices

''' <summary>
''' COM-visible proxy for the remote SegmentFeldTyp object. Every interface member forwards to the
''' remote side through ClntOrbHelper, using CheckRef and an operation name string, and holds no
''' field values of its own. The Guid line below is the class's COM CLSID and the ProgId is the name
''' that CreateObject("PriteRia.SegmentFeldTyp") resolves. Changing either breaks clients that
''' already bind to the registered values. With ClassInterfaceType.None, COM callers see only the
''' members of ISegmentFeldTyp.
''' </summary>
<ComVisible(True)>
<Guid("5ED8F626-5902-587F-8EA1-A5A688E31185")>
<ProgId("PriteRia.SegmentFeldTyp")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(ISegmentFeldTyp))>
Public NotInheritable Class SegmentFeldTyp
    Inherits IXRORIOObject
    Implements ISegmentFeldTyp
    '-- Loader fields --
    Private Const sTypeId As String = "IDL:IXRORIO/SegmentFeldTyp:1.0"
    ''' <summary>
    ''' ClassName below returns _sClassName, and getId returns sTypeId. Both are constants, so every
    ''' instance reports the same two strings.
    ''' </summary>
    Private Const _sClassName As String = "SegmentFeldTyp"

    ''' <summary>
    ''' Returns the constant sTypeId with no ClntOrbHelper call, unlike the members that forward to
    ''' the remote side.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function
    '-- End Loader fields --

    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Typed .NET snapshot of one segment field type. Its eight fields follow the parameter order
    ''' of SegmentFeldTypLesen, and RecordLesen depends on that order when it maps array slots 0 to
    ''' 7 onto them. ComVisible(False) keeps the structure off the COM surface, and Serializable
    ''' allows .NET serialization to copy it.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' RecordLesen fills this field, but RecordSchreiben never sends it, because
        ''' SegmentFeldTypSchreiben has no number parameter.
        ''' </summary>
        Public nNummer As Integer
        Public sFeldNameDB As String
        Public sFeldNameAnzeige As String
        Public sExterneFeldKennung As String
        Public sFeldFormat As String
        Public sFeldAufbereitung As String
        Public bSubFeld As Boolean
        ''' <summary>
        ''' Filled from slot 7 in RecordLesen with Convert.ToInt32, so a slot left as Nothing
        ''' arrives here as 0.
        ''' </summary>
        Public lGesetzesVorlage As Integer
    End Structure

    ''' <summary>
    ''' Forwards isStruktur unchanged, or Nothing when the caller omits it, and returns the remote
    ''' result as an untyped Object. The catch maps, for example, a PCSVBException with number 13 to
    ''' a COMException with HRESULT &amp;H800A000D. Every forwarding member below repeats the same
    ''' mapping.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements ISegmentFeldTyp.Export
        ' VB initializes a Static local once per instance, on the first call, and reuses it
        ' afterwards, so the name list is not rebuilt per call. Its entries follow the order of
        ' the arguments passed after it.
        Static aNamen As String() = {"isStruktur"}
        Try : Return ClntOrbHelper.fnv_vv(CheckRef, "Export", aNamen, isStruktur)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is named "_Import", not "Import", so keep the operation string as
    ''' written even though it differs from the method name. vDummy is forwarded like any other
    ''' argument.
    ''' </summary>
    Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements ISegmentFeldTyp.Import
        Static aNamen As String() = {"vVorgabe", "vDummy"}
        Try : ClntOrbHelper.prc_vvvv(CheckRef, "_Import", aNamen, vVorgabe, vDummy)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, so the name list is empty. The remote side decides the shape of the
    ''' returned Object.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements ISegmentFeldTyp.ObjektLeseFelder
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as ObjektLeseFelder with a different operation name. ObjektSchreibFelderAnzahl
    ''' further down is a separate remote call that returns an Integer.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements ISegmentFeldTyp.ObjektSchreibFelder
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Like the two members above, this sends only CheckRef and the operation name, with an empty
    ''' name list.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements ISegmentFeldTyp.ObjektIdentifikationsFelder
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' All eight parameters are ByRef Objects, so the helper can write values back into the
    ''' caller's variables, and a caller may omit any of them. RecordLesen passes all eight array
    ''' slots to collect the whole set in one remote call instead of eight property reads.
    ''' </summary>
    Public Sub SegmentFeldTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sFeldNameDB As Object = Nothing, Optional ByRef sFeldNameAnzeige As Object = Nothing, Optional ByRef sExterneFeldKennung As Object = Nothing, Optional ByRef sFeldFormat As Object = Nothing, Optional ByRef sFeldAufbereitung As Object = Nothing, Optional ByRef bSubFeld As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing)
        ' RecordLesen's index mapping depends on this order: slot 0 is nNummer and slot 7 is
        ' lGesetzesVorlage.
        Static aNamen As String() = {"nNummer", "sFeldNameDB", "sFeldNameAnzeige", "sExterneFeldKennung", "sFeldFormat", "sFeldAufbereitung", "bSubFeld", "lGesetzesVorlage"}
        Try : ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef, "SegmentFeldTypLesen", aNamen, nNummer, sFeldNameDB, sFeldNameAnzeige, sExterneFeldKennung, sFeldFormat, sFeldAufbereitung, bSubFeld, lGesetzesVorlage)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub
    ''' <summary>
    ''' Reads four values in one call through ByRef parameters. The ZeitHinzugefügt,
    ''' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert properties expose the same
    ''' values one by one, each with its own remote call.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' These names keep the ü spelling of the parameters, whereas the property getters below
        ' spell their operation strings with ue.
        Static aNamen As String() = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try : ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", aNamen, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Hidden from COM and not part of ISegmentFeldTyp, so only .NET code can call it.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' v(7) declares eight elements, indices 0 through 7, one per ByRef parameter of
        ' SegmentFeldTypLesen. Each slot starts as Nothing.
        Dim v(7) As Object
        ' Passing array elements ByRef lets the helper's writes land directly in v, so no
        ' temporaries are needed.
        SegmentFeldTypLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7))
        ' Convert turns a slot still holding Nothing into 0, an empty string or False, so an
        ' omitted value does not raise here. Convert.ToInt32 rounds a Double to the nearest even
        ' integer, so 2.5 becomes 2 and 3.5 becomes 4. A non-numeric string such as "x" raises
        ' FormatException.
        Return New Record With {
            .nNummer = Convert.ToInt32(v(0)),
            .sFeldNameDB = Convert.ToString(v(1)),
            .sFeldNameAnzeige = Convert.ToString(v(2)),
            .sExterneFeldKennung = Convert.ToString(v(3)),
            .sFeldFormat = Convert.ToString(v(4)),
            .sFeldAufbereitung = Convert.ToString(v(5)),
            .bSubFeld = Convert.ToBoolean(v(6)),
            .lGesetzesVorlage = Convert.ToInt32(v(7))
        }
    End Function

    ''' <summary>
    ''' Sends seven of the eight Record fields. nNummer is left out, so changing it in a Record has
    ''' no effect on what is sent.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(r As Record)
        SegmentFeldTypSchreiben(r.sFeldNameDB, r.sFeldNameAnzeige, r.sExterneFeldKennung, r.sFeldFormat, r.sFeldAufbereitung, r.bSubFeld, r.lGesetzesVorlage)
    End Sub

    ''' <summary>
    ''' Parameters are ByVal and optional; an omitted one is sent as Nothing, and the remote side
    ''' decides how to treat that. RecordSchreiben always supplies all seven.
    ''' </summary>
    Public Sub SegmentFeldTypSchreiben(Optional sFeldNameDB As Object = Nothing, Optional sFeldNameAnzeige As Object = Nothing, Optional sExterneFeldKennung As Object = Nothing, Optional sFeldFormat As Object = Nothing, Optional sFeldAufbereitung As Object = Nothing, Optional bSubFeld As Object = Nothing, Optional lGesetzesVorlage As Object = Nothing)
        Static aNamen As String() = {"sFeldNameDB", "sFeldNameAnzeige", "sExterneFeldKennung", "sFeldFormat", "sFeldAufbereitung", "bSubFeld", "lGesetzesVorlage"}
        Try : ClntOrbHelper.prc_vvvvvvvvvvvvvv(CheckRef, "SegmentFeldTypSchreiben", aNamen, sFeldNameDB, sFeldNameAnzeige, sExterneFeldKennung, sFeldFormat, sFeldAufbereitung, bSubFeld, lGesetzesVorlage)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub


    ''' <summary>
    ''' This class gives the property no setter. AddNew is the member here that accepts a number as
    ''' an argument.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements ISegmentFeldTyp.Nummer
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The operation string spells the name with ue instead of ü, so it differs from the property
    ''' name. Keep it as written if the property is renamed.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt As String Implements ISegmentFeldTyp.ZeitHinzugefügt
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Like ZeitHinzugefügt, the operation string uses ue.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt As String Implements ISegmentFeldTyp.BenutzerHinzugefügt
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reading these four values through the separate getters costs four remote calls, while
    ''' ModifikationsNachweisLesen fetches them in one.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert As String Implements ISegmentFeldTyp.ZeitModifiziert
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerModifiziert As String Implements ISegmentFeldTyp.BenutzerModifiziert
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The getter and the setter each make their own remote call, using the get_ and put_ operation
    ''' names. The setter's name list holds only "value", the implicit setter parameter.
    ''' </summary>
    Public Property FeldNameDB As String Implements ISegmentFeldTyp.FeldNameDB
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_FeldNameDB", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As String)
            Static aNamen As String() = {"value"}
            ' The new string goes out without any length or content check on this side.
            Try : ClntOrbHelper.prc_vs(CheckRef, "put_FeldNameDB", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pair as FeldNameDB. Nothing is cached, so a read right after a write goes
    ''' back to the remote side.
    ''' </summary>
    Public Property FeldNameAnzeige As String Implements ISegmentFeldTyp.FeldNameAnzeige
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_FeldNameAnzeige", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As String)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vs(CheckRef, "put_FeldNameAnzeige", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    Public Property ExterneFeldKennung As String Implements ISegmentFeldTyp.ExterneFeldKennung
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_ExterneFeldKennung", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As String)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vs(CheckRef, "put_ExterneFeldKennung", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' FeldFormat is read and written as a plain string, and this side does no format validation.
    ''' </summary>
    Public Property FeldFormat As String Implements ISegmentFeldTyp.FeldFormat
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_FeldFormat", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As String)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vs(CheckRef, "put_FeldFormat", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    Public Property FeldAufbereitung As String Implements ISegmentFeldTyp.FeldAufbereitung
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_FeldAufbereitung", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As String)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vs(CheckRef, "put_FeldAufbereitung", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Every Boolean getter in this class reads through fnb_, and this setter writes through
    ''' prc_vb.
    ''' </summary>
    Public Property SubFeld As Boolean Implements ISegmentFeldTyp.SubFeld
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnb_(CheckRef, "get_SubFeld", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As Boolean)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vb(CheckRef, "put_SubFeld", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Every Integer getter here reads through fnl_. The matching Record field is lGesetzesVorlage,
    ''' which RecordLesen converts with Convert.ToInt32.
    ''' </summary>
    Public Property GesetzesVorlage As Integer Implements ISegmentFeldTyp.GesetzesVorlage
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_GesetzesVorlage", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As Integer)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vl(CheckRef, "put_GesetzesVorlage", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As the parameterized Default property, this lets VB callers write obj("FeldNameDB"). The
    ''' name is not checked locally, so an unknown name surfaces only as the mapped COMException, if
    ''' the remote side rejects it.
    ''' </summary>
    Default Public Property Feld(sFeldName As String) As Object Implements ISegmentFeldTyp.Feld
        Get
            Static aNamen As String() = {"sFeldName"}
            Try : Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", aNamen, sFeldName)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As Object)
            ' The name list puts the index parameter before value, matching the argument order
            ' sFeldName, value.
            Static aNamen As String() = {"sFeldName", "value"}
            Try : ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", aNamen, sFeldName, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returned as Object, so the value's type is set by the remote side, not by this proxy.
    ''' </summary>
    Public ReadOnly Property ObjektKennung As Object Implements ISegmentFeldTyp.ObjektKennung
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag As String Implements ISegmentFeldTyp.ObjektEintrag
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien As Object Implements ISegmentFeldTyp.ObjektKriterien
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder is forwarded as Nothing, and the result is whatever Object the remote
    ''' side builds.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements ISegmentFeldTyp.RecordSetAusgabe
        Static aNamen As String() = {"sFelder"}
        Try : Return ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", aNamen, sFelder)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id string goes out unchanged. The stub tracks no open state, so members called
    ''' out of order are not caught here; any resulting error comes back as the mapped COMException.
    ''' </summary>
    Public Sub OpenObject(sSessionId As String) Implements ISegmentFeldTyp.OpenObject
        Static aNamen As String() = {"sSessionId"}
        Try : ClntOrbHelper.prc_vs(CheckRef, "OpenObject", aNamen, sSessionId)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments. No local flag changes, so a repeated call is passed on and the remote
    ''' side decides the outcome.
    ''' </summary>
    Public Sub CloseObject() Implements ISegmentFeldTyp.CloseObject
        Static aNamen As String() = {}
        Try : ClntOrbHelper.prc_(CheckRef, "CloseObject", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three options are optional Objects sent as Nothing when omitted. bNoReadFirst is not
    ''' converted to Boolean on this side.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements ISegmentFeldTyp.OpenRecordSet
        Static aNamen As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try : ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", aNamen, sWhere, sSortedBy, bNoReadFirst)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements ISegmentFeldTyp.CloseRecordSet
        Static aNamen As String() = {}
        Try : ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' A separate remote call from ObjektLeseFelder that returns only an Integer through fnl_.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements ISegmentFeldTyp.ObjektLeseFelderAnzahl
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer Implements ISegmentFeldTyp.ObjektSchreibFelderAnzahl
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Written as a Sub and a Function with explicit set_ and get_ names instead of a parameterized
    ''' property. This Sub calls the operation put_RecordSet, so the prefix sent to the remote side
    ''' differs from the method name.
    ''' </summary>
    Public Sub set_RecordSet(sFelder As Object, value As Object) Implements ISegmentFeldTyp.set_RecordSet
        Static aNamen As String() = {"sFelder", "value"}
        Try : ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", aNamen, sFelder, value)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' The name list holds only sFelder, the one argument sent.
    ''' </summary>
    Public Function get_RecordSet(sFelder As Object) As Object Implements ISegmentFeldTyp.get_RecordSet
        Static aNamen As String() = {"sFelder"}
        Try : Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", aNamen, sFelder)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Same optional-sFelder pattern as RecordSetAusgabe, under a different operation name.
    ''' </summary>
    Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements ISegmentFeldTyp.Objekt
        Static aNamen As String() = {"sFelder"}
        Try : Return ClntOrbHelper.fnv_vv(CheckRef, "Objekt", aNamen, sFelder)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only, with no setter here, and each access is a remote call.
    ''' </summary>
    Public ReadOnly Property Liste As Object Implements ISegmentFeldTyp.Liste
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the helper can write a new string back into the caller's variable. Where
    ''' is sent by value and goes out unchanged.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements ISegmentFeldTyp.FeldLesen
        Static aNamen As String() = {"Feld", "Where"}
        Try : Return ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", aNamen, Feld, Where)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is an untyped Object and is forwarded without any check here. RecordSetLesen below
    ''' takes the same two arguments but calls a different operation.
    ''' </summary>
    Public Function FelderLesen(Felder As Object, Where As String) As Object Implements ISegmentFeldTyp.FelderLesen
        Static aNamen As String() = {"Felder", "Where"}
        Try : Return ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", aNamen, Felder, Where)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    Public Function RecordSetLesen(Felder As Object, Where As String) As Object Implements ISegmentFeldTyp.RecordSetLesen
        Static aNamen As String() = {"Felder", "Where"}
        Try : Return ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", aNamen, Felder, Where)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Both accessors are remote calls. No range check happens here, so a rejected position shows
    ''' up, if at all, as the mapped COMException.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements ISegmentFeldTyp.AbsolutePosition
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As Integer)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each read is a remote call, so the value reflects the remote cursor at that moment.
    ''' </summary>
    Public ReadOnly Property BOF As Boolean Implements ISegmentFeldTyp.BOF
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnb_(CheckRef, "get_BOF", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property Count As Integer Implements ISegmentFeldTyp.Count
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_Count", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each EOF test is its own round trip, so a loop that checks EOF before every MoveNext makes
    ''' two remote calls per row: 100 rows cost 200 calls.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements ISegmentFeldTyp.EOF
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property LockEdits As Boolean Implements ISegmentFeldTyp.LockEdits
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are string getters, read one remote call
    ''' each.
    ''' </summary>
    Public ReadOnly Property NameEnvironment As String Implements ISegmentFeldTyp.NameEnvironment
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection As String Implements ISegmentFeldTyp.NameConnection
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_NameConnection", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet As String Implements ISegmentFeldTyp.NameRecordSet
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single travels through fnf_ and prc_vf, the only floating-point pair in this class.
    ''' </summary>
    Public Property PercentPosition As Single Implements ISegmentFeldTyp.PercentPosition
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
        Set(value As Single)
            Static aNamen As String() = {"value"}
            Try : ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", aNamen, value)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable As Boolean Implements ISegmentFeldTyp.Restartable
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnb_(CheckRef, "get_Restartable", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount As Integer Implements ISegmentFeldTyp.RowCount
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed as Integer although BOF, EOF and LockEdits are Boolean, so callers get a number rather
    ''' than a flag.
    ''' </summary>
    Public ReadOnly Property Updatable As Integer Implements ISegmentFeldTyp.Updatable
        Get
            Static aNamen As String() = {}
            Try : Return ClntOrbHelper.fnl_(CheckRef, "get_Updatable", aNamen)
            Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer the remote operation produces. The proxy does not store it.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements ISegmentFeldTyp.NummerZiehen
        Static aNamen As String() = {}
        Try : Return ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends no arguments and changes no local state.
    ''' </summary>
    Public Sub Edit() Implements ISegmentFeldTyp.Edit
        Static aNamen As String() = {}
        Try : ClntOrbHelper.prc_(CheckRef, "Edit", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' The optional nNummer is forwarded as an Object, or as Nothing when omitted.
    ''' </summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing) Implements ISegmentFeldTyp.AddNew
        Static aNamen As String() = {"nNummer"}
        Try : ClntOrbHelper.prc_vv(CheckRef, "AddNew", aNamen, nNummer)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub Update() Implements ISegmentFeldTyp.Update
        Static aNamen As String() = {}
        Try : ClntOrbHelper.prc_(CheckRef, "Update", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like Edit and Update, this sends only CheckRef and the operation name.
    ''' </summary>
    Public Sub Delete() Implements ISegmentFeldTyp.Delete
        Static aNamen As String() = {}
        Try : ClntOrbHelper.prc_(CheckRef, "Delete", aNamen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen goes out as an Integer. KennungLesen is optional and, as in the four MoveX methods
    ''' below, is sent as Nothing when left out.
    ''' </summary>
    Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements ISegmentFeldTyp.Move
        Static aNamen As String() = {"nZeilen", "KennungLesen"}
        Try : ClntOrbHelper.prc_vlvv(CheckRef, "Move", aNamen, nZeilen, KennungLesen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements ISegmentFeldTyp.MoveFirst
        Static aNamen As String() = {"KennungLesen"}
        Try : ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", aNamen, KennungLesen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements ISegmentFeldTyp.MoveLast
        Static aNamen As String() = {"KennungLesen"}
        Try : ClntOrbHelper.prc_vv(CheckRef, "MoveLast", aNamen, KennungLesen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements ISegmentFeldTyp.MoveNext
        Static aNamen As String() = {"KennungLesen"}
        Try : ClntOrbHelper.prc_vv(CheckRef, "MoveNext", aNamen, KennungLesen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements ISegmentFeldTyp.MovePrevious
        Static aNamen As String() = {"KennungLesen"}
        Try : ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", aNamen, KennungLesen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only the row count argument is sent, so this method has no optional parameters.
    ''' </summary>
    Public Sub Requery(nZeilen As Integer) Implements ISegmentFeldTyp.Requery
        Static aNamen As String() = {"nZeilen"}
        Try : ClntOrbHelper.prc_vl(CheckRef, "Requery", aNamen, nZeilen)
        Catch oEx As PCSVBException : Throw New System.Runtime.InteropServices.COMException(oEx.p_description, &H800A0000 + oEx.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overridden so that the base property can implement ISegmentFeldTyp.StringRef. Both accessors
    ''' go straight to MyBase, with no remote call.
    ''' </summary>
    Public Overrides Property StringRef As String Implements ISegmentFeldTyp.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through to MyBase as StringRef, exposed through ISegmentFeldTyp.NoDestroy.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements ISegmentFeldTyp.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

End Class
