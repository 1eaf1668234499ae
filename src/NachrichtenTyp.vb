' Provides a client-side proxy for a message-type record, usable from both COM and .NET, in which
' every public member forwards its work to a remote object through ClntOrbHelper instead of
' holding data itself. Each call hands over the reference from CheckRef(), a remote operation name
' (property accessors prefix get_ or put_), a Static array of parameter names in argument order,
' and the argument values. A PCSVBException raised during a call is rethrown as a COMException
' whose HRESULT is built from the exception's number. The class declares no fields of its own and
' checks no call order; each member is an independent remote call. A private region re-implements
' INachrichtenTyp by forwarding to the public members, and RecordLesen and RecordSchreiben move
' the eight record values through a .NET-only structure.
Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

Imports vb = Microsoft.VisualBasic

Imports vborb.net

''' <summary>
''' COM registration: the Guid fixes the CLSID and the ProgId is the name late-bound clients pass to
''' CreateObject, so changing either breaks existing registrations. ClassInterfaceType.None hides
''' the class's own member list from COM, and ComDefaultInterface makes INachrichtenTyp the
''' interface COM clients receive.
''' </summary>
<ComVisible(True), _
 Guid("4E4673C9-C67F-5B7E-B38E-8ADF5B51DA94"), _
 ProgId("PriteRia.NachrichtenTyp"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(INachrichtenTyp))> _
