Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of InhausPartner; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("DCB259FC-8FE7-5DB1-9C7B-5470C5EC48F3")>
Public Interface IInhausPartner
	
	''' <summary>
	''' The first five slots, Export through ObjektIdentifikationsFelder, have the same order and
	''' the same dispatch ids, 1610743808 to 1610743812, in every interface of this program.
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
	''' All 30 parameters are optional ByRef Variants, so the callee can write a value back into
	''' each variable the caller supplies. When an argument is omitted, Visual Basic passes a
	''' temporary holding Nothing, and whatever is written to it is discarded. Named arguments let a
	''' caller supply variables for only the fields it needs: InhausPartnerLesen(IK:=ik, Typ:=typ)
	''' gets values back only in ik and typ.
	''' </summary>
	<DispId(1610743813)>
	Sub InhausPartnerLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RechenZentrum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Daueraufträge As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiGruppen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Zertifikat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaftL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaftPKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenhausGesellschaft21 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RechnungsNr302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RechnungsNr105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RechnungsNr300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef RechnungsNr295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Verschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IsQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Fortschreibung3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef viaRZverschlüsseln As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiReferenzNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef PrüfungMitKVDatenWiederholen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IsPositivQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef D2DUserID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef UserPIN As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef D2DÜbergabeVerzeichnis As Object = Nothing)
	''' <summary>
	''' This method has 29 parameters against the 30 of InhausPartnerLesen, because it has no
	''' Zertifikat. Positions match up to DateiGruppen, the 7th, and differ by one after that. For
	''' example, KrankenhausGesellschaft3011 is 9th in InhausPartnerLesen but 8th here, so
	''' positional calls copied from one method to the other go wrong. Only Nummer is ByRef, so it
	''' is the only value the callee can hand back to the caller's variable. Every other argument is
	''' copied in.
	''' </summary>
	<DispId(1610743814)>
	Sub InhausPartnerSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal RechenZentrum As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Daueraufträge As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiGruppen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaftL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaftPKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenhausGesellschaft21 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal RechnungsNr302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal RechnungsNr105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal RechnungsNr300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal RechnungsNr295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Verschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IsQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Fortschreibung3011 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal viaRZverschlüsseln As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal DateiReferenzNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PrüfungMitKVDatenWiederholen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IsPositivQuittung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal D2DUserID As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal UserPIN As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal D2DÜbergabeVerzeichnis As Object = Nothing)
	''' <summary>
	''' Nummer is read-only here. It also appears as the first argument of both InhausPartner
	''' methods and as the optional argument of AddNew and Delete.
	''' </summary>
	<DispId(1610743815)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' Default allows partner(sFeldName) for this read-write property without naming Feld. It is
	''' followed by the unused id 1610743817.
	''' </summary>
	<DispId(1610743816)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This method and SchlüsselBeantragen take no arguments and return nothing. A failure can
	''' therefore only come back as a failed HRESULT, which the interop layer raises as an
	''' exception.
	''' </summary>
	<DispId(1610743822)>
	Sub SchlüsselAbholen()
	<DispId(1610743823)>
	Sub SchlüsselBeantragen()
	''' <summary>
	''' sKennung is a required BSTR, while sService and vParameter are optional Variants.
	''' IKommunikationsPartner declares the same signature at id 1610743820, whereas this interface
	''' uses 1610743824.
	''' </summary>
	<DispId(1610743824)>
	Sub DauerauftragSofortStarten(<MarshalAs(UnmanagedType.BStr)> ByVal sKennung As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sService As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vParameter As Object = Nothing)
	<DispId(1610743825)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743826)>
	Sub CloseObject()
	<DispId(1610743827)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743828)>
	Sub CloseRecordSet()
	''' <summary>
	''' The sFelder index is needed for both reading and assigning this property. The id after it,
	''' 1610743830, is unused.
	''' </summary>
	<DispId(1610743829)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Because Feld is ByRef, a literal passed here is copied to a temporary, and any name the
	''' callee writes back is lost. Pass a variable if the written-back value is needed.
	''' </summary>
	<DispId(1610743833)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' AbsolutePosition is read-write and is followed by the unused id 1610743837.
	''' </summary>
	<DispId(1610743836)>
	Property AbsolutePosition As Integer
	''' <summary>
	''' This interface exposes only EOF and RowCount for cursor state. The BOF, Count and
	''' PercentPosition that IImportProtokoll declares are absent here.
	''' </summary>
	<DispId(1610743838)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743839)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743840)>
	Function NummerZiehen() As Integer
	<DispId(1610743841)>
	Sub Edit()
	''' <summary>
	''' The optional Nummer Variant arrives empty when omitted. Delete takes an argument of the same
	''' shape.
	''' </summary>
	<DispId(1610743842)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743843)>
	Sub Update()
	<DispId(1610743844)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is passed by value as Integer. KennungLesen is the optional trailing Variant shared
	''' by all five Move methods.
	''' </summary>
	<DispId(1610743845)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743846)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743847)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743848)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743849)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743850)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef is read-write, so id 1610743852 is unused and NoDestroy follows at 1610743853.
	''' NoDestroy is the last slot, so new members go after it.
	''' </summary>
	<DispId(1610743851)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	Property NoDestroy As Boolean
	
End Interface
