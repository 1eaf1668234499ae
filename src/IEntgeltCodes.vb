Imports System.Runtime.InteropServices

''' <summary>
''' The Guid must match the component's interface ID. With TypeIdentifier, any other assembly that
''' declares the same Guid gets a type-equivalent interface. Failing calls surface as .NET
''' exceptions.
''' </summary>
<ComImport, Guid("9E7CBD8F-7B14-5E7E-81CE-60E47E697F5D"), TypeIdentifier> _
Public Interface IEntgeltCodes

    ''' <summary>
    ''' Member order and DispIds must stay as the component defines them. Reordering members shifts
    ''' the vtable slots, and changing a DispId breaks late-bound calls. Object parameters marked
    ''' Struct cross as VARIANT.
    ''' </summary>
    <DispId(1610743808)> _
    Function [Export](<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal isStruktur As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743809)> _
    Sub [Import](<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal vDummy As Object)

    <DispId(1610743810)> _
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743811)> _
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743812)> _
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Every parameter is ByRef so the component can write values back. Pass variables, not
    ''' constants or expressions, or the returned values are lost.
    ''' </summary>
    <DispId(1610743813)> _
    Sub EntgeltCodesLesen(<[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Kennung As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Kapitel As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Gruppe As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Bezeichnung As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Anzahl As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Betrag As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef Hinweis As Object)

    <DispId(1610743814)> _
    Sub ModifikationsNachweisLesen(<[Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitHinzugefügt As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerHinzugefügt As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitModifiziert As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerModifiziert As Object)

    ''' <summary>
    ''' There is no Nummer parameter, so the number is not written here. On this interface Nummer is
    ''' read-only; AddNew takes a number and NummerZiehen returns one.
    ''' </summary>
    <DispId(1610743815)> _
    Sub EntgeltCodesSchreiben(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Kennung As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Kapitel As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Gruppe As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Bezeichnung As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Anzahl As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Betrag As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Hinweis As Object)

    <DispId(1610743816)> _
    ReadOnly Property Nummer() As Integer

    ''' <summary>
    ''' Default lets callers index the object by field name, as in obj("Bezeichnung").
    ''' </summary>
    <DispId(1610743817)> _
    Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743819)> _
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743820)> _
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743821)> _
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743822)> _
    Function RecordSetAusgabe(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743823)> _
    Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)

    <DispId(1610743824)> _
    Sub CloseObject()

    <DispId(1610743825)> _
    Sub OpenRecordSet(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal sWhere As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal sSortedBy As Object, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal bNoReadFirst As Object)

    <DispId(1610743826)> _
    Sub CloseRecordSet()

    ''' <summary>
    ''' set_RecordSet and get_RecordSet share one DispId because they are the put and get of a
    ''' single parameterised RecordSet property. Keep both, and keep them in this order.
    ''' </summary>
    <DispId(1610743827)> _
    Sub set_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <MarshalAs(UnmanagedType.Struct)> ByVal RHS As Object)

    <DispId(1610743827)> _
    Function get_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743829)> _
    Function Objekt(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)> _
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is passed ByRef, so the component may replace the caller's string.
    ''' </summary>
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
    Sub AddNew(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object)

    <DispId(1610743841)> _
    Sub Update()

    <DispId(1610743842)> _
    Sub Delete(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal Nummer As Object)

    <DispId(1610743843)> _
    Sub Move(ByVal nZeilen As Integer, <[Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743844)> _
    Sub MoveFirst(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743845)> _
    Sub MoveLast(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743846)> _
    Sub MoveNext(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743847)> _
    Sub MovePrevious(<[Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743848)> _
    Sub Requery(ByVal nZeilen As Integer)

    <DispId(1610743849)> _
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743851)> _
    Property NoDestroy() As Boolean
End Interface
