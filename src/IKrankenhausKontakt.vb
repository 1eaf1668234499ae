Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of KrankenhausKontakt; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("8E4169D3-160E-5BF2-8FA8-0F4E273F3A96")>
Public Interface IKrankenhausKontakt
	
	''' <summary>
	''' Export takes and returns a VARIANT, because MarshalAs Struct on an Object maps to VARIANT.
	''' isStruktur is optional, so a VB caller that leaves it out passes Nothing. The first nine
	''' members, Export through Nummer, carry the same DispIds in the same order as the first nine
	''' members of IKrankenkasse. Only the Lesen and Schreiben slots, 1610743813 and 1610743815,
	''' differ in name and parameter list.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required. vDummy is optional. Both are passed by value as VARIANTs, so nothing
	''' the callee assigns to them reaches the caller.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	''' <summary>
	''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder take no arguments and
	''' each return a bare VARIANT. The caller has to check at runtime what shape of value came
	''' back.
	''' </summary>
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every parameter is an Optional ByRef VARIANT. A caller passes variables only for the values
	''' it wants, and the callee can assign back into exactly those. After nNummer the list matches
	''' KrankenhausKontaktSchreiben name for name, so argument k of Schreiben is argument k+1 here;
	''' for example, sName is third here and second there. LizenzEDIKUR, Lizenz3014XML, Lizenz3011BG
	''' and the EV/LV properties have no named slot. sDBTyp, lDelay, bSchlüsselVorhanden and
	''' dSchlüsselGültigBis have no property of their own in this interface.
	''' </summary>
	<DispId(1610743813)>
	Sub KrankenhausKontaktLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lPostleitzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKIS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sIXRORIOVersion As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lKontaktZahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dZeitpunktErsterKontakt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dZeitpunktLetzterKontakt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerAnrede As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerVorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerVorname2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerNachname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerPosition As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerTelefongeschäftlich As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerTelefonprivat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerMobiltelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerEMailAdresse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vAnsprechpartnerAnmerkung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKommentar As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz301PKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzFTAM As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzX400 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzBasis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzDALE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenzQS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLizenz295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKommunikationsweg As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lBettenzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLetzterNeustart As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sIKServer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sNameServer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bSchlüsselVorhanden As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dSchlüsselGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sDBTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bSperrung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lDelay As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bSchlüsselOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bLizenzOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bVerarbeitungOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bFehlOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bGekündigt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bAMBO As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBACKOZeiten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bNurFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sVerarbeitungsInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vWeitereDaten As Object = Nothing)
	''' <summary>
	''' The four ByRef VARIANT slots share their names with the read-only properties that follow
	''' Nummer. A caller can ask for any subset of them in one call instead of four property reads.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' All parameters are ByVal, so the caller's variables are never changed by this call. An
	''' omitted argument arrives as Nothing. There is no nNummer here. Nummer is read-only, and
	''' among the members taking a number argument only AddNew has one named like it.
	''' </summary>
	<DispId(1610743815)>
	Sub KrankenhausKontaktSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lPostleitzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sKIS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sIXRORIOVersion As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lKontaktZahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dZeitpunktErsterKontakt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dZeitpunktLetzterKontakt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerAnrede As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerVorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerVorname2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerNachname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerPosition As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerTelefongeschäftlich As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerTelefonprivat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerMobiltelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerEMailAdresse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vAnsprechpartnerAnmerkung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sKommentar As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz301PKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzFTAM As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzX400 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzBasis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzDALE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenzQS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLizenz295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sKommunikationsweg As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lBettenzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dLetzterNeustart As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sIKServer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sNameServer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bSchlüsselVorhanden As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dSchlüsselGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sDBTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bSperrung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lDelay As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bSchlüsselOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bLizenzOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bVerarbeitungOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bFehlOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bGekündigt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bAMBO As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBACKOZeiten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNurFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sVerarbeitungsInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vWeitereDaten As Object = Nothing)
	''' <summary>
	''' Nummer is a VB Integer, a signed 32-bit value. Read-only properties like this one, and plain
	''' methods, take one DispId each.
	''' </summary>
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' ZeitHinzugefügt and ZeitModifiziert are BSTR strings rather than Date. Callers receive text
	''' and must parse it themselves when they need a date, unlike the Date-typed
	''' ZeitpunktErsterKontakt.
	''' </summary>
	<DispId(1610743817)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' IK is the first read-write property. Each read-write property, indexed or not, occupies two
	''' DispIds, so the next id skips one (IK 1610743821, Name 1610743823). Methods and read-only
	''' properties advance by one. New or moved members must follow this spacing, or late-bound
	''' callers that cache ids will reach the wrong member.
	''' </summary>
	<DispId(1610743821)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Name As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property Bundesland As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Postleitzahl is a 32-bit number, not text, so it cannot keep a leading zero. A postcode
	''' written 01067 is stored and returned as 1067.
	''' </summary>
	<DispId(1610743827)>
	Property Postleitzahl As Integer
	<DispId(1610743829)>
	Property Ort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property Straße As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property Status As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property KIS As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	Property PCSVersion As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' KontaktZahl and Bettenzahl are signed 32-bit Integers. The interface declares no bound on
	''' them beyond that range.
	''' </summary>
	<DispId(1610743839)>
	Property KontaktZahl As Integer
	''' <summary>
	''' Date values cross COM as an OLE Automation DATE, a double holding days and the fraction of a
	''' day. The same mapping applies to every Date property here and to System.DateTime below.
	''' </summary>
	<DispId(1610743841)>
	Property ZeitpunktErsterKontakt As Date
	<DispId(1610743843)>
	Property ZeitpunktLetzterKontakt As Date
	<DispId(1610743845)>
	Property AnsprechpartnerAnrede As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743847)>
	Property AnsprechpartnerVorname As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743849)>
	Property AnsprechpartnerVorname2 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	Property AnsprechpartnerNachname As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	Property AnsprechpartnerPosition As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	Property AnsprechpartnerFax As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743857)>
	Property AnsprechpartnerTelefongeschäftlich As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	Property AnsprechpartnerTelefonprivat As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743861)>
	Property AnsprechpartnerMobiltelefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	Property AnsprechpartnerEMailAdresse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743865)>
	Property Kommentar As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Lizenz3011 through Lizenz295 correspond by suffix to the dLizenz parameters of
	''' KrankenhausKontaktLesen and KrankenhausKontaktSchreiben. Each is a read-write Date using two
	''' DispIds.
	''' </summary>
	<DispId(1610743867)>
	Property Lizenz3011 As Date
	<DispId(1610743869)>
	Property Lizenz301PKV As Date
	<DispId(1610743871)>
	Property Lizenz3014 As Date
	<DispId(1610743873)>
	Property Lizenz302 As Date
	<DispId(1610743875)>
	Property Lizenz300 As Date
	<DispId(1610743877)>
	Property LizenzFTAM As Date
	<DispId(1610743879)>
	Property LizenzX400 As Date
	<DispId(1610743881)>
	Property LizenzBasis As Date
	<DispId(1610743883)>
	Property LizenzL4L5 As Date
	<DispId(1610743885)>
	Property Lizenz105 As Date
	<DispId(1610743887)>
	Property LizenzDALE As Date
	<DispId(1610743889)>
	Property LizenzQS As Date
	<DispId(1610743891)>
	Property Lizenz295 As Date
	''' <summary>
	''' LizenzEDIKUR, Lizenz3014XML and Lizenz3011BG have no dLizenz parameter in either bulk
	''' method. These three can be set and read through their own properties or through Feld.
	''' </summary>
	<DispId(1610743893)>
	Property LizenzEDIKUR As Date
	<DispId(1610743895)>
	Property Lizenz3014XML As Date
	<DispId(1610743897)>
	Property Lizenz3011BG As Date
	<DispId(1610743899)>
	Property Kommunikationsweg As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743901)>
	Property NameServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743903)>
	Property IKServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743905)>
	Property Bettenzahl As Integer
	''' <summary>
	''' System.DateTime and VB's Date are the same .NET type. LetzterNeustart therefore marshals
	''' exactly like the Date properties around it, despite the different spelling.
	''' </summary>
	<DispId(1610743907)>
	Property LetzterNeustart As System.DateTime
	''' <summary>
	''' Boolean crosses COM as VARIANT_BOOL, where True is -1 (all bits set) and False is 0. A
	''' native caller should test for non-zero rather than compare with 1.
	''' </summary>
	<DispId(1610743909)>
	Property Sperrung As Boolean
	<DispId(1610743911)>
	Property SchlüsselOk As Boolean
	<DispId(1610743913)>
	Property LizenzOk As Boolean
	<DispId(1610743915)>
	Property VerarbeitungOk As Boolean
	<DispId(1610743917)>
	Property FehlOk As Boolean
	<DispId(1610743919)>
	Property Gekündigt As Boolean
	<DispId(1610743921)>
	Property AMBO As Boolean
	<DispId(1610743923)>
	Property BACKOZeiten As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743925)>
	Property VerarbeitungsInfo As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743927)>
	Property LetzterUpdate As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743929)>
	Property NurFehler As Boolean
	''' <summary>
	''' RecordSchreiben is the only member whose parameter is a type declared in this program rather
	''' than VARIANT, BSTR or a primitive. It carries no MarshalAs, so the default marshaling for
	''' KrankenhausKontakt.Record decides what crosses the boundary. Any change to that type's
	''' layout changes this call.
	''' </summary>
	<DispId(1610743931)>
	Sub RecordSchreiben(r As KrankenhausKontakt.Record)
	<DispId(1610743932)>
	Property X400Zertifikat As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743934)>
	Property Prozessgesperrt As Boolean
	<DispId(1610743936)>
	Property Sicherungspfad As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The EV and LV strings form two parallel sets of eleven with identical suffixes, from 3011
	''' through 3011BG. There is no QS, FTAM, X400, Basis or L4L5 member in either set, although
	''' Lizenz properties exist for those suffixes.
	''' </summary>
	<DispId(1610743938)>
	Property EV3011 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743940)>
	Property EV3014 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743942)>
	Property EV302 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743944)>
	Property EV105 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743946)>
	Property EV300 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743948)>
	Property EVDALE As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743950)>
	Property EV295 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743952)>
	Property EVEDIKUR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743954)>
	Property EV3014XML As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743956)>
	Property EVPKV As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743958)>
	Property EV3011BG As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743960)>
	Property LV3011 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743962)>
	Property LV3014 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743964)>
	Property LV302 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743966)>
	Property LV105 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743968)>
	Property LV300 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743970)>
	Property LVDALE As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743972)>
	Property LV295 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743974)>
	Property LVEDIKUR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743976)>
	Property LV3014XML As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743978)>
	Property LVPKV As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743980)>
	Property LV3011BG As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743982)>
	Property BetriebsSystem As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743984)>
	Property NegativListeMelden As Boolean
	<DispId(1610743986)>
	Property Framework2035 As Boolean
	<DispId(1610743988)>
	Property Framework40 As Boolean
	<DispId(1610743990)>
	Property ProxyInfo As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is an indexed read-write property keyed by a BSTR field name. Its value is a VARIANT,
	''' so fields of any type pass through one member. Being read-write, it uses two DispIds, and
	''' ObjektKennung follows at 1610743994.
	''' </summary>
	<DispId(1610743992)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and take one DispId each.
	''' ObjektEintrag is a typed BSTR, while the other two are VARIANTs.
	''' </summary>
	<DispId(1610743994)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743995)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743996)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' sFelder is an optional VARIANT. A caller may omit it or pass any value the callee accepts as
	''' a field selection.
	''' </summary>
	<DispId(1610743997)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' OpenObject requires a BSTR session id and has no optional form. CloseObject takes nothing.
	''' </summary>
	<DispId(1610743998)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743999)>
	Sub CloseObject()
	''' <summary>
	''' All three OpenRecordSet parameters are optional VARIANTs. bNoReadFirst is a VARIANT, not a
	''' Boolean, so it can be omitted as Nothing rather than forced to False.
	''' </summary>
	<DispId(1610744000)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610744001)>
	Sub CloseRecordSet()
	''' <summary>
	''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl return plain 32-bit Integers. Their
	''' VARIANT-returning counterparts ObjektLeseFelder and ObjektSchreibFelder sit earlier in the
	''' interface.
	''' </summary>
	<DispId(1610744002)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610744003)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is an indexed read-write property whose index sFelder is required. It takes two
	''' DispIds, so Objekt follows at 1610744006.
	''' </summary>
	<DispId(1610744004)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744006)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744007)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the callee may overwrite the caller's string. Where is passed by value.
	''' FelderLesen and RecordSetLesen take Felder as an ordinary VARIANT, and all three return a
	''' VARIANT.
	''' </summary>
	<DispId(1610744008)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744009)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744010)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is a read-write Integer. PercentPosition further down is a Single, a 32-bit
	''' float, and is also read-write.
	''' </summary>
	<DispId(1610744011)>
	Property AbsolutePosition As Integer
	<DispId(1610744013)>
	ReadOnly Property BOF As Boolean
	<DispId(1610744014)>
	ReadOnly Property Count As Integer
	<DispId(1610744015)>
	ReadOnly Property EOF As Boolean
	<DispId(1610744016)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610744017)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744018)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744019)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744020)>
	Property PercentPosition As Single
	<DispId(1610744022)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610744023)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is an Integer, unlike the Boolean LockEdits and Restartable, so it arrives as a
	''' 32-bit number rather than a VARIANT_BOOL.
	''' </summary>
	<DispId(1610744024)>
	ReadOnly Property Updatable As Integer
	<DispId(1610744025)>
	Function NummerZiehen() As Integer
	<DispId(1610744026)>
	Sub Edit()
	''' <summary>
	''' nNummer is an optional VARIANT. An omitted argument reaches the callee as Nothing rather
	''' than as a zero Integer.
	''' </summary>
	<DispId(1610744027)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610744028)>
	Sub Update()
	''' <summary>
	''' Delete takes no arguments here, whereas IKrankenkasse.Delete accepts an optional Nummer.
	''' Calls written against one interface do not carry over to the other unchanged.
	''' </summary>
	<DispId(1610744029)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required signed Integer, so negative values are expressible. KennungLesen is an
	''' optional VARIANT shared in the same position by Move, MoveFirst, MoveLast, MoveNext and
	''' MovePrevious.
	''' </summary>
	<DispId(1610744030)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610744031)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610744032)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610744033)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610744034)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery takes a required Integer and has no optional arguments.
	''' </summary>
	<DispId(1610744035)>
	Sub Requery(nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy are the last two read-write properties. NoDestroy at 1610744038
	''' holds the highest DispId in this interface.
	''' </summary>
	<DispId(1610744036)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744038)>
	Property NoDestroy As Boolean
	
End Interface
