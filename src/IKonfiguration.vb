Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Konfiguration; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("5D32BD54-8C26-5D92-8EF6-9A3E7C74E330")>
Public Interface IKonfiguration
	
	''' <summary>
	''' Declares, for .NET code, the COM layout of an object that exposes a long run of typed scalar
	''' properties, followed by record access members that open, navigate, edit and close rows. The
	''' scalar properties are BSTR strings, 16-bit Short counters, one Byte, Boolean flags and two
	''' VARIANTs, and they sit between the Export/Import and field-list functions and the record
	''' members. Nothing is implemented here: each call goes through the runtime-callable wrapper
	''' into the COM class, so signatures, marshaling and member order must match that class
	''' exactly. With no InterfaceType attribute the interface is treated as dual, so these slots
	''' follow the IDispatch methods.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Both parameters marshal as VARIANT. A caller that omits vDummy passes Nothing, which arrives
	''' on the COM side as an empty VARIANT.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	''' <summary>
	''' These three field-list functions return VARIANTs whose content this interface does not fix.
	''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl further down return plain Integer
	''' counts that belong to the first two lists.
	''' </summary>
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743813)>
	Sub KonfigurationLesen()
	<DispId(1610743814)>
	Sub KonfigurationSchreiben()
	''' <summary>
	''' Read-write properties advance the DispId by two, while methods and read-only properties
	''' advance it by one. For example, KonfigurationServer has 1610743815 and
	''' ProgrammVerzeichnisClient 1610743817. A member added anywhere must follow this numbering or
	''' every later id stops matching the COM class.
	''' </summary>
	<DispId(1610743815)>
	Property KonfigurationServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	Property ProgrammVerzeichnisClient As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	Property ProgrammVerzeichnisServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property DateienVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property AuftragsVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property VerfahrensVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property proFTAMVerzeichnisDateienZurKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property CoCoNetVerzeichnisDateienZurKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property SEDIGateVerzeichnisDateienZurKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property EMailVerzeichnisDateienZurKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property SMTPRelay As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	Property IMAPServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	Property IMAPBox As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	Property DialogarbeitsplatzVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743843)>
	Property proFTAMVerzeichnisDateienVonKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743845)>
	Property CoCoNetVerzeichnisDateienVonKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743847)>
	Property SEDIGateVerzeichnisDateienVonKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743849)>
	Property EMailVerzeichnisDateienVonKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743851)>
	Property ZeitstempelVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	Property LoggingVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	Property VersionierungsVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Short marshals as a signed 16-bit value, so this and the other Short settings hold -32768 to
	''' 32767. Under Option Strict Off, assigning an Integer such as 40000 converts implicitly and
	''' throws an OverflowException in .NET before any COM call happens.
	''' </summary>
	<DispId(1610743857)>
	Property AnzahlParallelerAufträge As Short
	<DispId(1610743859)>
	Property TaktfrequenzProzeßFortschritt As Short
	<DispId(1610743861)>
	Property TaktfrequenzProzeßRückmeldung As Short
	<DispId(1610743863)>
	Property TaktfrequenzProzeßPrüfung As Short
	<DispId(1610743865)>
	Property RestartzeitObjektserver As Short
	<DispId(1610743867)>
	Property RestartzeitKommunikationKH As Short
	<DispId(1610743869)>
	Property RestartzeitTerminplan As Short
	<DispId(1610743871)>
	Property RestartzeitKommunikationKK As Short
	<DispId(1610743873)>
	Property RestartzeitDFÜ As Short
	<DispId(1610743875)>
	Property CoCoNetResponderZeitRegel As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743877)>
	Property LocalNetworkISDN As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743879)>
	Property LocalNetworkX25 As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743881)>
	Property CoCoNetAmtsVorwahl As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743883)>
	Property ServerStartProgramm As Short
	<DispId(1610743885)>
	Property KonfigurationsVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743887)>
	Property KonfigurationsZeichencode As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743889)>
	Property KonfigurationsSatzEnde As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743891)>
	Property AktionsVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743893)>
	Property AktionsZeichencode As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743895)>
	Property AktionsSatzende As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743897)>
	Property DebugVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Byte is unsigned, so DebugLevel accepts 0 to 255. Assigning 256 or -1 overflows on the .NET
	''' side.
	''' </summary>
	<DispId(1610743899)>
	Property DebugLevel As Byte
	''' <summary>
	''' Boolean members of COM interfaces marshal as VARIANT_BOOL by default, where True travels as
	''' -1 and False as 0.
	''' </summary>
	<DispId(1610743901)>
	Property StreßKontrolle As Boolean
	<DispId(1610743903)>
	Property EntwicklungsUmgebung As Boolean
	''' <summary>
	''' This property is read-only, so it takes a single id: 1610743905 is followed directly by
	''' 1610743906 for ResponderTyp. Assigning it does not compile.
	''' </summary>
	<DispId(1610743905)>
	ReadOnly Property NutzerBereich As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743906)>
	Property ResponderTyp As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743908)>
	Property proFTAMResponderZeitregel As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743910)>
	Property CorbaServerIP As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743912)>
	Property ResponderPrüfung As Boolean
	<DispId(1610743914)>
	Property ResponderVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743916)>
	Property ResponderVerzeichnisAccess As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743918)>
	Property X25Typ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743920)>
	Property InitiatorISDN As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743922)>
	Property proFTAMAmtsVorwahl As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Unlike the neighbouring BSTR settings, NummernIgnorieren and ResponderISDN are VARIANTs, so
	''' the type of their content is decided by the implementation. Callers should test it before
	''' converting.
	''' </summary>
	<DispId(1610743924)>
	Property NummernIgnorieren As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743926)>
	Property ResponderISDN As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743928)>
	Property DAVfürAOK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743930)>
	Property VorlageFürAOK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743932)>
	Property Etiketten302Rezepte As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743934)>
	Property ZeitregelObjektServer As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743936)>
	Property ZeitregelKommunikationKH As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743938)>
	Property ZeitregelTerminplan As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743940)>
	Property ZeitregelKommunikationKK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743942)>
	Property ZeitregelDFÜ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743944)>
	Property IsKomforterfassung As Boolean
	<DispId(1610743946)>
	Property IsKartenleser As Boolean
	<DispId(1610743948)>
	Property InstallationsVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743950)>
	Property DateiKHproKKG As Boolean
	<DispId(1610743952)>
	Property DateiKHfürIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743954)>
	Property NameKIS As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743956)>
	Property Bundesland As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743958)>
	Property SicherungsVerzeichnisSchnittstelle As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743960)>
	Property SicherungsDateimuster As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' These two are 32-bit Integer, unlike the Short counters above, so values over 32767 fit
	''' here.
	''' </summary>
	<DispId(1610743962)>
	Property GrösseSicherungsVerzeichnis As Integer
	<DispId(1610743964)>
	Property SicherungSchnittstelleAb As Integer
	<DispId(1610743966)>
	Property SicherungSchnittstelleAktiv As Boolean
	<DispId(1610743968)>
	Property SicherungZippen As Boolean
	<DispId(1610743970)>
	Property Einzelquittierung301 As Boolean
	<DispId(1610743972)>
	Property VerzeichnisAuftragsQuittung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743974)>
	Property ProzesseInvis As Boolean
	<DispId(1610743976)>
	Property XSDVerzeichnis As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The record access part starts here. The optional sFelder VARIANT is passed through unchanged
	''' and arrives empty when omitted.
	''' </summary>
	<DispId(1610743978)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' RecordSet is a parameterized read-write property, so it takes two ids (1610743979 and
	''' 1610743980) and Objekt continues at 1610743981.
	''' </summary>
	<DispId(1610743979)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743981)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743982)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743983)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional VARIANTs. Omitted ones reach the COM class as empty
	''' VARIANTs rather than as typed defaults.
	''' </summary>
	<DispId(1610743984)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743985)>
	Sub CloseRecordSet()
	''' <summary>
	''' Feld is not marked Default on this interface, so unlike IKrankenhausGruppe a typed
	''' IKonfiguration reference cannot be indexed as obj("Name"). The property must be named
	''' explicitly.
	''' </summary>
	<DispId(1610743986)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743988)>
	Sub AOKZuordnenStarten()
	<DispId(1610743989)>
	Sub DAVerzeichnisAbgleichen(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sVerzeichnis As Object = Nothing)
	<DispId(1610743990)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743991)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743992)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743993)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' AbsolutePosition is read-write and so spans two ids. BOF follows at 1610743996, and from
	''' there the read-only members step by one.
	''' </summary>
	<DispId(1610743994)>
	Property AbsolutePosition As Integer
	<DispId(1610743996)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743997)>
	ReadOnly Property Count As Integer
	<DispId(1610743998)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743999)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610744000)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744001)>
	Property PercentPosition As Single
	<DispId(1610744003)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610744004)>
	ReadOnly Property RowCount As Integer
	<DispId(1610744005)>
	ReadOnly Property Updatable As Integer
	<DispId(1610744006)>
	Function NummerZiehen() As Integer
	<DispId(1610744007)>
	Sub Edit()
	<DispId(1610744008)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610744009)>
	Sub Update()
	''' <summary>
	''' Delete takes no argument here, whereas IKrankenhaus and IKrankenhausGruppe declare it with
	''' an optional Nummer. Code written against one of these interfaces cannot call Delete on the
	''' others with the same argument list.
	''' </summary>
	<DispId(1610744010)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 32-bit Integer. KennungLesen is an optional VARIANT, as in the four
	''' Move variants that follow.
	''' </summary>
	<DispId(1610744011)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610744012)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610744013)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610744014)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610744015)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery is parameterless here, while the other three interfaces in this document declare
	''' Requery with a required Integer nZeilen.
	''' </summary>
	<DispId(1610744016)>
	Sub Requery()
	<DispId(1610744017)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744018)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610744019)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' StringRef and NoDestroy close all four interfaces, each as a read-write pair of ids. Any new
	''' member goes after them only if the COM class also places it last.
	''' </summary>
	<DispId(1610744020)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610744022)>
	Property NoDestroy As Boolean
	
End Interface
