' Exposes one COM-creatable wrapper whose members do no work locally and forward every call to a
' remote object via ClntOrbHelper. Each call passes the value from CheckRef(), an operation name
' string, a per-member array of parameter names, and the arguments in the same order as those
' names. Any PCSVBException from the helper is rethrown as a COMException whose HRESULT is
' nErrorBase plus the exception's number, so COM callers get a uniform error code. The nested
' Record structure plus RecordLesen and RecordSchreiben give .NET callers a typed view over the
' ResponderLoginLesen and ResponderLoginSchreiben calls.
Imports System.Runtime.InteropServices

<ComVisible(True)>
<Guid("7D988B78-F8AD-5BEC-B962-02CD01E518FB")>
<ProgId("PriteRia.ResponderLogin")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IResponderLogin))>
Public NotInheritable Class ResponderLogin

    Inherits IXRORIOObject

    Implements IResponderLogin

#Region "Const"

    ''' <summary>
    ''' Type identifier string returned by getId; it is a fixed constant and nothing in this class
    ''' derives it.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/ResponderLogin:1.0"
    ''' <summary>
    ''' Backing value for the ClassName override; it equals the class's own name.
    ''' </summary>
    Private Const _sClassName As String = "ResponderLogin"
    ''' <summary>
    ''' HRESULT base for every COMException thrown here; -2146828288 is 0x800A0000, so the exception
    ''' number ends up in the low 16 bits, e.g. number 5 gives -2146828283 (0x800A0005).
    ''' </summary>
    Private Const nErrorBase As Integer = -2146828288

#End Region

