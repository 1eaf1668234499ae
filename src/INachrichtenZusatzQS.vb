' Declares a COM interface through which managed code calls an unmanaged object; nothing here
' runs, since the runtime forwards every call through the interface's vtable, or by dispatch ID
' for late binding. Arguments and results typed as VARIANT travel as Object and strings as BSTR.
' The members cover export and import, field lists, key-based reading and writing, a record set
' with cursor moves and position flags, and editing; what each does, and any order of calls it
' needs, is set by the COM object.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with this Guid makes the runtime ask the object for exactly this interface ID; with no
''' InterfaceType given it is treated as dual, so member order must match the COM vtable, and
''' inserting or reordering members would call the wrong slot.
''' </summary>
<ComImport()> _
<Guid("DB608E02-3EE0-5E01-A1FB-227801602F3F")> _
Public Interface INachrichtenZusatzQS

	'ObjektLesen, ObjektSchreiben
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)> _
	Function Export( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As [Object] = Nothing _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	''' <summary>
	''' vVorgabe has no default and must always be passed; leaving out vDummy sends Nothing, which
	''' marshals as an empty VARIANT.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)> _
	Sub Import( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As [Object], _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As [Object] = Nothing _
	)

	'ObjektFelder
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743810)> _
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]

	''' <summary>
	''' The VARIANT result has no fixed type in this declaration, so callers must check what came
	''' back before casting it.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743811)> _
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]

	'ObjektSchluesel
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743812)> _
	Sub NachrichtenZusatzQSLesen( _
	 <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As [Object] = Nothing, _
	 <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef AbsenderIK As [Object] = Nothing, _
	 <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef EmpfängerIK As [Object] = Nothing, _
	 <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef ExterneID As [Object] = Nothing _
	)

	'ObjektSchluesel
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743813)> _
	Sub NachrichtenZusatzQSSchreiben( _
	 <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As [Object] = Nothing, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal AbsenderIK As [Object] = Nothing, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal EmpfängerIK As [Object] = Nothing, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal ExterneID As [Object] = Nothing _
	)

	'Objekt
	<DispId(1610743814)> _
	ReadOnly Property Nummer() As Integer

	''' <summary>
	''' Default lets callers write obj("Name") instead of obj.Feld("Name"); as a read-write COM
	''' property it takes two vtable slots, one for get and one for set.
	''' </summary>
	<DispId(1610743815)> _
	Default Property Feld( _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<DispId(1610743817)> _
	ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<DispId(1610743818)> _
	ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

	'Objekt
	<DispId(1610743819)> _
	ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743820)> _
	Function RecordSetAusgabe( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As [Object] = Nothing _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743821)> _
	Sub OpenObject( _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String _
	)

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743822)> _
	Sub CloseObject()

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743823)> _
	Sub OpenRecordSet( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As [Object] = Nothing, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As [Object] = Nothing, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As [Object] = Nothing _
	)

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743824)> _
	Sub CloseRecordSet()

	'Objekt (außer List)
	<DispId(1610743825)> _
	Property RecordSet( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object] _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743827)> _
	Function Objekt( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As [Object] = Nothing _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<DispId(1610743828)> _
	ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743829)> _
	Function FeldLesen( _
	 <[In](), Out(), MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743830)> _
	Function FelderLesen( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	'Objekt
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743831)> _
	Function RecordSetLesen( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], _
	 <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String _
	) As <MarshalAs(UnmanagedType.Struct)> [Object]

	''' <summary>
	''' Read-write, so like Feld it uses a get and a set slot in the vtable.
	''' </summary>
	<DispId(1610743832)> _
	Property AbsolutePosition() As Integer

	''' <summary>
	''' Boolean in a COM interface marshals as VARIANT_BOOL by default, so True arrives as -1 and
	''' False as 0.
	''' </summary>
	<DispId(1610743834)> _
	ReadOnly Property BOF() As Boolean

	''' <summary>
	''' Count and RowCount are both plain 32-bit Integers; this declaration does not say how they
	''' differ.
	''' </summary>
	<DispId(1610743835)> _
	ReadOnly Property Count() As Integer

	<DispId(1610743836)> _
	ReadOnly Property EOF() As Boolean

	<DispId(1610743837)> _
	ReadOnly Property RowCount() As Integer

	''' <summary>
	''' Returns a plain Integer rather than a VARIANT, so there is no empty result to test; a
	''' failing HRESULT surfaces as a COMException instead.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743838)> _
	Function NummerZiehen() As Integer

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743839)> _
	Sub Edit()

	''' <summary>
	''' Leaving out nNummer sends an empty VARIANT, which the object can tell apart from any number,
	''' zero included.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743840)> _
	Sub AddNew( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As [Object] = Nothing _
	)

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743841)> _
	Sub Update()

	''' <summary>
	''' As with AddNew, an omitted Nummer arrives as an empty VARIANT, not as 0.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743842)> _
	Sub Delete( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As [Object] = Nothing _
	)

	''' <summary>
	''' nZeilen is a required signed Integer passed by value, so a negative count such as -3 reaches
	''' the object unchanged.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743843)> _
	Sub Move( _
	 <[In]()> ByVal nZeilen As Integer, _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing _
	)

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share the optional KennungLesen VARIANT but
	''' take no row count.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743844)> _
	Sub MoveFirst( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing _
	)

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743845)> _
	Sub MoveLast( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing _
	)

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743846)> _
	Sub MoveNext( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing _
	)

	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743847)> _
	Sub MovePrevious( _
	 <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing _
	)

	''' <summary>
	''' Requery takes only the row count and, unlike the Move methods, no KennungLesen.
	''' </summary>
	<MethodImpl(MethodImplOptions.InternalCall), DispId(1610743848)> _
	Sub Requery( _
	 <[In]()> ByVal nZeilen As Integer _
	)

	''' <summary>
	''' BSTR is copied across the COM boundary on each get and set, so changing a returned String
	''' does not change the object's value.
	''' </summary>
	<DispId(1610743849)> _
	Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

	''' <summary>
	''' Marshals as VARIANT_BOOL like BOF and EOF.
	''' </summary>
	<DispId(1610743851)> _
	Property NoDestroy() As [Boolean]

End Interface
