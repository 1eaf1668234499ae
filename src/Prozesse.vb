Option Strict On
Option Explicit On
Imports System.Runtime.InteropServices.Marshal
Imports PCSVapi
Imports System.Runtime.InteropServices

''' <summary>
''' The Guid is the CLSID and the ProgId is the name used by CreateObject, so changing either breaks
''' clients already bound to them. ClassInterfaceType.None means COM clients see only IProzesse. A
''' public member not declared there cannot be reached from COM.
''' </summary>
<ComVisible(True), _
Guid("C3A053F6-2D96-5ACD-9EDF-9A7A5772948E"), _
ProgId("PriteRia.Prozesse"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(IProzesse))> _
Public NotInheritable Class Prozesse
    Inherits PCSObject
    Implements IProzesse

    ''' <summary>
    ''' Repository ID in the CORBA form IDL:module/interface:version, returned by getId. The version
    ''' suffix is part of the ID.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Prozesse:1.0"
    ''' <summary>
    ''' Returned by the ClassName override below and used nowhere else in this class. Unlike
    ''' sTypeId, it has no module prefix and no version suffix, only the bare class name.
    ''' </summary>
    Private Const _sClassName As String = "Prozesse"

    ''' <summary>
    ''' Answers from the constant alone, with no ClntOrbHelper or CheckRef call. Unlike the remote
    ''' wrappers in this class, it cannot raise PCSVBException and so needs no Try block.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function
    ''' <summary>
    ''' Protected and not declared in IProzesse. Only PCSObject and this class can read it, and COM
    ''' clients never see it because ClassInterfaceType.None exposes IProzesse alone.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' Returns the same constant on every call. Renaming the class leaves this value
            ' unchanged unless the constant is edited too.
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' All three outputs are Optional ByRef with a default of Nothing, so a caller may leave out
    ''' any it does not need. An omitted argument reaches the helper as Nothing, and its result is
    ''' dropped.
    ''' </summary>
    Public Sub ProzesseLesen(<[Optional], DefaultParameterValue(Nothing)> ByRef nNummer As Object, <[Optional], DefaultParameterValue(Nothing)> ByRef sKennung As Object, <[Optional], DefaultParameterValue(Nothing)> ByRef sBezeichnung As Object) Implements IProzesse.ProzesseLesen
        ' saParams must list the argument names in the same order as the arguments that follow in
        ' the helper call. It is a Static local in an instance method, so it is built once per
        ' instance on first use and reused by every later call. All wrappers below follow the same
        ' rule.
        Static saParams() As String = {"nNummer", "sKennung", "sBezeichnung"}

        ' CheckRef() is evaluated as the helper's first argument, so it also runs inside this Try.
        ' A PCSVBException from either CheckRef or the helper reaches the Catch and is translated.
        Try
            ' The helper name encodes the call shape. prc_ means no result. fnb_, fns_, fnl_, fnf_
            ' and fnv_ match a Boolean, String, Integer, Single or Object result. After the
            ' underscore comes one pair per argument: rv for ByRef Object, vv for ByVal Object, vs
            ' for ByVal String, vl for Integer, vf for Single. Adding or retyping a parameter
            ' means switching to the helper whose pairs match. Here the three ByRef arguments
            ' receive the values read, and RecordLesen relies on that.
            ClntOrbHelper.prc_rvrvrv(CheckRef(), "ProzesseLesen", saParams, nNummer, sKennung, sBezeichnung)
        Catch vbex As PCSVBException
            ' Only PCSVBException is translated here; any other exception type leaves the method
            ' unchanged. The HRESULT is &H800A0000 plus the error number, the facility-control
            ' range that classic VB hosts map back to Err.Number. For example, error 91 becomes
            ' &H800A005B. The number has to stay below &H10000 so it does not spill into the
            ' facility bits. Every wrapper below repeats this mapping, so change them all
            ' together.
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches all four values in one remote call. ZeitHinzugefügt, BenutzerHinzugefügt,
    ''' ZeitModifiziert and BenutzerModifiziert further down each make their own call, so reading
    ''' all four through those properties costs four round trips instead of one.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(<[Optional], DefaultParameterValue(Nothing)> ByRef sZeitHinzugefügt As Object, <[Optional], DefaultParameterValue(Nothing)> ByRef sBenutzerHinzugefügt As Object, <[Optional], DefaultParameterValue(Nothing)> ByRef sZeitModifiziert As Object, <[Optional], DefaultParameterValue(Nothing)> ByRef sBenutzerModifiziert As Object) Implements IProzesse.ModifikationsNachweisLesen
        ' These parameter names keep the umlaut in "Hinzugefügt", while the operation name
        ' contains none.
        Static saParams() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

        ' As in ProzesseLesen, the Try encloses CheckRef() and the helper together.
        Try
            ' Four rv pairs, one per saParams entry, in the order sZeitHinzugefügt,
            ' sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert. The argument list and
            ' the saParams array must keep that same order.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", saParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch vbex As PCSVBException
            ' This COMException constructor makes p_description the Message and the computed
            ' number the HResult that a COM caller receives. The PCSVBException itself is not
            ' attached as InnerException.
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends sKennung and sBezeichnung, the same names ProzesseLesen uses for its second and third
    ''' outputs, but there is no nNummer argument. Calling it with no arguments sends Nothing for
    ''' both. RecordSchreiben below is the typed .NET route into this method.
    ''' </summary>
    Public Sub ProzesseSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing) Implements IProzesse.ProzesseSchreiben
        ' Two names for the two vv pairs in prc_vvvv. A third argument would need a third name
        ' here and the helper prc_vvvvvv.
        Static saParams() As String = {"sKennung", "sBezeichnung"}

        Try
            ' Both arguments are ByVal here, unlike the ByRef reads in ProzesseLesen, so nothing
            ' is written back to the caller. vvvv stands for two ByVal Object arguments.
            ClntOrbHelper.prc_vvvv(CheckRef(), "ProzesseSchreiben", saParams, sKennung, sBezeichnung)
        Catch vbex As PCSVBException
            ' The same mapping as in ProzesseLesen. Only a PCSVBException is rewrapped; any other
            ' exception type passes through unchanged.
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Thirteen ByRef outputs: Staus, Info and Rückmeldung for each of KommunikationKrankenhaus,
    ''' Terminplan, KommunikationKrankenkasse and Datenfernübertragung, plus
    ''' ProzesseAutomatischAnstarten last. Unlike ProzesseLesen, none is optional, and the order
    ''' must match saParams.
    ''' </summary>
    Public Sub ProzeßLesen(ByRef KommunikationKrankenhausStaus As Object, ByRef KommunikationKrankenhausInfo As Object, ByRef KommunikationKrankenhausRückmeldung As Object, ByRef TerminplanStaus As Object, ByRef TerminplanInfo As Object, ByRef TerminplanRückmeldung As Object, ByRef KommunikationKrankenkasseStaus As Object, ByRef KommunikationKrankenkasseInfo As Object, ByRef KommunikationKrankenkasseRückmeldung As Object, ByRef DatenfernübertragungStaus As Object, ByRef DatenfernübertragungInfo As Object, ByRef DatenfernübertragungRückmeldung As Object, ByRef ProzesseAutomatischAnstarten As Object) Implements IProzesse.ProzeßLesen
        ' Thirteen entries, grouped three per area in the order Staus, Info, Rückmeldung, with
        ' ProzesseAutomatischAnstarten alone at index 12. A name added here needs a matching
        ' argument and a helper with one more rv pair.
        Static saParams() As String = {"KommunikationKrankenhausStaus", "KommunikationKrankenhausInfo", "KommunikationKrankenhausRückmeldung", "TerminplanStaus", "TerminplanInfo", "TerminplanRückmeldung", "KommunikationKrankenkasseStaus", "KommunikationKrankenkasseInfo", "KommunikationKrankenkasseRückmeldung", "DatenfernübertragungStaus", "DatenfernübertragungInfo", "DatenfernübertragungRückmeldung", "ProzesseAutomatischAnstarten"}

        ' Inside this method the parameter ProzesseAutomatischAnstarten hides the Sub of the same
        ' name further down. The last argument below is therefore the caller's variable, not a
        ' call to that Sub.
        Try
            ' The remote operation is spelled "ProzessLesen" with ss, unlike the member name
            ' ProzeßLesen, while the parameter names in saParams keep their umlauts. Both
            ' spellings must stay as the server expects them. The thirteen rv pairs in the helper
            ' name line up with the thirteen names in saParams.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "ProzessLesen", saParams, KommunikationKrankenhausStaus, KommunikationKrankenhausInfo, KommunikationKrankenhausRückmeldung, TerminplanStaus, TerminplanInfo, TerminplanRückmeldung, KommunikationKrankenkasseStaus, KommunikationKrankenkasseInfo, KommunikationKrankenkasseRückmeldung, DatenfernübertragungStaus, DatenfernübertragungInfo, DatenfernübertragungRückmeldung, ProzesseAutomatischAnstarten)
        Catch vbex As PCSVBException
            ' A failure surfaces after the helper has run, so some ByRef arguments may already
            ' hold new values when the COMException reaches the caller.
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Each read goes to the server, because this class keeps no cached state apart from the name
    ''' arrays. Two reads in a row make two remote calls, and each returns whatever the server
    ''' answers at that moment.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenhausAktiv() As Boolean Implements IProzesse.KommunikationKrankenhausAktiv
        Get
            ' An empty array for a call without parameters. fnb_ has no pairs after its
            ' underscore, so no further arguments have to line up with it.
            Static saParams() As String = {}

            Try
                ' Property reads go out as "get_" plus the property name and writes as "put_",
                ' following COM accessor naming. Renaming a property means changing both strings.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_KommunikationKrankenhausAktiv", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A separate remote read from KommunikationKrankenhausAktiv. A caller checking both flags
    ''' makes two calls, and this code does not read the pair together.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenhausAngehalten() As Boolean Implements IProzesse.KommunikationKrankenhausAngehalten
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_KommunikationKrankenhausAngehalten", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The same fnb_ pattern as the Krankenhaus flags. Only the operation string changes between
    ''' these Boolean properties.
    ''' </summary>
    Public ReadOnly Property TerminplanAktiv() As Boolean Implements IProzesse.TerminplanAktiv
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_TerminplanAktiv", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Matches the TerminplanAnhalten Sub further down in name only. This class does not link them,
    ''' and each goes to the server on its own.
    ''' </summary>
    Public ReadOnly Property TerminplanAngehalten() As Boolean Implements IProzesse.TerminplanAngehalten
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_TerminplanAngehalten", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Boolean read with an empty parameter list, like the other Aktiv properties.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenkasseAktiv() As Boolean Implements IProzesse.KommunikationKrankenkasseAktiv
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_KommunikationKrankenkasseAktiv", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read through fnb_ with no arguments. Its value is not derived from
    ''' KommunikationKrankenkasseAktiv in this class.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenkasseAngehalten() As Boolean Implements IProzesse.KommunikationKrankenkasseAngehalten
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_KommunikationKrankenkasseAngehalten", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The member name keeps ü for .NET and COM callers. Only the operation string below differs.
    ''' </summary>
    Public ReadOnly Property DatenfernübertragungAktiv() As Boolean Implements IProzesse.DatenfernübertragungAktiv
        Get
            Static saParams() As String = {}

            Try
                ' In operation names, ü is written as ue ("Datenfernuebertragung"). The string,
                ' not the .NET member name, names the remote operation, so keep this spelling when
                ' adding or renaming members.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_DatenfernuebertragungAktiv", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Uses the same ue spelling as DatenfernübertragungAktiv. The compiler does not check
    ''' operation strings, so a typo here shows up only when the call reaches the server.
    ''' </summary>
    Public ReadOnly Property DatenfernübertragungAngehalten() As Boolean Implements IProzesse.DatenfernübertragungAngehalten
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_DatenfernuebertragungAngehalten", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed String, unlike the Boolean Aktiv and Angehalten flags for the same area, and read with
    ''' fns_, the String helper.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenhaus() As String Implements IProzesse.KommunikationKrankenhaus
        Get
            Static saParams() As String = {}

            Try
                ' get_ plus the property name, with no transliteration needed because the name has
                ' no umlaut.
                Return ClntOrbHelper.fns_(CheckRef(), "get_KommunikationKrankenhaus", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The String reading for Terminplan, separate from the TerminplanAktiv and
    ''' TerminplanAngehalten flags.
    ''' </summary>
    Public ReadOnly Property Terminplan() As String Implements IProzesse.Terminplan
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Terminplan", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read with fns_. Changing the type to Object would mean switching to fnv_, as Ressourcen
    ''' uses.
    ''' </summary>
    Public ReadOnly Property KommunikationKrankenkasse() As String Implements IProzesse.KommunikationKrankenkasse
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KommunikationKrankenkasse", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The ü in the member name becomes ue in the operation string below, as in the other
    ''' Datenfernübertragung members.
    ''' </summary>
    Public ReadOnly Property Datenfernübertragung() As String Implements IProzesse.Datenfernübertragung
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Datenfernuebertragung", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed As Object and read with fnv_, so whatever the helper returns is handed on without
    ''' conversion. Under Option Strict, a .NET caller needs an explicit cast to use it as a
    ''' specific type.
    ''' </summary>
    Public ReadOnly Property Ressourcen() As Object Implements IProzesse.Ressourcen
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Ressourcen", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The member name has ß, but the string below has ss, the same treatment as the ProzessLesen
    ''' operation.
    ''' </summary>
    Public ReadOnly Property ProzeßKommunikation() As Object Implements IProzesse.ProzeßKommunikation
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ProzessKommunikation", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A bare command: an empty saParams, prc_ with no pairs, and no value returned to the caller.
    ''' </summary>
    Public Sub Aktualisieren() Implements IProzesse.Aktualisieren
        Static saParams() As String = {}

        Try
            ' prc_ discards any result, so Aktualisieren has nothing to report beyond returning
            ' normally or throwing.
            ClntOrbHelper.prc_(CheckRef(), "Aktualisieren", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Not called by ProzeßLesen despite the shared name. There the identifier is that method's
    ''' thirteenth ByRef parameter.
    ''' </summary>
    Public Sub ProzesseAutomatischAnstarten() Implements IProzesse.ProzesseAutomatischAnstarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "ProzesseAutomatischAnstarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The four Datenfernübertragung commands, Anhalten, Beenden, Freigeben and Starten, differ
    ''' only in the operation string, and each uses the ue spelling. The Krankenhaus, Krankenkasse
    ''' and Terminplan commands below need no transliteration.
    ''' </summary>
    Public Sub DatenfernübertragungAnhalten() Implements IProzesse.DatenfernübertragungAnhalten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "DatenfernuebertragungAnhalten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as DatenfernübertragungAnhalten. Only the verb at the end of the string changes.
    ''' </summary>
    Public Sub DatenfernübertragungBeenden() Implements IProzesse.DatenfernübertragungBeenden
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "DatenfernuebertragungBeenden", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Another bare prc_ command of the Datenfernübertragung group, with the same ue spelling.
    ''' </summary>
    Public Sub DatenfernübertragungFreigeben() Implements IProzesse.DatenfernübertragungFreigeben
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "DatenfernuebertragungFreigeben", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns as soon as the helper returns. Nothing in this method waits for or checks the result
    ''' of the operation afterwards.
    ''' </summary>
    Public Sub DatenfernübertragungStarten() Implements IProzesse.DatenfernübertragungStarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "DatenfernuebertragungStarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The first of four Krankenhaus commands. The member name and the operation string are spelled
    ''' identically here.
    ''' </summary>
    Public Sub KommunikationKrankenhausAnhalten() Implements IProzesse.KommunikationKrankenhausAnhalten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenhausAnhalten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call with no arguments, parallel to DatenfernübertragungBeenden.
    ''' </summary>
    Public Sub KommunikationKrankenhausBeenden() Implements IProzesse.KommunikationKrankenhausBeenden
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenhausBeenden", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Identical wrapper to its siblings except for the operation name.
    ''' </summary>
    Public Sub KommunikationKrankenhausFreigeben() Implements IProzesse.KommunikationKrankenhausFreigeben
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenhausFreigeben", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Starts nothing locally. The whole effect lies in the remote operation named below.
    ''' </summary>
    Public Sub KommunikationKrankenhausStarten() Implements IProzesse.KommunikationKrankenhausStarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenhausStarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The first of four Krankenkasse commands, with the same Anhalten, Beenden, Freigeben, Starten
    ''' set as the other areas.
    ''' </summary>
    Public Sub KommunikationKrankenkasseAnhalten() Implements IProzesse.KommunikationKrankenkasseAnhalten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenkasseAnhalten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call. Member name and operation string match exactly.
    ''' </summary>
    Public Sub KommunikationKrankenkasseBeenden() Implements IProzesse.KommunikationKrankenkasseBeenden
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenkasseBeenden", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The same shape as KommunikationKrankenhausFreigeben with a different operation string.
    ''' </summary>
    Public Sub KommunikationKrankenkasseFreigeben() Implements IProzesse.KommunikationKrankenkasseFreigeben
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenkasseFreigeben", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns without waiting for any status. KommunikationKrankenkasseAktiv is a separate read
    ''' that a caller must make itself.
    ''' </summary>
    Public Sub KommunikationKrankenkasseStarten() Implements IProzesse.KommunikationKrankenkasseStarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "KommunikationKrankenkasseStarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Matches ProzesseAutomatischAnstarten in name only. Both are bare prc_ calls, and this class
    ''' keeps no flag between them.
    ''' </summary>
    Public Sub ProzesseNichtAutomatischAnstarten() Implements IProzesse.ProzesseNichtAutomatischAnstarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "ProzesseNichtAutomatischAnstarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The first of four Terminplan commands. TerminplanAngehalten, further up, is read through its
    ''' own call.
    ''' </summary>
    Public Sub TerminplanAnhalten() Implements IProzesse.TerminplanAnhalten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "TerminplanAnhalten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call with an empty saParams.
    ''' </summary>
    Public Sub TerminplanBeenden() Implements IProzesse.TerminplanBeenden
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "TerminplanBeenden", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The same wrapper pattern as its siblings. Only the operation string differs.
    ''' </summary>
    Public Sub TerminplanFreigeben() Implements IProzesse.TerminplanFreigeben
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "TerminplanFreigeben", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like the other Starten commands, it takes no argument and returns nothing.
    ''' </summary>
    Public Sub TerminplanStarten() Implements IProzesse.TerminplanStarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "TerminplanStarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like the other commands, it returns when the helper returns. This class does not drop or
    ''' reset its own state afterwards.
    ''' </summary>
    Public Sub ServerBeenden() Implements IProzesse.ServerBeenden
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "ServerBeenden", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call. Any error the server reports arrives as a PCSVBException and leaves as a
    ''' COMException.
    ''' </summary>
    Public Sub ServerRestarten() Implements IProzesse.ServerRestarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "ServerRestarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments. The same pattern as ServerBeenden and ServerRestarten.
    ''' </summary>
    Public Sub ServerWindowsRestarten() Implements IProzesse.ServerWindowsRestarten
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "ServerWindowsRestarten", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' isStruktur may be left out and is then sent as Nothing. The result comes back as Object from
    ''' fnv_vv without conversion.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IProzesse.Export
        Static saParams() As String = {"isStruktur"}

        Try
            ' fnv_ selects an Object result, and the single vv pair carries isStruktur by value.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", saParams, isStruktur)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' vVorgabe is required and vDummy optional. Both are ByVal Object, so nothing is written back
    ''' to the caller.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IProzesse.Import
        Static saParams() As String = {"vVorgabe", "vDummy"}

        Try
            ' The remote operation is "_Import" with a leading underscore, not the member name
            ' Import. vDummy is passed on exactly as given.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", saParams, vVorgabe, vDummy)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the helper's Object as is. The count ObjektLeseFelderAnzahl further down is a
    ''' separate call returning Integer.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IProzesse.ObjektLeseFelder
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parallel to ObjektLeseFelder, with its own count in ObjektSchreibFelderAnzahl.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IProzesse.ObjektSchreibFelder
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' An Object result from fnv_ with no arguments. This class has no matching count function for
    ''' it.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IProzesse.ObjektIdentifikationsFelder
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only, unlike Kennung and Bezeichnung, which also have put_ accessors.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IProzesse.Nummer
        Get
            Static saParams() As String = {}

            Try
                ' fnl_ returns the Integer directly. It is the same type as NummerZiehen's result
                ' and the nNummer field of Record.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' One of four strings that ModifikationsNachweisLesen also delivers in a single call.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IProzesse.ZeitHinzugefügt
        Get
            Static saParams() As String = {}

            Try
                ' Same transliteration as the other operation names: ü becomes ue in
                ' "get_ZeitHinzugefuegt".
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' ü becomes ue, as in ZeitHinzugefügt.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IProzesse.BenutzerHinzugefügt
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' No umlaut, so apart from the get_ prefix the string matches the member name.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IProzesse.ZeitModifiziert
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The last of the four separately readable values that ModifikationsNachweisLesen returns
    ''' together.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements IProzesse.BenutzerModifiziert
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read and write each go out as their own remote call. Setting and then getting Kennung costs
    ''' two round trips.
    ''' </summary>
    Public Property Kennung() As String Implements IProzesse.Kennung
        Get
            ' The getter and the setter each hold their own Static array, so the empty list here
            ' and the one-name list in Set do not interfere.
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Kennung", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
        Set(ByVal value As String)
            ' The single entry is "value", the Set parameter's own name, which travels by vs as a
            ' plain String.
            Static saParams() As String = {"value"}

            Try
                ' Renaming the Set parameter would not change the name sent, because saParams
                ' holds it as a literal.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", saParams, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The same get_/put_ pair as Kennung, with fns_ for reading and prc_vs for writing.
    ''' </summary>
    Public Property Bezeichnung() As String Implements IProzesse.Bezeichnung
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Bezeichnung", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
        Set(ByVal value As String)
            ' Again "value", separate from the getter's empty array.
            Static saParams() As String = {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Bezeichnung", saParams, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Feld is the default property, so VB callers can write obj("Name") in place of
    ''' obj.Feld("Name"). The getter sends only the field name. The setter sends the field name
    ''' first, then the value, as saParams lists them.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IProzesse.Feld
        Get
            ' The getter sends one name, sFeldName. The returned Object comes straight from
            ' fnv_vs.
            Static saParams() As String = {"sFeldName"}

            Try
                ' vs carries the field name as a String. A Nothing field name is passed on as it
                ' is.
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", saParams, sFeldName)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get

        Set(ByVal value As Object)
            ' For obj("Kennung") = "A1", the helper receives "Kennung" under sFeldName and then
            ' "A1" under value.
            Static saParams() As String = {"sFeldName", "value"}

            Try
                ' vs for the String name, then vv for the Object value, in the order the array
                ' lists them.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", saParams, sFeldName, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' An Object result, read like Ressourcen and handed on unconverted.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IProzesse.ObjektKennung
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The String form read with fns_, separate from ObjektKennung's Object.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IProzesse.ObjektEintrag
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An Object from fnv_. The caller decides how to use it.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IProzesse.ObjektKriterien
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and goes as Nothing when left out.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IProzesse.RecordSetAusgabe
        Static saParams() As String = {"sFelder"}

        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", saParams, sFelder)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' sSessionId is a required String sent by vs, unlike the Optional Object parameters elsewhere.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IProzesse.OpenObject
        Static saParams() As String = {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", saParams, sSessionId)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes nothing and sends nothing. It pairs in name with OpenObject, but this class does not
    ''' track whether an object is open.
    ''' </summary>
    Public Sub CloseObject() Implements IProzesse.CloseObject
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IProzesse.OpenRecordSet
        ' bNoReadFirst is typed Object, so whatever the caller passes, including Nothing, goes on
        ' unconverted.
        Static saParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ' All three arguments are optional, and omitted ones reach the helper as Nothing.
            ' vvvvvv stands for three ByVal Object arguments, in the order sWhere, sSortedBy,
            ' bNoReadFirst.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", saParams, sWhere, sSortedBy, bNoReadFirst)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call. No local record-set state is cleared here, because this class holds none.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IProzesse.CloseRecordSet
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' An Integer count from fnl_, fetched separately from ObjektLeseFelder's Object.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IProzesse.ObjektLeseFelderAnzahl
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' The same shape as ObjektLeseFelderAnzahl for the write fields.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IProzesse.ObjektSchreibFelderAnzahl
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' An indexed property with Set written before Get. VB accepts either order, and the remote
    ''' names stay get_RecordSet and put_RecordSet.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IProzesse.RecordSet
        Set(ByVal value As Object)
            ' Two names in the order sFelder, value, matching the two vv pairs.
            Static saParams() As String = {"sFelder", "value"}

            Try
                ' The setter sends sFelder before value, matching saParams. The getter sends
                ' sFelder alone.
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", saParams, sFelder, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set

        Get
            ' Only sFelder, because a read has no value to send.
            Static saParams() As String = {"sFelder"}

            Try
                Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", saParams, sFelder)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The optional sFelder becomes Nothing when omitted. The same shape as RecordSetAusgabe.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IProzesse.Objekt
        Static saParams() As String = {"sFelder"}

        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", saParams, sFelder)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' An Object from fnv_ with no arguments.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IProzesse.Liste
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Inside this method the parameter Feld hides the default property Feld, so the argument below
    ''' is the caller's string, not a property read.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IProzesse.FeldLesen
        ' Feld first, then Where, matching the rs and vs pairs in the helper's name.
        Static saParams() As String = {"Feld", "Where"}

        Try
            ' Feld is passed ByRef as a String (rs), so the remote call can write a value back
            ' into the caller's variable. Where is passed by value (vs).
            Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", saParams, Feld, Where)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen have the same parameter shape, Object then String. Only the
    ''' operation string differs.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IProzesse.FelderLesen
        Static saParams() As String = {"Felder", "Where"}

        Try
            ' vv carries Felder as Object and vs carries Where as String, in saParams order.
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", saParams, Felder, Where)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' The same argument handling as FelderLesen, sent under the RecordSetLesen operation.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IProzesse.RecordSetLesen
        Static saParams() As String = {"Felder", "Where"}

        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", saParams, Felder, Where)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read with fnl_ and written with prc_vl, both Integer. Setting it is one remote call, and
    ''' reading it back is another.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IProzesse.AbsolutePosition
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            ' The one name "value" for the vl pair.
            Static saParams() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", saParams, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A Boolean from fnb_, read fresh from the server each time.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements IProzesse.BOF
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An Integer from fnl_. RowCount further down is a separate operation with its own value.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements IProzesse.Count
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Boolean from fnb_, read fresh each time, with no local cursor to consult.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IProzesse.EOF
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Boolean read with no setter in this class.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IProzesse.LockEdits
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A String from fns_. NameConnection and NameRecordSet follow the same pattern.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements IProzesse.NameEnvironment
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The same read pattern as NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements IProzesse.NameConnection
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The same read pattern as NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements IProzesse.NameRecordSet
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reads use fnf_ and writes use prc_vf because the value is a Single. Changing the property
    ''' type means switching both helpers, as AbsolutePosition does with fnl_ and prc_vl for
    ''' Integer.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IProzesse.PercentPosition
        Get
            Static saParams() As String = {}

            Try
                ' fnf_ returns the Single directly.
                Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static saParams() As String = {"value"}

            Try
                ' vf carries the Single. A Double passed in must be narrowed by the caller first
                ' under Option Strict.
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", saParams, value)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A Boolean read with fnb_ and no setter.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IProzesse.Restartable
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An Integer via fnl_, separate from Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IProzesse.RowCount
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed Integer, unlike the Boolean LockEdits and Restartable. A caller testing it as a flag
    ''' relies on VB converting any nonzero Integer to True.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IProzesse.Updatable
        Get
            Static saParams() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", saParams)
            Catch vbex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer from fnl_, the same type as Nummer.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IProzesse.NummerZiehen
        Static saParams() As String = {}

        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Function

    ''' <summary>
    ''' A bare prc_ call. This class keeps no edit-mode flag.
    ''' </summary>
    Public Sub Edit() Implements IProzesse.Edit
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is Optional Object and goes as Nothing when omitted. It is the only wrapper here
    ''' with an argument named nNummer that is passed by value.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IProzesse.AddNew
        Static saParams() As String = {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", saParams, nNummer)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call with no arguments.
    ''' </summary>
    Public Sub Update() Implements IProzesse.Update
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A bare prc_ call. Nothing local is removed, because this class holds no rows.
    ''' </summary>
    Public Sub Delete() Implements IProzesse.Delete
        Static saParams() As String = {}

        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", saParams)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required and KennungLesen optional, so Move(3) sends 3 and Nothing.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IProzesse.Move
        Static saParams() As String = {"nZeilen", "KennungLesen"}

        Try
            ' nZeilen goes as an Integer (vl) and KennungLesen as an Object (vv), in that order.
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", saParams, nZeilen, KennungLesen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The one optional KennungLesen goes through prc_vv and is Nothing when left out.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IProzesse.MoveFirst
        Static saParams() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", saParams, KennungLesen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The same shape as MoveFirst, under the MoveLast operation string.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IProzesse.MoveLast
        Static saParams() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", saParams, KennungLesen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The same shape as MoveFirst, under the MoveNext operation string.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IProzesse.MoveNext
        Static saParams() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", saParams, KennungLesen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The same shape as MoveFirst, under the MovePrevious operation string.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IProzesse.MovePrevious
        Static saParams() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", saParams, KennungLesen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required here, unlike in the Move calls, and is sent as an Integer by vl.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IProzesse.Requery
        Static saParams() As String = {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", saParams, nZeilen)
        Catch vbex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(vbex.p_description, &H800A0000 + vbex.number)
        End Try
    End Sub

    ''' <summary>
    ''' This override only forwards to PCSObject. It exists so the inherited StringRef can carry the
    ''' Implements IProzesse clause, which VB accepts only on a member declared in this class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IProzesse.StringRef
        Get
            ' Reads PCSObject's value unchanged.
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            ' Writes straight through to PCSObject, with no remote call made here.
            MyBase.StringRef = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards to PCSObject only so the inherited NoDestroy can carry the Implements IProzesse
    ''' clause.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IProzesse.NoDestroy
        Get
            ' Reads PCSObject's value unchanged.
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            ' Writes straight through to PCSObject.
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Plain .NET value type holding the three ProzesseLesen outputs in the same order.
    ''' ComVisible(False) keeps it out of COM, and Serializable lets .NET serialization carry it.
    ''' </summary>
    <ComVisible(False)> _
    <Serializable()> _
    Public Structure Record
        ''' <summary>
        ''' Integer, the same type Nummer and NummerZiehen return, and filled by Convert.ToInt32 in
        ''' RecordLesen.
        ''' </summary>
        Public nNummer As Integer
        ''' <summary>
        ''' A string field of a New Record starts as Nothing. RecordSchreiben passes that on
        ''' unchanged.
        ''' </summary>
        Public sKennung As String
        ''' <summary>
        ''' Filled from the third ProzesseLesen output and sent as the second argument by
        ''' RecordSchreiben.
        ''' </summary>
        Public sBezeichnung As String
    End Structure

    ''' <summary>
    ''' Only for .NET callers. Errors from ProzesseLesen arrive here already as COMException.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' vParams(2) declares three slots, indices 0 to 2, one per ByRef output of ProzesseLesen.
        ' The call fills them in place.
        Dim vParams(2) As Object
        ' Array elements are passed to ByRef parameters as direct references, so the values
        ' written by ProzesseLesen land in vParams itself. A COMException from the call leaves
        ' RecordLesen before any Record is built.
        ProzesseLesen(vParams(0), vParams(1), vParams(2))
        ' Convert turns an empty slot into a default. Nothing gives 0 for nNummer and an empty
        ' string for the text fields. DBNull gives an empty string for the text fields but throws
        ' InvalidCastException for nNummer. A numeric string such as "42" is parsed to 42. A
        ' non-numeric string throws FormatException, which is not turned into a COMException here.
        ' A Double is rounded to even, so 2.5 becomes 2.
        Return New Record() With {.nNummer = Convert.ToInt32(vParams(0)), .sKennung = Convert.ToString(vParams(1)), .sBezeichnung = Convert.ToString(vParams(2))}
    End Function

    ''' <summary>
    ''' Only Kennung and Bezeichnung are written. r.nNummer is not sent, so the number cannot be
    ''' changed through this call.
    ''' </summary>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        ' r.sKennung is held in an Object local before the call, while r.sBezeichnung is widened
        ' to Object at the call itself. Either way the ByVal parameter receives the same String
        ' reference, or Nothing.
        Dim x As Object = r.sKennung
        ' For New Record() With {.nNummer = 7, .sKennung = "P1"}, sBezeichnung is still Nothing.
        ' The call sends "P1" and Nothing, the same as ProzesseSchreiben("P1") with the second
        ' argument left out.
        ProzesseSchreiben(x, r.sBezeichnung)
    End Sub

End Class
