Option Strict Off
Option Explicit On

Imports vbm = vborb.net.Framework.VBModule
Imports vbc = vborb.net.Framework.Core
Imports System.Runtime.InteropServices

''' <summary>
''' COM-visible proxy for the remote Benutzer interface. The Guid and ProgId are the identity that
''' registered COM clients bind to, so changing either breaks existing clients. With
''' ClassInterfaceType.None, COM sees only IBenutzer. The public members are therefore reached from
''' COM only through the private IBenutzer_ implementations at the end of the class.
''' </summary>
<ComVisible(True)> _
<Guid("E6434C20-0B70-558D-8CB8-F310EB3AB6E4")> _
<ProgId("PriteRia.Benutzer")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IBenutzer))> _
Public NotInheritable Class Benutzer
	Inherits PCSObject
	Implements IBenutzer
	
	''' <summary>
	''' This string has the IDL repository-id form, with module PCS, interface Benutzer and version
	''' 1.0. getId returns it unchanged.
	''' </summary>
	Const sTypeId As String = "IDL:PCS/Benutzer:1.0"
	''' <summary>
	''' Read only by the ClassName override below, so this one constant is the single place where
	''' the class text is kept.
	''' </summary>
	Const _sClassName As String = "Benutzer"
	
	''' <summary>
	''' Overrides the base member and makes no remote call, so every instance reports the same type
	''' id whatever its connection state.
	''' </summary>
	Public Overrides Function getId() As String
		' Assigning to the function name sets the return value. Many members in this class use
		' this style instead of Return, and both give the same result.
		getId = sTypeId
	End Function

	''' <summary>
	''' Protected, so it is not part of IBenutzer or of the public surface. Because the class is
	''' NotInheritable, this override is the final one.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName As String
		Get
			' Returns the constant directly, so the value is the same on every call and for every
			' instance.
			Return _sClassName
		End Get
	End Property
	
	
	''' <summary>
	''' Calls the remote Export operation with one optional argument. When the caller omits
	''' isStruktur, Nothing is sent under the name "isStruktur". The broker's result comes back as
	''' Object with no conversion here.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' Every member keeps its remote operation name in a local Const. The broker dispatches on
		' this exact text, so it must match the remote interface rather than the .NET member name.
		Const sFunctionName As String = "Export"
		' Static locals in an instance method are kept per instance and initialised once, so each
		' Benutzer builds its argument-name array only on its first call. The names must match the
		' order of the arguments passed to the broker.
		Static lArgs() As String = {"isStruktur"}
		' Only PCSVBException is caught. Any other exception raised during the call leaves the
		' method unchanged and reaches the caller as it is.
		Try
			' Every helper call in this class passes CheckRef, the operation name and the name
			' array first. The values follow in the same order as the names.
			Export = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, lArgs, isStruktur)
		Catch EO As PCSVBException
			' A remote PCSVBException is rethrown as a COMException whose HRESULT is &H800A0000
			' plus the remote error number, so remote error 5 arrives as &H800A0005 and VB-style
			' COM clients read Err.Number 5. The description text is passed through unchanged.
			' Every wrapper in this class maps errors the same way, so callers can test one error
			' number no matter which member failed.
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Import returns nothing. vVorgabe is required and vDummy is sent as Nothing when omitted, so
	''' the broker always receives two values.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		' The remote operation is named "_Import", not "Import". This string is the name the
		' broker dispatches on, so it must stay as it is even though the .NET method is called
		' Import.
		Const sFunctionName As String = "_Import"
		' Two names for the two values below: the first pairs with vVorgabe, the second with
		' vDummy.
		Static lArgs() As String = {"vVorgabe", "vDummy"}
		Try
			' Both parameters of this Sub are ByVal, so even if the remote side writes into them,
			' the caller's variables stay unchanged.
			ClntOrbHelper.prc_vvvv(CheckRef, sFunctionName, lArgs, vVorgabe, vDummy)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Asks the remote object for a value with no input. The result is returned as Object, so its
	''' shape is whatever the remote side sends.
	''' </summary>
	Public Function ObjektLeseFelder() As Object
		' Here the operation name matches the .NET name, unlike Import. The constant is
		' independent of the method name, so renaming one does not rename the other.
		Const sFunctionName As String = "ObjektLeseFelder"
		' An upper bound of -1 gives an empty array, which is how a call with no arguments is
		' described to the broker.
		Static lArgs(-1) As String
		Try
			' No values follow the name array. The helper's result becomes the return value as it
			' is.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Same pattern as ObjektLeseFelder. The two methods differ only in the remote operation name
	''' this constant holds.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object
		Const sFunctionName As String = "ObjektSchreibFelder"
		Static lArgs(-1) As String
		Try
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Third of the no-argument field queries. Like the other two, it returns the remote result
	''' unconverted as Object.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object
		Const sFunctionName As String = "ObjektIdentifikationsFelder"
		Static lArgs(-1) As String
		Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Reads the current user into 52 ByRef output parameters. The caller can omit any of them. A
	''' password is never returned here, although BenutzerSchreiben accepts one.
	''' </summary>
	Public Sub BenutzerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Vorname As Object = Nothing, Optional ByRef Straße As Object = Nothing, Optional ByRef PLZ As Object = Nothing, Optional ByRef Ort As Object = Nothing, Optional ByRef TelefonPrivat As Object = Nothing, Optional ByRef Hinweis As Object = Nothing, Optional ByRef Arbeitsplatz As Object = Nothing, Optional ByRef Direktruf As Object = Nothing, Optional ByRef TelefonDienst As Object = Nothing, Optional ByRef Fax As Object = Nothing, Optional ByRef Vertreter As Object = Nothing, Optional ByRef BerechtigungBenutzer As Object = Nothing, Optional ByRef BerechtigungKrankenhaus As Object = Nothing, Optional ByRef BerechtigungKrankenkasse As Object = Nothing, Optional ByRef BerechtigungKatalog As Object = Nothing, Optional ByRef BerechtigungTermin As Object = Nothing, Optional ByRef BerechtigungService As Object = Nothing, Optional ByRef BerechtigungNachricht As Object = Nothing, Optional ByRef BerechtigungVerfahren As Object = Nothing, Optional ByRef BerechtigungProtokoll As Object = Nothing, Optional ByRef BerechtigungMandant As Object = Nothing, Optional ByRef EMail As Object = Nothing, Optional ByRef SystemInfo As Object = Nothing, Optional ByRef DefaultPrinter As Object = Nothing, Optional ByRef mnuproSOFT As Object = Nothing, Optional ByRef mnuKKSKH As Object = Nothing, Optional ByRef mnuEdialog As Object = Nothing, Optional ByRef mnuSedigate As Object = Nothing, Optional ByRef mnuAnzeige As Object = Nothing, Optional ByRef ModulZuordnung As Object = Nothing, Optional ByRef Etiketten As Object = Nothing, Optional ByRef Etikettdrucker As Object = Nothing, Optional ByRef Formulardrucker3011 As Object = Nothing, Optional ByRef Formulardrucker3014 As Object = Nothing, Optional ByRef Formulardrucker302 As Object = Nothing, Optional ByRef DefaultGesetzesvorlage As Object = Nothing, Optional ByRef AnzeigeTyp As Object = Nothing, Optional ByRef ÜberMeldungenInformieren As Object = Nothing, Optional ByRef ProzessAnzeige As Object = Nothing, Optional ByRef InfoListenAnzeigen As Object = Nothing, Optional ByRef SperrGrund As Object = Nothing, Optional ByRef letztesLogin As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef AnzeigeAMD As Object = Nothing, Optional ByRef BenutzerVorsystemZuordnung As Object = Nothing, Optional ByRef VersandQuittung As Object = Nothing, Optional ByRef MailsPGPVerschlüsseln As Object = Nothing, Optional ByRef KennwortGültigBis As Object = Nothing, Optional ByRef StartModul As Object = Nothing)
		' RecordLesen is built on this method, so changing the operation name or its argument list
		' here changes what RecordLesen receives.
		Const sFunctionName As String = "BenutzerLesen"
		' These names are sent to the broker paired by position with the arguments below.
		' Reordering either list without the other would send values under the wrong field names.
		Static lArgs() As String = {"Nummer", "Kennung", "Name", "Vorname", "Straße", "PLZ", "Ort", "TelefonPrivat", "Hinweis", "Arbeitsplatz", "Direktruf", "TelefonDienst", "Fax", "Vertreter", "BerechtigungBenutzer", "BerechtigungKrankenhaus", "BerechtigungKrankenkasse", "BerechtigungKatalog", "BerechtigungTermin", "BerechtigungService", "BerechtigungNachricht", "BerechtigungVerfahren", "BerechtigungProtokoll", "BerechtigungMandant", "EMail", "SystemInfo", "DefaultPrinter", "mnuproSOFT", "mnuKKSKH", "mnuEdialog", "mnuSedigate", "mnuAnzeige", "ModulZuordnung", "Etiketten", "Etikettdrucker", "Formulardrucker3011", "Formulardrucker3014", "Formulardrucker302", "DefaultGesetzesvorlage", "AnzeigeTyp", "ÜberMeldungenInformieren", "ProzessAnzeige", "InfoListenAnzeigen", "SperrGrund", "letztesLogin", "HinweisText", "AnzeigeAMD", "BenutzerVorsystemZuordnung", "VersandQuittung", "MailsPGPVerschlüsseln", "KennwortGültigBis", "StartModul"}
		Try
			' Every value is passed ByRef, so each write the broker makes lands in the caller's
			' variable. For an omitted argument, VB supplies a hidden temporary, so the value
			' delivered for that slot is dropped.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, sFunctionName, lArgs, Nummer, Kennung, Name, Vorname, Straße, PLZ, Ort, TelefonPrivat, Hinweis, Arbeitsplatz, Direktruf, TelefonDienst, Fax, Vertreter, BerechtigungBenutzer, BerechtigungKrankenhaus, BerechtigungKrankenkasse, BerechtigungKatalog, BerechtigungTermin, BerechtigungService, BerechtigungNachricht, BerechtigungVerfahren, BerechtigungProtokoll, BerechtigungMandant, EMail, SystemInfo, DefaultPrinter, mnuproSOFT, mnuKKSKH, mnuEdialog, mnuSedigate, mnuAnzeige, ModulZuordnung, Etiketten, Etikettdrucker, Formulardrucker3011, Formulardrucker3014, Formulardrucker302, DefaultGesetzesvorlage, AnzeigeTyp, ÜberMeldungenInformieren, ProzessAnzeige, InfoListenAnzeigen, SperrGrund, letztesLogin, HinweisText, AnzeigeAMD, BenutzerVorsystemZuordnung, VersandQuittung, MailsPGPVerschlüsseln, KennwortGültigBis, StartModul)
		Catch EO As PCSVBException
			' Because RecordLesen calls this method and catches nothing, a COMException thrown
			' here also ends RecordLesen before any Record is built.
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Returns the audit data of the current record, namely when and by whom it was added and last
	''' modified, through four ByRef parameters.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)
		' The remote operation name matches the method name. The four names below must follow the
		' same order as the four ByRef parameters.
		Const sFunctionName As String = "ModifikationsNachweisLesen"
		' ZeitHinzugefügt pairs with the first value and BenutzerModifiziert with the last.
		' Swapping two names would swap the values the caller receives.
		Static lArgs() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
		Try
			' All four parameters are ByRef, so the remote values are written straight into the
			' caller's variables. No conversion happens here, so each value arrives as whatever
			' type the broker delivers.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFunctionName, lArgs, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Sends one complete user record to the remote service. Only Nummer is ByRef, so it is the
	''' only value the remote call can hand back to the caller. An omitted argument is still sent,
	''' as Nothing, under its name in lArgs.
	''' </summary>
	Public Sub BenutzerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Kennwort As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Vorname As Object = Nothing, Optional ByVal Straße As Object = Nothing, Optional ByVal PLZ As Object = Nothing, Optional ByVal Ort As Object = Nothing, Optional ByVal TelefonPrivat As Object = Nothing, Optional ByVal Hinweis As Object = Nothing, Optional ByVal Arbeitsplatz As Object = Nothing, Optional ByVal Direktruf As Object = Nothing, Optional ByVal TelefonDienst As Object = Nothing, Optional ByVal Fax As Object = Nothing, Optional ByVal Vertreter As Object = Nothing, Optional ByVal BerechtigungBenutzer As Object = Nothing, Optional ByVal BerechtigungKrankenhaus As Object = Nothing, Optional ByVal BerechtigungKrankenkasse As Object = Nothing, Optional ByVal BerechtigungKatalog As Object = Nothing, Optional ByVal BerechtigungTermin As Object = Nothing, Optional ByVal BerechtigungService As Object = Nothing, Optional ByVal BerechtigungNachricht As Object = Nothing, Optional ByVal BerechtigungVerfahren As Object = Nothing, Optional ByVal BerechtigungProtokoll As Object = Nothing, Optional ByVal BerechtigungMandant As Object = Nothing, Optional ByVal EMail As Object = Nothing, Optional ByVal SystemInfo As Object = Nothing, Optional ByVal DefaultPrinter As Object = Nothing, Optional ByVal mnuproSOFT As Object = Nothing, Optional ByVal mnuKKSKH As Object = Nothing, Optional ByVal mnuEdialog As Object = Nothing, Optional ByVal mnuSedigate As Object = Nothing, Optional ByVal mnuAnzeige As Object = Nothing, Optional ByVal ModulZuordnung As Object = Nothing, Optional ByVal Etiketten As Object = Nothing, Optional ByVal Etikettdrucker As Object = Nothing, Optional ByVal Formulardrucker3011 As Object = Nothing, Optional ByVal Formulardrucker3014 As Object = Nothing, Optional ByVal Formulardrucker302 As Object = Nothing, Optional ByVal DefaultGesetzesvorlage As Object = Nothing, Optional ByVal AnzeigeTyp As Object = Nothing, Optional ByVal ÜberMeldungenInformieren As Object = Nothing, Optional ByVal ProzessAnzeige As Object = Nothing, Optional ByVal InfoListenAnzeigen As Object = Nothing, Optional ByVal SperrGrund As Object = Nothing, Optional ByVal letztesLogin As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal AnzeigeAMD As Object = Nothing, Optional ByVal BenutzerVorsystemZuordnung As Object = Nothing, Optional ByVal VersandQuittung As Object = Nothing, Optional ByVal MailsPGPVerschlüsseln As Object = Nothing, Optional ByVal KennwortGültigBis As Object = Nothing, Optional ByVal StartModul As Object = Nothing)
		' RecordSchreiben calls this method, so it depends on this operation name and on the
		' 53-entry argument list below.
		Const sFunctionName As String = "BenutzerSchreiben"
		' The write list is the read list with "Kennwort" inserted at position 2, so from Name
		' onward every name sits one position later than in BenutzerLesen. Names must stay in the
		' same order as the arguments passed to the broker below.
		Static lArgs() As String = {"Nummer", "Kennung", "Kennwort", "Name", "Vorname", "Straße", "PLZ", "Ort", "TelefonPrivat", "Hinweis", "Arbeitsplatz", "Direktruf", "TelefonDienst", "Fax", "Vertreter", "BerechtigungBenutzer", "BerechtigungKrankenhaus", "BerechtigungKrankenkasse", "BerechtigungKatalog", "BerechtigungTermin", "BerechtigungService", "BerechtigungNachricht", "BerechtigungVerfahren", "BerechtigungProtokoll", "BerechtigungMandant", "EMail", "SystemInfo", "DefaultPrinter", "mnuproSOFT", "mnuKKSKH", "mnuEdialog", "mnuSedigate", "mnuAnzeige", "ModulZuordnung", "Etiketten", "Etikettdrucker", "Formulardrucker3011", "Formulardrucker3014", "Formulardrucker302", "DefaultGesetzesvorlage", "AnzeigeTyp", "ÜberMeldungenInformieren", "ProzessAnzeige", "InfoListenAnzeigen", "SperrGrund", "letztesLogin", "HinweisText", "AnzeigeAMD", "BenutzerVorsystemZuordnung", "VersandQuittung", "MailsPGPVerschlüsseln", "KennwortGültigBis", "StartModul"}
		Try
			' Only Nummer reaches the helper as a ByRef parameter of this Sub. A value the broker
			' writes into it reaches the caller, and through IBenutzer_BenutzerSchreiben also a
			' COM caller. The other 52 values are copies, and any writes to them are lost.
			ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, sFunctionName, lArgs, Nummer, Kennung, Kennwort, Name, Vorname, Straße, PLZ, Ort, TelefonPrivat, Hinweis, Arbeitsplatz, Direktruf, TelefonDienst, Fax, Vertreter, BerechtigungBenutzer, BerechtigungKrankenhaus, BerechtigungKrankenkasse, BerechtigungKatalog, BerechtigungTermin, BerechtigungService, BerechtigungNachricht, BerechtigungVerfahren, BerechtigungProtokoll, BerechtigungMandant, EMail, SystemInfo, DefaultPrinter, mnuproSOFT, mnuKKSKH, mnuEdialog, mnuSedigate, mnuAnzeige, ModulZuordnung, Etiketten, Etikettdrucker, Formulardrucker3011, Formulardrucker3014, Formulardrucker302, DefaultGesetzesvorlage, AnzeigeTyp, ÜberMeldungenInformieren, ProzessAnzeige, InfoListenAnzeigen, SperrGrund, letztesLogin, HinweisText, AnzeigeAMD, BenutzerVorsystemZuordnung, VersandQuittung, MailsPGPVerschlüsseln, KennwortGültigBis, StartModul)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Each read of this property makes a remote round trip. Nothing is cached in this class, so
	''' two reads ask the remote side twice.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			' Property getters use a get_ prefix for the remote name. This property has no setter,
			' so no put_Nummer call is made from here.
			Const sFunctionName As String = "get_Nummer"
			Static lArgs(-1) As String
			Try
				' The result is stored through the property name as the return value. With Option
				' Strict Off, a helper result of another type is converted to Integer implicitly,
				' and a failed conversion is not caught by the PCSVBException handler.
				Nummer = ClntOrbHelper.fnl_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Default indexed property, so a client can write obj("Name") to read or set a single field by
	''' its name.
	''' </summary>
	Default Public Property [Feld](ByVal sFeldName As String) As Object
		Get
			' Remote property accessors are called by name with a get_ or put_ prefix. The get and
			' set sides of one property are two separate remote operations with separate argument
			' lists.
			Const sFunctionName As String = "get_Feld"
			' Only the field name is sent on reads, so any field can be asked for by string
			' without adding a member here. The name is not checked in this class.
			Static lArgs() As String = {"sFeldName"}
			Try
				' sFeldName is sent exactly as given. No trimming, case change or validation
				' happens before the remote call.
				[Feld] = ClntOrbHelper.fnv_vs(CheckRef, sFunctionName, lArgs, sFeldName)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
		Set(ByVal Value As Object)
			' Setter of the default property. A client statement such as obj("Name") = x lands
			' here.
			Const sFunctionName As String = "put_Feld"
			' The second name is "value" in lower case, independent of the .NET parameter name
			' Value. The broker sees only these strings, so renaming the parameter has no remote
			' effect, while changing the string does.
			Static lArgs() As String = {"sFeldName", "value"}
			Try
				' The field name and the new value are sent in one call. The setter returns
				' nothing, so success shows only as the absence of an exception.
				ClntOrbHelper.prc_vsvv(CheckRef, sFunctionName, lArgs, sFeldName, Value)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Read-only remote value returned as Object with no conversion. Each access is a separate
	''' remote call.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object
		Get
			Const sFunctionName As String = "get_ObjektKennung"
			Static lArgs(-1) As String
			Try
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Unlike the Object-typed properties, this one is typed String, so the remote result is
	''' assigned to a String return value.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Const sFunctionName As String = "get_ObjektEintrag"
			Static lArgs(-1) As String
			Try
				' With Option Strict Off, a non-string result is converted implicitly. A result of
				' Nothing stays Nothing in the String.
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Another read-only remote value returned as Object. It takes no arguments and has no put_
	''' counterpart in this class.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Const sFunctionName As String = "get_ObjektKriterien"
			Static lArgs(-1) As String
			Try
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' sFelder is optional and sent as Nothing when omitted. The result is passed back unconverted
	''' as Object.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Const sFunctionName As String = "RecordSetAusgabe"
		Static lArgs() As String = {"sFelder"}
		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, lArgs, sFelder)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Takes the session id as a required String, unlike the optional Object parameters used by
	''' most other members.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String)
		Const sFunctionName As String = "OpenObject"
		Static lArgs() As String = {"sSessionId"}
		Try
			' The String goes to the helper unchanged. No validation happens here.
			ClntOrbHelper.prc_vs(CheckRef, sFunctionName, lArgs, sSessionId)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Takes no arguments. Nothing in this class enforces calling OpenObject before CloseObject or
	''' tracks whether an object is open.
	''' </summary>
	Public Sub CloseObject()
		Const sFunctionName As String = "CloseObject"
		Static lArgs(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Three optional Object parameters, so a client can pass only the first one, or the first two,
	''' and leave the rest as Nothing.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		Const sFunctionName As String = "OpenRecordSet"
		' sWhere pairs with the first value, sSortedBy with the second and bNoReadFirst with the
		' third. Reordering these names would send each value under another name.
		Static lArgs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			' All three arguments are optional and are sent as Nothing when omitted. What an empty
			' filter or sort order means is decided remotely.
			ClntOrbHelper.prc_vvvvvv(CheckRef, sFunctionName, lArgs, sWhere, sSortedBy, bNoReadFirst)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' No arguments. Like CloseObject, it is one remote call, and no local state is reset here.
	''' </summary>
	Public Sub CloseRecordSet()
		Const sFunctionName As String = "CloseRecordSet"
		Static lArgs(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Indexed by a field selection. Reading and writing are separate remote calls, get_RecordSet
	''' and put_RecordSet, and both take sFelder as their first argument.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal Value As Object)
			' Writing sends the selection from the index together with the new value, so one
			' assignment is one remote call.
			Const sFunctionName As String = "put_RecordSet"
			Static lArgs() As String = {"sFelder", "value"}
			Try
				' Both values are ByVal copies, so the remote side cannot change the client's
				' sFelder or Value.
				ClntOrbHelper.prc_vvvv(CheckRef, sFunctionName, lArgs, sFelder, Value)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Set
		Get
			' The getter's name list has one entry, because a read sends only the selection.
			Const sFunctionName As String = "get_RecordSet"
			Static lArgs() As String = {"sFelder"}
			Try
				' Each read goes to the remote side, so nothing in this class keeps a previous
				' result for the same sFelder.
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, lArgs, sFelder)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Uses the same argument and helper pattern as RecordSetAusgabe and the RecordSet getter. Only
	''' the remote operation name "Objekt" differs.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Const sFunctionName As String = "Objekt"
		Static lArgs() As String = {"sFelder"}
		Try
			Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, lArgs, sFelder)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Read-only, with no arguments, and returned as Object. Reading it inside a loop repeats the
	''' remote call on every pass.
	''' </summary>
	Public ReadOnly Property Liste() As Object
		Get
			Const sFunctionName As String = "get_Liste"
			Static lArgs(-1) As String
			Try
				Liste = ClntOrbHelper.fnv_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Feld is passed ByRef, so the remote call can change the caller's string as well as return
	''' the field value.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		' Feld is the only ByRef argument. Where is a ByVal String.
		Const sFunctionName As String = "FeldLesen"
		Static lArgs() As String = {"Feld", "Where"}
		Try
			' Feld is handed to the helper by reference, so if the broker writes into it, the
			' caller's String changes. Where stays unchanged for the caller.
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFunctionName, lArgs, Feld, Where)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Like FeldLesen, but Felder is a ByVal Object. It can carry any value and is never written
	''' back to the caller.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Const sFunctionName As String = "FelderLesen"
		Static lArgs() As String = {"Felder", "Where"}
		Try
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFunctionName, lArgs, Felder, Where)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Same parameters, name list and helper as FelderLesen. Only the remote operation name
	''' differs.
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Const sFunctionName As String = "RecordSetLesen"
		Static lArgs() As String = {"Felder", "Where"}
		Try
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFunctionName, lArgs, Felder, Where)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' A read-write remote property. Reading and writing are separate remote calls,
	''' get_AbsolutePosition and put_AbsolutePosition.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			Const sFunctionName As String = "get_AbsolutePosition"
			Static lArgs(-1) As String
			Try
				' The result becomes an Integer. With Option Strict Off, a non-Integer result is
				' converted implicitly.
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const sFunctionName As String = "put_AbsolutePosition"
			' The single name is "value" in lower case, matching put_Feld and put_RecordSet.
			Static lArgs() As String = {"value"}
			Try
				' The Integer is sent as given. No range check against RowCount happens here.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, lArgs, Value)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Returns Boolean. A loop such as Do Until obj.EOF makes one remote call on every check.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean
		Get
			Const sFunctionName As String = "get_EOF"
			Static lArgs(-1) As String
			Try
				EOF = ClntOrbHelper.fnb_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' An Integer count from a remote call. Nothing here relates it to AbsolutePosition or EOF.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer
		Get
			Const sFunctionName As String = "get_RowCount"
			Static lArgs(-1) As String
			Try
				RowCount = ClntOrbHelper.fnl_(CheckRef, sFunctionName, lArgs)
			Catch EO As PCSVBException
				Throw New COMException(EO.p_description, &H800A0000 + EO.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' A Function rather than a property, with no arguments. Each call goes to the remote side, and
	''' the Integer result is returned without being stored in this object.
	''' </summary>
	Public Function NummerZiehen() As Integer
		Const sFunctionName As String = "NummerZiehen"
		Static lArgs(-1) As String
		Try
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Function
	
	''' <summary>
	''' Takes no arguments. Nothing here tracks whether Edit or AddNew came before Update, so this
	''' class enforces no order between them.
	''' </summary>
	Public Sub Edit()
		Const sFunctionName As String = "Edit"
		Static lArgs(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' nNummer is optional and sent as Nothing when omitted.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Const sFunctionName As String = "AddNew"
		Static lArgs() As String = {"nNummer"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, nNummer)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Update carries no field values of its own. Values set through Feld or RecordSet reach the
	''' remote side in their own calls.
	''' </summary>
	Public Sub Update()
		Const sFunctionName As String = "Update"
		Static lArgs(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef, sFunctionName, lArgs)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Nummer is optional and sent as Nothing when omitted. It goes under the same name "Nummer"
	''' that BenutzerLesen and BenutzerSchreiben use.
	''' </summary>
	Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
		Const sFunctionName As String = "Delete"
		Static lArgs() As String = {"Nummer"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, Nummer)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' nZeilen is a 32-bit row offset. KennungLesen is passed through as given and sent as Nothing
	''' when omitted.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Const sFunctionName As String = "Move"
		Static lArgs() As String = {"nZeilen", "KennungLesen"}
		Try
			' nZeilen goes as an Integer and KennungLesen as an Object. A negative or zero nZeilen
			' is sent as it is, with no check here.
			ClntOrbHelper.prc_vlvv(CheckRef, sFunctionName, lArgs, nZeilen, KennungLesen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
	''' sent as Nothing when omitted. Only the operation name differs.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveFirst"
		Static lArgs() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, KennungLesen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Same shape as MoveFirst, sending "MoveLast".
	''' </summary>
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveLast"
		Static lArgs() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, KennungLesen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' MoveNext does not consult EOF before the call. Reading EOF is a separate remote call.
	''' </summary>
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveNext"
		Static lArgs() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, KennungLesen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Same shape as MoveFirst, sending "MovePrevious". No check is made here for a position before
	''' the first row.
	''' </summary>
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MovePrevious"
		Static lArgs() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, lArgs, KennungLesen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Requery requires nZeilen as an Integer and has no optional second argument, unlike Move. The
	''' value is sent without a check.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer)
		Const sFunctionName As String = "Requery"
		Static lArgs() As String = {"nZeilen"}
		Try
			ClntOrbHelper.prc_vl(CheckRef, sFunctionName, lArgs, nZeilen)
		Catch EO As PCSVBException
			Throw New COMException(EO.p_description, &H800A0000 + EO.number)
		End Try
	End Sub
	
	''' <summary>
	''' Only forwards to the base class. It is declared here so IBenutzer_StringRef has a member on
	''' this class to delegate to.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			' Returns the base value directly, with no remote call.
			Return MyBase.StringRef
		End Get
		Set(value As String)
			' Writes straight to the base property, with no validation here.
			MyBase.StringRef = value
		End Set
	End Property
	
	''' <summary>
	''' Only forwards to the base class, like StringRef.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			' Returns the base value directly, with no remote call.
			Return MyBase.NoDestroy
		End Get
		Set(value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property
	
	
	''' <summary>
	''' Typed .NET view of one user. It is hidden from COM, so COM clients use BenutzerLesen and
	''' BenutzerSchreiben instead. The field types set the conversions in RecordLesen, and the field
	''' order has no effect on the remote call.
	''' </summary>
	<Serializable()> _
	<ComVisible(False)> _
	Public Structure Record
		''' <summary>
		''' Integer, matching the Nummer property and the return type of RecordSchreiben.
		''' </summary>
		Public Nummer As Integer
		Public Kennung As String
		''' <summary>
		''' Filled only when the caller sets it. RecordLesen leaves it at 0, so reading a record and
		''' writing it back sends 0 as Kennwort.
		''' </summary>
		Public Kennwort As Integer
		Public Name As String
		Public Vorname As String
		Public Straße As String
		Public PLZ As String
		Public Ort As String
		Public TelefonPrivat As String
		Public Hinweis As String
		Public Arbeitsplatz As String
		Public Direktruf As String
		Public TelefonDienst As String
		Public Fax As String
		Public Vertreter As String
		''' <summary>
		''' The Byte fields hold 0 to 255. RecordLesen fills them with Convert.ToByte.
		''' </summary>
		Public BerechtigungBenutzer As Byte
		Public BerechtigungKrankenhaus As Byte
		Public BerechtigungKrankenkasse As Byte
		Public BerechtigungKatalog As Byte
		Public BerechtigungTermin As Byte
		Public BerechtigungService As Byte
		Public BerechtigungNachricht As Byte
		Public BerechtigungVerfahren As Byte
		Public BerechtigungProtokoll As Byte
		''' <summary>
		''' Declared String, unlike the other Berechtigung fields, which are Byte. RecordLesen reads
		''' it with Convert.ToString.
		''' </summary>
		Public BerechtigungMandant As String
		Public EMail As String
		''' <summary>
		''' Filled with Convert.ToInt32 in RecordLesen.
		''' </summary>
		Public SystemInfo As Integer
		Public DefaultPrinter As String
		''' <summary>
		''' The Boolean fields are filled with Convert.ToBoolean, so a numeric value converts to
		''' True when it is non-zero.
		''' </summary>
		Public mnuproSOFT As Boolean
		Public mnuKKSKH As Boolean
		Public mnuEdialog As Boolean
		Public mnuSedigate As Boolean
		Public mnuAnzeige As Boolean
		''' <summary>
		''' Object, so any value read is stored as it is without conversion.
		''' </summary>
		Public ModulZuordnung As Object
		Public Etiketten As String
		Public Etikettdrucker As Integer
		Public Formulardrucker3011 As Integer
		Public Formulardrucker3014 As Integer
		Public Formulardrucker302 As Integer
		Public DefaultGesetzesvorlage As Integer
		Public AnzeigeTyp As Integer
		Public ÜberMeldungenInformieren As Boolean
		Public ProzessAnzeige As Boolean
		Public InfoListenAnzeigen As Boolean
		Public SperrGrund As String
		''' <summary>
		''' The Date fields are filled with Convert.ToDateTime, which parses a string value using
		''' the current culture.
		''' </summary>
		Public letztesLogin As Date
		Public HinweisText As Integer
		Public AnzeigeAMD As Boolean
		''' <summary>
		''' Object like ModulZuordnung, and copied as read.
		''' </summary>
		Public BenutzerVorsystemZuordnung As Object
		Public VersandQuittung As Boolean
		Public MailsPGPVerschlüsseln As Boolean
		''' <summary>
		''' A Record created without RecordLesen holds DateTime.MinValue here.
		''' </summary>
		Public KennwortGültigBis As Date
		''' <summary>
		''' Last field in the read order, filled from slot 51 in RecordLesen.
		''' </summary>
		Public StartModul As Integer
	End Structure
	
	''' <summary>
	''' Reads the current user through BenutzerLesen into 52 slots and converts them into a typed
	''' Record. Slot i receives the i-th parameter of BenutzerLesen, so vdRead(0) is Nummer and
	''' vdRead(51) is StartModul. Adding, removing or reordering a parameter of BenutzerLesen means
	''' renumbering this array and the mapping below.
	''' </summary>
	<ComVisible(False)> _
	Public Function RecordLesen() As Benutzer.Record
		' The upper bound is 51, which gives exactly the 52 values BenutzerLesen returns.
		Dim vdRead(51) As Object
		' Array elements passed to ByRef parameters are passed by reference, so the remote writes
		' land directly in vdRead. Calling the public method also brings its error mapping.
		BenutzerLesen(vdRead(0), vdRead(1), vdRead(2), vdRead(3), vdRead(4), vdRead(5), vdRead(6), vdRead(7), vdRead(8), vdRead(9), vdRead(10), vdRead(11), vdRead(12), vdRead(13), vdRead(14), vdRead(15), vdRead(16), vdRead(17), vdRead(18), vdRead(19), vdRead(20), vdRead(21), vdRead(22), vdRead(23), vdRead(24), vdRead(25), vdRead(26), vdRead(27), vdRead(28), vdRead(29), vdRead(30), vdRead(31), vdRead(32), vdRead(33), vdRead(34), vdRead(35), vdRead(36), vdRead(37), vdRead(38), vdRead(39), vdRead(40), vdRead(41), vdRead(42), vdRead(43), vdRead(44), vdRead(45), vdRead(46), vdRead(47), vdRead(48), vdRead(49), vdRead(50), vdRead(51))
		' A slot the remote call leaves as Nothing converts to 0, "", False or DateTime.MinValue.
		' A permission value outside 0 to 255 makes Convert.ToByte throw OverflowException.
		' ModulZuordnung and BenutzerVorsystemZuordnung are copied unconverted because the Record
		' declares them As Object. Kennwort is never set here, because BenutzerLesen does not
		' return it, so it stays 0.
		Return New Benutzer.Record With { _
			.Nummer = Convert.ToInt32(vdRead(0)), _
			.Kennung = Convert.ToString(vdRead(1)), _
			.Name = Convert.ToString(vdRead(2)), _
			.Vorname = Convert.ToString(vdRead(3)), _
			.Straße = Convert.ToString(vdRead(4)), _
			.PLZ = Convert.ToString(vdRead(5)), _
			.Ort = Convert.ToString(vdRead(6)), _
			.TelefonPrivat = Convert.ToString(vdRead(7)), _
			.Hinweis = Convert.ToString(vdRead(8)), _
			.Arbeitsplatz = Convert.ToString(vdRead(9)), _
			.Direktruf = Convert.ToString(vdRead(10)), _
			.TelefonDienst = Convert.ToString(vdRead(11)), _
			.Fax = Convert.ToString(vdRead(12)), _
			.Vertreter = Convert.ToString(vdRead(13)), _
			.BerechtigungBenutzer = Convert.ToByte(vdRead(14)), _
			.BerechtigungKrankenhaus = Convert.ToByte(vdRead(15)), _
			.BerechtigungKrankenkasse = Convert.ToByte(vdRead(16)), _
			.BerechtigungKatalog = Convert.ToByte(vdRead(17)), _
			.BerechtigungTermin = Convert.ToByte(vdRead(18)), _
			.BerechtigungService = Convert.ToByte(vdRead(19)), _
			.BerechtigungNachricht = Convert.ToByte(vdRead(20)), _
			.BerechtigungVerfahren = Convert.ToByte(vdRead(21)), _
			.BerechtigungProtokoll = Convert.ToByte(vdRead(22)), _
			.BerechtigungMandant = Convert.ToString(vdRead(23)), _
			.EMail = Convert.ToString(vdRead(24)), _
			.SystemInfo = Convert.ToInt32(vdRead(25)), _
			.DefaultPrinter = Convert.ToString(vdRead(26)), _
			.mnuproSOFT = Convert.ToBoolean(vdRead(27)), _
			.mnuKKSKH = Convert.ToBoolean(vdRead(28)), _
			.mnuEdialog = Convert.ToBoolean(vdRead(29)), _
			.mnuSedigate = Convert.ToBoolean(vdRead(30)), _
			.mnuAnzeige = Convert.ToBoolean(vdRead(31)), _
			.ModulZuordnung = vdRead(32), _
			.Etiketten = Convert.ToString(vdRead(33)), _
			.Etikettdrucker = Convert.ToInt32(vdRead(34)), _
			.Formulardrucker3011 = Convert.ToInt32(vdRead(35)), _
			.Formulardrucker3014 = Convert.ToInt32(vdRead(36)), _
			.Formulardrucker302 = Convert.ToInt32(vdRead(37)), _
			.DefaultGesetzesvorlage = Convert.ToInt32(vdRead(38)), _
			.AnzeigeTyp = Convert.ToInt32(vdRead(39)), _
			.ÜberMeldungenInformieren = Convert.ToBoolean(vdRead(40)), _
			.ProzessAnzeige = Convert.ToBoolean(vdRead(41)), _
			.InfoListenAnzeigen = Convert.ToBoolean(vdRead(42)), _
			.SperrGrund = Convert.ToString(vdRead(43)), _
			.letztesLogin = Convert.ToDateTime(vdRead(44)), _
			.HinweisText = Convert.ToInt32(vdRead(45)), _
			.AnzeigeAMD = Convert.ToBoolean(vdRead(46)), _
			.BenutzerVorsystemZuordnung = vdRead(47), _
			.VersandQuittung = Convert.ToBoolean(vdRead(48)), _
			.MailsPGPVerschlüsseln = Convert.ToBoolean(vdRead(49)), _
			.KennwortGültigBis = Convert.ToDateTime(vdRead(50)), _
			.StartModul = Convert.ToInt32(vdRead(51)) _
		}
	End Function
	
	''' <summary>
	''' Writes a Record through BenutzerSchreiben and returns the user number left in the ByRef
	''' Nummer slot after the call. The number is boxed into vKey first so the remote call has a
	''' variable to write back into. Passing r.Nummer directly would only change the local copy of
	''' the structure, and the returned number would be lost.
	''' </summary>
	<ComVisible(False)> _
	Public Function RecordSchreiben(ByVal r As Benutzer.Record) As Integer
		' vKey holds a boxed copy of r.Nummer. For example, with r.Nummer = 0 and the remote side
		' writing 17 into the first slot, the function returns 17 while r.Nummer stays 0.
		Dim vKey As Object : vKey = r.Nummer
		' The other fields go by value. An unset String is sent as Nothing, an unset Integer as 0
		' and an unset Date as DateTime.MinValue, and Byte and Boolean fields are boxed with their
		' own types.
		BenutzerSchreiben(vKey, r.Kennung, r.Kennwort, r.Name, r.Vorname, r.Straße, r.PLZ, r.Ort, r.TelefonPrivat, r.Hinweis, r.Arbeitsplatz, r.Direktruf, r.TelefonDienst, r.Fax, r.Vertreter, r.BerechtigungBenutzer, r.BerechtigungKrankenhaus, r.BerechtigungKrankenkasse, r.BerechtigungKatalog, r.BerechtigungTermin, r.BerechtigungService, r.BerechtigungNachricht, r.BerechtigungVerfahren, r.BerechtigungProtokoll, r.BerechtigungMandant, r.EMail, r.SystemInfo, r.DefaultPrinter, r.mnuproSOFT, r.mnuKKSKH, r.mnuEdialog, r.mnuSedigate, r.mnuAnzeige, r.ModulZuordnung, r.Etiketten, r.Etikettdrucker, r.Formulardrucker3011, r.Formulardrucker3014, r.Formulardrucker302, r.DefaultGesetzesvorlage, r.AnzeigeTyp, r.ÜberMeldungenInformieren, r.ProzessAnzeige, r.InfoListenAnzeigen, r.SperrGrund, r.letztesLogin, r.HinweisText, r.AnzeigeAMD, r.BenutzerVorsystemZuordnung, r.VersandQuittung, r.MailsPGPVerschlüsseln, r.KennwortGültigBis, r.StartModul)
		' This returns whatever number the remote call left in vKey. If the call did not change
		' it, this is r.Nummer as passed in.
		Return Convert.ToInt32(vKey)
	End Function
	
	''' <summary>
	''' Each IBenutzer_ member only forwards to the public member with the same name. COM and .NET
	''' callers therefore get the same remote call and the same error mapping.
	''' </summary>
	Private Function IBenutzer_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IBenutzer.Export
		' Error mapping happens inside Export, so this layer adds none.
		IBenutzer_Export = Export(isStruktur)
	End Function
	
	Private Sub IBenutzer_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IBenutzer.Import
		' Both arguments are passed on unchanged.
		Import(vVorgabe, vDummy)
	End Sub
	
	Private Function IBenutzer_ObjektLeseFelder() As Object Implements IBenutzer.ObjektLeseFelder
		' Returns whatever ObjektLeseFelder returns.
		IBenutzer_ObjektLeseFelder = ObjektLeseFelder()
	End Function
	
	Private Function IBenutzer_ObjektSchreibFelder() As Object Implements IBenutzer.ObjektSchreibFelder
		' Returns whatever ObjektSchreibFelder returns.
		IBenutzer_ObjektSchreibFelder = ObjektSchreibFelder()
	End Function
	
	Private Function IBenutzer_ObjektIdentifikationsFelder() As Object Implements IBenutzer.ObjektIdentifikationsFelder
		' Returns whatever ObjektIdentifikationsFelder returns.
		IBenutzer_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
	End Function
	
	Private Sub IBenutzer_BenutzerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Vorname As Object = Nothing, Optional ByRef Straße As Object = Nothing, Optional ByRef PLZ As Object = Nothing, Optional ByRef Ort As Object = Nothing, Optional ByRef TelefonPrivat As Object = Nothing, Optional ByRef Hinweis As Object = Nothing, Optional ByRef Arbeitsplatz As Object = Nothing, Optional ByRef Direktruf As Object = Nothing, Optional ByRef TelefonDienst As Object = Nothing, Optional ByRef Fax As Object = Nothing, Optional ByRef Vertreter As Object = Nothing, Optional ByRef BerechtigungBenutzer As Object = Nothing, Optional ByRef BerechtigungKrankenhaus As Object = Nothing, Optional ByRef BerechtigungKrankenkasse As Object = Nothing, Optional ByRef BerechtigungKatalog As Object = Nothing, Optional ByRef BerechtigungTermin As Object = Nothing, Optional ByRef BerechtigungService As Object = Nothing, Optional ByRef BerechtigungNachricht As Object = Nothing, Optional ByRef BerechtigungVerfahren As Object = Nothing, Optional ByRef BerechtigungProtokoll As Object = Nothing, Optional ByRef BerechtigungMandant As Object = Nothing, Optional ByRef EMail As Object = Nothing, Optional ByRef SystemInfo As Object = Nothing, Optional ByRef DefaultPrinter As Object = Nothing, Optional ByRef mnuproSOFT As Object = Nothing, Optional ByRef mnuKKSKH As Object = Nothing, Optional ByRef mnuEdialog As Object = Nothing, Optional ByRef mnuSedigate As Object = Nothing, Optional ByRef mnuAnzeige As Object = Nothing, Optional ByRef ModulZuordnung As Object = Nothing, Optional ByRef Etiketten As Object = Nothing, Optional ByRef Etikettdrucker As Object = Nothing, Optional ByRef Formulardrucker3011 As Object = Nothing, Optional ByRef Formulardrucker3014 As Object = Nothing, Optional ByRef Formulardrucker302 As Object = Nothing, Optional ByRef DefaultGesetzesvorlage As Object = Nothing, Optional ByRef AnzeigeTyp As Object = Nothing, Optional ByRef ÜberMeldungenInformieren As Object = Nothing, Optional ByRef ProzessAnzeige As Object = Nothing, Optional ByRef InfoListenAnzeigen As Object = Nothing, Optional ByRef SperrGrund As Object = Nothing, Optional ByRef letztesLogin As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef AnzeigeAMD As Object = Nothing, Optional ByRef BenutzerVorsystemZuordnung As Object = Nothing, Optional ByRef VersandQuittung As Object = Nothing, Optional ByRef MailsPGPVerschlüsseln As Object = Nothing, Optional ByRef KennwortGültigBis As Object = Nothing, Optional ByRef StartModul As Object = Nothing) Implements IBenutzer.BenutzerLesen
		' Each parameter is ByRef here and ByRef in BenutzerLesen, so a value written remotely
		' passes through both layers into the COM caller's variable.
		BenutzerLesen(Nummer, Kennung, Name, Vorname, Straße, PLZ, Ort, TelefonPrivat, Hinweis, Arbeitsplatz, Direktruf, TelefonDienst, Fax, Vertreter, BerechtigungBenutzer, BerechtigungKrankenhaus, BerechtigungKrankenkasse, BerechtigungKatalog, BerechtigungTermin, BerechtigungService, BerechtigungNachricht, BerechtigungVerfahren, BerechtigungProtokoll, BerechtigungMandant, EMail, SystemInfo, DefaultPrinter, mnuproSOFT, mnuKKSKH, mnuEdialog, mnuSedigate, mnuAnzeige, ModulZuordnung, Etiketten, Etikettdrucker, Formulardrucker3011, Formulardrucker3014, Formulardrucker302, DefaultGesetzesvorlage, AnzeigeTyp, ÜberMeldungenInformieren, ProzessAnzeige, InfoListenAnzeigen, SperrGrund, letztesLogin, HinweisText, AnzeigeAMD, BenutzerVorsystemZuordnung, VersandQuittung, MailsPGPVerschlüsseln, KennwortGültigBis, StartModul)
	End Sub
	
	Private Sub IBenutzer_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IBenutzer.ModifikationsNachweisLesen
		' The same ByRef chain carries the four audit values back to the COM caller.
		ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
	End Sub
	
	Private Sub IBenutzer_BenutzerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Kennwort As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Vorname As Object = Nothing, Optional ByVal Straße As Object = Nothing, Optional ByVal PLZ As Object = Nothing, Optional ByVal Ort As Object = Nothing, Optional ByVal TelefonPrivat As Object = Nothing, Optional ByVal Hinweis As Object = Nothing, Optional ByVal Arbeitsplatz As Object = Nothing, Optional ByVal Direktruf As Object = Nothing, Optional ByVal TelefonDienst As Object = Nothing, Optional ByVal Fax As Object = Nothing, Optional ByVal Vertreter As Object = Nothing, Optional ByVal BerechtigungBenutzer As Object = Nothing, Optional ByVal BerechtigungKrankenhaus As Object = Nothing, Optional ByVal BerechtigungKrankenkasse As Object = Nothing, Optional ByVal BerechtigungKatalog As Object = Nothing, Optional ByVal BerechtigungTermin As Object = Nothing, Optional ByVal BerechtigungService As Object = Nothing, Optional ByVal BerechtigungNachricht As Object = Nothing, Optional ByVal BerechtigungVerfahren As Object = Nothing, Optional ByVal BerechtigungProtokoll As Object = Nothing, Optional ByVal BerechtigungMandant As Object = Nothing, Optional ByVal EMail As Object = Nothing, Optional ByVal SystemInfo As Object = Nothing, Optional ByVal DefaultPrinter As Object = Nothing, Optional ByVal mnuproSOFT As Object = Nothing, Optional ByVal mnuKKSKH As Object = Nothing, Optional ByVal mnuEdialog As Object = Nothing, Optional ByVal mnuSedigate As Object = Nothing, Optional ByVal mnuAnzeige As Object = Nothing, Optional ByVal ModulZuordnung As Object = Nothing, Optional ByVal Etiketten As Object = Nothing, Optional ByVal Etikettdrucker As Object = Nothing, Optional ByVal Formulardrucker3011 As Object = Nothing, Optional ByVal Formulardrucker3014 As Object = Nothing, Optional ByVal Formulardrucker302 As Object = Nothing, Optional ByVal DefaultGesetzesvorlage As Object = Nothing, Optional ByVal AnzeigeTyp As Object = Nothing, Optional ByVal ÜberMeldungenInformieren As Object = Nothing, Optional ByVal ProzessAnzeige As Object = Nothing, Optional ByVal InfoListenAnzeigen As Object = Nothing, Optional ByVal SperrGrund As Object = Nothing, Optional ByVal letztesLogin As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal AnzeigeAMD As Object = Nothing, Optional ByVal BenutzerVorsystemZuordnung As Object = Nothing, Optional ByVal VersandQuittung As Object = Nothing, Optional ByVal MailsPGPVerschlüsseln As Object = Nothing, Optional ByVal KennwortGültigBis As Object = Nothing, Optional ByVal StartModul As Object = Nothing) Implements IBenutzer.BenutzerSchreiben
		' Nummer is ByRef in both layers, so a number set remotely reaches the COM caller. The
		' other values are copied twice and never returned.
		BenutzerSchreiben(Nummer, Kennung, Kennwort, Name, Vorname, Straße, PLZ, Ort, TelefonPrivat, Hinweis, Arbeitsplatz, Direktruf, TelefonDienst, Fax, Vertreter, BerechtigungBenutzer, BerechtigungKrankenhaus, BerechtigungKrankenkasse, BerechtigungKatalog, BerechtigungTermin, BerechtigungService, BerechtigungNachricht, BerechtigungVerfahren, BerechtigungProtokoll, BerechtigungMandant, EMail, SystemInfo, DefaultPrinter, mnuproSOFT, mnuKKSKH, mnuEdialog, mnuSedigate, mnuAnzeige, ModulZuordnung, Etiketten, Etikettdrucker, Formulardrucker3011, Formulardrucker3014, Formulardrucker302, DefaultGesetzesvorlage, AnzeigeTyp, ÜberMeldungenInformieren, ProzessAnzeige, InfoListenAnzeigen, SperrGrund, letztesLogin, HinweisText, AnzeigeAMD, BenutzerVorsystemZuordnung, VersandQuittung, MailsPGPVerschlüsseln, KennwortGültigBis, StartModul)
	End Sub
	
	Private ReadOnly Property IBenutzer_Nummer() As Integer Implements IBenutzer.Nummer
		Get
			' Reads the public property, which makes the remote get_Nummer call each time.
			IBenutzer_Nummer = Nummer
		End Get
	End Property
	
	Private Property IBenutzer_Feld(ByVal sFeldName As String) As Object Implements IBenutzer.Feld
		Get
			' Calls the default property by its explicit name. The get_Feld call and its error
			' mapping happen there.
			IBenutzer_Feld = [Feld](sFeldName)
		End Get
		Set(ByVal value As Object)
			' Goes through the public setter, so the value reaches put_Feld.
			[Feld](sFeldName) = value
		End Set
	End Property
	
	Private ReadOnly Property IBenutzer_ObjektKennung() As Object Implements IBenutzer.ObjektKennung
		Get
			' Each read triggers get_ObjektKennung through the public property.
			IBenutzer_ObjektKennung = ObjektKennung
		End Get
	End Property
	
	Private ReadOnly Property IBenutzer_ObjektEintrag() As String Implements IBenutzer.ObjektEintrag
		Get
			' Each read triggers get_ObjektEintrag through the public property.
			IBenutzer_ObjektEintrag = ObjektEintrag
		End Get
	End Property
	
	Private ReadOnly Property IBenutzer_ObjektKriterien() As Object Implements IBenutzer.ObjektKriterien
		Get
			' Each read triggers get_ObjektKriterien through the public property.
			IBenutzer_ObjektKriterien = ObjektKriterien
		End Get
	End Property
	
	Private Function IBenutzer_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IBenutzer.RecordSetAusgabe
		' An omitted sFelder stays Nothing through both layers.
		IBenutzer_RecordSetAusgabe = RecordSetAusgabe(sFelder)
	End Function
	
	Private Sub IBenutzer_OpenObject(ByVal sSessionId As String) Implements IBenutzer.OpenObject
		' The session id string is passed on unchanged.
		OpenObject(sSessionId)
	End Sub
	
	Private Sub IBenutzer_CloseObject() Implements IBenutzer.CloseObject
		' Triggers the remote CloseObject call.
		CloseObject()
	End Sub
	
	Private Sub IBenutzer_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IBenutzer.OpenRecordSet
		' All three optional values are passed on, Nothing where they were omitted.
		OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub
	
	Private Sub IBenutzer_CloseRecordSet() Implements IBenutzer.CloseRecordSet
		' Triggers the remote CloseRecordSet call.
		CloseRecordSet()
	End Sub
	
	Private Property IBenutzer_RecordSet(ByVal sFelder As Object) As Object Implements IBenutzer.RecordSet
		Set(ByVal Value As Object)
			' The public setter sends put_RecordSet with the same sFelder index.
			RecordSet(sFelder) = Value
		End Set
		Get
			' The public getter sends get_RecordSet with the same sFelder index.
			IBenutzer_RecordSet = RecordSet(sFelder)
		End Get
	End Property
	
	Private Function IBenutzer_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IBenutzer.Objekt
		' Returns the result of the remote Objekt call.
		IBenutzer_Objekt = Objekt(sFelder)
	End Function
	
	Private ReadOnly Property IBenutzer_Liste() As Object Implements IBenutzer.Liste
		Get
			' Each read triggers get_Liste through the public property.
			IBenutzer_Liste = Liste
		End Get
	End Property
	
	Private Function IBenutzer_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IBenutzer.FeldLesen
		' Feld stays ByRef through both layers, so a remote write to it reaches the COM caller's
		' string.
		IBenutzer_FeldLesen = FeldLesen(Feld, Where)
	End Function
	
	Private Function IBenutzer_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBenutzer.FelderLesen
		' Both arguments are passed on by value.
		IBenutzer_FelderLesen = FelderLesen(Felder, Where)
	End Function
	
	Private Function IBenutzer_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBenutzer.RecordSetLesen
		' Both arguments are passed on by value.
		IBenutzer_RecordSetLesen = RecordSetLesen(Felder, Where)
	End Function
	
	Private Property IBenutzer_AbsolutePosition() As Integer Implements IBenutzer.AbsolutePosition
		Get
			' Triggers get_AbsolutePosition through the public property.
			IBenutzer_AbsolutePosition = AbsolutePosition
		End Get
		Set(ByVal Value As Integer)
			' Triggers put_AbsolutePosition through the public property.
			AbsolutePosition = Value
		End Set
	End Property
	
	Private ReadOnly Property IBenutzer_EOF() As Boolean Implements IBenutzer.EOF
		Get
			' Triggers get_EOF on every read.
			IBenutzer_EOF = EOF
		End Get
	End Property
	
	Private ReadOnly Property IBenutzer_RowCount() As Integer Implements IBenutzer.RowCount
		Get
			' Triggers get_RowCount on every read.
			IBenutzer_RowCount = RowCount
		End Get
	End Property
	
	Private Function IBenutzer_NummerZiehen() As Integer Implements IBenutzer.NummerZiehen
		' Each call reaches the remote NummerZiehen operation.
		IBenutzer_NummerZiehen = NummerZiehen()
	End Function
	
	Private Sub IBenutzer_Edit() Implements IBenutzer.Edit
		' Triggers the remote Edit call.
		Edit()
	End Sub
	
	Private Sub IBenutzer_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IBenutzer.AddNew
		' An omitted nNummer stays Nothing.
		AddNew(nNummer)
	End Sub
	
	Private Sub IBenutzer_Update() Implements IBenutzer.Update
		' Triggers the remote Update call.
		Update()
	End Sub
	
	Private Sub IBenutzer_Delete(Optional ByVal Nummer As Object = Nothing) Implements IBenutzer.Delete
		' An omitted Nummer stays Nothing.
		Delete(Nummer)
	End Sub
	
	Private Sub IBenutzer_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IBenutzer.Move
		' nZeilen and KennungLesen are passed on unchanged.
		Move(nZeilen, KennungLesen)
	End Sub
	
	Private Sub IBenutzer_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IBenutzer.MoveFirst
		' An omitted KennungLesen stays Nothing.
		MoveFirst(KennungLesen)
	End Sub
	
	Private Sub IBenutzer_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IBenutzer.MoveLast
		' An omitted KennungLesen stays Nothing.
		MoveLast(KennungLesen)
	End Sub
	
	Private Sub IBenutzer_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IBenutzer.MoveNext
		' An omitted KennungLesen stays Nothing.
		MoveNext(KennungLesen)
	End Sub
	
	Private Sub IBenutzer_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IBenutzer.MovePrevious
		' An omitted KennungLesen stays Nothing.
		MovePrevious(KennungLesen)
	End Sub
	
	Private Sub IBenutzer_Requery(ByVal nZeilen As Integer) Implements IBenutzer.Requery
		' nZeilen is passed on unchanged.
		Requery(nZeilen)
	End Sub
	
	Private Property IBenutzer_StringRef() As String Implements IBenutzer.StringRef
		Get
			' Reads the public override, which reads MyBase.StringRef, so the value comes from the
			' base class after two forwarding steps.
			Return StringRef
		End Get
		Set(value As String)
			' Writes through the public override to MyBase.StringRef.
			StringRef = value
		End Set
	End Property
	
	Private Property IBenutzer_NoDestroy() As Boolean Implements IBenutzer.NoDestroy
		Get
			' Reads the public override, which reads MyBase.NoDestroy.
			Return NoDestroy
		End Get
		Set(value As Boolean)
			' Writes through the public override to MyBase.NoDestroy.
			NoDestroy = value
		End Set
	End Property
	
End Class
