' Declares a COM interface that .NET code uses to call an external component by dispatch
' identifiers. The interface has no .NET implementation here. Values cross the boundary as
' VARIANTs (Object marked Struct) and BSTRs, so callers receive loosely typed Object results and
' must cast them. Members are named for exporting and importing state, reading and writing fields
' by name, opening an object and a record set, moving over rows, and editing, adding, updating and
' deleting entries.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier makes this an equivalence-matched type: the runtime treats it as
''' the same interface as any other declaration with this Guid, so the Guid must stay unchanged.
''' Calls can also go through vtable slots, so members must keep their declared order; inserting or
''' reordering members would send calls to the wrong slot.
''' </summary>
<ComImport>
<Guid("E7031046-19E9-53B0-AE77-A3435E4FC942")>
<TypeIdentifier>
Public Interface IFehler
    ''' <summary>
    ''' Optional parameters default to Nothing, so an omitted argument is sent as Nothing marshaled
    ''' to a VARIANT. What that means is decided by the component.
    ''' </summary>
    <DispId(1610743808)>
    Function Export( _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743809)>
    Sub Import( _
              <[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Every parameter is ByRef In/Out, so the component can write values back into the caller's
    ''' arguments. Pass variables you want filled; a literal or expression passed here loses any
    ''' value written back.
    ''' </summary>
    <DispId(1610743813)>
    Sub FehlerLesen( _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerText As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Service As Object = Nothing)
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen( _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Only Nummer is ByRef here, so it is the only argument whose value can come back to the
    ''' caller. The other four are sent one way as copies.
    ''' </summary>
    <DispId(1610743815)>
    Sub FehlerSchreiben( _
              <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Typ As Object = Nothing, _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal FehlerText As Object = Nothing, _
              <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Service As Object = Nothing)

    <DispId(1610743816)>
    ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' Default lets the object be indexed directly, so obj("Name") reads or assigns the field named
    ''' by the string. The name is sent as a BSTR and the value as a VARIANT.
    ''' </summary>
    <DispId(1610743817)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743819)>
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743820)>
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743821)>
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743822)>
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743823)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    <DispId(1610743824)>
    Sub CloseObject()
    <DispId(1610743825)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(1610743826)>
    Sub CloseRecordSet()
    ''' <summary>
    ''' This is a parameterized read-write property: both get and set take Felder, so an assignment
    ''' must supply the same selector argument as a read.
    ''' </summary>
    <DispId(1610743827)>
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743829)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743830)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is ByRef In/Out, so the component may overwrite the caller's string as well as return a
    ''' result.
    ''' </summary>
    <DispId(1610743831)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743832)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743833)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743834)>
    Property AbsolutePosition() As Integer
    <DispId(1610743836)>
    ReadOnly Property EOF() As Boolean
    <DispId(1610743837)>
    ReadOnly Property RowCount() As Integer
    <DispId(1610743838)>
    Function NummerZiehen() As Integer
    <DispId(1610743839)>
    Sub Edit()
    <DispId(1610743840)>
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743841)>
    Sub Update()
    <DispId(1610743842)>
    Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

    ''' <summary>
    ''' nZeilen is a plain Integer with no default, so a row offset must always be given;
    ''' KennungLesen is optional, as in the other move members.
    ''' </summary>
    <DispId(1610743843)>
    Sub Move(<[In]> ByVal nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743844)>
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743845)>
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743846)>
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743847)>
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    ''' <summary>
    ''' The Integer row count has no default, so every call must pass it.
    ''' </summary>
    <DispId(1610743848)>
    Sub Requery(<[In]> ByVal nZeilen As Integer)

    ''' <summary>
    ''' StringRef and NoDestroy are both read-write. StringRef is marshaled as a BSTR, and NoDestroy
    ''' uses default Boolean marshaling instead of a VARIANT.
    ''' </summary>
    <DispId(1610743849)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743851)>
    Property NoDestroy() As Boolean

End Interface