Public NotInheritable Class NachrichtenTyp 
	Inherits PCSObject 
	Implements INachrichtenTyp
	
	''' <summary>
	''' Repository identifier in the CORBA form IDL:module/interface:version; getId reports it as
	''' this proxy's type id.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/NachrichtenTyp:1.0"
	Private Const _sClassName As String = "NachrichtenTyp"
	
	''' <summary>
	''' Overrides the base getId to return the constant above; no remote call is made here.
	''' </summary>
	Public Overrides Function getId() as string
		getId = sTypeId 
	End Function
	
	''' <summary>
	''' Value snapshot of the eight values NachrichtenTypLesen delivers, in the same order. It is
	''' hidden from COM; COM clients reach the same data through the ByRef read method and
	''' NachrichtenTypSchreiben.
	''' </summary>
	<Serializable(), ComVisible(False)> _
	Public structure Record
		Public nNummer As Integer
		Public sKennung As String
		Public sBezeichnung As String
		Public sVarianteArt As String
		Public nVarianteFeldNr As Integer
		Public nGesetzesVorlage As Integer
		''' <summary>
		''' These two stay Object because RecordLesen copies them without conversion, so they hold
		''' whatever the remote read produced, including Nothing.
		''' </summary>
		Public nNachrichtenGruppenTyp As Object
		Public lVersandEinheitsTypNr As Object
	End Structure
	
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	
	''' <summary>
	''' Forwards isStruktur unchanged; an omitted argument arrives as Nothing. Across this file,
	''' fnl_ serves Integer results, fns_ String, fnb_ Boolean, fnf_ Single, fnv_ Object, and prc_
	''' serves Subs. The operation name is written as a literal here with the same text as
	''' sFuncName.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		Const sFuncName As String = "Export"
		' Static builds the array once per instance on first use and reuses it. Its names must
		' stay aligned with the value arguments passed after it, so adding a parameter means
		' extending both.
		Static asParams() As String = {"isStruktur"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_vv(CheckRef,"Export",asParams,isStruktur)
		Catch s As PCSVBException
			' -2146828288 is hex 800A0000; adding s.number puts the error number in the low word,
			' so number 91 becomes HRESULT 800A005B, and s.p_description becomes the error text.
			' Only PCSVBException is translated here; any other exception propagates unchanged.
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' The name handed to the helper is sFuncName, and here it carries a leading underscore
	''' (_Import), unlike the method name; the remote lookup uses that string.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object,Optional ByVal vDummy As Object = Nothing) 
		Const sFuncName As String = "_Import"
		Static asParams() As String = {"vVorgabe", "vDummy"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vvvv(CheckRef(), sFuncName,asParams,vVorgabe,vDummy)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Takes no arguments, so asParams is empty; the Object result is returned without any type
	''' check or conversion.
	''' </summary>
	Public Function ObjektLeseFelder() As Object
		Const sFuncName As String = "ObjektLeseFelder"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Same pattern as ObjektLeseFelder, differing only in the remote operation name.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object
		Const sFuncName As String = "ObjektSchreibFelder"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Returns whatever the remote side yields as Object; no shape for the result is enforced here.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object
		Const sFuncName As String = "ObjektIdentifikationsFelder"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' All eight parameters are ByRef Object, so the helper can write results back into the
	''' caller's variables; an omitted argument becomes a hidden temporary whose value the caller
	''' never sees. This method implements INachrichtenTyp directly, not through the forwarding
	''' region, and RecordLesen relies on its write-back to fill all eight slots in one call.
	''' </summary>
	Public Sub NachrichtenTypLesen(Optional ByRef nNummer As Object = Nothing,Optional ByRef sKennung As Object = Nothing, _
			Optional ByRef sBezeichnung As Object = Nothing,Optional ByRef sVarianteArt As Object = Nothing, _
			Optional ByRef nVarianteFeldNr As Object = Nothing,Optional ByRef nGesetzesVorlage As Object = Nothing, _
			Optional ByRef nNachrichtenGruppenTyp As Object = Nothing,Optional ByRef lVersandEinheitsTypNr As Object = Nothing) Implements INachrichtenTyp.NachrichtenTypLesen 
		Const sFuncName As String = "NachrichtenTypLesen"
		' Order here must match the argument order in the call below, from nNummer through
		' lVersandEinheitsTypNr.
		Static asParams() As String = {"nNummer", "sKennung", "sBezeichnung", "sVarianteArt", _
			"nVarianteFeldNr", "nGesetzesVorlage", "nNachrichtenGruppenTyp", "lVersandEinheitsTypNr"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef(), sFuncName,asParams,nNummer,sKennung,sBezeichnung,sVarianteArt,nVarianteFeldNr,nGesetzesVorlage,nNachrichtenGruppenTyp,lVersandEinheitsTypNr)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Four ByRef outputs filled by one remote call and written back like NachrichtenTypLesen. The
	''' read-only properties ZeitHinzugefügt through BenutzerModifiziert fetch the same-named items
	''' singly, each with its own get_ call.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
			Optional ByRef sZeitModifiziert As Object = Nothing,Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements INachrichtenTyp.ModifikationsNachweisLesen 
		Const sFuncName As String = "ModifikationsNachweisLesen"
		' The parameter names keep the ü spelling, unlike the get_ names used by the single-item
		' properties further down.
		Static asParams() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_rvrvrvrv(CheckRef(), sFuncName,asParams,sZeitHinzugefügt,sBenutzerHinzugefügt,sZeitModifiziert,sBenutzerModifiziert)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Takes seven values by value, the Record fields minus nNummer, so no number is written
	''' through this method, and the Nummer property has no setter. Omitted arguments are passed as
	''' Nothing; what Nothing means is left to the remote side.
	''' </summary>
	Public Sub NachrichtenTypSchreiben(Optional ByVal sKennung As Object = Nothing,Optional ByVal sBezeichnung As Object = Nothing, _
			Optional ByVal sVarianteArt As Object = Nothing,Optional ByVal nVarianteFeldNr As Object = Nothing, _
			Optional ByVal nGesetzesVorlage As Object = Nothing,Optional ByVal nNachrichtenGruppenTyp As Object = Nothing, _
			Optional ByVal lVersandEinheitsTypNr As Object = Nothing) Implements INachrichtenTyp.NachrichtenTypSchreiben 
		Const sFuncName As String = "NachrichtenTypSchreiben"
		Static asParams() As String = {"sKennung", "sBezeichnung", "sVarianteArt", "nVarianteFeldNr", _
			"nGesetzesVorlage", "nNachrichtenGruppenTyp", "lVersandEinheitsTypNr"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vvvvvvvvvvvvvv(CheckRef(), sFuncName,asParams,sKennung,sBezeichnung,sVarianteArt,nVarianteFeldNr,nGesetzesVorlage,nNachrichtenGruppenTyp,lVersandEinheitsTypNr)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Read-only Integer; the remote getter name is built by prefixing get_ to sPropName, giving
	''' get_Nummer.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			Const sPropName As String = "Nummer"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property ZeitHinzugefügt() As String
		Get
			' The remote name spells the umlaut as ue (ZeitHinzugefuegt) while the .NET property
			' keeps ü; the string, not the property name, is what the helper receives.
			Const sPropName As String = "ZeitHinzugefuegt"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property BenutzerHinzugefügt() As String
		Get
			' Again spelled with ue for the remote getter, giving get_BenutzerHinzugefuegt.
			Const sPropName As String = "BenutzerHinzugefuegt"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property ZeitModifiziert() As String
		Get
			' No umlaut in this name, so remote and .NET spellings agree.
			Const sPropName As String = "ZeitModifiziert"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property BenutzerModifiziert() As String
		Get
			Const sPropName As String = "BenutzerModifiziert"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Read-write String: Get calls get_Kennung with no arguments, Set calls put_Kennung with one
	''' argument named value. Each accessor keeps its own Static name array.
	''' </summary>
	Public Property Kennung() As String
		Get
			Const sPropName As String = "Kennung"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As String)
			Const sPropName As String = "Kennung"
			' The setter's single parameter is listed under the name value, matching the Value
			' argument passed below.
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vs(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Same get_/put_ pair as Kennung, for the Bezeichnung item.
	''' </summary>
	Public Property Bezeichnung() As String
		Get
			Const sPropName As String = "Bezeichnung"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As String)
			Const sPropName As String = "Bezeichnung"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vs(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Same get_/put_ pair as Kennung; no validation of the string happens on this side.
	''' </summary>
	Public Property VarianteArt() As String
		Get
			Const sPropName As String = "VarianteArt"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As String)
			Const sPropName As String = "VarianteArt"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vs(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Integer counterpart of the String properties, using fnl_ to read and prc_vl to write.
	''' </summary>
	Public Property GesetzesVorlage() As Integer
		Get
			Const sPropName As String = "GesetzesVorlage"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const sPropName As String = "GesetzesVorlage"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vl(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Integer read-write like GesetzesVorlage; a value written here is not range-checked locally.
	''' </summary>
	Public Property VarianteFeldNr() As Integer
		Get
			Const sPropName As String = "VarianteFeldNr"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const sPropName As String = "VarianteFeldNr"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vl(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Default property, so a VB caller may write obj(2) instead of obj.VersandEinheitsTyp(2); VB
	''' requires such a property to take a parameter. The Int16 index travels as nIndex, so index 2
	''' reads through get_VersandEinheitsTyp with nIndex = 2.
	''' </summary>
	Public Default Property VersandEinheitsTyp(ByVal nIndex As Int16) As Integer
		Get
			Const sPropName As String = "VersandEinheitsTyp"
			Static asParams() As String = {"nIndex"}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_vi(CheckRef(), "get_" + sPropName,asParams,nIndex)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const sPropName As String = "VersandEinheitsTyp"
			' The setter sends the index before the value, matching this array's order.
			Static asParams() As String = {"nIndex", "value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vivl(CheckRef(), "put_" + sPropName,asParams,nIndex,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Indexed like VersandEinheitsTyp but not the default member. Set appears before Get, which
	''' makes no difference in VB.
	''' </summary>
	Public Property NachrichtenGruppenTyp(ByVal nIndex As Int16) As Integer
		Set(ByVal Value As Integer)
			Const sPropName As String = "NachrichtenGruppenTyp"
			Static asParams() As String = {"nIndex", "value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vivl(CheckRef(), "put_" + sPropName,asParams,nIndex,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
		Get
			Const sPropName As String = "NachrichtenGruppenTyp"
			Static asParams() As String = {"nIndex"}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_vi(CheckRef(), "get_" + sPropName,asParams,nIndex)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Field access by a name chosen at run time rather than through a dedicated property;
	''' sFeldName is passed unchecked and the value travels as Object in both directions.
	''' </summary>
	Public Property Feld(ByVal sFeldName As String) As Object
		Get
			Const sPropName As String = "Feld"
			Static asParams() As String = {"sFeldName"}
			
			Try  
				Return  _
					ClntOrbHelper.fnv_vs(CheckRef(), "get_" + sPropName,asParams,sFeldName)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Object)
			Const sPropName As String = "Feld"
			' Setter arguments go as field name first, then value, as listed here.
			Static asParams() As String = {"sFeldName", "value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vsvv(CheckRef(), "put_" + sPropName,asParams,sFeldName,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Read-only Object; the result is returned as the remote side delivers it.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object
		Get
			Const sPropName As String = "ObjektKennung"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnv_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Read-only String read through get_ObjektEintrag.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Const sPropName As String = "ObjektEintrag"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Read-only Object, obtained the same way as ObjektKennung.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Const sPropName As String = "ObjektKriterien"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnv_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' sFelder is optional and untyped, so omitting it sends Nothing; the operation name is given
	''' as a literal equal to sFuncName.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Const sFuncName As String = "RecordSetAusgabe"
		Static asParams() As String = {"sFelder"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_vv(CheckRef(),"RecordSetAusgabe",asParams,sFelder)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' sSessionId is passed as a String with no local check for Nothing or empty.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) 
		Const sFuncName As String = "OpenObject"
		Static asParams() As String = {"sSessionId"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vs(CheckRef(), sFuncName,asParams,sSessionId)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Takes no arguments; it performs the same kind of no-argument remote call as CloseRecordSet.
	''' </summary>
	Public Sub CloseObject() 
		Const sFuncName As String = "CloseObject"
		Static asParams() As String = {}
		
		Try  
			Call  _
				ClntOrbHelper.prc_(CheckRef(), sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' All three filters are Object rather than String or Boolean, so an omitted argument is sent
	''' as Nothing instead of an empty string or False.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing,Optional ByVal sSortedBy As Object = Nothing, _
			Optional ByVal bNoReadFirst As Object = Nothing) 
		Const sFuncName As String = "OpenRecordSet"
		Static asParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vvvvvv(CheckRef(), sFuncName,asParams,sWhere,sSortedBy,bNoReadFirst)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' No local state is reset; the effect lies entirely with the remote call.
	''' </summary>
	Public Sub CloseRecordSet() 
		Const sFuncName As String = "CloseRecordSet"
		Static asParams() As String = {}
		
		Try  
			Call  _
				ClntOrbHelper.prc_(CheckRef(), sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Integer count fetched by a plain remote call, not derived from the ObjektLeseFelder result.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer
		Const sFuncName As String = "ObjektLeseFelderAnzahl"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnl_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Counterpart of ObjektLeseFelderAnzahl for the write fields, also a separate remote call.
	''' </summary>
	Public Function ObjektSchreibFelderAnzahl() As Integer
		Const sFuncName As String = "ObjektSchreibFelderAnzahl"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnl_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Parameterized by sFelder in both directions: the setter sends sFelder then the value, the
	''' getter sends sFelder alone.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal Value As Object)
			Const sPropName As String = "RecordSet"
			Static asParams() As String = {"sFelder", "value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vvvv(CheckRef(), "put_" + sPropName,asParams,sFelder,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
		Get
			Const sPropName As String = "RecordSet"
			Static asParams() As String = {"sFelder"}
			
			Try  
				Return  _
					ClntOrbHelper.fnv_vv(CheckRef(), "get_" + sPropName,asParams,sFelder)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Optional sFelder is sent as Nothing when omitted; the result is returned untyped.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Const sFuncName As String = "Objekt"
		Static asParams() As String = {"sFelder"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_vv(CheckRef(),"Objekt",asParams,sFelder)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Read-only Object fetched through get_Liste with no arguments.
	''' </summary>
	Public ReadOnly Property Liste() As Object
		Get
			Const sPropName As String = "Liste"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnv_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef String, so the helper can replace the caller's field-name variable during the
	''' call, while Where is passed by value.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String,ByVal Where As String) As Object
		Const sFuncName As String = "FeldLesen"
		Static asParams() As String = {"Feld", "Where"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_rsvs(CheckRef(),"FeldLesen",asParams,Feld,Where)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Felder is untyped and passed unchanged alongside the Where string; only the remote name
	''' separates this from RecordSetLesen.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object,ByVal Where As String) As Object
		Const sFuncName As String = "FelderLesen"
		Static asParams() As String = {"Felder", "Where"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_vvvs(CheckRef(),"FelderLesen",asParams,Felder,Where)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Same signature as FelderLesen, but the call goes to the remote RecordSetLesen operation.
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object,ByVal Where As String) As Object
		Const sFuncName As String = "RecordSetLesen"
		Static asParams() As String = {"Felder", "Where"}
		
		Try  
			Return  _
				ClntOrbHelper.fnv_vvvs(CheckRef(),"RecordSetLesen",asParams,Felder,Where)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' Read-write Integer; positions outside the current set are not rejected here.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			Const sPropName As String = "AbsolutePosition"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const sPropName As String = "AbsolutePosition"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vl(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Boolean result read through fnb_, a separate remote call from EOF.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean
		Get
			Const sPropName As String = "BOF"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnb_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Count and RowCount are distinct remote getters; this class does not relate their values.
	''' </summary>
	Public ReadOnly Property Count() As Integer
		Get
			Const sPropName As String = "Count"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Read freshly on every access; nothing is cached between calls.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean
		Get
			Const sPropName As String = "EOF"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnb_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Read-only Boolean; there is no setter on this side.
	''' </summary>
	Public ReadOnly Property LockEdits() As Boolean
		Get
			Const sPropName As String = "LockEdits"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnb_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' The three Name properties are read-only Strings, each a separate get_ call.
	''' </summary>
	Public ReadOnly Property NameEnvironment() As String
		Get
			Const sPropName As String = "NameEnvironment"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property NameConnection() As String
		Get
			Const sPropName As String = "NameConnection"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	Public ReadOnly Property NameRecordSet() As String
		Get
			Const sPropName As String = "NameRecordSet"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fns_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Single-precision value read with fnf_ and written with prc_vf; no range check happens
	''' locally.
	''' </summary>
	Public Property PercentPosition() As Single
		Get
			Const sPropName As String = "PercentPosition"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnf_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
		Set(ByVal Value As Single)
			Const sPropName As String = "PercentPosition"
			Static asParams() As String = {"value"}
			
			Try  
				Call  _
					ClntOrbHelper.prc_vf(CheckRef(), "put_" + sPropName,asParams,Value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' Read-only Boolean fetched through get_Restartable.
	''' </summary>
	Public ReadOnly Property Restartable() As Boolean
		Get
			Const sPropName As String = "Restartable"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnb_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Integer row total from get_RowCount, separate from Count.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer
		Get
			Const sPropName As String = "RowCount"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Typed Integer, unlike the Boolean flags above, so callers receive the number the helper
	''' returns rather than True or False.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer
		Get
			Const sPropName As String = "Updatable"
			Static asParams() As String = {}
			
			Try  
				Return  _
					ClntOrbHelper.fnl_(CheckRef(), "get_" + sPropName,asParams)
			Catch s As PCSVBException
				Throw New COMException(s.p_description,-2146828288+s.number)
			End Try
		End Get
	End Property
	
	''' <summary>
	''' Returns an Integer from the remote side; since AddNew takes an optional Object number, this
	''' result can be passed on to it.
	''' </summary>
	Public Function NummerZiehen() As Integer
		Const sFuncName As String = "NummerZiehen"
		Static asParams() As String = {}
		
		Try  
			Return  _
				ClntOrbHelper.fnl_(CheckRef(),sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Function
	
	''' <summary>
	''' No arguments and no local effect; any mode change happens on the remote side.
	''' </summary>
	Public Sub Edit() 
		Const sFuncName As String = "Edit"
		Static asParams() As String = {}
		
		Try  
			Call  _
				ClntOrbHelper.prc_(CheckRef(), sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' nNummer is optional Object, so omitting it sends Nothing rather than 0.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) 
		Const sFuncName As String = "AddNew"
		Static asParams() As String = {"nNummer"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vv(CheckRef(), sFuncName,asParams,nNummer)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Commits through the remote Update operation; nothing is buffered on this side.
	''' </summary>
	Public Sub Update() 
		Const sFuncName As String = "Update"
		Static asParams() As String = {}
		
		Try  
			Call  _
				ClntOrbHelper.prc_(CheckRef(), sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Deletion is the remote call alone; no confirmation or local check precedes it.
	''' </summary>
	Public Sub Delete() 
		Const sFuncName As String = "Delete"
		Static asParams() As String = {}
		
		Try  
			Call  _
				ClntOrbHelper.prc_(CheckRef(), sFuncName,asParams)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' nZeilen is a signed Integer sent as is, so its sign is left to the remote side; KennungLesen
	''' is optional and sent as Nothing when omitted.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer,Optional ByVal KennungLesen As Object = Nothing) 
		Const sFuncName As String = "Move"
		Static asParams() As String = {"nZeilen", "KennungLesen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vlvv(CheckRef(), sFuncName,asParams,nZeilen,KennungLesen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' The four single-step Move methods share this shape and differ only in remote name.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) 
		Const sFuncName As String = "MoveFirst"
		Static asParams() As String = {"KennungLesen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vv(CheckRef(), sFuncName,asParams,KennungLesen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) 
		Const sFuncName As String = "MoveLast"
		Static asParams() As String = {"KennungLesen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vv(CheckRef(), sFuncName,asParams,KennungLesen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) 
		Const sFuncName As String = "MoveNext"
		Static asParams() As String = {"KennungLesen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vv(CheckRef(), sFuncName,asParams,KennungLesen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) 
		Const sFuncName As String = "MovePrevious"
		Static asParams() As String = {"KennungLesen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vv(CheckRef(), sFuncName,asParams,KennungLesen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' nZeilen is the only argument and is passed as Integer through prc_vl.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) 
		Const sFuncName As String = "Requery"
		Static asParams() As String = {"nZeilen"}
		
		Try  
			Call  _
				ClntOrbHelper.prc_vl(CheckRef(), sFuncName,asParams,nZeilen)
		Catch s As PCSVBException
			Throw New COMException(s.p_description,-2146828288+s.number)
		End Try
	End Sub
	
	''' <summary>
	''' Overrides only to call the base accessors, so behaviour is entirely PCSObject's; the
	''' interface region forwards INachrichtenTyp.StringRef to this property.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			Return MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property
	
	''' <summary>
	''' Pure pass-through to the base, like StringRef; the interface forwarder below routes here.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
	''' <summary>
	''' Reads all eight values in one remote call by passing the elements of a local array ByRef,
	''' then converts them into a Record. Dim m(7) declares indices 0 through 7, that is eight
	''' slots. The method is hidden from COM like Record.
	''' </summary>
	<ComVisibleAttribute(False)> _
	Public Function RecordLesen() As Record 
		Dim m(7) As Object
		NachrichtenTypLesen(m(0),m(1),m(2),m(3),m(4),m(5),m(6),m(7))
		RecordLesen = New Record
		With RecordLesen
			' Convert.ToInt32 turns Nothing into 0, converts the string "42" to 42, rounds a
			' Double 2.5 to 2 by round-half-to-even, and throws on a non-numeric string.
			.nNummer = Convert.ToInt32(m(0))
			.sKennung = Convert.ToString(m(1))
			.sBezeichnung = Convert.ToString(m(2))
			.sVarianteArt = Convert.ToString(m(3))
			.nVarianteFeldNr = Convert.ToInt32(m(4))
			.nGesetzesVorlage = Convert.ToInt32(m(5))
			' The last two slots are copied as Object without conversion, so Nothing stays
			' Nothing.
			.nNachrichtenGruppenTyp = m(6)
			.lVersandEinheitsTypNr = m(7)
		End With
		
	End Function
	
	''' <summary>
	''' Writes every Record field except nNummer. The Integer fields are boxed into the Object
	''' parameters, so a default Record sends 0 for them rather than omitting them, while its unset
	''' string and Object fields go as Nothing, the same as omitting.
	''' </summary>
	<ComVisibleAttribute(False)> _
		Public Sub RecordSchreiben(ByVal r As Record) 
		NachrichtenTypSchreiben(r.sKennung,r.sBezeichnung,r.sVarianteArt,r.nVarianteFeldNr,r.nGesetzesVorlage,r.nNachrichtenGruppenTyp,r.lVersandEinheitsTypNr)
	End Sub
					
#Region "COM-Interface INachrichtenTyp (verzögert)"
	
	''' <summary>
	''' Private explicit implementations of INachrichtenTyp, each forwarding to the public member of
	''' the same name, so COM clients, who see only this interface, and .NET callers run identical
	''' code. A new interface member needs a forwarder here unless the public member declares
	''' Implements itself.
	''' </summary>
	Private Function [INachrichtenTyp_Export](Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenTyp.Export
		[INachrichtenTyp_Export] = Export(isStruktur)
	End Function
	
	Private Sub [INachrichtenTyp_Import](ByVal vVorgabe As Object,Optional ByVal vDummy As Object = Nothing) Implements INachrichtenTyp.Import
		Call Import(vVorgabe,vDummy)
	End Sub
	
	Private Function [INachrichtenTyp_ObjektLeseFelder]() As Object Implements INachrichtenTyp.ObjektLeseFelder
		[INachrichtenTyp_ObjektLeseFelder] = ObjektLeseFelder()
	End Function
	
	Private Function [INachrichtenTyp_ObjektSchreibFelder]() As Object Implements INachrichtenTyp.ObjektSchreibFelder
		[INachrichtenTyp_ObjektSchreibFelder] = ObjektSchreibFelder()
	End Function
	
	Private Function [INachrichtenTyp_ObjektIdentifikationsFelder]() As Object Implements INachrichtenTyp.ObjektIdentifikationsFelder
		[INachrichtenTyp_ObjektIdentifikationsFelder] = ObjektIdentifikationsFelder()
	End Function
	
	''' <summary>
	''' Read-only forwarders return the public property's value and add no logic.
	''' </summary>
	Private ReadOnly Property [INachrichtenTyp_Nummer]() As Integer Implements INachrichtenTyp.Nummer
		Get
			[INachrichtenTyp_Nummer] = Nummer
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_ZeitHinzugefügt]() As String Implements INachrichtenTyp.ZeitHinzugefügt
		Get
			[INachrichtenTyp_ZeitHinzugefügt] = ZeitHinzugefügt
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_BenutzerHinzugefügt]() As String Implements INachrichtenTyp.BenutzerHinzugefügt
		Get
			[INachrichtenTyp_BenutzerHinzugefügt] = BenutzerHinzugefügt
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_ZeitModifiziert]() As String Implements INachrichtenTyp.ZeitModifiziert
		Get
			[INachrichtenTyp_ZeitModifiziert] = ZeitModifiziert
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_BenutzerModifiziert]() As String Implements INachrichtenTyp.BenutzerModifiziert
		Get
			[INachrichtenTyp_BenutzerModifiziert] = BenutzerModifiziert
		End Get
	End Property
	
	Private Property [INachrichtenTyp_Kennung]() As String Implements INachrichtenTyp.Kennung
		Get
			[INachrichtenTyp_Kennung] = Kennung
		End Get
		Set(ByVal Value As String)
			Kennung = Value
		End Set
	End Property
	
	Private Property [INachrichtenTyp_Bezeichnung]() As String Implements INachrichtenTyp.Bezeichnung
		Get
			[INachrichtenTyp_Bezeichnung] = Bezeichnung
		End Get
		Set(ByVal Value As String)
			Bezeichnung = Value
		End Set
	End Property
	
	Private Property [INachrichtenTyp_VarianteArt]() As String Implements INachrichtenTyp.VarianteArt
		Get
			[INachrichtenTyp_VarianteArt] = VarianteArt
		End Get
		Set(ByVal Value As String)
			VarianteArt = Value
		End Set
	End Property
	
	Private Property [INachrichtenTyp_GesetzesVorlage]() As Integer Implements INachrichtenTyp.GesetzesVorlage
		Get
			' The square brackets only escape the identifier; they do not change which member is
			' called.
			[INachrichtenTyp_GesetzesVorlage] = [GesetzesVorlage]
		End Get
		Set(ByVal Value As Integer)
			[GesetzesVorlage] = Value
		End Set
	End Property
	
	Private Property [INachrichtenTyp_VarianteFeldNr]() As Integer Implements INachrichtenTyp.VarianteFeldNr
		Get
			[INachrichtenTyp_VarianteFeldNr] = VarianteFeldNr
		End Get
		Set(ByVal Value As Integer)
			VarianteFeldNr = Value
		End Set
	End Property
	
	''' <summary>
	''' The index is forwarded unchanged as Int16, so COM callers reach the same get_/put_ calls as
	''' the default property.
	''' </summary>
	Private Property [INachrichtenTyp_VersandEinheitsTyp](ByVal nIndex As Int16) As Integer Implements INachrichtenTyp.VersandEinheitsTyp
		Get
			[INachrichtenTyp_VersandEinheitsTyp] = [VersandEinheitsTyp](nIndex)
		End Get
		Set(ByVal Value As Integer)
			[VersandEinheitsTyp](nIndex) = Value
		End Set
	End Property
	
	''' <summary>
	''' Setter forwarder written first, like the public property; the order of accessors has no
	''' effect.
	''' </summary>
	Private Property [INachrichtenTyp_NachrichtenGruppenTyp](ByVal nIndex As Int16) As Integer Implements INachrichtenTyp.NachrichtenGruppenTyp
		Set(ByVal Value As Integer)
			[NachrichtenGruppenTyp](nIndex) = Value
		End Set
		Get
			[INachrichtenTyp_NachrichtenGruppenTyp] = [NachrichtenGruppenTyp](nIndex)
		End Get
	End Property
	
	''' <summary>
	''' Forwards sFeldName in both accessors, keeping the by-name access identical for COM callers.
	''' </summary>
	Private Property [INachrichtenTyp_Feld](ByVal sFeldName As String) As Object Implements INachrichtenTyp.Feld
		Get
			[INachrichtenTyp_Feld] = Feld(sFeldName)
		End Get
		Set(ByVal Value As Object)
			Feld(sFeldName) = Value
		End Set
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_ObjektKennung]() As Object Implements INachrichtenTyp.ObjektKennung
		Get
			[INachrichtenTyp_ObjektKennung] = ObjektKennung()
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_ObjektEintrag]() As String Implements INachrichtenTyp.ObjektEintrag
		Get
			[INachrichtenTyp_ObjektEintrag] = ObjektEintrag
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_ObjektKriterien]() As Object Implements INachrichtenTyp.ObjektKriterien
		Get
			[INachrichtenTyp_ObjektKriterien] = ObjektKriterien
		End Get
	End Property
	
	Private Function [INachrichtenTyp_RecordSetAusgabe](Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenTyp.RecordSetAusgabe
		[INachrichtenTyp_RecordSetAusgabe] = RecordSetAusgabe(sFelder)
	End Function
	
	Private Sub [INachrichtenTyp_OpenObject](ByVal sSessionId As String) Implements INachrichtenTyp.OpenObject
		Call OpenObject(sSessionId)
	End Sub
	
	Private Sub [INachrichtenTyp_CloseObject]() Implements INachrichtenTyp.CloseObject
		Call CloseObject()
	End Sub
	
	''' <summary>
	''' Forwards all three optional values, so an argument omitted by a COM caller reaches the
	''' public method as Nothing.
	''' </summary>
	Private Sub [INachrichtenTyp_OpenRecordSet](Optional ByVal sWhere As Object = Nothing,Optional ByVal sSortedBy As Object = Nothing, _
			Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenTyp.OpenRecordSet
		Call OpenRecordSet(sWhere,sSortedBy,bNoReadFirst)
	End Sub
	
	Private Sub [INachrichtenTyp_CloseRecordSet]() Implements INachrichtenTyp.CloseRecordSet
		Call CloseRecordSet()
	End Sub
	
	Private Function [INachrichtenTyp_ObjektLeseFelderAnzahl]() As Integer Implements INachrichtenTyp.ObjektLeseFelderAnzahl
		[INachrichtenTyp_ObjektLeseFelderAnzahl] = ObjektLeseFelderAnzahl()
	End Function
	
	Private Function [INachrichtenTyp_ObjektSchreibFelderAnzahl]() As Integer Implements INachrichtenTyp.ObjektSchreibFelderAnzahl
		[INachrichtenTyp_ObjektSchreibFelderAnzahl] = ObjektSchreibFelderAnzahl()
	End Function
	
	''' <summary>
	''' Both accessors pass sFelder through to the public RecordSet property.
	''' </summary>
	Private Property [INachrichtenTyp_RecordSet](ByVal sFelder As Object) As Object Implements INachrichtenTyp.RecordSet
		Set(ByVal Value As Object)
			RecordSet(sFelder) = Value
		End Set
		Get
			[INachrichtenTyp_RecordSet] = RecordSet(sFelder)
		End Get
	End Property
	
	Private Function [INachrichtenTyp_Objekt](Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenTyp.Objekt
		[INachrichtenTyp_Objekt] = Objekt(sFelder)
	End Function
	
	Private ReadOnly Property [INachrichtenTyp_Liste]() As Object Implements INachrichtenTyp.Liste
		Get
			[INachrichtenTyp_Liste] = Liste
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef here too, so a value the helper writes back reaches the COM caller's variable.
	''' </summary>
	Private Function [INachrichtenTyp_FeldLesen](ByRef Feld As String,ByVal Where As String) As Object Implements INachrichtenTyp.FeldLesen
		[INachrichtenTyp_FeldLesen] = FeldLesen(Feld,Where)
	End Function
	
	Private Function [INachrichtenTyp_FelderLesen](ByVal Felder As Object,ByVal Where As String) As Object Implements INachrichtenTyp.FelderLesen
		[INachrichtenTyp_FelderLesen] = FelderLesen(Felder,Where)
	End Function
	
	Private Function [INachrichtenTyp_RecordSetLesen](ByVal Felder As Object,ByVal Where As String) As Object Implements INachrichtenTyp.RecordSetLesen
		[INachrichtenTyp_RecordSetLesen] = RecordSetLesen(Felder,Where)
	End Function
	
	Private Property [INachrichtenTyp_AbsolutePosition]() As Integer Implements INachrichtenTyp.AbsolutePosition
		Get
			[INachrichtenTyp_AbsolutePosition] = AbsolutePosition
		End Get
		Set(ByVal Value As Integer)
			AbsolutePosition = Value
		End Set
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_BOF]() As Boolean Implements INachrichtenTyp.BOF
		Get
			[INachrichtenTyp_BOF] = BOF
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_Count]() As Integer Implements INachrichtenTyp.Count
		Get
			[INachrichtenTyp_Count] = Count
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_EOF]() As Boolean Implements INachrichtenTyp.EOF
		Get
			[INachrichtenTyp_EOF] = EOF
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_LockEdits]() As Boolean Implements INachrichtenTyp.LockEdits
		Get
			[INachrichtenTyp_LockEdits] = LockEdits
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_NameEnvironment]() As String Implements INachrichtenTyp.NameEnvironment
		Get
			[INachrichtenTyp_NameEnvironment] = NameEnvironment
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_NameConnection]() As String Implements INachrichtenTyp.NameConnection
		Get
			[INachrichtenTyp_NameConnection] = NameConnection
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_NameRecordSet]() As String Implements INachrichtenTyp.NameRecordSet
		Get
			[INachrichtenTyp_NameRecordSet] = NameRecordSet
		End Get
	End Property
	
	Private Property [INachrichtenTyp_PercentPosition]() As Single Implements INachrichtenTyp.PercentPosition
		Get
			[INachrichtenTyp_PercentPosition] = PercentPosition
		End Get
		Set(ByVal Value As Single)
			PercentPosition = Value
		End Set
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_Restartable]() As Boolean Implements INachrichtenTyp.Restartable
		Get
			[INachrichtenTyp_Restartable] = Restartable
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_RowCount]() As Integer Implements INachrichtenTyp.RowCount
		Get
			[INachrichtenTyp_RowCount] = RowCount
		End Get
	End Property
	
	Private ReadOnly Property [INachrichtenTyp_Updatable]() As Integer Implements INachrichtenTyp.Updatable
		Get
			[INachrichtenTyp_Updatable] = Updatable
		End Get
	End Property
	
	Private Function [INachrichtenTyp_NummerZiehen]() As Integer Implements INachrichtenTyp.NummerZiehen
		[INachrichtenTyp_NummerZiehen] = NummerZiehen()
	End Function
	
	Private Sub [INachrichtenTyp_Edit]() Implements INachrichtenTyp.Edit
		Call Edit()
	End Sub
	
	Private Sub [INachrichtenTyp_AddNew](Optional ByVal nNummer As Object = Nothing) Implements INachrichtenTyp.AddNew
		Call AddNew(nNummer)
	End Sub
	
	Private Sub [INachrichtenTyp_Update]() Implements INachrichtenTyp.Update
		Call Update()
	End Sub
	
	Private Sub [INachrichtenTyp_Delete]() Implements INachrichtenTyp.Delete
		Call Delete()
	End Sub
	
	''' <summary>
	''' nZeilen and KennungLesen pass through unchanged to the public Move.
	''' </summary>
	Private Sub [INachrichtenTyp_Move](ByVal nZeilen As Integer,Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTyp.Move
		Call Move(nZeilen,KennungLesen)
	End Sub
	
	Private Sub [INachrichtenTyp_MoveFirst](Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTyp.MoveFirst
		Call MoveFirst(KennungLesen)
	End Sub
	
	Private Sub [INachrichtenTyp_MoveLast](Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTyp.MoveLast
		Call MoveLast(KennungLesen)
	End Sub
	
	Private Sub [INachrichtenTyp_MoveNext](Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTyp.MoveNext
		Call MoveNext(KennungLesen)
	End Sub
	
	Private Sub [INachrichtenTyp_MovePrevious](Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTyp.MovePrevious
		Call MovePrevious(KennungLesen)
	End Sub
	
	Private Sub [INachrichtenTyp_Requery](ByVal nZeilen As Integer) Implements INachrichtenTyp.Requery
		Call Requery(nZeilen)
	End Sub
	
	''' <summary>
	''' Routes to the overriding StringRef, which in turn defers to PCSObject.
	''' </summary>
	Private Property [INachrichtenTyp_StringRef]() As String Implements INachrichtenTyp.StringRef
		Get
			[INachrichtenTyp_StringRef] = StringRef
		End Get
		Set(ByVal Value As String)
			StringRef = Value
		End Set
	End Property
	
	''' <summary>
	''' Same chain as StringRef: interface, then override, then the base class.
	''' </summary>
	Private Property [INachrichtenTyp_NoDestroy]() As Boolean Implements INachrichtenTyp.NoDestroy
		Get
			[INachrichtenTyp_NoDestroy] = NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			NoDestroy = Value
		End Set
	End Property
	
#End Region 
	
End Class
