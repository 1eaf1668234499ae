Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Pruefverfahren; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("F0BADF45-0D36-557E-9A41-894449F65AA8")>
Public Interface IPruefverfahren
	
	''' <summary>
	''' Export, Import and the three field-list functions take the first five DispIds, 1610743808 to
	''' 1610743812. These are the same numbers they carry in IPositionsnummern.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' PrüfverfahrenLesen returns up to eight values through optional ByRef VARIANTs. Besides the
	''' values behind the properties Nummer to OLESchlüssel, it also yields vPrüfverfahrenZuordnung
	''' and HinweisText, which have no property in this interface.
	''' </summary>
	<DispId(1610743813)>
	Sub PrüfverfahrenLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lGesetzesVorlageNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lSequenzNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sOLESchlüssel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vPrüfverfahrenZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing)
	''' <summary>
	''' These four arguments use the Optional keyword instead of the attribute form seen in
	''' IProzesse. Both produce the same optional, Nothing-defaulted ByRef VARIANT parameters.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' The write method takes seven by-value arguments, the read list without nNummer, so the
	''' number cannot be set through it.
	''' </summary>
	<DispId(1610743815)>
	Sub PrüfverfahrenSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lGesetzesVorlageNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lSequenzNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sOLESchlüssel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vPrüfverfahrenZuordnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing)
	''' <summary>
	''' Nummer and the four modification properties are read-only, one DispId each, running from
	''' 1610743816 to 1610743820.
	''' </summary>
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
	''' Kennung, Typ, GesetzesVorlageNr, SequenzNr and OLESchlüssel are read-write and take two
	''' DispIds each. That is why their numbers step by two from 1610743821 to 1610743829.
	''' </summary>
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Typ As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' GesetzesVorlageNr and SequenzNr are typed as 32-bit Integers on the properties but travel as
	''' VARIANTs in the Lesen and Schreiben methods.
	''' </summary>
	<DispId(1610743825)>
	Property GesetzesVorlageNr As Integer
	<DispId(1610743827)>
	Property SequenzNr As Integer
	<DispId(1610743829)>
	Property OLESchlüssel As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is not Default in this interface, so callers must write obj.Feld("Name"). It spans
	''' 1610743831 and 1610743832.
	''' </summary>
	<DispId(1610743831)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743838)>
	Sub CloseObject()
	''' <summary>
	''' All three OpenRecordSet arguments are optional VARIANTs passed by value, and omitted ones
	''' arrive empty.
	''' </summary>
	<DispId(1610743839)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743840)>
	Sub CloseRecordSet()
	<DispId(1610743841)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743842)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' The indexed read-write RecordSet spans 1610743843 and 1610743844, putting Objekt at
	''' 1610743845.
	''' </summary>
	<DispId(1610743843)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the component may replace the caller's string.
	''' </summary>
	<DispId(1610743847)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743848)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes 1610743850 and 1610743851, so BOF follows at
	''' 1610743852.
	''' </summary>
	<DispId(1610743850)>
	Property AbsolutePosition As Integer
	<DispId(1610743852)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743853)>
	ReadOnly Property Count As Integer
	<DispId(1610743854)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743855)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743856)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743857)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743858)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a read-write Single spanning 1610743859 and 1610743860.
	''' </summary>
	<DispId(1610743859)>
	Property PercentPosition As Single
	<DispId(1610743861)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743862)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743863)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743864)>
	Function NummerZiehen() As Integer
	<DispId(1610743865)>
	Sub Edit()
	''' <summary>
	''' An omitted nNummer arrives as an empty VARIANT rather than zero.
	''' </summary>
	<DispId(1610743866)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743867)>
	Sub Update()
	<DispId(1610743868)>
	Sub Delete()
	''' <summary>
	''' nZeilen is required and signed, while KennungLesen may be omitted.
	''' </summary>
	<DispId(1610743869)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743870)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743871)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743872)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743873)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743874)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy take the last four DispIds, 1610743875 to 1610743878, and must
	''' remain the final members.
	''' </summary>
	<DispId(1610743875)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743877)>
	Property NoDestroy As Boolean
	
End Interface
