Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of KrankenhausGruppe; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("706B49CF-8689-5E3D-BD0A-64BEB95A9A8C")>
Public Interface IKrankenhausGruppe
	
	''' <summary>
	''' Declares, for .NET callers, the COM layout of a record object whose data moves mainly
	''' through two wide calls. KrankenhausGruppeLesen hands every field back through ByRef
	''' VARIANTs, and KrankenhausGruppeSchreiben sends them in ByVal, returning only Nummer. Around
	''' these sit read-only audit properties, a default field accessor, key and certificate
	''' routines, and record-set navigation and editing. Signatures, order and DispIds must match
	''' the COM class, because the wrapper dispatches by vtable slot and by id. With no
	''' InterfaceType attribute the interface counts as dual, so these slots follow the IDispatch
	''' methods.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Both Export and Import omit ByVal here, which VB treats as ByVal, so they marshal the same
	''' as on IKrankenhausGruppe105.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All 31 parameters are optional ByRef VARIANTs, so a caller can pass named arguments for just
	''' the fields it needs and receives their values in its own variables. Omitted ones are simply
	''' not filled.
	''' </summary>
	<DispId(1610743813)>
	Sub KrankenhausGruppeLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Telefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KostenträgerRückmeldung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Bindungen As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef InhausPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef KommunikationsPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef IsExternerIP As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AufnahmeAbwartenReha As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Umsatzsteuernummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef UmsatzsteuerBefreit As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SkontoTabelle As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Umsatzsteuernummer105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef UmsatzsteuerBefreit105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SkontoTabelle105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef Umsatzsteuernummer300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef UmsatzsteuerBefreit300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef SkontoTabelle300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZADNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef AnsprechpartnerEmail As Object = Nothing)
	''' <summary>
	''' These four ByRef VARIANTs return the same data that the read-only properties ZeitHinzugefügt
	''' through BenutzerModifiziert return one by one as BSTRs.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef ZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef BenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' Only Nummer is ByRef, so it is the only value the COM class can hand back to the caller. The
	''' rest are ByVal inputs. This list has 28 parameters, lacking Bindungen, InhausPartner and
	''' KommunikationsPartner, so positions differ from KrankenhausGruppeLesen. IsExternerIP is the
	''' 18th argument there but the 15th here. Passing arguments by name avoids shifting values into
	''' the wrong field.
	''' </summary>
	<DispId(1610743815)>
	Sub KrankenhausGruppeSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IK As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Name As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Straße As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal PLZ As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Ort As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Telefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Hinweis As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechPartner As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerTelefon As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerFax As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerVertreter As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KostenträgerRückmeldung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal IsExternerIP As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AufnahmeAbwartenReha As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Umsatzsteuernummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal UmsatzsteuerBefreit As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SkontoTabelle As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Umsatzsteuernummer105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal UmsatzsteuerBefreit105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SkontoTabelle105 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal Umsatzsteuernummer300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal UmsatzsteuerBefreit300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal SkontoTabelle300 As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal ZADNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal HinweisText As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal AnsprechpartnerEmail As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' These four are read-only, so each takes one id (1610743817 to 1610743820) before Feld at
	''' 1610743821.
	''' </summary>
	<DispId(1610743817)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Feld is the Default property, so obj("Name") reads or writes it. As a read-write property it
	''' uses 1610743821 and 1610743822, which is why ObjektKennung starts at 1610743823.
	''' </summary>
	<DispId(1610743821)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743824)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743825)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743826)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	Sub SchlüsselAbholen()
	<DispId(1610743828)>
	Sub SchlüsselBeantragen()
	<DispId(1610743829)>
	Sub CoCoNetSchlüsselÜbernehmen()
	''' <summary>
	''' ByRef lets the callee swap the caller's array reference, not only fill it.
	''' </summary>
	<DispId(1610743830)>
	Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
	<DispId(1610743831)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743832)>
	Sub CloseObject()
	<DispId(1610743833)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743834)>
	Sub CloseRecordSet()
	<DispId(1610743835)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The field name is passed ByRef and can come back altered. The Where string is ByVal.
	''' </summary>
	<DispId(1610743839)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Property AbsolutePosition As Integer
	<DispId(1610743844)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743845)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743846)>
	Function NummerZiehen() As Integer
	<DispId(1610743847)>
	Sub Edit()
	<DispId(1610743848)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743849)>
	Sub Update()
	''' <summary>
	''' The optional Nummer is passed as a VARIANT and arrives empty when left out.
	''' </summary>
	<DispId(1610743850)>
	Sub Delete(<MarshalAs(UnmanagedType.Struct)> Optional ByVal Nummer As Object = Nothing)
	<DispId(1610743851)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743852)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743853)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743854)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743855)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	''' <summary>
	''' Requery requires an Integer nZeilen here, as on IKrankenhaus.
	''' </summary>
	<DispId(1610743856)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' IK is exposed both as a read-write BSTR property and as a ByRef argument of
	''' KrankenhausGruppeLesen and a ByVal argument of KrankenhausGruppeSchreiben. It takes two ids,
	''' so StringRef starts at 1610743859.
	''' </summary>
	<DispId(1610743857)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743861)>
	Property NoDestroy As Boolean
	
End Interface
