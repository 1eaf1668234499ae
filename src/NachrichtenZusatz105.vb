' Exposes one record type to COM clients as a proxy. Most public members fill a per-method static
' list of argument names, then hand CheckRef, an operation name string and the argument values to
' a ClntOrbHelper routine and return its result. Fields can be reached three ways: typed get_/put_
' properties, the name-keyed default property Feld, or the bulk calls NachrichtenZusatz105Lesen
' and NachrichtenZusatz105Schreiben, which RecordLesen and RecordSchreiben wrap in the Record
' structure for .NET callers. Cursor members such as OpenRecordSet, the Move family, Edit, AddNew,
' Update and Delete each forward a single operation, so this class enforces no order among them.
' Each helper call converts a PCSVBException into a COMException, and the private Implements
' members at the end route INachrichtenZusatz105 calls back into the public members.
Option Strict Off
Option Explicit On

''' <summary>
''' COM clients bind to the Guid and ProgId, so changing either cuts existing registrations off.
''' ClassInterfaceType.None suppresses an automatic class interface, so COM callers reach the class
''' through its implemented interfaces, with INachrichtenZusatz105 as the default. That is why every
''' public member also has a private forwarder near the end of the class.
''' </summary>
<System.Runtime.InteropServices.Guid("86A2D874-4987-565A-B3C6-4BE978D9B96F"), System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(INachrichtenZusatz105)), System.Runtime.InteropServices.ProgId("PriteRia.NachrichtenZusatz105")>
Public NotInheritable Class NachrichtenZusatz105
   Inherits IXRORIOObject
   Implements INachrichtenZusatz105


''' <summary>
''' Type id reported by getId. It has the IDL:module/name:version shape, and callers that compare
''' ids see this exact string, so any edit changes the identity they observe.
''' </summary>
Private Const sTypeId As String = "IDL:IXRORIO/NachrichtenZusatz105:1.0"
''' <summary>
''' Returned through the ClassName override below, so the base class gets this name without making a
''' helper call.
''' </summary>
Private Const _sClassName = "NachrichtenZusatz105"


''' <summary>
''' Answers locally from sTypeId and never goes through ClntOrbHelper, so it works even when no
''' helper call would succeed.
''' </summary>
Public Overrides Function getId() As String
   getId = sTypeId
End Function

''' <summary>
''' Protected override that the base class can read. It returns the constant only and holds no
''' state.
''' </summary>
Protected Overrides ReadOnly Property ClassName() As String
   Get
      ClassName = _sClassName
   End Get
End Property

''' <summary>
''' isStruktur is passed through untouched. When it is omitted it arrives as Nothing and is still
''' sent under its name, so how a missing value is treated is decided by the helper and not here.
''' </summary>
Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
   ' Static means the array is created once per instance and reused across calls. The names are
   ' rewritten on every call, and index i must name the i-th value passed to the helper; swapping
   ' two entries would pair a value with the wrong name.
   Static aArgs(0) As String
   aArgs(0) = "isStruktur"

   Dim vErg As Object

   Try
      ' CheckRef is the target object of every forwarded call in this class. Across the file, the
      ' letter before the underscore in a helper's name matches the member's result kind, and each
      ' pair after it matches one argument (passing mode, then kind). Here fnv_vv takes one
      ' by-value Object and yields an Object.
      vErg = ClntOrbHelper.fnv_vv(CheckRef, "Export", aArgs, isStruktur)
      
   Catch vbExc As PCSVBException
      ' The error's number is added to -2146828288 to form the HRESULT that COM clients receive.
      ' For example, number 5 becomes -2146828283, and numbers 0 through 65535 land between
      ' -2146828288 and -2146762753. Exceptions of other types are not caught here and pass
      ' through unchanged.
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   ' vErg is assigned only inside the Try block. Because the Catch always throws, this line is
   ' reached only with the helper's result.
   Return vErg
End Function

''' <summary>
''' Sends two values by name. vDummy defaults to Nothing and is sent even when the caller leaves it
''' out.
''' </summary>
Public Sub Import( _
      ByVal vVorgabe As Object, _
      Optional ByVal vDummy As Object = Nothing _
)


   ' Two names, so two values follow in the call: vVorgabe first, then vDummy.
   Static aArgs(1) As String
   aArgs(0) = "vVorgabe"
   aArgs(1) = "vDummy"

   Try
      ' The operation string is "_Import", with a leading underscore that no other operation name
      ' in this class has. It must stay spelled exactly like this when the method is edited,
      ' because the string, not the method name, selects the operation.
      Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", aArgs, vVorgabe, vDummy)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Returns the helper's Object unchanged. ObjektLeseFelderAnzahl is a separate call, so the list
''' and its count are read at different moments.
''' </summary>
Public Function ObjektLeseFelder() As Object

   ' aArgs(-1) declares a zero-length array. The helper still receives a non-null name list, with
   ' no values after it.
   Static aArgs(-1) As String

   Dim vErg As Object

   Try
      ' fnv_ has no argument pairs after the underscore, matching the empty name list.
      vErg = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", aArgs)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Same shape as ObjektLeseFelder, but it asks for the ObjektSchreibFelder operation. Its count is
''' likewise fetched separately through ObjektSchreibFelderAnzahl.
''' </summary>
Public Function ObjektSchreibFelder() As Object

   Static aArgs(-1) As String

   Dim vErg As Object

   Try
      ' Only the operation name separates this call from the one in ObjektLeseFelder.
      vErg = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", aArgs)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Every parameter is ByRef Object and is passed on as it stands, so whatever the helper stores in
