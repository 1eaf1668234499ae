Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of RechenZentrum; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("4809493B-D958-5139-8177-4CFCB9C9EB87")>
Public Interface IRechenZentrum
	
	''' <summary>
	''' The first five members have the same names and signatures as in IQSModul. The interfaces
	''' still cannot stand in for each other, because each has its own Guid, and from the sixth
	''' member on the slots and DispIds differ.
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
	''' Every argument is an optional ByRef VARIANT, so a caller passes variables only for the
	''' values it wants and the server can fill them. With this many positions, named arguments such
	''' as sOrt:=ort are the practical way to skip the earlier ones without miscounting commas.
	''' </summary>
	<DispId(1610743813)>
	Sub RechenZentrumLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sPLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sHinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vNachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vZertifikat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vBindungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vVerschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKVBezirk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Kommunikation As Object = Nothing)
	''' <summary>
	''' The four arguments are ByRef VARIANTs like those of IQSModul.ModifikationsNachweisLesen, but
	''' here their names carry an s prefix. Named-argument calls written against one interface
	''' therefore do not compile against the other.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' This method takes the same fields as RechenZentrumLesen minus nNummer, vZertifikat and
	''' vBindungen, the three that have read-only properties below. Kommunikation appears only in
	''' these two methods and has no property of its own. The arguments are ByVal, so nothing is
	''' written back to the caller.
	''' </summary>
	<DispId(1610743815)>
	Sub RechenZentrumSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sPLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sHinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vNachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vVerschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sKVBezirk As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Kommunikation As Object = Nothing)
	''' <summary>
	''' Nummer and the four properties after it have no setter, so each advances the DispId by one.
	''' The read-write properties from IK on advance it by two.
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
	''' IK, Name and the following address and contact properties each match an argument of
	''' RechenZentrumSchreiben, named the same with an s prefix. EMail is the exception and has no
	''' such argument.
	''' </summary>
	<DispId(1610743821)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property Name As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property Straße As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property PLZ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property Ort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property Telefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property Hinweis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property AnsprechPartner As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	Property AnsprechpartnerDirektruf As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	Property AnsprechpartnerTelefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	Property AnsprechpartnerFax As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743843)>
	Property AnsprechpartnerVertreter As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743845)>
	Property EMail As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743847)>
	Property Bundesland As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743849)>
	Property KVBezirk As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NachrichtenFilter, HinweisText and Verschlüsselung are writable VARIANT properties, so they
	''' can carry arrays or objects as well as scalars. Zertifikat and Bindungen between them are
	''' VARIANTs too, but read-only.
	''' </summary>
	<DispId(1610743851)>
	Property NachrichtenFilter As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743853)>
	ReadOnly Property Zertifikat As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	ReadOnly Property Bindungen As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743855)>
	Property HinweisText As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The SMTP and IMAP user and password properties have no counterpart among the arguments of
	''' RechenZentrumLesen or RechenZentrumSchreiben. They are plain read-write BSTR properties.
	''' </summary>
	<DispId(1610743857)>
	Property SMTPUser As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	Property SMTPPasswort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743861)>
	Property IMAPUser As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	Property IMAPPasswort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743865)>
	Property Verschlüsselung As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The default indexer is named Item here, where the sibling interfaces call it Feld. VB
	''' callers writing rz("Name") are unaffected by the name, but code that calls it explicitly
	''' must use Item.
	''' </summary>
	<DispId(1610743867)>
	Default Property Item(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743869)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743870)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743871)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743872)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vDateiInhalt is a ByRef System.Array, so the server may replace the caller's array. It is
	''' the only parameter across these interfaces typed as an array rather than a VARIANT or
	''' scalar.
	''' </summary>
	<DispId(1610743873)>
	Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
	''' <summary>
	''' SchlüsselAbholen, SchlüsselBeantragen and CoCoNetSchlüsselÜbernehmen take no arguments and
	''' return nothing. Their outcome in .NET is either a normal return or an exception raised from
	''' a failure HRESULT.
	''' </summary>
	<DispId(1610743874)>
	Sub SchlüsselAbholen()
	<DispId(1610743875)>
	Sub SchlüsselBeantragen()
	<DispId(1610743876)>
	Sub CoCoNetSchlüsselÜbernehmen()
	<DispId(1610743877)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743878)>
	Sub CloseObject()
	<DispId(1610743879)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743880)>
	Sub CloseRecordSet()
	''' <summary>
	''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl return 32-bit Integer counts. IQSModul
	''' has neither member.
	''' </summary>
	<DispId(1610743881)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743882)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' This is a parameterized read-write property: get and set both take sFelder, which is why
	''' Objekt follows at a DispId two higher.
	''' </summary>
	<DispId(1610743883)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743885)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743886)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743887)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743888)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743889)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743890)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' The members from BOF through Updatable are read-only except PercentPosition, a writable
	''' Single, which is why its DispId is followed by a gap of two.
	''' </summary>
	<DispId(1610743892)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743893)>
	ReadOnly Property Count As Integer
	<DispId(1610743894)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743895)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743896)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743897)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743898)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743899)>
	Property PercentPosition As Single
	<DispId(1610743901)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743902)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743903)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743904)>
	Function NummerZiehen() As Integer
	<DispId(1610743905)>
	Sub Edit()
	<DispId(1610743906)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743907)>
	Sub Update()
	''' <summary>
	''' Delete here takes no argument, unlike IQSModul.Delete. Giving it one would change the slot's
	''' signature and break calls through the vtable.
	''' </summary>
	<DispId(1610743908)>
	Sub Delete()
	<DispId(1610743909)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743910)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743911)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743912)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743913)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' nZeilen is a required ByVal 32-bit Integer, so a value outside that range fails at
	''' conversion on the .NET side before the call is made.
	''' </summary>
	<DispId(1610743914)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef is a read-write BSTR and NoDestroy a Boolean marshaled as VARIANT_BOOL. Being
	''' last, their slots come after every other member.
	''' </summary>
	<DispId(1610743915)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743917)>
	Property NoDestroy As Boolean
	
End Interface
