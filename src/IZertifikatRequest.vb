Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of ZertifikatRequest; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("F2787E15-0D61-5B30-B00E-84F053951FCC")>
Public Interface IZertifikatRequest
	
	''' <summary>
	''' Export takes isStruktur by value as a VARIANT and returns a VARIANT. If the argument is left
	''' out, Nothing is sent, and interop marshals it as an empty VARIANT. IDs in this interface
	''' rise by one after each method or read-only property and by two after each read-write
	''' property. For example, Kennung is 1610743815 and SerienNummer is 1610743817.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This method and the two after it take no arguments and return a bare VARIANT, so the
	''' interface fixes no element type for the field lists they return.
	''' </summary>
	<DispId(1610743809)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743810)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All 26 parameters are optional ByRef VARIANTs, so the implementation can write a value back
	''' into each variable the caller supplies. For arguments the caller omits, the VB compiler
	''' passes temporaries, so anything written to them is discarded. The order, from nNummer to
	''' sUnterschrift, matches the property list below.
	''' </summary>
	<DispId(1610743812)>
	Sub ZertifikatRequestLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSerienNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lTrustCenter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTrustCenterName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTrustCenterStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTrustCenterOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTrustCenterTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTrustCenterFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerISDN As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerAnsprechpartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sTeilnehmerVerfahren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSchlüsselGeneriert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSchlüsselGültigAb As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSchlüsselGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSchlüsselPrüfsumme As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSchlüsselDatei As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sUnterschrift As Object = Nothing)
	''' <summary>
	''' This takes the same fields as ZertifikatRequestLesen except nNummer, all passed ByVal, so
	''' the call only sends values. The record number cannot be set here.
	''' </summary>
	<DispId(1610743813)>
	Sub ZertifikatRequestSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSerienNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lTrustCenter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTrustCenterName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTrustCenterStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTrustCenterOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTrustCenterTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTrustCenterFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerISDN As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerStraße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerAnsprechpartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sTeilnehmerVerfahren As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSchlüsselGeneriert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSchlüsselGültigAb As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSchlüsselGültigBis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSchlüsselPrüfsumme As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSchlüsselDatei As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sOrt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sDatum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sUnterschrift As Object = Nothing)
	''' <summary>
	''' Nummer is read-only. Besides this property, only ZertifikatRequestLesen, which returns
	''' nNummer ByRef, and AddNew carry an nNummer.
	''' </summary>
	<DispId(1610743814)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743815)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743817)>
	Property SerienNummer As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' TrustCenter is a 32-bit Integer, while the other record fields are BSTR strings. The Lesen
	''' and Schreiben calls carry it as lTrustCenter inside a VARIANT.
	''' </summary>
	<DispId(1610743819)>
	Property TrustCenter As Integer
	<DispId(1610743821)>
	Property TrustCenterName As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property TrustCenterStraße As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	Property TrustCenterOrt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743827)>
	Property TrustCenterTelefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property TrustCenterFax As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743831)>
	Property TeilnehmerName As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property TeilnehmerIK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743835)>
	Property TeilnehmerISDN As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	Property TeilnehmerStraße As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743839)>
	Property TeilnehmerOrt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	Property TeilnehmerAnsprechpartner As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743843)>
	Property TeilnehmerTelefon As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743845)>
	Property TeilnehmerFax As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743847)>
	Property TeilnehmerVerfahren As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743849)>
	Property SchlüsselGeneriert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' SchlüsselGültigAb, SchlüsselGültigBis and Datum are typed as strings rather than dates, so
	''' the interface itself imposes no date format.
	''' </summary>
	<DispId(1610743851)>
	Property SchlüsselGültigAb As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	Property SchlüsselGültigBis As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	Property SchlüsselPrüfsumme As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743857)>
	Property SchlüsselDatei As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	Property Ort As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743861)>
	Property Datum As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	Property Unterschrift As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is an indexed read-write property: the field name is a BSTR and the value a VARIANT, so
	''' one member reads or writes any field by name. Konfiguration in this document exposes a Feld
	''' of the same shape.
	''' </summary>
	<DispId(1610743865)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' ObjektKennung and ObjektKriterien return VARIANTs, while ObjektEintrag returns a plain
	''' string. All three are read-only, so each takes a single ID.
	''' </summary>
	<DispId(1610743867)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743868)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743869)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' sFelder is an optional VARIANT. Leaving it out sends an empty VARIANT, which is marshaled
	''' differently from an empty string.
	''' </summary>
	<DispId(1610743870)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' OpenObject is the only member here that takes a session id. Its counterpart CloseObject
	''' takes no arguments.
	''' </summary>
	<DispId(1610743871)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743872)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional VARIANTs. An omitted bNoReadFirst arrives as an empty
	''' VARIANT, which is marshaled differently from passing False.
	''' </summary>
	<DispId(1610743873)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743874)>
	Sub CloseRecordSet()
	<DispId(1610743875)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743876)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is indexed by a VARIANT sFelder and is read-write, so it takes two IDs, 1610743877
	''' and then Objekt at 1610743879. RecordSetAusgabe and RecordSetLesen are plain functions, and
	''' RecordSetLesen also requires a Where string.
	''' </summary>
	<DispId(1610743877)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743879)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743880)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef as a BSTR, so the implementation can replace the caller's string.
	''' FelderLesen and RecordSetLesen take their field lists ByVal.
	''' </summary>
	<DispId(1610743881)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743882)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743883)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition and PercentPosition are the two writable position properties.
	''' PercentPosition is a Single, a 32-bit float.
	''' </summary>
	<DispId(1610743884)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' In a COM interface, Boolean is marshaled as VARIANT_BOOL by default, where True is -1. That
	''' applies to BOF, EOF, LockEdits, Restartable and NoDestroy.
	''' </summary>
	<DispId(1610743886)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743887)>
	ReadOnly Property Count As Integer
	<DispId(1610743888)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743889)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743890)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743891)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743892)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743893)>
	Property PercentPosition As Single
	<DispId(1610743895)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743896)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable returns an Integer, not a Boolean. With Option Strict Off, as in this file,
	''' comparing it to True compares it with -1, so a value of 1 would not match.
	''' </summary>
	<DispId(1610743897)>
	ReadOnly Property Updatable As Integer
	''' <summary>
	''' NummerZiehen returns a 32-bit Integer. Passing an Integer to AddNew's optional nNummer wraps
	''' it in a four-byte integer VARIANT.
	''' </summary>
	<DispId(1610743898)>
	Function NummerZiehen() As Integer
	''' <summary>
	''' Edit, Update and Delete take no arguments, and AddNew takes only an optional nNummer, so the
	''' call itself does not name which record these act on.
	''' </summary>
	<DispId(1610743899)>
	Sub Edit()
	<DispId(1610743900)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743901)>
	Sub Update()
	<DispId(1610743902)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required signed 32-bit count, so the signature allows negative values.
	''' KennungLesen is an optional VARIANT here, as on the four Move methods that follow.
	''' </summary>
	<DispId(1610743903)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743904)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743905)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743906)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743907)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery also takes a required nZeilen, but unlike the Move methods it has no KennungLesen
	''' argument.
	''' </summary>
	<DispId(1610743908)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef is a read-write BSTR, so the next ID, 1610743910, is skipped, and NoDestroy starts
	''' at 1610743911.
	''' </summary>
	<DispId(1610743909)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743911)>
	Property NoDestroy As Boolean
	
End Interface
