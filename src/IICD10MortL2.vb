' Declares, for COM interop, the calling surface of a component that reads and writes records of a
' list through a record set. The record set is opened and closed, moved through (Move, MoveFirst,
' MoveNext and the like), and changed with Edit, AddNew, Update and Delete. Calls are bound by the
' DispId on each member, and the Guid must match the component's interface for a cast to this type
' to succeed. ComImport together with TypeIdentifier marks it as an embedded interop type, which
' the runtime treats as equivalent to declarations of the same GUID in other assemblies.
Imports System.Runtime.InteropServices


<ComImport()>
<Guid("087D7AF1-4E69-5825-A302-FC8A12C2350A")>
<TypeIdentifier()>
Public Interface IICD10MortL2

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
    ''' Every parameter is ByRef, so the component can write the record's values back into the
    ''' caller's variables. Any argument left out is passed as Nothing.
    ''' </summary>
    <DispId(1610743813)>
    Sub ICD10_MortalitätsListe_2Lesen( _
                            Optional ByRef Nummer As Object = Nothing, _
                            Optional ByRef MortL2Code As Object = Nothing, _
                            Optional ByRef MortL2Ti As Object = Nothing)

    ''' <summary>
    ''' Only Nummer is ByRef here, so the component can write a value back into it. The code and
    ''' title go in by value.
    ''' </summary>
    <DispId(1610743814)>
    Sub ICD10_MortalitätsListe_2Schreiben( _
                            Optional ByRef Nummer As Object = Nothing, _
                            Optional ByVal MortL2Code As Object = Nothing, _
                            Optional ByVal MortL2Ti As Object = Nothing)

    <DispId(1610743815)>
    ReadOnly Property Nummer() As Integer

    ''' <summary>
    ''' Because this property is the default, callers can write obj("Name") to read or assign the
    ''' field named by sFeldName.
    ''' </summary>
    <DispId(1610743816)>
    Default Property Feld(ByVal sFeldName As String) As Object

    <DispId(1610743818)>
    ReadOnly Property ObjektKennung() As Object

    <DispId(1610743819)>
    ReadOnly Property ObjektEintrag() As String

    <DispId(1610743820)>
    ReadOnly Property ObjektKriterien() As Object

    <DispId(1610743821)>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object

    <DispId(1610743822)>
    Sub OpenObject(ByVal sSessionId As String)

    <DispId(1610743823)>
    Sub CloseObject()

    <DispId(1610743824)>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)

    <DispId(1610743825)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' The set and get methods share one DispId, acting as the put and get halves of a single
    ''' property indexed by sFelder. Both must keep that id for dispatch to reach the same member.
    ''' </summary>
    <DispId(1610743826)>
    Sub set_RecordSet(ByVal sFelder As Object, ByVal value As Object)
    <DispId(1610743826)>
    Function get_RecordSet(ByVal sFelder As Object) As Object

    <DispId(1610743828)>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object

    <DispId(1610743829)>
    ReadOnly Property Liste() As Object

    <DispId(1610743830)>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object

    <DispId(1610743831)>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object

    <DispId(1610743832)>
    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object

    <DispId(1610743833)>
    Property AbsolutePosition() As Integer

    <DispId(1610743835)>
    ReadOnly Property EOF() As Boolean

    <DispId(1610743836)>
    ReadOnly Property RowCount() As Integer

    <DispId(1610743837)>
    Function NummerZiehen() As Integer

    <DispId(1610743838)>
    Sub Edit()

    <DispId(1610743839)>
    Sub AddNew(Optional ByVal Nummer As Object = Nothing)

    <DispId(1610743840)>
    Sub Update()

    <DispId(1610743841)>
    Sub Delete(Optional ByVal Nummer As Object = Nothing)

    <DispId(1610743842)>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743843)>
    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743844)>
    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743845)>
    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743846)>
    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)

    <DispId(1610743847)>
    Sub Requery(ByVal nZeilen As Integer)

    <DispId(1610743848)>
    Property StringRef() As String

    <DispId(1610743850)>
    Property NoDestroy() As Boolean

End Interface