''' them reaches the caller's own variables. RecordLesen reads its results from exactly these 14
''' slots. Omitted optionals start as Nothing and are still sent under their names.
''' </summary>
Public Sub NachrichtenZusatz105Lesen( _
      Optional ByRef nNummer As Object = Nothing, _
      Optional ByRef lNachrichtNr As Object = Nothing, _
      Optional ByRef sLeistungserbringerIK As Object = Nothing, _
      Optional ByRef sKrankenkassenIK As Object = Nothing, _
      Optional ByRef sAbrechnungsCode As Object = Nothing, _
      Optional ByRef sTarifKennzeichen As Object = Nothing, _
      Optional ByRef sRechnungsArt As Object = Nothing, _
      Optional ByRef sRechnungsNrIntern As Object = Nothing, _
      Optional ByRef sBelegNrIntern As Object = Nothing, _
      Optional ByRef sRechnungsNrExtern As Object = Nothing, _
      Optional ByRef sBelegNrExtern As Object = Nothing, _
      Optional ByRef dAbrechnungsDatum As Object = Nothing, _
      Optional ByRef lGesamtbetragBrutto As Object = Nothing, _
      Optional ByRef lGesamtbetragZuzahlung As Object = Nothing _
)


   ' Fourteen names, indexes 0 to 13, in the same order as the parameters. nNummer is at index 0
   ' here but has no slot in NachrichtenZusatz105Schreiben.
   Static aArgs(13) As String
   aArgs(0) = "nNummer"
   aArgs(1) = "lNachrichtNr"
   aArgs(2) = "sLeistungserbringerIK"
   aArgs(3) = "sKrankenkassenIK"
   aArgs(4) = "sAbrechnungsCode"
   aArgs(5) = "sTarifKennzeichen"
   aArgs(6) = "sRechnungsArt"
   aArgs(7) = "sRechnungsNrIntern"
   aArgs(8) = "sBelegNrIntern"
   aArgs(9) = "sRechnungsNrExtern"
   aArgs(10) = "sBelegNrExtern"
   aArgs(11) = "dAbrechnungsDatum"
   aArgs(12) = "lGesamtbetragBrutto"
   aArgs(13) = "lGesamtbetragZuzahlung"

   Try
      ' The prc_ variant has one rv pair per argument, 14 in all, matching the ByRef parameters.
      ' Adding a field means changing this parameter list, aArgs, this call, the interface
      ' forwarder, Record, RecordLesen and RecordSchreiben together, all in the same order.
      Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "NachrichtenZusatz105Lesen", aArgs, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Takes 13 ByVal values, one fewer than NachrichtenZusatz105Lesen. There is no nNummer, matching
''' the read-only Nummer property, so this call cannot set it. Omitted values are sent as Nothing
''' under their names.
''' </summary>
Public Sub NachrichtenZusatz105Schreiben( _
      Optional ByVal lNachrichtNr As Object = Nothing, _
      Optional ByVal sLeistungserbringerIK As Object = Nothing, _
      Optional ByVal sKrankenkassenIK As Object = Nothing, _
      Optional ByVal sAbrechnungsCode As Object = Nothing, _
      Optional ByVal sTarifKennzeichen As Object = Nothing, _
      Optional ByVal sRechnungsArt As Object = Nothing, _
      Optional ByVal sRechnungsNrIntern As Object = Nothing, _
      Optional ByVal sBelegNrIntern As Object = Nothing, _
      Optional ByVal sRechnungsNrExtern As Object = Nothing, _
      Optional ByVal sBelegNrExtern As Object = Nothing, _
      Optional ByVal dAbrechnungsDatum As Object = Nothing, _
      Optional ByVal lGesamtbetragBrutto As Object = Nothing, _
      Optional ByVal lGesamtbetragZuzahlung As Object = Nothing _
)


   ' Each index here is one lower than the same field's index in NachrichtenZusatz105Lesen,
   ' because nNummer is absent. Code that copies between the two lists must shift by one.
   Static aArgs(12) As String
   aArgs(0) = "lNachrichtNr"
   aArgs(1) = "sLeistungserbringerIK"
   aArgs(2) = "sKrankenkassenIK"
   aArgs(3) = "sAbrechnungsCode"
   aArgs(4) = "sTarifKennzeichen"
   aArgs(5) = "sRechnungsArt"
   aArgs(6) = "sRechnungsNrIntern"
   aArgs(7) = "sBelegNrIntern"
   aArgs(8) = "sRechnungsNrExtern"
   aArgs(9) = "sBelegNrExtern"
   aArgs(10) = "dAbrechnungsDatum"
   aArgs(11) = "lGesamtbetragBrutto"
   aArgs(12) = "lGesamtbetragZuzahlung"

   Try
      ' Because these parameters are ByVal, nothing the helper does to them reaches the caller.
      ' RecordSchreiben's return value follows from this.
      Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "NachrichtenZusatz105Schreiben", aArgs, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Read-only: there is no put_Nummer call anywhere in the class, and the bulk write leaves nNummer