#Region "Properties"

    ''' <summary>
    ''' Overrides the base member so the base class can read this type's identifier without knowing
    ''' the concrete class.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Supplies the constant class name to the base class through an override rather than a field
    ''' the base would have to set.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Forwards isStruktur unchanged to the remote "Export" operation and returns whatever Object
    ''' the helper gives back; an omitted argument arrives as Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IResponderLogin.Export
        ' A Static local in an instance method is initialised once per instance on first call and
        ' reused afterwards, so the name array is not rebuilt on every call; its order must match
        ' the argument order passed to the helper.
        Static sParams As String() = {"isStruktur"}
        Try
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParams, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated; any other exception type passes through
            ' unchanged. The description is kept as the message and the number is offset by
            ' nErrorBase, e.g. number 13 becomes HRESULT -2146828275.
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The operation name sent is "_Import", with a leading underscore, unlike the member name; the
    ''' remote side is addressed by that string, so it must stay exactly as written.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IResponderLogin.Import
        Static sParams As String() = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParams, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the remote "ObjektLeseFelder" result as an untyped Object; no parameters are sent,
    ''' so the name array is empty.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IResponderLogin.ObjektLeseFelder
        Static sParams As String() = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as ObjektLeseFelder, addressed to the remote "ObjektSchreibFelder" operation.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IResponderLogin.ObjektSchreibFelder
        Static sParams As String() = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Forwards to the remote "ObjektIdentifikationsFelder" operation with no arguments and returns
    ''' its Object result unchanged.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IResponderLogin.ObjektIdentifikationsFelder
        Static sParams As String() = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All thirteen parameters are ByRef Object, so values the helper assigns reach the caller's
    ''' variables; RecordLesen depends on this to fill its array. Omitted arguments still occupy
    ''' their positions as Nothing.
    ''' </summary>
    Public Sub ResponderLoginLesen(Optional ByRef nNummer As Object = Nothing,
                                   Optional ByRef sKennung As Object = Nothing,
                                   Optional ByRef sLoginName As Object = Nothing,
                                   Optional ByRef sLoginPasswort As Object = Nothing,
                                   Optional ByRef sLoginAccount As Object = Nothing,
                                   Optional ByRef sVerzeichnis As Object = Nothing,
                                   Optional ByRef sVerzeichnisAccess As Object = Nothing,
                                   Optional ByRef sNetzadressen As Object = Nothing,
                                   Optional ByRef sX25AbsenderTyp As Object = Nothing,
                                   Optional ByRef sX25AbsenderDaten As Object = Nothing,
                                   Optional ByRef sX25EmpfängerTyp As Object = Nothing,
                                   Optional ByRef sX25EmpfängerDaten As Object = Nothing,
                                   Optional ByRef sX25CallUserData As Object = Nothing)
        ' Thirteen names, in the same order as the thirteen arguments in the call below; adding or
        ' reordering a parameter means changing both lists together.
        Static sParams As String() = {"nNummer", "sKennung", "sLoginName", "sLoginPasswort", "sLoginAccount", "sVerzeichnis", "sVerzeichnisAccess", "sNetzadressen", "sX25AbsenderTyp", "sX25AbsenderDaten", "sX25EmpfängerTyp", "sX25EmpfängerDaten", "sX25CallUserData"}
        Try
            ' The helper variant with thirteen "rv" pairs in its name is the one used for thirteen
            ' ByRef arguments; the variant used elsewhere always lines up with the number and kind
            ' of arguments passed.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "ResponderLoginLesen", sParams, nNummer, sKennung, sLoginName, sLoginPasswort, sLoginAccount, sVerzeichnis, sVerzeichnisAccess, sNetzadressen, sX25AbsenderTyp, sX25AbsenderDaten, sX25EmpfängerTyp, sX25EmpfängerDaten, sX25CallUserData)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Four ByRef outputs passed to the remote "ModifikationsNachweisLesen" operation; the same
    ''' four values are also available one at a time through the ZeitHinzugefügt,
    ''' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert properties.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,
                                          Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                          Optional ByRef sZeitModifiziert As Object = Nothing,
                                          Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Static sParams As String() = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the same fields as ResponderLoginLesen except nNummer, all ByVal, so nothing is
    ''' written back to the caller; an omitted argument is sent as Nothing.
    ''' </summary>
    Public Sub ResponderLoginSchreiben(Optional ByVal sKennung As Object = Nothing,
                                       Optional ByVal sLoginName As Object = Nothing,
                                       Optional ByVal sLoginPasswort As Object = Nothing,
                                       Optional ByVal sLoginAccount As Object = Nothing,
                                       Optional ByVal sVerzeichnis As Object = Nothing,
                                       Optional ByVal sVerzeichnisAccess As Object = Nothing,
                                       Optional ByVal sNetzadressen As Object = Nothing,
                                       Optional ByVal sX25AbsenderTyp As Object = Nothing,
                                       Optional ByVal sX25AbsenderDaten As Object = Nothing,
                                       Optional ByVal sX25EmpfängerTyp As Object = Nothing,
                                       Optional ByVal sX25EmpfängerDaten As Object = Nothing,
                                       Optional ByVal sX25CallUserData As Object = Nothing)
        Static sParams As String() = {"sKennung", "sLoginName", "sLoginPasswort", "sLoginAccount", "sVerzeichnis", "sVerzeichnisAccess", "sNetzadressen", "sX25AbsenderTyp", "sX25AbsenderDaten", "sX25EmpfängerTyp", "sX25EmpfängerDaten", "sX25CallUserData"}
        Try
            ' Twelve arguments paired with the twelve names in sParams; the helper variant name
            ' carries twelve "vv" pairs, matching that count.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "ResponderLoginSchreiben", sParams, sKennung, sLoginName, sLoginPasswort, sLoginAccount, sVerzeichnis, sVerzeichnisAccess, sNetzadressen, sX25AbsenderTyp, sX25AbsenderDaten, sX25EmpfängerTyp, sX25EmpfängerDaten, sX25CallUserData)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

#End Region

#Region "Fields"

    ''' <summary>
    ''' Read-only: only "get_Nummer" is sent, and no setter exists, so the number cannot be changed
    ''' through this property.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IResponderLogin.Nummer
        Get
            Static sParams As String() = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The property name contains "ü" but the operation string spells it "ue"
    ''' ("get_ZeitHinzugefuegt"); the string, not the member name, is what reaches the remote side.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IResponderLogin.ZeitHinzugefügt
        Get
            Static sParams As String() = {}
            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Sends "get_BenutzerHinzugefuegt", again with "ue" in place of "ü", and returns the String
    ''' from the helper.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IResponderLogin.BenutzerHinzugefügt
        Get
            Static sParams As String() = {}
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String fetched via "get_ZeitModifiziert"; no "ü" appears here, so the member name
    ''' and operation name match.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IResponderLogin.ZeitModifiziert
        Get
            Static sParams As String() = {}
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String fetched via "get_BenutzerModifiziert" with no parameters.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements IResponderLogin.BenutzerModifiziert
        Get
            Static sParams As String() = {}
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The getter sends "get_Kennung" and the setter sends "put_Kennung"; each call is a separate
    ''' remote round trip, so reading right after writing fetches the value again rather than
    ''' reusing the one just set.
    ''' </summary>
    Public Property Kennung() As String Implements IResponderLogin.Kennung
        Get
            Static sParams As String() = {}
            Try
                Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            ' The setter's single parameter is reported under the name "value", the implicit name
            ' of a VB property setter argument.
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing as Kennung, addressed to "LoginName".
    ''' </summary>
    Public Property LoginName() As String Implements IResponderLogin.LoginName
        Get
            Static sParams As String() = {}
            Try
                LoginName = ClntOrbHelper.fns_(CheckRef(), "get_LoginName", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LoginName", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing, addressed to "get_LoginPasswort" and "put_LoginPasswort"; the value
    ''' passes through as a plain String.
    ''' </summary>
    Public Property LoginPasswort() As String Implements IResponderLogin.LoginPasswort
        Get
            Static sParams As String() = {}
            Try
                LoginPasswort = ClntOrbHelper.fns_(CheckRef(), "get_LoginPasswort", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LoginPasswort", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "LoginAccount"; String values are sent with the prc_vs helper.
    ''' </summary>
    Public Property LoginAccount() As String Implements IResponderLogin.LoginAccount
        Get
            Static sParams As String() = {}
            Try
                LoginAccount = ClntOrbHelper.fns_(CheckRef(), "get_LoginAccount", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LoginAccount", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "Verzeichnis".
    ''' </summary>
    Public Property Verzeichnis() As String Implements IResponderLogin.Verzeichnis
        Get
            Static sParams As String() = {}
            Try
                Verzeichnis = ClntOrbHelper.fns_(CheckRef(), "get_Verzeichnis", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Verzeichnis", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "VerzeichnisAccess".
    ''' </summary>
    Public Property VerzeichnisAccess() As String Implements IResponderLogin.VerzeichnisAccess
        Get
            Static sParams As String() = {}
            Try
                VerzeichnisAccess = ClntOrbHelper.fns_(CheckRef(), "get_VerzeichnisAccess", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VerzeichnisAccess", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "Netzadressen"; the value travels as one String regardless of how
    ''' many addresses it holds.
    ''' </summary>
    Public Property Netzadressen() As String Implements IResponderLogin.Netzadressen
        Get
            Static sParams As String() = {}
            Try
                Netzadressen = ClntOrbHelper.fns_(CheckRef(), "get_Netzadressen", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Netzadressen", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The member name starts with a lower-case "x25", while the matching parameter in
    ''' ResponderLoginLesen is "sX25AbsenderTyp"; the operation strings use the lower-case form.
    ''' </summary>
    Public Property x25AbsenderTyp() As String Implements IResponderLogin.x25AbsenderTyp
        Get
            Static sParams As String() = {}
            Try
                x25AbsenderTyp = ClntOrbHelper.fns_(CheckRef(), "get_x25AbsenderTyp", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_x25AbsenderTyp", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "x25AbsenderDaten".
    ''' </summary>
    Public Property x25AbsenderDaten() As String Implements IResponderLogin.x25AbsenderDaten
        Get
            Static sParams As String() = {}
            Try
                x25AbsenderDaten = ClntOrbHelper.fns_(CheckRef(), "get_x25AbsenderDaten", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_x25AbsenderDaten", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The member name uses "ä" while the operation strings use "ae" ("get_x25EmpfaengerTyp",
    ''' "put_x25EmpfaengerTyp").
    ''' </summary>
    Public Property x25EmpfängerTyp() As String Implements IResponderLogin.x25EmpfängerTyp
        Get
            Static sParams As String() = {}
            Try
                x25EmpfängerTyp = ClntOrbHelper.fns_(CheckRef(), "get_x25EmpfaengerTyp", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_x25EmpfaengerTyp", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same "ae" spelling in the operation strings for x25EmpfängerDaten.
    ''' </summary>
    Public Property x25EmpfängerDaten() As String Implements IResponderLogin.x25EmpfängerDaten
        Get
            Static sParams As String() = {}
            Try
                x25EmpfängerDaten = ClntOrbHelper.fns_(CheckRef(), "get_x25EmpfaengerDaten", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_x25EmpfaengerDaten", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_/put_ pairing for "x25CallUserData".
    ''' </summary>
    Public Property x25CallUserData() As String Implements IResponderLogin.x25CallUserData
        Get
            Static sParams As String() = {}
            Try
                x25CallUserData = ClntOrbHelper.fns_(CheckRef(), "get_x25CallUserData", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_x25CallUserData", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property, so obj("Name") reaches it; the field name is sent as a String and
    ''' the value as an untyped Object, letting callers reach any field by name instead of through
    ''' the typed properties.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IResponderLogin.Feld
        Get
            Static sParams As String() = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParams, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter sends the index first and the value second, matching the name array; the
            ' helper variant used, prc_vsvv, takes a String and then an Object.
            Static sParams As String() = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParams, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

#End Region

#Region "Object"

    ''' <summary>
    ''' Returns the remote "get_ObjektKennung" result as Object; it is read-only here.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IResponderLogin.ObjektKennung
        Get
            Static sParams As String() = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String obtained from "get_ObjektEintrag".
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IResponderLogin.ObjektEintrag
        Get
            Static sParams As String() = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Object obtained from "get_ObjektKriterien".
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IResponderLogin.ObjektKriterien
        Get
            Static sParams As String() = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The optional sFelder is forwarded as Object, so callers may pass whatever shape the remote
    ''' "RecordSetAusgabe" accepts; omitting it sends Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IResponderLogin.RecordSetAusgabe
        Static sParams As String() = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParams, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is sent as a String to the remote "OpenObject" operation; nothing is stored
    ''' locally.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IResponderLogin.OpenObject
        Static sParams As String() = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParams, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "CloseObject" with no arguments; this wrapper keeps no open or closed state of its
    ''' own, so repeated calls are all forwarded.
    ''' </summary>
    Public Sub CloseObject() Implements IResponderLogin.CloseObject
        Static sParams As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

#End Region

#Region "Recordset"

    ''' <summary>
    ''' All three arguments are optional Objects, so omitted ones are sent as Nothing; bNoReadFirst
    ''' is typed Object rather than Boolean, so it can also be Nothing.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing,
                             Optional ByVal sSortedBy As Object = Nothing,
                             Optional ByVal bNoReadFirst As Object = Nothing) Implements IResponderLogin.OpenRecordSet
        Static sParams As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParams, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "CloseRecordSet" with no arguments and keeps no local state.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IResponderLogin.CloseRecordSet
        Static sParams As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an Integer from "ObjektLeseFelderAnzahl" via the fnl_ helper, the same helper every
    ''' Integer-returning member here uses.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IResponderLogin.ObjektLeseFelderAnzahl
        Static sParams As String() = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Integer counterpart for the write fields, via "ObjektSchreibFelderAnzahl".
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IResponderLogin.ObjektSchreibFelderAnzahl
        Static sParams As String() = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Indexed property: the getter sends sFelder to "get_RecordSet", and the setter sends sFelder
    ''' together with the new value to "put_RecordSet".
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IResponderLogin.RecordSet
        Get
            Static sParams As String() = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParams, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sParams As String() = {"sFelder", "value"}
            Try
                ' Index first, then value, in the same order as the names "sFelder" and "value".
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParams, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Forwards the optional field selection to the remote "Objekt" operation and returns its
    ''' Object result unchanged.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IResponderLogin.Objekt
        Static sParams As String() = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParams, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object from "get_Liste" with no parameters.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IResponderLogin.Liste
        Get
            Static sParams As String() = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so a value the helper assigns replaces the caller's string; Where is
    ''' ByVal and only sent.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String,
                              ByVal Where As String) As Object Implements IResponderLogin.FeldLesen
        Static sParams As String() = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParams, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape as RecordSetLesen but addressed to "FelderLesen"; Felder goes out as an
    ''' Object, so a single name or an array can be passed unchanged.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object,
                                ByVal Where As String) As Object Implements IResponderLogin.FelderLesen
        Static sParams As String() = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Identical arguments and helper to FelderLesen, differing only in the operation name
    ''' "RecordSetLesen".
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object,
                                   ByVal Where As String) As Object Implements IResponderLogin.RecordSetLesen
        Static sParams As String() = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Integer get_/put_ pair; the setter uses prc_vl, the helper used here for a single Integer
    ''' argument.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IResponderLogin.AbsolutePosition
        Get
            Static sParams As String() = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean result from "get_BOF" via fnb_, the helper used for every Boolean-returning member
    ''' here.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements IResponderLogin.BOF
        Get
            Static sParams As String() = {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer from "get_Count"; RowCount below calls a separate remote operation, so the two
    ''' values are not derived from each other here.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements IResponderLogin.Count
        Get
            Static sParams As String() = {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean from "get_EOF".
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IResponderLogin.EOF
        Get
            Static sParams As String() = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean from "get_LockEdits".
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IResponderLogin.LockEdits
        Get
            Static sParams As String() = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from "get_NameEnvironment".
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements IResponderLogin.NameEnvironment
        Get
            Static sParams As String() = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from "get_NameConnection".
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements IResponderLogin.NameConnection
        Get
            Static sParams As String() = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String from "get_NameRecordSet".
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements IResponderLogin.NameRecordSet
        Get
            Static sParams As String() = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single-valued property: fnf_ reads it and prc_vf writes it, the only members here that use
    ''' the Single helpers.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IResponderLogin.PercentPosition
        Get
            Static sParams As String() = {}
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static sParams As String() = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sParams, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean from "get_Restartable".
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IResponderLogin.Restartable
        Get
            Static sParams As String() = {}
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer from "get_RowCount", fetched independently of Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IResponderLogin.RowCount
        Get
            Static sParams As String() = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared Integer rather than Boolean, so the remote value is returned through fnl_ as a
    ''' number.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IResponderLogin.Updatable
        Get
            Static sParams As String() = {}
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, nErrorBase + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer produced by the remote "NummerZiehen" call; each call is a fresh remote
    ''' request, and nothing is cached locally.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IResponderLogin.NummerZiehen
        Static sParams As String() = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends "Edit" with no arguments; this wrapper keeps no local edit state.
    ''' </summary>
    Public Sub Edit() Implements IResponderLogin.Edit
        Static sParams As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The optional nNummer is forwarded as Object; omitting it sends Nothing rather than a number.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IResponderLogin.AddNew
        Static sParams As String() = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParams, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "Update" with no arguments.
    ''' </summary>
    Public Sub Update() Implements IResponderLogin.Update
        Static sParams As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends "Delete" with no arguments; no local state changes.
    ''' </summary>
    Public Sub Delete() Implements IResponderLogin.Delete
        Static sParams As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", sParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen goes out as an Integer and KennungLesen as an untyped Object, in that order,
    ''' matching the helper variant prc_vlvv.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer,
                    Optional ByVal KennungLesen As Object = Nothing) Implements IResponderLogin.Move
        Static sParams As String() = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParams, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' KennungLesen is the only argument and may be omitted, in which case Nothing is sent.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IResponderLogin.MoveFirst
        Static sParams As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same single optional argument as MoveFirst, addressed to "MoveLast".
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IResponderLogin.MoveLast
        Static sParams As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape, addressed to "MoveNext".
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IResponderLogin.MoveNext
        Static sParams As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same call shape, addressed to "MovePrevious".
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IResponderLogin.MovePrevious
        Static sParams As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends nZeilen as an Integer to "Requery"; unlike Move, it takes no second argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IResponderLogin.Requery
        Static sParams As String() = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParams, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, nErrorBase + ex.number)
        End Try
    End Sub

