Imports System.Runtime.InteropServices
''' <summary>
''' ComImport with this Guid makes the runtime treat the interface as an existing COM interface
''' identified by that IID, with no .NET implementation behind it. Members map to vtable slots in
''' declaration order, so inserting, removing or reordering any of them shifts every later slot and
''' breaks calls on objects obtained from COM.
''' </summary>
<ComImport>
<Guid("FA781BAB-5DB7-5162-BB4A-1ED63B073B3F")>
Public Interface IOP301Codes

    ''' <summary>
    ''' Object parameters and results marked UnmanagedType.Struct travel as VARIANTs, so the caller
    ''' must check the runtime type of what comes back. When isStruktur is omitted, Nothing is sent.
    ''' </summary>
    <DispId(1610743808)>
    Function [Export](<[In](), MarshalAs(UnmanagedType.Struct)> Optional isStruktur As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' Both arguments are In-only VARIANTs, so nothing written by the callee reaches the caller's
    ''' variables.
    ''' </summary>
    <DispId(1610743809)>
    Sub [Import](<[In](), MarshalAs(UnmanagedType.Struct)> vVorgabe As [Object], <[In](), MarshalAs(UnmanagedType.Struct)> Optional vDummy As [Object] = Nothing)


    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' Every parameter is ByRef with In and Out, so the COM side can write values back into the
    ''' caller's own variables. A caller passes only the variables it wants filled; for an omitted
    ''' optional argument VB passes a temporary whose result is discarded.
    ''' </summary>
    <DispId(1610743813)>
    Sub OP301_CodesLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef lKapitel As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef lGruppe As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef bIsMarked As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef lCodeLänge As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef vHinweis As [Object] = Nothing)


    ''' <summary>
    ''' Uses the same ByRef In/Out pattern as OP301_CodesLesen, so the four caller variables receive
    ''' the values written by the COM side.
    ''' </summary>
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As [Object] = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As [Object] = Nothing)


    ''' <summary>
    ''' These are In-only counterparts of the OP301_CodesLesen parameters, but nNummer has no
    ''' counterpart here, and Nummer below is read-only.
    ''' </summary>
    <DispId(1610743815)>
    Sub OP301_CodesSchreiben(<[In](), MarshalAs(UnmanagedType.Struct)> Optional sKennung As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional lKapitel As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional lGruppe As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional sBezeichnung As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional bIsMarked As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional lCodeLänge As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional vHinweis As [Object] = Nothing)


    ''' <summary>
    ''' A read-only property has a getter only, and the next member's DispId is one higher.
    ''' </summary>
    <DispId(1610743816)>
    ReadOnly Property Nummer As System.Int32


    <DispId(1610743817)>
    ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743818)>
    ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743819)>
    ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743820)>
    ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> System.String


    ''' <summary>
    ''' A read-write property has a getter and a setter, and the next member's DispId is two higher,
    ''' as with Kapitel at 1610743823. Late-bound callers dispatch by these numbers, so they must
    ''' stay as they are.
    ''' </summary>
    <DispId(1610743821)>
    Property Kennung As <MarshalAs(UnmanagedType.BStr)> String


    <DispId(1610743823)>
    Property Kapitel As System.Int32


    <DispId(1610743825)>
    Property Gruppe As System.Int32


    <DispId(1610743827)>
    Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String


    <DispId(1610743829)>
    Property IsMarked As System.Boolean


    <DispId(1610743831)>
    Property CodeLänge As System.Int32


    <DispId(1610743833)>
    Property Hinweis As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' Because this is the Default property, VB callers can write obj("Name") to reach it. The
    ''' field name goes as a BSTR, and the value comes back as a VARIANT.
    ''' </summary>
    <DispId(1610743835)>
    Default Property Feld(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743837)>
    ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743838)>
    ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743839)>
    ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743840)>
    Function RecordSetAusgabe(<[In](), MarshalAs(UnmanagedType.Struct)> Optional sFelder As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' The session id is marshaled as a BSTR, so a .NET String passes straight through.
    ''' </summary>
    <DispId(1610743841)>
    Sub OpenObject(<[In](), MarshalAs(UnmanagedType.BStr)> sSessionId As String)


    <DispId(1610743842)>
    Sub CloseObject()


    ''' <summary>
    ''' All three arguments are optional VARIANTs, so any of them may be left out and arrives empty.
    ''' </summary>
    <DispId(1610743843)>
    Sub OpenRecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> Optional sWhere As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As [Object] = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As [Object] = Nothing)


    <DispId(1610743844)>
    Sub CloseRecordSet()


    <DispId(1610743845)>
    Function ObjektLeseFelderAnzahl() As System.Int32


    <DispId(1610743846)>
    Function ObjektSchreibFelderAnzahl() As System.Int32


    ''' <summary>
    ''' This is a parameterized read-write property: both get and set take sFelder as a VARIANT
    ''' index argument.
    ''' </summary>
    <DispId(1610743847)>
    Property RecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> sFelder As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743849)>
    Function Objekt(<[In](), MarshalAs(UnmanagedType.Struct)> Optional sFelder As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743850)>
    ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' Feld is ByRef In/Out as a BSTR, so the callee may replace the caller's string, while Where
    ''' is In-only.
    ''' </summary>
    <DispId(1610743851)>
    Function FeldLesen(<[In](), Out(), MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In](), MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]


    ''' <summary>
    ''' Felder is a VARIANT, so it can carry whatever value the COM side accepts, and the result is
    ''' also a VARIANT.
    ''' </summary>
    <DispId(1610743852)>
    Function FelderLesen(<[In](), MarshalAs(UnmanagedType.Struct)> Felder As [Object], <[In](), MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743853)>
    Function RecordSetLesen(<[In](), MarshalAs(UnmanagedType.Struct)> Felder As [Object], <[In](), MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]


    <DispId(1610743854)>
    Property AbsolutePosition As System.Int32


    <DispId(1610743856)>
    ReadOnly Property BOF As System.Boolean


    <DispId(1610743857)>
    ReadOnly Property Count As System.Int32


    <DispId(1610743858)>
    ReadOnly Property EOF As System.Boolean


    <DispId(1610743859)>
    ReadOnly Property LockEdits As System.Boolean


    <DispId(1610743860)>
    ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743861)>
    ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743862)>
    ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> System.String


    <DispId(1610743863)>
    Property PercentPosition As System.Single


    <DispId(1610743865)>
    ReadOnly Property Restartable As System.Boolean


    <DispId(1610743866)>
    ReadOnly Property RowCount As System.Int32


    <DispId(1610743867)>
    ReadOnly Property Updatable As System.Int32

    ''' <summary>
    ''' Declared as a Function returning Int32, so the call hands back a plain integer with no
    ''' VARIANT wrapping.
    ''' </summary>
    <DispId(1610743868)>
    Function NummerZiehen() As System.Int32


    <DispId(1610743869)>
    Sub Edit()


    ''' <summary>
    ''' nNummer is optional, so AddNew can be called with no argument at all.
    ''' </summary>
    <DispId(1610743870)>
    Sub AddNew(<[In](), MarshalAs(UnmanagedType.Struct)> Optional nNummer As [Object] = Nothing)


    <DispId(1610743871)>
    Sub Update()


    <DispId(1610743872)>
    Sub Delete()


    ''' <summary>
    ''' nZeilen is a blittable Int32 and needs no MarshalAs. KennungLesen is an optional VARIANT
    ''' shared by all Move methods.
    ''' </summary>
    <DispId(1610743873)>
    Sub Move(<[In]> nZeilen As System.Int32, <[In](), MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As [Object] = Nothing)


    <DispId(1610743874)>
    Sub MoveFirst(<[In](), MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As [Object] = Nothing)


    <DispId(1610743875)>
    Sub MoveLast(<[In](), MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As [Object] = Nothing)


    <DispId(1610743876)>
    Sub MoveNext(<[In](), MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As [Object] = Nothing)


    <DispId(1610743877)>
    Sub MovePrevious(<[In](), MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As [Object] = Nothing)


    ''' <summary>
    ''' nZeilen is required here, unlike the optional VARIANT arguments of the Move methods.
    ''' </summary>
    <DispId(1610743878)>
    Sub Requery(<[In]> nZeilen As System.Int32)


    ''' <summary>
    ''' This is a read-write BSTR property, so assigning it sends a copy of the .NET string across
    ''' as a BSTR.
    ''' </summary>
    <DispId(1610743879)>
    Property StringRef As <MarshalAs(UnmanagedType.BStr)> String


    ''' <summary>
    ''' This is a read-write Boolean, and it is the last vtable slot, so any member added after it
    ''' must go below it to keep earlier slots unchanged.
    ''' </summary>
    <DispId(1610743881)>
    Property NoDestroy As System.Boolean

End Interface