''' out too. AddNew is the only member here that takes an nNummer argument.
''' </summary>
Public ReadOnly Property Nummer() As Integer
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         ' The operation name is get_ plus the property name, and fnl_ yields the Integer result.
         ' Every getter below follows this pattern, and every setter uses put_ in the same way.
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Read/write Integer. Each get and each set is its own helper call, so reading right after writing
''' asks the helper again rather than returning a cached value.
''' </summary>
Public Property NachrichtNr As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         ' No value is cached in this object. The getter returns whatever get_NachrichtNr yields
         ' at the moment of the call.
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_NachrichtNr", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Integer)
      ' Setters send a one-element name list holding "value". prc_vl matches a single by-value
      ' Integer.
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         ' value and Value are the same identifier, because VB names are not case-sensitive.
         Call ClntOrbHelper.prc_vl(CheckRef, "put_NachrichtNr", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' String counterpart of NachrichtNr: fns_ reads it and prc_vs writes it, as one by-value String.
''' </summary>
Public Property LeistungserbringerIK As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_LeistungserbringerIK", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         ' A Nothing string is forwarded as is. Any length or format rule for this field is
         ' applied beyond this class, if at all.
         Call ClntOrbHelper.prc_vs(CheckRef, "put_LeistungserbringerIK", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same get_/put_ pair as LeistungserbringerIK, under the KrankenkassenIK operation names.
''' </summary>
Public Property KrankenkassenIK As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_KrankenkassenIK", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_KrankenkassenIK", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same String pattern, under the AbrechnungsCode operation names.
''' </summary>
Public Property AbrechnungsCode As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_AbrechnungsCode", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_AbrechnungsCode", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' The property and its operation strings spell Tarifkennzeichen with a lowercase k, while the bulk
''' calls and Record use sTarifKennzeichen. The operation strings must keep the spelling shown here.
''' </summary>
Public Property Tarifkennzeichen As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         ' Operation names are matched by string, so only the exact text "get_Tarifkennzeichen"
         ' reaches this field.
         vErg = ClntOrbHelper.fns_(CheckRef, "get_Tarifkennzeichen", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_Tarifkennzeichen", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Like Tarifkennzeichen, Rechnungsart is spelled with a lowercase a, unlike sRechnungsArt in the
''' bulk calls.
''' </summary>
Public Property Rechnungsart As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_Rechnungsart", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_Rechnungsart", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same String get_/put_ pattern, for RechnungsNrIntern.
''' </summary>
Public Property RechnungsNrIntern As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrIntern", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrIntern", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same String get_/put_ pattern, for BelegNrIntern.
''' </summary>
Public Property BelegNrIntern As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_BelegNrIntern", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrIntern", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same String get_/put_ pattern, for RechnungsNrExtern.
''' </summary>
Public Property RechnungsNrExtern As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrExtern", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrExtern", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same String get_/put_ pattern, for BelegNrExtern.
''' </summary>
Public Property BelegNrExtern As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_BelegNrExtern", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As String)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrExtern", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Date-typed field. fnd_ yields the Date and prc_vd sends one by-value Date.
''' </summary>
Public Property AbrechnungsDatum As Date 
   Get

      Static aArgs(-1) As String

      Dim vErg As Date

      Try
         ' Any conversion of the helper's result into Date happens under Option Strict Off when it
         ' is assigned to vErg.
         vErg = ClntOrbHelper.fnd_(CheckRef, "get_AbrechnungsDatum", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Date)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vd(CheckRef, "put_AbrechnungsDatum", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Integer field, read with fnl_ and written with prc_vl, the same helpers as NachrichtNr.
''' </summary>
Public Property GesamtbetragBrutto As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragBrutto", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Integer)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragBrutto", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Same Integer pattern as GesamtbetragBrutto.
''' </summary>
Public Property GesamtbetragZuzahlung As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragZuzahlung", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Integer)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragZuzahlung", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Default property, so obj("name") reads or writes through get_Feld and put_Feld. The field name
''' travels with every call, and nothing here checks it against the typed properties.
''' </summary>
Default Public Property Feld(ByVal sFeldName As String) As Object 
   Get

      Static aArgs(0) As String
      aArgs(0) = "sFeldName"

      Dim vErg As Object

      Try
         ' fnv_vs: one by-value String argument and an Object result, so callers get late-bound
         ' data whose type depends on the field.
         vErg = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", aArgs, sFeldName)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Object)
      ' The setter's name list holds two names, sFeldName then value, in the same order as the
      ' values in the call below.
      Static aArgs(1) As String
      aArgs(0) = "sFeldName"
      aArgs(1) = "value"

      Try
         ' prc_vsvv sends the String name first and then the Object value. Swapping them would
         ' mismatch the name list.
         Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", aArgs, sFeldName, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Read-only, returned as an Object exactly as the helper produces it.
''' </summary>
Public ReadOnly Property ObjektKennung As Object 
   Get

      Static aArgs(-1) As String

      Dim vErg As Object

      Try
         vErg = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Read-only String, fetched fresh on every access.
''' </summary>
Public ReadOnly Property ObjektEintrag As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Read-only Object, fetched fresh on every access.
''' </summary>
Public ReadOnly Property ObjektKriterien As Object 
   Get

      Static aArgs(-1) As String

      Dim vErg As Object

      Try
         vErg = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' sFelder is optional and sent as Nothing when omitted. The result is passed back untouched.
''' </summary>
Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

   Static aArgs(0) As String
   aArgs(0) = "sFelder"

   Dim vErg As Object

   Try
      vErg = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", aArgs, sFelder)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Sends the session id as one by-value String. Nothing in this class records it, so later calls
''' carry no session id of their own.
''' </summary>
Public Sub OpenObject( _
      ByVal sSessionId As String _
)


   Static aArgs(0) As String
   aArgs(0) = "sSessionId"

   Try
      ' prc_vs here names the operation OpenObject. It is the same helper the String setters use,
      ' with a different operation string.
      Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", aArgs, sSessionId)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' No arguments. It only forwards, and it does not clear any state held by this object or its base.
''' </summary>
Public Sub CloseObject()

   Static aArgs(-1) As String

   Try
      Call ClntOrbHelper.prc_(CheckRef, "CloseObject", aArgs)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' All three optionals are sent even when omitted, as Nothing under their names. bNoReadFirst is an
''' Object, so any value passes through unchecked.
''' </summary>
Public Sub OpenRecordSet( _
      Optional ByVal sWhere As Object = Nothing, _
      Optional ByVal sSortedBy As Object = Nothing, _
      Optional ByVal bNoReadFirst As Object = Nothing _
)


   Static aArgs(2) As String
   aArgs(0) = "sWhere"
   aArgs(1) = "sSortedBy"
   aArgs(2) = "bNoReadFirst"

   Try
      ' prc_vvvvvv has three vv pairs, one for each of sWhere, sSortedBy and bNoReadFirst.
      Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", aArgs, sWhere, sSortedBy, bNoReadFirst)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Counterpart of OpenRecordSet, with no arguments. Nothing here stops a call without a prior open;
''' any such check happens in the helper or beyond.
''' </summary>
Public Sub CloseRecordSet()

   Static aArgs(-1) As String

   Try
      Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", aArgs)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Returns an Integer count taken in a separate call from ObjektLeseFelder.
''' </summary>
Public Function ObjektLeseFelderAnzahl() As Integer

   Static aArgs(-1) As String

   Dim vErg As Integer

   Try
      vErg = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", aArgs)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Returns an Integer count taken in a separate call from ObjektSchreibFelder.
''' </summary>
Public Function ObjektSchreibFelderAnzahl() As Integer

   Static aArgs(-1) As String

   Dim vErg As Integer

   Try
      vErg = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", aArgs)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Parameterized property: sFelder indexes both the get and the set, and it is sent with each.
''' </summary>
Public Property RecordSet( _
      ByVal sFelder As Object _
) As Object

   Get

      Static aArgs(0) As String
      aArgs(0) = "sFelder"

      Dim vErg As Object

      Try
         ' fnv_vv: sFelder goes by value as an Object, and the result comes back as an Object.
         vErg = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", aArgs, sFelder)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Object)
      ' The setter sends sFelder before value, matching the two names at indexes 0 and 1.
      Static aArgs(1) As String
      aArgs(0) = "sFelder"
      aArgs(1) = "value"

      Try
         Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", aArgs, sFelder, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' sFelder is optional. Omitting it sends Nothing under the name "sFelder".
''' </summary>
Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

   Static aArgs(0) As String
   aArgs(0) = "sFelder"

   Dim vErg As Object

   Try
      vErg = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", aArgs, sFelder)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Read-only Object, fetched fresh on every access.
''' </summary>
Public ReadOnly Property Liste As Object 
   Get

      Static aArgs(-1) As String

      Dim vErg As Object

      Try
         vErg = ClntOrbHelper.fnv_(CheckRef, "get_Liste", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Feld is ByRef String, and the rs pair in fnv_rsvs is the only by-reference String argument in
''' this class. Whatever the helper stores in it reaches the caller's variable, alongside the Object
''' result.
''' </summary>
Public Function FeldLesen( _
      ByRef Feld As String, _
      ByVal Where As String _
) As Object

   Static aArgs(1) As String
   aArgs(0) = "Feld"
   aArgs(1) = "Where"

   Dim vErg As Object

   Try
      ' Where is passed by value as a String (vs). It is forwarded as text without any checks
      ' here.
      vErg = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", aArgs, Feld, Where)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Same argument shape as RecordSetLesen. Only the operation name differs.
''' </summary>
Public Function FelderLesen( _
      ByVal Felder As Object, _
      ByVal Where As String _
) As Object

   Static aArgs(1) As String
   aArgs(0) = "Felder"
   aArgs(1) = "Where"

   Dim vErg As Object

   Try
      ' fnv_vvvs: Felder goes as a by-value Object, and Where as a by-value String.
      vErg = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", aArgs, Felder, Where)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Same helper and arguments as FelderLesen, under the RecordSetLesen operation name.
''' </summary>
Public Function RecordSetLesen( _
      ByVal Felder As Object, _
      ByVal Where As String _
) As Object

   Static aArgs(1) As String
   aArgs(0) = "Felder"
   aArgs(1) = "Where"

   Dim vErg As Object

   Try
      vErg = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", aArgs, Felder, Where)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' Read/write Integer position. Setting it is one put_ call, and no range is checked here.
''' </summary>
Public Property AbsolutePosition As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Integer)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Boolean flag read fresh on every access through fnb_.
''' </summary>
Public ReadOnly Property BOF As Boolean 
   Get

      Static aArgs(-1) As String

      Dim vErg As Boolean

      Try
         vErg = ClntOrbHelper.fnb_(CheckRef, "get_BOF", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Count and RowCount are separate operations, each fetched independently.
''' </summary>
Public ReadOnly Property Count As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_Count", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Boolean flag read fresh on every access through fnb_.
''' </summary>
Public ReadOnly Property EOF As Boolean 
   Get

      Static aArgs(-1) As String

      Dim vErg As Boolean

      Try
         vErg = ClntOrbHelper.fnb_(CheckRef, "get_EOF", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Read-only Boolean. Nothing here uses it to block Edit or Update.
''' </summary>
Public ReadOnly Property LockEdits As Boolean 
   Get

      Static aArgs(-1) As String

      Dim vErg As Boolean

      Try
         vErg = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Read-only String, fetched fresh on every access.
''' </summary>
Public ReadOnly Property NameEnvironment As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

Public ReadOnly Property NameConnection As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

Public ReadOnly Property NameRecordSet As String 
   Get

      Static aArgs(-1) As String

      Dim vErg As String

      Try
         vErg = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Single-typed position, using fnf_ for reads and prc_vf for writes. No range check is made here.
''' </summary>
Public Property PercentPosition As Single 
   Get

      Static aArgs(-1) As String

      Dim vErg As Single

      Try
         vErg = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
   Set(ByVal Value As Single)
      Static aArgs(0) As String
      aArgs(0) = "value"

      Try
         Call ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", aArgs, value)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
   End Set
End Property

''' <summary>
''' Boolean flag read fresh on every access through fnb_.
''' </summary>
Public ReadOnly Property Restartable As Boolean 
   Get

      Static aArgs(-1) As String

      Dim vErg As Boolean

      Try
         vErg = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Integer read through get_RowCount, separate from Count.
''' </summary>
Public ReadOnly Property RowCount As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Returned as an Integer, unlike the Boolean flags BOF, EOF, LockEdits and Restartable, so callers
''' must compare it numerically.
''' </summary>
Public ReadOnly Property Updatable As Integer 
   Get

      Static aArgs(-1) As String

      Dim vErg As Integer

      Try
         vErg = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", aArgs)
      
      Catch vbExc As PCSVBException
         Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
      End Try
      
      Return vErg
   End Get
End Property

''' <summary>
''' Returns the Integer produced by the NummerZiehen operation. It does not touch the Nummer
''' property.
''' </summary>
Public Function NummerZiehen() As Integer

   Static aArgs(-1) As String

   Dim vErg As Integer

   Try
      vErg = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", aArgs)
      
   Catch vbExc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
   
   Return vErg
End Function

''' <summary>
''' No arguments and no local state. Edit, AddNew, Update and Delete each forward one operation, in
''' whatever order the caller uses.
''' </summary>
Public Sub Edit()

   Static aArgs(-1) As String

   Try
      Call ClntOrbHelper.prc_(CheckRef, "Edit", aArgs)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' nNummer is optional and sent as Nothing when omitted. It is the only member here through which a
''' Nummer value can be passed to the helper.
''' </summary>
Public Sub AddNew( _
      Optional ByVal nNummer As Object = Nothing _
)


   Static aArgs(0) As String
   aArgs(0) = "nNummer"

   Try
      Call ClntOrbHelper.prc_vv(CheckRef, "AddNew", aArgs, nNummer)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' No arguments. Field values set beforehand were each sent at the time of setting, so this call
''' carries none.
''' </summary>
Public Sub Update()

   Static aArgs(-1) As String

   Try
      Call ClntOrbHelper.prc_(CheckRef, "Update", aArgs)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' No arguments. It acts on whatever the helper treats as current.
''' </summary>
Public Sub Delete()

   Static aArgs(-1) As String

   Try
      Call ClntOrbHelper.prc_(CheckRef, "Delete", aArgs)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' nZeilen is a by-value Integer (vl), and KennungLesen an Object (vv). No sign or range check is
''' made here.
''' </summary>
Public Sub Move( _
      ByVal nZeilen As Integer, _
      Optional ByVal KennungLesen As Object = Nothing _
)


   Static aArgs(1) As String
   aArgs(0) = "nZeilen"
   aArgs(1) = "KennungLesen"

   Try
      Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", aArgs, nZeilen, KennungLesen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' KennungLesen is optional and sent as Nothing when omitted. The same holds for MoveLast, MoveNext
''' and MovePrevious.
''' </summary>
Public Sub MoveFirst( _
      Optional ByVal KennungLesen As Object = Nothing _
)


   Static aArgs(0) As String
   aArgs(0) = "KennungLesen"

   Try
      Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", aArgs, KennungLesen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Same argument shape as MoveFirst, under the MoveLast operation.
''' </summary>
Public Sub MoveLast( _
      Optional ByVal KennungLesen As Object = Nothing _
)


   Static aArgs(0) As String
   aArgs(0) = "KennungLesen"

   Try
      Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast", aArgs, KennungLesen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Same argument shape as MoveFirst, under the MoveNext operation.
''' </summary>
Public Sub MoveNext( _
      Optional ByVal KennungLesen As Object = Nothing _
)


   Static aArgs(0) As String
   aArgs(0) = "KennungLesen"

   Try
      Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext", aArgs, KennungLesen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Same argument shape as MoveFirst, under the MovePrevious operation.
''' </summary>
Public Sub MovePrevious( _
      Optional ByVal KennungLesen As Object = Nothing _
)


   Static aArgs(0) As String
   aArgs(0) = "KennungLesen"

   Try
      Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", aArgs, KennungLesen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' Sends nZeilen as a by-value Integer through prc_vl, the same helper the Integer setters use.
''' </summary>
Public Sub Requery( _
      ByVal nZeilen As Integer _
)


   Static aArgs(0) As String
   aArgs(0) = "nZeilen"

   Try
      Call ClntOrbHelper.prc_vl(CheckRef, "Requery", aArgs, nZeilen)
   
   Catch vbExc As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbExc.p_description, -2146828288 + vbExc.number)
   End Try
End Sub

''' <summary>
''' These overrides only forward to the base class. They exist so that the interface forwarders at
''' the end of the class have class members to call. The behaviour stays that of IXRORIOObject.
''' </summary>
Public Overrides Property StringRef As String
   Get
      StringRef = MyBase.StringRef
   End Get
   Set(ByVal Value As String)
      MyBase.StringRef = Value
   End Set
End Property

Public Overrides Property NoDestroy As Boolean 
   Get
      NoDestroy = MyBase.NoDestroy
   End Get
   Set(ByVal Value As Boolean) 
      MyBase.NoDestroy = Value
   End Set
End Property


''' <summary>
''' Plain value container for RecordLesen and RecordSchreiben. ComVisible(False) keeps it off the
''' COM surface, and Serializable lets .NET serializers handle it. Its field order mirrors the
''' parameters of NachrichtenZusatz105Lesen.
''' </summary>
<System.Serializable, System.Runtime.InteropServices.ComVisible(False)>
Public Structure Record 
   ''' <summary>
   ''' Filled by RecordLesen but ignored by RecordSchreiben, which has no slot for it.
   ''' </summary>
   Public nNummer As Integer 
   Public lNachrichtNr As Integer 
   Public sLeistungserbringerIK As String
   Public sKrankenkassenIK As String
   Public sAbrechnungsCode As String
   Public sTarifKennzeichen As String
   Public sRechnungsArt As String
   Public sRechnungsNrIntern As String
   Public sBelegNrIntern As String
   Public sRechnungsNrExtern As String
   Public sBelegNrExtern As String
   ''' <summary>
   ''' Left at DateTime.MinValue when RecordLesen gets Nothing for this slot.
   ''' </summary>
   Public dAbrechnungsDatum As Date 
   Public lGesamtbetragBrutto As Integer 
   Public lGesamtbetragZuzahlung As Integer 
End Structure   


''' <summary>
''' ComVisible(False), so only .NET callers see it. It builds a Record from one bulk read instead of
''' 14 property calls.
''' </summary>
<System.Runtime.InteropServices.ComVisible(False)>
Public Function RecordLesen() As NachrichtenZusatz105.Record

   Dim r As New NachrichtenZusatz105.Record
   ' argArr(13) holds 14 Object slots, indexes 0 to 13, and all of them start as Nothing.
   Dim argArr(13) As Object 

	' Array elements are passed ByRef directly, so whatever the call leaves in each parameter
	' lands in the matching slot. A COMException from this call propagates, and no Record is
	' returned.
	NachrichtenZusatz105Lesen(argArr(0), argArr(1), argArr(2), argArr(3), argArr(4), argArr(5), argArr(6), argArr(7), argArr(8), argArr(9), argArr(10), argArr(11), argArr(12), argArr(13))

  ' Convert.ToInt32 turns Nothing into 0 and rounds a Double to the nearest even number, so 2.5
  ' gives 2 and 3.5 gives 4. Non-numeric text throws FormatException, DBNull throws
  ' InvalidCastException, and these exceptions are not turned into COMException.
  r.nNummer = Convert.ToInt32(argArr(0))
  r.lNachrichtNr = Convert.ToInt32(argArr(1))
  ' Convert.ToString accepts any slot contents and calls ToString on non-null values, so a number
  ' stored here comes back as its text.
  r.sLeistungserbringerIK = Convert.ToString(argArr(2))
  r.sKrankenkassenIK = Convert.ToString(argArr(3))
  r.sAbrechnungsCode = Convert.ToString(argArr(4))
  r.sTarifKennzeichen = Convert.ToString(argArr(5))
  r.sRechnungsArt = Convert.ToString(argArr(6))
  r.sRechnungsNrIntern = Convert.ToString(argArr(7))
  r.sBelegNrIntern = Convert.ToString(argArr(8))
  r.sRechnungsNrExtern = Convert.ToString(argArr(9))
  r.sBelegNrExtern = Convert.ToString(argArr(10))
  ' Convert.ToDateTime turns Nothing into DateTime.MinValue and parses a string using the current
  ' culture, so the same text can give different dates on machines with different settings.
  r.dAbrechnungsDatum = Convert.ToDateTime(argArr(11)) 
  ' A value beyond the Int32 range makes Convert.ToInt32 throw OverflowException.
  r.lGesamtbetragBrutto = Convert.ToInt32(argArr(12)) 
  r.lGesamtbetragZuzahlung = Convert.ToInt32(argArr(13)) 

   ' r is a structure, so the caller receives its own copy.
   RecordLesen = r

End Function

''' <summary>
''' ComVisible(False). It writes the 13 fields of r in one bulk call and returns an Integer.
''' </summary>
<System.Runtime.InteropServices.ComVisible(False)>
Public Function RecordSchreiben(ByVal r As NachrichtenZusatz105.Record) As Integer

   ' Boxed into an Object so it can be converted back after the call.
   Dim vNachrichtNr As Object = r.lNachrichtNr

	' r.nNummer is not sent, and the field order matches the parameters of
	' NachrichtenZusatz105Schreiben.
	NachrichtenZusatz105Schreiben(vNachrichtNr, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sAbrechnungsCode, r.sTarifKennzeichen, r.sRechnungsArt, r.sRechnungsNrIntern, r.sBelegNrIntern, r.sRechnungsNrExtern, r.sBelegNrExtern, r.dAbrechnungsDatum, r.lGesamtbetragBrutto, r.lGesamtbetragZuzahlung)

   ' The parameter is ByVal, so the call leaves vNachrichtNr unchanged and the result equals
   ' r.lNachrichtNr: a Record with lNachrichtNr 42 returns 42.
   RecordSchreiben = Convert.ToInt32(vNachrichtNr)

End Function

''' <summary>
''' Private explicit implementation. Calls made through INachrichtenZusatz105 land here and take the
''' same path as the public Export, including its error conversion.
''' </summary>
Private Function INachrichtenZusatz105_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatz105.Export
	Return Me.Export(isStruktur)
End Function

''' <summary>
''' vDummy keeps its Nothing default here as well, so interface callers may leave it out.
''' </summary>
Private Sub INachrichtenZusatz105_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatz105.Import
	Call Me.Import(vVorgabe, vDummy)
End Sub

Private Function INachrichtenZusatz105_ObjektLeseFelder() As Object Implements INachrichtenZusatz105.ObjektLeseFelder
	Return Me.ObjektLeseFelder()
End Function

Private Function INachrichtenZusatz105_ObjektSchreibFelder() As Object Implements INachrichtenZusatz105.ObjektSchreibFelder
	Return Me.ObjektSchreibFelder()
End Function

''' <summary>
''' ByRef is kept through both layers, so values stored for an interface caller reach that caller's
''' variables just as with a direct call.
''' </summary>
Private Sub INachrichtenZusatz105_NachrichtenZusatz105Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef lNachrichtNr As Object = Nothing, Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef sRechnungsNrIntern As Object = Nothing, Optional ByRef sBelegNrIntern As Object = Nothing, Optional ByRef sRechnungsNrExtern As Object = Nothing, Optional ByRef sBelegNrExtern As Object = Nothing, Optional ByRef dAbrechnungsDatum As Object = Nothing, Optional ByRef lGesamtbetragBrutto As Object = Nothing, Optional ByRef lGesamtbetragZuzahlung As Object = Nothing) Implements INachrichtenZusatz105.NachrichtenZusatz105Lesen
	Call Me.NachrichtenZusatz105Lesen(nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung)
End Sub

''' <summary>
''' The argument order must stay identical to the public method's parameter list, because the values
''' are passed by position.
''' </summary>
Private Sub INachrichtenZusatz105_NachrichtenZusatz105Schreiben(Optional ByVal lNachrichtNr As Object = Nothing, Optional ByVal sLeistungserbringerIK As Object = Nothing, Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing, Optional ByVal sRechnungsNrIntern As Object = Nothing, Optional ByVal sBelegNrIntern As Object = Nothing, Optional ByVal sRechnungsNrExtern As Object = Nothing, Optional ByVal sBelegNrExtern As Object = Nothing, Optional ByVal dAbrechnungsDatum As Object = Nothing, Optional ByVal lGesamtbetragBrutto As Object = Nothing, Optional ByVal lGesamtbetragZuzahlung As Object = Nothing) Implements INachrichtenZusatz105.NachrichtenZusatz105Schreiben
	Call Me.NachrichtenZusatz105Schreiben(lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung)
End Sub

''' <summary>
''' Read-only on the interface too, matching the public Nummer.
''' </summary>
Private ReadOnly Property INachrichtenZusatz105_Nummer() As Integer Implements INachrichtenZusatz105.Nummer
	Get
		Return Me.Nummer
	End Get
End Property

''' <summary>
''' Both get and set delegate, so interface writes go through the same put_ call.
''' </summary>
Private Property INachrichtenZusatz105_NachrichtNr() As Integer Implements INachrichtenZusatz105.NachrichtNr
	Get
		Return Me.NachrichtNr
	End Get
	Set(ByVal Value As Integer)
		Me.NachrichtNr = Value
	End Set
End Property

Private Property INachrichtenZusatz105_LeistungserbringerIK() As String Implements INachrichtenZusatz105.LeistungserbringerIK
	Get
		Return Me.LeistungserbringerIK
	End Get
	Set(ByVal Value As String)
		Me.LeistungserbringerIK = Value
	End Set
End Property

Private Property INachrichtenZusatz105_KrankenkassenIK() As String Implements INachrichtenZusatz105.KrankenkassenIK
	Get
		Return Me.KrankenkassenIK
	End Get
	Set(ByVal Value As String)
		Me.KrankenkassenIK = Value
	End Set
End Property

Private Property INachrichtenZusatz105_AbrechnungsCode() As String Implements INachrichtenZusatz105.AbrechnungsCode
	Get
		Return Me.AbrechnungsCode
	End Get
	Set(ByVal Value As String)
		Me.AbrechnungsCode = Value
	End Set
End Property

''' <summary>
''' Uses the lowercase-k property name, matching the public member that it calls.
''' </summary>
Private Property INachrichtenZusatz105_Tarifkennzeichen() As String Implements INachrichtenZusatz105.Tarifkennzeichen
	Get
		Return Me.Tarifkennzeichen
	End Get
	Set(ByVal Value As String)
		Me.Tarifkennzeichen = Value
	End Set
End Property

Private Property INachrichtenZusatz105_Rechnungsart() As String Implements INachrichtenZusatz105.Rechnungsart
	Get
		Return Me.Rechnungsart
	End Get
	Set(ByVal Value As String)
		Me.Rechnungsart = Value
	End Set
End Property

Private Property INachrichtenZusatz105_RechnungsNrIntern() As String Implements INachrichtenZusatz105.RechnungsNrIntern
	Get
		Return Me.RechnungsNrIntern
	End Get
	Set(ByVal Value As String)
		Me.RechnungsNrIntern = Value
	End Set
End Property

Private Property INachrichtenZusatz105_BelegNrIntern() As String Implements INachrichtenZusatz105.BelegNrIntern
	Get
		Return Me.BelegNrIntern
	End Get
	Set(ByVal Value As String)
		Me.BelegNrIntern = Value
	End Set
End Property

Private Property INachrichtenZusatz105_RechnungsNrExtern() As String Implements INachrichtenZusatz105.RechnungsNrExtern
	Get
		Return Me.RechnungsNrExtern
	End Get
	Set(ByVal Value As String)
		Me.RechnungsNrExtern = Value
	End Set
End Property

Private Property INachrichtenZusatz105_BelegNrExtern() As String Implements INachrichtenZusatz105.BelegNrExtern
	Get
		Return Me.BelegNrExtern
	End Get
	Set(ByVal Value As String)
		Me.BelegNrExtern = Value
	End Set
End Property

Private Property INachrichtenZusatz105_AbrechnungsDatum() As Date Implements INachrichtenZusatz105.AbrechnungsDatum
	Get
		Return Me.AbrechnungsDatum
	End Get
	Set(ByVal Value As Date)
		Me.AbrechnungsDatum = Value
	End Set
End Property

Private Property INachrichtenZusatz105_GesamtbetragBrutto() As Integer Implements INachrichtenZusatz105.GesamtbetragBrutto
	Get
		Return Me.GesamtbetragBrutto
	End Get
	Set(ByVal Value As Integer)
		Me.GesamtbetragBrutto = Value
	End Set
End Property

Private Property INachrichtenZusatz105_GesamtbetragZuzahlung() As Integer Implements INachrichtenZusatz105.GesamtbetragZuzahlung
	Get
		Return Me.GesamtbetragZuzahlung
	End Get
	Set(ByVal Value As Integer)
		Me.GesamtbetragZuzahlung = Value
	End Set
End Property

''' <summary>
''' sFeldName is forwarded as the index on both get and set of the default property.
''' </summary>
Private Property INachrichtenZusatz105_Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatz105.Feld
	Get
		Return Me.Feld(sFeldName)
	End Get
	Set(ByVal Value As Object)
		Me.Feld(sFeldName) = Value
	End Set
End Property

Private ReadOnly Property INachrichtenZusatz105_ObjektKennung() As Object Implements INachrichtenZusatz105.ObjektKennung
	Get
		Return Me.ObjektKennung
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_ObjektEintrag() As String Implements INachrichtenZusatz105.ObjektEintrag
	Get
		Return Me.ObjektEintrag
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_ObjektKriterien() As Object Implements INachrichtenZusatz105.ObjektKriterien
	Get
		Return Me.ObjektKriterien
	End Get
End Property

Private Function INachrichtenZusatz105_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz105.RecordSetAusgabe
	Return Me.RecordSetAusgabe(sFelder)
End Function

Private Sub INachrichtenZusatz105_OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatz105.OpenObject
	Call Me.OpenObject(sSessionId)
End Sub

Private Sub INachrichtenZusatz105_CloseObject() Implements INachrichtenZusatz105.CloseObject
	Call Me.CloseObject()
End Sub

Private Sub INachrichtenZusatz105_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatz105.OpenRecordSet
	Call Me.OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
End Sub

Private Sub INachrichtenZusatz105_CloseRecordSet() Implements INachrichtenZusatz105.CloseRecordSet
	Call Me.CloseRecordSet()
End Sub

Private Function INachrichtenZusatz105_ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatz105.ObjektLeseFelderAnzahl
	Return Me.ObjektLeseFelderAnzahl()
End Function

Private Function INachrichtenZusatz105_ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatz105.ObjektSchreibFelderAnzahl
	Return Me.ObjektSchreibFelderAnzahl()
End Function

''' <summary>
''' sFelder is forwarded as the index in both directions.
''' </summary>
Private Property INachrichtenZusatz105_RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatz105.RecordSet
	Get
		Return Me.RecordSet(sFelder)
	End Get
	Set(ByVal Value As Object)
		Me.RecordSet(sFelder) = Value
	End Set
End Property

Private Function INachrichtenZusatz105_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz105.Objekt
	Return Me.Objekt(sFelder)
End Function

Private ReadOnly Property INachrichtenZusatz105_Liste() As Object Implements INachrichtenZusatz105.Liste
	Get
		Return Me.Liste
	End Get
End Property

''' <summary>
''' Feld stays ByRef, so a value the helper stores reaches the interface caller.
''' </summary>
Private Function INachrichtenZusatz105_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachrichtenZusatz105.FeldLesen
	Return Me.FeldLesen(Feld, Where)
End Function

Private Function INachrichtenZusatz105_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatz105.FelderLesen
	Return Me.FelderLesen(Felder, Where)
End Function

Private Function INachrichtenZusatz105_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatz105.RecordSetLesen
	Return Me.RecordSetLesen(Felder, Where)
End Function

Private Property INachrichtenZusatz105_AbsolutePosition() As Integer Implements INachrichtenZusatz105.AbsolutePosition
	Get
		Return Me.AbsolutePosition
	End Get
	Set(ByVal Value As Integer)
		Me.AbsolutePosition = Value
	End Set
End Property

Private ReadOnly Property INachrichtenZusatz105_BOF() As Boolean Implements INachrichtenZusatz105.BOF
	Get
		Return Me.BOF
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_Count() As Integer Implements INachrichtenZusatz105.Count
	Get
		Return Me.Count
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_EOF() As Boolean Implements INachrichtenZusatz105.EOF
	Get
		Return Me.EOF
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_LockEdits() As Boolean Implements INachrichtenZusatz105.LockEdits
	Get
		Return Me.LockEdits
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_NameEnvironment() As String Implements INachrichtenZusatz105.NameEnvironment
	Get
		Return Me.NameEnvironment
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_NameConnection() As String Implements INachrichtenZusatz105.NameConnection
	Get
		Return Me.NameConnection
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_NameRecordSet() As String Implements INachrichtenZusatz105.NameRecordSet
	Get
		Return Me.NameRecordSet
	End Get
End Property

Private Property INachrichtenZusatz105_PercentPosition() As Single Implements INachrichtenZusatz105.PercentPosition
	Get
		Return Me.PercentPosition
	End Get
	Set(ByVal Value As Single)
		Me.PercentPosition = Value
	End Set
End Property

Private ReadOnly Property INachrichtenZusatz105_Restartable() As Boolean Implements INachrichtenZusatz105.Restartable
	Get
		Return Me.Restartable
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_RowCount() As Integer Implements INachrichtenZusatz105.RowCount
	Get
		Return Me.RowCount
	End Get
End Property

Private ReadOnly Property INachrichtenZusatz105_Updatable() As Integer Implements INachrichtenZusatz105.Updatable
	Get
		Return Me.Updatable
	End Get
End Property

Private Function INachrichtenZusatz105_NummerZiehen() As Integer Implements INachrichtenZusatz105.NummerZiehen
	Return Me.NummerZiehen()
End Function

Private Sub INachrichtenZusatz105_Edit() Implements INachrichtenZusatz105.Edit
	Call Me.Edit()
End Sub

''' <summary>
''' nNummer is forwarded even when omitted, as Nothing.
''' </summary>
Private Sub INachrichtenZusatz105_AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatz105.AddNew
	Call Me.AddNew(nNummer)
End Sub

Private Sub INachrichtenZusatz105_Update() Implements INachrichtenZusatz105.Update
	Call Me.Update()
End Sub

Private Sub INachrichtenZusatz105_Delete() Implements INachrichtenZusatz105.Delete
	Call Me.Delete()
End Sub

''' <summary>
''' nZeilen is passed through unchanged, with no check at this layer.
''' </summary>
Private Sub INachrichtenZusatz105_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz105.Move
	Call Me.Move(nZeilen, KennungLesen)
End Sub

Private Sub INachrichtenZusatz105_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz105.MoveFirst
	Call Me.MoveFirst(KennungLesen)
End Sub

Private Sub INachrichtenZusatz105_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz105.MoveLast
	Call Me.MoveLast(KennungLesen)
End Sub

Private Sub INachrichtenZusatz105_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz105.MoveNext
	Call Me.MoveNext(KennungLesen)
End Sub

Private Sub INachrichtenZusatz105_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz105.MovePrevious
	Call Me.MovePrevious(KennungLesen)
End Sub

Private Sub INachrichtenZusatz105_Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatz105.Requery
	Call Me.Requery(nZeilen)
End Sub

''' <summary>
''' Goes to the override above, which reads and writes MyBase.StringRef.
''' </summary>
Private Property INachrichtenZusatz105_StringRef() As String Implements INachrichtenZusatz105.StringRef
	Get
		Return Me.StringRef
	End Get
	Set(ByVal Value As String)
		Me.StringRef = Value
	End Set
End Property

''' <summary>
''' Goes to the override above, which reads and writes MyBase.NoDestroy.
''' </summary>
Private Property INachrichtenZusatz105_NoDestroy() As Boolean Implements INachrichtenZusatz105.NoDestroy
	Get
		Return Me.NoDestroy
	End Get
	Set(ByVal Value As Boolean)
		Me.NoDestroy = Value
	End Set
End Property

End Class
