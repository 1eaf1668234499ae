Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of ReferenzObjektTyp; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("3624824F-DCF2-5FF4-ACF3-EE93EF729FAF")>
Public Interface IReferenzObjektTyp
	
	''' <summary>
	''' The members follow the same sequence as IRechenZentrum's shared part, with type-specific
	''' properties in place of the address fields. Every slot and DispId is this interface's own, so
	''' a call cannot go through another interface even where names and signatures match.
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
	''' Nummer and the four modification properties have no setter. Unlike IQSModul, this interface
	''' exposes them as separate properties and has no ModifikationsNachweisLesen.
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
	''' Every property from Kennung to AnzahlIdFelder is read-write, which is why the DispIds climb
	''' by two each. The integer ones are 32-bit, and KonfliktManagement is a Boolean marshaled as
	''' VARIANT_BOOL.
	''' </summary>
	<DispId(1610743818)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property NachrichtenTypVariantenNr As Integer
	<DispId(1610743822)>
	Property SequenzNr As Integer
	<DispId(1610743824)>
	Property TabellenNameDB As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743826)>
	Property TabellenNameAnzeige As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743828)>
	Property FeldInNachricht As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743830)>
	Property ObjektID As Integer
	<DispId(1610743832)>
	Property VerarbeitungsArt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743834)>
	Property KonfliktManagement As Boolean
	<DispId(1610743836)>
	Property FehlerNr As Integer
	<DispId(1610743838)>
	Property AnzahlIdFelder As Integer
	''' <summary>
	''' Default lets VB callers write r("Name") for r.Feld("Name"). Feld is read-write, so
	''' ObjektKennung follows at a DispId two higher.
	''' </summary>
	<DispId(1610743840)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743844)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The returned VARIANT arrives in .NET as Object, so check its runtime type before use. With
	''' Option Strict Off, member calls on it are late-bound and fail only at run time.
	''' </summary>
	<DispId(1610743845)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743847)>
	Sub CloseObject()
	<DispId(1610743848)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743849)>
	Sub CloseRecordSet()
	<DispId(1610743850)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743851)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' Both the getter and the setter take sFelder, so an assignment has the form
	''' r.RecordSet(felder) = wert.
	''' </summary>
	<DispId(1610743852)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743855)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the caller's string variable may come back changed. Where is passed ByVal.
	''' </summary>
	<DispId(1610743856)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743857)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743858)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743859)>
	Property AbsolutePosition As Integer
	<DispId(1610743861)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743862)>
	ReadOnly Property Count As Integer
	<DispId(1610743863)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743864)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743865)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743866)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743867)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743868)>
	Property PercentPosition As Single
	<DispId(1610743870)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743871)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743872)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743873)>
	Function NummerZiehen() As Integer
	<DispId(1610743874)>
	Sub Edit()
	<DispId(1610743875)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743876)>
	Sub Update()
	''' <summary>
	''' This Delete has no parameter, matching IRechenZentrum and IResponderLogin rather than
	''' IQSModul.
	''' </summary>
	<DispId(1610743877)>
	Sub Delete()
	<DispId(1610743878)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743879)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743880)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743881)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743882)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' nZeilen is required here, whereas Move's KennungLesen argument may be omitted and then
	''' arrives as an empty VARIANT.
	''' </summary>
	<DispId(1610743883)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743884)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is a read-write Boolean marshaled as VARIANT_BOOL, and as the last member it
	''' occupies the final slot.
	''' </summary>
	<DispId(1610743886)>
	Property NoDestroy As Boolean
	
End Interface
