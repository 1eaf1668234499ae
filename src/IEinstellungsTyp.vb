Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of EinstellungsTyp; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("8D3007C7-FA9E-5DAF-905F-76EE448ABCDA")>
Public Interface IEinstellungsTyp
	
	''' <summary>
	''' No InterfaceType attribute is given, so the interface is dual. Both this slot order and
	''' these DispIds are part of the contract.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All eleven parameters are ByRef optional VARIANTs, so each one the caller passes as a
	''' variable can be filled by the implementation.
	''' </summary>
	<DispId(1610743813)>
	Sub EinstellungsTypLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Beschreibung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ReferenzObjektTyp1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ReferenzObjektTyp2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DatenTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DefaultWert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Geschuetzt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Einstellungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef EinstellungsReferenzen1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef EinstellungsReferenzen2 As Object = Nothing)
	''' <summary>
	''' The four ByRef optional parameters can each receive a value only when the caller supplies a
	''' variable.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' Only nine parameters appear here, against eleven in EinstellungsTypLesen:
	''' EinstellungsReferenzen1 and EinstellungsReferenzen2 cannot be passed. Only Nummer is ByRef
	''' and can return a value to the caller.
	''' </summary>
	<DispId(1610743815)>
	Sub EinstellungsTypSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Kennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Beschreibung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ReferenzObjektTyp1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ReferenzObjektTyp2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional DatenTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional DefaultWert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Geschuetzt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional Einstellungen As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Feld is not Default here, so callers must name it, as in obj.Feld("Name"). It takes two
	''' DispIds, which puts ObjektKennung at 1610743819.
	''' </summary>
	<DispId(1610743817)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743824)>
	Sub CloseObject()
	<DispId(1610743825)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743826)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet is a read-write indexed property using two DispIds, so Objekt is at 1610743829.
	''' </summary>
	<DispId(1610743827)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef and Where is ByVal by default, so only the caller's Feld variable can change.
	''' </summary>
	<DispId(1610743831)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition uses two DispIds, which leaves EOF at 1610743836.
	''' </summary>
	<DispId(1610743834)>
	Property AbsolutePosition As Integer
	<DispId(1610743836)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743837)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743838)>
	Function NummerZiehen() As Integer
	<DispId(1610743839)>
	Sub Edit()
	<DispId(1610743840)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743841)>
	Sub Update()
	<DispId(1610743842)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
	<DispId(1610743843)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743844)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743845)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery precedes StringRef. Its nZeilen is an explicit ByVal 32-bit Integer.
	''' </summary>
	<DispId(1610743848)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743849)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is the last member and takes DispIds 1610743851 and 1610743852 as a read-write
	''' Boolean.
	''' </summary>
	<DispId(1610743851)>
	Property NoDestroy As Boolean
	
End Interface
