Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Modul; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("8FC055B6-5408-5C70-BD39-583991B425BF")>
Public Interface IModul
	
	''' <summary>
	''' Declares the dual COM interface of Modul, bound by vtable order and DispId like
	''' ILeistungserbringer302. Besides its typed properties it has bulk accessors: ModulLesen hands
	''' many fields back at once through ByRef VARIANT parameters, and ModulSchreiben takes them
	''' ByVal. ModifikationsNachweisLesen returns four further values the same way. The record-set
	''' members from OpenObject to Requery match ILeistungserbringer302 in name and signature but
	''' carry different DispIds; OpenObject, for example, is 1610743841 here and 1610743858 there.
	''' Late-bound code therefore cannot reuse numeric DispIds across the two interfaces.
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
	''' Every parameter is Optional ByRef, so the server can write into whichever variables the
	''' caller passes; an omitted one gets a temporary, and whatever is written to it is dropped.
	''' Use named arguments: nNummer comes first here but has no counterpart in ModulSchreiben. The
	''' third positional argument is therefore sBezeichnung here but sProgrammName there.
	''' </summary>
	<DispId(1610743813)>
	Sub ModulLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sProgrammName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bIsBereitstellenDA As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sModulTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sReihenfolgeAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef dModulDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sModulVersion As Object = Nothing)
	''' <summary>
	''' All four parameters are Optional ByRef VARIANTs; pass only the variables you need filled.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' All parameters are Optional ByVal, so nothing comes back through them. An omitted argument
	''' and an explicit Nothing both arrive as an empty VARIANT, and the server cannot tell the two
	''' apart.
	''' </summary>
	<DispId(1610743815)>
	Sub ModulSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sProgrammName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bIsBereitstellenDA As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sModulTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sReihenfolgeAnzeige As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dModulDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sModulVersion As Object = Nothing)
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
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property ProgrammName As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' IsBereitstellenDA is a Boolean and crosses as a VARIANT_BOOL, where True is -1.
	''' </summary>
	<DispId(1610743827)>
	Property IsBereitstellenDA As Boolean
	<DispId(1610743829)>
	Property ModulTyp As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' ModulDatum is a typed Date and crosses as a COM DATE, whereas dModulDatum in ModulLesen and
	''' ModulSchreiben is an untyped VARIANT.
	''' </summary>
	<DispId(1610743831)>
	Property ModulDatum As Date
	<DispId(1610743833)>
	Property ModulVersion As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is not the default member here, so reading a field by name needs an explicit
	''' .Feld(name), not obj(name).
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
	<DispId(1610743843)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743844)>
	Sub CloseRecordSet()
	<DispId(1610743845)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743846)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' sFelder is required, as in ILeistungserbringer302; the read-write RecordSet takes two
	''' DispIds, so Objekt follows at 1610743849.
	''' </summary>
	<DispId(1610743847)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a BSTR, so the caller's string variable may come back changed.
	''' </summary>
	<DispId(1610743851)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743853)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition and PercentPosition are the only writable position properties; BOF, EOF,
	''' Count and RowCount are read-only.
	''' </summary>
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
	<DispId(1610743867)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743868)>
	Function NummerZiehen() As Integer
	<DispId(1610743869)>
	Sub Edit()
	''' <summary>
	''' nNummer is optional; omitted, it reaches the server as an empty VARIANT.
	''' </summary>
	<DispId(1610743870)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743871)>
	Sub Update()
	<DispId(1610743872)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 32-bit Integer, passed ByVal.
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
	''' ModulZuordnung appears in none of the other interfaces; it takes sBenutzerKennung ByRef as a
	''' BSTR and returns a VARIANT. Its slot comes right before StringRef and NoDestroy, so removing
	''' or moving it would shift their vtable positions.
	''' </summary>
	<DispId(1610743879)>
	Function ModulZuordnung(<MarshalAs(UnmanagedType.BStr)> ByRef sBenutzerKennung As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' StringRef and NoDestroy are read-write, each taking two DispIds, as in the other interfaces.
	''' </summary>
	<DispId(1610743880)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743882)>
	Property NoDestroy As Boolean
	
End Interface
