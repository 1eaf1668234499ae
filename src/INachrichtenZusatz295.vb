Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of NachrichtenZusatz295; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("4EED3A40-30B0-5E45-8CC3-03579BACFB1D")>
Public Interface INachrichtenZusatz295
	
	''' <summary>
	''' Export and Import exchange VARIANTs. The second Import argument is optional and receives
	''' Nothing when left out.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Unlike the 105 and 115f interfaces, Nummer here has a setter, so it takes two DispIds and
	''' NachrichtNr starts at 1610743814.
	''' </summary>
	<DispId(1610743812)>
	Property Nummer As Integer
	<DispId(1610743814)>
	Property NachrichtNr As Integer
	<DispId(1610743816)>
	Property LeistungserbringerIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	Property KrankenkassenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property KartenIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property ArztIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743824)>
	Property RechnungsNrIntern As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743826)>
	Property RechnungsNrExtern As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743828)>
	Property AbrechnungsDatum As Date
	''' <summary>
	''' GesamtbetragBrutto and the six Gesamtbetrag properties after it are 32-bit Integers, so
	''' every total on this interface is a whole number.
	''' </summary>
	<DispId(1610743830)>
	Property GesamtbetragBrutto As Integer
	<DispId(1610743832)>
	Property GesamtbetragDialysesachkosten As Integer
	<DispId(1610743834)>
	Property GesamtbetragSachkosten As Integer
	<DispId(1610743836)>
	Property GesamtbetragGesetzlicheZuzahlung As Integer
	<DispId(1610743838)>
	Property GesamtbetragVertraglicheZuzahlung As Integer
	<DispId(1610743840)>
	Property GesamtbetragMinderung As Integer
	<DispId(1610743842)>
	Property GesamtbetragGebührennummern As Integer
	<DispId(1610743844)>
	Property Verarbeitungskennzeichen As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Währung is a free string. The Integer totals above do not carry a currency in their type.
	''' </summary>
	<DispId(1610743846)>
	Property Währung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743848)>
	Property IKKHG As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743850)>
	Property IKKrankenkassenGruppe As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' AnzahlUrbelege is a signed Integer count. The declaration does not limit it to non-negative
	''' values.
	''' </summary>
	<DispId(1610743852)>
	Property AnzahlUrbelege As Integer
	<DispId(1610743854)>
	Property Vertragskennzeichen As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743856)>
	Property Versichertenstatus As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld takes a field name and is not the default property here, so calls must name it. As a
	''' read-write property it occupies 1610743858 and 1610743859.
	''' </summary>
	<DispId(1610743858)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743860)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743861)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743862)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743863)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743864)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743865)>
	Sub CloseObject()
	<DispId(1610743866)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743867)>
	Sub CloseRecordSet()
	<DispId(1610743868)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743869)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' As in INachrichtenZusatz115f, RecordSet is split into set_RecordSet and get_RecordSet
	''' methods, with the setter first. The lowercase parameter name value has no effect, since VB
	''' names are case-insensitive.
	''' </summary>
	<DispId(1610743870)>
	Sub set_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object, <MarshalAs(UnmanagedType.Struct)> ByVal value As Object)
	<DispId(1610743871)>
	Function get_RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743872)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743873)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' FeldLesen's Feld is ByRef, so a variable argument may be changed by the call, while Where is
	''' passed ByVal.
	''' </summary>
	<DispId(1610743874)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743875)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743876)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and takes two DispIds. The read-only cursor properties after
	''' it take one each.
	''' </summary>
	<DispId(1610743877)>
	Property AbsolutePosition As Integer
	<DispId(1610743879)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743880)>
	ReadOnly Property Count As Integer
	<DispId(1610743881)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743882)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743883)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743884)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743885)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743886)>
	Property PercentPosition As Single
	<DispId(1610743888)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743889)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743890)>
	ReadOnly Property Updatable As Integer
	''' <summary>
	''' NummerZiehen returns an Integer. AddNew accepts one through its optional nNummer, or runs
	''' without it.
	''' </summary>
	<DispId(1610743891)>
	Function NummerZiehen() As Integer
	<DispId(1610743892)>
	Sub Edit()
	<DispId(1610743893)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743894)>
	Sub Update()
	<DispId(1610743895)>
	Sub Delete()
	''' <summary>
	''' A negative nZeilen is accepted by the signature. The optional KennungLesen is shared by
	''' every Move variant.
	''' </summary>
	<DispId(1610743896)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743897)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743898)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743899)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743900)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery's nZeilen is an Integer, and unlike the Move methods there is no KennungLesen.
	''' </summary>
	<DispId(1610743901)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743902)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is read-write and ends the interface at 1610743904 plus its setter slot.
	''' </summary>
	<DispId(1610743904)>
	Property NoDestroy As Boolean
	
End Interface
