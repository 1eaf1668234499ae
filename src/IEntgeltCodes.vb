' Declares the COM interface, identified by its GUID, through which .NET code drives an external
' component for Entgelt code records. It covers reading and writing a record's fields, opening a
' session and a record set, moving a cursor through that set, and adding, editing, updating and
' deleting rows. Nearly every argument and result is marshalled as a VARIANT, so callers pass and
' receive loosely typed Object values, and strings cross as BSTR. The interface holds only the
' contract; all behaviour lives in the COM object that implements it.
Imports System.Runtime.InteropServices

''' <summary>
''' Without an InterfaceType attribute, a ComImport interface is treated as dual. The order of the
''' members below therefore fixes the vtable slots used by early-bound calls, and reordering,
''' inserting or removing a member shifts those slots. The DispId values keep late-bound IDispatch
''' calls matched by number. TypeIdentifier lets this definition count as equivalent to other
''' definitions that carry the same GUID.
''' </summary>
<ComImport, Guid("9E7CBD8F-7B14-5E7E-81CE-60E47E697F5D"), TypeIdentifier> _
Public Interface IEntgeltCodes

    <DispId(1610743808)> _
    Function [Export](<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743809)> _
    Sub [Import](<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)

    <DispId(1610743810)> _
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743811)> _
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743812)> _
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' All eight parameters are ByRef, so the component can write values back into the caller's
    ''' variables. Any argument the caller leaves out is passed as Nothing.
    ''' </summary>
    <DispId(1610743813)> _
    Sub EntgeltCodesLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Kapitel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Gruppe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Bezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Anzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Betrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Hinweis As Object = Nothing)

    <DispId(1610743814)> _
    Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' Unlike EntgeltCodesLesen, these arguments are ByVal and there is no Nummer parameter; Nummer
    ''' is exposed only as the read-only property below.
    ''' </summary>
    <DispId(1610743815)> _
    Sub EntgeltCodesSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kapitel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Gruppe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Bezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Anzahl As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Betrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing)

    <DispId(1610743816)> _
    ReadOnly Property Nummer() As Integer

    <DispId(1610743817)> _
    Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743819)> _
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743820)> _
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743821)> _
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743822)> _
    Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743823)> _
    Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)

    <DispId(1610743824)> _
    Sub CloseObject()

    <DispId(1610743825)> _
    Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)

    <DispId(1610743826)> _
    Sub CloseRecordSet()

    <DispId(1610743827)> _
    Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743829)> _
    Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)> _
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743831)> _
    Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743832)> _
    Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743833)> _
    Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743834)> _
    Property AbsolutePosition() As Integer

    <DispId(1610743836)> _
    ReadOnly Property EOF() As Boolean

    <DispId(1610743837)> _
    ReadOnly Property RowCount() As Integer

    <DispId(1610743838)> _
    Function NummerZiehen() As Integer

    <DispId(1610743839)> _
    Sub Edit()

    <DispId(1610743840)> _
    Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)

    <DispId(1610743841)> _
    Sub Update()

    <DispId(1610743842)> _
    Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

    <DispId(1610743843)> _
    Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743844)> _
    Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743845)> _
    Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743846)> _
    Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743847)> _
    Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743848)> _
    Sub Requery(ByVal nZeilen As Integer)

    <DispId(1610743849)> _
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743851)> _
    Property NoDestroy() As Boolean
End Interface
