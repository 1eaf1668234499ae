Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

<
	ComVisible(True),
	ClassInterface(ClassInterfaceType.None),
	Guid("094646B7-B756-57D0-B2B9-CE4ADD136FCD"),
	ProgId("PriteRia.Meldung"),
	ComDefaultInterface(GetType(PriteRia.IMeldung))
>
Public NotInheritable Class Meldung
	Inherits IXRORIOObject
	Implements PriteRia.IMeldung
	Private Const sTypeId As String = "IDL:IXRORIO/Meldung:1.0"
	Private Const _sClassName = "Meldung"
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements PriteRia.IMeldung.Export
		Static vbParams As String() = { "isStruktur" }
		 Try
			Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", vbParams, isStruktur)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Function

	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements PriteRia.IMeldung.Import
		Static vbParams As String() = { "vVorgabe", "vDummy" }
		 Try
		ClntOrbHelper.prc_vvvv(CheckRef, "_Import", vbParams, vVorgabe, vDummy)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Sub

	Public Function ObjektLeseFelder() As Object Implements PriteRia.IMeldung.ObjektLeseFelder
		Static vbParams As String() = { }
		 Try
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Function

	Public Function ObjektSchreibFelder() As Object Implements PriteRia.IMeldung.ObjektSchreibFelder
		Static vbParams As String() = { }
		 Try
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Function

	Public Function ObjektIdentifikationsFelder() As Object Implements PriteRia.IMeldung.ObjektIdentifikationsFelder
		Static vbParams As String() = { }
		 Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Function

	Public Sub MeldungLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBetreff As Object = Nothing, Optional ByRef lBenutzer As Object = Nothing, Optional ByRef vMeldung As Object = Nothing, Optional ByRef dDatumErstellt As Object = Nothing, Optional ByRef dDatumGesehen As Object = Nothing, Optional ByRef dDatumGelöscht As Object = Nothing, Optional ByRef dDatumAntwort As Object = Nothing, Optional ByRef sObjektTyp As Object = Nothing, Optional ByRef sObjektInstanz As Object = Nothing, Optional ByRef sStatus As Object = Nothing, Optional ByRef dDatumEMail As Object = Nothing, Optional ByRef sEMail As Object = Nothing) Implements PriteRia.IMeldung.MeldungLesen
		Static vbParams As String() = { "nNummer", "sKennung", "sBetreff", "lBenutzer", "vMeldung", "dDatumErstellt", "dDatumGesehen", "dDatumGelöscht", "dDatumAntwort", "sObjektTyp", "sObjektInstanz", "sStatus", "dDatumEMail", "sEMail" }
		 Try
		ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "MeldungLesen", vbParams, nNummer, sKennung, sBetreff, lBenutzer, vMeldung, dDatumErstellt, dDatumGesehen, dDatumGelöscht, dDatumAntwort, sObjektTyp, sObjektInstanz, sStatus, dDatumEMail, sEMail)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Sub

	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements PriteRia.IMeldung.ModifikationsNachweisLesen
		Static vbParams As String() = { "sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert" }
		 Try
		ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", vbParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Sub

	Public Sub MeldungSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBetreff As Object = Nothing, Optional ByVal lBenutzer As Object = Nothing, Optional ByVal vMeldung As Object = Nothing, Optional ByVal dDatumErstellt As Object = Nothing, Optional ByVal dDatumGesehen As Object = Nothing, Optional ByVal dDatumGelöscht As Object = Nothing, Optional ByVal dDatumAntwort As Object = Nothing, Optional ByVal sObjektTyp As Object = Nothing, Optional ByVal sObjektInstanz As Object = Nothing, Optional ByVal sStatus As Object = Nothing, Optional ByVal dDatumEMail As Object = Nothing, Optional ByVal sEMail As Object = Nothing) Implements PriteRia.IMeldung.MeldungSchreiben
		Static vbParams As String() = { "sKennung", "sBetreff", "lBenutzer", "vMeldung", "dDatumErstellt", "dDatumGesehen", "dDatumGelöscht", "dDatumAntwort", "sObjektTyp", "sObjektInstanz", "sStatus", "dDatumEMail", "sEMail" }
		 Try
		ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "MeldungSchreiben", vbParams, sKennung, sBetreff, lBenutzer, vMeldung, dDatumErstellt, dDatumGesehen, dDatumGelöscht, dDatumAntwort, sObjektTyp, sObjektInstanz, sStatus, dDatumEMail, sEMail)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Sub


Public ReadOnly Property Nummer() As Integer Implements PriteRia.IMeldung.Nummer
	Get
		Static vbParams As String() = { }
		 Try
			Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property


Public ReadOnly Property ZeitHinzugefügt() As String Implements PriteRia.IMeldung.ZeitHinzugefügt
	Get
		Static vbParams As String() = { }
		 Try
			ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property


