Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Positionsnummern; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("7755437E-1E64-5AE6-878C-1BF4C9FAC7C2")>
Public Interface IPositionsnummern
	
	''' <summary>
	''' The DispIds start at 1610743808 and rise by one per member in declaration order, except that
	''' each read-write property uses two numbers, one for each accessor. Inserting a member
	''' anywhere shifts the vtable slot and number of every member after it.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Object parameters marked UnmanagedType.Struct travel as VARIANTs. An omitted vDummy is
	''' passed as Nothing, which reaches the component as an empty VARIANT rather than as zero or an
	''' empty string.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' A read-only property has only a getter slot, so the next DispId is just one higher: Nummer
	''' is 1610743813 and ZeitHinzugefügt is 1610743814.
	''' </summary>
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743814)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743815)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743816)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Kennung is read-write, so its getter and setter take two numbers and Kapitel follows at
	''' 1610743820 rather than 1610743819. A new read-write property must keep this two-step gap.
	''' </summary>
	<DispId(1610743818)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property Kapitel As Integer
	<DispId(1610743822)>
	Property Gruppe As Integer
	<DispId(1610743824)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Integer is the signed 32-bit VB.NET type, matching a COM long, so Anzahl and Betrag cannot
	''' carry values outside that range.
	''' </summary>
	<DispId(1610743826)>
	Property Anzahl As Integer
	<DispId(1610743828)>
	Property Betrag As Integer
	<DispId(1610743830)>
	Property Hinweis As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is declared Default, so VB callers can write obj("Name") to read or assign a field. The
	''' name crosses as a BSTR and the value as a VARIANT. As an indexed read-write property it
	''' spans 1610743832 and 1610743833.
	''' </summary>
	<DispId(1610743832)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743836)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' OpenObject returns nothing. Because the interface does not use PreserveSig, a failing
	''' HRESULT from the component surfaces in the caller as a COM exception.
	''' </summary>
	<DispId(1610743838)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743839)>
	Sub CloseObject()
	''' <summary>
	''' These parameters omit ByVal, but VB.NET defaults to ByVal, so all three still go in by value
	''' as VARIANTs. Any argument left out arrives empty.
	''' </summary>
	<DispId(1610743840)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743841)>
	Sub CloseRecordSet()
	<DispId(1610743842)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743843)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is an indexed read-write property taking sFelder, so it spans 1610743844 and
	''' 1610743845, and Objekt follows at 1610743846.
	''' </summary>
	<DispId(1610743844)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the component may replace the caller's string and the marshaller copies
	''' the BSTR back after the call. Where is passed by value.
	''' </summary>
	<DispId(1610743848)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes two numbers, which puts BOF at 1610743853.
	''' </summary>
	<DispId(1610743851)>
	Property AbsolutePosition As Integer
	<DispId(1610743853)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743854)>
	ReadOnly Property Count As Integer
	<DispId(1610743855)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743856)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743857)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743858)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743860)>
	Property PercentPosition As Single
	<DispId(1610743862)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743863)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743864)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743865)>
	Function NummerZiehen() As Integer
	<DispId(1610743866)>
	Sub Edit()
	''' <summary>
	''' nNummer is an optional VARIANT. Leaving it out sends an empty value, not zero.
	''' </summary>
	<DispId(1610743867)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743868)>
	Sub Update()
	<DispId(1610743869)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required signed Integer and comes before the optional KennungLesen, so a caller
	''' can omit only the second argument. Negative row counts are representable.
	''' </summary>
	<DispId(1610743870)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743871)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743872)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743873)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743874)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743875)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy repeat the two read-write properties of IPing, but at this
	''' interface's own DispIds 1610743876 and 1610743878 instead of 1610743808 and 1610743810.
	''' Late-bound calls must use the numbers of the interface actually being called.
	''' </summary>
	<DispId(1610743876)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743878)>
	Property NoDestroy As Boolean
	
End Interface
