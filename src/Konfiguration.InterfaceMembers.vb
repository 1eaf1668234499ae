' Gives Konfiguration its IKonfiguration surface, plus a few record-navigation and object members
' that call a remote object through ClntOrbHelper. MovePrevious, Requery, ObjektKriterien,
' ObjektKennung and Liste each pass CheckRef(), a member name as a string and an array of
' parameter names to a ClntOrbHelper routine, and turn a PCSVBException into a COMException whose
' code starts at &H800A0000. Each Private member below that Implements an IKonfiguration member
' forwards to this class's public member of the same name, except RecordSet, which goes through
' the default property. A call on an IKonfiguration reference therefore ends in the same code as a
' call on a Konfiguration reference, and the interface layer adds no checks or caching of its own.
' StringRef and NoDestroy override the base and hand straight back to IXRORIOObject. Option Strict
' Off lets these forwards convert implicitly wherever the Object values or the forwarded members'
' types differ from the interface signatures.
Option Strict Off
Option Explicit On

Partial Public NotInheritable Class Konfiguration
	Inherits IXRORIOObject
	Implements IKonfiguration

    ''' <summary>
    ''' *verschiebt den Dateizeiger um einen Satz rückwärts
    ''' </summary>
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		' This lists the names of the value arguments that follow it in the helper call: one name,
		' "KennungLesen", for the one value passed. As a Static local in an instance method, the
		' array is built once per Konfiguration object on first use and then reused. If an
		' argument is added to the call, this array must gain the matching name in the same
		' position.
		Static sFelderArray_vv() As String = {"KennungLesen"}
		
		' Only PCSVBException is caught and translated. Any other exception type from CheckRef or
		' the helper propagates unchanged to the caller.
		Try
			' The remote member is named by the string "MovePrevious", not by this Sub, so
			' renaming the Sub does not change what is called. KennungLesen is forwarded even when
			' the caller omits it, so Nothing then reaches the helper as the value.
			ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sFelderArray_vv, KennungLesen)
		Catch e As PCSVBException
			' The code is &H800A0000 plus the exception's number. As a VB literal, &H800A0000 is
			' the Integer -2146828288. For example, number 5 gives &H800A0005 (-2146828283), so a
			' COM client sees the number in the low word. Only the description and this code are
			' carried over. The PCSVBException itself is not attached as the inner exception.
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
	End Sub
	
	''' <summary>
	''' Requery uses the same remote-call and error-translation pattern as MovePrevious, but passes
	''' no value arguments.
	''' </summary>
	Public Sub Requery()
		' The empty array matches the prc_ call below, which passes no value after it. It is still
		' Static, so each instance allocates it only once.
		Static sFelderArray_() As String = {}
		
		Try
			' prc_ is the variant called when there are no value arguments, while MovePrevious
			' uses prc_vv for its one argument. The name string must equal the remote member's
			' name.
			ClntOrbHelper.prc_(CheckRef(), "Requery", sFelderArray_)
		Catch e As PCSVBException
			' Translating in the same way here means that callers of either Requery or
			' MovePrevious see failures only as COMException with a code in the &H800A0000 range.
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
	End Sub
	
	''' <summary>
	'''  *gibt die Kriterien des aktuellen Objekts wieder als 2recno-Array
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			' No names are needed because the getter passes no arguments. A Static local inside a
			' property getter is still kept per instance, like those in the Subs above.
			Static sFelderArray_v() As String = {}
			
			Try
				' The remote property is addressed by its getter name with the "get_" prefix, and
				' fnv_ is the helper variant that returns a value. Assigning to the property name
				' sets the getter's result. If the call throws, no value is returned and the
				' translated COMException propagates instead.
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sFelderArray_v)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	'''  *gibt die Schlüsselwerte des aktuellen Objekts wieder als Array
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object
		Get
			' This is the same empty name list as in ObjektKriterien, but a separate Static per
			' getter, so each property owns its own array.
			Static sFelderArray_v() As String = {}
			
			Try
				' The value comes from the remote "get_ObjektKennung" on every read. Nothing is
				' cached here, so two reads can differ if the remote current record moves between
				' them.
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sFelderArray_v)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	'''  *gibt die Menge der aktuellen Set als string-Array wieder
	''' </summary>
	Public ReadOnly Property Liste() As Object
		Get
			' No parameters are named because Liste takes none.
			Static sFelderArray_v() As String = {}
			
			Try
				' The result is whatever the remote "get_Liste" returns, typed only as Object. A
				' caller expecting an array must check or convert it, because Option Strict Off
				' defers the conversion to run time.
				Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sFelderArray_v)
			Catch e As PCSVBException
				' A failure while reading Liste surfaces as a COMException in the same code range
				' as the navigation members above.
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property
	''' <summary>
	''' The override keeps the base behaviour unchanged: both accessors go straight to
	''' IXRORIOObject.StringRef. Because the class is NotInheritable, no further override can sit
	''' between this member and IKonfiguration_StringRef below.
	''' </summary>
	Public Overrides Property StringRef() As String
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
        Get
            StringRef = MyBase.StringRef
        End Get
    End Property
	''' <summary>
	''' This pass-through works like StringRef: reads and writes of NoDestroy, through this class or
	''' through the interface, end in the base class implementation.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
	End Property

    ''' <summary>
    ''' Omitting isStruktur on the interface call forwards Nothing to Export, which cannot tell an
    ''' omitted argument from an explicit Nothing.
    ''' </summary>
    Private Function IKonfiguration_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKonfiguration.Export
        IKonfiguration_Export = Export(isStruktur)
    End Function

    ''' <summary>
    ''' Both arguments are forwarded in order. vDummy defaults to Nothing when the interface caller
    ''' leaves it out.
    ''' </summary>
    Private Sub IKonfiguration_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKonfiguration.Import
        Call Import(vVorgabe, vDummy)
    End Sub

    ''' <summary>
    ''' The result is passed through as Object without inspection, so its shape is decided entirely
    ''' by ObjektLeseFelder.
    ''' </summary>
    Private Function IKonfiguration_ObjektLeseFelder() As Object Implements IKonfiguration.ObjektLeseFelder
        IKonfiguration_ObjektLeseFelder = ObjektLeseFelder()
    End Function

    ''' <summary>
    ''' This forwards the same way as ObjektLeseFelder, with no conversion of the Object result.
    ''' </summary>
    Private Function IKonfiguration_ObjektSchreibFelder() As Object Implements IKonfiguration.ObjektSchreibFelder
        IKonfiguration_ObjektSchreibFelder = ObjektSchreibFelder()
    End Function

    ''' <summary>
    ''' The identification-field list is forwarded as returned. This layer neither copies nor
    ''' validates it.
    ''' </summary>
    Private Function IKonfiguration_ObjektIdentifikationsFelder() As Object Implements IKonfiguration.ObjektIdentifikationsFelder
        IKonfiguration_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' KonfigurationLesen and KonfigurationSchreiben below are plain forwards. Any order of calls
    ''' they require is kept by the public members, not here.
    ''' </summary>
    Private Sub IKonfiguration_KonfigurationLesen() Implements IKonfiguration.KonfigurationLesen
        Call KonfigurationLesen()
    End Sub

    ''' <summary>
    ''' Exceptions from KonfigurationSchreiben pass through unchanged, because this forward has no
    ''' Try block.
    ''' </summary>
    Private Sub IKonfiguration_KonfigurationSchreiben() Implements IKonfiguration.KonfigurationSchreiben
        Call KonfigurationSchreiben()
    End Sub

    ''' <summary>
    ''' This is the first of many property pairs with the same shape. Being Private, the member is
    ''' reachable from outside only through an IKonfiguration reference. Get and Set both forward to
    ''' the public KonfigurationServer, so any checks that property makes apply here too.
    ''' </summary>
    Private Property IKonfiguration_KonfigurationServer() As String Implements IKonfiguration.KonfigurationServer
        Get
            IKonfiguration_KonfigurationServer = KonfigurationServer
        End Get
        Set(ByVal Value As String)
            KonfigurationServer = Value
        End Set
    End Property

    ''' <summary>
    ''' ProgrammVerzeichnisClient and ProgrammVerzeichnisServer are separate members and are
    ''' forwarded independently. Setting one through the interface does not touch the other.
    ''' </summary>
    Private Property IKonfiguration_ProgrammVerzeichnisClient() As String Implements IKonfiguration.ProgrammVerzeichnisClient
        Get
            IKonfiguration_ProgrammVerzeichnisClient = ProgrammVerzeichnisClient
        End Get
        Set(ByVal Value As String)
            ProgrammVerzeichnisClient = Value
        End Set
    End Property

    Private Property IKonfiguration_ProgrammVerzeichnisServer() As String Implements IKonfiguration.ProgrammVerzeichnisServer
        Get
            IKonfiguration_ProgrammVerzeichnisServer = ProgrammVerzeichnisServer
        End Get
        Set(ByVal Value As String)
            ProgrammVerzeichnisServer = Value
        End Set
    End Property

    ''' <summary>
    ''' The String value is handed over as given, including an empty string or Nothing.
    ''' </summary>
    Private Property IKonfiguration_DateienVerzeichnis() As String Implements IKonfiguration.DateienVerzeichnis
        Get
            IKonfiguration_DateienVerzeichnis = DateienVerzeichnis
        End Get
        Set(ByVal Value As String)
            DateienVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a plain String pass-through to AuftragsVerzeichnis, with no path handling in this
    ''' layer.
    ''' </summary>
    Private Property IKonfiguration_AuftragsVerzeichnis() As String Implements IKonfiguration.AuftragsVerzeichnis
        Get
            IKonfiguration_AuftragsVerzeichnis = AuftragsVerzeichnis
        End Get
        Set(ByVal Value As String)
            AuftragsVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_VerfahrensVerzeichnis() As String Implements IKonfiguration.VerfahrensVerzeichnis
        Get
            IKonfiguration_VerfahrensVerzeichnis = VerfahrensVerzeichnis
        End Get
        Set(ByVal Value As String)
            VerfahrensVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' The ...ZurKrankenkasse properties from here to EMail each forward to their own public
    ''' member. The matching ...VonKrankenkasse properties further down are separate members, not
    ''' aliases of these.
    ''' </summary>
    Private Property IKonfiguration_proFTAMVerzeichnisDateienZurKrankenkasse() As String Implements IKonfiguration.proFTAMVerzeichnisDateienZurKrankenkasse
        Get
            IKonfiguration_proFTAMVerzeichnisDateienZurKrankenkasse = proFTAMVerzeichnisDateienZurKrankenkasse
        End Get
        Set(ByVal Value As String)
            proFTAMVerzeichnisDateienZurKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_CoCoNetVerzeichnisDateienZurKrankenkasse() As String Implements IKonfiguration.CoCoNetVerzeichnisDateienZurKrankenkasse
        Get
            IKonfiguration_CoCoNetVerzeichnisDateienZurKrankenkasse = CoCoNetVerzeichnisDateienZurKrankenkasse
        End Get
        Set(ByVal Value As String)
            CoCoNetVerzeichnisDateienZurKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_SEDIGateVerzeichnisDateienZurKrankenkasse() As String Implements IKonfiguration.SEDIGateVerzeichnisDateienZurKrankenkasse
        Get
            IKonfiguration_SEDIGateVerzeichnisDateienZurKrankenkasse = SEDIGateVerzeichnisDateienZurKrankenkasse
        End Get
        Set(ByVal Value As String)
            SEDIGateVerzeichnisDateienZurKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_EMailVerzeichnisDateienZurKrankenkasse() As String Implements IKonfiguration.EMailVerzeichnisDateienZurKrankenkasse
        Get
            IKonfiguration_EMailVerzeichnisDateienZurKrankenkasse = EMailVerzeichnisDateienZurKrankenkasse
        End Get
        Set(ByVal Value As String)
            EMailVerzeichnisDateienZurKrankenkasse = Value
        End Set
    End Property

    ''' <summary>
    ''' SMTPRelay, IMAPServer and IMAPBox are forwarded as plain strings. This code does no parsing
    ''' or checking of host or mailbox text.
    ''' </summary>
    Private Property IKonfiguration_SMTPRelay() As String Implements IKonfiguration.SMTPRelay
        Get
            IKonfiguration_SMTPRelay = SMTPRelay
        End Get
        Set(ByVal Value As String)
            SMTPRelay = Value
        End Set
    End Property

    Private Property IKonfiguration_IMAPServer() As String Implements IKonfiguration.IMAPServer
        Get
            IKonfiguration_IMAPServer = IMAPServer
        End Get
        Set(ByVal Value As String)
            IMAPServer = Value
        End Set
    End Property

    Private Property IKonfiguration_IMAPBox() As String Implements IKonfiguration.IMAPBox
        Get
            IKonfiguration_IMAPBox = IMAPBox
        End Get
        Set(ByVal Value As String)
            IMAPBox = Value
        End Set
    End Property

    Private Property IKonfiguration_DialogarbeitsplatzVerzeichnis() As String Implements IKonfiguration.DialogarbeitsplatzVerzeichnis
        Get
            IKonfiguration_DialogarbeitsplatzVerzeichnis = DialogarbeitsplatzVerzeichnis
        End Get
        Set(ByVal Value As String)
            DialogarbeitsplatzVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the receiving-side counterpart of proFTAMVerzeichnisDateienZurKrankenkasse and
    ''' forwards to its own member, proFTAMVerzeichnisDateienVonKrankenkasse.
    ''' </summary>
    Private Property IKonfiguration_proFTAMVerzeichnisDateienVonKrankenkasse() As String Implements IKonfiguration.proFTAMVerzeichnisDateienVonKrankenkasse
        Get
            IKonfiguration_proFTAMVerzeichnisDateienVonKrankenkasse = proFTAMVerzeichnisDateienVonKrankenkasse
        End Get
        Set(ByVal Value As String)
            proFTAMVerzeichnisDateienVonKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_CoCoNetVerzeichnisDateienVonKrankenkasse() As String Implements IKonfiguration.CoCoNetVerzeichnisDateienVonKrankenkasse
        Get
            IKonfiguration_CoCoNetVerzeichnisDateienVonKrankenkasse = CoCoNetVerzeichnisDateienVonKrankenkasse
        End Get
        Set(ByVal Value As String)
            CoCoNetVerzeichnisDateienVonKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_SEDIGateVerzeichnisDateienVonKrankenkasse() As String Implements IKonfiguration.SEDIGateVerzeichnisDateienVonKrankenkasse
        Get
            IKonfiguration_SEDIGateVerzeichnisDateienVonKrankenkasse = SEDIGateVerzeichnisDateienVonKrankenkasse
        End Get
        Set(ByVal Value As String)
            SEDIGateVerzeichnisDateienVonKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_EMailVerzeichnisDateienVonKrankenkasse() As String Implements IKonfiguration.EMailVerzeichnisDateienVonKrankenkasse
        Get
            IKonfiguration_EMailVerzeichnisDateienVonKrankenkasse = EMailVerzeichnisDateienVonKrankenkasse
        End Get
        Set(ByVal Value As String)
            EMailVerzeichnisDateienVonKrankenkasse = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitstempelVerzeichnis() As String Implements IKonfiguration.ZeitstempelVerzeichnis
        Get
            IKonfiguration_ZeitstempelVerzeichnis = ZeitstempelVerzeichnis
        End Get
        Set(ByVal Value As String)
            ZeitstempelVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_LoggingVerzeichnis() As String Implements IKonfiguration.LoggingVerzeichnis
        Get
            IKonfiguration_LoggingVerzeichnis = LoggingVerzeichnis
        End Get
        Set(ByVal Value As String)
            LoggingVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_VersionierungsVerzeichnis() As String Implements IKonfiguration.VersionierungsVerzeichnis
        Get
            IKonfiguration_VersionierungsVerzeichnis = VersionierungsVerzeichnis
        End Get
        Set(ByVal Value As String)
            VersionierungsVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' This is typed Short, so values must fit -32768 to 32767. A caller passing a larger number
    ''' through the interface fails at the conversion to Short, before this setter runs.
    ''' </summary>
    Private Property IKonfiguration_AnzahlParallelerAufträge() As Short Implements IKonfiguration.AnzahlParallelerAufträge
        Get
            IKonfiguration_AnzahlParallelerAufträge = AnzahlParallelerAufträge
        End Get
        Set(ByVal Value As Short)
            AnzahlParallelerAufträge = Value
        End Set
    End Property

    ''' <summary>
    ''' The three Taktfrequenz properties share the Short type and forward independently. None of
    ''' them is derived from another here.
    ''' </summary>
    Private Property IKonfiguration_TaktfrequenzProzeßFortschritt() As Short Implements IKonfiguration.TaktfrequenzProzeßFortschritt
        Get
            IKonfiguration_TaktfrequenzProzeßFortschritt = TaktfrequenzProzeßFortschritt
        End Get
        Set(ByVal Value As Short)
            TaktfrequenzProzeßFortschritt = Value
        End Set
    End Property

    Private Property IKonfiguration_TaktfrequenzProzeßRückmeldung() As Short Implements IKonfiguration.TaktfrequenzProzeßRückmeldung
        Get
            IKonfiguration_TaktfrequenzProzeßRückmeldung = TaktfrequenzProzeßRückmeldung
        End Get
        Set(ByVal Value As Short)
            TaktfrequenzProzeßRückmeldung = Value
        End Set
    End Property

    Private Property IKonfiguration_TaktfrequenzProzeßPrüfung() As Short Implements IKonfiguration.TaktfrequenzProzeßPrüfung
        Get
            IKonfiguration_TaktfrequenzProzeßPrüfung = TaktfrequenzProzeßPrüfung
        End Get
        Set(ByVal Value As Short)
            TaktfrequenzProzeßPrüfung = Value
        End Set
    End Property

    ''' <summary>
    ''' The Restartzeit properties from here to RestartzeitDFÜ are all Short and pass through
    ''' unchanged. Each has a String Zeitregel counterpart further down that is a separate member.
    ''' </summary>
    Private Property IKonfiguration_RestartzeitObjektserver() As Short Implements IKonfiguration.RestartzeitObjektserver
        Get
            IKonfiguration_RestartzeitObjektserver = RestartzeitObjektserver
        End Get
        Set(ByVal Value As Short)
            RestartzeitObjektserver = Value
        End Set
    End Property

    Private Property IKonfiguration_RestartzeitKommunikationKH() As Short Implements IKonfiguration.RestartzeitKommunikationKH
        Get
            IKonfiguration_RestartzeitKommunikationKH = RestartzeitKommunikationKH
        End Get
        Set(ByVal Value As Short)
            RestartzeitKommunikationKH = Value
        End Set
    End Property

    Private Property IKonfiguration_RestartzeitTerminplan() As Short Implements IKonfiguration.RestartzeitTerminplan
        Get
            IKonfiguration_RestartzeitTerminplan = RestartzeitTerminplan
        End Get
        Set(ByVal Value As Short)
            RestartzeitTerminplan = Value
        End Set
    End Property

    Private Property IKonfiguration_RestartzeitKommunikationKK() As Short Implements IKonfiguration.RestartzeitKommunikationKK
        Get
            IKonfiguration_RestartzeitKommunikationKK = RestartzeitKommunikationKK
        End Get
        Set(ByVal Value As Short)
            RestartzeitKommunikationKK = Value
        End Set
    End Property

    Private Property IKonfiguration_RestartzeitDFÜ() As Short Implements IKonfiguration.RestartzeitDFÜ
        Get
            IKonfiguration_RestartzeitDFÜ = RestartzeitDFÜ
        End Get
        Set(ByVal Value As Short)
            RestartzeitDFÜ = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a String rule value and is forwarded as text, without being parsed in this layer.
    ''' </summary>
    Private Property IKonfiguration_CoCoNetResponderZeitRegel() As String Implements IKonfiguration.CoCoNetResponderZeitRegel
        Get
            IKonfiguration_CoCoNetResponderZeitRegel = CoCoNetResponderZeitRegel
        End Get
        Set(ByVal Value As String)
            CoCoNetResponderZeitRegel = Value
        End Set
    End Property

    Private Property IKonfiguration_LocalNetworkISDN() As String Implements IKonfiguration.LocalNetworkISDN
        Get
            IKonfiguration_LocalNetworkISDN = LocalNetworkISDN
        End Get
        Set(ByVal Value As String)
            LocalNetworkISDN = Value
        End Set
    End Property

    Private Property IKonfiguration_LocalNetworkX25() As String Implements IKonfiguration.LocalNetworkX25
        Get
            IKonfiguration_LocalNetworkX25 = LocalNetworkX25
        End Get
        Set(ByVal Value As String)
            LocalNetworkX25 = Value
        End Set
    End Property

    Private Property IKonfiguration_CoCoNetAmtsVorwahl() As String Implements IKonfiguration.CoCoNetAmtsVorwahl
        Get
            IKonfiguration_CoCoNetAmtsVorwahl = CoCoNetAmtsVorwahl
        End Get
        Set(ByVal Value As String)
            CoCoNetAmtsVorwahl = Value
        End Set
    End Property

    ''' <summary>
    ''' ServerStartProgramm is a Short, not a String, so the interface carries a number here rather
    ''' than a program path.
    ''' </summary>
    Private Property IKonfiguration_ServerStartProgramm() As Short Implements IKonfiguration.ServerStartProgramm
        Get
            IKonfiguration_ServerStartProgramm = ServerStartProgramm
        End Get
        Set(ByVal Value As Short)
            ServerStartProgramm = Value
        End Set
    End Property

    Private Property IKonfiguration_KonfigurationsVerzeichnis() As String Implements IKonfiguration.KonfigurationsVerzeichnis
        Get
            IKonfiguration_KonfigurationsVerzeichnis = KonfigurationsVerzeichnis
        End Get
        Set(ByVal Value As String)
            KonfigurationsVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' The Zeichencode and SatzEnde pairs for Konfiguration and Aktion are forwarded as plain
    ''' strings. This layer does not interpret them as encodings or line endings.
    ''' </summary>
    Private Property IKonfiguration_KonfigurationsZeichencode() As String Implements IKonfiguration.KonfigurationsZeichencode
        Get
            IKonfiguration_KonfigurationsZeichencode = KonfigurationsZeichencode
        End Get
        Set(ByVal Value As String)
            KonfigurationsZeichencode = Value
        End Set
    End Property

    Private Property IKonfiguration_KonfigurationsSatzEnde() As String Implements IKonfiguration.KonfigurationsSatzEnde
        Get
            IKonfiguration_KonfigurationsSatzEnde = KonfigurationsSatzEnde
        End Get
        Set(ByVal Value As String)
            KonfigurationsSatzEnde = Value
        End Set
    End Property

    Private Property IKonfiguration_AktionsVerzeichnis() As String Implements IKonfiguration.AktionsVerzeichnis
        Get
            IKonfiguration_AktionsVerzeichnis = AktionsVerzeichnis
        End Get
        Set(ByVal Value As String)
            AktionsVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_AktionsZeichencode() As String Implements IKonfiguration.AktionsZeichencode
        Get
            IKonfiguration_AktionsZeichencode = AktionsZeichencode
        End Get
        Set(ByVal Value As String)
            AktionsZeichencode = Value
        End Set
    End Property

    Private Property IKonfiguration_AktionsSatzende() As String Implements IKonfiguration.AktionsSatzende
        Get
            IKonfiguration_AktionsSatzende = AktionsSatzende
        End Get
        Set(ByVal Value As String)
            AktionsSatzende = Value
        End Set
    End Property

    Private Property IKonfiguration_DebugVerzeichnis() As String Implements IKonfiguration.DebugVerzeichnis
        Get
            IKonfiguration_DebugVerzeichnis = DebugVerzeichnis
        End Get
        Set(ByVal Value As String)
            DebugVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' Byte limits DebugLevel to 0 through 255 at the interface boundary. A negative value or a
    ''' value above 255 fails in conversion before it can reach DebugLevel.
    ''' </summary>
    Private Property IKonfiguration_DebugLevel() As Byte Implements IKonfiguration.DebugLevel
        Get
            IKonfiguration_DebugLevel = DebugLevel
        End Get
        Set(ByVal Value As Byte)
            DebugLevel = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a Boolean pass-through. Under Option Strict Off a late-bound caller may pass a
    ''' number, which converts to True for any non-zero value.
    ''' </summary>
    Private Property IKonfiguration_StreßKontrolle() As Boolean Implements IKonfiguration.StreßKontrolle
        Get
            IKonfiguration_StreßKontrolle = StreßKontrolle
        End Get
        Set(ByVal Value As Boolean)
            StreßKontrolle = Value
        End Set
    End Property

    Private Property IKonfiguration_EntwicklungsUmgebung() As Boolean Implements IKonfiguration.EntwicklungsUmgebung
        Get
            IKonfiguration_EntwicklungsUmgebung = EntwicklungsUmgebung
        End Get
        Set(ByVal Value As Boolean)
            EntwicklungsUmgebung = Value
        End Set
    End Property

    ''' <summary>
    ''' The interface exposes no setter for NutzerBereich, so it can be changed only through the
    ''' public member on Konfiguration, if at all.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_NutzerBereich() As String Implements IKonfiguration.NutzerBereich
        Get
            IKonfiguration_NutzerBereich = NutzerBereich
        End Get
    End Property

    Private Property IKonfiguration_ResponderTyp() As String Implements IKonfiguration.ResponderTyp
        Get
            IKonfiguration_ResponderTyp = ResponderTyp
        End Get
        Set(ByVal Value As String)
            ResponderTyp = Value
        End Set
    End Property

    ''' <summary>
    ''' The name uses lower-case "regel", unlike CoCoNetResponderZeitRegel. Both interface and class
    ''' member use exactly this spelling, and both must stay in step if it changes.
    ''' </summary>
    Private Property IKonfiguration_proFTAMResponderZeitregel() As String Implements IKonfiguration.proFTAMResponderZeitregel
        Get
            IKonfiguration_proFTAMResponderZeitregel = proFTAMResponderZeitregel
        End Get
        Set(ByVal Value As String)
            proFTAMResponderZeitregel = Value
        End Set
    End Property

    Private Property IKonfiguration_CorbaServerIP() As String Implements IKonfiguration.CorbaServerIP
        Get
            IKonfiguration_CorbaServerIP = CorbaServerIP
        End Get
        Set(ByVal Value As String)
            CorbaServerIP = Value
        End Set
    End Property

    Private Property IKonfiguration_ResponderPrüfung() As Boolean Implements IKonfiguration.ResponderPrüfung
        Get
            IKonfiguration_ResponderPrüfung = ResponderPrüfung
        End Get
        Set(ByVal Value As Boolean)
            ResponderPrüfung = Value
        End Set
    End Property

    Private Property IKonfiguration_ResponderVerzeichnis() As String Implements IKonfiguration.ResponderVerzeichnis
        Get
            IKonfiguration_ResponderVerzeichnis = ResponderVerzeichnis
        End Get
        Set(ByVal Value As String)
            ResponderVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_ResponderVerzeichnisAccess() As String Implements IKonfiguration.ResponderVerzeichnisAccess
        Get
            IKonfiguration_ResponderVerzeichnisAccess = ResponderVerzeichnisAccess
        End Get
        Set(ByVal Value As String)
            ResponderVerzeichnisAccess = Value
        End Set
    End Property

    Private Property IKonfiguration_X25Typ() As String Implements IKonfiguration.X25Typ
        Get
            IKonfiguration_X25Typ = X25Typ
        End Get
        Set(ByVal Value As String)
            X25Typ = Value
        End Set
    End Property

    Private Property IKonfiguration_InitiatorISDN() As String Implements IKonfiguration.InitiatorISDN
        Get
            IKonfiguration_InitiatorISDN = InitiatorISDN
        End Get
        Set(ByVal Value As String)
            InitiatorISDN = Value
        End Set
    End Property

    Private Property IKonfiguration_proFTAMAmtsVorwahl() As String Implements IKonfiguration.proFTAMAmtsVorwahl
        Get
            IKonfiguration_proFTAMAmtsVorwahl = proFTAMAmtsVorwahl
        End Get
        Set(ByVal Value As String)
            proFTAMAmtsVorwahl = Value
        End Set
    End Property

    ''' <summary>
    ''' Object typing lets any value pass through unchanged, including Nothing or an array.
    ''' Conversion, if any, happens in NummernIgnorieren.
    ''' </summary>
    Private Property IKonfiguration_NummernIgnorieren() As Object Implements IKonfiguration.NummernIgnorieren
        Get
            IKonfiguration_NummernIgnorieren = NummernIgnorieren
        End Get
        Set(ByVal Value As Object)
            NummernIgnorieren = Value
        End Set
    End Property

    ''' <summary>
    ''' ResponderISDN is typed Object like NummernIgnorieren, unlike the other ISDN settings, which
    ''' are String.
    ''' </summary>
    Private Property IKonfiguration_ResponderISDN() As Object Implements IKonfiguration.ResponderISDN
        Get
            IKonfiguration_ResponderISDN = ResponderISDN
        End Get
        Set(ByVal Value As Object)
            ResponderISDN = Value
        End Set
    End Property

    Private Property IKonfiguration_DAVfürAOK() As String Implements IKonfiguration.DAVfürAOK
        Get
            IKonfiguration_DAVfürAOK = DAVfürAOK
        End Get
        Set(ByVal Value As String)
            DAVfürAOK = Value
        End Set
    End Property

    Private Property IKonfiguration_VorlageFürAOK() As String Implements IKonfiguration.VorlageFürAOK
        Get
            IKonfiguration_VorlageFürAOK = VorlageFürAOK
        End Get
        Set(ByVal Value As String)
            VorlageFürAOK = Value
        End Set
    End Property

    Private Property IKonfiguration_Etiketten302Rezepte() As String Implements IKonfiguration.Etiketten302Rezepte
        Get
            IKonfiguration_Etiketten302Rezepte = Etiketten302Rezepte
        End Get
        Set(ByVal Value As String)
            Etiketten302Rezepte = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitregelObjektServer() As String Implements IKonfiguration.ZeitregelObjektServer
        Get
            IKonfiguration_ZeitregelObjektServer = ZeitregelObjektServer
        End Get
        Set(ByVal Value As String)
            ZeitregelObjektServer = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitregelKommunikationKH() As String Implements IKonfiguration.ZeitregelKommunikationKH
        Get
            IKonfiguration_ZeitregelKommunikationKH = ZeitregelKommunikationKH
        End Get
        Set(ByVal Value As String)
            ZeitregelKommunikationKH = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitregelTerminplan() As String Implements IKonfiguration.ZeitregelTerminplan
        Get
            IKonfiguration_ZeitregelTerminplan = ZeitregelTerminplan
        End Get
        Set(ByVal Value As String)
            ZeitregelTerminplan = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitregelKommunikationKK() As String Implements IKonfiguration.ZeitregelKommunikationKK
        Get
            IKonfiguration_ZeitregelKommunikationKK = ZeitregelKommunikationKK
        End Get
        Set(ByVal Value As String)
            ZeitregelKommunikationKK = Value
        End Set
    End Property

    Private Property IKonfiguration_ZeitregelDFÜ() As String Implements IKonfiguration.ZeitregelDFÜ
        Get
            IKonfiguration_ZeitregelDFÜ = ZeitregelDFÜ
        End Get
        Set(ByVal Value As String)
            ZeitregelDFÜ = Value
        End Set
    End Property

    ''' <summary>
    ''' IsKomforterfassung and IsKartenleser are independent Boolean flags, each forwarded to its
    ''' own member.
    ''' </summary>
    Private Property IKonfiguration_IsKomforterfassung() As Boolean Implements IKonfiguration.IsKomforterfassung
        Get
            IKonfiguration_IsKomforterfassung = IsKomforterfassung
        End Get
        Set(ByVal Value As Boolean)
            IsKomforterfassung = Value
        End Set
    End Property

    Private Property IKonfiguration_IsKartenleser() As Boolean Implements IKonfiguration.IsKartenleser
        Get
            IKonfiguration_IsKartenleser = IsKartenleser
        End Get
        Set(ByVal Value As Boolean)
            IsKartenleser = Value
        End Set
    End Property

    Private Property IKonfiguration_InstallationsVerzeichnis() As String Implements IKonfiguration.InstallationsVerzeichnis
        Get
            IKonfiguration_InstallationsVerzeichnis = InstallationsVerzeichnis
        End Get
        Set(ByVal Value As String)
            InstallationsVerzeichnis = Value
        End Set
    End Property

    Private Property IKonfiguration_DateiKHproKKG() As Boolean Implements IKonfiguration.DateiKHproKKG
        Get
            IKonfiguration_DateiKHproKKG = DateiKHproKKG
        End Get
        Set(ByVal Value As Boolean)
            DateiKHproKKG = Value
        End Set
    End Property

    Private Property IKonfiguration_DateiKHfürIK() As String Implements IKonfiguration.DateiKHfürIK
        Get
            IKonfiguration_DateiKHfürIK = DateiKHfürIK
        End Get
        Set(ByVal Value As String)
            DateiKHfürIK = Value
        End Set
    End Property

    Private Property IKonfiguration_NameKIS() As String Implements IKonfiguration.NameKIS
        Get
            IKonfiguration_NameKIS = NameKIS
        End Get
        Set(ByVal Value As String)
            NameKIS = Value
        End Set
    End Property

    Private Property IKonfiguration_Bundesland() As String Implements IKonfiguration.Bundesland
        Get
            IKonfiguration_Bundesland = Bundesland
        End Get
        Set(ByVal Value As String)
            Bundesland = Value
        End Set
    End Property

    Private Property IKonfiguration_SicherungsVerzeichnisSchnittstelle() As String Implements IKonfiguration.SicherungsVerzeichnisSchnittstelle
        Get
            IKonfiguration_SicherungsVerzeichnisSchnittstelle = SicherungsVerzeichnisSchnittstelle
        End Get
        Set(ByVal Value As String)
            SicherungsVerzeichnisSchnittstelle = Value
        End Set
    End Property

    Private Property IKonfiguration_SicherungsDateimuster() As String Implements IKonfiguration.SicherungsDateimuster
        Get
            IKonfiguration_SicherungsDateimuster = SicherungsDateimuster
        End Get
        Set(ByVal Value As String)
            SicherungsDateimuster = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer allows a wider range than the Short settings above. This layer does not restrict the
    ''' size to non-negative values.
    ''' </summary>
    Private Property IKonfiguration_GrösseSicherungsVerzeichnis() As Integer Implements IKonfiguration.GrösseSicherungsVerzeichnis
        Get
            IKonfiguration_GrösseSicherungsVerzeichnis = GrösseSicherungsVerzeichnis
        End Get
        Set(ByVal Value As Integer)
            GrösseSicherungsVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' SicherungSchnittstelleAb is an Integer setting forwarded on its own. No link to
    ''' SicherungSchnittstelleAktiv is enforced here.
    ''' </summary>
    Private Property IKonfiguration_SicherungSchnittstelleAb() As Integer Implements IKonfiguration.SicherungSchnittstelleAb
        Get
            IKonfiguration_SicherungSchnittstelleAb = SicherungSchnittstelleAb
        End Get
        Set(ByVal Value As Integer)
            SicherungSchnittstelleAb = Value
        End Set
    End Property

    Private Property IKonfiguration_SicherungSchnittstelleAktiv() As Boolean Implements IKonfiguration.SicherungSchnittstelleAktiv
        Get
            IKonfiguration_SicherungSchnittstelleAktiv = SicherungSchnittstelleAktiv
        End Get
        Set(ByVal Value As Boolean)
            SicherungSchnittstelleAktiv = Value
        End Set
    End Property

    Private Property IKonfiguration_SicherungZippen() As Boolean Implements IKonfiguration.SicherungZippen
        Get
            IKonfiguration_SicherungZippen = SicherungZippen
        End Get
        Set(ByVal Value As Boolean)
            SicherungZippen = Value
        End Set
    End Property

    ''' <summary>
    ''' This Boolean is passed through as is. Whether it has any effect is decided wherever
    ''' Einzelquittierung301 is used.
    ''' </summary>
    Private Property IKonfiguration_Einzelquittierung301() As Boolean Implements IKonfiguration.Einzelquittierung301
        Get
            IKonfiguration_Einzelquittierung301 = Einzelquittierung301
        End Get
        Set(ByVal Value As Boolean)
            Einzelquittierung301 = Value
        End Set
    End Property

    Private Property IKonfiguration_VerzeichnisAuftragsQuittung() As String Implements IKonfiguration.VerzeichnisAuftragsQuittung
        Get
            IKonfiguration_VerzeichnisAuftragsQuittung = VerzeichnisAuftragsQuittung
        End Get
        Set(ByVal Value As String)
            VerzeichnisAuftragsQuittung = Value
        End Set
    End Property

    Private Property IKonfiguration_ProzesseInvis() As Boolean Implements IKonfiguration.ProzesseInvis
        Get
            IKonfiguration_ProzesseInvis = ProzesseInvis
        End Get
        Set(ByVal Value As Boolean)
            ProzesseInvis = Value
        End Set
    End Property

    Private Property IKonfiguration_XSDVerzeichnis() As String Implements IKonfiguration.XSDVerzeichnis
        Get
            IKonfiguration_XSDVerzeichnis = XSDVerzeichnis
        End Get
        Set(ByVal Value As String)
            XSDVerzeichnis = Value
        End Set
    End Property

    ''' <summary>
    ''' Leaving sFelder out forwards Nothing to RecordSetAusgabe.
    ''' </summary>
    Private Function IKonfiguration_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IKonfiguration.RecordSetAusgabe
        IKonfiguration_RecordSetAusgabe = RecordSetAusgabe(sFelder)
    End Function

    ''' <summary>
    ''' Me(sFelder) goes through the class's default property, so the interface RecordSet and the default
    ''' indexer always reach the same member.
    ''' </summary>
    Private Property IKonfiguration_Item(ByVal sFelder As Object) As Object Implements IKonfiguration.RecordSet
        Get
            ' The same sFelder key is used for reading and writing, so a value set through
            ' RecordSet(x) is read back through RecordSet(x) by way of the same default member.
            IKonfiguration_Item = Me(sFelder)
        End Get
        Set(ByVal Value As Object)
            ' Writing through the default member with a Nothing key is forwarded as is. This layer
            ' does not check the key before assigning.
            Me(sFelder) = Value
        End Set
    End Property

    ''' <summary>
    ''' Objekt takes an Optional Object selector and forwards it unchanged. Nothing is passed when
    ''' it is left out.
    ''' </summary>
    Private Function IKonfiguration_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IKonfiguration.Objekt
        IKonfiguration_Objekt = Objekt(sFelder)
    End Function

    ''' <summary>
    ''' The session id is forwarded as a String without checks. An empty string or Nothing reaches
    ''' OpenObject unchanged.
    ''' </summary>
    Private Sub IKonfiguration_OpenObject(ByVal sSessionId As String) Implements IKonfiguration.OpenObject
        Call OpenObject(sSessionId)
    End Sub

    Private Sub IKonfiguration_CloseObject() Implements IKonfiguration.CloseObject
        Call CloseObject()
    End Sub

    ''' <summary>
    ''' All three optional arguments are forwarded in their declared order: sWhere, sSortedBy,
    ''' bNoReadFirst. bNoReadFirst is typed Object, so a caller may pass any value, and it is
    ''' converted only where OpenRecordSet uses it.
    ''' </summary>
    Private Sub IKonfiguration_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKonfiguration.OpenRecordSet
        Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IKonfiguration_CloseRecordSet() Implements IKonfiguration.CloseRecordSet
        Call CloseRecordSet()
    End Sub

    ''' <summary>
    ''' Unlike RecordSet, which indexes by an Object key, Feld takes the field name as a String and
    ''' forwards to the Feld member rather than to the default property.
    ''' </summary>
    Private Property IKonfiguration_Feld(ByVal sFeldName As String) As Object Implements IKonfiguration.Feld
        Get
            IKonfiguration_Feld = Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            Feld(sFeldName) = Value
        End Set
    End Property

    Private Sub IKonfiguration_AOKZuordnenStarten() Implements IKonfiguration.AOKZuordnenStarten
        Call AOKZuordnenStarten()
    End Sub

    ''' <summary>
    ''' An omitted sVerzeichnis is forwarded as Nothing, so DAVerzeichnisAbgleichen decides what an
    ''' absent directory means.
    ''' </summary>
    Private Sub IKonfiguration_DAVerzeichnisAbgleichen(Optional ByVal sVerzeichnis As Object = Nothing) Implements IKonfiguration.DAVerzeichnisAbgleichen
        Call DAVerzeichnisAbgleichen(sVerzeichnis)
    End Sub

    ''' <summary>
    ''' NameConnection, NameRecordSet and NameEnvironment are read-only through the interface. No
    ''' setter exists at this layer.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_NameConnection() As String Implements IKonfiguration.NameConnection
        Get
            IKonfiguration_NameConnection = NameConnection
        End Get
    End Property

    Private ReadOnly Property IKonfiguration_NameRecordSet() As String Implements IKonfiguration.NameRecordSet
        Get
            IKonfiguration_NameRecordSet = NameRecordSet
        End Get
    End Property

    ''' <summary>
    ''' The count is forwarded as returned. It is not computed from the ObjektLeseFelder result
    ''' here, so the two are only as consistent as their public members make them.
    ''' </summary>
    Private Function IKonfiguration_ObjektLeseFelderAnzahl() As Integer Implements IKonfiguration.ObjektLeseFelderAnzahl
        IKonfiguration_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()
    End Function

    Private Function IKonfiguration_ObjektSchreibFelderAnzahl() As Integer Implements IKonfiguration.ObjektSchreibFelderAnzahl
        IKonfiguration_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' This is the Integer position of the current record, read and written through
    ''' AbsolutePosition. No range check is made here before the setter forwards.
    ''' </summary>
    Private Property IKonfiguration_AbsolutePosition() As Integer Implements IKonfiguration.AbsolutePosition
        Get
            IKonfiguration_AbsolutePosition = AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            AbsolutePosition = Value
        End Set
    End Property

    Private ReadOnly Property IKonfiguration_BOF() As Boolean Implements IKonfiguration.BOF
        Get
            IKonfiguration_BOF = BOF
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate members and are forwarded independently. This layer does not
    ''' guarantee they agree.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_Count() As Integer Implements IKonfiguration.Count
        Get
            IKonfiguration_Count = Count
        End Get
    End Property

    Private ReadOnly Property IKonfiguration_EOF() As Boolean Implements IKonfiguration.EOF
        Get
            IKonfiguration_EOF = EOF
        End Get
    End Property

    Private ReadOnly Property IKonfiguration_LockEdits() As Boolean Implements IKonfiguration.LockEdits
        Get
            IKonfiguration_LockEdits = LockEdits
        End Get
    End Property

    Private ReadOnly Property IKonfiguration_NameEnvironment() As String Implements IKonfiguration.NameEnvironment
        Get
            IKonfiguration_NameEnvironment = NameEnvironment
        End Get
    End Property

    ''' <summary>
    ''' PercentPosition is a Single, unlike the Integer AbsolutePosition. Any fraction the caller
    ''' gives is forwarded without rounding.
    ''' </summary>
    Private Property IKonfiguration_PercentPosition() As Single Implements IKonfiguration.PercentPosition
        Get
            IKonfiguration_PercentPosition = PercentPosition
        End Get
        Set(ByVal Value As Single)
            PercentPosition = Value
        End Set
    End Property

    Private ReadOnly Property IKonfiguration_Restartable() As Boolean Implements IKonfiguration.Restartable
        Get
            IKonfiguration_Restartable = Restartable
        End Get
    End Property

    Private ReadOnly Property IKonfiguration_RowCount() As Integer Implements IKonfiguration.RowCount
        Get
            IKonfiguration_RowCount = RowCount
        End Get
    End Property

    ''' <summary>
    ''' Updatable is exposed as an Integer, not a Boolean, so callers may receive values other than
    ''' 0 and -1.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_Updatable() As Integer Implements IKonfiguration.Updatable
        Get
            IKonfiguration_Updatable = Updatable
        End Get
    End Property

    ''' <summary>
    ''' The Integer result of NummerZiehen is forwarded as is. Each interface call calls
    ''' NummerZiehen again, and nothing is cached.
    ''' </summary>
    Private Function IKonfiguration_NummerZiehen() As Integer Implements IKonfiguration.NummerZiehen
        IKonfiguration_NummerZiehen = NummerZiehen()
    End Function

    Private Sub IKonfiguration_Edit() Implements IKonfiguration.Edit
        Call Edit()
    End Sub

    ''' <summary>
    ''' An omitted nNummer is forwarded as Nothing to AddNew.
    ''' </summary>
    Private Sub IKonfiguration_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IKonfiguration.AddNew
        Call AddNew(nNummer)
    End Sub

    Private Sub IKonfiguration_Update() Implements IKonfiguration.Update
        Call Update()
    End Sub

    Private Sub IKonfiguration_Delete() Implements IKonfiguration.Delete
        Call Delete()
    End Sub

    ''' <summary>
    ''' nZeilen is forwarded unchanged, including zero or a negative count. How those move the
    ''' record is decided by Move.
    ''' </summary>
    Private Sub IKonfiguration_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKonfiguration.Move
        Call Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IKonfiguration_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IKonfiguration.MoveFirst
        Call MoveFirst(KennungLesen)
    End Sub

    Private Sub IKonfiguration_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IKonfiguration.MoveLast
        Call MoveLast(KennungLesen)
    End Sub

    Private Sub IKonfiguration_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IKonfiguration.MoveNext
        Call MoveNext(KennungLesen)
    End Sub

    ''' <summary>
    ''' This reaches the MovePrevious Sub at the top of this file, so an interface caller also gets
    ''' the PCSVBException-to-COMException translation.
    ''' </summary>
    Private Sub IKonfiguration_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IKonfiguration.MovePrevious
        Call MovePrevious(KennungLesen)
    End Sub

    ''' <summary>
    ''' Requery through the interface runs the remote Requery call above, with the same error
    ''' translation.
    ''' </summary>
    Private Sub IKonfiguration_Requery() Implements IKonfiguration.Requery
        Call Requery()
    End Sub

    ''' <summary>
    ''' Each read through the interface makes a fresh remote call via the ObjektKriterien getter
    ''' above.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_ObjektKriterien() As Object Implements IKonfiguration.ObjektKriterien
        Get
            IKonfiguration_ObjektKriterien = ObjektKriterien
        End Get
    End Property

    ''' <summary>
    ''' This forwards to the ObjektKennung getter in this file, so a failure surfaces as a
    ''' COMException.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_ObjektKennung() As Object Implements IKonfiguration.ObjektKennung
        Get
            IKonfiguration_ObjektKennung = ObjektKennung
        End Get
    End Property

    ''' <summary>
    ''' This forwards to the Liste getter above. The Object result is returned to the interface
    ''' caller without conversion.
    ''' </summary>
    Private ReadOnly Property IKonfiguration_Liste() As Object Implements IKonfiguration.Liste
        Get
            IKonfiguration_Liste = Liste
        End Get
    End Property

    ''' <summary>
    ''' The path runs from the interface to the Overrides StringRef above, then to MyBase. Both get
    ''' and set end in IXRORIOObject.
    ''' </summary>
    Private Property IKonfiguration_StringRef() As String Implements IKonfiguration.StringRef
        Get
            IKonfiguration_StringRef = StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same path as StringRef, through the NoDestroy override to the base class
    ''' property, for both reading and writing.
    ''' </summary>
    Private Property IKonfiguration_NoDestroy() As Boolean Implements IKonfiguration.NoDestroy
        Get
            IKonfiguration_NoDestroy = NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            NoDestroy = Value
        End Set
    End Property
End Class
