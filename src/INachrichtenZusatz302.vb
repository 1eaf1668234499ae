Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of NachrichtenZusatz302; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("94A3DB60-6993-5C11-8084-D79DBE727BD0")>
Public Interface INachrichtenZusatz302
	
	''' <summary>
	''' Export takes and returns a VARIANT (UnmanagedType.Struct), so any COM-compatible value,
	''' including an array, can cross in either direction. Omitting isStruktur passes Nothing. Its
	''' DispId, 1610743808, starts a run that rises by one for each method or read-only property.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy is optional. Both are ByVal, so nothing the implementation
	''' assigns to them reaches the caller.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Nummer is read-only and takes one DispId. NachrichtNr is read-write and takes two
	''' (1610743813 and 1610743814), which is why the next declared id is 1610743815. Every
	''' read-write property in this interface follows the same pattern, for example Feld at
	''' 1610743841 followed by ObjektKennung at 1610743843.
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
	Property AbrechnungsCode As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property Tarifkennzeichen As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Rechnungsart As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property RechnungsNrIntern As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property BelegNrIntern As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property RechnungsNrExtern As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property BelegNrExtern As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Date marshals as a COM DATE, so the value arrives as the caller's local date and time with
	''' no time-zone information.
	''' </summary>
	<DispId(1610743833)>
	Property AbrechnungsDatum As Date
	''' <summary>
	''' Both amount properties are 32-bit signed Integer (COM long), so only whole numbers from
	''' -2,147,483,648 to 2,147,483,647 can be passed.
	''' </summary>
	<DispId(1610743835)>
	Property GesamtbetragBrutto As Integer
	<DispId(1610743837)>
	Property GesamtbetragZuzahlung As Integer
	<DispId(1610743839)>
	Property EinzelRechnungsNrOrg As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' As the Default property, Feld lets a VB caller write obj("Name") instead of
	''' obj.Feld("Name"). The field name travels as a BSTR and the value as a VARIANT.
	''' </summary>
	<DispId(1610743841)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743845)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743848)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional VARIANTs, so even the bNoReadFirst flag arrives as Object
	''' rather than Boolean and may hold any value type.
	''' </summary>
	<DispId(1610743849)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743850)>
	Sub CloseRecordSet()
	<DispId(1610743851)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743852)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is a parameterized read-write property. sFelder is passed to both the getter and
	''' the setter, and the pair uses DispIds 1610743853 and 1610743854.
	''' </summary>
	<DispId(1610743853)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743855)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743856)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, unlike Felder in FelderLesen and RecordSetLesen. The implementation may
	''' therefore replace the caller's string, and the caller sees that change only when it passes a
	''' variable.
	''' </summary>
	<DispId(1610743857)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743858)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743859)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743860)>
	Property AbsolutePosition As Integer
	<DispId(1610743862)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743863)>
	ReadOnly Property Count As Integer
	<DispId(1610743864)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743865)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743866)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743867)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743868)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743869)>
	Property PercentPosition As Single
	<DispId(1610743871)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743872)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is declared Integer, while BOF, EOF, LockEdits and Restartable are Boolean
	''' (VARIANT_BOOL). Callers therefore read Updatable as a number.
	''' </summary>
	<DispId(1610743873)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743874)>
	Function NummerZiehen() As Integer
	<DispId(1610743875)>
	Sub Edit()
	<DispId(1610743876)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743877)>
	Sub Update()
	<DispId(1610743878)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 32-bit Integer. KennungLesen is optional here and in the four
	''' MoveFirst/MoveLast/MoveNext/MovePrevious methods.
	''' </summary>
	<DispId(1610743879)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743880)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743881)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743882)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743883)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743884)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743885)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is a read-write Boolean and the last member. Because StringRef uses the pair
	''' 1610743885/1610743886, NoDestroy's DispId is 1610743887.
	''' </summary>
	<DispId(1610743887)>
	Property NoDestroy As Boolean
	
End Interface
