' Declares a managed view of an existing COM certificate object, so .NET code can call it without
' its own implementation. Calls go through the object's interface slots in declaration order, and
' late-bound callers reach the same members through the listed DispIds. The members fall into
' three groups: whole-record transfer, one typed property per certificate field, and a
' cursor-style set for opening, moving through, editing and closing a record set. The same
' certificate fields appear both as typed properties and as parameters of the bulk read and write
' subs.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with no InterfaceType attribute makes this a dual interface. Member order therefore
''' fixes the vtable slots, and inserting, removing or reordering members would send calls to the
''' wrong COM method. The Guid identifies the COM interface, and TypeIdentifier lets interfaces with
''' this Guid in different assemblies be treated as the same type.
''' </summary>
<ComImport>
<Guid("C50DD428-4D0F-5565-BD06-E522C6235B7B")>
<TypeIdentifier>
Public Interface IZertifikat

    ''' <summary>
    ''' Export and Import take and return plain Object values, so the shape of the exported data
    ''' depends entirely on the COM side.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743808)>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object

    <Runtime.InteropServices.DispId(1610743809)>
    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743810)>
    Function ObjektLeseFelder() As Object

    <Runtime.InteropServices.DispId(1610743811)>
    Function ObjektSchreibFelder() As Object

    <Runtime.InteropServices.DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As Object

    ''' <summary>
    ''' Every parameter is ByRef, so the COM object can write each field back into the caller's
    ''' variable in one call. nNummer and the four modification fields have no counterpart in
    ''' ZertifikatSchreiben because Nummer and those fields are read-only properties.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743813)>
    Sub ZertifikatLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing,
                        Optional ByRef sName As Object = Nothing, Optional ByRef sDateiKennung As Object = Nothing,
                        Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef dGültigAb As Object = Nothing,
                        Optional ByRef dGültigBis As Object = Nothing, Optional ByRef sSerienNummer As Object = Nothing,
                        Optional ByRef lTrustCenter As Object = Nothing, Optional ByRef lZertifiziererZertifikat As Object = Nothing,
                        Optional ByRef vZertifikatsRequest As Object = Nothing, Optional ByRef vZertifikat As Object = Nothing,
                        Optional ByRef vPrivateKey As Object = Nothing, Optional ByRef vPublicKey As Object = Nothing,
                        Optional ByRef dSchlüsselGenerierung As Object = Nothing, Optional ByRef dDruckZertifikatsRequest As Object = Nothing,
                        Optional ByRef dÜbermittlungZertifikatsRequest As Object = Nothing, Optional ByRef dAbholungZertifikat As Object = Nothing,
                        Optional ByRef dAufgehobenZum As Object = Nothing, Optional ByRef sPrüfsumme As Object = Nothing,
                        Optional ByRef SecurityTyp As Object = Nothing)

    ''' <summary>
    ''' Reads the same four values as the read-only ZeitHinzugefügt, BenutzerHinzugefügt,
    ''' ZeitModifiziert and BenutzerModifiziert properties, but in a single call through ByRef
    ''' parameters.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743814)>
    Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                   Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' Takes the same fields as ZertifikatLesen except nNummer, and passes them ByVal. Dates are
    ''' passed as Object here even though the matching properties are typed Date.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743815)>
    Sub ZertifikatSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sName As Object = Nothing,
                            Optional ByVal sDateiKennung As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing,
                            Optional ByVal dGültigAb As Object = Nothing, Optional ByVal dGültigBis As Object = Nothing,
                            Optional ByVal sSerienNummer As Object = Nothing, Optional ByVal lTrustCenter As Object = Nothing,
                            Optional ByVal lZertifiziererZertifikat As Object = Nothing, Optional ByVal vZertifikatsRequest As Object = Nothing,
                            Optional ByVal vZertifikat As Object = Nothing, Optional ByVal vPrivateKey As Object = Nothing, Optional ByVal vPublicKey As Object = Nothing,
                            Optional ByVal dSchlüsselGenerierung As Object = Nothing, Optional ByVal dDruckZertifikatsRequest As Object = Nothing,
                            Optional ByVal dÜbermittlungZertifikatsRequest As Object = Nothing, Optional ByVal dAbholungZertifikat As Object = Nothing,
                            Optional ByVal dAufgehobenZum As Object = Nothing, Optional ByVal sPrüfsumme As Object = Nothing, Optional ByVal SecurityTyp As Object = Nothing)

    ''' <summary>
    ''' Nummer has only a getter. The number appears to be set through AddNew's optional argument or
    ''' drawn through NummerZiehen rather than assigned directly.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743816)>
    ReadOnly Property Nummer As Integer

    <Runtime.InteropServices.DispId(1610743817)>
    ReadOnly Property ZeitHinzugefügt As String

    <Runtime.InteropServices.DispId(1610743818)>
    ReadOnly Property BenutzerHinzugefügt As String

    <Runtime.InteropServices.DispId(1610743819)>
    ReadOnly Property ZeitModifiziert As String

    <Runtime.InteropServices.DispId(1610743820)>
    ReadOnly Property BenutzerModifiziert As String

    ''' <summary>
    ''' Each read-write property uses two ids, so the next member skips one. For example, Kennung is
    ''' 1610743821 and Name is 1610743823. New ids must keep to that spacing to stay in line with
    ''' the COM object.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743821)>
    Property Kennung As String

    <Runtime.InteropServices.DispId(1610743823)>
    Property Name As String

    <Runtime.InteropServices.DispId(1610743825)>
    Property DateiKennung As String

    <Runtime.InteropServices.DispId(1610743827)>
    Property AnsprechPartner As String

    ''' <summary>
    ''' The validity and processing dates are typed Date, while the added and modified times above
    ''' are typed String.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743829)>
    Property GültigAb As Date

    <Runtime.InteropServices.DispId(1610743831)>
    Property GültigBis As Date

    <Runtime.InteropServices.DispId(1610743833)>
    Property SerienNummer As String

    <Runtime.InteropServices.DispId(1610743835)>
    Property TrustCenter As Integer

    <Runtime.InteropServices.DispId(1610743837)>
    Property ZertifiziererZertifikat As Integer

    ''' <summary>
    ''' The request, the certificate and the key material are exposed as Object, so callers must
    ''' know what the COM side stores in them.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743839)>
    Property ZertifikatsRequest As Object

    <Runtime.InteropServices.DispId(1610743841)>
    Property Zertifikat As Object

    <Runtime.InteropServices.DispId(1610743843)>
    Property PrivateKey As Object

    <Runtime.InteropServices.DispId(1610743845)>
    Property PublicKey As Object

    <Runtime.InteropServices.DispId(1610743847)>
    Property SchlüsselGenerierung As Date

    <Runtime.InteropServices.DispId(1610743849)>
    Property DruckZertifikatsRequest As Date

    <Runtime.InteropServices.DispId(1610743851)>
    Property ÜbermittlungZertifikatsRequest As Date

    <Runtime.InteropServices.DispId(1610743853)>
    Property AbholungZertifikat As Date

    <Runtime.InteropServices.DispId(1610743855)>
    Property AufgehobenZum As Date

    <Runtime.InteropServices.DispId(1610743857)>
    Property PrüfSumme As String

    ''' <summary>
    ''' Default makes Feld the indexer, so obj("name") reads or writes a field chosen by a string at
    ''' run time.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743859)>
    Default Property Feld(ByVal sFeldName As String) As Object

    <Runtime.InteropServices.DispId(1610743861)>
    ReadOnly Property ObjektKennung As Object

    <Runtime.InteropServices.DispId(1610743862)>
    ReadOnly Property ObjektEintrag As String

    <Runtime.InteropServices.DispId(1610743863)>
    ReadOnly Property ObjektKriterien As Object

    ''' <summary>
    ''' RecordSetAusgabe, RecordSetLesen, FelderLesen, Objekt and the RecordSet property all take a
    ''' field selection as Object or as a where string, and they return Object.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743864)>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

    <Runtime.InteropServices.DispId(1610743865)>
    Sub ZertifikatAufheben(ByVal dAufhebenZum As Date)

    <Runtime.InteropServices.DispId(1610743866)>
    Function KeyExportieren(ByVal Format As String, Optional ByVal Password As Object = Nothing) As Object

    <Runtime.InteropServices.DispId(1610743867)>
    Sub OpenObject(ByVal sSessionId As String)

    <Runtime.InteropServices.DispId(1610743868)>
    Sub CloseObject()

    ''' <summary>
    ''' All three arguments are optional Objects. Passing Nothing for bNoReadFirst leaves the choice
    ''' about a first read to the COM object.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743869)>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743870)>
    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

    <Runtime.InteropServices.DispId(1610743871)>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

    <Runtime.InteropServices.DispId(1610743872)>
    Sub CloseRecordSet()

    <Runtime.InteropServices.DispId(1610743873)>
    Function ObjektLeseFelderAnzahl() As Integer

    <Runtime.InteropServices.DispId(1610743874)>
    Function ObjektSchreibFelderAnzahl() As Integer

    ''' <summary>
    ''' RecordSet is a parameterized read-write property, so it takes two ids and the next member,
    ''' Objekt, is at 1610743877.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743875)>
    Property RecordSet(ByVal sFelder As Object) As Object

    <Runtime.InteropServices.DispId(1610743877)>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

    <Runtime.InteropServices.DispId(1610743878)>
    ReadOnly Property Liste As Object

    ''' <summary>
    ''' AbsolutePosition and PercentPosition are read-write and move the cursor by position, while
    ''' BOF, EOF, Count and RowCount only report its state.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743879)>
    Property AbsolutePosition As Integer

    <Runtime.InteropServices.DispId(1610743881)>
    ReadOnly Property BOF As Boolean

    <Runtime.InteropServices.DispId(1610743882)>
    ReadOnly Property Count As Integer

    <Runtime.InteropServices.DispId(1610743883)>
    ReadOnly Property EOF As Boolean

    <Runtime.InteropServices.DispId(1610743884)>
    ReadOnly Property LockEdits As Boolean

    <Runtime.InteropServices.DispId(1610743885)>
    ReadOnly Property NameEnvironment As String

    <Runtime.InteropServices.DispId(1610743886)>
    ReadOnly Property NameConnection As String

    <Runtime.InteropServices.DispId(1610743887)>
    ReadOnly Property NameRecordSet As String

    <Runtime.InteropServices.DispId(1610743888)>
    Property PercentPosition As Single

    <Runtime.InteropServices.DispId(1610743890)>
    ReadOnly Property Restartable As Boolean

    <Runtime.InteropServices.DispId(1610743891)>
    ReadOnly Property RowCount As Integer

    <Runtime.InteropServices.DispId(1610743892)>
    ReadOnly Property Updatable As Integer

    ''' <summary>
    ''' NummerZiehen returns an Integer that can be passed to AddNew as nNummer.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743893)>
    Function NummerZiehen() As Integer

    <Runtime.InteropServices.DispId(1610743894)>
    Sub Edit()

    ''' <summary>
    ''' Edit, AddNew, Update and Delete take no record reference apart from AddNew's number, so they
    ''' act on the record at the current cursor position.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743895)>
    Sub AddNew(Optional ByVal nNummer As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743896)>
    Sub Update()

    <Runtime.InteropServices.DispId(1610743897)>
    Sub Delete()

    ''' <summary>
    ''' Move takes a signed row count, unlike its fixed-direction siblings. All of them accept an
    ''' optional KennungLesen argument that is handed on to the COM object unchanged.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743898)>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743899)>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743900)>
    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743901)>
    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743902)>
    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)

    <Runtime.InteropServices.DispId(1610743903)>
    Sub Requery(ByVal nZeilen As Integer)

    ''' <summary>
    ''' StringRef and NoDestroy are read-write, which is why they take ids 1610743904 and
    ''' 1610743906.
    ''' </summary>
    <Runtime.InteropServices.DispId(1610743904)>
    Property StringRef As String

    <Runtime.InteropServices.DispId(1610743906)>
    Property NoDestroy As Boolean

End Interface
