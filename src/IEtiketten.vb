' Declares a managed view of an existing COM interface so .NET code can call a COM object through
' it; nothing here implements it. Nearly every argument and result is marshaled as a VARIANT
' (UnmanagedType.Struct) or a BSTR, so the caller must convert each returned Object itself.
' Parameters marked ByRef In/Out let the COM side write values back into the caller's variables.
' The GUID, member order, DispIds and signatures have to match what the COM object publishes.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport without an InterfaceType attribute is treated as a dual interface, so declaration
''' order fixes the vtable slots, and inserting, removing or reordering a member shifts every later
''' slot. TypeIdentifier makes the type match other copies with the same GUID.
''' </summary>
<ComImport(), Guid("3B08FD44-5AB3-581C-8C26-A92364C8136E"), TypeIdentifier()> _
Public Interface IEtiketten

	''' <summary>
	''' Late-bound IDispatch callers use each DispId, so it must equal the number the COM object
	''' reports for that member. An omitted Optional Object argument is passed as Nothing, which
	''' reaches COM as an empty VARIANT.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every parameter is ByRef In/Out, so the COM side may overwrite any variable the caller
	''' passes; an argument left out is still sent as Nothing, and whatever comes back for it is
	''' dropped.
	''' </summary>
	<DispId(1610743813)>
	Sub EtikettenLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Bezeichnung As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef TopX As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef TopY As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Width As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Height As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef CountX As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef CountY As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef SkipX As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef SkipY As Object = Nothing)
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' Only Nummer is ByRef here, so it is the single value the COM side can hand back from this
	''' call; the other arguments go by value and any change to them is not returned.
	''' </summary>
	<DispId(1610743815)>
	Sub EtikettenSchreiben(<[In](), Out(), MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Kennung As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Bezeichnung As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal TopX As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal TopY As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Width As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Height As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal CountX As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal CountY As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal SkipX As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal SkipY As Object = Nothing)

	<DispId(1610743816)>
	ReadOnly Property Nummer() As Integer

	''' <summary>
	''' Default makes Feld the indexer, so obj("name") in VB calls it; it can be read and assigned,
	''' and the key crosses as a BSTR.
	''' </summary>
	<DispId(1610743817)>
	Default Property Feld(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743819)>
	ReadOnly Property ObjektKennung() As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743820)>
	ReadOnly Property ObjektEintrag() As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743821)>
	ReadOnly Property ObjektKriterien() As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743822)>
	Function RecordSetAusgabe(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	Sub OpenObject(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743824)>
	Sub CloseObject()
	<DispId(1610743825)>
	Sub OpenRecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743826)>
	Sub CloseRecordSet()

	''' <summary>
	''' A parameterized read/write property, so the sFelder VARIANT is passed both when reading and
	''' when assigning.
	''' </summary>
	<DispId(1610743827)>
	Property RecordSet(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743829)>
	Function Objekt(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743830)>
	ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Feld is a ByRef BSTR, so the callee may replace the caller's string as well as returning the
	''' VARIANT result.
	''' </summary>
	<DispId(1610743831)>
	Function FeldLesen(<[In](), Out(), MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function FelderLesen(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function RecordSetLesen(<[In](), MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In](), MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Integer members carry no MarshalAs and cross as plain 32-bit values rather than VARIANTs.
	''' </summary>
	<DispId(1610743834)>
	Property AbsolutePosition() As Integer

	<DispId(1610743836)>
	ReadOnly Property EOF() As Boolean

	<DispId(1610743837)>
	ReadOnly Property RowCount() As Integer

	<DispId(1610743838)>
	Function NummerZiehen() As Integer
	<DispId(1610743839)>
	Sub Edit()
	<DispId(1610743840)>
	Sub AddNew(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743841)>
	Sub Update()
	<DispId(1610743842)>
	Sub Delete(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen travels as a 32-bit integer, while KennungLesen, as in the other Move methods, is an
	''' optional VARIANT.
	''' </summary>
	<DispId(1610743843)>
	Sub Move(<[In]()> ByVal nZeilen As Integer, <[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveFirst(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MoveLast(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveNext(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MovePrevious(<[In](), MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub Requery(<[In]()> ByVal nZeilen As Integer)

	<DispId(1610743849)>
	Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String

	''' <summary>
	''' Boolean in a COM interface marshals by default as VARIANT_BOOL, where True is -1; EOF
	''' follows the same rule.
	''' </summary>
	<DispId(1610743851)>
	Property NoDestroy() As Boolean

End Interface
