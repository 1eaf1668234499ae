' Declares a COM interface that .NET code calls on an external COM object, with most arguments and
' results marshalled as VARIANT (Struct) or BSTR. ComImport, Guid and TypeIdentifier let this
' local declaration stand in for the COM interface by identity, so the Guid must stay exactly as
' written for type equivalence to match. Members sit in slot order: the DispIds rise by one per
' member, and by two after each read-write property, which takes a getter and a setter slot.
' Adding, removing or reordering members shifts the slots and breaks calls.
Imports System.Runtime.InteropServices

<ComImport(), Guid("87495056-2B39-5AEC-AD06-2344356FE0B2"), TypeIdentifier()>
Public Interface IICD10MortL1Grp

    ''' <summary>
    ''' An omitted isStruktur is sent as Nothing, so the COM object sees an empty VARIANT rather
    ''' than a missing argument.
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
    ''' All three parameters are ByRef In/Out, so the COM object can write values back. Callers only
    ''' see those values when they pass variables, not literals or expressions.
    ''' </summary>
    <DispId(1610743813)>
    Sub ICD10_MortalitätsListe_1_GruppenLesen(<[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL1GrpCode As Object = Nothing, <[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef MortL1GrpTi As Object = Nothing)
    ''' <summary>
    ''' Only Nummer is In/Out here, so only it may come back changed. Code and title travel one way
    ''' into the COM object.
    ''' </summary>
    <DispId(1610743814)>
    Sub ICD10_MortalitätsListe_1_GruppenSchreiben(<[In], [Out], MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional MortL1GrpCode As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional MortL1GrpTi As Object = Nothing)
    <DispId(1610743815)>
    ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' As the Default member, Feld lets VB callers write obj("Name") for obj.Feld("Name"). Being
    ''' read-write, it takes two slots, so the next DispId is 1610743818.
    ''' </summary>
    <DispId(1610743816)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743818)>
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743819)>
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743820)>
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743821)>
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743822)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)
    <DispId(1610743823)>
    Sub CloseObject()
    <DispId(1610743824)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
    <DispId(1610743825)>
    Sub CloseRecordSet()
    ''' <summary>
    ''' This indexed read-write property also takes two slots, which is why Objekt follows at
    ''' 1610743828.
    ''' </summary>
    <DispId(1610743826)>
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743828)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743829)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Feld is ByRef In/Out as BSTR, so the caller's string variable may be replaced by whatever
    ''' the COM object writes back.
    ''' </summary>
    <DispId(1610743830)>
    Function FeldLesen(<[In], [Out], MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743831)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743832)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' This is read-write, so EOF's DispId skips one value.
    ''' </summary>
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
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
    <DispId(1610743840)>
    Sub Update()
    <DispId(1610743841)>
    Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
    ''' <summary>
    ''' nZeilen is a plain 32-bit Integer rather than a VARIANT. KennungLesen stays optional like
    ''' the other Move methods.
    ''' </summary>
    <DispId(1610743842)>
    Sub Move(<[In]> nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743843)>
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743844)>
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743845)>
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(1610743846)>
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    ''' <summary>
    ''' Unlike the Move methods, Requery takes a required row count and no optional argument.
    ''' </summary>
    <DispId(1610743847)>
    Sub Requery(<[In]> nZeilen As Integer)
    <DispId(1610743848)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Boolean properties on a COM interface marshal as VARIANT_BOOL by default, the same as EOF
    ''' above.
    ''' </summary>
    <DispId(1610743850)>
    Property NoDestroy() As Boolean

End Interface
