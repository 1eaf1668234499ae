Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Prozesse; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("2EEC4EB0-2676-5D04-AF84-8E86EF8C2BF2")>
Public Interface IProzesse
	
	''' <summary>
	''' The [Optional] and DefaultParameterValue(Nothing) attributes give the same optional,
	''' Nothing-defaulted parameters as the Optional keyword used elsewhere. Callers may therefore
	''' pass none, some or all three variables, and the component can write back through each one
	''' supplied.
	''' </summary>
	<DispId(1610743808)>
	Sub ProzesseLesen(<[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef nNummer As Object, <[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sKennung As Object, <[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sBezeichnung As Object)
	''' <summary>
	''' This uses the same ByRef pattern for the four modification values. They also exist as
	''' read-only properties from ZeitHinzugefügt to BenutzerModifiziert.
	''' </summary>
	<DispId(1610743809)>
	Sub ModifikationsNachweisLesen(<[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sZeitHinzugefügt As Object, <[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sBenutzerHinzugefügt As Object, <[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sZeitModifiziert As Object, <[Optional], DefaultParameterValue(Nothing)> <MarshalAs(UnmanagedType.Struct)> ByRef sBenutzerModifiziert As Object)
	''' <summary>
	''' The write side takes only Kennung and Bezeichnung, by value, which are the two read-write
	''' properties. Nummer and the modification values have no setter in this interface.
	''' </summary>
	<DispId(1610743810)>
	Sub ProzesseSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing)
	''' <summary>
	''' All thirteen parameters are required ByRef VARIANTs, so every call must supply thirteen
	''' variables. They form four groups of three: KommunikationKrankenhaus, Terminplan,
	''' KommunikationKrankenkasse and Datenfernübertragung, each with a Staus, Info and Rückmeldung
	''' value. A single ProzesseAutomatischAnstarten value comes last.
	''' </summary>
	<DispId(1610743811)>
	Sub ProzeßLesen(<MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenhausStaus As Object, <MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenhausInfo As Object, <MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenhausRückmeldung As Object, <MarshalAs(UnmanagedType.Struct)> ByRef TerminplanStaus As Object, <MarshalAs(UnmanagedType.Struct)> ByRef TerminplanInfo As Object, <MarshalAs(UnmanagedType.Struct)> ByRef TerminplanRückmeldung As Object, <MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenkasseStaus As Object, <MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenkasseInfo As Object, <MarshalAs(UnmanagedType.Struct)> ByRef KommunikationKrankenkasseRückmeldung As Object, <MarshalAs(UnmanagedType.Struct)> ByRef DatenfernübertragungStaus As Object, <MarshalAs(UnmanagedType.Struct)> ByRef DatenfernübertragungInfo As Object, <MarshalAs(UnmanagedType.Struct)> ByRef DatenfernübertragungRückmeldung As Object, <MarshalAs(UnmanagedType.Struct)> ByRef ProzesseAutomatischAnstarten As Object)
	''' <summary>
	''' The Aktiv and Angehalten flags come in pairs for the same four processes, in the same order.
	''' Each read-only Boolean takes one DispId, so the eight flags run from 1610743812 to
	''' 1610743819 without gaps.
	''' </summary>
	<DispId(1610743812)>
	ReadOnly Property KommunikationKrankenhausAktiv As Boolean
	<DispId(1610743813)>
	ReadOnly Property KommunikationKrankenhausAngehalten As Boolean
	<DispId(1610743814)>
	ReadOnly Property TerminplanAktiv As Boolean
	<DispId(1610743815)>
	ReadOnly Property TerminplanAngehalten As Boolean
	<DispId(1610743816)>
	ReadOnly Property KommunikationKrankenkasseAktiv As Boolean
	<DispId(1610743817)>
	ReadOnly Property KommunikationKrankenkasseAngehalten As Boolean
	<DispId(1610743818)>
	ReadOnly Property DatenfernübertragungAktiv As Boolean
	<DispId(1610743819)>
	ReadOnly Property DatenfernübertragungAngehalten As Boolean
	''' <summary>
	''' One read-only BSTR per process follows, again in the order KommunikationKrankenhaus,
	''' Terminplan, KommunikationKrankenkasse, Datenfernübertragung.
	''' </summary>
	<DispId(1610743820)>
	ReadOnly Property KommunikationKrankenhaus As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	ReadOnly Property Terminplan As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	ReadOnly Property KommunikationKrankenkasse As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	ReadOnly Property Datenfernübertragung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Ressourcen and ProzeßKommunikation return VARIANTs, so the type of their contents is known
	''' only at run time.
	''' </summary>
	<DispId(1610743824)>
	ReadOnly Property Ressourcen As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743825)>
	ReadOnly Property ProzeßKommunikation As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The control block is made up of parameterless Subs, each taking one DispId: 1610743826 for
	''' Aktualisieren up to 1610743847 for ServerWindowsRestarten.
	''' </summary>
	<DispId(1610743826)>
	Sub Aktualisieren()
	<DispId(1610743827)>
	Sub ProzesseAutomatischAnstarten()
	''' <summary>
	''' Each process has four control Subs, Anhalten, Beenden, Freigeben and Starten, grouped by
	''' process. ProzesseNichtAutomatischAnstarten sits between the KommunikationKrankenkasse and
	''' Terminplan groups, away from ProzesseAutomatischAnstarten at 1610743827. Both positions are
	''' part of the vtable and must stay.
	''' </summary>
	<DispId(1610743828)>
	Sub DatenfernübertragungAnhalten()
	<DispId(1610743829)>
	Sub DatenfernübertragungBeenden()
	<DispId(1610743830)>
	Sub DatenfernübertragungFreigeben()
	<DispId(1610743831)>
	Sub DatenfernübertragungStarten()
	<DispId(1610743832)>
	Sub KommunikationKrankenhausAnhalten()
	<DispId(1610743833)>
	Sub KommunikationKrankenhausBeenden()
	<DispId(1610743834)>
	Sub KommunikationKrankenhausFreigeben()
	<DispId(1610743835)>
	Sub KommunikationKrankenhausStarten()
	<DispId(1610743836)>
	Sub KommunikationKrankenkasseAnhalten()
	<DispId(1610743837)>
	Sub KommunikationKrankenkasseBeenden()
	<DispId(1610743838)>
	Sub KommunikationKrankenkasseFreigeben()
	<DispId(1610743839)>
	Sub KommunikationKrankenkasseStarten()
	<DispId(1610743840)>
	Sub ProzesseNichtAutomatischAnstarten()
	<DispId(1610743841)>
	Sub TerminplanAnhalten()
	<DispId(1610743842)>
	Sub TerminplanBeenden()
	<DispId(1610743843)>
	Sub TerminplanFreigeben()
	<DispId(1610743844)>
	Sub TerminplanStarten()
	''' <summary>
	''' The three Server Subs end the control block. Like the others they return nothing, so a
	''' failing HRESULT from the component is raised as an exception in the caller.
	''' </summary>
	<DispId(1610743845)>
	Sub ServerBeenden()
	<DispId(1610743846)>
	Sub ServerRestarten()
	<DispId(1610743847)>
	Sub ServerWindowsRestarten()
	''' <summary>
	''' The record members start here. Export carries 1610743848 here against 1610743808 in
	''' IPositionsnummern, and the offsets change further down, for example OpenObject is 1610743868
	''' here against 1610743838 there.
	''' </summary>
	<DispId(1610743848)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743850)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Nummer and the four modification properties are read-only and take one DispId each. Kennung
	''' is the first read-write property and takes two.
	''' </summary>
	<DispId(1610743853)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743854)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743856)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743857)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743858)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743860)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is Default here, so obj("Name") reads or assigns it. Being indexed and read-write, it
	''' spans 1610743862 and 1610743863.
	''' </summary>
	<DispId(1610743862)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743864)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743865)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743866)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743867)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743868)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743869)>
	Sub CloseObject()
	''' <summary>
	''' OpenRecordSet passes all three arguments as optional VARIANTs, and an omitted one arrives
	''' empty.
	''' </summary>
	<DispId(1610743870)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743871)>
	Sub CloseRecordSet()
	<DispId(1610743872)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743873)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet spans 1610743874 and 1610743875 as an indexed read-write property, so Objekt
	''' follows at 1610743876.
	''' </summary>
	<DispId(1610743874)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743876)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743877)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The field name is ByRef and can be overwritten by the component. Where is passed by value.
	''' </summary>
	<DispId(1610743878)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743879)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743880)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743881)>
	Property AbsolutePosition As Integer
	<DispId(1610743883)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743884)>
	ReadOnly Property Count As Integer
	<DispId(1610743885)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743886)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743887)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743888)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743889)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a read-write Single, a 32-bit float. It spans 1610743890 and 1610743891,
	''' so Restartable follows at 1610743892.
	''' </summary>
	<DispId(1610743890)>
	Property PercentPosition As Single
	<DispId(1610743892)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743893)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743894)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743895)>
	Function NummerZiehen() As Integer
	<DispId(1610743896)>
	Sub Edit()
	''' <summary>
	''' An omitted nNummer reaches the component as an empty VARIANT, not as zero.
	''' </summary>
	<DispId(1610743897)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743898)>
	Sub Update()
	<DispId(1610743899)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required signed Integer, so negative row counts can be passed. KennungLesen may
	''' be left out.
	''' </summary>
	<DispId(1610743900)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743901)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743902)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743903)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743904)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743905)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' The closing pair, StringRef and NoDestroy, occupies 1610743906 to 1610743909 and must stay
	''' last.
	''' </summary>
	<DispId(1610743906)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743908)>
	Property NoDestroy As Boolean
	
End Interface
