Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Service; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("1B5FAA6C-D35C-54C7-829D-37612ED54037")>
Public Interface IService
	
	''' <summary>
	''' Declares the early-bound COM view of a component that exposes one record with many fields.
	''' It offers whole-record read and write calls, modification data, per-field access and a
	''' cursor-style record set. Every Object member crosses as a VARIANT (UnmanagedType.Struct) and
	''' every String as a BSTR. With no InterfaceType attribute the interface is dual: early-bound
	''' calls go through the vtable in declaration order, and late-bound calls go by each member's
	''' DispId. DispIds rise by one after each method or read-only property and by two after each
	''' read-write property, leaving the next id unused.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy may be left out. An omitted Optional Object argument is
	''' passed as Nothing.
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
	''' Every parameter is ByRef and optional, so a caller supplies only the values it wants, and
	''' the component can write into each variable it is given. An argument that is not a variable,
	''' such as a literal or a property, gets no value back. ServiceSchreiben takes the same list
	''' without nNummer, so positional calls shift by one place between the two.
	''' </summary>
	<DispId(1610743813)>
	Sub ServiceLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sVerzeichnis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sProgramm As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nPriorität As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitBerechnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitregel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nTimeOut As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nServiceOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nServiceFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nAuftragRestarten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bParallelProcessing As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bMultipleProcessing As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lSystemInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lDruckerVorgabe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vParameterVorgabe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sExklusiv As Object = Nothing)
	''' <summary>
	''' These four values come back as VARIANTs through ByRef parameters. The matching read-only
	''' properties below return them as BSTR strings, so ZeitHinzugefügt and ZeitModifiziert are
	''' text there, not Date.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' All parameters are ByVal, so nothing is written back to the caller. Any argument left out is
	''' passed as Nothing.
	''' </summary>
	<DispId(1610743815)>
	Sub ServiceSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sVerzeichnis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sProgramm As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nPriorität As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sZeitBerechnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sZeitregel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nTimeOut As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nServiceOk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nServiceFehler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nAuftragRestarten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bParallelProcessing As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bMultipleProcessing As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lSystemInfo As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lDruckerVorgabe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vParameterVorgabe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sExklusiv As Object = Nothing)
	''' <summary>
	''' Nummer has no setter in this interface; AddNew is the member that takes a number as input.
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
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Typ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property Verzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property Programm As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Priorität is a Byte, so only 0 to 255 fit. ServiceSchreiben passes nPriorität as a VARIANT,
	''' so the compiler does not enforce that range there.
	''' </summary>
	<DispId(1610743831)>
	Property Priorität As Byte
	<DispId(1610743833)>
	Property ZeitBerechnung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property ZeitRegel As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' TimeOut is a 16-bit Short holding -32768 to 32767. Under Option Strict Off, assigning a
	''' larger Integer compiles but overflows at run time.
	''' </summary>
	<DispId(1610743837)>
	Property TimeOut As Short
	<DispId(1610743839)>
	Property ServiceOk As Integer
	<DispId(1610743841)>
	Property ServiceFehler As Integer
	<DispId(1610743843)>
	Property AuftragRestarten As Integer
	<DispId(1610743845)>
	Property ParallelProcessing As Boolean
	<DispId(1610743847)>
	Property MultipleProcessing As Boolean
	<DispId(1610743849)>
	Property SystemInfo As Integer
	<DispId(1610743851)>
	Property DruckerVorgabe As Integer
	<DispId(1610743853)>
	Property ParameterVorgabe As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is a parameterized read-write property keyed by field name, and its value is a VARIANT.
	''' Unlike the Feld in ITrustCenter it is not Default, so callers must write .Feld(name)
	''' explicitly.
	''' </summary>
	<DispId(1610743855)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743857)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743858)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743860)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743861)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743862)>
	Sub CloseObject()
	<DispId(1610743863)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743864)>
	Sub CloseRecordSet()
	''' <summary>
	''' Both field-count functions return plain Integers, while ObjektLeseFelder and
	''' ObjektSchreibFelder return VARIANTs.
	''' </summary>
	<DispId(1610743865)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743866)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is read-write and indexed by a VARIANT sFelder, so it takes two DispIds; Objekt
	''' follows at 1610743869.
	''' </summary>
	<DispId(1610743867)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743869)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743870)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a String, so the component can change a variable passed here. Where
	''' is passed by value.
	''' </summary>
	<DispId(1610743871)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743872)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743873)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition (Integer) and PercentPosition (Single) are the only read-write members in
	''' the cursor block, and each skips the next DispId.
	''' </summary>
	<DispId(1610743874)>
	Property AbsolutePosition As Integer
	<DispId(1610743876)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743877)>
	ReadOnly Property Count As Integer
	<DispId(1610743878)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743879)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743880)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743881)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743882)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743883)>
	Property PercentPosition As Single
	<DispId(1610743885)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743886)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is typed Integer, not Boolean like LockEdits and Restartable, so test it as a
	''' number.
	''' </summary>
	<DispId(1610743887)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743888)>
	Function NummerZiehen() As Integer
	<DispId(1610743889)>
	Sub Edit()
	<DispId(1610743890)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743891)>
	Sub Update()
	<DispId(1610743892)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required Integer. KennungLesen is optional here and in each of MoveFirst,
	''' MoveLast, MoveNext and MovePrevious, and is passed as Nothing when left out.
	''' </summary>
	<DispId(1610743893)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743894)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743895)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743896)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743897)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743898)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy are read-write and hold the last vtable slots, each taking two
	''' DispIds.
	''' </summary>
	<DispId(1610743899)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743901)>
	Property NoDestroy As Boolean
	
End Interface