Public ReadOnly Property BenutzerHinzugefügt() As String Implements PriteRia.IMeldung.BenutzerHinzugefügt
	Get
		Static vbParams As String() = { }
		 Try
			BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property


Public ReadOnly Property ZeitModifiziert() As String Implements PriteRia.IMeldung.ZeitModifiziert
	Get
		Static vbParams As String() = { }
		 Try
			ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property


Public ReadOnly Property BenutzerModifiziert() As String Implements PriteRia.IMeldung.BenutzerModifiziert
	Get
		Static vbParams As String() = { }
		 Try
			BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property


Public Property Kennung() As String Implements PriteRia.IMeldung.Kennung
	Get
		Static vbParams As String() = { }
		 Try
			Kennung = ClntOrbHelper.fns_(CheckRef, "get_Kennung", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property Betreff() As String Implements PriteRia.IMeldung.Betreff
	Get
		Static vbParams As String() = { }
		 Try
			Betreff = ClntOrbHelper.fns_(CheckRef, "get_Betreff", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_Betreff", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property Benutzer() As Integer Implements PriteRia.IMeldung.Benutzer
	Get
		Static vbParams As String() = { }
		 Try
			Benutzer = ClntOrbHelper.fnl_(CheckRef, "get_Benutzer", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vl(CheckRef, "put_Benutzer", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property DatumErstellt() As Date Implements PriteRia.IMeldung.DatumErstellt
	Get
		Static vbParams As String() = { }
		 Try
			DatumErstellt = ClntOrbHelper.fnd_(CheckRef, "get_DatumErstellt", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vd(CheckRef, "put_DatumErstellt", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property DatumGesehen() As Date Implements PriteRia.IMeldung.DatumGesehen
	Get
		Static vbParams As String() = { }
		 Try
			DatumGesehen = ClntOrbHelper.fnd_(CheckRef, "get_DatumGesehen", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vd(CheckRef, "put_DatumGesehen", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property DatumGelöscht() As Date Implements PriteRia.IMeldung.DatumGelöscht
	Get
		Static vbParams As String() = { }
		 Try
			DatumGelöscht = ClntOrbHelper.fnd_(CheckRef, "get_DatumGeloescht", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vd(CheckRef, "put_DatumGeloescht", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property DatumAntwort() As Date Implements PriteRia.IMeldung.DatumAntwort
	Get
		Static vbParams As String() = { }
		 Try
			DatumAntwort = ClntOrbHelper.fnd_(CheckRef, "get_DatumAntwort", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vd(CheckRef, "put_DatumAntwort", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property ObjektTyp() As String Implements PriteRia.IMeldung.ObjektTyp
	Get
		Static vbParams As String() = { }
		 Try
			ObjektTyp = ClntOrbHelper.fns_(CheckRef, "get_ObjektTyp", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_ObjektTyp", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property ObjektInstanz() As String Implements PriteRia.IMeldung.ObjektInstanz
	Get
		Static vbParams As String() = { }
		 Try
			ObjektInstanz = ClntOrbHelper.fns_(CheckRef, "get_ObjektInstanz", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_ObjektInstanz", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property doMeldung() As Object Implements PriteRia.IMeldung.Meldung
	Get
		Static vbParams As String() = { }
		 Try
			doMeldung = ClntOrbHelper.fnv_(CheckRef, "get_doMeldung", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
		ClntOrbHelper.prc_vv(CheckRef, "put_doMeldung", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property Status() As String Implements PriteRia.IMeldung.Status
	Get
		Static vbParams As String() = { }
		 Try
			Status = ClntOrbHelper.fns_(CheckRef, "get_Status", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_Status", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property DatumEMail() As Date Implements PriteRia.IMeldung.DatumEMail
	Get
		Static vbParams As String() = { }
		 Try
			DatumEMail = ClntOrbHelper.fnd_(CheckRef, "get_DatumEMail", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vd(CheckRef, "put_DatumEMail", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public Property EMail() As String Implements PriteRia.IMeldung.EMail
	Get
		Static vbParams As String() = { }
		 Try
			EMail = ClntOrbHelper.fns_(CheckRef, "get_EMail", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vs(CheckRef, "put_EMail", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Default Public Property Feld(ByVal sFeldName As String) As Object Implements PriteRia.IMeldung.Feld
	Get
		Static vbParams As String() = { "sFeldName" }
		 Try
			Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", vbParams, sFeldName)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "sFeldName", "value" }
		 Try
		ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", vbParams, sFeldName, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property


Public ReadOnly Property ObjektKennung() As Object Implements PriteRia.IMeldung.ObjektKennung
	Get
		Static vbParams As String() = { }
		 Try
			ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property ObjektEintrag() As String Implements PriteRia.IMeldung.ObjektEintrag
	Get
		Static vbParams As String() = { }
		 Try
			ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property ObjektKriterien() As Object Implements PriteRia.IMeldung.ObjektKriterien
	Get
		Static vbParams As String() = { }
		 Try
			ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements PriteRia.IMeldung.RecordSetAusgabe
	Static vbParams As String() = { "sFelder" }
	 Try
		RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", vbParams, sFelder)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Sub OpenObject(ByVal sSessionId As String) Implements PriteRia.IMeldung.OpenObject
	Static vbParams As String() = { "sSessionId" }
	 Try
	ClntOrbHelper.prc_vs(CheckRef, "OpenObject", vbParams, sSessionId)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub CloseObject() Implements PriteRia.IMeldung.CloseObject
	Static vbParams As String() = { }
	 Try
	ClntOrbHelper.prc_(CheckRef, "CloseObject", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements PriteRia.IMeldung.OpenRecordSet
	Static vbParams As String() = { "sWhere", "sSortedBy", "bNoReadFirst" }
	 Try
	ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", vbParams, sWhere, sSortedBy, bNoReadFirst)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub CloseRecordSet() Implements PriteRia.IMeldung.CloseRecordSet
	Static vbParams As String() = { }
	 Try
	ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Function ObjektLeseFelderAnzahl() As Integer Implements PriteRia.IMeldung.ObjektLeseFelderAnzahl
	Static vbParams As String() = { }
	 Try
		ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Function ObjektSchreibFelderAnzahl() As Integer Implements PriteRia.IMeldung.ObjektSchreibFelderAnzahl
	Static vbParams As String() = { }
	 Try
		ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Property RecordSet(ByVal sFelder As Object) As Object Implements PriteRia.IMeldung.RecordSet
	Get
		Static vbParams As String() = { "sFelder" }
		 Try
			RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", vbParams, sFelder)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "sFelder", "value" }
		 Try
		ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", vbParams, sFelder, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property

Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements PriteRia.IMeldung.Objekt
	Static vbParams As String() = { "sFelder" }
	 Try
		Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", vbParams, sFelder)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public ReadOnly Property Liste() As Object Implements PriteRia.IMeldung.Liste
	Get
		Static vbParams As String() = { }
		 Try
			Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements PriteRia.IMeldung.FeldLesen
	Static vbParams As String() = { "Feld", "Where" }
	 Try
		FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", vbParams, Feld, Where)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.IMeldung.FelderLesen
	Static vbParams As String() = { "Felder", "Where" }
	 Try
		FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", vbParams, Felder, Where)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.IMeldung.RecordSetLesen
	Static vbParams As String() = { "Felder", "Where" }
	 Try
		RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", vbParams, Felder, Where)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Property AbsolutePosition() As Integer Implements PriteRia.IMeldung.AbsolutePosition
	Get
		Static vbParams As String() = { }
		 Try
			AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property

Public ReadOnly Property BOF() As Boolean Implements PriteRia.IMeldung.BOF
	Get
		Static vbParams As String() = { }
		 Try
			BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property Count() As Integer Implements PriteRia.IMeldung.Count
	Get
		Static vbParams As String() = { }
		 Try
			Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property EOF() As Boolean Implements PriteRia.IMeldung.EOF
	Get
		Static vbParams As String() = { }
		 Try
			EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property LockEdits() As Boolean Implements PriteRia.IMeldung.LockEdits
	Get
		Static vbParams As String() = { }
		 Try
			LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameEnvironment() As String Implements PriteRia.IMeldung.NameEnvironment
	Get
		Static vbParams As String() = { }
		 Try
			NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameConnection() As String Implements PriteRia.IMeldung.NameConnection
	Get
		Static vbParams As String() = { }
		 Try
			NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameRecordSet() As String Implements PriteRia.IMeldung.NameRecordSet
	Get
		Static vbParams As String() = { }
		 Try
			NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public Property PercentPosition() As single Implements PriteRia.IMeldung.PercentPosition
	Get
		Static vbParams As String() = { }
		 Try
			PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
	Set
		Static vbParams As String() = { "value" }
		 Try
			ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", vbParams, value)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Set
End Property

Public ReadOnly Property Restartable() As Boolean Implements PriteRia.IMeldung.Restartable
	Get
		Static vbParams As String() = { }
		 Try
			Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property RowCount() As Integer Implements PriteRia.IMeldung.RowCount
	Get
		Static vbParams As String() = { }
		 Try
			RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public ReadOnly Property Updatable() As Integer Implements PriteRia.IMeldung.Updatable
	Get
		Static vbParams As String() = { }
		 Try
			Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", vbParams)
		Catch vbException As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
		End Try
	End Get
End Property

Public Function NummerZiehen() As Integer Implements PriteRia.IMeldung.NummerZiehen
	Static vbParams As String() = { }
	 Try
		NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Function

Public Sub Edit() Implements PriteRia.IMeldung.Edit
	Static vbParams As String() = { }
	 Try
	ClntOrbHelper.prc_(CheckRef, "Edit", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements PriteRia.IMeldung.AddNew
	Static vbParams As String() = { "nNummer" }
	 Try
	ClntOrbHelper.prc_vv(CheckRef, "AddNew", vbParams, nNummer)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub Update() Implements PriteRia.IMeldung.Update
	Static vbParams As String() = { }
	 Try
	ClntOrbHelper.prc_(CheckRef, "Update", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub Delete() Implements PriteRia.IMeldung.Delete
	Static vbParams As String() = { }
	 Try
	ClntOrbHelper.prc_(CheckRef, "Delete", vbParams)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.IMeldung.Move
	Static vbParams As String() = { "nZeilen", "KennungLesen" }
	 Try
	ClntOrbHelper.prc_vlvv(CheckRef, "Move", vbParams, nZeilen, KennungLesen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.IMeldung.MoveFirst
	Static vbParams As String() = { "KennungLesen" }
	 Try
	ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", vbParams, KennungLesen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.IMeldung.MoveLast
	Static vbParams As String() = { "KennungLesen" }
	 Try
	ClntOrbHelper.prc_vv(CheckRef, "MoveLast", vbParams, KennungLesen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.IMeldung.MoveNext
	Static vbParams As String() = { "KennungLesen" }
	 Try
	ClntOrbHelper.prc_vv(CheckRef, "MoveNext", vbParams, KennungLesen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.IMeldung.MovePrevious
	Static vbParams As String() = { "KennungLesen" }
	 Try
	ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", vbParams, KennungLesen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

Public Sub Requery(ByVal nZeilen As Integer) Implements PriteRia.IMeldung.Requery
	Static vbParams As String() = { "nZeilen" }
	 Try
	ClntOrbHelper.prc_vl(CheckRef, "Requery", vbParams, nZeilen)
	Catch vbException As PCSVBException
		Throw New System.Runtime.InteropServices.COMException(vbException.p_description, &H800A0000 + vbException.number)
	End Try
End Sub

  Public Overrides Property StringRef As String Implements PriteRia.IMeldung.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(value As String)
      MyBase.StringRef = value
    End Set
  End Property

  Public Overrides Property NoDestroy As Boolean Implements PriteRia.IMeldung.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

	<Serializable(),ComVisible(False)> _
    Public Structure Record
        Public nNummer as Integer                            
        Public sKennung as String                            
        Public sBetreff as String                            
        Public lBenutzer as Integer                          
        Public vMeldung as Object                            
        Public dDatumErstellt as Date                        
        Public dDatumGesehen as Date                         
        Public dDatumGelöscht as Date                        
        Public dDatumAntwort as Date                         
        Public sObjektTyp as String                          
        Public sObjektInstanz as String                      
        Public sStatus as String                             
        Public dDatumEMail as Date                           
        Public sEMail as String                              
    End Structure

    <ComVisible(False)> _
  Public  Function RecordLesen() As Record
        Dim o(13) as Object

        MeldungLesen( _
        o(0), _
        o(1), _
        o(2), _
        o(3), _
        o(4), _
        o(5), _
        o(6), _
        o(7), _
        o(8), _
        o(9), _
        o(10), _
        o(11), _
        o(12), _
        o(13))

        Return New Record With { _
        .nNummer = Convert.ToInt32(o(0)), _
        .sKennung = Convert.ToString(o(1)), _
        .sBetreff = Convert.ToString(o(2)), _
        .lBenutzer = Convert.ToInt32(o(3)), _
        .vMeldung = o(4), _
        .dDatumErstellt = Convert.ToDateTime(o(5)), _
        .dDatumGesehen = Convert.ToDateTime(o(6)), _
        .dDatumGelöscht = Convert.ToDateTime(o(7)), _
        .dDatumAntwort = Convert.ToDateTime(o(8)), _
        .sObjektTyp = Convert.ToString(o(9)), _
        .sObjektInstanz = Convert.ToString(o(10)), _
        .sStatus = Convert.ToString(o(11)), _
        .dDatumEMail = Convert.ToDateTime(o(12)), _
        .sEMail = Convert.ToString(o(13))}
    End Function

    <ComVisible(False)> _
  Public  Sub RecordSchreiben(r as Record)
        MeldungSchreiben( _
        r.sKennung, _
        r.sBetreff, _
        r.lBenutzer, _
        r.vMeldung, _
        r.dDatumErstellt, _
        r.dDatumGesehen, _
        r.dDatumGelöscht, _
        r.dDatumAntwort, _
        r.sObjektTyp, _
        r.sObjektInstanz, _
        r.sStatus, _
        r.dDatumEMail, _
        r.sEMail)
    End Sub
End Class
