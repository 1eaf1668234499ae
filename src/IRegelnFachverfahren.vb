' Declares a COM interface through which .NET code calls a registered component for one record
' type. Typed properties and the paired Lesen and Schreiben methods carry field values, while Feld
' and the field-list methods reach fields by name. The remaining members open, navigate and edit
' an underlying record set. The runtime binds the interface by the Guid on its declaration, and
' late-bound callers reach each member by its DispId. Most values cross the boundary as Object so
' they can carry COM variants, and no behaviour is defined here.
Imports System.Runtime.InteropServices

''' <summary>
''' With no InterfaceType attribute, a ComImport interface is treated as dual, so early-bound calls
''' go through vtable slots in declaration order; adding, removing or reordering members shifts
''' every later slot and misroutes calls.
''' </summary>
<ComImport>
<Guid("A856B181-A3CE-5E3B-A6F6-AF4A4230FB79")>
Public Interface IRegelnFachverfahren

    ''' <summary>
    ''' DispIds rise in declaration order: methods and read-only properties advance by one, while
    ''' each read-write Property is followed by a skipped number, as with Kennung at 1610743821 and
    ''' GesetzesVorlage at 1610743823.
    ''' </summary>
    <DispId(1610743808)>
    Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
    <DispId(1610743809)>
    Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    <DispId(1610743810)>
    Function ObjektLeseFelder() As Object
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As Object
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As Object
    ''' <summary>
    ''' Every parameter is ByRef, so the callee can write field values back into the caller's
    ''' variables; nNummer appears here but not in RegelnFachverfahrenSchreiben, matching the
    ''' read-only Nummer property.
    ''' </summary>
    <DispId(1610743813)>
    Sub RegelnFachverfahrenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing,
        Optional ByRef lZuordnung As Object = Nothing, Optional ByRef vErläuterung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing,
        Optional ByRef bInaktiv As Object = Nothing, Optional ByRef sInhausPartner As Object = Nothing, Optional ByRef lVorsystem As Object = Nothing)
    ''' <summary>
    ''' The four creation and change stamps are read-only, here and as the properties further down;
    ''' no member of this interface writes them.
    ''' </summary>
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
        Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Takes the same fields as RegelnFachverfahrenLesen minus nNummer, passed ByVal, so one call
    ''' can set several fields instead of assigning each property separately.
    ''' </summary>
    <DispId(1610743815)>
    Sub RegelnFachverfahrenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing,
        Optional ByVal lZuordnung As Object = Nothing, Optional ByVal vErläuterung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing,
        Optional ByVal bInaktiv As Object = Nothing, Optional ByVal sInhausPartner As Object = Nothing, Optional ByVal lVorsystem As Object = Nothing)
    <DispId(1610743816)>
    ReadOnly Property Nummer As Integer
    <DispId(1610743817)>
    ReadOnly Property ZeitHinzugefügt As String
    <DispId(1610743818)>
    ReadOnly Property BenutzerHinzugefügt As String
    <DispId(1610743819)>
    ReadOnly Property ZeitModifiziert As String
    <DispId(1610743820)>
    ReadOnly Property BenutzerModifiziert As String
    <DispId(1610743821)>
    Property Kennung As String
    <DispId(1610743823)>
    Property GesetzesVorlage As Integer
    <DispId(1610743825)>
    Property Zuordnung As Integer
    <DispId(1610743827)>
    Property Bezeichnung As String
    <DispId(1610743829)>
    Property Erläuterung As Object
    <DispId(1610743831)>
    Property Inaktiv As Boolean
    <DispId(1610743833)>
    Property InhausPartner As String
    <DispId(1610743835)>
    Property Vorsystem As Integer
    ''' <summary>
    ''' As the Default property, Feld lets Visual Basic callers write obj("Name") to read or assign
    ''' a field by its name.
    ''' </summary>
    <DispId(1610743837)>
    Default Property Feld(ByVal sFeldName As String) As Object
    <DispId(1610743839)>
    ReadOnly Property ObjektKennung As Object
    <DispId(1610743840)>
    ReadOnly Property ObjektEintrag As String
    <DispId(1610743841)>
    ReadOnly Property ObjektKriterien As Object
    <DispId(1610743842)>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743843)>
    Sub OpenObject(ByVal sSessionId As String)
    <DispId(1610743844)>
    Sub CloseObject()
    <DispId(1610743845)>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(1610743846)>
    Sub CloseRecordSet()
    <DispId(1610743847)>
    Function ObjektLeseFelderAnzahl() As Integer
    <DispId(1610743848)>
    Function ObjektSchreibFelderAnzahl() As Integer
    ''' <summary>
    ''' set_RecordSet and get_RecordSet share DispId 1610743849 like the two accessors of a
    ''' property, and Objekt then skips to 1610743851; set_ comes before get_ in vtable order, so
    ''' the two must not be swapped.
    ''' </summary>
    <DispId(1610743849)>
    Sub set_RecordSet(ByVal sFelder As Object, ByVal vWert As Object)
    <DispId(1610743849)>
    Function get_RecordSet(ByVal sFelder As Object) As Object
    <DispId(1610743851)>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743852)>
    ReadOnly Property Liste As Object
    <DispId(1610743853)>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
    <DispId(1610743854)>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743855)>
    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743856)>
    Property AbsolutePosition As Integer
    <DispId(1610743858)>
    ReadOnly Property BOF As Boolean
    <DispId(1610743859)>
    ReadOnly Property Count As Integer
    <DispId(1610743860)>
    ReadOnly Property EOF As Boolean
    <DispId(1610743861)>
    ReadOnly Property LockEdits As Boolean
    <DispId(1610743862)>
    ReadOnly Property NameEnvironment As String
    <DispId(1610743863)>
    ReadOnly Property NameConnection As String
    <DispId(1610743864)>
    ReadOnly Property NameRecordSet As String
    <DispId(1610743865)>
    Property PercentPosition As Single
    <DispId(1610743867)>
    ReadOnly Property Restartable As Boolean
    <DispId(1610743868)>
    ReadOnly Property RowCount As Integer
    <DispId(1610743869)>
    ReadOnly Property Updatable As Integer
    <DispId(1610743870)>
    Function NummerZiehen() As Integer
    <DispId(1610743871)>
    Sub Edit()
    <DispId(1610743872)>
    Sub AddNew(Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743873)>
    Sub Update()
    <DispId(1610743874)>
    Sub Delete()
    ''' <summary>
    ''' Move takes an Integer count nZeilen, while MoveFirst, MoveLast, MoveNext and MovePrevious
    ''' take only the optional KennungLesen that all five share.
    ''' </summary>
    <DispId(1610743875)>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743876)>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743877)>
    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743878)>
    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743879)>
    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743880)>
    Sub Requery(ByVal nZeilen As Integer)
    ''' <summary>
    ''' StringRef and NoDestroy are read-write, so each is followed by a skipped DispId (1610743881,
    ''' then 1610743883), like the other read-write properties.
    ''' </summary>
    <DispId(1610743881)>
    Property StringRef As String
    <DispId(1610743883)>
    Property NoDestroy As Boolean

End Interface
