Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of NachrichtenZusatzASV; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("6AFCCC0E-C514-5A96-BBCD-1A579F29D91F")>
Public Interface INachrichtenZusatzASV
	
	''' <summary>
	''' Export, Import, the two field-list functions, Nummer and NachrichtNr have the same DispIds
	''' here as in INachrichtenZusatz302. From the third property on, the numbering diverges: Feld
	''' is 1610743849 here but 1610743841 there. A DispId looked up on one interface therefore must
	''' not be reused on the other.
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
	ReadOnly Property Nummer As Integer
	<DispId(1610743813)>
	Property NachrichtNr As Integer
	''' <summary>
	''' System.String is the same type as the String used in the other files, so each of these
	''' properties marshals as a BSTR.
	''' </summary>
	<DispId(1610743815)>
	Property LeistungserbringerIK As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743817)>
	Property KrankenkassenIK As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743819)>
	Property KKGIK As <MarshalAs(UnmanagedType.BStr)> System.String
	''' <summary>
	''' These read-write string properties each take two DispIds. That is why their ids rise in
	''' steps of two, from 1610743815 for LeistungserbringerIK to 1610743847 for IKKHG.
	''' </summary>
	<DispId(1610743821)>
	Property VKNR As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743823)>
	Property KartenIK As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743825)>
	Property LANR As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743827)>
	Property BSNR As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743829)>
	Property TeamNR As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743831)>
	Property Quartal As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743833)>
	Property RechnungsNR As <MarshalAs(UnmanagedType.BStr)> System.String
	''' <summary>
	''' Rechnungsbetrag is a BSTR string, not an Integer as the amount properties in
	''' INachrichtenZusatz302 are. Any conversion to a number is left to the code on either side.
	''' </summary>
	<DispId(1610743835)>
	Property Rechnungsbetrag As <MarshalAs(UnmanagedType.BStr)> System.String
	''' <summary>
	''' System.DateTime is the same type as VB Date. Rechnungsdatum and ErsterTag both marshal as
	''' COM DATE values without time-zone information.
	''' </summary>
	<DispId(1610743837)>
	Property Rechnungsdatum As System.DateTime
	<DispId(1610743839)>
	Property VersichertenNr As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743841)>
	Property Status As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743843)>
	Property IKArzt As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743845)>
	Property ErsterTag As System.DateTime
	<DispId(1610743847)>
	Property IKKHG As <MarshalAs(UnmanagedType.BStr)> System.String
	''' <summary>
	''' Because Feld is Default, obj("Name") reads or writes the named field. Being read-write, it
	''' takes DispIds 1610743849 and 1610743850.
	''' </summary>
	<DispId(1610743849)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743853)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' OpenObject requires the session id as a BSTR. CloseObject takes no arguments.
	''' </summary>
	<DispId(1610743855)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743856)>
	Sub CloseObject()
	<DispId(1610743857)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743858)>
	Sub CloseRecordSet()
	<DispId(1610743859)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743860)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' sFelder is the index argument of this read-write property and is passed to both its getter
	''' and its setter.
	''' </summary>
	<DispId(1610743861)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743863)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743864)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Only FeldLesen takes its field name ByRef, so the caller's string variable can be changed by
	''' the call.
	''' </summary>
	<DispId(1610743865)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743866)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743867)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743868)>
	Property AbsolutePosition As Integer
	<DispId(1610743870)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743871)>
	ReadOnly Property Count As Integer
	<DispId(1610743872)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743873)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743874)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743875)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> System.String
	<DispId(1610743876)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> System.String
	''' <summary>
	''' PercentPosition is a Single (4-byte float), the only floating-point member. Being
	''' read-write, it uses DispIds 1610743877 and 1610743878.
	''' </summary>
	<DispId(1610743877)>
	Property PercentPosition As Single
	<DispId(1610743879)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743880)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743881)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743882)>
	Function NummerZiehen() As Integer
	<DispId(1610743883)>
	Sub Edit()
	<DispId(1610743884)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743885)>
	Sub Update()
	<DispId(1610743886)>
	Sub Delete()
	''' <summary>
	''' Move requires a 32-bit nZeilen. KennungLesen is optional here and in each of the following
	''' four Move methods.
	''' </summary>
	<DispId(1610743887)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743888)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743889)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743890)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743891)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery's only parameter, nZeilen, is a required Integer.
	''' </summary>
	<DispId(1610743892)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743893)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is a read-write Boolean and the last member. It takes DispId 1610743895 after
	''' StringRef's pair.
	''' </summary>
	<DispId(1610743895)>
	Property NoDestroy As Boolean
	
End Interface
