' Declares the COM surface of a segment-type object so .NET code can call an unmanaged
' implementation directly. The members fall into three groups. Record-level calls pass whole field
' sets as VARIANTs. Named fields are read and written through an indexed property. A cursor-style
' group opens, navigates and edits a record set. Nearly every argument and result is marshaled as
' a VARIANT (Object with UnmanagedType.Struct) or a BSTR, so callers receive loosely typed Objects
' and must cast them. The interface itself holds no state and enforces no call order.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport means no managed class implements this interface. Instances come only from COM objects
''' cast to it, and that cast fails unless the Guid matches the interface the object exposes.
''' </summary>
<ComImport>
<Guid("F37DD8BA-FAF1-5AAC-8C3B-526D323F16C3")>
<TypeIdentifier>
Public Interface ISegmentTyp
    ''' <summary>
    ''' Declaration order fixes the vtable slot of each member for early-bound calls, and the
    ''' DispIds fix the target of IDispatch calls. Reordering, inserting or renumbering members
    ''' would send calls to the wrong method.
    ''' </summary>
    <DispId(1610743808)>
    Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Every parameter is ByRef In/Out, so the callee can write values back into the caller's
    ''' variables. An omitted optional argument goes out as Nothing, which reaches COM as an empty
    ''' VARIANT.
    ''' </summary>
    <DispId(1610743813)>
    Sub SegmentTypLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef SegmentKennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef TabellenNameAnzeige As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef TabellenNameDB As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VarianteArt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VarianteFeldNr As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GesetzesVorlage As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜbersichtsFreigabe As Object = Nothing)
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Unlike SegmentTypLesen, only Nummer is ByRef In/Out here. The other arguments are
    ''' input-only, so Nummer is the only caller variable that can come back changed.
    ''' </summary>
    <DispId(1610743815)>
    Sub SegmentTypSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional SegmentKennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional TabellenNameAnzeige As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional TabellenNameDB As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional VarianteArt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional VarianteFeldNr As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional GesetzesVorlage As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ÜbersichtsFreigabe As Object = Nothing)



    <DispId(1610743816)>
    ReadOnly Property Nummer As Integer
    ''' <summary>
    ''' Because it is declared Default, VB callers can write obj("Name") instead of
    ''' obj.Feld("Name"). The field name travels as a BSTR, and the value travels as a VARIANT in
    ''' both directions.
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
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object


    <DispId(1610743823)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)

    <DispId(1610743824)>
    Sub CloseObject()

    <DispId(1610743825)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
    <DispId(1610743826)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' set_RecordSet and get_RecordSet share one DispId. They are the put and get halves of a
    ''' single indexed RecordSet property, exposed here as two methods.
    ''' </summary>
    <DispId(1610743827)>
    Sub set_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object, <[In], MarshalAs(UnmanagedType.Struct)> Wert As Object)
    <DispId(1610743827)>
    Function get_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743829)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is ByRef In/Out, so the caller's string variable may be replaced by the call. Where is
    ''' passed in only.
    ''' </summary>
    <DispId(1610743831)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743832)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743833)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object


    ''' <summary>
    ''' A read/write Integer property, unlike the read-only EOF and RowCount declared after it.
    ''' </summary>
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
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)

    <DispId(1610743841)>
    Sub Update()

    <DispId(1610743842)>
    Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)

    ''' <summary>
    ''' Unlike the other Move methods, nZeilen is required and passed by value as a 32-bit integer.
    ''' KennungLesen stays optional.
    ''' </summary>
    <DispId(1610743843)>
    Sub Move(<[In]> nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743844)>
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743845)>
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743846)>
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743847)>
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743848)>
    Sub Requery(<[In]> nZeilen As Integer)

    <DispId(1610743849)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' Boolean properties on a COM interface marshal by default as VARIANT_BOOL, so the unmanaged
    ''' side sees -1 for True and 0 for False.
    ''' </summary>
    <DispId(1610743851)>
    Property NoDestroy() As Boolean
End Interface
