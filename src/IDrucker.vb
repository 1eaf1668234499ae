Imports System.Runtime.InteropServices

''' <summary>
''' Declares an existing COM interface, not an implementation. With TypeIdentifier, the GUID is what
''' makes this type equivalent to other declarations of the same interface. No InterfaceType is
''' given, so it is dual and vtable slots follow declaration order. Inserting, removing or
''' reordering members shifts every later slot.
''' </summary>
<ComImport, Guid("908715F0-107A-55A4-9DBC-7ECC9E42A976"), TypeIdentifier>
Public Interface IDrucker

#Region "Methoden"
    ''' <summary>
    ''' Each DispId must match the one the COM object publishes, because late-bound calls go by
    ''' DispId, not by name. Object marked UnmanagedType.Struct travels as a VARIANT.
    ''' </summary>
    <DispId(1610743808)>
    Function Export(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal isStruktur As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal vDummy As Object)

    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

#End Region

#Region "Spezifische Felder"
    ''' <summary>
    ''' Every argument is an optional ByRef VARIANT. The callee writes the current field values back
    ''' into the variables the caller passes.
    ''' </summary>
    <DispId(1610743813)>
    Sub DruckerLesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Kennung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Bezeichnung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef SperrKennzeichen As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef DeviceNameServer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef DeviceNameClient As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Hinweis As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Fachabteilung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef IKKH As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef GesetzesVorlage As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef NTV As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Vorsystem As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Dauerauftrag As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef NachrichtenTyp As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef AbweichungAusschliessen As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Passwort As Object)

    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitHinzugefügt As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerHinzugefügt As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ZeitModifiziert As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef BenutzerModifiziert As Object)

    ''' <summary>
    ''' Only Nummer is ByRef here, so it is the only argument whose change by the callee reaches the
    ''' caller. All other fields are passed by value.
    ''' </summary>
    <DispId(1610743815)>
    Sub DruckerSchreiben(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Kennung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Bezeichnung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal SperrKennzeichen As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal DeviceNameServer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal DeviceNameClient As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Hinweis As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Fachabteilung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal IKKH As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal GesetzesVorlage As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal NTV As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Vorsystem As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Dauerauftrag As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal NachrichtenTyp As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal AbweichungAusschliessen As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Passwort As Object)

    <DispId(1610743816)>
    ReadOnly Property Nummer() As Integer

#End Region

    ''' <summary>
    ''' Because this is the default member, .NET callers can write obj("Name") to reach a field by
    ''' name. COM still dispatches it under this DispId.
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
    Function RecordSetAusgabe(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743823)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)

    <DispId(1610743824)>
    Sub CloseObject()

    <DispId(1610743825)>
    Sub OpenRecordSet(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal sWhere As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal sSortedBy As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal bNoReadFirst As Object)

    <DispId(1610743826)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' set_RecordSet and get_RecordSet share one DispId because they are the put and get accessors
    ''' of one indexed COM property. Late binding tells them apart by invoke kind. Their order fixes
    ''' their two vtable slots.
    ''' </summary>
    <DispId(1610743827)>
    Sub set_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <[In], MarshalAs(UnmanagedType.Struct)> ByVal oValue As Object)

    <DispId(1610743827)>
    Function get_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743829)>
    Function Objekt(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is passed ByRef as a BSTR, so the callee may replace the caller's field name string.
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

#Region "Object Persistence"

    <DispId(1610743838)>
    Function NummerZiehen() As Integer

    <DispId(1610743839)>
    Sub Edit()

    <DispId(1610743840)>
    Sub AddNew(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object)

    <DispId(1610743841)>
    Sub Update()

    <DispId(1610743842)>
    Sub Delete(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal Nummer As Object)

#End Region

#Region "RecordSet Positionierung"

    ''' <summary>
    ''' nZeilen is a plain 32-bit Integer rather than a VARIANT, so it cannot be omitted.
    ''' </summary>
    <DispId(1610743843)>
    Sub Move(<[In]> ByVal nZeilen As Integer, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743844)>
    Sub MoveFirst(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743845)>
    Sub MoveLast(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743846)>
    Sub MoveNext(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    <DispId(1610743847)>
    Sub MovePrevious(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As Object)

    ''' <summary>
    ''' Unlike the Move methods, Requery takes no optional argument.
    ''' </summary>
    <DispId(1610743848)>
    Sub Requery(<[In]> ByVal nZeilen As Integer)

#End Region

#Region "Object Cache"

    <DispId(1610743849)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743851)>
    Property NoDestroy() As Boolean

#End Region

End Interface