#End Region

#Region "Base"

    ''' <summary>
    ''' Overrides only to forward to the base, so the inherited value can be bound to
    ''' IResponderLogin.StringRef through the Implements clause.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IResponderLogin.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same forwarding pattern as StringRef, binding the inherited NoDestroy to the interface
    ''' member.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IResponderLogin.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#End Region

#Region "ComVisible(false)"

    ''' <summary>
    ''' Hidden from COM and serializable; its fields follow the parameter order of
    ''' ResponderLoginLesen, which RecordLesen relies on.
    ''' </summary>
    <Serializable()>
    <ComVisible(False)>
    Public Structure Record

        ''' <summary>
        ''' Filled by RecordLesen but not sent by RecordSchreiben, since ResponderLoginSchreiben has
        ''' no number parameter.
        ''' </summary>
        Public nNummer As Integer

        Public sKennung As String

        Public sLoginName As String

        Public sLoginPasswort As String

        Public sLoginAccount As String

        Public sVerzeichnis As String

        Public sVerzeichnisAccess As String

        Public sNetzadressen As String

        Public sX25AbsenderTyp As String

        Public sX25AbsenderDaten As String

        Public sX25EmpfängerTyp As String

        Public sX25EmpfängerDaten As String

        Public sX25CallUserData As String
    End Structure

    ''' <summary>
    ''' Wraps the thirteen ByRef outputs of ResponderLoginLesen in one typed value for .NET callers;
    ''' it is hidden from COM, whose clients call ResponderLoginLesen directly.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record

        Dim rReturn As Record
        ' VB array bounds are inclusive, so objects(12) has thirteen slots, indices 0 to 12, one
        ' for each ByRef parameter.
        Dim objects(12) As Object
        ' Each element is passed ByRef, so whatever the helper assigns ends up in the array, and
        ' the conversions below read it from there.
        ResponderLoginLesen(objects(0), objects(1), objects(2), objects(3), objects(4), objects(5), objects(6), objects(7), objects(8), objects(9), objects(10), objects(11), objects(12))

        ' Convert.ToInt32 maps Nothing to 0 but throws for values it cannot convert, such as a
        ' non-numeric string.
        rReturn.nNummer = Convert.ToInt32(objects(0))
        ' Convert.ToString turns Nothing into an empty string, so no String field of the returned
        ' Record is Nothing.
        rReturn.sKennung = Convert.ToString(objects(1))
        rReturn.sLoginName = Convert.ToString(objects(2))
        rReturn.sLoginPasswort = Convert.ToString(objects(3))
        rReturn.sLoginAccount = Convert.ToString(objects(4))
        rReturn.sVerzeichnis = Convert.ToString(objects(5))
        rReturn.sVerzeichnisAccess = Convert.ToString(objects(6))
        rReturn.sNetzadressen = Convert.ToString(objects(7))
        rReturn.sX25AbsenderTyp = Convert.ToString(objects(8))
        rReturn.sX25AbsenderDaten = Convert.ToString(objects(9))
        rReturn.sX25EmpfängerTyp = Convert.ToString(objects(10))
        rReturn.sX25EmpfängerDaten = Convert.ToString(objects(11))
        rReturn.sX25CallUserData = Convert.ToString(objects(12))
        ' Record is a structure, so the caller receives a copy; changing it has no effect until it
        ' is passed to RecordSchreiben.
        Return rReturn
    End Function

    ''' <summary>
    ''' Hidden from COM; writes a Record back through ResponderLoginSchreiben in one call.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)

        ' r.nNummer is left out because ResponderLoginSchreiben has no slot for it; String fields
        ' that are Nothing are sent as Nothing, the same as omitting that optional argument.
        ResponderLoginSchreiben(r.sKennung, r.sLoginName, r.sLoginPasswort, r.sLoginAccount, r.sVerzeichnis, r.sVerzeichnisAccess, r.sNetzadressen, r.sX25AbsenderTyp, r.sX25AbsenderDaten, r.sX25EmpfängerTyp, r.sX25EmpfängerDaten, r.sX25CallUserData)

    End Sub

#End Region

End Class
