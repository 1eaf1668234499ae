' Declares a COM interface, imported rather than implemented in .NET, for a record-style object
' that is opened with a session id string and reads and writes rows through a record set. Its
' members cover several jobs: navigating rows, reading and writing fields by name or through fixed
' parameter lists, adding, editing, updating and deleting rows, and exporting and importing.
' Optional parameters are typed Object, and Option Strict Off lets callers pass them late-bound.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
''' <summary>
''' ComImport means the GUID and the order of members define the layout callers bind to, so
''' reordering, inserting or removing members breaks existing clients. The DispId values must also
''' stay unchanged, because late-bound callers dispatch by these numbers.
''' </summary>
<ComImport()> <Guid("FE0A39DA-66F7-598D-AA79-A39BD2F11B03")> Public Interface IEntgeltGruppen

    <DispId(1610743808)> Function Export(Optional ByVal isStruktur As Object = Nothing) As Object

    <DispId(1610743809)> Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)

    <DispId(1610743810)> Function ObjektLeseFelder() As Object

    <DispId(1610743811)> Function ObjektSchreibFelder() As Object

    <DispId(1610743812)> Function ObjektIdentifikationsFelder() As Object

    ''' <summary>
    ''' Every parameter is ByRef, so the callee can hand values back through any argument the caller
    ''' supplies.
    ''' </summary>
    <DispId(1610743813)> Sub EntgeltGruppenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Kapitel As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef Hinweis As Object = Nothing)

    <DispId(1610743814)> Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' Only Nummer is ByRef here, so it is the one argument whose value can come back to the
    ''' caller.
    ''' </summary>
    <DispId(1610743815)> Sub EntgeltGruppenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Kapitel As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal Hinweis As Object = Nothing)

    <DispId(1610743816)> ReadOnly Property Nummer() As Integer

    ''' <summary>
    ''' Default makes obj("Name") shorthand for this read-write property. The next DispId skips one
    ''' number, as it does after each read-write property below.
    ''' </summary>
    <DispId(1610743817)> Default Property Feld(ByVal sFeldName As String) As Object
    <DispId(1610743819)> ReadOnly Property ObjektKennung() As Object

    <DispId(1610743820)> ReadOnly Property ObjektEintrag() As String

    <DispId(1610743821)> ReadOnly Property ObjektKriterien() As Object

    <DispId(1610743822)> Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

    <DispId(1610743823)> Sub OpenObject(ByVal sSessionId As String)

    <DispId(1610743824)> Sub CloseObject()

    <DispId(1610743825)> Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)

    <DispId(1610743826)> Sub CloseRecordSet()

    ''' <summary>
    ''' This read-write property takes an argument, so reads and writes both name the fields.
    ''' </summary>
    <DispId(1610743827)> Property RecordSet(ByVal sFelder As Object) As Object
    <DispId(1610743829)> Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
    <DispId(1610743830)> ReadOnly Property Liste() As Object
    ''' <summary>
    ''' Feld is passed ByRef, unlike Felder in the two functions that follow.
    ''' </summary>
    <DispId(1610743831)> Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
    <DispId(1610743832)> Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743833)> Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
    <DispId(1610743834)> Property AbsolutePosition() As Integer
    <DispId(1610743836)> ReadOnly Property EOF() As Boolean
    <DispId(1610743837)> ReadOnly Property RowCount() As Integer

    <DispId(1610743838)> Function NummerZiehen() As Integer
    <DispId(1610743839)> Sub Edit()
    <DispId(1610743840)> Sub AddNew(Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743841)> Sub Update()
    <DispId(1610743842)> Sub Delete(Optional ByVal Nummer As Object = Nothing)
    ''' <summary>
    ''' nZeilen is an Integer row count, while the other Move methods take no count.
    ''' </summary>
    <DispId(1610743843)> Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743844)> Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743845)> Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743846)> Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743847)> Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743848)> Sub Requery(ByVal nZeilen As Integer)
    <DispId(1610743849)> Property StringRef() As String
    <DispId(1610743851)> Property NoDestroy() As Boolean
End Interface
