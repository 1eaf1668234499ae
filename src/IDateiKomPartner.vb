' Declares, for .NET callers, a COM interface implemented by an external component, so that its
' members can be called through an interop wrapper. Nearly all arguments and results cross the
' boundary as VARIANTs (Object marshaled as UnmanagedType.Struct) or BSTRs, so the declarations
' fix little about the runtime types exchanged. Only parameters marked In, Out and ByRef let the
' component write back into the caller's variables. DispIds rise with declaration order and skip
' one value after Feld, RecordSet, AbsolutePosition and StringRef.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with this Guid binds the interface to the component's existing interface identity, so
''' the Guid must stay as it is. With no InterfaceType attribute the interface is treated as dual.
''' Declaration order then defines the vtable slots, and each DispId must match the component's own.
''' Inserting, removing or reordering members, or changing a DispId, would send early-bound calls to
''' the wrong slot or late-bound calls to the wrong member.
''' </summary>
<ComImport(), _
 Guid("9ADD957D-509C-58D4-A1FE-69F1F0E2576C")> _
Public Interface IDateiKomPartner

#Region "Funktionen"

    ''' <summary>
    ''' isStruktur is optional. When it is omitted, Nothing is passed and marshals as an empty
    ''' VARIANT. The result is a VARIANT whose concrete type the caller must test at runtime.
    ''' </summary>
    <DispId(1610743808)> Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The three functions ending in Felder take no arguments and return one VARIANT each. The
    ''' declaration does not fix an element type, so callers must inspect what comes back.
    ''' </summary>
    <DispId(1610743809)> Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743810)> Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743811)> Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' All 54 parameters are optional In/Out VARIANTs passed ByRef, so the caller supplies only the
    ''' variables it wants filled. Positional order differs from
    ''' DateiKommunikationsPartnerSchreiben, because Protokoll, Bindungen and FehlerNachrichten
    ''' appear only here, after TestDaten. For example, GesetzesVorlage is argument 37 here but 34
    ''' in the write call. Named arguments avoid mixing the two orders up.
    ''' </summary>
    <DispId(1610743812)> Sub DateiKommunikationsPartnerLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Richtung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Name As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Verzeichnis As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EigentümerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AbsenderIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EmpfängerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PhysikalischerEmpfängerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef StatusVerarbeitung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Bereitstellung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜbertragungBeginn As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜbertragungEnde As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EinspielungBeginn As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EinspielungEnde As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PrüfungBeginn As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PrüfungEnde As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlNachrichten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlNachrichtenOk As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlNachrichtenFehler As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlZeilenDefekt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiGrößeNutzdaten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiGrößeSendedaten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VerfahrensKennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Transfernummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef SecurityTyp As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Kompression As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Verschlüsselung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ElektronischeUnterschrift As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerNummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerText As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlVersuche As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiReferenzNr As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef TestDaten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Protokoll As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Bindungen As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerNachrichten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GesetzesVorlage As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VersandEinheitsTyp As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PhysischerDateiName As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GesamtAufstellungGedruckt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BegleitZettelGedruckt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EtikettenGedruckt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VerfahrenNr As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef SicherungsVerzeichnis As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PapierAnnahmestelle As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AuftragsDatei As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Unterschreiber As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Verschlüssler As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef TimeOut As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VerzeichnisAblage As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef CheckSumme As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiModus As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef D2DEventId As Object = Nothing)
    ''' <summary>
    ''' Takes 51 optional parameters. Only Nummer is ByRef In/Out; every other parameter is passed
    ''' ByVal In, so Nummer is the only value the component can hand back to the caller. Omitted
    ''' arguments arrive as empty VARIANTs.
    ''' </summary>
    <DispId(1610743813)> Sub DateiKommunikationsPartnerSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Richtung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Verzeichnis As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal EigentümerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AbsenderIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal EmpfängerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal PhysikalischerEmpfängerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal StatusVerarbeitung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Bereitstellung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal ÜbertragungBeginn As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal ÜbertragungEnde As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal EinspielungBeginn As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal EinspielungEnde As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal PrüfungBeginn As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal PrüfungEnde As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlNachrichten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlNachrichtenOk As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlNachrichtenFehler As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlZeilenDefekt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiGrößeNutzdaten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiGrößeSendedaten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal VerfahrensKennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Transfernummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal SecurityTyp As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Kompression As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Verschlüsselung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal ElektronischeUnterschrift As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal FehlerNummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal FehlerText As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AnzahlVersuche As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiReferenzNr As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal TestDaten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal GesetzesVorlage As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal VersandEinheitsTyp As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal PhysischerDateiName As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal GesamtAufstellungGedruckt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal BegleitZettelGedruckt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal EtikettenGedruckt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal VerfahrenNr As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal SicherungsVerzeichnis As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal PapierAnnahmestelle As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AuftragsDatei As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Unterschreiber As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Verschlüssler As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal TimeOut As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal VerzeichnisAblage As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal CheckSumme As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiModus As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal D2DEventId As Object = Nothing)

#End Region

#Region "Eigenschaften"
    ''' <summary>
    ''' Read-only 32-bit Integer, which maps to a COM long.
    ''' </summary>
    <DispId(1610743814)> ReadOnly Property Nummer As Integer
    ''' <summary>
    ''' As the Default property with one String parameter, Feld lets VB callers write obj("Name") to
    ''' get or set a field. The field name goes over as a BSTR and the value as a VARIANT. It is
    ''' read-write, so the next DispId skips 1610743816.
    ''' </summary>
    <DispId(1610743815)> Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only. ObjektEintrag alone is typed
    ''' as a BSTR string; the other two come back as VARIANTs.
    ''' </summary>
    <DispId(1610743817)> ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743818)> ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743819)> ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' sFelder is optional. If it is omitted, an empty VARIANT is sent.
    ''' </summary>
    <DispId(1610743820)> Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Takes no arguments and returns nothing, so a failure can only surface as a COM exception
    ''' raised from the call.
    ''' </summary>
    <DispId(1610743821)> Sub ErneutesEntschlüsseln()
    <DispId(1610743822)> Sub ErneutesEinlesen(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sBenutzerKennungProtokoll As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sBenutzerKennungDokumentation As Object = Nothing)
    ''' <summary>
    ''' Of the four calls beginning with Erneutes, only this one passes its user identifier ByRef
    ''' In/Out, so the caller's variable can come back changed.
    ''' </summary>
    <DispId(1610743823)> Sub ErneutesVorprüfen(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNachrichtenZurücksetzen As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerKennung As Object = Nothing)
    <DispId(1610743824)> Sub ErneutesVersenden(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sBenutzerKennung As Object = Nothing)
    ''' <summary>
    ''' Both ...NeuErmitteln functions return a 32-bit Integer directly rather than a VARIANT.
    ''' </summary>
    <DispId(1610743825)> Function DateiTransfernummerNeuErmitteln() As Integer
    <DispId(1610743826)> Function DateiReferenznummerNeuErmitteln() As Integer
    ''' <summary>
    ''' The session id is required and goes over as a BSTR. Unlike most members here, this parameter
    ''' has no optional VARIANT default.
    ''' </summary>
    <DispId(1610743827)> Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    <DispId(1610743828)> Sub CloseObject()
    ''' <summary>
    ''' All three arguments are optional VARIANTs. Any that are omitted reach the component as empty
    ''' VARIANTs.
    ''' </summary>
    <DispId(1610743829)> Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(1610743830)> Sub CloseRecordSet()
    ''' <summary>
    ''' RecordSet is one indexed read-write property: its get and put share this DispId.
    ''' </summary>
    <DispId(1610743831)> Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' The DispId skips 1610743832 because the RecordSet property above is read-write.
    ''' </summary>
    <DispId(1610743833)> Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743834)> ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Feld is ByRef In/Out, so the component may replace the caller's string; Where is passed
    ''' ByVal. Both are BSTRs and neither is optional.
    ''' </summary>
    <DispId(1610743835)> Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' FelderLesen and RecordSetLesen take the field selection as a VARIANT and a required Where
    ''' BSTR. The result is a VARIANT whose layout the declaration does not fix.
    ''' </summary>
    <DispId(1610743836)> Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743837)> Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Read-write 32-bit Integer. Its get and put take two DispId values, so EOF follows at
    ''' 1610743840.
    ''' </summary>
    <DispId(1610743838)> Property AbsolutePosition As Integer
    ''' <summary>
    ''' Boolean in a COM interface marshals by default as a 2-byte VARIANT_BOOL.
    ''' </summary>
    <DispId(1610743840)> ReadOnly Property EOF As Boolean
    <DispId(1610743841)> ReadOnly Property RowCount As Integer
    <DispId(1610743842)> Function NummerZiehen() As Integer
    <DispId(1610743843)> Sub Edit()
    ''' <summary>
    ''' nNummer is optional; when it is omitted, an empty VARIANT is passed.
    ''' </summary>
    <DispId(1610743844)> Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743845)> Sub Update()
    <DispId(1610743846)> Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
    ''' <summary>
    ''' nZeilen is a plain 32-bit Integer passed ByVal, so it cannot be omitted. KennungLesen is
    ''' optional on Move and on all four Move... calls that follow.
    ''' </summary>
    <DispId(1610743847)> Sub Move(<[In]> ByVal nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743848)> Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743849)> Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743850)> Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743851)> Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    ''' <summary>
    ''' The row count is required and passed ByVal as a 32-bit Integer.
    ''' </summary>
    <DispId(1610743852)> Sub Requery(<[In]> ByVal nZeilen As Integer)
    ''' <summary>
    ''' lDateiNummer goes in ByVal. DateiName (BSTR) and vZusatz302 (VARIANT) are ByRef In/Out, so
    ''' besides the returned VARIANT the component can also write into both caller variables.
    ''' </summary>
    <DispId(1610743853)> Function ZusatzErmitteln(<[In]> ByVal lDateiNummer As Integer, <[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef DateiName As String, <[In], Out, MarshalAs(UnmanagedType.Struct)> ByRef vZusatz302 As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743854)> Function NachrichtenBindungen(<[In]> ByVal lDateiNummer As Integer, <[In], MarshalAs(UnmanagedType.BStr)> ByVal sVET As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DateiImSicherungsVerzeichnisVorhanden and DateiErneutEinspielen take a 32-bit file number
    ''' and return a BSTR instead of a VARIANT.
    ''' </summary>
    <DispId(1610743855)> Function DateiImSicherungsVerzeichnisVorhanden(<[In]> ByVal lDateiNr As Integer) As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743856)> Function DateiErneutEinspielen(<[In]> ByVal lDateiNr As Integer) As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743857)> Function DIRDateienverzeichnis() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' IKIP (BSTR) and lGV (Integer) are both ByRef In/Out. lGV has no MarshalAs and travels as a
    ''' pointer to a 32-bit integer that the component may overwrite.
    ''' </summary>
    <DispId(1610743858)> Function DIRDefekteVerzeichnis(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef IKIP As String, <[In], Out> ByRef lGV As Integer) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743859)> Function DateienVerzeichnisLöschen(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sDateiName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DateiKopf and DateiEnde take the same 32-bit Integer argument by value and return a VARIANT.
    ''' </summary>
    <DispId(1610743860)> Function DateiKopf(<[In]> ByVal lDateiKK As Integer) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743861)> Function DateiEnde(<[In]> ByVal lDateiKK As Integer) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Read-write BSTR property. Its get and put take two DispId values, so NoDestroy follows at
    ''' 1610743864.
    ''' </summary>
    <DispId(1610743862)> Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Read-write Boolean, marshaled as VARIANT_BOOL like EOF.
    ''' </summary>
    <DispId(1610743864)> Property NoDestroy As Boolean
#End Region

End Interface
