Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Nachricht; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("D62D130E-6904-56AE-8C46-971A9E3BDA8E")>
Public Interface INachricht
	
	''' <summary>
	''' Declares the dual COM interface of Nachricht, bound by vtable order and DispId like the
	''' other interfaces. Alongside the shared Export, Import and record-set members, it reads and
	''' writes many fields in one call through NachrichtLesen and NachrichtSchreiben. It also has
	''' calls that pass containers and tables as ByRef VARIANTs, lookups of bound messages by
	''' number, and updates of single fields by message number. Its record-set block is smaller than
	''' IModul's: the position properties are only AbsolutePosition, EOF and RowCount. Delete
	''' accepts an optional Nummer, and RecordSet's sFelder is Optional.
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
	''' DatenKontainer takes no arguments and returns a VARIANT.
	''' </summary>
	<DispId(1610743813)>
	Function DatenKontainer() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All 35 parameters are Optional ByRef VARIANTs; pass only the variables to be filled, and
	''' name them, because positions do not line up with NachrichtSchreiben. NachrichtenKennung,
	''' KrankenhausNr, Berechtigung and KrankenkasseNr appear only here. As a result, the fifteenth
	''' positional argument is NachrichtenKennung here but Segmente in NachrichtSchreiben.
	''' </summary>
	<DispId(1610743814)>
	Sub NachrichtLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtenTypVariante As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Empfänger As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef FallNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef FallNrKK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Eingelesen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Geprüft As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Manipuliert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ausgegeben As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Gedruckt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef TestNachricht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Herkunft As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtenKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Segmente As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef VersandEinheiten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Bindungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GebundenAn As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Berechtigung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkasseNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef LevelQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Quittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Fehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BearbeitungsStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Benutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef FallNrBST As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AblagePfad As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SystemHinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtVersandAbwarten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef OriginalText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Verteilung As Object = Nothing)
	''' <summary>
	''' Nummer is the only ByRef parameter, so it is the one value the server can hand back. The
	''' other 30 are ByVal, and each one omitted arrives as an empty VARIANT.
	''' </summary>
	<DispId(1610743815)>
	Sub NachrichtSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtenTypVariante As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Empfänger As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FallNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FallNrKK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Eingelesen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Geprüft As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Manipuliert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Ausgegeben As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Gedruckt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal TestNachricht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Herkunft As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Segmente As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal VersandEinheiten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Bindungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal GebundenAn As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal LevelQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Quittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Fehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorsystem As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BearbeitungsStatus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Benutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FallNrBST As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AblagePfad As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SystemHinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtVersandAbwarten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal OriginalText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Verteilung As Object = Nothing)
	''' <summary>
	''' Nummer is the only typed field property on this interface; every other field is reached
	''' through Feld, NachrichtLesen, NachrichtSchreiben, FeldUpdaten or FelderUpdaten.
	''' </summary>
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is not the default member, so call .Feld(name) explicitly. Being read-write, it takes
	''' two DispIds, and ObjektKennung follows at 1610743819.
	''' </summary>
	<DispId(1610743817)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vNachrichtTab is passed ByVal here but ByRef to Vorprüfung, so only Vorprüfung can replace
	''' the caller's table.
	''' </summary>
	<DispId(1610743823)>
	Function FehlerVorhanden(<MarshalAs(UnmanagedType.Struct)> ByVal vNachrichtTab As Object) As Boolean
	<DispId(1610743824)>
	Function FehlerAnzeigeAufbereiten(<MarshalAs(UnmanagedType.Struct)> ByVal vFehlerSegment As Object) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Both type names cross as BSTRs and bFehlerVorhanden as a VARIANT_BOOL.
	''' </summary>
	<DispId(1610743825)>
	Function DruckVerfahrenEinleiten(<MarshalAs(UnmanagedType.BStr)> ByVal sDateiTyp As String, <MarshalAs(UnmanagedType.BStr)> ByVal sNachrichtTyp As String, ByVal bFehlerVorhanden As Boolean) As Boolean
	''' <summary>
	''' All four arguments are ByRef, including the typed Boolean bPolyFehler, so the server may
	''' change any of them. Pass variables rather than expressions, because an expression gives the
	''' server a temporary and any change to it is lost.
	''' </summary>
	<DispId(1610743826)>
	Function Vorprüfung(<MarshalAs(UnmanagedType.Struct)> ByRef vDatenKontainer As Object, <MarshalAs(UnmanagedType.Struct)> ByRef vNachrichtTab As Object, <MarshalAs(UnmanagedType.Struct)> ByRef vFehlerTab As Object, ByRef bPolyFehler As Boolean) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Both containers are ByRef, and lRückmeldungFachverfahrenKH is Optional ByRef; if it is
	''' omitted, a temporary receives anything the server writes.
	''' </summary>
	<DispId(1610743827)>
	Sub Fachverfahren(<MarshalAs(UnmanagedType.Struct)> ByRef vDatenKontainer As Object, <MarshalAs(UnmanagedType.Struct)> ByRef vSegmente As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lRückmeldungFachverfahrenKH As Object = Nothing)
	''' <summary>
	''' lNummer is a 32-bit Integer passed ByVal, and sInListeNummern is Optional ByRef, so a value
	''' can come back through it in addition to the function result.
	''' </summary>
	<DispId(1610743828)>
	Function NachrichtenBindungenAnzeigen(ByVal lNummer As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sInListeNummern As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This has the same parameter shape as NachrichtenBindungenAnzeigen plus sNTVKennung, which is
	''' ByVal and so input only.
	''' </summary>
	<DispId(1610743829)>
	Function NachrichtenGebundenAnAnzeigen(ByVal lNummer As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sInListeNummern As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sNTVKennung As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function ÜbersichtsListe(<MarshalAs(UnmanagedType.Struct)> ByVal vNachrichten As Object, <MarshalAs(UnmanagedType.Struct)> ByVal vFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' StatusGebundeneNachricht and NummerGebundeneNachricht take the same parameters, and both
	''' return a BSTR. The value from NummerGebundeneNachricht is a String, not an Integer, and must
	''' be converted before any numeric comparison.
	''' </summary>
	<DispId(1610743831)>
	Function StatusGebundeneNachricht(ByVal Nachr As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GebundeneNachricht As Object = Nothing) As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743832)>
	Function NummerGebundeneNachricht(ByVal Nachr As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByRef GebundeneNachricht As Object = Nothing) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' GV is a 32-bit Integer, and AbrechnungsCode is a ByRef BSTR that the server may rewrite.
	''' IKKH and IKKK are required VARIANTs; in positional calls, the optional IKLE and vKKGausFall
	''' come after ArtDerDatenlieferung.
	''' </summary>
	<DispId(1610743833)>
	Function Routing(ByVal GV As Integer, <MarshalAs(UnmanagedType.BStr)> ByRef AbrechnungsCode As String, <MarshalAs(UnmanagedType.Struct)> ByVal IKKH As Object, <MarshalAs(UnmanagedType.Struct)> ByVal IKKK As Object, <MarshalAs(UnmanagedType.BStr)> ByVal ArtDerDatenlieferung As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IKLE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vKKGausFall As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743835)>
	Sub CloseObject()
	<DispId(1610743836)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743837)>
	Sub CloseRecordSet()
	''' <summary>
	''' sFelder is Optional here, so RecordSet can be read without an argument, which
	''' ILeistungserbringer302 and IModul do not allow.
	''' </summary>
	<DispId(1610743838)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes DispIds 1610743845 and 1610743846. The read-only
	''' EOF and RowCount follow it, and they are the only other position properties this interface
	''' declares.
	''' </summary>
	<DispId(1610743845)>
	Property AbsolutePosition As Integer
	<DispId(1610743847)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743848)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743849)>
	Function NummerZiehen() As Integer
	<DispId(1610743850)>
	Sub Edit()
	<DispId(1610743851)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743852)>
	Sub Update()
	''' <summary>
	''' Delete takes an optional Nummer VARIANT, unlike the parameterless Delete of IModul and
	''' ILeistungserbringer302; if omitted, it arrives empty.
	''' </summary>
	<DispId(1610743853)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743854)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743855)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743856)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743857)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743858)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743859)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' FeldUpdaten names a message by its 32-bit number and gives one field name with one VARIANT
	''' value. FelderUpdaten takes the same number with a single VARIANT, vFelderWerte, in place of
	''' the name and the value.
	''' </summary>
	<DispId(1610743860)>
	Sub FeldUpdaten(ByVal lNachricht As Integer, <MarshalAs(UnmanagedType.BStr)> ByVal sFeld As String, <MarshalAs(UnmanagedType.Struct)> ByVal vWert As Object)
	<DispId(1610743861)>
	Sub FelderUpdaten(ByVal lNachricht As Integer, <MarshalAs(UnmanagedType.Struct)> ByVal vFelderWerte As Object)
	''' <summary>
	''' StringRef and NoDestroy are read-write and take DispIds 1610743862 and 1610743864, keeping
	''' the two-step gap of writable properties.
	''' </summary>
	<DispId(1610743862)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743864)>
	Property NoDestroy As Boolean
	
End Interface
