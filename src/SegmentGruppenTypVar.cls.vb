' Makes one variant record available to COM clients as a proxy that holds no field values of its
' own. Every method and property forwards its arguments through ClntOrbHelper to the target
' returned by CheckRef, together with a static array of parameter names, and hands back whatever
' the helper returns. Each forwarded call turns a PCSVBException into a COMException, so COM
' callers receive a VB-style HRESULT along with the original description. The positioning members
' (OpenRecordSet, the Move methods, AddNew, Edit, Update, Delete) change state that is not kept in
' this class, and this class checks no call order among them. The Record structure, with
' RecordLesen and RecordSchreiben, lets .NET callers move all variant fields in a single call each
' way.
Imports vbbox

''' <summary>
''' With ClassInterfaceType.None, COM clients reach only the members of ISegmentGruppenTypVar.
''' Public members that have no Implements clause, such as SegmentGruppenTypVarianteLesen and the
''' Record helpers, can be called only from .NET. The Guid and ProgId are what COM registration
''' records for this class, so changing either one breaks existing COM clients that create it.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.Guid("A8175854-8EE7-5732-B221-820785A04DFA"), System.Runtime.InteropServices.ProgId("PriteRia.SegmentGruppenTypVar"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(ISegmentGruppenTypVar))>
Public NotInheritable Class SegmentGruppenTypVar
    Inherits IXRORIOObject
    Implements ISegmentGruppenTypVar

#Region "type"
    ''' <summary>
    ''' Holds one full set of variant fields as untyped Objects, so values pass through unchanged
    ''' between the read and write calls. ComVisible(False) keeps the structure off the COM surface,
    ''' and Serializable lets .NET serializers copy it.
    ''' </summary>
    <System.Serializable, System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Filled by RecordLesen, but RecordSchreiben never sends it, because the write call has no
        ''' number parameter.
        ''' </summary>
        Public nNummer As Object
        Public sKennung As Object
        Public lSegmentGruppenTyp As Object
        Public lVarianteNr As Object
        Public sNameAnzeige As Object
        Public sVorgabewertVariante As Object
        Public vSegmentGruppenTypZuordnung As Object
    End Structure
#End Region

    ''' <summary>
    ''' Type identifier in the IDL repository-id form. getId returns it to identify this proxy's
    ''' interface name and version.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/SegmentGruppenTypVar:1.0"
    Const _sClassName As String = "SegmentGruppenTypVar"
    Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Gives the base class the plain class name through its overridable property, kept apart from
    ''' the IDL identifier above.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

