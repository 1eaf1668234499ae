' Exposes a remote Vorgabe object to COM and .NET callers by forwarding each member to one
' ClntOrbHelper call. Each call passes the value of CheckRef(), the remote operation name, a
' static list of parameter names, and the arguments, and returns whatever the helper returns.
' Property accessors build their remote names as "get_" or "put_" plus a constant, methods use a
' bare name, and a few constants differ from the .NET member name. Any PCSVBException is rethrown
' as a COMException whose HRESULT is built from its number. Record, RecordLesen and
' RecordSchreiben are .NET-only helpers that pack the values of VorgabeLesen into a structure and
' write three of them back through VorgabeSchreiben. Apart from the per-instance static name
' arrays, this class keeps no state, so it enforces no order between opening, navigating and
' editing calls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

Imports PROJECTTASKLib
Imports vbRun
Imports vbKernel


#Disable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "Export" für die Methode "PriteRia.IVorgabe.Export" auf.
#Disable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "vVorgabe" für die Methode "PriteRia.IVorgabe.Import" auf.
#Disable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "Import" für die Methode "PriteRia.IVorgabe.Import" auf.
#Disable Warning BC42302 ' XML-Kommentar weist ein nicht übereinstimmendes Typparameter "Vorgabe" für die Methode "PriteRia.IVorgabe.ObjektLeseFelder()" auf.
#Disable Warning BC42302 ' XML-Kommentar weist ein nicht übereinstimmendes Typparameter "lesen" für die Methode "PriteRia.IVorgabe.ObjektSchreibFelder()" auf.
''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach the
''' object only through IVorgabe, which is named as the default interface. The fixed Guid and ProgId
''' are what registered clients bind to by CLSID or by name, so changing either changes how existing
''' clients find the class.
''' </summary>
<ComVisible(True)>
<Guid("EBCEF34D-2DD1-5310-B431-1D0B1EAD76CB")>
<ProgId("PriteRia.Vorgabe")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IVorgabe))>
Public NotInheritable Class Vorgabe
    Inherits PCSObject
    Implements IVorgabe

    ''' <summary>
    ''' Type id in the CORBA repository-id form IDL:&lt;module&gt;/&lt;name&gt;:&lt;version&gt;,
    ''' handed out by the getId override below.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/Vorgabe:1.0"
    ''' <summary>
    ''' Class name handed to PCSObject through the ClassName override.
    ''' </summary>
    Const _sClassName As String = "Vorgabe"


    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property


    ''' <summary>
    ''' Forwarded under its plain remote name, without the get_ prefix the properties use, even
    ''' though the constant is called PROPERTY_NAME. An omitted isStruktur is sent as Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVorgabe.Export
        Const PROPERTY_NAME As String = "Export"
        ' A Static local in an instance method is initialised once per Vorgabe instance and kept
        ' between calls, so this names array is built once rather than on every call. Its entries
        ' name the forwarded arguments in the order they are passed.
        Static s_ParamNames() As String = {"isStruktur"}
        Try
            ' The helper name encodes the call shape. The prefix fnv matches the Object result.
            ' After the underscore, each argument gets one letter pair giving its passing mode and
            ' type as declared here, so vv means a ByVal Object. The same scheme explains every
            ' helper name in this class.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), PROPERTY_NAME, s_ParamNames, isStruktur)
        Catch ex As PCSVBException
            ' -2146828288 is &H800A0000, so an error number n becomes the failure HRESULT
            ' &H800A0000 + n. For example, ex.number 5 gives -2146828283. Only PCSVBException is
            ' translated; any other exception, including one raised while evaluating CheckRef(),
            ' propagates unchanged. Every member repeats this mapping in its own catch block, so a
            ' change must be made in each one.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' vDummy is forwarded even though it is optional, and goes as Nothing when omitted; prc_vvvv
    ''' means a Sub call with two ByVal Object arguments.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVorgabe.Import
        ' The remote operation carries a leading underscore and so differs from the .NET and COM
        ' member name Import. Callers of IVorgabe.Import never see this name.
        Const METHOD_NAME As String = "_Import"
        Static s_ParamNames() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), METHOD_NAME, s_ParamNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IVorgabe.ObjektLeseFelder
        Const METHOD_NAME As String = "ObjektLeseFelder"
        ' An upper bound of -1 yields an empty array with zero elements. It is used wherever the
        ' remote operation takes no arguments.
        Static s_ParamNames(-1) As String
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape as ObjektLeseFelder; only the remote name differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IVorgabe.ObjektSchreibFelder
        Const METHOD_NAME As String = "ObjektSchreibFelder"
        Static s_ParamNames(-1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Also a no-argument fnv_ call returning an Object whose content is decided entirely by the
    ''' remote side.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IVorgabe.ObjektIdentifikationsFelder
        Const METHOD_NAME As String = "ObjektIdentifikationsFelder"
        Static s_ParamNames(-1) As String
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All four parameters are ByRef Object, and prc_rvrvrvrv marks each as r (by reference), so
    ''' the helper can write remote values back into the caller's variables. An omitted argument is
    ''' passed as a compiler-made temporary, so anything written to it is lost. RecordLesen relies
    ''' on the write-back to fill its array.
    ''' </summary>
    Public Sub VorgabeLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sDialogname As Object = Nothing, Optional ByRef sVorgabe As Object = Nothing) Implements IVorgabe.VorgabeLesen
        Const METHOD_NAME As String = "VorgabeLesen"
        Static s_ParamNames() As String = {"nNummer", "sKennung", "sDialogname", "sVorgabe"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), METHOD_NAME, s_ParamNames, nNummer, sKennung, sDialogname, sVorgabe)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same write-back pattern as VorgabeLesen, but for the four audit values. The parameter names
    ''' sent here keep the ü, unlike the remote property names used by the ZeitHinzugefügt and
    ''' BenutzerHinzugefügt getters below.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IVorgabe.ModifikationsNachweisLesen
        Const METHOD_NAME As String = "ModifikationsNachweisLesen"
        Static s_ParamNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), METHOD_NAME, s_ParamNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the three values that VorgabeLesen reads after nNummer. There is no number parameter,
    ''' so this call cannot set the number.
    ''' </summary>
    Public Sub VorgabeSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sDialogname As Object = Nothing, Optional ByVal sVorgabe As Object = Nothing) Implements IVorgabe.VorgabeSchreiben
        Const METHOD_NAME As String = "VorgabeSchreiben"
        Static s_ParamNames() As String = {"sKennung", "sDialogname", "sVorgabe"}
        Try
            ' prc_vvvvvv means three ByVal Object arguments; each omitted one is sent as Nothing.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), METHOD_NAME, s_ParamNames, sKennung, sDialogname, sVorgabe)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The remote name is formed as "get_" &amp; constant, here get_Nummer. fnl_ supplies the value
    ''' assigned to the Integer result.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IVorgabe.Nummer
        Get
            Const PROPERTY_NAME As String = "Nummer"
            Static s_ParamNames(-1) As String
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ZeitHinzugefügt() As String Implements IVorgabe.ZeitHinzugefügt
        Get
            ' The remote name spells the umlaut as ue, giving get_ZeitHinzugefuegt, while the .NET
            ' and COM member keeps ZeitHinzugefügt. Renaming either side independently breaks the
            ' mapping.
            Const PROPERTY_NAME As String = "ZeitHinzugefuegt"
            Static s_ParamNames(-1) As String
            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IVorgabe.BenutzerHinzugefügt
        Get
            ' Same ue spelling as ZeitHinzugefügt, so the call goes to get_BenutzerHinzugefuegt.
            Const PROPERTY_NAME As String = "BenutzerHinzugefuegt"
            Static s_ParamNames(-1) As String
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each audit getter is its own remote call; ModifikationsNachweisLesen fetches four values in
    ''' one call instead.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IVorgabe.ZeitModifiziert
        Get
            Const PROPERTY_NAME As String = "ZeitModifiziert"
            Static s_ParamNames(-1) As String
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' No transliteration is needed here, so the remote and .NET names match.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements IVorgabe.BenutzerModifiziert
        Get
            Const PROPERTY_NAME As String = "BenutzerModifiziert"
            Static s_ParamNames(-1) As String
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The getter calls get_Kennung with no arguments. The setter calls put_Kennung with the new
    ''' value under the parameter name "value". The two accessors keep separate static name arrays,
    ''' since Static locals belong to each accessor.
    ''' </summary>
    Public Property Kennung() As String Implements IVorgabe.Kennung
        Get
            Const PROPERTY_NAME As String = "Kennung"
            Static s_ParamNames(-1) As String
            Try
                Kennung = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const PROPERTY_NAME As String = "Kennung"
            ' A single-entry names array, because prc_vs sends exactly one ByVal String.
            Static s_ParamNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same getter/setter pair as Kennung, mapped to get_Dialogname and put_Dialogname.
    ''' </summary>
    Public Property Dialogname() As String Implements IVorgabe.Dialogname
        Get
            Const PROPERTY_NAME As String = "Dialogname"
            Static s_ParamNames(-1) As String
            Try
                Dialogname = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const PROPERTY_NAME As String = "Dialogname"
            Static s_ParamNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property Vorgabe() As String Implements IVorgabe.Vorgabe
        Get
            ' The remote name is doVorgabe, not Vorgabe, so this property reads get_doVorgabe and
            ' writes put_doVorgabe.
            Const PROPERTY_NAME As String = "doVorgabe"
            Static s_ParamNames(-1) As String
            Try
                Vorgabe = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const PROPERTY_NAME As String = "doVorgabe"
            Static s_ParamNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Default indexed property: in VB, obj("Name") reads or writes the field named by sFeldName,
    ''' and each access is one remote call. The getter sends only the field name; fnv_vs means a
    ''' ByVal String argument and an Object result.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IVorgabe.Feld
        Get
            Const PROPERTY_NAME As String = "Feld"
            Static s_ParamNames() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Const PROPERTY_NAME As String = "Feld"
            ' Two entries, because the setter sends the field name followed by the new value,
            ' matching the vs then vv pairs of prc_vsvv.
            Static s_ParamNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' No-argument Object getter read through get_ObjektKennung.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IVorgabe.ObjektKennung
        Get
            Const PROPERTY_NAME As String = "ObjektKennung"
            Static s_ParamNames(-1) As String
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String counterpart of ObjektKennung, read with fns_.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IVorgabe.ObjektEintrag
        Get
            Const PROPERTY_NAME As String = "ObjektEintrag"
            Static s_ParamNames(-1) As String
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Another no-argument Object getter; nothing about its shape is checked on this side.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IVorgabe.ObjektKriterien
        Get
            Const PROPERTY_NAME As String = "ObjektKriterien"
            Static s_ParamNames(-1) As String
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Called under its plain name, like Export. sFelder is optional and goes as Nothing when
    ''' omitted; the result is whatever Object the remote side returns.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVorgabe.RecordSetAusgabe
        Const PROPERTY_NAME As String = "RecordSetAusgabe"
        Static s_ParamNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), PROPERTY_NAME, s_ParamNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is sent as a ByVal String (prc_vs). This class keeps no open or closed flag,
    ''' so nothing here stops calls before OpenObject or after CloseObject.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IVorgabe.OpenObject
        Const METHOD_NAME As String = "OpenObject"
        Static s_ParamNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), METHOD_NAME, s_ParamNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A no-argument Sub call (prc_ with an empty names array).
    ''' </summary>
    Public Sub CloseObject() Implements IVorgabe.CloseObject
        Const METHOD_NAME As String = "CloseObject"
        Static s_ParamNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects and go as Nothing when omitted. sWhere and
    ''' sSortedBy are passed through exactly as given, with no quoting or checking here.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVorgabe.OpenRecordSet
        Const METHOD_NAME As String = "OpenRecordSet"
        Static s_ParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), METHOD_NAME, s_ParamNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No-argument call, mirroring CloseObject.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IVorgabe.CloseRecordSet
        Const METHOD_NAME As String = "CloseRecordSet"
        Static s_ParamNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an Integer through fnl_ under the bare method name, with no arguments.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IVorgabe.ObjektLeseFelderAnzahl
        Const METHOD_NAME As String = "ObjektLeseFelderAnzahl"
        Static s_ParamNames(-1) As String
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Same shape as ObjektLeseFelderAnzahl, for the write-field count.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IVorgabe.ObjektSchreibFelderAnzahl
        Const METHOD_NAME As String = "ObjektSchreibFelderAnzahl"
        Static s_ParamNames(-1) As String
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Indexed read/write property whose Set accessor is declared before Get; the order has no
    ''' effect.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IVorgabe.RecordSet
        Set(ByVal Value As Object)
            Const PROPERTY_NAME As String = "RecordSet"
            Static s_ParamNames() As String = {"sFelder", "value"}
            Try
                ' put_RecordSet sends sFelder first and then the value, both as ByVal Object.
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Const PROPERTY_NAME As String = "RecordSet"
            Static s_ParamNames() As String = {"sFelder"}
            Try
                ' get_RecordSet sends only sFelder, so one indexer argument selects what is read.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Like Export and RecordSetAusgabe, called under its plain name with one optional Object
    ''' argument.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVorgabe.Objekt
        Const PROPERTY_NAME As String = "Objekt"
        Static s_ParamNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), PROPERTY_NAME, s_ParamNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' No-argument Object getter mapped to get_Liste.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IVorgabe.Liste
        Get
            Const PROPERTY_NAME As String = "Liste"
            Static s_ParamNames(-1) As String
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, and fnv_rsvs marks it r s (by-reference String), so the helper can
    ''' write a value back into the caller's variable. Where follows as a by-value String.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVorgabe.FeldLesen
        Const METHOD_NAME As String = "FeldLesen"
        Static s_ParamNames() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), METHOD_NAME, s_ParamNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Felder goes as a ByVal Object and Where as a ByVal String (fnv_vvvs).
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVorgabe.FelderLesen
        Const METHOD_NAME As String = "FelderLesen"
        Static s_ParamNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), METHOD_NAME, s_ParamNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Same call shape as FelderLesen; only the remote name differs.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVorgabe.RecordSetLesen
        Const METHOD_NAME As String = "RecordSetLesen"
        Static s_ParamNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), METHOD_NAME, s_ParamNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read with fnl_ from get_AbsolutePosition and written with prc_vl, a ByVal Integer, through
    ''' put_AbsolutePosition. No range check happens here.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IVorgabe.AbsolutePosition
        Get
            Const PROPERTY_NAME As String = "AbsolutePosition"
            Static s_ParamNames(-1) As String
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const PROPERTY_NAME As String = "AbsolutePosition"
            Static s_ParamNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read fresh on every access with fnb_; nothing is cached, so a loop that tests BOF or EOF
    ''' makes one remote call per test.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements IVorgabe.BOF
        Get
            Const PROPERTY_NAME As String = "BOF"
            Static s_ParamNames(-1) As String
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer read through get_Count. It is a separate remote property from RowCount below.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements IVorgabe.Count
        Get
            Const PROPERTY_NAME As String = "Count"
            Static s_ParamNames(-1) As String
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same uncached Boolean read as BOF, under get_EOF.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IVorgabe.EOF
        Get
            Const PROPERTY_NAME As String = "EOF"
            Static s_ParamNames(-1) As String
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean read only; there is no setter on this side.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IVorgabe.LockEdits
        Get
            Const PROPERTY_NAME As String = "LockEdits"
            Static s_ParamNames(-1) As String
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String getters such as this one and the two below each make one fns_ call with no arguments.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements IVorgabe.NameEnvironment
        Get
            Const PROPERTY_NAME As String = "NameEnvironment"
            Static s_ParamNames(-1) As String
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read through get_NameConnection.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements IVorgabe.NameConnection
        Get
            Const PROPERTY_NAME As String = "NameConnection"
            Static s_ParamNames(-1) As String
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read through get_NameRecordSet.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements IVorgabe.NameRecordSet
        Get
            Const PROPERTY_NAME As String = "NameRecordSet"
            Static s_ParamNames(-1) As String
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Single value read with fnf_ and written with prc_vf. No range check happens here, so any
    ''' Single, including values outside 0 to 100, is passed on unchanged.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IVorgabe.PercentPosition
        Get
            Const PROPERTY_NAME As String = "PercentPosition"
            Static s_ParamNames(-1) As String
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Const PROPERTY_NAME As String = "PercentPosition"
            Static s_ParamNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_" & PROPERTY_NAME, s_ParamNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean read through get_Restartable.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IVorgabe.Restartable
        Get
            Const PROPERTY_NAME As String = "Restartable"
            Static s_ParamNames(-1) As String
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer read through get_RowCount, independent of Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IVorgabe.RowCount
        Get
            Const PROPERTY_NAME As String = "RowCount"
            Static s_ParamNames(-1) As String
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared Integer, not Boolean, and read with fnl_ like the counts.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IVorgabe.Updatable
        Get
            Const PROPERTY_NAME As String = "Updatable"
            Static s_ParamNames(-1) As String
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_" & PROPERTY_NAME, s_ParamNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A bare-name call with no arguments that returns an Integer; the value is not stored in this
    ''' class.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IVorgabe.NummerZiehen
        Const METHOD_NAME As String = "NummerZiehen"
        Static s_ParamNames(-1) As String
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete are single forwarded calls. This class keeps no edit mode,
    ''' so it does not check that Edit or AddNew came before Update.
    ''' </summary>
    Public Sub Edit() Implements IVorgabe.Edit
        Const METHOD_NAME As String = "Edit"
        Static s_ParamNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and goes as a ByVal Object, or Nothing when omitted (prc_vv).
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVorgabe.AddNew
        Const METHOD_NAME As String = "AddNew"
        Static s_ParamNames() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), METHOD_NAME, s_ParamNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No-argument call; the data written are whatever the remote side holds at that moment.
    ''' </summary>
    Public Sub Update() Implements IVorgabe.Update
        Const METHOD_NAME As String = "Update"
        Static s_ParamNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No-argument call; no confirmation or local check happens here.
    ''' </summary>
    Public Sub Delete() Implements IVorgabe.Delete
        Const METHOD_NAME As String = "Delete"
        Static s_ParamNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), METHOD_NAME, s_ParamNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen goes as a ByVal Integer and KennungLesen as a ByVal Object, matching prc_vlvv.
    ''' Negative and zero counts are passed through unchanged.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVorgabe.Move
        Const METHOD_NAME As String = "Move"
        Static s_ParamNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), METHOD_NAME, s_ParamNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional Object,
    ''' sent as Nothing when omitted, under a different remote name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVorgabe.MoveFirst
        Const METHOD_NAME As String = "MoveFirst"
        Static s_ParamNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), METHOD_NAME, s_ParamNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVorgabe.MoveLast
        Const METHOD_NAME As String = "MoveLast"
        Static s_ParamNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), METHOD_NAME, s_ParamNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVorgabe.MoveNext
        Const METHOD_NAME As String = "MoveNext"
        Static s_ParamNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), METHOD_NAME, s_ParamNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVorgabe.MovePrevious
        Const METHOD_NAME As String = "MovePrevious"
        Static s_ParamNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), METHOD_NAME, s_ParamNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Move, nZeilen is the only argument and is required, sent as a ByVal Integer.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IVorgabe.Requery
        Const METHOD_NAME As String = "Requery"
        Static s_ParamNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), METHOD_NAME, s_ParamNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The override adds Implements IVorgabe.StringRef to the PCSObject property. Both accessors
    ''' delegate to MyBase, so the storage and any logic stay in the base class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IVorgabe.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same delegation as StringRef, so that IVorgabe.NoDestroy is served by the PCSObject
    ''' property.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IVorgabe.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' A .NET-only structure, hidden from COM, whose four fields follow the four outputs of
    ''' VorgabeLesen in order. Serializable allows .NET serialization of a filled record.
    ''' </summary>
    <ComVisible(False)>
    <Serializable()>
    Public Structure Record
        Public nNummer As Integer
        Public sKennung As String
        Public sDialogname As String
        Public sVorgabe As String
    End Structure

    ''' <summary>
    ''' Fills a Record from one VorgabeLesen call, converting each returned Object to the field's
    ''' type. Any PCSVBException arrives already translated to COMException by VorgabeLesen.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' vrec(3) declares four elements, indices 0 to 3, one per VorgabeLesen output. Each starts
        ' as Nothing.
        Dim vrec(3) As Object

        ' Array elements are passed ByRef directly, so the values the helper writes back land in
        ' vrec.
        Call VorgabeLesen(vrec(0), vrec(1), vrec(2), vrec(3))

        ' Convert.ToInt32 turns Nothing into 0 and converts numeric strings and other numbers, for
        ' example "42" to 42. A value that cannot convert throws a FormatException,
        ' InvalidCastException or OverflowException, which is not wrapped in a COMException.
        RecordLesen.nNummer = Convert.ToInt32(vrec(0))
        ' Convert.ToString turns Nothing into an empty string, so a missing value and an empty one
        ' look the same in the record.
        RecordLesen.sKennung = Convert.ToString(vrec(1))
        RecordLesen.sDialogname = Convert.ToString(vrec(2))
        RecordLesen.sVorgabe = Convert.ToString(vrec(3))
    End Function

    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        With r
            ' The nNummer field of r is ignored, because VorgabeSchreiben takes only these three
            ' values.
            Call VorgabeSchreiben(.sKennung, .sDialogname, .sVorgabe)
        End With
    End Sub

End Class
#Enable Warning BC42302 ' XML-Kommentar weist ein nicht übereinstimmendes Typparameter "lesen" für die Methode "PriteRia.IVorgabe.ObjektSchreibFelder()" auf.
#Enable Warning BC42302 ' XML-Kommentar weist ein nicht übereinstimmendes Typparameter "Vorgabe" für die Methode "PriteRia.IVorgabe.ObjektLeseFelder()" auf.
#Enable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "Import" für die Methode "PriteRia.IVorgabe.Import" auf.
#Enable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "vVorgabe" für die Methode "PriteRia.IVorgabe.Import" auf.
#Enable Warning BC42301 ' XML-Kommentar weist einen nicht übereinstimmenden Parameter "Export" für die Methode "PriteRia.IVorgabe.Export" auf.
