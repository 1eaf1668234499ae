Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Krankenkasse; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("CC894435-3B8D-50C2-90A2-5C83AB3F1AB1")>
Public Interface IKrankenkasse
	
	''' <summary>
	''' Parameters here are marked ByVal explicitly. ByVal is VB's default, so the unmarked
	''' parameters in IKrankenhausKontakt, such as Move's nZeilen, are passed by value as well. The
	''' DispIds for Export through Nummer match those of IKrankenhausKontakt.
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
	''' Every slot is an Optional ByRef VARIANT. Unlike IKrankenhausKontakt, both bulk methods start
	''' with Nummer. This list has Zertifikat, Bindungen and Adressen, which KrankenkasseSchreiben
	''' lacks, so positions drift apart after NachrichtenFilter. Verschlüsselung, for example, is
	''' the 34th argument here and the 32nd in KrankenkasseSchreiben, while NAM4 is 45th here and
	''' last, 43rd, there.
	''' </summary>
	<DispId(1610743813)>
	Sub KrankenkasseLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Telefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppePKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe21 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeDALE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeQS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeLDT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeEDIKUR As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Krankenkassengruppe3014XML As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeASV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KrankenkassengruppeDICM As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KartenIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Zertifikat As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Bindungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Verschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef InternerVerteiler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KostenträgerArt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KostenträgerTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Bundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KostenträgerVerknüpfung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NAM1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NAM2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NAM3 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef NAM4 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Adressen As Object = Nothing)
	''' <summary>
	''' The four ByRef slots mirror ModifikationsNachweisLesen in IKrankenhausKontakt. This
	''' interface declares no ZeitHinzugefügt-style properties, so this call is the member exposing
	''' those four names.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' Nummer is the only ByRef parameter here; the other 42 are ByVal. The call can therefore pass
	''' a number back through the caller's first argument, and it cannot change any other variable
	''' the caller supplies.
	''' </summary>
	<DispId(1610743815)>
	Sub KrankenkasseSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Telefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeL4L5 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe302 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppePKV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe3014 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe21 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeDALE As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeQS As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeLDT As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe295 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeEDIKUR As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Krankenkassengruppe3014XML As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeASV As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KrankenkassengruppeDICM As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KartenIK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NachrichtenFilter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Verschlüsselung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Typ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal InternerVerteiler As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KostenträgerArt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KostenträgerTyp As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Bundesland As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KostenträgerVerknüpfung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NAM1 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NAM2 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NAM3 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal NAM4 As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' sKartenIK is a required BSTR passed by value. The result is an untyped VARIANT.
	''' </summary>
	<DispId(1610743817)>
	Function KrankenkassenIK(<MarshalAs(UnmanagedType.BStr)> ByVal sKartenIK As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is an indexed read-write property keyed by field name. It takes two DispIds, so
	''' ObjektKennung follows at 1610743820.
	''' </summary>
	<DispId(1610743818)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' SchlüsselAbholen, SchlüsselBeantragen and CoCoNetSchlüsselÜbernehmen take no arguments and
	''' return nothing. A failing HRESULT from them surfaces in .NET as an exception, which is the
	''' only result a caller sees from the call itself.
	''' </summary>
	<DispId(1610743824)>
	Sub SchlüsselAbholen()
	<DispId(1610743825)>
	Sub SchlüsselBeantragen()
	<DispId(1610743826)>
	Sub CoCoNetSchlüsselÜbernehmen()
	''' <summary>
	''' vDateiInhalt is a System.Array passed ByRef with no MarshalAs, unlike every VARIANT-typed
	''' parameter here. The callee may replace the caller's array reference.
	''' </summary>
	<DispId(1610743827)>
	Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
	''' <summary>
	''' In the KartenIK and KostenträgerVerknüpfung readers, Feld or Felder is ByRef. In FelderLesen
	''' and RecordSetLesen below, Felder is ByVal. Only these ByRef variants can hand a changed
	''' field list back to the caller.
	''' </summary>
	<DispId(1610743828)>
	Function KartenIKFeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	Function KartenIKFelderLesen(<MarshalAs(UnmanagedType.Struct)> ByRef Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743830)>
	Function KartenIKRecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByRef Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function KostenträgerVerknüpfungLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function KostenträgerVerknüpfungFelderLesen(<MarshalAs(UnmanagedType.Struct)> ByRef Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function KostenträgerVerknüpfungRecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByRef Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' sIK and vAdressen are required, and the Boolean result crosses COM as VARIANT_BOOL. sqlCon
	''' is an optional ByRef VARIANT, so a supplied variable may be reassigned by the call.
	''' </summary>
	<DispId(1610743834)>
	Function AdressenPapierSchreiben(<MarshalAs(UnmanagedType.BStr)> ByVal sIK As String, <MarshalAs(UnmanagedType.Struct)> ByVal vAdressen As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sqlCon As Object = Nothing) As Boolean
	<DispId(1610743835)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743836)>
	Sub CloseObject()
	<DispId(1610743837)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743838)>
	Sub CloseRecordSet()
	''' <summary>
	''' RecordSet has a required VARIANT index and is read-write. It takes two DispIds, so Objekt
	''' follows at 1610743841.
	''' </summary>
	<DispId(1610743839)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' This interface declares fewer cursor members than IKrankenhausKontakt. AbsolutePosition, EOF
	''' and RowCount are present, but BOF, Count, PercentPosition and the Name properties are not.
	''' </summary>
	<DispId(1610743846)>
	Property AbsolutePosition As Integer
	<DispId(1610743848)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743849)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743850)>
	Function NummerZiehen() As Integer
	<DispId(1610743851)>
	Sub Edit()
	''' <summary>
	''' Nummer is an optional VARIANT. Omitting it passes Nothing, not zero.
	''' </summary>
	<DispId(1610743852)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743853)>
	Sub Update()
	''' <summary>
	''' Delete here accepts an optional Nummer, which IKrankenhausKontakt.Delete does not.
	''' </summary>
	<DispId(1610743854)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	''' <summary>
	''' nZeilen is a required signed Integer. KennungLesen is an optional VARIANT in the same
	''' position in all five Move methods.
	''' </summary>
	<DispId(1610743855)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743856)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743857)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743858)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743859)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743860)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy have the same names as in IKrankenhausKontakt but different DispIds:
	''' 1610743861 and 1610743863 here, 1610744036 and 1610744038 there. An id resolved on one
	''' interface must not be reused on the other.
	''' </summary>
	<DispId(1610743861)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	Property NoDestroy As Boolean
	
End Interface
