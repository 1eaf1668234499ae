Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of TrustCenter; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("C81E6CCC-512F-5363-920B-A7EE120EA3E3")>
Public Interface ITrustCenter
	
	''' <summary>
	''' Declares the early-bound COM view of a component whose record fields are listed in
	''' TrustCenterLesen. It offers whole-record read and write calls, Default per-field access,
	''' three argument-light calls, a call taking file contents as an array, and a cursor-style
	''' record set. The shared members follow IService's pattern, but this interface has no BOF,
	''' Count or the other IService cursor-state properties, and no field-count functions. Being
	''' dual, it is bound by vtable order for early calls and by DispId for late ones, and
	''' read-write properties again skip the next DispId.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every parameter is ByRef and made optional through the Optional and DefaultParameterValue
	''' attributes rather than the Optional keyword. For VB callers the effect is the same: omitted
	''' arguments default to Nothing, and supplied variables can receive values from the component.
	''' Zertifikat and Bindungen sit between Daueraufträge and ResponderLogin.
	''' </summary>
	<DispId(1610743813)>
	Sub TrustCenterLesen(<Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Kennung As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Name As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Straße As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef PLZ As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Ort As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Telefon As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Hinweis As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnsprechPartner As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnsprechpartnerDirektruf As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnsprechpartnerTelefon As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnsprechpartnerFax As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnsprechpartnerVertreter As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AnzahlKontakte As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ZeitberechnungFehler As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef FehlerService As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef SecurityTyp As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef AktivesAbholen As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Daueraufträge As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Zertifikat As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Bindungen As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ResponderLogin As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ZertifikatZeichencode As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ZertifikatSatzendeKennung As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef HinweisText As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef EmailSchluesselantrag As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Kommunikation As Object)
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ZeitHinzugefügt As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef BenutzerHinzugefügt As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef ZeitModifiziert As Object, <Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef BenutzerModifiziert As Object)
	''' <summary>
	''' Only Nummer is ByRef, so the component can return a number through it while all other values
	''' go in by value. This list has no Zertifikat or Bindungen, so from ResponderLogin onward each
	''' positional argument sits two places earlier than in TrustCenterLesen. Use named arguments
	''' when moving calls between the two.
	''' </summary>
	<DispId(1610743815)>
	Sub TrustCenterSchreiben(<Runtime.InteropServices.Optional(), Runtime.InteropServices.DefaultParameterValue(CObj(Nothing))> <MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Telefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlKontakte As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ZeitberechnungFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FehlerService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SecurityTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AktivesAbholen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Daueraufträge As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ResponderLogin As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ZertifikatZeichencode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ZertifikatSatzendeKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal EmailSchluesselantrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kommunikation As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is the Default property here, so obj(name) reads or assigns a field without naming
	''' Feld. The key is a BSTR and the value is a VARIANT. It takes two DispIds, so ObjektKennung
	''' follows at 1610743819.
	''' </summary>
	<DispId(1610743817)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' SchlüsselSofortAbholen and KommunikationsPartnerSchlüsselSofortAbholen take no arguments,
	''' while IKSchlüsselSofortAbholen needs sIK as a required BSTR.
	''' </summary>
	<DispId(1610743823)>
	Sub SchlüsselSofortAbholen()
	<DispId(1610743824)>
	Sub KommunikationsPartnerSchlüsselSofortAbholen()
	<DispId(1610743825)>
	Sub IKSchlüsselSofortAbholen(<MarshalAs(UnmanagedType.BStr)> ByVal sIK As String)
	''' <summary>
	''' vDateiInhalt is a System.Array passed ByRef, so the component may replace the caller's
	''' array. Unlike the other parameters it has no MarshalAs attribute.
	''' </summary>
	<DispId(1610743826)>
	Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array)
	<DispId(1610743827)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743828)>
	Sub CloseObject()
	''' <summary>
	''' sWhere, sSortedBy and bNoReadFirst are optional VARIANTs and are passed as Nothing when left
	''' out.
	''' </summary>
	<DispId(1610743829)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743830)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet is read-write and indexed by a VARIANT sFelder, so Objekt follows at 1610743833.
	''' </summary>
	<DispId(1610743831)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a String, so a variable passed here can be changed by the component.
	''' Where is passed by value.
	''' </summary>
	<DispId(1610743835)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes two DispIds, which is why EOF follows at
	''' 1610743840; this interface has no BOF.
	''' </summary>
	<DispId(1610743838)>
	Property AbsolutePosition As Integer
	<DispId(1610743840)>
	ReadOnly Property EOF As Boolean
	''' <summary>
	''' RowCount is the only row-count member here; there is no Count property as in IService.
	''' </summary>
	<DispId(1610743841)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743842)>
	Function NummerZiehen() As Integer
	<DispId(1610743843)>
	Sub Edit()
	<DispId(1610743844)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743845)>
	Sub Update()
	''' <summary>
	''' Delete takes an optional number here, unlike the argument-free Delete in IService, so the
	''' same call text does not fit both interfaces.
	''' </summary>
	<DispId(1610743846)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is a required Integer. KennungLesen is optional here and in the four Move variants
	''' that follow.
	''' </summary>
	<DispId(1610743847)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743849)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743850)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743851)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery requires nZeilen as an Integer.
	''' </summary>
	<DispId(1610743852)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy are read-write and hold the last vtable slots, each taking two
	''' DispIds.
	''' </summary>
	<DispId(1610743853)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	Property NoDestroy As Boolean
	
End Interface
