' Declares a COM interface through which managed code calls an unmanaged object, so there are no
' method bodies here: the runtime binds each member by its DispId and forwards the call. The
' members follow a record-set pattern: OpenObject takes a session string, OpenRecordSet takes an
' optional filter and sort, Move methods step through rows, and there are members to read and
' write fields and to add, edit, update or delete rows. Most arguments and results are Object
' values marshaled as COM VARIANTs, so the unmanaged side must be able to convert whatever the
' caller passes.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier makes the runtime treat this declaration as equivalent to any
''' interface with the same Guid. The Guid, the member order and every DispId must therefore match
''' the unmanaged type library exactly; a mismatch only fails at run time, not at compile time.
''' </summary>
<ComImport, Guid("4CB05D62-DC55-580C-9489-927F0DD131ED"), TypeIdentifier> _
Public Interface IICD10Gruppen

	''' <summary>
	''' An optional Object left as Nothing crosses as an empty VARIANT, so the unmanaged side
	''' decides what an omitted argument means.
	''' </summary>
	<DispId(&H60020000), MethodImpl(MethodImplOptions.InternalCall)> _
	Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020001), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)

	<DispId(&H60020002), MethodImpl(MethodImplOptions.InternalCall)> _
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020003), MethodImpl(MethodImplOptions.InternalCall)> _
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020004), MethodImpl(MethodImplOptions.InternalCall)> _
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' All four parameters are ByRef with In and Out, so values set by the unmanaged side are
	''' copied back to the caller. Pass variables to receive them; a literal argument loses the
	''' result.
	''' </summary>
	<DispId(&H60020005), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub ICD10_GruppenLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GrVon As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef GrTi As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef KapitelNr As Object = Nothing)

	''' <summary>
	''' Unlike the reading counterpart, only Nummer is ByRef here, so it is the one value that can
	''' come back to the caller. GrVon, GrTi and KapitelNr are input only.
	''' </summary>
	<DispId(&H60020006), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub ICD10_GruppenSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal GrVon As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal GrTi As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KapitelNr As Object = Nothing)

	<DispId(&H60020007)> _
	ReadOnly Property Nummer As Int32

	''' <summary>
	''' As the Default property, obj("name") in VB resolves to this member, with the name sent as a
	''' BSTR and the value returned as a VARIANT.
	''' </summary>
	<DispId(&H60020008)> _
	Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H6002000A)> _
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H6002000B)> _
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(&H6002000C)> _
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H6002000D), MethodImpl(MethodImplOptions.InternalCall)> _
	Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H6002000E), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)

	<DispId(&H6002000F), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub CloseObject()

	<DispId(&H60020010), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)

	<DispId(&H60020011), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub CloseRecordSet()

	''' <summary>
	''' The same sFelder argument is passed whether the property is read or assigned.
	''' </summary>
	<DispId(&H60020012)> _
	Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020014), MethodImpl(MethodImplOptions.InternalCall)> _
	Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020015)> _
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Feld is ByRef with In and Out, so the string the caller passed may be replaced by the
	''' unmanaged side.
	''' </summary>
	<DispId(&H60020016), MethodImpl(MethodImplOptions.InternalCall)> _
	Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020017), MethodImpl(MethodImplOptions.InternalCall)> _
	Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(&H60020018), MethodImpl(MethodImplOptions.InternalCall)> _
	Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' AbsolutePosition can be both read and assigned, while EOF and RowCount below can only be
	''' read.
	''' </summary>
	<DispId(&H60020019)> _
	Property AbsolutePosition As Int32

	<DispId(&H6002001B)> _
	ReadOnly Property EOF As Boolean

	<DispId(&H6002001C)> _
	ReadOnly Property RowCount As Int32

	<DispId(&H6002001D), MethodImpl(MethodImplOptions.InternalCall)> _
	Function NummerZiehen() As Int32

	<DispId(&H6002001E), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Edit()

	<DispId(&H6002001F), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)

	<DispId(&H60020020), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Update()

	<DispId(&H60020021), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)

	''' <summary>
	''' nZeilen is a plain Int32 that cannot be omitted. The optional KennungLesen is passed as a
	''' VARIANT in the same way as in the four Move variants that follow.
	''' </summary>
	<DispId(&H60020022), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Move(<[In]> ByVal nZeilen As Int32, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

	<DispId(&H60020023), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

	<DispId(&H60020024), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

	<DispId(&H60020025), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

	<DispId(&H60020026), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)

	''' <summary>
	''' Unlike the Move methods, Requery takes only a required Int32.
	''' </summary>
	<DispId(&H60020027), MethodImpl(MethodImplOptions.InternalCall)> _
	Sub Requery(<[In]> ByVal nZeilen As Int32)

	<DispId(&H60020028)> _
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String

	''' <summary>
	''' In a COM interface, the default marshaling for a Boolean property is VARIANT_BOOL.
	''' </summary>
	<DispId(&H6002002A)> _
	Property NoDestroy As Boolean

End Interface
