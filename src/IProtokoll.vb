Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Protokoll; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("25D33367-E57D-5DCD-950A-716BBF1112DA")>
Public Interface IProtokoll
	
	''' <summary>
	''' This interface has no Import member, so ObjektLeseFelder already takes 1610743809. The
	''' shared record members that follow get numbers of their own here. For example, OpenObject is
	''' 1610743841 here but 1610743838 in IPositionsnummern.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743810)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every parameter is an optional ByRef VARIANT, so the component can write back into each
	''' variable the caller supplies and skip any the caller omits. The eleven arguments line up by
	''' name with the properties from Nummer to IKIP.
	''' </summary>
	<DispId(1610743812)>
	Sub ProtokollLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nObjektTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nObjektNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitPunkt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sMeldung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nAnzahlVorkommnisse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nErstesVorkommnis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sIKIP As Object = Nothing)
	''' <summary>
	''' The write counterpart takes the same arguments by value without nNummer, ten in all. This
	''' matches Nummer being the only read-only property among them.
	''' </summary>
	<DispId(1610743813)>
	Sub ProtokollSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nCode As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nObjektTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nObjektNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBenutzer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sZeitPunkt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sMeldung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nAnzahlVorkommnisse As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal nErstesVorkommnis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sIKIP As Object = Nothing)
	''' <summary>
	''' Nummer is read-only and takes one DispId. Typ is read-write and takes 1610743815 and
	''' 1610743816, so Code starts at 1610743817.
	''' </summary>
	<DispId(1610743814)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743815)>
	Property Typ As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	Property Code As Integer
	''' <summary>
	''' ObjektTyp is a Byte, marshalled as an unsigned 8-bit value, so only 0 to 255 fit. Assigning
	''' 300 from VB raises an overflow on conversion before the call is made.
	''' </summary>
	<DispId(1610743819)>
	Property ObjektTyp As Byte
	<DispId(1610743821)>
	Property ObjektNr As Integer
	<DispId(1610743823)>
	Property Benutzer As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Zeitpunkt is a plain BSTR, not a date type, so no date conversion happens at the interop
	''' boundary.
	''' </summary>
	<DispId(1610743825)>
	Property Zeitpunkt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property Meldung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property AnzahlVorkommnisse As Integer
	<DispId(1610743831)>
	Property ErstesVorkommnis As Integer
	<DispId(1610743833)>
	Property IKIP As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Unlike in IPositionsnummern and IProzesse, Feld is not Default here. Callers must name it
	''' explicitly, as in obj.Feld("Name").
	''' </summary>
	<DispId(1610743835)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743842)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are marked ByVal here. That is the VB.NET default anyway, so this
	''' declaration behaves exactly like OpenRecordSet in IPositionsnummern.
	''' </summary>
	<DispId(1610743843)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743844)>
	Sub CloseRecordSet()
	<DispId(1610743845)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743846)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' The indexed read-write RecordSet takes 1610743847 and 1610743848, which puts Objekt at
	''' 1610743849.
	''' </summary>
	<DispId(1610743847)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The field name is ByRef, so the component may overwrite the caller's string.
	''' </summary>
	<DispId(1610743851)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743853)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	Property AbsolutePosition As Integer
	<DispId(1610743856)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743857)>
	ReadOnly Property Count As Integer
	<DispId(1610743858)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743859)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743860)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743861)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743862)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	Property PercentPosition As Single
	<DispId(1610743865)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743866)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is typed Integer, not Boolean like the flags around it, so its value comes back as
	''' a 32-bit number.
	''' </summary>
	<DispId(1610743867)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743868)>
	Function NummerZiehen() As Integer
	<DispId(1610743869)>
	Sub Edit()
	<DispId(1610743870)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743871)>
	Sub Update()
	<DispId(1610743872)>
	Sub Delete()
	''' <summary>
	''' Move takes the row count as a required Integer ahead of the optional KennungLesen, so a
	''' caller can omit only the second argument.
	''' </summary>
	<DispId(1610743873)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743874)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743875)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743876)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743877)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743878)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy occupy the last four DispIds, 1610743879 to 1610743882, directly
	''' after Requery at 1610743878.
	''' </summary>
	<DispId(1610743879)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743881)>
	Property NoDestroy As Boolean
	
End Interface
