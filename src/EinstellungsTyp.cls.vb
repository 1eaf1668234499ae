' Exposes a COM-visible class whose public members each forward one named operation to
' ClntOrbHelper and hand back whatever the helper yields. Each call passes the result of
' CheckRef(), the operation name, an array of argument names and then the argument values. Every
' call is wrapped so that a PCSVBException from the helper reaches callers as a COMException whose
' code is &H800A0000 plus the exception's number. The private members in the IEinstellungsTyp
' region delegate to the public ones, so calls through the interface and calls on the class take
' the same path. The Record structure, with RecordLesen and RecordSchreiben, gives .NET callers a
' typed view built on EinstellungsTypLesen and EinstellungsTypSchreiben.
Option Explicit On
Imports System.Runtime.InteropServices
''' <summary>
''' With ClassInterfaceType.None no class interface is generated for COM and the default interface
''' is IEinstellungsTyp. A public member added here therefore stays out of COM clients' reach unless
''' it is also declared on that interface and implemented in the region at the end of the class.
''' </summary>
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IEinstellungsTyp))> _
<GuidAttribute("146BC162-F622-5F2B-A4CF-41D770C6CDE8")> _
<ProgId("PriteRia.EinstellungsTyp")> _
<ComVisible(True)> _
Public NotInheritable Class EinstellungsTyp
    Inherits PCSObject
    Implements IEinstellungsTyp

    ''' <summary>
    ''' Returned unchanged by getId; anything comparing type ids sees exactly this string.
    ''' </summary>
    Const sTypeId = "IDL:PCS/EinstellungsTyp:1.0"

    ''' <summary>
    ''' Returned by the ClassName override; kept equal to the class's own name.
    ''' </summary>
    Const _sClassName = "EinstellungsTyp"

    ''' <summary>
    ''' Reports the fixed type id instead of anything held per instance, so every instance returns
    ''' the same string.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function
    ''' <summary>
    ''' Uses the return-by-name form; the constant is the only value the getter can produce.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property
    ''' <summary>
    ''' When isStruktur is omitted, Nothing is forwarded in its place, so the helper always receives
    ''' one value for the one name in sArgs.
    ''' </summary>
    Public Function [Export](Optional ByVal isStruktur As Object = Nothing) As Object
        ' The helper call is identified by this string, not by the .NET method name, so renaming
        ' the method alone does not change what is sent.
        Const cProcName As String = "Export"
        ' A Static local in an instance method is initialised once per instance on first use and
        ' then reused. Its entries pair by position with the values passed after it: here
        ' "isStruktur" goes with isStruktur. Adding a parameter means extending both the array and
        ' the value list in the same order.
        Static sArgs() As String = {"isStruktur"}
        Dim v As Object
        Try
            ' fnv_vv receives the reference, the name, the name array and the single value; its
            ' result is returned as the function value.
            v = ClntOrbHelper.fnv_vv(CheckRef(), cProcName, sArgs, isStruktur)
        Catch ex As PCSVBException
            ' A helper failure becomes a COMException carrying p_description as its message. The
            ' code is &H800A0000 plus number, so a number of 5 gives &H800A0005. The
            ' PCSVBException itself is not attached to the new exception.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Export = v
    End Function

    ''' <summary>
    ''' Both parameters are forwarded even when omitted, in which case Nothing is sent for them.
    ''' </summary>
    Public Sub [Import](ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' The name sent here is "_Import" with a leading underscore, unlike the method's own name;
        ' callers on the other side see that string.
        Const cProcName As String = "_Import"
        Static sArgs() As String = {"vVorgabe", "vDummy"}
        Try
            ' Two names and two values are passed; vDummy goes through as Nothing when the caller
            ' leaves it out.
            Call ClntOrbHelper.prc_vvvv(CheckRef(), cProcName, sArgs, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, so the name array is empty and only the reference and the name reach the
    ''' helper.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        Const cProcName As String = "ObjektLeseFelder"
        ' An empty array still has to be passed, because the helper signature takes the name array
        ' in every case.
        Static sArgs() As String = {}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        ObjektLeseFelder = v
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name sent differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Const cProcName As String = "ObjektSchreibFelder"
        Static sArgs() As String = {}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        ObjektSchreibFelder = v
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder and ObjektSchreibFelder; the returned object comes straight
    ''' from fnv_.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Const cProcName As String = "ObjektIdentifikationsFelder"
        Static sArgs() As String = {}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        ObjektIdentifikationsFelder = v
    End Function

    ''' <summary>
    ''' Every parameter is ByRef, so values the helper places in its arguments land in the caller's
    ''' variables. RecordLesen depends on this, and on the parameter order, to fill its array slots.
    ''' </summary>
    Public Sub _
        EinstellungsTypLesen( _
        Optional ByRef Nummer As Object = Nothing, _
        Optional ByRef Kennung As Object = Nothing, _
        Optional ByRef Beschreibung As Object = Nothing, _
        Optional ByRef ReferenzObjektTyp1 As Object = Nothing, _
        Optional ByRef ReferenzObjektTyp2 As Object = Nothing, _
        Optional ByRef DatenTyp As Object = Nothing, _
        Optional ByRef DefaultWert As Object = Nothing, _
        Optional ByRef Geschuetzt As Object = Nothing, _
        Optional ByRef Einstellungen As Object = Nothing, _
        Optional ByRef EinstellungsReferenzen1 As Object = Nothing, _
        Optional ByRef EinstellungsReferenzen2 As Object = Nothing _
        )
        Const cProcName As String = "EinstellungsTypLesen"
        ' Eleven names in the same order as the eleven values below; a mismatch would pair a name
        ' with the wrong value.
        Static sArgs() As String = {"Nummer", "Kennung", "Beschreibung", "ReferenzObjektTyp1", "ReferenzObjektTyp2", "DatenTyp", "DefaultWert", "Geschuetzt", "Einstellungen", "EinstellungsReferenzen1", "EinstellungsReferenzen2"}
        Try
            ' The rv groups in the helper name are repeated eleven times, one per argument,
            ' matching the eleven ByRef values passed.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef(), cProcName, sArgs, Nummer, Kennung, Beschreibung, ReferenzObjektTyp1, ReferenzObjektTyp2, DatenTyp, DefaultWert, Geschuetzt, Einstellungen, EinstellungsReferenzen1, EinstellungsReferenzen2)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' Four ByRef outputs; omitted ones are still passed as Nothing, so the helper always gets four
    ''' values.
    ''' </summary>
    Public Sub _
        ModifikationsNachweisLesen( _
        Optional ByRef ZeitHinzugefügt As Object = Nothing, _
        Optional ByRef BenutzerHinzugefügt As Object = Nothing, _
        Optional ByRef ZeitModifiziert As Object = Nothing, _
        Optional ByRef BenutzerModifiziert As Object = Nothing _
        )
        Const cProcName As String = "ModifikationsNachweisLesen"
        ' The names keep the umlauts exactly as in the parameter list.
        Static sArgs() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef(), cProcName, sArgs, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' Only Nummer is ByRef, so it is the only argument whose value can come back to the caller.
    ''' The rest are copies. EinstellungsReferenzen1 and EinstellungsReferenzen2 from the read side
    ''' are not part of this write.
    ''' </summary>
    Public Sub _
        EinstellungsTypSchreiben(Optional ByRef Nummer As Object = Nothing, _
        Optional ByVal Kennung As Object = Nothing, _
        Optional ByVal Beschreibung As Object = Nothing, _
        Optional ByVal ReferenzObjektTyp1 As Object = Nothing, _
        Optional ByVal ReferenzObjektTyp2 As Object = Nothing, _
        Optional ByVal DatenTyp As Object = Nothing, _
        Optional ByVal DefaultWert As Object = Nothing, _
        Optional ByVal Geschuetzt As Object = Nothing, _
        Optional ByVal Einstellungen As Object = Nothing _
        )
        Const cProcName As String = "EinstellungsTypSchreiben"
        ' Nine names matching the nine values, with Nummer first.
        Static sArgs() As String = {"Nummer", "Kennung", "Beschreibung", "ReferenzObjektTyp1", "ReferenzObjektTyp2", "DatenTyp", "DefaultWert", "Geschuetzt", "Einstellungen"}
        Try
            ' Nummer is passed ByRef to the helper, so a value written to it during the call
            ' reaches the caller and RecordSchreiben.
            Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvv(CheckRef(), cProcName, sArgs, Nummer, Kennung, Beschreibung, ReferenzObjektTyp1, ReferenzObjektTyp2, DatenTyp, DefaultWert, Geschuetzt, Einstellungen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only and typed Integer; fnl_ returns the value, which is assigned without further
    ''' conversion.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            ' Property accessors send get_ or put_ plus the property name, not the bare name.
            Const cProcName As String = "get_Nummer"
            Static sArgs() As String = {}
            Dim v As Integer
            Try
                v = ClntOrbHelper.fnl_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Nummer = v
        End Get
    End Property

    ''' <summary>
    ''' Because Feld is the Default property, obj("Name") reads and obj("Name") = x writes through
    ''' these accessors.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Const cProcName As String = "get_Feld"
            Static sArgs() As String = {"sFeldName"}
            Dim v As Object
            Try
                ' The field name is sent as the only argument; the value that comes back is
                ' returned as Object.
                v = ClntOrbHelper.fnv_vs(CheckRef(), cProcName, sArgs, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Feld = v
        End Get
        Set(ByVal Value As Object)
            ' The setter sends "put_Feld" with the field name first and the new value second.
            Const cProcName As String = "put_Feld"
            ' "value" is the name paired with the assigned Value argument.
            Static sArgs() As String = {"sFeldName", "value"}
            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef(), cProcName, sArgs, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only; the object returned by fnv_ is passed through unchanged.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Const cProcName As String = "get_ObjektKennung"
            Static sArgs() As String = {}
            Dim v As Object
            Try
                v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            ObjektKennung = v
        End Get
    End Property

    ''' <summary>
    ''' Typed as String; fns_ supplies the value directly.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Const cProcName As String = "get_ObjektEintrag"
            Static sArgs() As String = {}
            Dim v As String
            Try
                v = ClntOrbHelper.fns_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            ObjektEintrag = v
        End Get
    End Property

    ''' <summary>
    ''' Same shape as ObjektKennung, differing only in the name sent.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Const cProcName As String = "get_ObjektKriterien"
            Static sArgs() As String = {}
            Dim v As Object
            Try
                v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            ObjektKriterien = v
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and forwarded as Nothing when omitted, using the same helper and
    ''' argument shape as Objekt and the RecordSet getter.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Const cProcName As String = "RecordSetAusgabe"
        Static sArgs() As String = {"sFelder"}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_vv(CheckRef(), cProcName, sArgs, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        RecordSetAusgabe = v
    End Function

    ''' <summary>
    ''' The session id is sent as the one named argument.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Const cProcName As String = "OpenObject"
        Static sArgs() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef(), cProcName, sArgs, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments; the counterpart to OpenObject.
    ''' </summary>
    Public Sub CloseObject()
        Const cProcName As String = "CloseObject"
        Static sArgs() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and untyped. Omitted ones go through as Nothing, so the
    ''' helper always receives three names and three values.
    ''' </summary>
    Public Sub _
        OpenRecordSet( _
        Optional ByVal sWhere As Object = Nothing, _
        Optional ByVal sSortedBy As Object = Nothing, _
        Optional ByVal bNoReadFirst As Object = Nothing _
        )
        Const cProcName As String = "OpenRecordSet"
        Static sArgs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' The helper name carries three vv groups, one per forwarded value.
            Call ClntOrbHelper.prc_vvvvvv(CheckRef(), cProcName, sArgs, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments; the counterpart to OpenRecordSet.
    ''' </summary>
    Public Sub CloseRecordSet()
        Const cProcName As String = "CloseRecordSet"
        Static sArgs() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Both accessors take sFelder. The getter sends it alone, and the setter sends it followed by
    ''' the assigned value.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal Value As Object)
            Const cProcName As String = "put_RecordSet"
            Static sArgs() As String = {"sFelder", "value"}
            Try
                ' Same helper as Import: two names, two values.
                Call ClntOrbHelper.prc_vvvv(CheckRef(), cProcName, sArgs, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            Const cProcName As String = "get_RecordSet"
            Static sArgs() As String = {"sFelder"}
            Dim v As Object
            Try
                ' Same call as in RecordSetAusgabe and Objekt apart from the name "get_RecordSet".
                v = ClntOrbHelper.fnv_vv(CheckRef(), cProcName, sArgs, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            RecordSet = v
        End Get
    End Property

    ''' <summary>
    ''' Forwards sFelder, or Nothing when omitted, and returns the helper's result.
    ''' </summary>
    Public Function Objekt( _
        Optional ByVal sFelder As Object = Nothing _
        ) As Object
        Const cProcName As String = "Objekt"
        Static sArgs() As String = {"sFelder"}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_vv(CheckRef(), cProcName, sArgs, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Objekt = v
    End Function

    ''' <summary>
    ''' Read-only with no arguments; whatever fnv_ returns is passed through.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Const cProcName As String = "get_Liste"
            Static sArgs() As String = {}
            Dim v As Object
            Try
                v = ClntOrbHelper.fnv_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            Liste = v
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so a change the helper makes to it reaches the caller's variable.
    ''' Where is passed by value.
    ''' </summary>
    Public Function _
        FeldLesen(ByRef Feld As String, _
        ByVal Where As String _
        ) As Object
        Const cProcName As String = "FeldLesen"
        Static sArgs() As String = {"Feld", "Where"}
        Dim v As Object
        Try
            ' The rs and vs groups in the helper name line up with the ByRef string Feld and the
            ' ByVal string Where.
            v = ClntOrbHelper.fnv_rsvs(CheckRef(), cProcName, sArgs, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        FeldLesen = v
    End Function

    ''' <summary>
    ''' Same argument shape as RecordSetLesen; only the operation name sent differs.
    ''' </summary>
    Public Function _
        FelderLesen(ByVal Felder As Object, _
        ByVal Where As String _
        ) As Object
        Const cProcName As String = "FelderLesen"
        Static sArgs() As String = {"Felder", "Where"}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_vvvs(CheckRef(), cProcName, sArgs, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        FelderLesen = v
    End Function

    ''' <summary>
    ''' Identical to FelderLesen except for the name "RecordSetLesen".
    ''' </summary>
    Public Function _
        RecordSetLesen(ByVal Felder As Object, _
        ByVal Where As String _
        ) As Object
        Const cProcName As String = "RecordSetLesen"
        Static sArgs() As String = {"Felder", "Where"}
        Dim v As Object
        Try
            v = ClntOrbHelper.fnv_vvvs(CheckRef(), cProcName, sArgs, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        RecordSetLesen = v
    End Function

    ''' <summary>
    ''' The getter and setter each make their own helper call under get_ and put_ names, so reading
    ''' right after writing asks the helper again.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Const cProcName As String = "get_AbsolutePosition"
            Static sArgs() As String = {}
            Dim v As Integer
            Try
                v = ClntOrbHelper.fnl_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            AbsolutePosition = v
        End Get
        Set(ByVal Value As Integer)
            Const cProcName As String = "put_AbsolutePosition"
            Static sArgs() As String = {"value"}
            Try
                ' The Integer value is passed under the name "value".
                Call ClntOrbHelper.prc_vl(CheckRef(), cProcName, sArgs, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed Boolean; fnb_ supplies it directly.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Const cProcName As String = "get_EOF"
            Static sArgs() As String = {}
            Dim v As Boolean
            Try
                v = ClntOrbHelper.fnb_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            EOF = v
        End Get
    End Property

    ''' <summary>
    ''' Read-only Integer from fnl_; no caching, so every read is a fresh helper call.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Const cProcName As String = "get_RowCount"
            Static sArgs() As String = {}
            Dim v As Integer
            Try
                v = ClntOrbHelper.fnl_(CheckRef(), cProcName, sArgs)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
            RowCount = v
        End Get
    End Property

    ''' <summary>
    ''' A function rather than a property; it returns the Integer from fnl_ and takes no arguments.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Const cProcName As String = "NummerZiehen"
        Static sArgs() As String = {}
        Dim v As Integer
        Try
            v = ClntOrbHelper.fnl_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        NummerZiehen = v
    End Function

    ''' <summary>
    ''' No arguments; sends only "Edit".
    ''' </summary>
    Public Sub Edit()
        Const cProcName As String = "Edit"
        Static sArgs() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer has no ByVal or ByRef keyword, which in VB.NET means ByVal. It is sent as Nothing
    ''' when omitted.
    ''' </summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing)
        Const cProcName As String = "AddNew"
        Static sArgs() As String = {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments; sends only "Update".
    ''' </summary>
    Public Sub Update()
        Const cProcName As String = "Update"
        Static sArgs() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), cProcName, sArgs)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and goes through as Nothing when omitted.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Const cProcName As String = "Delete"
        Static sArgs() As String = {"Nummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer and KennungLesen is optional; the vl and vv groups in the
    ''' helper name match them in that order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Const cProcName As String = "Move"
        Static sArgs() As String = {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef(), cProcName, sArgs, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
    ''' forwarded with prc_vv, differing only in the name sent.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Const cProcName As String = "MoveFirst"
        Static sArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Const cProcName As String = "MoveLast"
        Static sArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Const cProcName As String = "MoveNext"
        Static sArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Const cProcName As String = "MovePrevious"
        Static sArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), cProcName, sArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Move, only the required Integer is passed.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Const cProcName As String = "Requery"
        Static sArgs() As String = {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef(), cProcName, sArgs, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Both accessors defer to the base class, so behaviour matches PCSObject's StringRef. The
    ''' override gives the interface implementation below a member of this class to call.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as StringRef: values are read from and stored in the base class.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

#Region "record specifier"
    ''' <summary>
    ''' Field order and count match the eleven outputs of EinstellungsTypLesen. The scalar fields
    ''' are typed, while the last three stay Object.
    ''' </summary>
    <Serializable(), ComVisible(False)> Structure Record ''': CLSS: Einstellungstyp
        Dim Nummer As Integer
        Dim Kennung As String
        Dim Beschreibung As String
        Dim ReferenzObjektTyp1 As Integer
        Dim ReferenzObjektTyp2 As Integer
        Dim DatenTyp As Integer
        Dim DefaultWert As String
        Dim Geschuetzt As Boolean
        Dim Einstellungen As Object
        Dim EinstellungsReferenzen1 As Object
        Dim EinstellungsReferenzen2 As Object
    End Structure
    ''' <summary>
    ''' Hidden from COM. It builds a Record from one EinstellungsTypLesen call, so it makes a single
    ''' helper round trip.
    ''' </summary>
    <ComVisible(False)> Function RecordLesen() As Record
        ' VB array bounds are inclusive, so v(10) has eleven slots, 0 to 10, one per output of
        ' EinstellungsTypLesen.
        Dim v(10) As Object
        ' Array elements are passed ByRef, so whatever the call places in each parameter ends up
        ' in the matching slot.
        EinstellungsTypLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10))
        With RecordLesen
            ' Convert.ToInt32 turns Nothing into 0 and parses numeric strings, so "42" becomes 42.
            ' A fractional value is rounded to even, so 2.5 gives 2.
            .Nummer = Convert.ToInt32(v(0))
            ' Convert.ToString turns Nothing into String.Empty, so Kennung is never Nothing after
            ' this line.
            .Kennung = Convert.ToString(v(1))
            .Beschreibung = Convert.ToString(v(2))
            .ReferenzObjektTyp1 = Convert.ToInt32(v(3))
            .ReferenzObjektTyp2 = Convert.ToInt32(v(4))
            .DatenTyp = Convert.ToInt32(v(5))
            .DefaultWert = Convert.ToString(v(6))
            ' Convert.ToBoolean turns Nothing into False and a nonzero number into True. It
            ' accepts "True" or "False" as strings; other strings throw a FormatException.
            .Geschuetzt = Convert.ToBoolean(v(7))
            ' The last three outputs are copied without conversion, so they keep whatever type the
            ' helper returned.
            .Einstellungen = v(8)
            .EinstellungsReferenzen1 = v(9)
            .EinstellungsReferenzen2 = v(10)
        End With
    End Function
    ''' <summary>
    ''' Hidden from COM. It writes a Record through EinstellungsTypSchreiben and returns the Nummer
    ''' that comes back.
    ''' </summary>
    <ComVisible(False)> Function RecordSchreiben(r As Record) As Integer
        ' Boxing r.Nummer into an Object variable gives the ByRef Nummer parameter a variable of
        ' its own type to update. That variable is read after the call.
        Dim v0 As Object = r.Nummer
        ' EinstellungsReferenzen1 and EinstellungsReferenzen2 from the Record are not passed,
        ' because the write call has no parameters for them.
        EinstellungsTypSchreiben(v0, r.Kennung, r.Beschreibung, r.ReferenzObjektTyp1, r.ReferenzObjektTyp2, r.DatenTyp, r.DefaultWert, r.Geschuetzt, r.Einstellungen)
        ' If the call leaves 17 in Nummer, 17 is returned. If it leaves v0 untouched, r.Nummer
        ' comes back unchanged. If it sets Nothing, Convert gives 0.
        RecordSchreiben = Convert.ToInt32(v0)
    End Function
#End Region

#Region "IEinstellungsTyp"
    ''' <summary>
    ''' Each private member in this region implements one IEinstellungsTyp member by calling the
    ''' public member of the same name, so both routes share the same helper call and error
    ''' translation.
    ''' </summary>
    Private Function IEinstellungsTyp_Export(Optional isStruktur As Object = Nothing) As Object Implements IEinstellungsTyp.Export
        IEinstellungsTyp_Export = [Export](isStruktur)
    End Function

    ''' <summary>
    ''' Parameters without ByVal or ByRef default to ByVal here, matching the public Import.
    ''' </summary>
    Private Sub IEinstellungsTyp_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IEinstellungsTyp.Import
        [Import](vVorgabe, vDummy)
    End Sub

    Private Function IEinstellungsTyp_ObjektLeseFelder() As Object Implements IEinstellungsTyp.ObjektLeseFelder
        IEinstellungsTyp_ObjektLeseFelder = ObjektLeseFelder()
    End Function

    Private Function IEinstellungsTyp_ObjektSchreibFelder() As Object Implements IEinstellungsTyp.ObjektSchreibFelder
        IEinstellungsTyp_ObjektSchreibFelder = ObjektSchreibFelder()
    End Function

    Private Function IEinstellungsTyp_ObjektIdentifikationsFelder() As Object Implements IEinstellungsTyp.ObjektIdentifikationsFelder
        IEinstellungsTyp_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The parameters stay ByRef and are forwarded ByRef, so write-backs from the helper reach
    ''' callers that go through the interface.
    ''' </summary>
    Private Sub IEinstellungsTyp_EinstellungsTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Beschreibung As Object = Nothing, Optional ByRef ReferenzObjektTyp1 As Object = Nothing, Optional ByRef ReferenzObjektTyp2 As Object = Nothing, Optional ByRef DatenTyp As Object = Nothing, Optional ByRef DefaultWert As Object = Nothing, Optional ByRef Geschuetzt As Object = Nothing, Optional ByRef Einstellungen As Object = Nothing, Optional ByRef EinstellungsReferenzen1 As Object = Nothing, Optional ByRef EinstellungsReferenzen2 As Object = Nothing) Implements IEinstellungsTyp.EinstellungsTypLesen
        EinstellungsTypLesen(Nummer, Kennung, Beschreibung, ReferenzObjektTyp1, ReferenzObjektTyp2, DatenTyp, DefaultWert, Geschuetzt, Einstellungen, EinstellungsReferenzen1, EinstellungsReferenzen2)
    End Sub

    ''' <summary>
    ''' Same ByRef pass-through as EinstellungsTypLesen, with four outputs.
    ''' </summary>
    Private Sub IEinstellungsTyp_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IEinstellungsTyp.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef here, as on the public method, so only Nummer flows back to interface
    ''' callers.
    ''' </summary>
    Private Sub IEinstellungsTyp_EinstellungsTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional Kennung As Object = Nothing, Optional Beschreibung As Object = Nothing, Optional ReferenzObjektTyp1 As Object = Nothing, Optional ReferenzObjektTyp2 As Object = Nothing, Optional DatenTyp As Object = Nothing, Optional DefaultWert As Object = Nothing, Optional Geschuetzt As Object = Nothing, Optional Einstellungen As Object = Nothing) Implements IEinstellungsTyp.EinstellungsTypSchreiben
        EinstellungsTypSchreiben(Nummer, Kennung, Beschreibung, ReferenzObjektTyp1, ReferenzObjektTyp2, DatenTyp, DefaultWert, Geschuetzt, Einstellungen)
    End Sub

    ''' <summary>
    ''' Reads the public Nummer property, which means a helper call on every read through the
    ''' interface.
    ''' </summary>
    Private ReadOnly Property IEinstellungsTyp_Nummer() As Integer Implements IEinstellungsTyp.Nummer
        Get
            IEinstellungsTyp_Nummer = Nummer
        End Get
    End Property

    ''' <summary>
    ''' Both accessors go through the public Default property, so the field name and value are
    ''' forwarded in the same order.
    ''' </summary>
    Private Property IEinstellungsTyp_Feld(sFeldName As String) As Object Implements IEinstellungsTyp.Feld
        Get
            IEinstellungsTyp_Feld = Feld(sFeldName)
        End Get
        Set(Value As Object)
            Feld(sFeldName) = Value
        End Set
    End Property

    Private ReadOnly Property IEinstellungsTyp_ObjektKennung() As Object Implements IEinstellungsTyp.ObjektKennung
        Get
            IEinstellungsTyp_ObjektKennung = ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IEinstellungsTyp_ObjektEintrag() As String Implements IEinstellungsTyp.ObjektEintrag
        Get
            IEinstellungsTyp_ObjektEintrag = ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IEinstellungsTyp_ObjektKriterien() As Object Implements IEinstellungsTyp.ObjektKriterien
        Get
            IEinstellungsTyp_ObjektKriterien = ObjektKriterien
        End Get
    End Property

    Private Function IEinstellungsTyp_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEinstellungsTyp.RecordSetAusgabe
        IEinstellungsTyp_RecordSetAusgabe = RecordSetAusgabe(sFelder)
    End Function

    Private Sub IEinstellungsTyp_OpenObject(sSessionId As String) Implements IEinstellungsTyp.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IEinstellungsTyp_CloseObject() Implements IEinstellungsTyp.CloseObject
        CloseObject()
    End Sub

    Private Sub IEinstellungsTyp_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IEinstellungsTyp.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IEinstellungsTyp_CloseRecordSet() Implements IEinstellungsTyp.CloseRecordSet
        CloseRecordSet()
    End Sub

    ''' <summary>
    ''' The setter assigns through the public RecordSet property and the getter reads it, each
    ''' passing sFelder along.
    ''' </summary>
    Private Property IEinstellungsTyp_RecordSet(sFelder As Object) As Object Implements IEinstellungsTyp.RecordSet
        Set(Value As Object)
            RecordSet(sFelder) = Value
        End Set
        Get
            IEinstellungsTyp_RecordSet = RecordSet(sFelder)
        End Get
    End Property

    Private Function IEinstellungsTyp_Objekt(Optional sFelder As Object = Nothing) As Object Implements IEinstellungsTyp.Objekt
        IEinstellungsTyp_Objekt = Objekt(sFelder)
    End Function

    Private ReadOnly Property IEinstellungsTyp_Liste() As Object Implements IEinstellungsTyp.Liste
        Get
            IEinstellungsTyp_Liste = Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld remains ByRef on the interface, so a change made by the helper reaches interface
    ''' callers too.
    ''' </summary>
    Private Function IEinstellungsTyp_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IEinstellungsTyp.FeldLesen
        IEinstellungsTyp_FeldLesen = FeldLesen(Feld, Where)
    End Function

    Private Function IEinstellungsTyp_FelderLesen(Felder As Object, Where As String) As Object Implements IEinstellungsTyp.FelderLesen
        IEinstellungsTyp_FelderLesen = FelderLesen(Felder, Where)
    End Function

    Private Function IEinstellungsTyp_RecordSetLesen(Felder As Object, Where As String) As Object Implements IEinstellungsTyp.RecordSetLesen
        IEinstellungsTyp_RecordSetLesen = RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' Reading and writing through the interface each cost one helper call, exactly as on the
    ''' public property.
    ''' </summary>
    Private Property IEinstellungsTyp_AbsolutePosition() As Integer Implements IEinstellungsTyp.AbsolutePosition
        Get
            IEinstellungsTyp_AbsolutePosition = AbsolutePosition
        End Get
        Set(Value As Integer)
            AbsolutePosition = Value
        End Set
    End Property

    Private ReadOnly Property IEinstellungsTyp_EOF() As Boolean Implements IEinstellungsTyp.EOF
        Get
            IEinstellungsTyp_EOF = EOF
        End Get
    End Property

    Private ReadOnly Property IEinstellungsTyp_RowCount() As Integer Implements IEinstellungsTyp.RowCount
        Get
            IEinstellungsTyp_RowCount = RowCount
        End Get
    End Property

    Private Function IEinstellungsTyp_NummerZiehen() As Integer Implements IEinstellungsTyp.NummerZiehen
        IEinstellungsTyp_NummerZiehen = NummerZiehen()
    End Function

    Private Sub IEinstellungsTyp_Edit() Implements IEinstellungsTyp.Edit
        Edit()
    End Sub

    Private Sub IEinstellungsTyp_AddNew(Optional nNummer As Object = Nothing) Implements IEinstellungsTyp.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub IEinstellungsTyp_Update() Implements IEinstellungsTyp.Update
        Update()
    End Sub

    Private Sub IEinstellungsTyp_Delete(Optional Nummer As Object = Nothing) Implements IEinstellungsTyp.Delete
        Delete(Nummer)
    End Sub

    ''' <summary>
    ''' nZeilen is required and KennungLesen optional, mirroring the public Move.
    ''' </summary>
    Private Sub IEinstellungsTyp_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IEinstellungsTyp.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IEinstellungsTyp_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IEinstellungsTyp.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IEinstellungsTyp_MoveLast(Optional KennungLesen As Object = Nothing) Implements IEinstellungsTyp.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IEinstellungsTyp_MoveNext(Optional KennungLesen As Object = Nothing) Implements IEinstellungsTyp.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IEinstellungsTyp_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IEinstellungsTyp.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    ''' <summary>
    ''' Forwards the row count to the public Requery unchanged.
    ''' </summary>
    Private Sub IEinstellungsTyp_Requery(ByVal nZeilen As Integer) Implements IEinstellungsTyp.Requery
        Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Reads and writes the overridden StringRef, which in turn uses the base class.
    ''' </summary>
    Private Property IEinstellungsTyp_StringRef() As String Implements IEinstellungsTyp.StringRef
        Get
            IEinstellungsTyp_StringRef = StringRef
        End Get
        Set(Value As String)
            StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same routing as StringRef: interface, then the override, then the base class.
    ''' </summary>
    Private Property IEinstellungsTyp_NoDestroy() As Boolean Implements IEinstellungsTyp.NoDestroy
        Get
            IEinstellungsTyp_NoDestroy = NoDestroy
        End Get
        Set(Value As Boolean)
            NoDestroy = Value
        End Set
    End Property
#End Region
End Class
