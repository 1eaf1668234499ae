Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of SegmentGruppenTypVar; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("D94A04B8-834D-50C9-8310-DE897F898E0D")>
Public Interface ISegmentGruppenTypVar
	
	''' <summary>
	''' ByVal is written on some parameters and left off others, such as Where in FeldLesen. Both
	''' forms pass by value in VB.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy is optional. Omitting vDummy sends an empty VARIANT.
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
	''' Nummer through BenutzerModifiziert share ids 1610743813 to 1610743817 with the other segment
	''' interfaces.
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
	<DispId(1610743818)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' SegmentGruppenTyp holds a 32-bit Integer, not an object reference.
	''' </summary>
	<DispId(1610743820)>
	Property SegmentGruppenTyp As Integer
	''' <summary>
	''' VarianteNr is read-write, as are Kennung, SegmentGruppenTyp and NameAnzeige. Each takes two
	''' ids, so it sits at 1610743822.
	''' </summary>
	<DispId(1610743822)>
	Property VarianteNr As Integer
	<DispId(1610743824)>
	Property NameAnzeige As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' This property is indexed by a 16-bit Short, so indexes must fall in -32768 to 32767, and it
	''' returns a BSTR. Because it is Default, obj(2) reads index 2.
	''' </summary>
	<DispId(1610743826)>
	Default Property VorgabewertVariante(nIndex As Short) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The Zuordnung property is typed only as VARIANT, so the interface fixes neither its shape
	''' nor whether it holds an array or an object.
	''' </summary>
	<DispId(1610743828)>
	Property SegmentGruppenTypZuordnung As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is not Default here, so access by field name must spell out Feld.
	''' </summary>
	<DispId(1610743830)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743834)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743837)>
	Sub CloseObject()
	<DispId(1610743838)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743839)>
	Sub CloseRecordSet()
	<DispId(1610743840)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743841)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is an indexed read-write property spanning 1610743842 and 1610743843.
	''' </summary>
	<DispId(1610743842)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the callee may replace the caller's string, while Where is passed by
	''' value.
	''' </summary>
	<DispId(1610743846)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743848)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Property AbsolutePosition As Integer
	<DispId(1610743851)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743852)>
	ReadOnly Property Count As Integer
	<DispId(1610743853)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743854)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743855)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743856)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743857)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a Single.
	''' </summary>
	<DispId(1610743858)>
	Property PercentPosition As Single
	<DispId(1610743860)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743861)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable returns an Integer rather than a Boolean.
	''' </summary>
	<DispId(1610743862)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743863)>
	Function NummerZiehen() As Integer
	<DispId(1610743864)>
	Sub Edit()
	''' <summary>
	''' If nNummer is omitted, the callee gets an empty VARIANT.
	''' </summary>
	<DispId(1610743865)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743866)>
	Sub Update()
	<DispId(1610743867)>
	Sub Delete()
	''' <summary>
	''' Move takes a required Integer row count and an optional KennungLesen.
	''' </summary>
	<DispId(1610743868)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743869)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743870)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743871)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743872)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery requires an Integer.
	''' </summary>
	<DispId(1610743873)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743874)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is the last slot, with ids 1610743876 and 1610743877.
	''' </summary>
	<DispId(1610743876)>
	Property NoDestroy As Boolean
	
End Interface
