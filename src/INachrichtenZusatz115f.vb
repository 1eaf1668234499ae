Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of NachrichtenZusatz115f; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("1B86F57A-FC09-53C4-8B43-7080B269AC99")>
Public Interface INachrichtenZusatz115f
	
	''' <summary>
	''' Export returns a VARIANT and accepts an optional isStruktur that callers may omit.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Nummer is read-only and takes one DispId. Every data property from NachrichtNr to IKKHG has
	''' both accessors and advances the numbering by two, so IKKHG sits at 1610743845.
	''' </summary>
	<DispId(1610743812)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743813)>
	Property NachrichtNr As Integer
	<DispId(1610743815)>
	Property LeistungserbringerIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	Property KrankenkassenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	Property KKGIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property VKNR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property KartenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property LANR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property BSNR As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property RechnungsNR As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Rechnungsbetrag is typed as a string, not a number, so the amount crosses as text. A caller
	''' that needs arithmetic must convert it first.
	''' </summary>
	<DispId(1610743831)>
	Property Rechnungsbetrag As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Rechnungsdatum, ErsterTag and LetzterTag are the Date-typed properties on this interface,
	''' and they cross as COM DATE values.
	''' </summary>
	<DispId(1610743833)>
	Property Rechnungsdatum As Date
	<DispId(1610743835)>
	Property VersichertenNr As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	Property Status As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	Property IKArzt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	Property ErsterTag As Date
	<DispId(1610743843)>
	Property LetzterTag As Date
	<DispId(1610743845)>
	Property IKKHG As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Item is the default property keyed by field name, so obj("Name") reads or writes a column.
	''' It stands where the other three interfaces declare a non-default Feld, and it likewise takes
	''' two DispIds.
	''' </summary>
	<DispId(1610743847)>
	Default Property Item(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The session id arrives as a BSTR. CloseObject follows at the next DispId and takes no
	''' arguments.
	''' </summary>
	<DispId(1610743853)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743854)>
	Sub CloseObject()
	<DispId(1610743855)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743856)>
	Sub CloseRecordSet()
	<DispId(1610743857)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743858)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is declared as two plain methods rather than a property. set_RecordSet takes the
	''' key and the new value; get_RecordSet takes the key and returns the value. The setter comes
	''' first with its own DispId, so callers must use method syntax for both.
	''' </summary>
	<DispId(1610743859)>
	Sub set_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <MarshalAs(UnmanagedType.Struct)> ByVal Value As Object)
	<DispId(1610743860)>
	Function get_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743861)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743862)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Because Feld is ByRef, the implementation can change the caller's variable. A literal
	''' argument is passed through a temporary and the change is discarded.
	''' </summary>
	<DispId(1610743863)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743864)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743865)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition can be both read and assigned, so it takes two DispIds, putting BOF at
	''' 1610743868.
	''' </summary>
	<DispId(1610743866)>
	Property AbsolutePosition As Integer
	<DispId(1610743868)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743869)>
	ReadOnly Property Count As Integer
	<DispId(1610743870)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743871)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743872)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743873)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743874)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743875)>
	Property PercentPosition As Single
	<DispId(1610743877)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743878)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743879)>
	ReadOnly Property Updatable As Integer
	''' <summary>
	''' NummerZiehen produces an Integer that AddNew can receive as its optional nNummer.
	''' </summary>
	<DispId(1610743880)>
	Function NummerZiehen() As Integer
	<DispId(1610743881)>
	Sub Edit()
	<DispId(1610743882)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743883)>
	Sub Update()
	<DispId(1610743884)>
	Sub Delete()
	''' <summary>
	''' Move takes a signed row offset, so a negative nZeilen is allowed. KennungLesen is an
	''' optional VARIANT here and on each Move variant after it.
	''' </summary>
	<DispId(1610743885)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743886)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743887)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743888)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743889)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery takes nZeilen as an Integer and no KennungLesen.
	''' </summary>
	<DispId(1610743890)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743891)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is read-write and closes the interface at 1610743893 plus its setter slot.
	''' </summary>
	<DispId(1610743893)>
	Property NoDestroy As Boolean
	
End Interface
