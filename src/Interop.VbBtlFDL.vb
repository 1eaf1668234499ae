' Declares a COM interface so that .NET code can call a COM object through it. The attributes mark
' it as an imported COM type identified by its GUID. Each member's DispId is the number used to
' dispatch the call. Object arguments and results travel as VARIANTs and strings as BSTRs, so most
' values reach the caller as Object and must be converted there. The declaration holds no
' behaviour, because a ComImport interface forwards every call to the COM object behind it.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier lets the runtime treat this local declaration as equivalent to any
''' other declaration with the same GUID, so the GUID must stay unchanged or casts to the COM object
''' fail.
''' </summary>
<ComImportAttribute()> _
<GuidAttribute("FD61307F-CAA8-56D1-810C-365E9A78D3D9")> _
<TypeIdentifierAttribute()> _
Public Interface IVersandEinheitsTyp
   ''' <summary>
   ''' Without an InterfaceType attribute the interface is treated as dual, so early-bound calls go
   ''' through slots in declaration order. Members must not be reordered or inserted. DispIds must
   ''' also stay as they are for late-bound callers.
   ''' </summary>
   <DispId(1610743808)> _
    Function Export(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743809)> _
    Sub Import(<InAttribute(), MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
   <DispId(1610743810)> _
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743811)> _
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743812)> _
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
   ''' <summary>
   ''' Every parameter here is ByRef with In and Out, so values are marshalled to the COM side and
   ''' back. Only variables passed by the caller can receive what the callee writes; omitted
   ''' arguments just take the Nothing default.
   ''' </summary>
   <DispId(1610743813)> _
    Sub GesetzesVorlageLesen(<MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef SART As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sTabellenNameDB As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sTabellenNameAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef nGesetzesVorlage As Object = Nothing)
   <DispId(1610743814)> _
    Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute(), OutAttribute()> Optional ByRef sBenutzerModifiziert As Object = Nothing)
   ''' <summary>
   ''' Unlike GesetzesVorlageLesen, this takes its values ByVal and In only and has no nNummer
   ''' parameter, so nothing flows back to the caller through the arguments.
   ''' </summary>
   <DispId(1610743815)> _
    Sub GesetzesVorlageSchreiben(<MarshalAs(UnmanagedType.Struct), InAttribute()> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute()> Optional ByVal SART As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute()> Optional ByVal sTabellenNameDB As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute()> Optional ByVal sTabellenNameAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct), InAttribute()> Optional ByVal nGesetzesVorlage As Object = Nothing)
   <DispId(1610743816)> _
   ReadOnly Property Nummer() As Integer
   <DispId(1610743817)> _
   ReadOnly Property ZeitHinzugefügt() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743818)> _
   ReadOnly Property BenutzerHinzugefügt() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743819)> _
   ReadOnly Property ZeitModifiziert() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743820)> _
   ReadOnly Property BenutzerModifiziert() As <MarshalAs(UnmanagedType.BStr)> String
   ''' <summary>
   ''' From here the DispIds skip one number after each read/write property: 1610743821, then
   ''' 1610743823 for Art, 1610743825 for TabellenNameDB. Read-only members advance by one. Keep the
   ''' numbers exactly as declared.
   ''' </summary>
   <DispId(1610743821)> _
   Property Kennung() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743823)> _
   Property Art() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743825)> _
   Property TabellenNameDB() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743827)> _
   Property TabellenNameAnzeige() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743829)> _
   Property GesetzesVorlage() As Integer
   ''' <summary>
   ''' Default makes Feld the default member, so VB callers can write obj("Name") for
   ''' obj.Feld("Name"). The field name goes out as a BSTR, the value returns as a VARIANT, and the
   ''' property is writable as well as readable.
   ''' </summary>
   <DispId(1610743831)> _
   Default Property Feld(<InAttribute(), MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743833)> _
   ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743834)> _
   ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743835)> _
   ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743836)> _
    Function RecordSetAusgabe(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743837)> _
    Sub OpenObject(<InAttribute(), MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
   <DispId(1610743838)> _
    Sub CloseObject()
   <DispId(1610743839)> _
    Sub OpenRecordSet(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
   <DispId(1610743840)> _
    Sub CloseRecordSet()
   <DispId(1610743841)> _
    Function ObjektLeseFelderAnzahl() As Integer
   <DispId(1610743842)> _
    Function ObjektSchreibFelderAnzahl() As Integer
   ''' <summary>
   ''' RecordSet is a parameterised read/write property exposed as two methods that share DispId
   ''' 1610743843. Use set_RecordSet(sFelder, Value) to assign and get_RecordSet(sFelder) to read.
   ''' Objekt then resumes at 1610743845.
   ''' </summary>
   <DispId(1610743843)> _
    Sub set_RecordSet(<InAttribute(), MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <InAttribute(), MarshalAs(UnmanagedType.Struct)> ByVal Value As Object)
   <DispId(1610743843)> _
    Function get_RecordSet(<InAttribute(), MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743845)> _
    Function Objekt(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743846)> _
   ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
   ''' <summary>
   ''' FeldLesen passes Feld ByRef In/Out, so the callee may replace the caller's string, while
   ''' Where is input only. FelderLesen and RecordSetLesen instead take Felder ByVal as a VARIANT.
   ''' </summary>
   <DispId(1610743847)> _
    Function FeldLesen(<MarshalAs(UnmanagedType.BStr), InAttribute(), OutAttribute()> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr), InAttribute()> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743848)> _
    Function FelderLesen(<MarshalAs(UnmanagedType.Struct), InAttribute()> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr), InAttribute()> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743849)> _
    Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct), InAttribute()> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr), InAttribute()> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
   <DispId(1610743850)> _
   Property AbsolutePosition() As Integer
   <DispId(1610743852)> _
   ReadOnly Property BOF() As Boolean
   <DispId(1610743853)> _
   ReadOnly Property Count() As Integer
   <DispId(1610743854)> _
   ReadOnly Property EOF() As Boolean
   <DispId(1610743855)> _
   ReadOnly Property LockEdits() As Boolean
   <DispId(1610743856)> _
   ReadOnly Property NameEnvironment() As <MarshalAs(UnmanagedType.BStr)> String
   <DispId(1610743857)> _
   ReadOnly Property NameConnection() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743858)> _
    ReadOnly Property NameRecordSet() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743859)> _
    Property PercentPosition() As Single
    <DispId(1610743861)> _
    ReadOnly Property Restartable() As Boolean

    <DispId(1610743862)> _
    ReadOnly Property RowCount() As Integer

    ''' <summary>
    ''' Updatable is declared Integer, not Boolean like LockEdits and Restartable, so callers get a
    ''' number rather than True or False.
    ''' </summary>
    <DispId(1610743863)> _
    ReadOnly Property Updatable() As Integer

    <DispId(1610743864)> _
    Function NummerZiehen() As Integer

    <DispId(1610743865)> _
    Sub Edit()

    ''' <summary>
    ''' nNummer is an optional VARIANT, so AddNew can be called with no argument at all.
    ''' </summary>
    <DispId(1610743866)> _
    Sub AddNew(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)

    <DispId(1610743867)> _
    Sub Update()

    <DispId(1610743868)> _
    Sub Delete()

    ''' <summary>
    ''' Move takes a ByVal Integer row count plus the same optional VARIANT KennungLesen that
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious take alone.
    ''' </summary>
    <DispId(1610743869)> _
    Sub Move(<InAttribute()> ByVal nZeilen As Integer, <InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743870)> _
    Sub MoveFirst(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743871)> _
    Sub MoveLast(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743872)> _
    Sub MoveNext(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743873)> _
    Sub MovePrevious(<InAttribute(), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    ''' <summary>
    ''' Requery's nZeilen is required and passed by value as a plain Integer, with no optional
    ''' VARIANT argument.
    ''' </summary>
    <DispId(1610743874)> _
    Sub Requery(<InAttribute()> ByVal nZeilen As Integer)

    <DispId(1610743875)> _
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' The square brackets only escape the identifier, so callers still see the name NoDestroy. Its
    ''' DispId is two above StringRef's because StringRef is read/write.
    ''' </summary>
    <DispId(1610743877)> _
    Property [NoDestroy]() As Boolean
End Interface
