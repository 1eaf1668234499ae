Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier makes this an embedded interop type matched by this Guid, so the
''' Guid must not change. Members take vtable slots in declared order, so reordering, inserting or
''' removing one breaks early-bound callers.
''' </summary>
<ComImport>
<Guid("F37DD8BA-FAF1-5AAC-8C3B-526D323F16C3")>
<TypeIdentifier>
Public Interface ISegmentTyp
    ''' <summary>
    ''' Late-bound callers reach each member through its DispId, so an id must stay with its member.
    ''' </summary>
    <DispId(1610743808)>
    Function Export(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> isStruktur As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> vDummy As Object)
    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Every argument is ByRef In/Out, so the component can write the record's fields back into the
    ''' caller's variables.
    ''' </summary>
    <DispId(1610743813)>
    Sub SegmentTypLesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef SegmentKennung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef TabellenNameAnzeige As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef TabellenNameDB As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef VarianteArt As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef VarianteFeldNr As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef GesetzesVorlage As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ÜbersichtsFreigabe As Object)
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitHinzugefügt As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerHinzugefügt As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitModifiziert As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerModifiziert As Object)
    ''' <summary>
    ''' Only Nummer is In/Out here, so it is the one argument that can come back changed. The other
    ''' fields are input only.
    ''' </summary>
    <DispId(1610743815)>
    Sub SegmentTypSchreiben(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> SegmentKennung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> TabellenNameAnzeige As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> TabellenNameDB As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> VarianteArt As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> VarianteFeldNr As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> GesetzesVorlage As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ÜbersichtsFreigabe As Object)



    <DispId(1610743816)>
    ReadOnly Property Nummer As Integer
    ''' <summary>
    ''' Because it is the Default property, Feld lets a caller write obj("Name") instead of
    ''' obj.Feld("Name").
    ''' </summary>
    <DispId(1610743817)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743819)>
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743820)>
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743821)>
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743822)>
    Function RecordSetAusgabe(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object


    <DispId(1610743823)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)

    <DispId(1610743824)>
    Sub CloseObject()

    <DispId(1610743825)>
    Sub OpenRecordSet(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sWhere As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> sSortedBy As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> bNoReadFirst As Object)
    <DispId(1610743826)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' set_RecordSet and get_RecordSet share one DispId because they are the put and get halves of
    ''' a single parameterized property, and IDispatch tells them apart by invoke kind. Both must
    ''' keep the same id.
    ''' </summary>
    <DispId(1610743827)>
    Sub set_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object, <[In], MarshalAs(UnmanagedType.Struct)> Wert As Object)
    <DispId(1610743827)>
    Function get_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743829)>
    Function Objekt(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is passed ByRef In/Out, so the component can replace the caller's string.
    ''' </summary>
    <DispId(1610743831)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743832)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743833)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object


    <DispId(1610743834)>
    Property AbsolutePosition As Integer
    <DispId(1610743836)>
    ReadOnly Property EOF() As Boolean
    <DispId(1610743837)>
    ReadOnly Property RowCount() As Integer

    <DispId(1610743838)>
    Function NummerZiehen() As Integer

    <DispId(1610743839)>
    Sub Edit()
    <DispId(1610743840)>
    Sub AddNew(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> nNummer As Object)

    <DispId(1610743841)>
    Sub Update()

    <DispId(1610743842)>
    Sub Delete(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> Nummer As Object)

    <DispId(1610743843)>
    Sub Move(<[In]> nZeilen As Integer, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(1610743844)>
    Sub MoveFirst(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(1610743845)>
    Sub MoveLast(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(1610743846)>
    Sub MoveNext(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(1610743847)>
    Sub MovePrevious(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(1610743848)>
    Sub Requery(<[In]> nZeilen As Integer)

    <DispId(1610743849)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743851)>
    Property NoDestroy() As Boolean
End Interface
