' Declares a COM interface through which .NET code drives an external object holding file-group
' records. It covers field access, import and export, record-set queries with cursor movement, and
' adding, editing, updating and deleting. Every member is only a declaration, so results, errors
' and any required call order, such as whether OpenObject must come before OpenRecordSet, are set
' by the COM implementation. Object arguments travel as COM variants.
Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with this Guid makes the interface a view of an existing COM type, and TypeIdentifier
''' lets it count as the same type as other definitions with that GUID. COM calls are mapped by
''' member position and DispId, so members must not be reordered, removed or renumbered.
''' </summary>
<ComImport>
<Guid("3830BDB2-6260-5930-A25B-D19AFE68CDDF")>
<TypeIdentifier>
Public Interface IDateiGruppe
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
    ''' Every argument is ByRef, so the callee can write each field of the group back into the
    ''' variable the caller passes. An omitted argument has no variable to receive its value.
    ''' </summary>
    <DispId(1610743813)>
    Sub DateiGruppeLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Eigentümer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef GesetzesVorlageNr As Object = Nothing, Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef Muster As Object = Nothing, Optional ByRef SatzEnde As Object = Nothing, Optional ByRef Zeichencode As Object = Nothing, Optional ByRef VerfahrenNr As Object = Nothing, Optional ByRef DateiEinleseService As Object = Nothing, Optional ByRef NachrichtenInEigeneDateien As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef DateiKHproKKG As Object = Nothing, Optional ByRef DateiKHfürIK As Object = Nothing, Optional ByRef Transfernummer As Object = Nothing)
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Unlike DateiGruppeLesen, only Nummer is ByRef here, so it is the one value the callee can
    ''' hand back. All other fields are input only.
    ''' </summary>
    <DispId(1610743815)>
    Sub DateiGruppeSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Eigentümer As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal GesetzesVorlageNr As Object = Nothing, Optional ByVal Verzeichnis As Object = Nothing, Optional ByVal Muster As Object = Nothing, Optional ByVal SatzEnde As Object = Nothing, Optional ByVal Zeichencode As Object = Nothing, Optional ByVal VerfahrenNr As Object = Nothing, Optional ByVal DateiEinleseService As Object = Nothing, Optional ByVal NachrichtenInEigeneDateien As Object = Nothing, Optional ByVal Vorsystem As Object = Nothing, Optional ByVal DateiKHproKKG As Object = Nothing, Optional ByVal DateiKHfürIK As Object = Nothing, Optional ByVal Transfernummer As Object = Nothing)
    <DispId(1610743816)>
    ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' Because Feld is the Default property, callers can read or assign a field by name as
    ''' obj("Name") instead of obj.Feld("Name").
    ''' </summary>
    <DispId(1610743817)>
    Default Property [Feld](ByVal [sFeldName] As String) As Object
    <DispId(1610743819)>
    ReadOnly Property ObjektKennung() As Object
    <DispId(1610743820)>
    ReadOnly Property ObjektEintrag() As String
    <DispId(1610743821)>
    ReadOnly Property ObjektKriterien() As Object
    <DispId(1610743822)>
    Function [RecordSetAusgabe](Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743823)>
    Sub [OpenObject](ByVal [sSessionId] As String)
    <DispId(1610743824)>
    Sub [CloseObject]()
    ''' <summary>
    ''' All three arguments are optional, so a call without them leaves the filter, the sort order
    ''' and the first-read choice to the implementation.
    ''' </summary>
    <DispId(1610743825)>
    Sub [OpenRecordSet](Optional ByVal [sWhere] As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal [bNoReadFirst] As Object = Nothing)
    <DispId(1610743826)>
    Sub [CloseRecordSet]()
    ''' <summary>
    ''' RecordSet is one indexed read-write property: its get and put share this DispId.
    ''' </summary>
    <DispId(1610743827)>
    Property RecordSet(ByVal [sFelder] As Object) As Object
    <DispId(1610743829)>
    Function [Objekt](Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743830)>
    ReadOnly Property Liste() As Object
    ''' <summary>
    ''' Feld is ByRef here, while FelderLesen and RecordSetLesen take their field arguments ByVal,
    ''' so the call may change the caller's string variable.
    ''' </summary>
    <DispId(1610743831)>
    Function [FeldLesen](ByRef [Feld] As String, ByVal [Where] As String) As Object
    <DispId(1610743832)>
    Function [FelderLesen](ByVal [Felder] As Object, ByVal [Where] As String) As Object
    <DispId(1610743833)>
    Function [RecordSetLesen](ByVal [Felder] As Object, ByVal [Where] As String) As Object
    ''' <summary>
    ''' Unlike EOF and RowCount, AbsolutePosition can be written as well as read, so callers can set
    ''' the cursor directly instead of using the Move methods.
    ''' </summary>
    <DispId(1610743834)>
    Property [AbsolutePosition]() As Integer
    <DispId(1610743836)>
    ReadOnly Property [EOF]() As Boolean
    <DispId(1610743837)>
    ReadOnly Property RowCount() As Integer
    <DispId(1610743838)>
    Function [NummerZiehen]() As Integer
    <DispId(1610743839)>
    Sub Edit()
    <DispId(1610743840)>
    Sub AddNew(Optional ByVal Nummer As Object = Nothing)
    <DispId(1610743841)>
    Sub Update()
    <DispId(1610743842)>
    Sub Delete(Optional ByVal Nummer As Object = Nothing)
    <DispId(1610743843)>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743844)>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743845)>
    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743846)>
    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743847)>
    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743848)>
    Sub Requery(ByVal nZeilen As Integer)
    <DispId(1610743849)>
    Property [StringRef] As String
    <DispId(1610743851)>
    Property [NoDestroy] As Boolean
End Interface
