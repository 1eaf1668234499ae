' Declares a COM interface through which .NET code reaches an unmanaged message-type object. It
' exposes the object's fields singly and in bulk, lists of field names, audit stamps, and
' recordset-style opening, navigation and editing. Because it carries ComImport, it has no managed
' implementation, and every call goes to the COM object the runtime wraps. The number and the
' added/modified stamps are read-only here, while the identifier, description, variant and
' grouping values can also be set.
Imports System.Runtime.InteropServices
''' <summary>
''' ComImport with TypeIdentifier lets the runtime treat this interface as equivalent to any other
''' declaration with the same Guid, so the Guid must stay as is. Declaration order fixes the vtable
''' slots, so members must not be reordered, inserted or removed.
''' </summary>
<ComImport>
<Guid("BD1B61A4-5031-51E7-9368-64B0C6E594C8")>
<TypeIdentifier>
Public Interface INachrichtenTyp
    ''' <summary>
    ''' Each DispId is the member number used for late-bound IDispatch calls, so changing one sends
    ''' those calls to a different member of the COM object.
    ''' </summary>
    <DispId(&H60020000)>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
    <DispId(&H60020001)>
    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    <DispId(&H60020002)>
    Function ObjektLeseFelder() As Object
    <DispId(&H60020003)>
    Function ObjektSchreibFelder() As Object
    <DispId(&H60020004)>
    Function ObjektIdentifikationsFelder() As Object
    ''' <summary>
    ''' Every parameter is ByRef, so a caller that passes variables can receive the values the
    ''' implementation writes into them.
    ''' </summary>
    <DispId(&H60020005)>
    Sub NachrichtenTypLesen(
        Optional ByRef nNummer As Object = Nothing,
        Optional ByRef sKennung As Object = Nothing,
        Optional ByRef sBezeichnung As Object = Nothing,
        Optional ByRef sVarianteArt As Object = Nothing,
        Optional ByRef nVarianteFeldNr As Object = Nothing,
        Optional ByRef nGesetzesVorlage As Object = Nothing,
        Optional ByRef nNachrichtenGruppenTyp As Object = Nothing,
        Optional ByRef lVersandEinheitsTypNr As Object = Nothing)
    <DispId(&H60020006)>
    Sub ModifikationsNachweisLesen(
        Optional ByRef sZeitHinzugefügt As Object = Nothing,
        Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
        Optional ByRef sZeitModifiziert As Object = Nothing,
        Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Unlike the read method above, all arguments are ByVal and no number is taken, in line with
    ''' Nummer being read-only.
    ''' </summary>
    <DispId(&H60020007)>
    Sub NachrichtenTypSchreiben(
        Optional ByVal sKennung As Object = Nothing,
        Optional ByVal sBezeichnung As Object = Nothing,
        Optional ByVal sVarianteArt As Object = Nothing,
        Optional ByVal nVarianteFeldNr As Object = Nothing,
        Optional ByVal nGesetzesVorlage As Object = Nothing,
        Optional ByVal nNachrichtenGruppenTyp As Object = Nothing,
        Optional ByVal lVersandEinheitsTypNr As Object = Nothing)
    ''' <summary>
    ''' Nummer and the four audit stamps below have no setter, so this interface can only read them.
    ''' </summary>
    <DispId(&H60020008)>
    ReadOnly Property Nummer() As Integer
    <DispId(&H60020009)>
    ReadOnly Property ZeitHinzugefügt() As String
    <DispId(&H6002000A)>
    ReadOnly Property BenutzerHinzugefügt() As String
    <DispId(&H6002000B)>
    ReadOnly Property ZeitModifiziert() As String
    <DispId(&H6002000C)>
    ReadOnly Property BenutzerModifiziert() As String
    <DispId(&H6002000D)>
    Property Kennung() As String
    <DispId(&H6002000F)>
    Property Bezeichnung() As String
    <DispId(&H60020011)>
    Property VarianteArt() As String
    <DispId(&H60020013)>
    Property GesetzesVorlage() As Integer
    <DispId(&H60020015)>
    Property VarianteFeldNr() As Integer
    ''' <summary>
    ''' Because this property is marked Default, obj(n) in Visual Basic reads or sets it. The index
    ''' is a 16-bit Short, so an Integer index must lie between -32768 and 32767 to convert.
    ''' </summary>
    <DispId(&H60020017)>
    Default Property VersandEinheitsTyp(ByVal nIndex As Short) As Integer
    ''' <summary>
    ''' This property is indexed by a Short in the same way as VersandEinheitsTyp but is not the
    ''' default, so it must be named in calls.
    ''' </summary>
    <DispId(&H60020019)>
    Property NachrichtenGruppenTyp(ByVal nIndex As Short) As Integer
    <DispId(&H6002001B)>
    Property Feld(ByVal sFeldName As String) As Object
    <DispId(&H6002001D)> ReadOnly Property ObjektKennung() As Object
    <DispId(&H6002001E)> ReadOnly Property ObjektEintrag() As String
    <DispId(&H6002001F)> ReadOnly Property ObjektKriterien() As Object
    <DispId(&H60020020)> Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(&H60020021)> Sub OpenObject(ByVal sSessionId As String)
    <DispId(&H60020022)> Sub CloseObject()
    <DispId(&H60020023)> Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(&H60020024)> Sub CloseRecordSet()
    <DispId(&H60020025)> Function ObjektLeseFelderAnzahl() As Integer
    <DispId(&H60020026)> Function ObjektSchreibFelderAnzahl() As Integer
    <DispId(&H60020027)>
    Property RecordSet(ByVal sFelder As Object) As Object
    <DispId(&H60020029)> Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(&H6002002A)> ReadOnly Property Liste() As Object
    <DispId(&H6002002B)> Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
    <DispId(&H6002002C)> Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(&H6002002D)> Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
    ''' <summary>
    ''' Of the recordset state members, only AbsolutePosition and PercentPosition are read-write;
    ''' the rest are read-only.
    ''' </summary>
    <DispId(&H6002002E)>
    Property AbsolutePosition() As Integer
    <DispId(&H60020030)> ReadOnly Property BOF() As Boolean
    <DispId(&H60020031)> ReadOnly Property Count() As Integer
    <DispId(&H60020032)> ReadOnly Property EOF() As Boolean
    <DispId(&H60020033)> ReadOnly Property LockEdits() As Boolean
    <DispId(&H60020034)> ReadOnly Property NameEnvironment() As String
    <DispId(&H60020035)> ReadOnly Property NameConnection() As String
    <DispId(&H60020036)> ReadOnly Property NameRecordSet() As String
    <DispId(&H60020037)>
    Property PercentPosition() As Single
    <DispId(&H60020039)> ReadOnly Property Restartable() As Boolean
    <DispId(&H6002003A)> ReadOnly Property RowCount() As Integer
    <DispId(&H6002003B)> ReadOnly Property Updatable() As Integer
    <DispId(&H6002003C)> Function NummerZiehen() As Integer
    <DispId(&H6002003D)> Sub Edit()
    <DispId(&H6002003E)> Sub AddNew(Optional ByVal nNummer As Object = Nothing)
    <DispId(&H6002003F)> Sub Update()
    <DispId(&H60020040)> Sub Delete()
    <DispId(&H60020041)> Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    <DispId(&H60020042)> Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(&H60020043)> Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(&H60020044)> Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(&H60020045)> Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(&H60020046)> Sub Requery(ByVal nZeilen As Integer)
    <DispId(&H60020047)>
    Property StringRef() As String
    <DispId(&H60020049)>
    Property NoDestroy() As Boolean
End Interface
