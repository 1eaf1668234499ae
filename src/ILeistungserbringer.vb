' Declares the early-bound COM view of a Leistungserbringer component for .NET callers. It offers
' per-field properties, one bulk read routine and one bulk write routine with an optional argument
' per field, a default Feld indexer that reads or sets a field by name, and recordset-style
' navigation and editing members. Each member carries an explicit DispId. Because the interface is
' ComImport, its declaration order also fixes the vtable slots, so members must not be reordered,
' inserted or removed unless the component's type library matches. Object parameters and results
' travel as VARIANTs, so callers convert them to concrete types themselves.
Imports System.Runtime.InteropServices

''' <summary>
''' The Guid must equal the component's interface IID exactly, or the cast from the COM object
''' fails. TypeIdentifier makes this an embedded interop type that is treated as equivalent to any
''' other declaration with the same GUID.
''' </summary>
<ComImport, Guid("7C4EF453-5C48-5B9A-837F-C344439547EF"), TypeIdentifier>
Public Interface ILeistungserbringer
    '-----------------------------------------------------------------
    ' Allgemeine Funktionen zur Herstellung der Objekt Architektur
    '-----------------------------------------------------------------
    <DispId(1610743808)> Function Export(Optional isStruktur As Object = Nothing) As Object
    ''' <summary>
    ''' Import takes its input by value and returns nothing, so its only effect is on the
    ''' component's own state, which presumably mirrors the structure that Export produces.
    ''' </summary>
    <DispId(1610743809)> Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing)

    '-----------------------------------------------------------------
    ' Objektspezifische Kopfliste
    '-----------------------------------------------------------------
    <DispId(1610743810)> Function ObjektLeseFelder() As Object
    ''' <summary>
    ''' ObjektSchreibFelder has a companion count, ObjektSchreibFelderAnzahl, further down, just as
    ''' ObjektLeseFelder has ObjektLeseFelderAnzahl.
    ''' </summary>
    <DispId(1610743811)> Function ObjektSchreibFelder() As Object
    <DispId(1610743812)> Function ObjektIdentifikationsFelder() As Object

    '-----------------------------------------------------------------
    ' Objektspezifische Leseroutinen, Komfortbereich
    '-----------------------------------------------------------------
    <DispId(1610743813)> Sub LeistungserbringerLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing,
                            Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing,
                            Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef vAnsprechpartner As Object = Nothing,
                            Optional ByRef lKrankenhausNr As Object = Nothing, Optional ByRef vNachrichtenFilter As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing,
                            Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef sAbrechnungsCode105 As Object = Nothing, Optional ByRef sTarifKennzeichen105 As Object = Nothing,
                            Optional ByRef sRechnungsArt105 As Object = Nothing, Optional ByRef vZertifikat As Object = Nothing, Optional ByRef vBindungen As Object = Nothing, Optional ByRef vVerschlüsselung As Object = Nothing,
                            Optional ByRef vLEAbrSchlüssel As Object = Nothing, Optional ByRef dMonatErsteAbrechnung As Object = Nothing, Optional ByRef bIsVerdichtung302 As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben As Object = Nothing,
                            Optional ByRef bAbrechnungsCodeÜberschreiben105 As Object = Nothing,
                            Optional ByRef bAbrechnungsCodeÜberschreiben300 As Object = Nothing, Optional ByRef sUmsatzsteuernummer As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit As Object = Nothing,
                            Optional ByRef vSkontoTabelle As Object = Nothing, Optional ByRef sUmsatzsteuernummer105 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit105 As Object = Nothing, Optional ByRef vSkontoTabelle105 As Object = Nothing,
                            Optional ByRef sUmsatzsteuernummer300 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit300 As Object = Nothing, Optional ByRef vSkontoTabelle300 As Object = Nothing,
                            Optional ByRef sBundesland As Object = Nothing, Optional ByRef sKVBezirk As Object = Nothing, Optional ByRef sAbrechnungsCode300 As Object = Nothing, Optional ByRef sTarifKennzeichen300 As Object = Nothing,
                            Optional ByRef sRechnungsArt300 As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef vAnsprechpartner105 As Object = Nothing,
                            Optional ByRef vAnsprechpartner300 As Object = Nothing, Optional ByRef vAnsprechpartner295 As Object = Nothing, Optional ByRef vSoftware As Object = Nothing, Optional ByRef sVertragsbereich295 As Object = Nothing, Optional ByRef vBank As Object = Nothing,
                            Optional ByRef Gekuendigt As Object = Nothing, Optional ByRef GekuendigtAb As Object = Nothing)

    ''' <summary>
    ''' The four ByRef slots match the read-only properties ZeitHinzugefügt, BenutzerHinzugefügt,
    ''' ZeitModifiziert and BenutzerModifiziert in order, so one call can fill all four of the
    ''' caller's variables.
    ''' </summary>
    <DispId(1610743814)> Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing,
                                    Optional ByRef sBenutzerModifiziert As Object = Nothing)

    '-----------------------------------------------------------------
    ' Objektspezifische Schreiberoutinen, Komfortbereich
    '-----------------------------------------------------------------
    <DispId(1610743815)> Sub LeistungserbringerSchreiben(Optional sIK As Object = Nothing, Optional sName As Object = Nothing, Optional sStraße As Object = Nothing,
                            Optional sPLZ As Object = Nothing, Optional sOrt As Object = Nothing, Optional sTelefon As Object = Nothing,
                            Optional sHinweis As Object = Nothing, Optional vAnsprechpartner As Object = Nothing, Optional lKrankenhausNr As Object = Nothing,
                            Optional vNachrichtenFilter As Object = Nothing, Optional sAbrechnungsCode As Object = Nothing, Optional sTarifKennzeichen As Object = Nothing,
                            Optional sRechnungsArt As Object = Nothing, Optional sAbrechnungsCode105 As Object = Nothing, Optional sTarifKennzeichen105 As Object = Nothing, Optional sRechnungsArt105 As Object = Nothing,
                            Optional vVerschlüsselung As Object = Nothing, Optional vLEAbrSchlüssel As Object = Nothing, Optional dMonatErsteAbrechnung As Object = Nothing, Optional bIsVerdichtung302 As Object = Nothing,
                            Optional bAbrechnungsCodeÜberschreiben As Object = Nothing, Optional bAbrechnungsCodeÜberschreiben105 As Object = Nothing, Optional bAbrechnungsCodeÜberschreiben300 As Object = Nothing,
                            Optional sUmsatzsteuernummer As Object = Nothing, Optional bUmsatzsteuerBefreit As Object = Nothing, Optional vSkontoTabelle As Object = Nothing,
                            Optional sUmsatzsteuernummer105 As Object = Nothing, Optional bUmsatzsteuerBefreit105 As Object = Nothing, Optional vSkontoTabelle105 As Object = Nothing,
                            Optional sUmsatzsteuernummer300 As Object = Nothing, Optional bUmsatzsteuerBefreit300 As Object = Nothing, Optional vSkontoTabelle300 As Object = Nothing,
                            Optional sBundesland As Object = Nothing, Optional sKVBezirk As Object = Nothing,
                            Optional sAbrechnungsCode300 As Object = Nothing, Optional sTarifKennzeichen300 As Object = Nothing, Optional sRechnungsArt300 As Object = Nothing, Optional HinweisText As Object = Nothing, Optional vAnsprechpartner105 As Object = Nothing,
                            Optional vAnsprechpartner300 As Object = Nothing, Optional vAnsprechpartner295 As Object = Nothing, Optional vSoftware As Object = Nothing, Optional sVertragsbereich295 As Object = Nothing, Optional vBank As Object = Nothing,
                            Optional Gekuendigt As Object = Nothing, Optional GekuendigtAb As Object = Nothing)

    '-----------------------------------------------------------------
    ' Objekt-Eigenschaften [Zugriffsmethoden]
    '-----------------------------------------------------------------
    <DispId(1610743816)> ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' Read-only properties use a single DispId, so the ids run on without a gap. For example,
    ''' Nummer is 1610743816 and ZeitHinzugefügt is 1610743817.
    ''' </summary>
    <DispId(1610743817)> ReadOnly Property ZeitHinzugefügt() As String
    <DispId(1610743818)> ReadOnly Property BenutzerHinzugefügt() As String
    <DispId(1610743819)> ReadOnly Property ZeitModifiziert() As String
    <DispId(1610743820)> ReadOnly Property BenutzerModifiziert() As String
    ''' <summary>
    ''' Read-write properties use two consecutive DispIds, one for the getter and one for the
    ''' setter, so the ids jump by two. For example, IK is 1610743821 and Name is 1610743823.
    ''' </summary>
    <DispId(1610743821)> Property IK() As String
    <DispId(1610743823)> Property Name() As String
    <DispId(1610743825)> Property Straße() As String
    <DispId(1610743827)> Property PLZ() As String
    <DispId(1610743829)> Property Ort() As String
    <DispId(1610743831)> Property Telefon() As String
    <DispId(1610743833)> Property Hinweis() As String

    ''' <summary>
    ''' The contact-person properties are separate strings. LeistungserbringerLesen and
    ''' LeistungserbringerSchreiben instead carry contact data in one Object argument,
    ''' vAnsprechpartner.
    ''' </summary>
    <DispId(1610743835)> Property AnsprechPartner As String
    <DispId(1610743837)> Property AnsprechpartnerDirektruf As String
    <DispId(1610743839)> Property AnsprechpartnerTelefon As String
    <DispId(1610743841)> Property AnsprechpartnerFax As String
    <DispId(1610743843)> Property AnsprechpartnerVertreter As String

    ''' <summary>
    ''' This property is typed Integer, but the matching lKrankenhausNr argument of the bulk
    ''' routines is an Object, so any value passed there reaches the component unconverted.
    ''' </summary>
    <DispId(1610743845)> Property KrankenhausNr() As Integer
    <DispId(1610743847)> Property NachrichtenFilter() As Object

    '-----------------------------------------------------------------
    <DispId(1610743849)> Property AbrechnungsCode As String
    ''' <summary>
    ''' AbrechnungsCode, Tarifkennzeichen and Rechnungsart form a family that is repeated with the
    ''' suffixes 105 and 300. The bulk routines keep the same triple order for each suffix.
    ''' </summary>
    <DispId(1610743851)> Property Tarifkennzeichen As String
    <DispId(1610743853)> Property Rechnungsart As String
    <DispId(1610743855)> Property AbrechnungsCode105 As String
    <DispId(1610743857)> Property TarifKennzeichen105 As String
    <DispId(1610743859)> Property RechnungsArt105 As String
    ''' <summary>
    ''' Zertifikat has no setter. For the same reason, vZertifikat appears only in
    ''' LeistungserbringerLesen and has no slot in LeistungserbringerSchreiben.
    ''' </summary>
    <DispId(1610743861)> ReadOnly Property Zertifikat() As Object
    <DispId(1610743862)> Property AbrechnungsCode300 As String
    <DispId(1610743864)> Property TarifKennzeichen300 As String
    <DispId(1610743866)> Property RechnungsArt300 As String
    ''' <summary>
    ''' There are four Software strings here, but the bulk routines take a single vSoftware Object
    ''' in their place.
    ''' </summary>
    <DispId(1610743868)> Property Software302 As String
    <DispId(1610743870)> Property Software105 As String
    <DispId(1610743872)> Property Software300 As String
    <DispId(1610743874)> Property Software295 As String
    <DispId(1610743876)> Property Vertragsbereich295 As String
    ''' <summary>
    ''' Bindungen is read-only like Zertifikat. Together with nNummer, this shifts positional
    ''' arguments between the two bulk routines. For example, sIK is argument 2 in
    ''' LeistungserbringerLesen but argument 1 in LeistungserbringerSchreiben, and after
    ''' sRechnungsArt105 the offset grows to three. Callers should pass arguments by name.
    ''' </summary>
    <DispId(1610743878)> ReadOnly Property Bindungen() As Object
    <DispId(1610743879)> Property Verschlüsselung() As Object
    <DispId(1610743881)> Property LEAbrSchlüssel() As Object
    ''' <summary>
    ''' This property is typed Date, while the bulk routines pass dMonatErsteAbrechnung as an
    ''' Object.
    ''' </summary>
    <DispId(1610743883)> Property MonatErsteAbrechnung() As Date

    <DispId(1610743885)> Property IsVerdichtung302() As Boolean
    ''' <summary>
    ''' There are three override flags, one for each AbrechnungsCode family: the unsuffixed one, 105
    ''' and 300.
    ''' </summary>
    <DispId(1610743887)> Property AbrechnungsCodeÜberschreiben() As Boolean
    <DispId(1610743889)> Property AbrechnungsCodeÜberschreiben105() As Boolean
    <DispId(1610743891)> Property AbrechnungsCodeÜberschreiben300() As Boolean
    ''' <summary>
    ''' The tax number, exemption flag and Skonto table come as a triple, and the same triple is
    ''' repeated for 105 and 300. The bulk routines list each triple in this same order.
    ''' </summary>
    <DispId(1610743893)> Property Umsatzsteuernummer() As String
    <DispId(1610743895)> Property UmsatzsteuerBefreit() As Boolean
    <DispId(1610743897)> Property SkontoTabelle() As Object
    <DispId(1610743899)> Property Umsatzsteuernummer105() As String
    <DispId(1610743901)> Property UmsatzsteuerBefreit105 As Boolean
    <DispId(1610743903)> Property SkontoTabelle105() As Object
    <DispId(1610743905)> Property Umsatzsteuernummer300() As String
    <DispId(1610743907)> Property UmsatzsteuerBefreit300 As Boolean
    <DispId(1610743909)> Property SkontoTabelle300() As Object
    <DispId(1610743911)> Property Bundesland() As String
    <DispId(1610743913)> Property KVBezirk() As String
    ''' <summary>
    ''' HinweisText is an Object, which is distinct from the String property Hinweis. The bulk
    ''' routines carry both of them, as sHinweis and HinweisText.
    ''' </summary>
    <DispId(1610743915)> Property HinweisText() As Object
    <DispId(1610743917)> Property Ansprechpartner105 As String
    <DispId(1610743919)> Property AnsprechpartnerTelefon105 As String
    <DispId(1610743921)> Property AnsprechpartnerFax105 As String
    <DispId(1610743923)> Property Ansprechpartner300 As String
    <DispId(1610743925)> Property AnsprechpartnerTelefon300 As String
    <DispId(1610743927)> Property AnsprechpartnerFax300 As String
    <DispId(1610743929)> Property Ansprechpartner295 As String
    <DispId(1610743931)> Property AnsprechpartnerTelefon295 As String
    <DispId(1610743933)> Property AnsprechpartnerFax295 As String
    ''' <summary>
    ''' The bank properties are separate strings, but the bulk routines pass them together as one
    ''' vBank Object.
    ''' </summary>
    <DispId(1610743935)> Property Bank As String
    <DispId(1610743937)> Property Konto As String
    <DispId(1610743939)> Property BLZ As String
    <DispId(1610743941)> Property IBAN As String
    <DispId(1610743943)> Property BIC As String


    ''' <summary>
    ''' Gekuendigt and GekuendigtAb are the last two arguments of both bulk routines.
    ''' </summary>
    <DispId(1610743945)> Property Gekuendigt As Boolean
    <DispId(1610743947)> Property GekuendigtAb As Date
    ''' <summary>
    ''' The four e-mail properties have no named slot in either bulk routine, so they can be reached
    ''' only through these properties, the Feld indexer, or whatever the contact-person Objects
    ''' contain.
    ''' </summary>
    <DispId(1610743949)> Property AnsprechpartnerEmail() As String
    <DispId(1610743951)> Property AnsprechpartnerEmail105() As String
    <DispId(1610743953)> Property AnsprechpartnerEmail300() As String
    <DispId(1610743955)> Property AnsprechpartnerEmail295() As String

    '-----------------------------------------------------------------
    ' Feld-Indexer
    '-----------------------------------------------------------------
    <DispId(1610743957)> Default Property Feld(sFeldName As String) As Object

    '--------------------------------------------------------------------------
    ' Basisklasse erbt weitere interne Eigenschaften und Funktionen
    '--------------------------------------------------------------------------
    <DispId(1610743959)> ReadOnly Property ObjektKennung() As Object
    ''' <summary>
    ''' ObjektEintrag is the only member of this group with a concrete type. ObjektKennung and
    ''' ObjektKriterien come back as untyped VARIANTs.
    ''' </summary>
    <DispId(1610743960)> ReadOnly Property ObjektEintrag() As String
    <DispId(1610743961)> ReadOnly Property ObjektKriterien() As Object

    ''' <summary>
    ''' When sFelder is omitted, the component decides which fields are output.
    ''' </summary>
    <DispId(1610743962)> Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object

    ''' <summary>
    ''' These key routines take no arguments and return nothing, so any outcome is visible only
    ''' through the component's state, for example the Zertifikat property.
    ''' </summary>
    <DispId(1610743963)> Sub SchlüsselAbholen()
    <DispId(1610743964)> Sub SchlüsselBeantragen()
    <DispId(1610743965)> Sub CoCoNetSchlüsselÜbernehmen()
    ''' <summary>
    ''' The file content is a System.Array passed ByRef, so the component is able to replace the
    ''' caller's array reference.
    ''' </summary>
    <DispId(1610743966)> Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)

    ''' <summary>
    ''' OpenObject takes a session identifier string, and CloseObject is its parameterless
    ''' counterpart.
    ''' </summary>
    <DispId(1610743967)> Sub OpenObject(sSessionId As String)
    <DispId(1610743968)> Sub CloseObject()

    ''' <summary>
    ''' All three arguments are optional VARIANTs. Leaving out sWhere and sSortedBy lets the
    ''' component apply its own filter and order, and bNoReadFirst is likewise left to the
    ''' component's default.
    ''' </summary>
    <DispId(1610743969)> Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)
    <DispId(1610743970)> Sub CloseRecordSet()
    ''' <summary>
    ''' These return the sizes of the lists from ObjektLeseFelder and ObjektSchreibFelder as
    ''' Integers, so callers need not inspect the VARIANTs to get a count.
    ''' </summary>
    <DispId(1610743971)> Function ObjektLeseFelderAnzahl() As Integer
    <DispId(1610743972)> Function ObjektSchreibFelderAnzahl() As Integer
    ''' <summary>
    ''' RecordSet is a single parameterized read-write property, which is why the next id skips one.
    ''' </summary>
    <DispId(1610743973)> Property RecordSet(sFelder As Object) As Object
    ''' <summary>
    ''' Like RecordSetAusgabe, Objekt takes an optional field selection and returns an untyped
    ''' result.
    ''' </summary>
    <DispId(1610743975)> Function Objekt(Optional sFelder As Object = Nothing) As Object
    <DispId(1610743976)> ReadOnly Property Liste() As Object
    ''' <summary>
    ''' Feld is passed ByRef, so the component can write back to the caller's string variable. Where
    ''' is required here, whereas it is optional in OpenRecordSet.
    ''' </summary>
    <DispId(1610743977)> Function FeldLesen(ByRef Feld As String, Where As String) As Object
    ''' <summary>
    ''' Unlike FeldLesen, these two take the field list as an Object, so a list rather than a single
    ''' name can be passed.
    ''' </summary>
    <DispId(1610743978)> Function FelderLesen(Felder As Object, Where As String) As Object
    <DispId(1610743979)> Function RecordSetLesen(Felder As Object, Where As String) As Object

    ''' <summary>
    ''' AbsolutePosition and PercentPosition are the only writable members in this block, and each
    ''' takes two DispIds: 1610743980 and 1610743982, then 1610743989 and 1610743991.
    ''' </summary>
    <DispId(1610743980)> Property AbsolutePosition() As Integer
    <DispId(1610743982)> ReadOnly Property BOF() As Boolean
    <DispId(1610743983)> ReadOnly Property Count() As Integer
    <DispId(1610743984)> ReadOnly Property EOF() As Boolean
    <DispId(1610743985)> ReadOnly Property LockEdits() As Boolean
    <DispId(1610743986)> ReadOnly Property NameEnvironment() As String
    <DispId(1610743987)> ReadOnly Property NameConnection() As String
    <DispId(1610743988)> ReadOnly Property NameRecordSet() As String
    <DispId(1610743989)> Property PercentPosition() As Single
    <DispId(1610743991)> ReadOnly Property Restartable() As Boolean
    <DispId(1610743992)> ReadOnly Property RowCount() As Integer
    ''' <summary>
    ''' Updatable is declared as Integer, not Boolean, so callers must compare it numerically.
    ''' </summary>
    <DispId(1610743993)> ReadOnly Property Updatable() As Integer

    ''' <summary>
    ''' NummerZiehen returns an Integer, the same type as the Nummer property, and AddNew accepts an
    ''' optional nNummer.
    ''' </summary>
    <DispId(1610743994)> Function NummerZiehen() As Integer
    <DispId(1610743995)> Sub Edit()
    <DispId(1610743996)> Sub AddNew(Optional nNummer As Object = Nothing)
    <DispId(1610743997)> Sub Update()
    <DispId(1610743998)> Sub Delete()
    ''' <summary>
    ''' Move takes a signed row count, and every Move member shares the optional KennungLesen flag.
    ''' </summary>
    <DispId(1610743999)> Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing)
    <DispId(1610744000)> Sub MoveFirst(Optional KennungLesen As Object = Nothing)
    <DispId(1610744001)> Sub MoveLast(Optional KennungLesen As Object = Nothing)
    <DispId(1610744002)> Sub MoveNext(Optional KennungLesen As Object = Nothing)
    <DispId(1610744003)> Sub MovePrevious(Optional KennungLesen As Object = Nothing)
    ''' <summary>
    ''' Requery requires a row count. It is not optional here.
    ''' </summary>
    <DispId(1610744004)> Sub Requery(nZeilen As Integer)
    ''' <summary>
    ''' StringRef and NoDestroy are read-write, so they take 1610744005 and 1610744007. Any new
    ''' member needs whatever id the component itself assigns, not simply the next free number.
    ''' </summary>
    <DispId(1610744005)> Property StringRef() As String
    <DispId(1610744007)> Property NoDestroy() As Boolean

End Interface
