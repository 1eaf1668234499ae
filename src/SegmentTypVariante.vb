' Exposes a remote segment type variant object to COM clients by forwarding its interface members
' to a remote object through the ClntOrbHelper call helpers. StringRef and NoDestroy go to the
' base class instead. Each forwarding member passes four things: the reference from CheckRef, a
' remote operation name, a Static array of parameter names, and the arguments. Any PCSVBException
' is turned into a COMException whose HRESULT is &H800A0000 plus the error number. Property
' accessors map to remote names prefixed get_ or put_, and the cursor members forward to remote
' operations of the same names. RecordLesen and RecordSchreiben are hidden from COM and pack the
' multi-value read and write calls into the typed Record structure.
Option Strict On
Option Explicit On

Imports pcsVB.Api.ClntOrbHelper
Imports pcsVB.Api.MsgHelper

''' <summary>
''' ComVisible with a fixed Guid and ProgId lets COM clients create the class by ProgId.
''' ClassInterfaceType.None stops an automatic class interface from being generated, so COM callers
''' reach the members only through ISegmentTypVariante, the declared default interface. Clients
''' bound to the registered Guid or ProgId depend on these values staying the same.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("56B5540D-444F-5B2F-9FEB-781C119B9885"),
System.Runtime.InteropServices.ProgId("PriteRia.SegmentTypVariante"),
System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None),
System.Runtime.InteropServices.ComDefaultInterface(GetType(ISegmentTypVariante))>
Public NotInheritable Class SegmentTypVariante
    Inherits PCSObject
    Implements ISegmentTypVariante

#Region "Classbuilder generated Class - don't modify"
    ''' <summary>
    ''' Fixed type identifier handed out by getId; it is the same for every instance.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/SegmentTypVariante:1.0"
    ''' <summary>
    ''' Class name returned by the ClassName override; no remote call is needed to obtain it.
    ''' </summary>
    Private Const _sClassName As String = "SegmentTypVariante"

    ''' <summary>
    ''' Returns the constant type identifier without touching instance state or the remote object,
    ''' so it works even before a remote reference exists.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Read-only override that supplies the constant class name to the PCSObject base.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property


    ''' <summary>
    ''' Forwards to the remote Export operation and returns its Object result without conversion.
    ''' When isStruktur is omitted it arrives as Nothing and is passed on unchanged rather than
    ''' dropped.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ISegmentTypVariante.Export
        ' A Static local in an instance member exists once per instance, and VB guards its
        ' one-time initialisation, so the name array is built on the first call and reused
        ' afterwards. Its single entry lines up with the single argument.
        Static asParams() As String = {"isStruktur"}
        Try
            ' CheckRef() is evaluated inside the Try on every call, so a PCSVBException raised
            ' while obtaining the reference is mapped the same way as one raised by the remote
            ' call itself.
            Export = fnv_vv(CheckRef(), "Export", asParams, isStruktur)
        Catch e As PCSVBException
            ' Converts the library exception into a COMException so COM callers receive an
            ' HRESULT. The code is the base &H800A0000 plus e.number; for example, number 13 gives
            ' &H800A000D. The message is e.p_description. Each remote-calling member below repeats
            ' this mapping.
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is named _Import, with a leading underscore, unlike the public member
    ''' name. Both values are always forwarded, vDummy included, even when it is left at Nothing.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ISegmentTypVariante.Import
        ' The names vVorgabe and vDummy are listed in the same order as the two arguments that
        ' follow in the call.
        Static asParams() As String = {"vVorgabe", "vDummy"}
        Try
            prc_vvvv(CheckRef(), "_Import", asParams, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the remote ObjektLeseFelder result as an untyped Object. The empty name array
    ''' matches the fact that no arguments are sent; ObjektLeseFelderAnzahl is the Integer-returning
    ''' call with the related name.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements ISegmentTypVariante.ObjektLeseFelder
        Static asParams() As String = {}
        Try
            ObjektLeseFelder = fnv_(CheckRef(), "ObjektLeseFelder", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder: no arguments, and the Object result is returned untouched.
    ''' ObjektSchreibFelderAnzahl is the Integer-returning call with the related name.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements ISegmentTypVariante.ObjektSchreibFelder
        Static asParams() As String = {}
        Try
            ObjektSchreibFelder = fnv_(CheckRef(), "ObjektSchreibFelder", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Forwards the argument-less remote ObjektIdentifikationsFelder call and returns its Object
    ''' result unchanged.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements ISegmentTypVariante.ObjektIdentifikationsFelder
        Static asParams() As String = {}
        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef(), "ObjektIdentifikationsFelder", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Reads seven values in one remote call instead of seven property reads. Every parameter is
    ''' ByRef, so the helper can write the results back into the caller's variables; RecordLesen
    ''' relies on this by passing array slots. nNummer is read here but has no counterpart in
    ''' SegmentTypVarianteSchreiben.
    ''' </summary>
    Public Sub SegmentTypVarianteLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing,
                       Optional ByRef lSegmentTyp As Object = Nothing, Optional ByRef lVarianteNr As Object = Nothing,
                       Optional ByRef sNameAnzeige As Object = Nothing, Optional ByRef sVorgabewertVariante As Object = Nothing,
                       Optional ByRef vSegmentFeldTypZuordnung As Object = Nothing)
        ' The seven names are listed in the same order as the seven arguments in the call below,
        ' so adding or reordering a parameter means changing both lists together.
        Static asParams() As String = {"nNummer", "sKennung", "lSegmentTyp", "lVarianteNr", "sNameAnzeige",
                                       "sVorgabewertVariante", "vSegmentFeldTypZuordnung"}
        Try
            ' The helper chosen here takes seven by-reference Object arguments. Making any
            ' parameter ByVal would leave the caller's variable unchanged after the call.
            prc_rvrvrvrvrvrvrv(CheckRef(), "SegmentTypVarianteLesen", asParams, nNummer, sKennung, lSegmentTyp, lVarianteNr, sNameAnzeige,
                               sVorgabewertVariante, vSegmentFeldTypZuordnung)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns four values through ByRef arguments in one remote call. They cover the same names as
    ''' the ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert
    ''' properties, which each need a separate remote call.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                       Optional ByRef sZeitModifiziert As Object = Nothing,
                                       Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' These parameter names keep the ü spelling, while the single-value getters further down
        ' send get_ZeitHinzugefuegt and get_BenutzerHinzugefuegt spelled with ue.
        Static asParams() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", asParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert,
                         sBenutzerModifiziert)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Writes six values in one remote call. All arguments are ByVal, so nothing flows back to the
    ''' caller. There is no number parameter, so AddNew is the only member here that accepts one.
    ''' </summary>
    Public Sub SegmentTypVarianteSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lSegmentTyp As Object = Nothing,
                        Optional ByVal lVarianteNr As Object = Nothing, Optional ByVal sNameAnzeige As Object = Nothing,
                        Optional ByVal sVorgabewertVariante As Object = Nothing,
                        Optional ByVal vSegmentFeldTypZuordnung As Object = Nothing)
        Static asParams() As String = {"sKennung", "lSegmentTyp", "lVarianteNr", "sNameAnzeige", "sVorgabewertVariante", "vSegmentFeldTypZuordnung"}
        Try
            ' The helper's suffix grows with the argument list: here it takes six ByVal Object
            ' arguments, against seven ByRef ones in SegmentTypVarianteLesen. Omitted values are
            ' sent as Nothing.
            prc_vvvvvvvvvvvv(CheckRef(), "SegmentTypVarianteSchreiben", asParams, sKennung, lSegmentTyp, lVarianteNr, sNameAnzeige, sVorgabewertVariante,
                             vSegmentFeldTypZuordnung)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only Integer fetched through get_Nummer. No put_Nummer exists in this class, so the
    ''' number cannot be changed through a property.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements ISegmentTypVariante.Nummer
        Get
            Static asParams() As String = {}
            Try
                Nummer = fnl_(CheckRef(), "get_Nummer", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The string literal is what goes to the remote side, so the umlaut in the member name is
    ''' never sent; the remote name uses ue instead.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements ISegmentTypVariante.ZeitHinzugefügt
        Get
            Static asParams() As String = {}
            Try
                ZeitHinzugefügt = fns_(CheckRef(), "get_ZeitHinzugefuegt", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same spelling rule as ZeitHinzugefügt: the remote name is get_BenutzerHinzugefuegt, spelled
    ''' with ue.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements ISegmentTypVariante.BenutzerHinzugefügt
        Get
            Static asParams() As String = {}
            Try
                BenutzerHinzugefügt = fns_(CheckRef(), "get_BenutzerHinzugefuegt", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String read through the String-returning helper; there is no setter.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements ISegmentTypVariante.ZeitModifiziert
        Get
            Static asParams() As String = {}
            Try
                ZeitModifiziert = fns_(CheckRef(), "get_ZeitModifiziert", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String read through the String-returning helper; there is no setter.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements ISegmentTypVariante.BenutzerModifiziert
        Get
            Static asParams() As String = {}
            Try
                BenutzerModifiziert = fns_(CheckRef(), "get_BenutzerModifiziert", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-write pair that maps to get_SegmentTyp and put_SegmentTyp. Each access is its own
    ''' remote call, so setting the value and then reading it back makes two calls, and nothing is
    ''' cached locally.
    ''' </summary>
    Public Property SegmentTyp() As Integer Implements ISegmentTypVariante.SegmentTyp
        Get
            Static asParams() As String = {}
            Try
                SegmentTyp = fnl_(CheckRef(), "get_SegmentTyp", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal lNewvalue As Integer)
            ' The new value is sent under the name value, not lNewvalue. Every remote setter in
            ' the class uses that name for the assigned value.
            Static asParams() As String = {"value"}
            Try
                prc_vl(CheckRef(), "put_SegmentTyp", asParams, lNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer get/put pair mapped to get_VarianteNr and put_VarianteNr, with no local caching or
    ''' validation.
    ''' </summary>
    Public Property VarianteNr() As Integer Implements ISegmentTypVariante.VarianteNr
        Get
            Static asParams() As String = {}
            Try
                VarianteNr = fnl_(CheckRef(), "get_VarianteNr", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal lNewvalue As Integer)
            Static asParams() As String = {"value"}
            Try
                prc_vl(CheckRef(), "put_VarianteNr", asParams, lNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String get/put pair mapped to get_NameAnzeige and put_NameAnzeige. The setter uses the
    ''' String-argument helper and the getter the String-returning one.
    ''' </summary>
    Public Property NameAnzeige() As String Implements ISegmentTypVariante.NameAnzeige
        Get
            Static asParams() As String = {}
            Try
                NameAnzeige = fns_(CheckRef(), "get_NameAnzeige", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal sNewvalue As String)
            Static asParams() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_NameAnzeige", asParams, sNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so obj(2) reads or writes entry 2 without naming the property. The Short
    ''' index is forwarded as given, and no range check is made here.
    ''' </summary>
    Default Public Property VorgabewertVariante(ByVal nIndex As Short) As String Implements ISegmentTypVariante.VorgabewertVariante
        Get
            Static asParams() As String = {"nIndex"}
            Try
                ' The index travels with each read, so reading several entries costs one remote
                ' call per entry.
                VorgabewertVariante = fns_vi(CheckRef(), "get_VorgabewertVariante", asParams, nIndex)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal sNewvalue As String)
            ' The setter sends both the index and the new value, named nIndex and value in that
            ' order.
            Static asParams() As String = {"nIndex", "value"}
            Try
                prc_vivs(CheckRef(), "put_VorgabewertVariante", asParams, nIndex, sNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Untyped Object in both directions: the getter returns whatever get_SegmentFeldTypZuordnung
    ''' yields, and the setter forwards the new value without conversion.
    ''' </summary>
    Public Property SegmentFeldTypZuordnung() As Object Implements ISegmentTypVariante.SegmentFeldTypZuordnung
        Get
            Static asParams() As String = {}
            Try
                SegmentFeldTypZuordnung = fnv_(CheckRef(), "get_SegmentFeldTypZuordnung", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal oNewValue As Object)
            Static asParams() As String = {"value"}
            Try
                prc_vv(CheckRef(), "put_SegmentFeldTypZuordnung", asParams, oNewValue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Reads or writes a single value chosen by field name. The name is sent with each call, so
    ''' this one property reaches any field the remote object accepts, and values stay untyped
    ''' Objects.
    ''' </summary>
    Public Property Feld(ByVal sFeldName As String) As Object Implements ISegmentTypVariante.Feld
        Get
            Static asParams() As String = {"sFeldName"}
            Try
                Feld = fnv_vs(CheckRef(), "get_Feld", asParams, sFeldName)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal oNewValue As Object)
            Static asParams() As String = {"sFeldName", "value"}
            Try
                ' The setter sends the field name first and the new value second, matching the
                ' order of the names in asParams.
                prc_vsvv(CheckRef(), "put_Feld", asParams, sFeldName, oNewValue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Object fetched through get_ObjektKennung and returned without conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements ISegmentTypVariante.ObjektKennung
        Get
            Static asParams() As String = {}
            Try
                ObjektKennung = fnv_(CheckRef(), "get_ObjektKennung", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String fetched through get_ObjektEintrag.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements ISegmentTypVariante.ObjektEintrag
        Get
            Static asParams() As String = {}
            Try
                ObjektEintrag = fns_(CheckRef(), "get_ObjektEintrag", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Object fetched through get_ObjektKriterien and returned without conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements ISegmentTypVariante.ObjektKriterien
        Get
            Static asParams() As String = {}
            Try
                ObjektKriterien = fnv_(CheckRef(), "get_ObjektKriterien", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Forwards the optional field selection sFelder and returns the remote Object result. When the
    ''' caller omits it, Nothing is sent.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentTypVariante.RecordSetAusgabe
        Static asParams() As String = {"sFelder"}
        Try
            RecordSetAusgabe = fnv_vv(CheckRef(), "RecordSetAusgabe", asParams, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function


    ''' <summary>
    ''' Passes the session identifier string to the remote OpenObject. CloseObject is the
    ''' argument-less call with the matching name.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements ISegmentTypVariante.OpenObject
        Static asParams() As String = {"sSessionId"}
        Try
            prc_vs(CheckRef(), "OpenObject", asParams, sSessionId)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-less forward to the remote CloseObject; nothing is reset locally.
    ''' </summary>
    Public Sub CloseObject() Implements ISegmentTypVariante.CloseObject
        Static asParams() As String = {}
        Try
            prc_(CheckRef(), "CloseObject", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the filter, sort and bNoReadFirst values as three ByVal Objects. Omitted values are
    ''' sent as Nothing rather than dropped, so all three names accompany every call.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements ISegmentTypVariante.OpenRecordSet
        Static asParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            prc_vvvvvv(CheckRef(), "OpenRecordSet", asParams, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-less forward to the remote CloseRecordSet.
    ''' </summary>
    Public Sub CloseRecordSet() Implements ISegmentTypVariante.CloseRecordSet
        Static asParams() As String = {}
        Try
            prc_(CheckRef(), "CloseRecordSet", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Integer result read through the Integer-returning helper. It pairs by name with
    ''' ObjektLeseFelder.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements ISegmentTypVariante.ObjektLeseFelderAnzahl
        Static asParams() As String = {}
        Try
            ObjektLeseFelderAnzahl = fnl_(CheckRef(), "ObjektLeseFelderAnzahl", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Integer result read through the Integer-returning helper. It pairs by name with
    ''' ObjektSchreibFelder.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements ISegmentTypVariante.ObjektSchreibFelderAnzahl
        Static asParams() As String = {}
        Try
            ObjektSchreibFelderAnzahl = fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterised property keyed by sFelder. The setter sends sFelder and the new value to
    ''' put_RecordSet, and the getter sends only sFelder to get_RecordSet. The Set block comes
    ''' before Get here, which changes nothing.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements ISegmentTypVariante.RecordSet
        Set(ByVal oNewValue As Object)
            Static asParams() As String = {"sFelder", "value"}
            Try
                prc_vvvv(CheckRef(), "put_RecordSet", asParams, sFelder, oNewValue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
        Get
            Static asParams() As String = {"sFelder"}

            Try
                RecordSet = fnv_vv(CheckRef(), "get_RecordSet", asParams, sFelder)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same shape as RecordSetAusgabe: the optional sFelder is forwarded and the Object result is
    ''' returned unchanged.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentTypVariante.Objekt
        Static asParams() As String = {"sFelder"}
        Try

            Objekt = fnv_vv(CheckRef(), "Objekt", asParams, sFelder)

        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object fetched through get_Liste and returned without conversion.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements ISegmentTypVariante.Liste
        Get
            Static asParams() As String = {}
            Try
                Liste = fnv_(CheckRef(), "get_Liste", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the remote call can write back into the caller's string, and the function
    ''' result comes back separately as an Object. Where is passed by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ISegmentTypVariante.FeldLesen
        Static asParams() As String = {"Feld", "Where"}
        Try
            FeldLesen = fnv_rsvs(CheckRef(), "FeldLesen", asParams, Feld, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Takes the field selection as an Object and a Where string, both ByVal, and returns the
    ''' remote result unchanged. Unlike FeldLesen, nothing is written back into the arguments.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentTypVariante.FelderLesen
        Static asParams() As String = {"Felder", "Where"}
        Try
            FelderLesen = fnv_vvvs(CheckRef(), "FelderLesen", asParams, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function


    ''' <summary>
    ''' Same signature and helper as FelderLesen, but it calls the remote RecordSetLesen operation.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentTypVariante.RecordSetLesen
        Static asParams() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = fnv_vvvs(CheckRef(), "RecordSetLesen", asParams, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function


    ''' <summary>
    ''' Integer get/put pair mapped to get_AbsolutePosition and put_AbsolutePosition. No bounds are
    ''' checked in the wrapper.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements ISegmentTypVariante.AbsolutePosition
        Get
            Static asParams() As String = {}
            Try
                AbsolutePosition = fnl_(CheckRef(), "get_AbsolutePosition", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal lNewvalue As Integer)
            Static asParams() As String = {"value"}
            Try
                prc_vl(CheckRef(), "put_AbsolutePosition", asParams, lNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean flag read through the Boolean-returning helper on each access.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements ISegmentTypVariante.BOF
        Get
            Static asParams() As String = {}
            Try
                BOF = fnb_(CheckRef(), "get_BOF", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount in this class are separate remote getters, get_Count and get_RowCount,
    ''' and this wrapper does not derive one from the other.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements ISegmentTypVariante.Count
        Get
            Static asParams() As String = {}
            Try
                Count = fnl_(CheckRef(), "get_Count", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean flag read through the Boolean-returning helper on each access.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements ISegmentTypVariante.EOF
        Get
            Static asParams() As String = {}
            Try
                EOF = fnb_(CheckRef(), "get_EOF", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean from get_LockEdits; there is no setter.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements ISegmentTypVariante.LockEdits
        Get
            Static asParams() As String = {}
            Try
                LockEdits = fnb_(CheckRef(), "get_LockEdits", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from get_NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements ISegmentTypVariante.NameEnvironment
        Get
            Static asParams() As String = {}
            Try
                NameEnvironment = fns_(CheckRef(), "get_NameEnvironment", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from get_NameConnection.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements ISegmentTypVariante.NameConnection
        Get
            Static asParams() As String = {}
            Try
                NameConnection = fns_(CheckRef(), "get_NameConnection", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from get_NameRecordSet.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements ISegmentTypVariante.NameRecordSet
        Get
            Static asParams() As String = {}
            Try
                NameRecordSet = fns_(CheckRef(), "get_NameRecordSet", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single-precision get/put pair. The value is forwarded without scaling, rounding or clamping.
    ''' </summary>
    Public Property PercentPosition() As Single Implements ISegmentTypVariante.PercentPosition
        Get
            Static asParams() As String = {}
            Try
                PercentPosition = fnf_(CheckRef(), "get_PercentPosition", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal sNewvalue As Single)
            Static asParams() As String = {"value"}
            Try
                prc_vf(CheckRef(), "put_PercentPosition", asParams, sNewvalue)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean from get_Restartable.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements ISegmentTypVariante.Restartable
        Get
            Static asParams() As String = {}
            Try
                Restartable = fnb_(CheckRef(), "get_Restartable", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Integer from get_RowCount, read fresh on each access.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements ISegmentTypVariante.RowCount
        Get
            Static asParams() As String = {}
            Try
                RowCount = fnl_(CheckRef(), "get_RowCount", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returned as an Integer, unlike the Boolean flags above, because the remote getter is read
    ''' through the Integer-returning helper.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements ISegmentTypVariante.Updatable
        Get
            Static asParams() As String = {}
            Try
                Updatable = fnl_(CheckRef(), "get_Updatable", asParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                      &H800A0000 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A function rather than a property: each call makes its own remote NummerZiehen call and
    ''' returns the Integer result. Nothing is cached, so repeated calls each reach the remote
    ''' object.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements ISegmentTypVariante.NummerZiehen
        Static asParams() As String = {}
        Try
            NummerZiehen = fnl_(CheckRef(), "NummerZiehen", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Function


    ''' <summary>
    ''' Argument-less forward to the remote Edit.
    ''' </summary>
    Public Sub Edit() Implements ISegmentTypVariante.Edit
        Static asParams() As String = {}
        Try
            prc_(CheckRef(), "Edit", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The optional nNummer is forwarded as an Object, or as Nothing when omitted. It is the only
    ''' member in the class that sends a number on a write path.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements ISegmentTypVariante.AddNew
        Static asParams() As String = {"nNummer"}
        Try
            prc_vv(CheckRef(), "AddNew", asParams, nNummer)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-less forward to the remote Update.
    ''' </summary>
    Public Sub Update() Implements ISegmentTypVariante.Update
        Static asParams() As String = {}
        Try
            prc_(CheckRef(), "Update", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-less forward to the remote Delete.
    ''' </summary>
    Public Sub Delete() Implements ISegmentTypVariante.Delete
        Static asParams() As String = {}
        Try
            prc_(CheckRef(), "Delete", asParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Moves by nZeilen, sent as an Integer. KennungLesen is optional and sent as Nothing when
    ''' omitted. The MoveFirst, MoveLast, MoveNext and MovePrevious members take only KennungLesen.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTypVariante.Move
        Static asParams() As String = {"nZeilen", "KennungLesen"}
        Try
            prc_vlvv(CheckRef(), "Move", asParams, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards only the optional KennungLesen to the remote MoveFirst.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTypVariante.MoveFirst
        Static asParams() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveFirst", asParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards only the optional KennungLesen to the remote MoveLast.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTypVariante.MoveLast
        Static asParams() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveLast", asParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards only the optional KennungLesen to the remote MoveNext.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTypVariante.MoveNext
        Static asParams() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveNext", asParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards only the optional KennungLesen to the remote MovePrevious.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTypVariante.MovePrevious
        Static asParams() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MovePrevious", asParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is the only argument and is forwarded as an Integer.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements ISegmentTypVariante.Requery
        Static asParams() As String = {"nZeilen"}
        Try
            prc_vl(CheckRef(), "Requery", asParams, nZeilen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description,
                                                                  &H800A0000 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overrides only so the base member can be tied to the interface with Implements. Get and Set
    ''' delegate to MyBase and make no remote call.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ISegmentTypVariante.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal sNewvalue As String)
            MyBase.StringRef = sNewvalue
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as StringRef: the override exists to satisfy the interface, and both accessors
    ''' pass straight through to MyBase.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements ISegmentTypVariante.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal bNewvalue As Boolean)
            MyBase.NoDestroy = bNewvalue
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Hidden from COM because it returns the .NET Record structure. The array vRecord(6) holds
    ''' seven slots, indices 0 to 6, which SegmentTypVarianteLesen fills through its ByRef
    ''' parameters, so the array size must match that parameter count.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As Record
        Dim vRecord(6) As Object
        Call SegmentTypVarianteLesen(vRecord(0), vRecord(1), vRecord(2), vRecord(3), vRecord(4), vRecord(5),
                                     vRecord(6))

        ' The numeric slots go through Convert.ToInt32. A returned string such as "42" becomes 42,
        ' a slot left at Nothing becomes 0, and a non-numeric string throws rather than being
        ' skipped.
        RecordLesen.nNummer = Convert.ToInt32(vRecord(0))
        ' Convert.ToString turns whatever value came back into its text form before storing it in
        ' the String field.
        RecordLesen.sKennung = Convert.ToString(vRecord(1))
        RecordLesen.lSegmentTyp = Convert.ToInt32(vRecord(2))
        RecordLesen.lVarianteNr = Convert.ToInt32(vRecord(3))
        RecordLesen.sNameAnzeige = Convert.ToString(vRecord(4))
        ' These two slots stay untyped Objects, like the Record fields they fill, so whatever
        ' shape the remote call returned is kept unchanged.
        RecordLesen.sVorgabewertVariante = vRecord(5)
        RecordLesen.vSegmentFeldTypZuordnung = vRecord(6)
    End Function

    ''' <summary>
    ''' Unpacks a Record into the six write arguments. r.nNummer is not sent because the write call
    ''' has no number parameter, and the Integer fields are boxed into the Object parameters.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        Call SegmentTypVarianteSchreiben(r.sKennung, r.lSegmentTyp, r.lVarianteNr, r.sNameAnzeige, r.sVorgabewertVariante, r.vSegmentFeldTypZuordnung)
    End Sub

    ''' <summary>
    ''' Serializable value type holding the values of one SegmentTypVarianteLesen call, in that
    ''' call's argument order. It is hidden from COM, so only .NET callers use it through
    ''' RecordLesen and RecordSchreiben.
    ''' </summary>
    <Serializable()>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public nNummer As Integer
        Public sKennung As String
        Public lSegmentTyp As Integer
        Public lVarianteNr As Integer
        Public sNameAnzeige As String
        ''' <summary>
        ''' Kept as Object, like vSegmentFeldTypZuordnung, because RecordLesen copies these slots
        ''' without conversion.
        ''' </summary>
        Public sVorgabewertVariante As Object
        Public vSegmentFeldTypZuordnung As Object
    End Structure

End Class
