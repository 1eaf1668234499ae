' Declares a COM interface that .NET code calls on an unmanaged component. Each member maps to a
' fixed dispatch ID. Object parameters and results travel as VARIANTs and String ones as BSTRs.
' The interface has no implementation of its own, so all behaviour, including any order in which
' the record-set, navigation and edit members must be called, lives in the COM object behind it.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport marks the interface as defined by an existing COM type, so the runtime does not
''' generate a new COM definition for it.
''' </summary>
<ComImport()>
<Guid("3A5692D9-D370-5324-B922-047CCE281D17")>
<TypeIdentifier()>
Public Interface IGesetzesVorlage
    ''' <summary>
    ''' Optional Object parameters default to Nothing, which reaches the component as an empty
    ''' VARIANT rather than being left out.
    ''' </summary>
    <DispId(1610743808)> Function Export(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743809)> Sub Import(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
    <DispId(1610743810)> Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743811)> Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743812)> Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Every parameter here is ByRef with In and Out, so the component can write values back into
    ''' the caller's variables. A caller reads the results from its own arguments after the call
    ''' returns.
    ''' </summary>
    <DispId(1610743813)> Sub GesetzesVorlageLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Bezeichnung As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef DefaultSecurityTyp As Object = Nothing)
    <DispId(1610743814)> Sub ModifikationsNachweisLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Only Nummer is ByRef In/Out. The component can therefore hand a number back through it,
    ''' while the other three arguments are input only.
    ''' </summary>
    <DispId(1610743815)> Sub GesetzesVorlageSchreiben(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Bezeichnung As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal DefaultSecurityTyp As Object = Nothing)
    <DispId(1610743816)> ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' As the Default property, Feld allows indexer syntax, for example obj("Name"), to read or
    ''' assign a single field.
    ''' </summary>
    <DispId(1610743817)> Default Property Feld(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' DispId values skip a number after each writable property, as here after Feld and later after
    ''' RecordSet, AbsolutePosition and StringRef. Keep the IDs exactly as declared, because
    ''' late-bound calls reach the component by these numbers.
    ''' </summary>
    <DispId(1610743819)> ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743820)> ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743821)> ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743822)> Function RecordSetAusgabe(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743823)> Sub OpenObject(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    <DispId(1610743824)> Sub CloseObject()
    <DispId(1610743825)> Sub OpenRecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
    <DispId(1610743826)> Sub CloseRecordSet()
    ''' <summary>
    ''' This is a parameterized read-write property, so both getting and setting take the sFelder
    ''' argument.
    ''' </summary>
    <DispId(1610743827)> Property RecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743829)> Function Objekt(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743830)> ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Feld is passed ByRef In/Out, so the string the caller passes in may come back changed after
    ''' the call.
    ''' </summary>
    <DispId(1610743831)> Function FeldLesen(<[In](), Out(), MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743832)> Function FelderLesen(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743833)> Function RecordSetLesen(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743834)> Property AbsolutePosition() As Integer
    <DispId(1610743836)> ReadOnly Property EOF() As Boolean
    <DispId(1610743837)> ReadOnly Property RowCount() As Integer
    <DispId(1610743838)> Function NummerZiehen() As Integer
    <DispId(1610743839)> Sub Edit()
    <DispId(1610743840)> Sub AddNew(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
    <DispId(1610743841)> Sub Update()
    <DispId(1610743842)> Sub Delete(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
    ''' <summary>
    ''' nZeilen is a plain ByVal Integer rather than a VARIANT, so a caller must supply it, unlike
    ''' the optional arguments.
    ''' </summary>
    <DispId(1610743843)> Sub Move(<[In]()> ByVal nZeilen As Integer, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743844)> Sub MoveFirst(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743845)> Sub MoveLast(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743846)> Sub MoveNext(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743847)> Sub MovePrevious(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    <DispId(1610743848)> Sub Requery(<[In]()> ByVal nZeilen As Integer)
    <DispId(1610743849)> Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Boolean members use the default COM interop marshalling for Boolean, which is VARIANT_BOOL.
    ''' </summary>
    <DispId(1610743851)> Property NoDestroy() As Boolean

End Interface
