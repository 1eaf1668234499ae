Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of SegmentGruppenTyp; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("03A03BCA-5E3E-567B-8E9A-8259EC6FC8B2")>
Public Interface ISegmentGruppenTyp
	
	''' <summary>
	''' Every parameter here except FeldLesen's Feld is marked ByVal. That changes nothing in VB,
	''' because ByVal is already the default.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required. An omitted vDummy reaches the callee as an empty VARIANT.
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
	''' Nummer through BenutzerModifiziert keep ids 1610743813 to 1610743817, the same as in
	''' ISegmentFeldTyp. The type-specific properties begin after them.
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
	''' Kennung, TabellenNameAnzeige, VarianteArt, VarianteFeldNr and GesetzesVorlage are
	''' read-write, so the ids advance by two each, from 1610743818 to 1610743826.
	''' </summary>
	<DispId(1610743818)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property TabellenNameAnzeige As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property VarianteArt As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' VarianteFeldNr is a 32-bit Integer, while VarianteArt is a BSTR.
	''' </summary>
	<DispId(1610743824)>
	Property VarianteFeldNr As Integer
	<DispId(1610743826)>
	Property GesetzesVorlage As Integer
	''' <summary>
	''' Feld is Default here, so obj("Name") works. The property takes two ids, which is why
	''' ObjektKennung is 1610743830.
	''' </summary>
	<DispId(1610743828)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743832)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743835)>
	Sub CloseObject()
	<DispId(1610743836)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743837)>
	Sub CloseRecordSet()
	<DispId(1610743838)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743839)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is a single indexed read-write property here, so VB code can use obj.RecordSet(f)
	''' on this interface, unlike the split pair in ISegmentFeldTyp.
	''' </summary>
	<DispId(1610743840)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is the only ByRef parameter on this interface, so the callee may change the caller's
	''' string.
	''' </summary>
	<DispId(1610743844)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes 1610743847 and 1610743848.
	''' </summary>
	<DispId(1610743847)>
	Property AbsolutePosition As Integer
	<DispId(1610743849)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743850)>
	ReadOnly Property Count As Integer
	<DispId(1610743851)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743852)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743853)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743854)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a Single, so Double values are narrowed when assigned.
	''' </summary>
	<DispId(1610743856)>
	Property PercentPosition As Single
	<DispId(1610743858)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743859)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is an Integer rather than a Boolean.
	''' </summary>
	<DispId(1610743860)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743861)>
	Function NummerZiehen() As Integer
	<DispId(1610743862)>
	Sub Edit()
	''' <summary>
	''' When nNummer is omitted, the callee receives an empty VARIANT.
	''' </summary>
	<DispId(1610743863)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743864)>
	Sub Update()
	<DispId(1610743865)>
	Sub Delete()
	''' <summary>
	''' nZeilen is required. KennungLesen is optional here and in the four Move methods that follow.
	''' </summary>
	<DispId(1610743866)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743867)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743868)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743869)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743870)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery takes a required Integer.
	''' </summary>
	<DispId(1610743871)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743872)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy holds the final slot and the ids 1610743874 and 1610743875.
	''' </summary>
	<DispId(1610743874)>
	Property NoDestroy As Boolean
	
End Interface
