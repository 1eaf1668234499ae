' Declares the managed view of an existing COM dual interface, so .NET code can drive a component
' whose implementation lives outside this code through a runtime-callable wrapper. A caller gets
' the COM object, casts it to IDAV, and then calls members. Values cross the boundary as VARIANTs
' (every Object marked UnmanagedType.Struct), BSTRs (Strings marked BStr), or plain Integer,
' Boolean and Date values. Two groups of members matter most for callers: the long ByRef and ByVal
' argument lists of DAVLesen and DAVSchreiben, and the name-string access through Feld, FeldLesen,
' FelderLesen and RecordSetLesen. Beside those sit parameterless calls such as Edit, Update,
' CloseObject and CloseRecordSet, and the Move family with its EOF, RowCount and AbsolutePosition
' properties. The file has no executable code, so the Option lines above shape no behaviour here
' beyond how these declarations compile.
Option Compare Binary
Option Explicit On
Option Strict Off

''' <summary>
''' ComImport tells the runtime that no .NET class implements this interface, and that calls must go
''' to a COM object found by the IID in GuidAttribute. Changing that Guid makes casts of existing
''' COM objects to IDAV fail with InvalidCastException. No InterfaceType attribute is given, so the
''' default dual layout applies. Early-bound calls then go through vtable slots taken in declaration
''' order, and late-bound calls go through the DispIds. Reordering, inserting or removing members,
''' or renumbering ids, shifts calls onto the wrong native methods.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(),  _
 System.Runtime.InteropServices.GuidAttribute("BCD75A92-BA37-51E6-A246-D9BA34B9BC20")>  _
Public Interface IDAV
    
    ''' <summary>
    ''' Takes one optional VARIANT and returns one. When a VB caller omits isStruktur, the call
    ''' passes Nothing. Because both sides are Object, whatever type the component places in the
    ''' result (string, number, array or object) has to be checked by the caller before use. With
    ''' Option Strict Off in the calling code, that check is often silently replaced by late-bound
    ''' conversion.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743808)>  _
    Function Export(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Declared as a Sub with no PreserveSig, so the runtime turns a failing HRESULT from the
    ''' component into an exception. Callers learn of failure only through a thrown COMException or
    ''' similar, never through a return value. vVorgabe must be supplied, while vDummy is optional
    ''' and arrives as Nothing when left out.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743809)>  _
    Sub Import(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal vVorgabe As Object,  _
                <System.Runtime.InteropServices.InAttribute(),  _
                System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
    
    ''' <summary>
    ''' One of three parameterless functions that each return a bare VARIANT. The declared Object
    ''' type puts no limit on what comes back, so a caller that indexes or iterates the result must
    ''' first confirm it holds an array or collection.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743810)>  _
    Function ObjektLeseFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Same shape as ObjektLeseFelder, with the next DispId in sequence. Swapping the two
    ''' declarations would swap which native method each name reaches through the vtable.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743811)>  _
    Function ObjektSchreibFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Parameterless VARIANT result like the two functions above it. Its DispId closes the run of
    ''' sequential ids that begins at Export.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743812)>  _
    Function ObjektIdentifikationsFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Every one of the 31 parameters is ByRef with In, Out and OptionalAttribute. Values the
    ''' component writes into them are therefore copied back into the caller's variables when the
    ''' call returns. A caller that passes an expression or property instead of a variable gets a
    ''' temporary copy, and anything written back to it is lost. Position matters: the list runs
    ''' from Nummer through Kommunikation. Zertifikat sits 21st and Bindungen 22nd; neither appears
    ''' in DAVSchreiben.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743813)>  _
    Sub DAVLesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute(),  _
     System.Runtime.InteropServices.OptionalAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Nummer As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Kennung As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Name As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Straße As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef PLZ As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Ort As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Telefon As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Hinweis As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnsprechPartner As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnsprechpartnerDirektruf As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnsprechpartnerTelefon As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnsprechpartnerFax As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnsprechpartnerVertreter As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AnzahlKontakte As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef ZeitberechnungFehler As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef FehlerService As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef SecurityTyp As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef AktivesAbholen As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef NachrichtenFilter As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Daueraufträge As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Zertifikat As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Bindungen As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef ResponderLogin As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef IsAOKDAV As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef ZertifikatZeichencode As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef ZertifikatSatzendeKennung As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef IsAnzeige As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef ExternerVerteiler As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef HinweisText As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef DefaultRZIK As Object,  _
                 <System.Runtime.InteropServices.InAttribute(),  _
                 System.Runtime.InteropServices.OutAttribute(),  _
                 System.Runtime.InteropServices.OptionalAttribute(),  _
                 System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Kommunikation As Object)
    
    ''' <summary>
    ''' Four ByRef VARIANTs, each with In, Out and OptionalAttribute, so the component can hand back
    ''' up to four values through the caller's variables. The parameters carry an s prefix but are
    ''' declared Object, not String. Whatever the component stores in them reaches the caller as a
    ''' VARIANT, whose type must be checked before any string handling.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743814)>  _
    Sub ModifikationsNachweisLesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute(),  _
     System.Runtime.InteropServices.OptionalAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef sZeitHinzugefügt As Object,  _
                                   <System.Runtime.InteropServices.InAttribute(),  _
                                   System.Runtime.InteropServices.OutAttribute(),  _
                                   System.Runtime.InteropServices.OptionalAttribute(),  _
                                   System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef sBenutzerHinzugefügt As Object,  _
                                   <System.Runtime.InteropServices.InAttribute(),  _
                                   System.Runtime.InteropServices.OutAttribute(),  _
                                   System.Runtime.InteropServices.OptionalAttribute(),  _
                                   System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef sZeitModifiziert As Object,  _
                                   <System.Runtime.InteropServices.InAttribute(),  _
                                   System.Runtime.InteropServices.OutAttribute(),  _
                                   System.Runtime.InteropServices.OptionalAttribute(),  _
                                   System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef sBenutzerModifiziert As Object)
    
    ''' <summary>
    ''' Only Nummer is ByRef In/Out, so it is the one argument the component can write back. The
    ''' other 28 are ByVal and optional, defaulting to Nothing when omitted, which makes 29
    ''' parameters against the 31 of DAVLesen. Zertifikat and Bindungen are absent, so positions
    ''' differ from Daueraufträge onward. For example, ResponderLogin is the 23rd argument to
    ''' DAVLesen but the 21st here. Named arguments avoid passing values into the wrong slot when a
    ''' call is built from a DAVLesen argument list.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743815)>  _
    Sub DAVSchreiben(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute(),  _
     System.Runtime.InteropServices.OptionalAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef Nummer As Object,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Straße As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal PLZ As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Ort As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Telefon As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnsprechPartner As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnsprechpartnerDirektruf As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnsprechpartnerTelefon As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnsprechpartnerFax As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnsprechpartnerVertreter As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AnzahlKontakte As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal ZeitberechnungFehler As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal FehlerService As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal SecurityTyp As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal AktivesAbholen As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal NachrichtenFilter As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Daueraufträge As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal ResponderLogin As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal IsAOKDAV As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal ZertifikatZeichencode As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal ZertifikatSatzendeKennung As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal IsAnzeige As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal ExternerVerteiler As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal DefaultRZIK As Object = Nothing,  _
                     <System.Runtime.InteropServices.InAttribute(),  _
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Kommunikation As Object = Nothing)
    
    ''' <summary>
    ''' Read-only 32-bit signed Integer, so its range is -2147483648 to 2147483647. It has no setter
    ''' in this declaration, so assigning to it from managed code does not compile. It shares its
    ''' name with the Nummer parameters of DAVLesen, DAVSchreiben, AddNew and Delete, but those are
    ''' VARIANTs while this is a plain Integer.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743816)>  _
    ReadOnly Property Nummer() As Integer
    
    ''' <summary>
    ''' Marked Default, so VB callers can write obj("Name") or obj!Name in place of
    ''' obj.Feld("Name"), and both reading and assigning go through this property. The key crosses
    ''' as a BSTR. The value is a VARIANT, so an assignment passes whatever runtime type the caller
    ''' supplies. Its DispId is 1610743817 and the next member uses 1610743819. The same one-id gap
    ''' follows every read-write property in this interface, and it must be kept when members are
    ''' added.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743817)>  _
    Default Property Feld(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sFeldName As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Read-only VARIANT result with no parameters. Unlike ObjektEintrag just below, it is not tied
    ''' to a string type, so callers must inspect what comes back.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743819)>  _
    ReadOnly Property ObjektKennung() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' The only Objekt-prefixed member whose result is declared as a BSTR String. Callers get a
    ''' .NET String directly instead of an Object that needs conversion.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743820)>  _
    ReadOnly Property ObjektEintrag() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-only VARIANT, like ObjektKennung. Its id, 1610743821, directly follows ObjektEintrag
    ''' with no gap, as expected for read-only members.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743821)>  _
    ReadOnly Property ObjektKriterien() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Optional VARIANT argument, Nothing when omitted, with a VARIANT result. The parameter is
    ''' named sFelder but typed Object, so it may carry a string or an array, depending on what the
    ''' component accepts.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743822)>  _
    Function RecordSetAusgabe(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Three ByRef VARIANTs with In, Out and OptionalAttribute, so vNichtAbholen, vIKRZ and
    ''' vDateiID may all be changed by the component. Callers that must keep their original values
    ''' should pass copies.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743823)>  _
    Sub DateienSofortSenden(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute(),  _
     System.Runtime.InteropServices.OptionalAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef vNichtAbholen As Object,  _
                             <System.Runtime.InteropServices.InAttribute(),  _
                             System.Runtime.InteropServices.OutAttribute(),  _
                             System.Runtime.InteropServices.OptionalAttribute(),  _
                             System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef vIKRZ As Object,  _
                             <System.Runtime.InteropServices.InAttribute(),  _
                             System.Runtime.InteropServices.OutAttribute(),  _
                             System.Runtime.InteropServices.OptionalAttribute(),  _
                             System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByRef vDateiID As Object)
    
    ''' <summary>
    ''' The single parameter is a ByRef System.Array marked In and Out, so the array travels to the
    ''' component and an array travels back. After the call, the caller's variable may refer to a
    ''' different array with other bounds or length. Code must re-read its bounds instead of relying
    ''' on those from before the call.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743824)>  _
    Sub ZertifikatSchlüsselAusDateiEinlesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute()> ByRef vDateiInhalt As System.Array)
    
    ''' <summary>
    ''' Both dates are .NET Date values, which COM interop carries as OLE automation dates. The five
    ''' remaining arguments are required BSTR strings, not Booleans, even those whose names read
    ''' like switches (sNurFehler, sKeineFehlerMeldung and the rest). Any on or off value therefore
    ''' has to be passed as text in whatever form the component expects. All seven are ByVal, so
    ''' nothing is returned to the caller except through exceptions raised from failing HRESULTs.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743825)>  _
    Sub ProtokollSofortDrucken(<System.Runtime.InteropServices.InAttribute()> ByVal dStartDatum As Date,  _
                               <System.Runtime.InteropServices.InAttribute()> ByVal dEndeDatum As Date,  _
                               <System.Runtime.InteropServices.InAttribute(),  _
                               System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sTyp As String,  _
                               <System.Runtime.InteropServices.InAttribute(),  _
                               System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sNurFehler As String,  _
                               <System.Runtime.InteropServices.InAttribute(),  _
                               System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sVersendeteNachrichten As String,  _
                               <System.Runtime.InteropServices.InAttribute(),  _
                               System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sKeineFehlerMeldung As String,  _
                               <System.Runtime.InteropServices.InAttribute(),  _
                               System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sKeineAbgeschlossenenFälle As String)
    
    ''' <summary>
    ''' Takes a single required BSTR, sSessionId, and returns nothing. As a Sub, it reports failure
    ''' only by the runtime raising an exception from the component's HRESULT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743826)>  _
    Sub OpenObject(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sSessionId As String)
    
    ''' <summary>
    ''' Parameterless Sub with DispId 1610743827, directly after OpenObject. Its position in the
    ''' vtable depends on staying right after OpenObject in the declaration order.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743827)>  _
    Sub CloseObject()
    
    ''' <summary>
    ''' All three arguments are optional VARIANTs that default to Nothing when omitted. bNoReadFirst
    ''' is declared Object, not Boolean, so a VB True or False reaches the component as a VARIANT
    ''' holding a Boolean. sWhere and sSortedBy are likewise untyped VARIANTs.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743828)>  _
    Sub OpenRecordSet(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing,  _
                      <System.Runtime.InteropServices.InAttribute(),  _
                      System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing,  _
                      <System.Runtime.InteropServices.InAttribute(),  _
                      System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
    
    ''' <summary>
    ''' Parameterless Sub. Like CloseObject, any error surfaces only as an exception raised by the
    ''' interop layer.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743829)>  _
    Sub CloseRecordSet()
    
    ''' <summary>
    ''' Parameterised read-write property. Reading passes sFelder and returns a VARIANT, and
    ''' assigning passes sFelder plus the new value. Its DispId 1610743830 is followed by
    ''' 1610743832, the same one-id gap as after Feld, AbsolutePosition, IK, StringRef and
    ''' NoDestroy.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743830)>  _
    Property RecordSet(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal sFelder As Object) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Same signature shape as RecordSetAusgabe: optional sFelder defaulting to Nothing, with a
    ''' VARIANT result. The two differ only in name, DispId and vtable slot.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743832)>  _
    Function Objekt(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Read-only, parameterless VARIANT. The result type is unconstrained, so list-like use needs a
    ''' runtime type check.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743833)>  _
    ReadOnly Property Liste() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Feld is ByRef BSTR with In and Out, so the component may replace the caller's string while
    ''' also returning a VARIANT result. Passing a literal or other non-variable expression makes VB
    ''' use a temporary, and any rewritten name is discarded. Where is a required ByVal BSTR.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743834)>  _
    Function FeldLesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.OutAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByRef Feld As String,  _
                       <System.Runtime.InteropServices.InAttribute(),  _
                       System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Felder is a VARIANT, so it can hold a single name or an array of names. Where is a required
    ''' BSTR. The VARIANT result must be type-checked before it is indexed.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743835)>  _
    Function FelderLesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object,  _
                         <System.Runtime.InteropServices.InAttribute(),  _
                         System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Same parameter and result types as FelderLesen, but a distinct DispId and vtable slot. A
    ''' call written against one name binds to a different native method than the other.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743836)>  _
    Function RecordSetLesen(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object,  _
                            <System.Runtime.InteropServices.InAttribute(),  _
                            System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Read-write 32-bit signed Integer. Its DispId 1610743837 is followed by 1610743839, the gap
    ''' seen after every read-write property in this interface. Values outside the Integer range
    ''' cannot be expressed through this declaration.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743837)>  _
    Property AbsolutePosition() As Integer
    
    ''' <summary>
    ''' Read-only Boolean. COM interop carries Boolean by default as VARIANT_BOOL, where True is -1
    ''' and False is 0, and the runtime converts it back to a .NET Boolean on return.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743839)>  _
    ReadOnly Property EOF() As Boolean
    
    ''' <summary>
    ''' Read-only 32-bit signed Integer, so it can report at most 2147483647. Its id follows EOF
    ''' with no gap.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743840)>  _
    ReadOnly Property RowCount() As Integer
    
    ''' <summary>
    ''' Parameterless function returning a plain Integer, not a VARIANT. Callers get a typed value
    ''' with no conversion, unlike most results in this interface.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743841)>  _
    Function NummerZiehen() As Integer
    
    ''' <summary>
    ''' Parameterless Sub. It sits in the run of ids from 1610743842 to 1610743845 shared with
    ''' AddNew, Update and Delete, whose vtable order must be kept.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743842)>  _
    Sub Edit()
    
    ''' <summary>
    ''' Nummer is an optional ByVal VARIANT, so omitting it passes Nothing, and supplying it passes
    ''' whatever type the caller uses. This differs from the read-only Integer Nummer property,
    ''' which gives no way to set a value.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743843)>  _
    Sub AddNew(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
    
    ''' <summary>
    ''' Parameterless Sub, like Edit. Failures reach the caller only as exceptions raised from the
    ''' component's HRESULT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743844)>  _
    Sub Update()
    
    ''' <summary>
    ''' Optional ByVal VARIANT Nummer, Nothing when omitted. It has the same signature shape as
    ''' AddNew, so a call meant for one compiles just as well against the other.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743845)>  _
    Sub Delete(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
    
    ''' <summary>
    ''' nZeilen is a required signed 32-bit Integer, so negative counts can be passed as well as
    ''' positive ones. KennungLesen is an optional VARIANT that defaults to Nothing, the same
    ''' optional argument that MoveFirst, MoveLast, MoveNext and MovePrevious take.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743846)>  _
    Sub Move(<System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer,  _
             <System.Runtime.InteropServices.InAttribute(),  _
             System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Takes only the optional KennungLesen VARIANT; omitting it passes Nothing. It begins a run of
    ''' four consecutive DispIds, 1610743847 to 1610743850, with identical signatures.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743847)>  _
    Sub MoveFirst(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Same signature as MoveFirst. Because the four Move variants differ only in name and slot,
    ''' swapping their declaration order would quietly send each call to another native method.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743848)>  _
    Sub MoveLast(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Identical shape to MoveFirst and MoveLast: one optional VARIANT, no result.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743849)>  _
    Sub MoveNext(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Last of the four single-argument Move variants, with DispId 1610743850. Requery follows
    ''' directly with no gap.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743850)>  _
    Sub MovePrevious(<System.Runtime.InteropServices.InAttribute(),  _
     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Takes a required signed Integer nZeilen, unlike the Move variants, and has no optional
    ''' VARIANT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743851)>  _
    Sub Requery(<System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer)
    
    ''' <summary>
    ''' Read-write BSTR String property. Its DispId 1610743852 is followed by 1610743854, keeping
    ''' the one-id gap after read-write properties, so the ids of StringRef and NoDestroy depend on
    ''' it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743852)>  _
    Property IK() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-write BSTR String with DispId 1610743854. The next member uses 1610743856, the same
    ''' spacing as after IK.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743854)>  _
    Property StringRef() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-write Boolean, carried by default as VARIANT_BOOL. It is the last member, at DispId
    ''' 1610743856. A new member appended after it in the component's type library must also be
    ''' appended here, after this declaration, so earlier vtable slots keep their positions.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(1610743856)>  _
    Property NoDestroy() As Boolean
    
End Interface