#Region "methods"

    ''' <summary>
    ''' Sends isStruktur to the target's Export, or Nothing when it is omitted, and returns the
    ''' result untouched. The Static array is built once for each instance and reused on later
    ''' calls, and it must list one name per forwarded argument in the same order.
    ''' </summary>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ISegmentGruppenTypVar.Export
        Static qno() As String = {"isStruktur"}
        Try
            Export = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", qno, isStruktur)
        Catch ex As PCSVBException
            ' In VB, &H800A0000 is a negative Integer, and adding the error number fills in its
            ' low word. For example, number 13 gives &H800A000D, which a COM client receives as
            ' the HRESULT together with p_description.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The target name is "_Import", not "Import", so it must not be renamed to match the .NET
    ''' method. Both arguments are passed ByVal, so nothing comes back to the caller, and an omitted
    ''' vDummy is sent as Nothing.
    ''' </summary>
    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ISegmentGruppenTypVar.Import
        Static qnq() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", qnq, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments are sent, so the name array is empty. The returned Object is passed through
    ''' without inspection, so its shape is whatever the target produces.
    ''' </summary>
    Function ObjektLeseFelder() As Object Implements ISegmentGruppenTypVar.ObjektLeseFelder
        Static qns() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", qns)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Works like ObjektLeseFelder but calls the write-field list by its own target name.
    ''' </summary>
    Function ObjektSchreibFelder() As Object Implements ISegmentGruppenTypVar.ObjektSchreibFelder
        Static qnu() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", qnu)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Works the same way for the identification fields, each with its own Static empty name array.
    ''' </summary>
    Function ObjektIdentifikationsFelder() As Object Implements ISegmentGruppenTypVar.ObjektIdentifikationsFelder
        Static qnw() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", qnw)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Every parameter is ByRef so the helper can write the target's values back into the caller's
    ''' variables. An omitted argument is given a temporary Nothing, so the value read for it is
    ''' dropped. This method is not on the COM interface, so .NET callers such as RecordLesen are
    ''' the ones who use it.
    ''' </summary>
    Public Overloads Sub SegmentGruppenTypVarianteLesen(Optional ByRef nNummer As Object = Nothing,
          Optional ByRef sKennung As Object = Nothing,
          Optional ByRef lSegmentGruppenTyp As Object = Nothing,
          Optional ByRef lVarianteNr As Object = Nothing,
          Optional ByRef sNameAnzeige As Object = Nothing,
          Optional ByRef sVorgabewertVariante As Object = Nothing,
          Optional ByRef vSegmentGruppenTypZuordnung As Object = Nothing)
        ' There are seven names, and their order must match the seven arguments passed below
        ' exactly. If one is inserted or moved without the other changing too, values land in the
        ' wrong variables.
        Static qny() As String = {"nNummer", "sKennung", "lSegmentGruppenTyp", "lVarianteNr", "sNameAnzeige", "sVorgabewertVariante", "vSegmentGruppenTypZuordnung"}
        Try
            ClntOrbHelper.prc_rvrvrvrvrvrvrv(Me.CheckRef, "SegmentGruppenTypVarianteLesen", qny, nNummer, sKennung, lSegmentGruppenTyp, lVarianteNr, sNameAnzeige, sVorgabewertVariante, vSegmentGruppenTypZuordnung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same ByRef read-back pattern for the four added and modified stamps in a single
    ''' call. The separate ZeitHinzugefügt-style properties make one call per value instead.
    ''' </summary>
    Public Overloads Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,
          Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
          Optional ByRef sZeitModifiziert As Object = Nothing,
          Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Static qoa() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", qoa, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no number argument, so a write through here cannot change the number. The proxy does
    ''' not tell an omitted parameter from an explicit Nothing; both are sent as Nothing.
    ''' </summary>
    Public Overloads Sub SegmentGruppenTypVarianteSchreiben(Optional ByVal sKennung As Object = Nothing,
          Optional ByVal lSegmentGruppenTyp As Object = Nothing,
          Optional ByVal lVarianteNr As Object = Nothing,
          Optional ByVal sNameAnzeige As Object = Nothing,
          Optional ByVal sVorgabewertVariante As Object = Nothing,
          Optional ByVal vSegmentGruppenTypZuordnung As Object = Nothing)
        ' The six names line up with the six values below, starting with sKennung. RecordSchreiben
        ' depends on this order when it passes the Record fields.
        Static qoc() As String = {"sKennung", "lSegmentGruppenTyp", "lVarianteNr", "sNameAnzeige", "sVorgabewertVariante", "vSegmentGruppenTypZuordnung"}
        Try
            ClntOrbHelper.prc_vvvvvvvvvvvv(Me.CheckRef, "SegmentGruppenTypVarianteSchreiben", qoc, sKennung, lSegmentGruppenTyp, lVarianteNr, sNameAnzeige, sVorgabewertVariante, vSegmentGruppenTypZuordnung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Read-only in this class. The only number input this proxy forwards is AddNew's optional
    ''' nNummer.
    ''' </summary>
    ReadOnly Property Nummer As Integer Implements ISegmentGruppenTypVar.Nummer
        Get
            Static qoe() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", qoe)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' The getter sends "get_ZeitHinzugefuegt", spelled with "ue" unlike the property name, so the
    ''' string must keep that spelling.
    ''' </summary>
    ReadOnly Property ZeitHinzugefügt As String Implements ISegmentGruppenTypVar.ZeitHinzugefügt
        Get
            Static qog() As String = {}
            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitHinzugefuegt", qog)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' As with ZeitHinzugefügt, the target name "get_BenutzerHinzugefuegt" uses "ue" in place of
    ''' the umlaut.
    ''' </summary>
    ReadOnly Property BenutzerHinzugefügt As String Implements ISegmentGruppenTypVar.BenutzerHinzugefügt
        Get
            Static qoi() As String = {}
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerHinzugefuegt", qoi)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only. Each access is a separate call, so reading this and ZeitHinzugefügt one after the
    ''' other takes two round trips through the helper.
    ''' </summary>
    ReadOnly Property ZeitModifiziert As String Implements ISegmentGruppenTypVar.ZeitModifiziert
        Get
            Static qok() As String = {}
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitModifiziert", qok)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only, like the other stamps. Its setter-free shape matches ModifikationsNachweisLesen,
    ''' which also only reads these values.
    ''' </summary>
    ReadOnly Property BenutzerModifiziert As String Implements ISegmentGruppenTypVar.BenutzerModifiziert
        Get
            Static qom() As String = {}
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerModifiziert", qom)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Getter and setter are separate calls, "get_Kennung" and "put_Kennung". Nothing is cached, so
    ''' a read right after a write returns whatever the target now reports.
    ''' </summary>
    Property Kennung As String Implements ISegmentGruppenTypVar.Kennung
        Get
            Static qoq() As String = {}
            Try
                Kennung = ClntOrbHelper.fns_(Me.CheckRef, "get_Kennung", qoq)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            ' Setters send a single argument under the name "value". The same holds for every
            ' single-argument put_ call in this class.
            Static qoo() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_Kennung", qoo, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' An Integer that is read and written through its own get_ and put_ calls. The same value is
    ''' also the lSegmentGruppenTyp slot of the bulk read and write calls.
    ''' </summary>
    Property SegmentGruppenTyp As Integer Implements ISegmentGruppenTypVar.SegmentGruppenTyp
        Get
            Static qou() As String = {}
            Try
                SegmentGruppenTyp = ClntOrbHelper.fnl_(Me.CheckRef, "get_SegmentGruppenTyp", qou)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static qos() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(Me.CheckRef, "put_SegmentGruppenTyp", qos, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' A 32-bit Integer. The bulk calls carry it as an untyped Object in the lVarianteNr slot
    ''' instead.
    ''' </summary>
    Property VarianteNr As Integer Implements ISegmentGruppenTypVar.VarianteNr
        Get
            Static qoy() As String = {}
            Try
                VarianteNr = ClntOrbHelper.fnl_(Me.CheckRef, "get_VarianteNr", qoy)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static qow() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(Me.CheckRef, "put_VarianteNr", qow, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Uses the same string get and put pattern as Kennung, with no length or empty-string check in
    ''' this proxy.
    ''' </summary>
    Property NameAnzeige As String Implements ISegmentGruppenTypVar.NameAnzeige
        Get
            Static qpc() As String = {}
            Try
                NameAnzeige = ClntOrbHelper.fns_(Me.CheckRef, "get_NameAnzeige", qpc)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static qpa() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_NameAnzeige", qpa, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Default means obj(i) on an instance calls this property. nIndex is a Short, so an index such
    ''' as 40000 fails to convert before any call is made. The setter sends nIndex and then value,
    ''' matching the order of the names in qpe.
    ''' </summary>
    Default Property VorgabewertVariante(nIndex As Short) As String Implements ISegmentGruppenTypVar.VorgabewertVariante
        Get
            Static qpg() As String = {"nIndex"}
            Try
                VorgabewertVariante = ClntOrbHelper.fns_vi(Me.CheckRef, "get_VorgabewertVariante", qpg, nIndex)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static qpe() As String = {"nIndex", "value"}
            Try
                ClntOrbHelper.prc_vivs(Me.CheckRef, "put_VorgabewertVariante", qpe, nIndex, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Untyped in both directions, so arrays or objects pass through unchanged, and the setter
    ''' forwards whatever the caller assigns.
    ''' </summary>
    Property SegmentGruppenTypZuordnung As Object Implements ISegmentGruppenTypVar.SegmentGruppenTypZuordnung
        Get
            Static qpk() As String = {}
            Try
                SegmentGruppenTypZuordnung = ClntOrbHelper.fnv_(Me.CheckRef, "get_SegmentGruppenTypZuordnung", qpk)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Object)
            Static qpi() As String = {"value"}
            Try
                ClntOrbHelper.prc_vv(Me.CheckRef, "put_SegmentGruppenTypZuordnung", qpi, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Reads or writes any field by its name, as a string, instead of through a typed property. The
    ''' setter sends sFeldName first and value second. The proxy does not check the name, so an
    ''' unknown name can only fail at the target, and that failure comes back as a COMException.
    ''' </summary>
    Property Feld(sFeldName As String) As Object Implements ISegmentGruppenTypVar.Feld
        Get
            Static qpm() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", qpm, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Object)
            Static qpo() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", qpo, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Returned as an Object without inspection. ObjektEintrag below comes back as a String.
    ''' </summary>
    ReadOnly Property ObjektKennung As Object Implements ISegmentGruppenTypVar.ObjektKennung
        Get
            Static qpq() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", qpq)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only string taken from "get_ObjektEintrag".
    ''' </summary>
    ReadOnly Property ObjektEintrag As String Implements ISegmentGruppenTypVar.ObjektEintrag
        Get
            Static qps() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", qps)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only Object, passed back as received from "get_ObjektKriterien".
    ''' </summary>
    ReadOnly Property ObjektKriterien As Object Implements ISegmentGruppenTypVar.ObjektKriterien
        Get
            Static qpu() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", qpu)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' sFelder is optional and is sent as Nothing when it is omitted. The result is returned as an
    ''' untyped Object.
    ''' </summary>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentGruppenTypVar.RecordSetAusgabe
        Static qpw() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", qpw, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends the session id unchanged. No empty-string or format check is done here, so any such
    ''' check, if there is one, happens at the target.
    ''' </summary>
    Sub OpenObject(ByVal sSessionId As String) Implements ISegmentGruppenTypVar.OpenObject
        Static qpy() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", qpy, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments. After it runs, calls through this proxy still go to CheckRef, because
    ''' this class keeps no open or closed flag.
    ''' </summary>
    Sub CloseObject() Implements ISegmentGruppenTypVar.CloseObject
        Static qqa() As String = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", qqa)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects that are sent as Nothing when omitted. sWhere and
    ''' sSortedBy are forwarded as given, with no quoting or escaping in this class.
    ''' </summary>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements ISegmentGruppenTypVar.OpenRecordSet
        Static qqc() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", qqc, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and pairs in name with OpenRecordSet. This class does not enforce the
    ''' pairing.
    ''' </summary>
    Sub CloseRecordSet() Implements ISegmentGruppenTypVar.CloseRecordSet
        Static qqe() As String = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", qqe)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the read-field count as an Integer, fetched separately from the list that
    ''' ObjektLeseFelder returns.
    ''' </summary>
    Function ObjektLeseFelderAnzahl() As Integer Implements ISegmentGruppenTypVar.ObjektLeseFelderAnzahl
        Static qqg() As String = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektLeseFelderAnzahl", qqg)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Returns the write-field count as an Integer through its own call.
    ''' </summary>
    Function ObjektSchreibFelderAnzahl() As Integer Implements ISegmentGruppenTypVar.ObjektSchreibFelderAnzahl
        Static qqi() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektSchreibFelderAnzahl", qqi)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The Set block comes before Get, which has no effect in VB. The setter sends sFelder and then
    ''' value through the four-value helper, in the same order as qqk.
    ''' </summary>
    Property RecordSet(sFelder As Object) As Object Implements ISegmentGruppenTypVar.RecordSet
        Set(value As Object)
            Static qqk() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", qqk, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            Static qqm() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", qqm, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Works like RecordSetAusgabe but calls "Objekt". An omitted sFelder is sent as Nothing.
    ''' </summary>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentGruppenTypVar.Objekt
        Static qqo() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", qqo, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object from "get_Liste", with no arguments.
    ''' </summary>
    ReadOnly Property Liste As Object Implements ISegmentGruppenTypVar.Liste
        Get
            Static qqq() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", qqq)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the helper can write a changed string back into the caller's variable.
    ''' Where is sent as a plain string with no escaping.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements ISegmentGruppenTypVar.FeldLesen
        Static qqs() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", qqs, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is untyped and sent ByVal, so it may be a single name or any other value the caller
    ''' passes. Where is sent as given.
    ''' </summary>
    Function FelderLesen(ByVal Felder As Object, Where As String) As Object Implements ISegmentGruppenTypVar.FelderLesen
        Static qqu() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", qqu, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same argument pattern as FelderLesen, but sent to "RecordSetLesen", so the two differ only
    ''' in the target name.
    ''' </summary>
    Function RecordSetLesen(ByVal Felder As Object, Where As String) As Object Implements ISegmentGruppenTypVar.RecordSetLesen
        Static qqw() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", qqw, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read and written as an Integer through separate calls. No range check is made here, so an
    ''' out-of-range position is reported only if the target raises it.
    ''' </summary>
    Property AbsolutePosition As Integer Implements ISegmentGruppenTypVar.AbsolutePosition
        Get
            Static qra() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", qra)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static qqy() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", qqy, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Fetched fresh on every access. A loop that tests BOF or EOF makes one call per test.
    ''' </summary>
    ReadOnly Property BOF As Boolean Implements ISegmentGruppenTypVar.BOF
        Get
            Static qrc() As String = {}
            Try
                BOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_BOF", qrc)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Count and RowCount are fetched from separate target names, so this class does not assume
    ''' they are equal.
    ''' </summary>
    ReadOnly Property Count As Integer Implements ISegmentGruppenTypVar.Count
        Get
            Static qre() As String = {}
            Try
                Count = ClntOrbHelper.fnl_(Me.CheckRef, "get_Count", qre)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Boolean flag fetched on every read, like BOF. It is not derived from Count or
    ''' AbsolutePosition in this class.
    ''' </summary>
    ReadOnly Property EOF As Boolean Implements ISegmentGruppenTypVar.EOF
        Get
            Static qrg() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", qrg)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only flag passed through from "get_LockEdits".
    ''' </summary>
    ReadOnly Property LockEdits As Boolean Implements ISegmentGruppenTypVar.LockEdits
        Get
            Static qri() As String = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(Me.CheckRef, "get_LockEdits", qri)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Read-only string from the target. No value is stored in this proxy.
    ''' </summary>
    ReadOnly Property NameEnvironment As String Implements ISegmentGruppenTypVar.NameEnvironment
        Get
            Static qrk() As String = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(Me.CheckRef, "get_NameEnvironment", qrk)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Fetched through its own call, just as NameEnvironment is.
    ''' </summary>
    ReadOnly Property NameConnection As String Implements ISegmentGruppenTypVar.NameConnection
        Get
            Static qrm() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(Me.CheckRef, "get_NameConnection", qrm)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Same string pattern, using the target name "get_NameRecordSet".
    ''' </summary>
    ReadOnly Property NameRecordSet As String Implements ISegmentGruppenTypVar.NameRecordSet
        Get
            Static qro() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(Me.CheckRef, "get_NameRecordSet", qro)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' A Single in both directions. The proxy does not clamp it, so a value outside any expected
    ''' percent range is passed through as it is.
    ''' </summary>
    Property PercentPosition As Single Implements ISegmentGruppenTypVar.PercentPosition
        Get
            Static qrs() As String = {}
            Try
                PercentPosition = ClntOrbHelper.fnf_(Me.CheckRef, "get_PercentPosition", qrs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Single)
            Static qrq() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(Me.CheckRef, "put_PercentPosition", qrq, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Read-only Boolean from "get_Restartable".
    ''' </summary>
    ReadOnly Property Restartable As Boolean Implements ISegmentGruppenTypVar.Restartable
        Get
            Static qru() As String = {}
            Try
                Restartable = ClntOrbHelper.fnb_(Me.CheckRef, "get_Restartable", qru)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Separate from Count. It uses the same Integer helper but a different target name.
    ''' </summary>
    ReadOnly Property RowCount As Integer Implements ISegmentGruppenTypVar.RowCount
        Get
            Static qrw() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", qrw)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Comes back as an Integer, unlike the Boolean flags above, so whatever number the target
    ''' returns reaches the caller unchanged.
    ''' </summary>
    ReadOnly Property Updatable As Integer Implements ISegmentGruppenTypVar.Updatable
        Get
            Static qry() As String = {}
            Try
                Updatable = ClntOrbHelper.fnl_(Me.CheckRef, "get_Updatable", qry)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "Recordset"
    ''' <summary>
    ''' Takes no arguments and returns an Integer from "NummerZiehen". The value is not stored here,
    ''' so passing it to AddNew is up to the caller.
    ''' </summary>
    Function NummerZiehen() As Integer Implements ISegmentGruppenTypVar.NummerZiehen
        Static qsa() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", qsa)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends no arguments. This proxy enforces no order between Edit, AddNew and Update; a wrong
    ''' sequence shows up only as a COMException from the target.
    ''' </summary>
    Sub Edit() Implements ISegmentGruppenTypVar.Edit
        Static qsc() As String = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "Edit", qsc)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and is sent as Nothing when omitted, so the caller can either pass a
    ''' number or leave the choice to the target.
    ''' </summary>
    Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements ISegmentGruppenTypVar.AddNew
        Static qse() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", qse, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments. The values written through the put_ setters are held at the target, not
    ''' in this class.
    ''' </summary>
    Sub Update() Implements ISegmentGruppenTypVar.Update
        Static qsg() As String = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "Update", qsg)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments and removes whatever the target treats as current. No confirmation or
    ''' state check happens here.
    ''' </summary>
    Sub Delete() Implements ISegmentGruppenTypVar.Delete
        Static qsi() As String = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef, "Delete", qsi)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is an Integer sent together with the optional KennungLesen, which goes as Nothing
    ''' when omitted.
    ''' </summary>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTypVar.Move
        Static qsk() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", qsk, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Each Move variant sends only KennungLesen, with the same Nothing default, and differs from
    ''' the others only in the target name.
    ''' </summary>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTypVar.MoveFirst
        Static qsm() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", qsm, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as MoveFirst, using "MoveLast".
    ''' </summary>
    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTypVar.MoveLast
        Static qso() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", qso, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, using "MoveNext". A loop usually pairs this with an EOF check, and each of
    ''' those is a separate call.
    ''' </summary>
    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTypVar.MoveNext
        Static qsq() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", qsq, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern, using "MovePrevious".
    ''' </summary>
    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTypVar.MovePrevious
        Static qss() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", qss, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the Move variants, nZeilen is required here and is sent as an Integer.
    ''' </summary>
    Sub Requery(ByVal nZeilen As Integer) Implements ISegmentGruppenTypVar.Requery
        Static qsu() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", qsu, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub
#End Region

#Region "Maskierte Properties"

    ''' <summary>
    ''' The override only attaches Implements so that COM clients reach the base StringRef through
    ''' the interface. Get and set pass straight through to MyBase.
    ''' </summary>
    Public Overrides Property StringRef As String Implements ISegmentGruppenTypVar.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef, so that the base NoDestroy flag appears on the COM
    ''' interface.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements ISegmentGruppenTypVar.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#End Region

#Region "Marshalling Support Funktionen"
    ''' <summary>
    ''' Each local starts as Nothing and is passed ByRef, so after one bulk read it holds the value
    ''' the target wrote back. If the read throws, no Record is built and the COMException
    ''' propagates to the caller.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As SegmentGruppenTypVar.Record
        Dim nNummer As Object
        Dim sKennung As Object
        Dim lSegmentGruppenTyp As Object
        Dim lVarianteNr As Object
        Dim sNameAnzeige As Object
        Dim sVorgabewertVariante As Object
        Dim vSegmentGruppenTypZuordnung As Object

        SegmentGruppenTypVarianteLesen(nNummer, sKennung, lSegmentGruppenTyp, lVarianteNr, sNameAnzeige, sVorgabewertVariante, vSegmentGruppenTypZuordnung)

        ' Copies the seven read-back values into a new Record in the same order as its fields.
        ' Reading again later does not change a Record that has already been returned.
        RecordLesen = New SegmentGruppenTypVar.Record With {
            .nNummer = nNummer,
            .sKennung = sKennung,
            .lSegmentGruppenTyp = lSegmentGruppenTyp,
            .lVarianteNr = lVarianteNr,
            .sNameAnzeige = sNameAnzeige,
            .sVorgabewertVariante = sVorgabewertVariante,
            .vSegmentGruppenTypZuordnung = vSegmentGruppenTypZuordnung
        }
    End Function

    ''' <summary>
    ''' r is a ByVal copy of the structure, so nothing here can change the caller's Record.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As SegmentGruppenTypVar.Record)
        ' The local named nNummer holds r.sKennung, and it fills the first parameter, which is
        ' sKennung. r.nNummer is never sent, because SegmentGruppenTypVarianteSchreiben has no
        ' number parameter.
        Dim nNummer = r.sKennung
        SegmentGruppenTypVarianteSchreiben(nNummer, r.lSegmentGruppenTyp, r.lVarianteNr, r.sNameAnzeige, r.sVorgabewertVariante, r.vSegmentGruppenTypZuordnung)
    End Sub
#End Region
End Class
