Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ComImport binds this interface to the server's type through this GUID, so the GUID must stay
''' exactly as the server registers it. There is no InterfaceType attribute, so the interface is
''' treated as dual and the order of the members below is the vtable order. Moving, inserting or
''' deleting a member sends early-bound calls to the wrong server method.
''' </summary>
<ComImport, Guid("F9EB40CC-5080-5F5C-8542-BA8AA38B1094")> 
Public Interface ISession
	
	''' <summary>
	''' The DispIds rise by one per member in declaration order, starting at 1610743808. They skip
	''' one number after each read-write property (DialogText, BenutzerEinstellung, StringRef).
	''' Late-bound calls go by these numbers, so take them from the server's type library rather
	''' than renumbering.
	''' </summary>
	<DispId(1610743808)>
	Function ModuleTime(<MarshalAs(UnmanagedType.BStr)> ModuleName As String) As Date
	<DispId(1610743809)>
	Function ModuleData(<MarshalAs(UnmanagedType.BStr)> ModuleName As String) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' An omitted Optional Object argument is passed as Missing, which COM receives as a "parameter
	''' not found" VARIANT, not as an empty one. dLetztesLogin is ByRef, so a value the server
	''' writes into it reaches the caller's variable.
	''' </summary>
	<DispId(1610743810)>
	Function SessionAnmelden(<MarshalAs(UnmanagedType.BStr)> sKennung As String, <MarshalAs(UnmanagedType.BStr)> sKennwort As String, <MarshalAs(UnmanagedType.BStr)> sSessionId As String, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dLetztesLogin As Object = Nothing) As Boolean
	<DispId(1610743811)>
	Sub SessionAbmelden()
	<DispId(1610743812)>
	Sub SessionPasswordÄndern(<MarshalAs(UnmanagedType.BStr)> sPassAlt As String, <MarshalAs(UnmanagedType.BStr)> sPassNeu As String)
	''' <summary>
	''' All twenty arguments are required and positional: nineteen are BSTR strings and only
	''' GesetzesVorlage, the fourteenth, is an Integer. Two swapped string arguments therefore still
	''' compile and reach the server in the wrong fields, so named arguments are the safer way to
	''' call this.
	''' </summary>
	<DispId(1610743813)>
	Sub MandantenDatenÄndern(<MarshalAs(UnmanagedType.BStr)> IK As String, <MarshalAs(UnmanagedType.BStr)> Name As String, <MarshalAs(UnmanagedType.BStr)> Straße As String, <MarshalAs(UnmanagedType.BStr)> PLZ As String, <MarshalAs(UnmanagedType.BStr)> Ort As String, <MarshalAs(UnmanagedType.BStr)> EMail As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerRuf As String, <MarshalAs(UnmanagedType.BStr)> Hinweis As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerName As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerVorname As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerTelefon As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerFax As String, <MarshalAs(UnmanagedType.BStr)> AnsprechpartnerVertreter As String, GesetzesVorlage As Integer, <MarshalAs(UnmanagedType.BStr)> AbrechnungsCode As String, <MarshalAs(UnmanagedType.BStr)> Tarifkennzeichen As String, <MarshalAs(UnmanagedType.BStr)> Rechnungsart As String, <MarshalAs(UnmanagedType.BStr)> Bundesland As String, <MarshalAs(UnmanagedType.BStr)> KVBezirk As String, <MarshalAs(UnmanagedType.BStr)> Passwort As String)
	''' <summary>
	''' A Boolean declared without MarshalAs in a COM interface is marshalled as VARIANT_BOOL, where
	''' true is -1 and false is 0. The runtime converts it to True or False on the way back, and the
	''' same holds for every plain Boolean argument and result below.
	''' </summary>
	<DispId(1610743814)>
	Function SessionAktuell() As Boolean
	''' <summary>
	''' The result is marshalled as an IDispatch pointer. With Option Strict Off, member calls on
	''' the returned Object bind late, by name at run time, so a misspelt member name fails only
	''' when that line runs.
	''' </summary>
	<DispId(1610743815)>
	Function CreateObject(<MarshalAs(UnmanagedType.BStr)> Klasse As String) As <MarshalAs(UnmanagedType.IDispatch)> Object
	''' <summary>
	''' No transaction handle is passed or returned, so BeginTrans, CommitTrans and RollbackTrans
	''' can only be paired through the object they are called on.
	''' </summary>
	<DispId(1610743816)>
	Sub BeginTrans()
	<DispId(1610743817)>
	Sub CommitTrans()
	<DispId(1610743818)>
	Sub RollbackTrans()
	''' <summary>
	''' ServerBeenden, ServerRestarten and ServerWindowsRestarten take no arguments and return
	''' nothing. A failure reported by the server surfaces only as a COMException thrown from the
	''' call.
	''' </summary>
	<DispId(1610743819)>
	Sub ServerBeenden()
	<DispId(1610743820)>
	Sub ServerRestarten()
	<DispId(1610743821)>
	Sub ServerWindowsRestarten()
	''' <summary>
	''' Each Optional Object here is marshalled as a VARIANT whose type follows the .NET value
	''' passed. For example, an Integer arrives as VT_I4, a Short as VT_I2 and a String as VT_BSTR,
	''' so the boxed type can matter to the server.
	''' </summary>
	<DispId(1610743822)>
	Function BerechtigungPrüfen(<MarshalAs(UnmanagedType.Struct)> Optional nMandant As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional nFunktion As Object = Nothing) As Boolean
	<DispId(1610743823)>
	ReadOnly Property BenutzerKennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743824)>
	ReadOnly Property BenutzerNummer As Integer
	<DispId(1610743825)>
	ReadOnly Property BenutzerDrucker As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743826)>
	ReadOnly Property BerechtigungAlleVorsysteme As Boolean
	''' <summary>
	''' The result is a VARIANT. A SAFEARRAY inside it arrives as a .NET array and an empty VARIANT
	''' arrives as Nothing, so test the value before indexing it.
	''' </summary>
	<DispId(1610743827)>
	ReadOnly Property BerechtigteVorsysteme As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Short is 16-bit, so the value lies between -32768 and 32767. Storing it in an Integer widens
	''' it without loss.
	''' </summary>
	<DispId(1610743828)>
	ReadOnly Property SessionNummer As Short
	''' <summary>
	''' SessionId is a BSTR string, unlike the 16-bit SessionNummer. It has the same type as the
	''' sSessionId argument that SessionAnmelden takes.
	''' </summary>
	<DispId(1610743829)>
	ReadOnly Property SessionId As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743830)>
	ReadOnly Property SperrKennzeichen As Boolean
	<DispId(1610743831)>
	ReadOnly Property BerechtigungBenutzerAnzeigen As Boolean
	<DispId(1610743832)>
	ReadOnly Property BerechtigungBenutzerÄndern As Boolean
	<DispId(1610743833)>
	ReadOnly Property BerechtigungKrankenhausAnzeigen As Boolean
	<DispId(1610743834)>
	ReadOnly Property BerechtigungKrankenhausÄndern As Boolean
	<DispId(1610743835)>
	ReadOnly Property BerechtigungKrankenkasseAnzeigen As Boolean
	<DispId(1610743836)>
	ReadOnly Property BerechtigungKrankenkasseÄndern As Boolean
	<DispId(1610743837)>
	ReadOnly Property BerechtigungKatalogAnzeigen As Boolean
	<DispId(1610743838)>
	ReadOnly Property BerechtigungKatalogÄndern As Boolean
	<DispId(1610743839)>
	ReadOnly Property BerechtigungTerminAnzeigen As Boolean
	<DispId(1610743840)>
	ReadOnly Property BerechtigungTerminÄndern As Boolean
	<DispId(1610743841)>
	ReadOnly Property BerechtigungServiceAnzeigen As Boolean
	''' <summary>
	''' ProzessAnzeige sits between BerechtigungServiceAnzeigen and BerechtigungServiceÄndern.
	''' Because slot order follows declaration order, it has to stay in this place even though it
	''' breaks the run of permission properties.
	''' </summary>
	<DispId(1610743842)>
	ReadOnly Property ProzessAnzeige As Boolean
	<DispId(1610743843)>
	ReadOnly Property BerechtigungServiceÄndern As Boolean
	<DispId(1610743844)>
	ReadOnly Property BerechtigungNachrichtAnzeigen As Boolean
	<DispId(1610743845)>
	ReadOnly Property BerechtigungNachrichtÄndern As Boolean
	<DispId(1610743846)>
	ReadOnly Property BerechtigungVerfahrenAnzeigen As Boolean
	<DispId(1610743847)>
	ReadOnly Property BerechtigungVerfahrenÄndern As Boolean
	<DispId(1610743848)>
	ReadOnly Property BerechtigungProtokollAnzeigen As Boolean
	<DispId(1610743849)>
	ReadOnly Property BerechtigungProtokollÄndern As Boolean
	<DispId(1610743850)>
	ReadOnly Property BerechtigungMandant As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	ReadOnly Property DefaultGesetzesvorlage As Integer
	<DispId(1610743852)>
	ReadOnly Property AnzeigeTyp As Integer
	<DispId(1610743853)>
	ReadOnly Property MenüBelvevik As Boolean
	<DispId(1610743854)>
	ReadOnly Property MenüKKSKH As Boolean
	<DispId(1610743855)>
	ReadOnly Property MenüEDialog As Boolean
	<DispId(1610743856)>
	ReadOnly Property MenüSediGate As Boolean
	<DispId(1610743857)>
	ReadOnly Property MenüAnzeige As Boolean
	<DispId(1610743858)>
	ReadOnly Property ÜberMeldungenInformieren As Boolean
	<DispId(1610743859)>
	ReadOnly Property StartModul As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743860)>
	ReadOnly Property BenutzerName As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Reading DialogText and assigning to it go through the same DispId, as property get and
	''' property put. Assignment is therefore a call into the server, not a field write.
	''' </summary>
	<DispId(1610743861)>
	Property DialogText As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	ReadOnly Property Version As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The VARIANT DATE is converted to a Date whose Kind is Unspecified, because OLE Automation
	''' dates carry no time zone.
	''' </summary>
	<DispId(1610743864)>
	ReadOnly Property VersionDatum As Date
	<DispId(1610743865)>
	ReadOnly Property EinrichtungsTyp As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743866)>
	ReadOnly Property Lizenzen As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Only sLizenz is required. bTest is a VARIANT here, whereas IsIKLizenz and IsGVLizenz take it
	''' as a plain Boolean, so a value passed here keeps the VARIANT type of whatever the caller
	''' boxes.
	''' </summary>
	<DispId(1610743867)>
	Function IsLizenz(<MarshalAs(UnmanagedType.BStr)> sLizenz As String, <MarshalAs(UnmanagedType.Struct)> Optional sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bTest As Object = Nothing) As Boolean
	''' <summary>
	''' As the Default property, this can be read with index syntax on an ISession reference, as
	''' session(sIK, bTest, vGesetzesVorlage). Unlike IsLizenz, all three arguments are required
	''' here.
	''' </summary>
	<DispId(1610743868)>
	Default ReadOnly Property IsIKLizenz(<MarshalAs(UnmanagedType.BStr)> sIK As String, bTest As Boolean, <MarshalAs(UnmanagedType.Struct)> vGesetzesVorlage As Object) As Boolean
	''' <summary>
	''' IsGVLizenz is a read-only property with parameters, read as session.IsGVLizenz(True, v). It
	''' is not the default property, so its name must be written out.
	''' </summary>
	<DispId(1610743869)>
	ReadOnly Property IsGVLizenz(bTest As Boolean, <MarshalAs(UnmanagedType.Struct)> vGesetzesVorlage As Object) As Boolean
	''' <summary>
	''' Each db lookup from here on takes a VARIANT and returns a VARIANT. The declaration does not
	''' fix what the result holds, so a caller should test it, for example with IsArray or
	''' IsNothing, before use.
	''' </summary>
	<DispId(1610743870)>
	Function dbGesetzesVorlage(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743871)>
	Function dbPrüfverfahren(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743872)>
	Function dbNachrichtenGruppenTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743873)>
	Function dbNachrichtenGruppenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743874)>
	Function dbNachrichtenTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743875)>
	Function dbNachrichtenTypVariante(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743876)>
	Function dbNachrichtenTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743877)>
	Function dbNachrichtenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743878)>
	Function dbReferenzFeldTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743879)>
	Function dbReferenzObjektTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743880)>
	Function dbRegelnFachverfahren(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743881)>
	Function dbSegmentGruppenTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743882)>
	Function dbSegmentGruppenTypVariante(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743883)>
	Function dbSegmentGruppenTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743884)>
	Function dbSegmentGruppenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743885)>
	Function dbSegmentTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743886)>
	Function dbSegmentTypVariante(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743887)>
	Function dbSegmentTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' dbSegmentFelder is the one lookup in this run whose argument is vSegmentTypVariante rather
	''' than nNummer. It still keeps its slot between dbSegmentTypVariantenVorgabe and
	''' dbSegmentFeldTyp.
	''' </summary>
	<DispId(1610743888)>
	Function dbSegmentFelder(<MarshalAs(UnmanagedType.Struct)> vSegmentTypVariante As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743889)>
	Function dbSegmentFeldTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743890)>
	Function dbSegmentFeldTypZuordnung(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743891)>
	Function dbVersandEinheitsTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743892)>
	Function dbVerfahrensKennung(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743893)>
	Function dbVerfahrenTyp(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743894)>
	Function dbBenutzer(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743895)>
	Function dbModul(<MarshalAs(UnmanagedType.Struct)> nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' StrukturTabellenListe takes the table name as a required BSTR. StrukturTabellenErneutLaden
	''' takes it as an optional VARIANT, where a passed String is boxed as VT_BSTR and an omitted
	''' one is sent as Missing.
	''' </summary>
	<DispId(1610743896)>
	Function StrukturTabellenListe(<MarshalAs(UnmanagedType.BStr)> sStrukturTabelle As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743897)>
	Sub StrukturTabellenErneutLaden(<MarshalAs(UnmanagedType.Struct)> Optional sStrukturTabelle As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional lNummer As Object = Nothing)
	''' <summary>
	''' NutzerBereich, NutzArt, ProduktArt and ProduktKennung are declared as parameterless
	''' functions, not properties. They each occupy a method slot and return a BSTR.
	''' </summary>
	<DispId(1610743898)>
	Function NutzerBereich() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743899)>
	Function NutzArt() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743900)>
	Function ProduktArt() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743901)>
	Function ProduktKennung() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' nObjektTyp is a Byte with a range of 0 to 255. With Option Strict Off, passing a larger
	''' Integer converts at run time and throws OverflowException before the call reaches the
	''' server.
	''' </summary>
	<DispId(1610743902)>
	Function ProtokollSchreiben(<MarshalAs(UnmanagedType.BStr)> sTyp As String, nCode As Integer, nObjektTyp As Byte, nObjektNummer As Integer, <MarshalAs(UnmanagedType.BStr)> sBenutzer As String, <MarshalAs(UnmanagedType.BStr)> sMeldung As String, <MarshalAs(UnmanagedType.Struct)> Optional dZeitpunkt As Object = Nothing) As Boolean
	<DispId(1610743903)>
	Function DBHinweise() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Modus is a required VARIANT. Passing Nothing sends VT_EMPTY rather than a missing parameter.
	''' </summary>
	<DispId(1610743904)>
	Function DBDebug(<MarshalAs(UnmanagedType.Struct)> Modus As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743905)>
	Function PrinterListeServer() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A String array passed as IKen is marshalled as a SAFEARRAY of BSTR inside the VARIANT, and a
	''' single String as VT_BSTR. Both shapes compile, since the parameter is Object.
	''' </summary>
	<DispId(1610743906)>
	Function IKInfo(<MarshalAs(UnmanagedType.Struct)> IKen As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743907)>
	ReadOnly Property JobinDir As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Test, Speichern and Datei are required; the eight trailing VARIANTs may be omitted. DateiNr
	''' and MandantenIK are ByRef: pass a variable, not a literal or expression, when the value the
	''' server sets is wanted back.
	''' </summary>
	<DispId(1610743908)>
	Function Einlesen(Test As Boolean, Speichern As Boolean, <MarshalAs(UnmanagedType.BStr)> Datei As String, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional DateiName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Bereich As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Inkrementell As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Auftrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ExistPrüfen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Verfahren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef MandantenIK As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743909)>
	Function AbholListe(<MarshalAs(UnmanagedType.Struct)> Optional Bereich As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AuftragsDatei is ByRef. Pass a variable to receive what the server puts there; an expression
	''' gets a temporary copy and the result is lost.
	''' </summary>
	<DispId(1610743910)>
	Function DateiAbholen(<MarshalAs(UnmanagedType.BStr)> Nummer As String, <MarshalAs(UnmanagedType.BStr)> Name As String, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AuftragsDatei As Object = Nothing) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' sIKKH must be a String, but vFallNrKH is a required VARIANT that takes any boxed value. The
	''' optional dVon, if given as a Date, is sent as VT_DATE.
	''' </summary>
	<DispId(1610743911)>
	Function FallInfo(<MarshalAs(UnmanagedType.BStr)> sIKKH As String, <MarshalAs(UnmanagedType.Struct)> vFallNrKH As Object, <MarshalAs(UnmanagedType.Struct)> Optional dVon As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' An Integer array passed as vDOKIDs is marshalled as a SAFEARRAY of VT_I4 inside the VARIANT.
	''' An array of another element type changes the element type the server sees.
	''' </summary>
	<DispId(1610743912)>
	Function GetStati(<MarshalAs(UnmanagedType.Struct)> vDOKIDs As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743913)>
	Function ModulListe() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743914)>
	Sub PatchLevelAktualisieren()
	<DispId(1610743915)>
	Function PatchLevelErmitteln() As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743916)>
	Sub LizenzErmitteln()
	<DispId(1610743917)>
	Function TabellenFelder(<MarshalAs(UnmanagedType.BStr)> TabellenName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743918)>
	Function GetDBMS() As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Like CreateObject, this returns an IDispatch pointer, so members of the result are bound
	''' late under Option Strict Off.
	''' </summary>
	<DispId(1610743919)>
	Function Verzeichnis(<MarshalAs(UnmanagedType.BStr)> sKennung As String, <MarshalAs(UnmanagedType.Struct)> Optional sPfad As Object = Nothing) As <MarshalAs(UnmanagedType.IDispatch)> Object
	<DispId(1610743920)>
	Function InfoListenAnzeigen() As Boolean
	<DispId(1610743921)>
	Function AnzeigeAMD() As Boolean
	''' <summary>
	''' Referenz1 and Referenz2 are required VARIANTs with no default. Passing Nothing for either
	''' sends VT_EMPTY, which differs from the "parameter not found" value an omitted optional
	''' argument sends.
	''' </summary>
	<DispId(1610743922)>
	Function EinstellungLesen(<MarshalAs(UnmanagedType.BStr)> Kennung As String, <MarshalAs(UnmanagedType.Struct)> Referenz1 As Object, <MarshalAs(UnmanagedType.Struct)> Referenz2 As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743923)>
	Function Einstellungen(<MarshalAs(UnmanagedType.BStr)> Kennung As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743924)>
	Function EinstellungsReferenzen1(<MarshalAs(UnmanagedType.BStr)> Kennung As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743925)>
	Function EinstellungsReferenzen2(<MarshalAs(UnmanagedType.BStr)> Kennung As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' BenutzerEinstellung is a read-write property with a parameter. Both
	''' session.BenutzerEinstellung(name) and an assignment to it pass sExeName as a BSTR and share
	''' this DispId for get and put.
	''' </summary>
	<DispId(1610743926)>
	Property BenutzerEinstellung(<MarshalAs(UnmanagedType.BStr)> sExeName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' DatumVon and DatumBis are marshalled as OLE Automation dates. BerichtNummer may be left out.
	''' </summary>
	<DispId(1610743928)>
	Function DALEBerichtStatus(<MarshalAs(UnmanagedType.BStr)> IKMandant As String, DatumVon As Date, DatumBis As Date, <MarshalAs(UnmanagedType.Struct)> Optional BerichtNummer As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' KatalogListe and SchluesselListe each take a single VARIANT. An array or a single value both
	''' compile, and the marshaller boxes either into the VARIANT.
	''' </summary>
	<DispId(1610743929)>
	Function KatalogListe(<MarshalAs(UnmanagedType.Struct)> Kataloge As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743930)>
	Function SchluesselListe(<MarshalAs(UnmanagedType.Struct)> Schluessel As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743931)>
	Function SessionsAktiv() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' DokumentAusgabeStarten returns a 32-bit Integer. DokumentAusgabeStatus, Auslesen, Abbrechen
	''' and Info each take an iAuftragsID of that same type, and DokumentAusgabeAktiveAuftragsID
	''' returns one.
	''' </summary>
	<DispId(1610743932)>
	Function DokumentAusgabeStarten(<MarshalAs(UnmanagedType.BStr)> sTyp As String, <MarshalAs(UnmanagedType.Struct)> vNummern As Object) As Integer
	<DispId(1610743933)>
	Function DokumentAusgabeStatus(iAuftragsID As Integer) As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743934)>
	Function DokumentAusgabeAuslesen(iAuftragsID As Integer) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The Boolean result comes back as VARIANT_BOOL and is converted to True or False.
	''' </summary>
	<DispId(1610743935)>
	Function DokumentAusgabeAbbrechen(iAuftragsID As Integer) As Boolean
	<DispId(1610743936)>
	Function DokumentAusgabeInfo(iAuftragsID As Integer) As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743937)>
	Function DokumentAusgabeAktiveAuftragsID() As Integer
	''' <summary>
	''' StringRef is read-write, with get and put sharing this DispId. The value crosses as a BSTR
	''' in both directions.
	''' </summary>
	<DispId(1610743938)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is the last slot. A member appended after it leaves every earlier slot unchanged,
	''' while one inserted anywhere above shifts all slots that follow.
	''' </summary>
	<DispId(1610743940)>
	Property NoDestroy As Boolean
	
    End Interface
