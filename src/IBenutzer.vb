Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Benutzer; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("8B5F8A46-4F74-5852-BE78-B6B516D28AA9")>
Public Interface IBenutzer
	
	''' <summary>
	''' The first five members match IBeauftragteStelle in order and in DispId (1610743808 to
	''' 1610743812). From 1610743813 on, the same numbers name different members: here that number
	''' is BenutzerLesen, there it is ModifikationsNachweisLesen. Code that handles both interfaces
	''' must therefore not reuse DispIds or slot positions across them.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required; vDummy defaults to Nothing, so a one-argument call sends an empty
	''' VARIANT as the second argument.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This method takes 52 optional ByRef VARIANTs and can write into each one the caller supplies
	''' as a variable; omitted positions get a temporary, and whatever is written there is lost.
	''' Named arguments such as Kennung:=vKennung avoid counting positions. The order matches
	''' BenutzerSchreiben except that this list has no Kennwort, so from Name onward every position
	''' is one lower here: Name is the 3rd argument here and the 4th there, and StartModul is the
	''' 52nd here and the 53rd there.
	''' </summary>
	<DispId(1610743813)>
	Sub BenutzerLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef TelefonPrivat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Arbeitsplatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Direktruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef TelefonDienst As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Fax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Vertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungBenutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungKrankenhaus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungKrankenkasse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungKatalog As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungTermin As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungNachricht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungVerfahren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungProtokoll As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BerechtigungMandant As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef EMail As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SystemInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DefaultPrinter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef mnuproSOFT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef mnuKKSKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef mnuEdialog As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef mnuSedigate As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef mnuAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ModulZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Etiketten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Etikettdrucker As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Formulardrucker3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Formulardrucker3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Formulardrucker302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DefaultGesetzesvorlage As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzeigeTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜberMeldungenInformieren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ProzessAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef InfoListenAnzeigen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SperrGrund As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef letztesLogin As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzeigeAMD As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerVorsystemZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef VersandQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef MailsPGPVerschlüsseln As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KennwortGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef StartModul As Object = Nothing)
	''' <summary>
	''' These are the same four ByRef VARIANTs as in IBeauftragteStelle, but this method sits at
	''' DispId 1610743814 instead of 1610743813 because BenutzerLesen comes before it.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' Of the 53 optional parameters, only Nummer is ByRef, so it is the one value the
	''' implementation can hand back, and it arrives only if the caller passes a variable. Every
	''' other argument is ByVal, so nothing written to it returns. Omitted arguments arrive as empty
	''' VARIANTs, indistinguishable from an explicit Nothing. A positional call must count Kennwort
	''' as the third argument; for example, setting only Ort means passing it eighth (Nummer,
	''' Kennung, Kennwort, Name, Vorname, Straße, PLZ, Ort) or by name as Ort:=vOrt.
	''' </summary>
	<DispId(1610743815)>
	Sub BenutzerSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennwort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorname As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal TelefonPrivat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Arbeitsplatz As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Direktruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal TelefonDienst As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Fax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Vertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungBenutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungKrankenhaus As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungKrankenkasse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungKatalog As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungTermin As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungNachricht As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungVerfahren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungProtokoll As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BerechtigungMandant As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal EMail As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SystemInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal DefaultPrinter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal mnuproSOFT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal mnuKKSKH As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal mnuEdialog As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal mnuSedigate As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal mnuAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ModulZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Etiketten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Etikettdrucker As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Formulardrucker3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Formulardrucker3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Formulardrucker302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal DefaultGesetzesvorlage As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzeigeTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ÜberMeldungenInformieren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ProzessAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal InfoListenAnzeigen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SperrGrund As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal letztesLogin As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzeigeAMD As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal BenutzerVorsystemZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal VersandQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal MailsPGPVerschlüsseln As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennwortGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal StartModul As Object = Nothing)
	''' <summary>
	''' Nummer is a read-only 32-bit Integer, so Feld's DispId follows it directly without a gap.
	''' </summary>
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is read-write and indexed by a BSTR field name. It is not Default in this interface,
	''' unlike in IDateiAnIP, IDateiGruppenTyp and IDateiInhausPartner, so obj("X") does not reach
	''' it. DispId 1610743818 is skipped after it.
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
	<DispId(1610743823)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743824)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are VARIANTs, so bNoReadFirst is not a typed Boolean: whatever the
	''' caller passes is boxed and forwarded. An omitted bNoReadFirst arrives empty, just like an
	''' omitted sWhere or sSortedBy.
	''' </summary>
	<DispId(1610743825)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743826)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet is a read-write property indexed by sFelder; like Feld, it leaves a DispId gap
	''' (1610743828) behind it.
	''' </summary>
	<DispId(1610743827)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a BSTR, so the implementation can change the caller's string
	''' variable; Where is ByVal, so changes to it stay local.
	''' </summary>
	<DispId(1610743831)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is a read-write Integer; its gap at 1610743835 puts EOF at 1610743836.
	''' </summary>
	<DispId(1610743834)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' EOF crosses as a VARIANT_BOOL, the default for Boolean in a COM interface.
	''' </summary>
	<DispId(1610743836)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743837)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' NummerZiehen returns a plain Integer rather than a VARIANT, so the result needs no unboxing
	''' or conversion by the caller.
	''' </summary>
	<DispId(1610743838)>
	Function NummerZiehen() As Integer
	<DispId(1610743839)>
	Sub Edit()
	''' <summary>
	''' nNummer is optional and boxed as a VARIANT, so an omitted value and an explicit Nothing
	''' reach the implementation the same way.
	''' </summary>
	<DispId(1610743840)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743841)>
	Sub Update()
	<DispId(1610743842)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' Move is the only navigation member here with a required argument, the Integer nZeilen.
	''' MoveFirst, MoveLast, MoveNext and MovePrevious take only the optional KennungLesen.
	''' </summary>
	<DispId(1610743843)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef is a read-write BSTR; the gap after it at 1610743850 puts NoDestroy at 1610743851.
	''' </summary>
	<DispId(1610743849)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' This is the last slot, and its DispId is two lower than in IBeauftragteStelle. The other
	''' members of the two interfaces are the same, but this one adds two (BenutzerLesen,
	''' BenutzerSchreiben) where that one adds four (SchlüsselAbholen through
	''' ZertifikatSchlüsselAusDateiEinlesen).
	''' </summary>
	<DispId(1610743851)>
	Property NoDestroy As Boolean
	
End Interface
