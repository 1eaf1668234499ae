' Declares the contract that .NET callers use to reach an external COM object through an embedded
' interop type. Each member has a fixed DispId. Almost every value crosses the boundary as a
' VARIANT (an Object marshalled as Struct) or as a BSTR. Implementations come only from the COM
' side, and the GUID identifies the interface for QueryInterface. Because the interface is
' ComImport, the order of its members and their DispIds must match the server's type library.
' Reordering, inserting or renumbering members shifts the slots that callers bind to.
Imports System.Runtime.InteropServices

''' <summary>
''' TypeIdentifier turns on type equivalence, so copies of this interface embedded in different
''' assemblies under the same GUID count as one type.
''' </summary>
<ComImport, Guid("908715F0-107A-55A4-9DBC-7ECC9E42A976"), TypeIdentifier>
Public Interface IDrucker

#Region "Methoden"
    <DispId(1610743808)>
    Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' vVorgabe is required, while vDummy may be left out and then travels as an empty VARIANT.
    ''' </summary>
    <DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)

    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

#End Region

#Region "Spezifische Felder"
    ''' <summary>
    ''' Every argument is ByRef In/Out, so the caller passes variables and the server can overwrite
    ''' each one. Arguments the caller leaves out are simply not received. All sixteen are untyped
    ''' VARIANTs, so callers must convert each value they read back.
    ''' </summary>
    <DispId(1610743813)>
    Sub DruckerLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Bezeichnung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef SperrKennzeichen As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DeviceNameServer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DeviceNameClient As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Hinweis As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Fachabteilung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef IKKH As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GesetzesVorlage As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef NTV As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Vorsystem As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Dauerauftrag As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtenTyp As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AbweichungAusschliessen As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Passwort As Object = Nothing)

    ''' <summary>
    ''' Same ByRef In/Out pattern as DruckerLesen, but with four VARIANT slots.
    ''' </summary>
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' Only Nummer is ByRef In/Out here, so it is the one value the server can hand back. The other
    ''' fifteen arguments are input-only copies.
    ''' </summary>
    <DispId(1610743815)>
    Sub DruckerSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Bezeichnung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal SperrKennzeichen As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DeviceNameServer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal DeviceNameClient As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Fachabteilung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal IKKH As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal GesetzesVorlage As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal NTV As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Vorsystem As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Dauerauftrag As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtenTyp As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal AbweichungAusschliessen As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Passwort As Object = Nothing)

    ''' <summary>
    ''' The property is typed Integer, unlike most members here, so no VARIANT conversion is needed
    ''' on the caller's side.
    ''' </summary>
    <DispId(1610743816)>
    ReadOnly Property Nummer() As Integer

#End Region

    ''' <summary>
    ''' As a parameterised Default Property, it lets callers write obj("Name") for both reading and
    ''' assigning. The DispId after it (…818) is skipped, as are those after RecordSet,
    ''' AbsolutePosition and StringRef. Keep the declared ids rather than making them consecutive.
    ''' </summary>
    <DispId(1610743817)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743819)>
    ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' ObjektEintrag returns a BSTR and arrives as a String, while its neighbours return VARIANTs.
    ''' </summary>
    <DispId(1610743820)>
    ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743821)>
    ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' An omitted sFelder travels as an empty VARIANT. The shape of the result is defined by the
    ''' server.
    ''' </summary>
    <DispId(1610743822)>
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' The session id is marshalled as a BSTR, and a Nothing string passes a null BSTR.
    ''' </summary>
    <DispId(1610743823)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)

    <DispId(1610743824)>
    Sub CloseObject()

    ''' <summary>
    ''' All three arguments are optional VARIANTs, so any of them can be left out and then arrive
    ''' empty.
    ''' </summary>
    <DispId(1610743825)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)

    <DispId(1610743826)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' RecordSet is one indexed read-write property: its get and put share this DispId.
    ''' </summary>
    <DispId(1610743827)>
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743829)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)>
    ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is a ByRef In/Out BSTR, so the server may replace the caller's string in addition to
    ''' returning a VARIANT result.
    ''' </summary>
    <DispId(1610743831)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743832)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743833)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' AbsolutePosition is read-write and typed Integer, and the DispId after it is unused.
    ''' </summary>
    <DispId(1610743834)>
    Property AbsolutePosition() As Integer

    <DispId(1610743836)>
    ReadOnly Property EOF() As Boolean

    <DispId(1610743837)>
    ReadOnly Property RowCount() As Integer

#Region "Object Persistence"

    ''' <summary>
    ''' NummerZiehen returns a plain Integer rather than a VARIANT.
    ''' </summary>
    <DispId(1610743838)>
    Function NummerZiehen() As Integer

    <DispId(1610743839)>
    Sub Edit()

    ''' <summary>
    ''' nNummer is optional, and when omitted it arrives as an empty VARIANT.
    ''' </summary>
    <DispId(1610743840)>
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)

    <DispId(1610743841)>
    Sub Update()

    <DispId(1610743842)>
    Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

#End Region

#Region "RecordSet Positionierung"

    ''' <summary>
    ''' nZeilen is a plain Integer that must always be supplied. The KennungLesen argument is an
    ''' optional VARIANT, and the same form is shared by all of the Move members below.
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
    ''' Requery takes a required Integer and has no optional argument.
    ''' </summary>
    <DispId(1610743848)>
    Sub Requery(<[In]> ByVal nZeilen As Integer)

#End Region

#Region "Object Cache"

    ''' <summary>
    ''' StringRef travels as a BSTR in both directions.
    ''' </summary>
    <DispId(1610743849)>
    Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' NoDestroy is the last member, so its DispId ends the declared sequence.
    ''' </summary>
    <DispId(1610743851)>
    Property NoDestroy() As Boolean

#End Region

End Interface
