''' <summary>
''' Declares the .NET view of an existing COM dual interface, identified by the Guid, so managed
''' code can call a COM object through a cast to this type. Calls through a typed reference go to
''' vtable slots in the order the members are declared here. Late-bound callers instead reach
''' members by their DispIds. Both the order and the DispId values must therefore match the COM side
''' exactly. Values cross as VARIANTs (Object), BSTRs (String), 32-bit longs (Integer), floats
''' (Single) and VARIANT_BOOLs (Boolean), and every result comes from the COM object behind the
''' reference, since an interface holds no state of its own.
''' </summary>
<Global.System.Runtime.InteropServices.ComImportAttribute(),  _
 Global.System.Runtime.InteropServices.Guid("9D4EF8DF-F424-5385-8354-C0179C9AA236")>  _
Public Interface IKHGesellschaft
    
    ''' <summary>
    ''' Both the optional argument and the result are untyped VARIANTs. The caller must check the
    ''' runtime type of what comes back before converting it. The brackets only let the member use
    ''' this name as an identifier.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743808)>  _
    Function [Export](<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal isStruktur As Object = Nothing) As Object
    
    ''' <summary>
    ''' Both parameters are In-only VARIANTs, so nothing is written back to the caller's variables.
    ''' Only vVorgabe is required.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743809)>  _
    Sub Import(<Global.System.Runtime.InteropServices.InAttribute()> ByVal vVorgabe As Object, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal vDummy As Object = Nothing)
    
    ''' <summary>
    ''' Parameterless and returns an untyped VARIANT. The same shape is used by the next two
    ''' functions, so callers should check what arrives at run time rather than assume a type.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743810)>  _
    Function ObjektLeseFelder() As Object
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743811)>  _
    Function ObjektSchreibFelder() As Object
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743812)>  _
    Function ObjektIdentifikationsFelder() As Object
    
    ''' <summary>
    ''' All sixteen parameters are optional In/Out VARIANTs passed ByRef. A caller passes variables
    ''' only for the values it wants, and the COM object may write into each one passed. nNummer and
    ''' the twelve string-named parameters line up with Nummer and the read-write properties IK
    ''' through AnsprechpartnerVertreter. The last three line up with the read-only Bindungen,
    ''' InhausPartner and KommunikationsPartner. Every value arrives as Object and needs converting.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743813)>  _
    Sub KrankenhausgesellschaftLesen(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef nNummer As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sIK As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sName As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sStraße As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sPLZ As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sOrt As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sTelefon As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sHinweis As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sAnsprechpartner As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sAnsprechpartnerFax As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef vBindungen As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef lInhausPartner As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef lKommunikationsPartner As Object = Nothing)
    
    ''' <summary>
    ''' Returns, as ByRef VARIANTs, the same four values that the read-only properties
    ''' ZeitHinzugefügt through BenutzerModifiziert give as typed BSTR strings.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743814)>  _
    Sub ModifikationsNachweisLesen(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sZeitHinzugefügt As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sZeitModifiziert As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute(),  _
     Global.System.Runtime.InteropServices.OutAttribute()> Optional ByRef sBenutzerModifiziert As Object = Nothing)
    
    ''' <summary>
    ''' Takes twelve optional In-only VARIANTs, in the same order as the read-write properties IK
    ''' through AnsprechpartnerVertreter. There is no parameter for Nummer, Bindungen, InhausPartner
    ''' or KommunikationsPartner, which matches their being read-only properties here.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743815)>  _
    Sub KrankenhausgesellschaftSchreiben(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sIK As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sName As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sStraße As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sPLZ As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sOrt As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sTelefon As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sHinweis As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sAnsprechpartner As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sAnsprechpartnerFax As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sAnsprechpartnerVertreter As Object = Nothing)
    
    ''' <summary>
    ''' Read-only 32-bit value. The only inbound number on this interface with the same base name is
    ''' the optional nNummer VARIANT of AddNew.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743816)>  _
    ReadOnly Property Nummer() As Integer
    
    ''' <summary>
    ''' This is the first of four read-only BSTR properties. Their names match the four ByRef
    ''' outputs of ModifikationsNachweisLesen, which returns the same values as VARIANTs instead of
    ''' Strings.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743817)>  _
    ReadOnly Property ZeitHinzugefügt() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743818)>  _
    ReadOnly Property BenutzerHinzugefügt() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743819)>  _
    ReadOnly Property ZeitModifiziert() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743820)>  _
    ReadOnly Property BenutzerModifiziert() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-write BSTR. The set accessor takes its own vtable slot right after the get, so adding
    ''' or removing a setter anywhere shifts every later member and breaks early-bound calls.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743821)>  _
    Property IK() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' A Nothing String assigned from .NET is marshaled as a null BSTR. The COM side sees that as
    ''' an empty value rather than a missing one.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743823)>  _
    Property Name() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' The name contains a non-ASCII letter. Late-bound callers must use exactly this spelling to
    ''' resolve the DispId, while early-bound calls go through the vtable and do not depend on the
    ''' name.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743825)>  _
    Property Straße() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743827)>  _
    Property PLZ() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Like its neighbours, this is a read-write BSTR whose DispId is two higher than the previous
    ''' property's.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743829)>  _
    Property Ort() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743831)>  _
    Property Telefon() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743833)>  _
    Property Hinweis() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' The capital P differs from the matching ByRef and ByVal parameter names. VB identifiers
    ''' ignore case, so this does not affect binding.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743835)>  _
    Property AnsprechPartner() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743837)>  _
    Property AnsprechpartnerDirektruf() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743839)>  _
    Property AnsprechpartnerTelefon() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743841)>  _
    Property AnsprechpartnerFax() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743843)>  _
    Property AnsprechpartnerVertreter() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-only and untyped. It has no MarshalAs because Object already marshals as a VARIANT by
    ''' default, unlike the String properties, which spell out BStr.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743845)>  _
    Readonly Property Bindungen() As Object
    
    ''' <summary>
    ''' Read-only 32-bit value. The lInhausPartner output of KrankenhausgesellschaftLesen returns
    ''' the same name as a VARIANT instead.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743846)>  _
    ReadOnly Property InhausPartner() As Integer
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743847)>  _
    ReadOnly Property KommunikationsPartner() As Integer
    
    ''' <summary>
    ''' This is the default property, so VB code can write obj("name") to read or assign it. The
    ''' field name crosses as a BSTR and the value as a VARIANT, so any field type comes back as
    ''' Object. It is read-write, which is why the next DispId is two higher.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743848)>  _
    Default Property Feld(<Global.System.Runtime.InteropServices.InAttribute(),  _
                          Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sFeldName As String) As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Read-only VARIANT, followed by a BSTR and another VARIANT. Only ObjektEintrag is typed as a
    ''' String.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743850)>  _
    ReadOnly Property ObjektKennung() As Object
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743851)>  _
    ReadOnly Property ObjektEintrag() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743852)>  _
    ReadOnly Property ObjektKriterien() As Object
    
    ''' <summary>
    ''' sFelder is optional and untyped. Objekt and the index of RecordSet use the same parameter
    ''' name and also take it as a VARIANT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743853)>  _
    Function RecordSetAusgabe(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                              Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sFelder As Object = Nothing) As Object
    
    ''' <summary>
    ''' Takes and returns nothing. Any outcome reaches the caller only as a failing HRESULT, which
    ''' the runtime turns into an exception.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743854)>  _
    Sub SchlüsselAbholen()
    
    ''' <summary>
    ''' Same shape as the previous method: no arguments and no result, so success is just the
    ''' absence of an exception.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743855)>  _
    Sub SchlüsselBeantragen()
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743856)>  _
    Sub CoCoNetSchlüsselÜbernehmen()
    
    ''' <summary>
    ''' The array is passed ByRef with In and Out and marshaled as a SAFEARRAY. The COM object may
    ''' replace it, so after the call the caller's variable can refer to a different array.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743857)>  _
    Sub ZertifikatSchlüsselAusDateiEinlesen(<Global.System.Runtime.InteropServices.InAttribute(),  _
                                            Global.System.Runtime.InteropServices.OutAttribute()> ByRef vDateiInhalt As Array)
    
    ''' <summary>
    ''' The session id is an In-only BSTR. A Nothing String arrives as a null BSTR.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743858)>  _
    Sub OpenObject(<Global.System.Runtime.InteropServices.InAttribute(),  _
                   Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sSessionId As String)
    
    ''' <summary>
    ''' No arguments and no result. It shares its base name with OpenObject.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743859)>  _
    Sub CloseObject()
    
    ''' <summary>
    ''' All three arguments are optional VARIANTs. A .NET Boolean passed as bNoReadFirst is boxed
    ''' and arrives as a VT_BOOL inside the VARIANT, not as a separate Boolean parameter.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743860)>  _
    Sub OpenRecordSet(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                      Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sWhere As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                                                                                                                       Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sSortedBy As Object = Nothing, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                                                                                                                                                                                                                                              Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal bNoReadFirst As Object = Nothing)
    
    ''' <summary>
    ''' No arguments and no result, like CloseObject.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743861)>  _
    Sub CloseRecordSet()
    
    ''' <summary>
    ''' Returns a 32-bit count. The next function has the same shape for the write-side name.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743862)>  _
    Function ObjektLeseFelderAnzahl() As Integer
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743863)>  _
    Function ObjektSchreibFelderAnzahl() As Integer
    
    ''' <summary>
    ''' Indexed read-write property: sFelder is the index, and both it and the value travel as
    ''' VARIANTs. The next DispId skips one, as for the other read-write properties.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743864)>  _
    Property RecordSet(<Global.System.Runtime.InteropServices.InAttribute(),  _
                       Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal sFelder As Object) As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Optional VARIANT in and VARIANT out, like RecordSetAusgabe.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743866)>  _
    Function Objekt(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                     Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal sFelder As Object = Nothing) As Object
    
    ''' <summary>
    ''' Read-only and untyped, so the caller must check the runtime type of the value.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743867)>  _
    ReadOnly Property Liste() As Object
    
    ''' <summary>
    ''' Feld is ByRef with In and Out, so the COM object may change the caller's string. If a
    ''' literal or expression is passed, VB uses a temporary and any write-back is lost. Where is
    ''' In-only, and the result is a VARIANT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743868)>  _
    Function FeldLesen(<Global.System.Runtime.InteropServices.InAttribute(),  _
                        Global.System.Runtime.InteropServices.OutAttribute(),  _
                        Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByRef Feld As String, <Global.System.Runtime.InteropServices.InAttribute(),  _
                                                                                                                                                                         Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As Object
    
    ''' <summary>
    ''' Felder is explicitly marshaled as a VARIANT (Struct), so a single name or an array can be
    ''' passed without a separate overload. Where goes as a BSTR.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743869)>  _
    Function FelderLesen(<Global.System.Runtime.InteropServices.InAttribute(),  _
                         Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object, <Global.System.Runtime.InteropServices.InAttribute(),  _
                                                                                                                                                       Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As Object
    
    ''' <summary>
    ''' Same parameter shapes as FelderLesen: a VARIANT for the fields and a BSTR for the condition,
    ''' returning a VARIANT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743870)>  _
    Function RecordSetLesen(<Global.System.Runtime.InteropServices.InAttribute(),  _
                             Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal Felder As Object, <Global.System.Runtime.InteropServices.InAttribute(),  _
                                                                                                                                                                          Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal Where As String) As Object
    
    ''' <summary>
    ''' Read-write 32-bit position. Its setter takes the next vtable slot, which is why BOF's DispId
    ''' is two higher.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743871)>  _
    Property AbsolutePosition() As Integer
    
    ''' <summary>
    ''' The VARIANT_BOOL from COM is converted to a .NET Boolean by the marshaler, so any nonzero
    ''' value reads as True.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743873)>  _
    ReadOnly Property BOF() As Boolean
    
    ''' <summary>
    ''' Read-only 32-bit count. RowCount below has the same type and is a separate member with its
    ''' own DispId.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743874)>  _
    ReadOnly Property Count() As Integer
    
    ''' <summary>
    ''' Read-only flag marshaled from VARIANT_BOOL, like BOF.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743875)>  _
    ReadOnly Property EOF() As Boolean
    
    ''' <summary>
    ''' Read-only flag. No setter is declared, so .NET code cannot change it through this interface.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743876)>  _
    ReadOnly Property LockEdits() As Boolean
    
    ''' <summary>
    ''' This is the first of three read-only BSTR properties with a shared name prefix. Each has its
    ''' own DispId, one apart.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743877)>  _
    ReadOnly Property NameEnvironment() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743878)>  _
    ReadOnly Property NameConnection() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743879)>  _
    ReadOnly Property NameRecordSet() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Single is a 4-byte float on both sides. This property is read-write, so the next DispId is
    ''' two higher.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743880)>  _
    Property PercentPosition() As Single
    
    ''' <summary>
    ''' Read-only flag marshaled from VARIANT_BOOL.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743882)>  _
    ReadOnly Property Restartable() As Boolean
    
    ''' <summary>
    ''' Read-only 32-bit count, separate from Count.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743883)>  _
    ReadOnly Property RowCount() As Integer
    
    ''' <summary>
    ''' Declared as a 32-bit Integer, not Boolean. Callers receive the raw number and must test it
    ''' numerically.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743884)>  _
    ReadOnly Property Updatable() As Integer
    
    ''' <summary>
    ''' Returns a 32-bit value. AddNew takes its optional nNummer as a VARIANT, so passing this
    ''' result there boxes it as a VT_I4.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743885)>  _
    Function NummerZiehen() As Integer
    
    ''' <summary>
    ''' No arguments and no result. Failures surface only as exceptions from the returned HRESULT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743886)>  _
    Sub Edit()
    
    ''' <summary>
    ''' nNummer is optional and untyped, so an Integer passed here is boxed into a VARIANT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743887)>  _
    Sub AddNew(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
               Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal nNummer As Object = Nothing)
    
    ''' <summary>
    ''' No arguments and no result, so the only signal of failure is an exception.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743888)>  _
    Sub Update()
    
    ''' <summary>
    ''' Same shape as Update: no arguments, no result, and an exception on a failing HRESULT.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743889)>  _
    Sub Delete()
    
    ''' <summary>
    ''' nZeilen is a signed 32-bit value, so the type allows negative counts. KennungLesen is
    ''' optional and untyped, like the same parameter on the four Move methods that follow.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743890)>  _
    Sub Move(<Global.System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer, <Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                                                                                               Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Takes only the optional KennungLesen VARIANT, with no row count.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743891)>  _
    Sub MoveFirst(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                   Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Same signature as MoveFirst: an optional VARIANT and no result.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743892)>  _
    Sub MoveLast(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                  Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Same signature as MoveFirst.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743893)>  _
    Sub MoveNext(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                  Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Same signature as MoveFirst.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743894)>  _
    Sub MovePrevious(<Global.System.Runtime.InteropServices.OptionalAttribute(),  _
                      Global.System.Runtime.InteropServices.InAttribute()> Optional ByVal KennungLesen As Object = Nothing)
    
    ''' <summary>
    ''' Unlike Move, the 32-bit count is the only parameter and it is required.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743895)>  _
    Sub Requery(<Global.System.Runtime.InteropServices.InAttribute()> ByVal nZeilen As Integer)
    
    ''' <summary>
    ''' Read-write BSTR, so its setter takes the slot before NoDestroy.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743896)>  _
    Property StringRef() As <Global.System.Runtime.InteropServices.MarshalAsAttribute(Global.System.Runtime.InteropServices.UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' Read-write Boolean marshaled as VARIANT_BOOL. As the last declared member, it marks the end
    ''' of the vtable, so a new member can be added only after it without shifting existing slots.
    ''' </summary>
    <Global.System.Runtime.InteropServices.DispIdAttribute(1610743898)>  _
    Property NoDestroy() As Boolean
End Interface
