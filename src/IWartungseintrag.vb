''' <summary>
''' Declares the .NET view of one COM interface, matched by the GUID, so managed code can drive a
''' single kind of record object through early-bound vtable calls or, since no InterfaceType
''' attribute is given and interop then assumes a dual interface, through IDispatch with the listed
''' DispIds. Each record field is reachable three ways: as its own property, through the
''' string-keyed default property Feld, and in bulk through the paired read and write methods, which
''' pass every field positionally as a VARIANT. A second group of members opens, walks, edits and
''' closes a set of such records. Because the attribute marks the interface as imported, member
''' order here must match the COM vtable slot for slot, and each DispId must match the COM type, so
''' members must not be reordered, inserted or renumbered.
''' </summary>
<System.Runtime.InteropServices.ComImportAttribute(), _
 System.Runtime.InteropServices.GuidAttribute("4ABB9C3B-032B-54F9-9D48-72AAF49FA4D0")> _
Public Interface IWartungseintrag
    ''' <summary>
    ''' Object parameters and results marked Struct cross as VARIANTs, and the returned VARIANT is
    ''' turned back into a .NET object by the marshaller. Leaving isStruktur out sends a null
    ''' reference, which the marshaller passes as an empty VARIANT (VT_EMPTY), not as a
    ''' missing-argument marker.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020000)> _
    Function Export(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' vVorgabe must be supplied, while vDummy may be left out and then arrives as an empty
    ''' VARIANT. Both are passed by value, so nothing the callee does to them comes back to the
    ''' caller.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020001)> _
    Sub Import(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal vVorgabe As Object, _
               <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)

    ''' <summary>
    ''' Takes no arguments and returns a VARIANT. Its element count is also available as a plain
    ''' Integer from ObjektLeseFelderAnzahl.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020002)> _
    Function ObjektLeseFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Counterpart of ObjektLeseFelder, whose element count is returned as an Integer by
    ''' ObjektSchreibFelderAnzahl.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020003)> _
    Function ObjektSchreibFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Returns a VARIANT with no arguments, so the caller must check its runtime type before using
    ''' it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020004)> _
    Function ObjektIdentifikationsFelder() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Every parameter is a by-reference VARIANT marked In and Out, so the COM side receives
    ''' pointers, and whatever it stores is copied back into the caller's variables after the call.
    ''' For an Optional ByRef argument that is left out, VB passes a hidden temporary, so that
    ''' output is simply dropped. For example, WartungseintragLesen(, k) hands a temporary to
    ''' nNummer and k to sKennung, and only k receives a value. The order is that of
    ''' WartungseintragSchreiben with nNummer put in front, fifteen parameters against fourteen.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020005)> _
    Sub WartungseintragLesen(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef vHinweis As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sTypAnfrage As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef lPriorität As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sTicketIntern As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sTicketIXRORIO As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sStatus As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef dDatum As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sMandant As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sBenutzer As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sRückmeldung As Object = Nothing, _
                             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sMitarbeiterIXRORIO As Object = Nothing)

    ''' <summary>
    ''' The four by-reference VARIANTs line up with the four read-only String properties
    ''' ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert. No member of
    ''' this interface accepts these values as input.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020006)> _
    Sub ModifikationsNachweisLesen(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, _
                                   <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
                                   <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, _
                                   <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' All fourteen arguments go by value, so nothing comes back through them, and any argument
    ''' left out arrives as an empty VARIANT. Because every parameter is Object, the compiler cannot
    ''' catch swapped positions. Passing a type value in the sTypAnfrage slot compiles without
    ''' complaint. There is no number parameter, which matches Nummer being read-only.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020007)> _
    Sub WartungseintragSchreiben(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal vHinweis As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sTypAnfrage As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal lPriorität As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sTicketIntern As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sTicketIXRORIO As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sStatus As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal dDatum As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sMandant As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sBenutzer As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sRückmeldung As Object = Nothing, _
                                 <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sMitarbeiterIXRORIO As Object = Nothing)

    ''' <summary>
    ''' Integer crosses as a 32-bit COM long. Apart from the Nummer properties and
    ''' WartungseintragLesen, the only member with an nNummer input is AddNew.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020008)> _
    ReadOnly Property Nummer() As Integer

    ''' <summary>
    ''' Read-only, like the other three audit properties that follow. The returned BSTR is copied
    ''' into a new .NET String, and no setter exists, so these values can only be read.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020009)> _
    ReadOnly Property ZeitHinzugefügt() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002000A)> _
    ReadOnly Property BenutzerHinzugefügt() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002000B)> _
    ReadOnly Property ZeitModifiziert() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002000C)> _
    ReadOnly Property BenutzerModifiziert() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' From this member on, the next DispId is two higher after each read-write property, including
    ''' Feld, RecordSet, AbsolutePosition, PercentPosition and StringRef, and one higher after every
    ''' other member. For example, &amp;H6002000D is followed by &amp;H6002000F. The ids are
    ''' therefore not consecutive and must be kept exactly as they stand.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002000D)> _
    Property Kennung() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002000F)> _
    Property Bezeichnung() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Unlike the neighbouring String properties, this one is a VARIANT, matching vHinweis in the
    ''' bulk methods. It can therefore hold a value of any automation type, and a VT_NULL value
    ''' comes back to .NET as DBNull.Value rather than Nothing.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020011)> _
    Property Hinweis() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    <System.Runtime.InteropServices.DispIdAttribute(&H60020013)> _
    Property Typ() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020015)> _
    Property TypAnfrage() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' The property is a 32-bit Integer, but the matching lPriorität in the bulk read and write
    ''' methods crosses as a VARIANT. There, the compiler does not check its type.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020017)> _
    Property Priorität() As Integer

    <System.Runtime.InteropServices.DispIdAttribute(&H60020019)> _
    Property TicketIntern() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002001B)> _
    Property TicketIXRORIO() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H6002001D)> _
    Property Status() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Date is marshalled as an OLE Automation DATE, a double counting days. The matching dDatum in
    ''' the bulk methods travels as a VARIANT instead.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002001F)> _
    Property Datum() As Date

    <System.Runtime.InteropServices.DispIdAttribute(&H60020021)> _
    Property Mandant() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020023)> _
    Property Benutzer() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020025)> _
    Property Rückmeldung() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020027)> _
    Property MitarbeiterIXRORIO() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Because it is the default member, obj("Kennung") in VB is the same call as
    ''' obj.Feld("Kennung"), for both reading and assignment. The field name crosses as a BSTR and
    ''' the value as a VARIANT, so callers must convert the result themselves.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020029)> _
    Default Property Feld(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sFeldName As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Read-only VARIANT, unlike ObjektEintrag, which returns a BSTR copied into a String.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002002B)> _
    ReadOnly Property ObjektKennung() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    <System.Runtime.InteropServices.DispIdAttribute(&H6002002C)> _
    ReadOnly Property ObjektEintrag() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Read-only and returned as a VARIANT, so its runtime type is decided by the COM side.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002002D)> _
    ReadOnly Property ObjektKriterien() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' sFelder is optional and becomes an empty VARIANT when omitted. The result is a VARIANT of
    ''' whatever type the COM side returns.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002002E)> _
    Function RecordSetAusgabe(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' The session id is required. A Nothing String is passed as a null BSTR, not as an empty
    ''' VARIANT, because the parameter is typed BStr.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002002F)> _
    Sub OpenObject(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sSessionId As String)

    ''' <summary>
    ''' Parameterless counterpart of OpenObject.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020030)> _
    Sub CloseObject()

    ''' <summary>
    ''' All three arguments are optional VARIANTs. Even bNoReadFirst is not a Boolean, so passing
    ''' True sends VT_BOOL, while omitting it sends VT_EMPTY, and the two may be told apart by the
    ''' callee.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020031)> _
    Sub OpenRecordSet(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, _
                      <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, _
                      <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)

    ''' <summary>
    ''' Parameterless counterpart of OpenRecordSet.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020032)> _
    Sub CloseRecordSet()

    ''' <summary>
    ''' Returns the count as a plain 32-bit Integer rather than a VARIANT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020033)> _
    Function ObjektLeseFelderAnzahl() As Integer

    ''' <summary>
    ''' Same shape as ObjektLeseFelderAnzahl, for the write list.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020034)> _
    Function ObjektSchreibFelderAnzahl() As Integer

    ''' <summary>
    ''' The put and get halves of the parameterized RecordSet property share one id. The setter
    ''' receives sFelder together with the assigned value, and both cross as VARIANTs.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020035)> _
    Sub set_RecordSet(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal sFelder As Object, <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal value As Object)
    ''' <summary>
    ''' Because the pair is declared as two methods rather than one Property, VB code must call
    ''' get_RecordSet(f) and set_RecordSet(f, v) by name, with the index first and the value last.
    ''' The set-before-get order is part of the vtable layout and must stay.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020035)> _
    Function get_RecordSet(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal sFelder As Object) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' The argument is optional and may be left out. The result is an untyped VARIANT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020037)> _
    Function Objekt(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Read-only VARIANT with no arguments.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020038)> _
    ReadOnly Property Liste() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is a by-reference BSTR marked In and Out, so a String variable passed here may come
    ''' back changed. Passing a literal or expression makes VB use a temporary, and any change is
    ''' lost. Where is a required by-value string.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020039)> _
    Function FeldLesen(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByRef Feld As String, _
                       <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Takes the same argument shapes as RecordSetLesen: a VARIANT field argument plus a required
    ''' Where string. Only the returned VARIANT distinguishes the two calls to the caller.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002003A)> _
    Function FelderLesen(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object, _
                         <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Same signature as FelderLesen, so a call sent to the wrong one still compiles.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002003B)> _
    Function RecordSetLesen(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object, _
                            <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Read-write 32-bit position, so its DispId is followed by a gap of two.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002003C)> _
    Property AbsolutePosition() As Integer

    ''' <summary>
    ''' Boolean crosses as VARIANT_BOOL, where true is -1 and false is 0, and is converted to a .NET
    ''' Boolean on return.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002003E)> _
    ReadOnly Property BOF() As Boolean

    ''' <summary>
    ''' Read-only Integer, declared separately from RowCount, which has the same type.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002003F)> _
    ReadOnly Property Count() As Integer

    ''' <summary>
    ''' Read-only flag with the same VARIANT_BOOL conversion as BOF.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020040)> _
    ReadOnly Property EOF() As Boolean

    ''' <summary>
    ''' Read-only Boolean.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020041)> _
    ReadOnly Property LockEdits() As Boolean

    ''' <summary>
    ''' The three Name properties are read-only BSTRs, each copied into a new String on every read.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020042)> _
    ReadOnly Property NameEnvironment() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020043)> _
    ReadOnly Property NameConnection() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    <System.Runtime.InteropServices.DispIdAttribute(&H60020044)> _
    ReadOnly Property NameRecordSet() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Single crosses as a 4-byte float. The property is read-write, hence the next DispId is two
    ''' higher.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020045)> _
    Property PercentPosition() As Single

    ''' <summary>
    ''' Read-only Boolean.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020047)> _
    ReadOnly Property Restartable() As Boolean

    ''' <summary>
    ''' Read-only Integer, distinct from Count.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020048)> _
    ReadOnly Property RowCount() As Integer

    ''' <summary>
    ''' Returns an Integer, not a Boolean like LockEdits and Restartable, so callers test it as a
    ''' number.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020049)> _
    ReadOnly Property Updatable() As Integer

    ''' <summary>
    ''' The Integer it returns fits AddNew's optional nNummer, which accepts it wrapped in a
    ''' VARIANT.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004A)> _
    Function NummerZiehen() As Integer

    ''' <summary>
    ''' Takes no arguments. Together with AddNew, Update and Delete, it uses only the object's
    ''' current state.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004B)> _
    Sub Edit()

    ''' <summary>
    ''' nNummer is optional. When omitted, it arrives as an empty VARIANT, so the callee can tell a
    ''' missing number from a supplied zero.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004C)> _
    Sub AddNew(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)

    ''' <summary>
    ''' Takes no arguments.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004D)> _
    Sub Update()

    ''' <summary>
    ''' Takes no arguments.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004E)> _
    Sub Delete()

    ''' <summary>
    ''' nZeilen is a required signed 32-bit Integer, so negative counts can be expressed.
    ''' KennungLesen is the same optional VARIANT flag that the four fixed Move methods take.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H6002004F)> _
    Sub Move(<System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer, _
             <System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    ''' <summary>
    ''' Each of the four fixed moves takes only the optional KennungLesen, which arrives as VT_EMPTY
    ''' when left out.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020050)> _
    Sub MoveFirst(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <System.Runtime.InteropServices.DispIdAttribute(&H60020051)> _
    Sub MoveLast(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <System.Runtime.InteropServices.DispIdAttribute(&H60020052)> _
    Sub MoveNext(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <System.Runtime.InteropServices.DispIdAttribute(&H60020053)> _
    Sub MovePrevious(<System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    ''' <summary>
    ''' nZeilen is required here, and unlike the Move methods there is no KennungLesen argument.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020054)> _
    Sub Requery(<System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer)

    ''' <summary>
    ''' Read-write BSTR, so the next DispId is two higher.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020055)> _
    Property StringRef() As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> String

    ''' <summary>
    ''' Read-write Boolean marshalled as VARIANT_BOOL. It is the last slot, so any member added to
    ''' the COM type would have to come after it.
    ''' </summary>
    <System.Runtime.InteropServices.DispIdAttribute(&H60020057)> _
    Property NoDestroy() As Boolean
End Interface
