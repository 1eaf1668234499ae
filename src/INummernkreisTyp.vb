' Declares a COM interface through which .NET code reaches an object implemented outside the
' managed program, so no method here has a body and the runtime forwards each call through COM.
' Most arguments and results travel as VARIANTs (Object marshalled as Struct), and strings travel
' as BSTRs, so the callee interprets their content. The members cover a single record (identity,
' audit strings, key, table name, integer counter, field lists), an opened record set with cursor
' movement and position properties, and editing calls such as AddNew, Edit, Update and Delete. The
' interface is matched by its GUID and member layout rather than by name, so the declarations must
' mirror the COM type exactly.
Imports System
Imports System.Math
Imports vborb
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.CompilerServices
Imports System.ComponentModel

''' <summary>
''' ComImport with Guid marks this as a view of an existing COM interface. TypeIdentifier lets the
''' runtime treat it as equivalent to other declarations with the same GUID, so the GUID must not
''' change.
''' </summary>
<ComImport()>
<Guid("DEF176A4-8166-5F3A-9689-6D742BD0BD52")>
<TypeIdentifier()>
Public Interface INummernkreisTyp

    ''' <summary>
    ''' Declaration order fixes the vtable slots of a ComImport interface. Each DispId is the member
    ''' id for late-bound calls, and the ids rise with declaration order, so members must not be
    ''' reordered, inserted or renumbered.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)>
    Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' All four parameters are ByRef In/Out VARIANTs, so the callee writes results back into the
    ''' caller's variables. An argument that is omitted, or passed as an expression, goes through a
    ''' temporary, and its result is lost.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743813)>
    Sub NummernkreisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sTabellenName As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lZähler As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)

    ''' <summary>
    ''' Unlike NummernkreisLesen, these parameters are input only, and no number parameter exists,
    ''' which matches the read-only Nummer property.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743815)>
    Sub NummernkreisSchreiben(<[In], MarshalAs(UnmanagedType.Struct)> Optional sKennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sTabellenName As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional lZähler As Object = Nothing)

    <DispId(1610743816)>
    ReadOnly Property Nummer As Integer

    <DispId(1610743817)>
    ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743818)>
    ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743819)>
    ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743820)>
    ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String

    ''' <summary>
    ''' Read-write properties such as Kennung, TabellenName and Zähler are each followed by a
    ''' skipped DispId (1610743821 then 1610743823), so the next unused-looking number is not free.
    ''' </summary>
    <DispId(1610743821)>
    Property Kennung As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743823)>
    Property TabellenName As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743825)>
    Property Zähler As Integer

    ''' <summary>
    ''' As the Default member, this is the indexer: obj("X") reads or writes the field named X as a
    ''' VARIANT, with the field name passed as a BSTR.
    ''' </summary>
    <DispId(1610743827)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743829)>
    ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743830)>
    ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743831)>
    ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743832)>
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743833)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743834)>
    Sub CloseObject()

    ''' <summary>
    ''' All three arguments are optional VARIANTs. bNoReadFirst is a VARIANT rather than a Boolean,
    ''' so the callee receives whatever type the caller passes.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743835)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743836)>
    Sub CloseRecordSet()

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743837)>
    Function ObjektLeseFelderAnzahl() As Integer

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743838)>
    Function ObjektSchreibFelderAnzahl() As Integer

    ''' <summary>
    ''' This parameterised read-write property is written as obj.RecordSet(felder) = value. Its
    ''' setter id, 1610743840, is skipped like the other writable properties.
    ''' </summary>
    <DispId(1610743839)>
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743841)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(1610743842)>
    ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Feld is an In/Out BSTR, so the callee may replace the caller's string, while Where is input
    ''' only. FelderLesen and RecordSetLesen take the same Where but a VARIANT field list instead.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743843)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743844)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743845)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' AbsolutePosition and PercentPosition are the only writable cursor properties and each skips
    ''' an id. BOF, EOF, Count and RowCount can only be read.
    ''' </summary>
    <DispId(1610743846)>
    Property AbsolutePosition As Integer

    <DispId(1610743848)>
    ReadOnly Property BOF As Boolean

    <DispId(1610743849)>
    ReadOnly Property Count As Integer

    <DispId(1610743850)>
    ReadOnly Property EOF As Boolean

    <DispId(1610743851)>
    ReadOnly Property LockEdits As Boolean

    <DispId(1610743852)>
    ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743853)>
    ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743854)>
    ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743855)>
    Property PercentPosition As Single

    <DispId(1610743857)>
    ReadOnly Property Restartable As Boolean

    <DispId(1610743858)>
    ReadOnly Property RowCount As Integer

    ''' <summary>
    ''' Updatable is an Integer while LockEdits and Restartable are Boolean, so code reading it must
    ''' compare against the integer the COM object returns.
    ''' </summary>
    <DispId(1610743859)>
    ReadOnly Property Updatable As Integer

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743860)>
    Function NummerZiehen() As Integer

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743861)>
    Sub Edit()

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743862)>
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743863)>
    Sub Update()

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743864)>
    Sub Delete()

    ''' <summary>
    ''' nZeilen is passed by value. Every Move method takes the same optional KennungLesen VARIANT,
    ''' so callers pass it the same way to Move, MoveFirst, MoveLast, MoveNext and MovePrevious.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743865)>
    Sub Move(<[In]> nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743866)>
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743867)>
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743868)>
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743869)>
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743870)>
    Sub Requery(<[In]> nZeilen As Integer)

    <MethodImpl(MethodImplOptions.InternalCall), DispId(1610743871)>
    Function NummernkreisReparieren() As Boolean

    ''' <summary>
    ''' StringRef and NoDestroy are writable, each skipping an id. As the last members, they end the
    ''' declared vtable layout.
    ''' </summary>
    <DispId(1610743872)>
    Property StringRef As <MarshalAs(UnmanagedType.BStr)> String

    <DispId(1610743874)>
    Property NoDestroy As Boolean

End Interface
