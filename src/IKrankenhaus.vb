Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Krankenhaus; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("3770BA06-E6D5-5BF6-94F1-7F1F3858C2CE")>
Public Interface IKrankenhaus
	
	''' <summary>
	''' Declares, for .NET callers, the COM layout of a record object. It offers Export/Import,
	''' field-list functions, a modification record read through ByRef VARIANTs, field access by
	''' name, three key and certificate routines, and record-set navigation and editing. Calls pass
	''' through the runtime-callable wrapper, so order, DispIds and marshaling must match the COM
	''' class. The ids restart at 1610743808 and reuse numbers that mean different members on
	''' IKonfiguration, so an id is only meaningful within this interface.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe has no ByVal keyword, but VB defaults to ByVal, so this signature marshals the same
	''' as the explicit ByVal form on IKrankenhausGruppe105.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All four parameters are ByRef VARIANTs, so the COM class can write values back into the
	''' caller's variables. A caller passes only the ones it wants filled.
	''' </summary>
	<DispId(1610743813)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	<DispId(1610743814)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Item is the Default property, so a typed reference can read or assign a field as
	''' obj("Name"). Being read-write, it takes ids 1610743815 and 1610743816.
	''' </summary>
	<DispId(1610743815)>
	Default Property Item(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743817)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	Sub SchlüsselAbholen()
	<DispId(1610743822)>
	Sub SchlüsselBeantragen()
	<DispId(1610743823)>
	Sub CoCoNetSchlüsselÜbernehmen()
	''' <summary>
	''' The array is passed ByRef, so the callee can replace the caller's array reference as well as
	''' its contents.
	''' </summary>
	<DispId(1610743824)>
	Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
	<DispId(1610743825)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743826)>
	Sub CloseObject()
	<DispId(1610743827)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743828)>
	Sub CloseRecordSet()
	<DispId(1610743829)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the BSTR the caller passes can come back changed. Where is a plain ByVal
	''' string.
	''' </summary>
	<DispId(1610743833)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Property AbsolutePosition As Integer
	<DispId(1610743838)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743839)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743840)>
	Function NummerZiehen() As Integer
	<DispId(1610743841)>
	Sub Edit()
	<DispId(1610743842)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743843)>
	Sub Update()
	''' <summary>
	''' This Delete accepts an optional Nummer VARIANT. When it is omitted, an empty VARIANT is
	''' passed.
	''' </summary>
	<DispId(1610743844)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743845)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743849)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery here requires an Integer nZeilen. IKonfiguration declares Requery without
	''' parameters.
	''' </summary>
	<DispId(1610743850)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743851)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	Property NoDestroy As Boolean
	
End Interface
