' Works as a client-side proxy for a remote Leistungserbringer object: it holds no data of its own
' apart from the per-member arrays of argument names. Every method and property forwards its
' arguments to a ClntOrbHelper routine, together with CheckRef, the remote operation name as a
' string and a Static array that names each argument in the order it is passed. Any PCSVBException
' raised by a forward is rethrown as a COMException, so COM callers see a normal HRESULT failure.
' The Imports line supplies COMException.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Leistungserbringer
	Inherits IXRORIOObject
	Implements ILeistungserbringer


	' class constructor
	' ------------------
	Public Sub New()
		' Only the base constructor runs, and no remote call happens until one of the members
		' below is used.
		MyBase.New()

	End Sub


	''' <summary>
	''' Returns sTypeId unchanged, with no remote call.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	''' <summary>
	''' Like getId, this is answered locally from a field rather than through ClntOrbHelper.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property


#Region "Public Members"

#Region "Methods"

	'  Method: Export
	' ====================
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' A Static local is initialised once per instance and then reused on later calls. The
		' names must stay in the same order as the values passed after them, because the two lists
		' are handed over side by side.
		Static sArgNames() As String = {"isStruktur"}
		Try
			' An omitted isStruktur arrives as Nothing but is still forwarded under its name, so
			' the receiving side sees one argument in every case.
			Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sArgNames, isStruktur)
		Catch e As PCSVBException
			' -2146828288 is hex 800A0000, the HRESULT base used for Visual Basic error numbers. A
			' PCSVBException with number 5 therefore surfaces as HRESULT -2146828283. Every catch
			' block in this class uses the same mapping, so callers can recover e.number by
			' subtracting the base.
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Function

	'  Method: Import
	' ====================
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		Static sArgNames() As String = {"vVorgabe", "vDummy"}
		Try
			' The remote operation name is "_Import", with a leading underscore, unlike the other
			' methods, which pass their own name. Renaming the method must not change this string.
			Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sArgNames, vVorgabe, vDummy)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub

	'  Method: ObjektLeseFelder
	' ====================
	Public Function ObjektLeseFelder() As Object
		Static sArgNames() As String = {}
		Try
			' Takes no arguments, so an empty name array is passed. The result is returned as
			' Object exactly as the helper delivers it.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Function

	'  Method: ObjektSchreibFelder
	' ====================
	Public Function ObjektSchreibFelder() As Object
		Static sArgNames() As String = {}
		Try
			' Same forwarding pattern as ObjektLeseFelder, aimed at the remote
			' "ObjektSchreibFelder" operation.
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Function

	'  Method: ObjektIdentifikationsFelder
	' ====================
	Public Function ObjektIdentifikationsFelder() As Object
		Static sArgNames() As String = {}
		Try
			' Same forwarding pattern again, aimed at the remote "ObjektIdentifikationsFelder"
			' operation.
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Function

	'  Method: LeistungserbringerLesen
	' ====================
	Public Sub LeistungserbringerLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef vAnsprechpartner As Object = Nothing, Optional ByRef lKrankenhausNr As Object = Nothing, Optional ByRef vNachrichtenFilter As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef sAbrechnungsCode105 As Object = Nothing, Optional ByRef sTarifKennzeichen105 As Object = Nothing, Optional ByRef sRechnungsArt105 As Object = Nothing, Optional ByRef vZertifikat As Object = Nothing, Optional ByRef vBindungen As Object = Nothing, Optional ByRef vVerschlüsselung As Object = Nothing, Optional ByRef vLEAbrSchlüssel As Object = Nothing, Optional ByRef dMonatErsteAbrechnung As Object = Nothing, Optional ByRef bIsVerdichtung302 As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben105 As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben300 As Object = Nothing, Optional ByRef sUmsatzsteuernummer As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit As Object = Nothing, Optional ByRef vSkontoTabelle As Object = Nothing, Optional ByRef sUmsatzsteuernummer105 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit105 As Object = Nothing, Optional ByRef vSkontoTabelle105 As Object = Nothing, Optional ByRef sUmsatzsteuernummer300 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit300 As Object = Nothing, Optional ByRef vSkontoTabelle300 As Object = Nothing, Optional ByRef sBundesland As Object = Nothing, Optional ByRef sKVBezirk As Object = Nothing, Optional ByRef sAbrechnungsCode300 As Object = Nothing, Optional ByRef sTarifKennzeichen300 As Object = Nothing, Optional ByRef sRechnungsArt300 As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef vAnsprechpartner105 As Object = Nothing, Optional ByRef vAnsprechpartner300 As Object = Nothing, Optional ByRef vAnsprechpartner295 As Object = Nothing, Optional ByRef vSoftware As Object = Nothing, Optional ByRef sVertragsbereich295 As Object = Nothing, Optional ByRef vBank As Object = Nothing, Optional ByRef Gekuendigt As Object = Nothing, Optional ByRef GekuendigtAb As Object = Nothing)
		' The array lists the parameter names in declaration order. Adding, removing or reordering
		' a parameter means editing this array, the helper call and the helper's choice in the
		' same way, or values would be paired with the wrong names.
		Static sArgNames() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "vAnsprechpartner", "lKrankenhausNr", "vNachrichtenFilter", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sAbrechnungsCode105", "sTarifKennzeichen105", "sRechnungsArt105", "vZertifikat", "vBindungen", "vVerschlüsselung", "vLEAbrSchlüssel", "dMonatErsteAbrechnung", "bIsVerdichtung302", "bAbrechnungsCodeÜberschreiben", "bAbrechnungsCodeÜberschreiben105", "bAbrechnungsCodeÜberschreiben300", "sUmsatzsteuernummer", "bUmsatzsteuerBefreit", "vSkontoTabelle", "sUmsatzsteuernummer105", "bUmsatzsteuerBefreit105", "vSkontoTabelle105", "sUmsatzsteuernummer300", "bUmsatzsteuerBefreit300", "vSkontoTabelle300", "sBundesland", "sKVBezirk", "sAbrechnungsCode300", "sTarifKennzeichen300", "sRechnungsArt300", "HinweisText", "vAnsprechpartner105", "vAnsprechpartner300", "vAnsprechpartner295", "vSoftware", "sVertragsbereich295", "vBank", "Gekuendigt", "GekuendigtAb"}
		Try
			' All arguments are ByRef, which lets the helper's assignments reach the caller's
			' variables. A caller can therefore pass only the fields it wants and receive them
			' filled in, while omitted ones stay local Nothing values.
			Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "LeistungserbringerLesen", sArgNames, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, vAnsprechpartner, lKrankenhausNr, vNachrichtenFilter, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sAbrechnungsCode105, sTarifKennzeichen105, sRechnungsArt105, vZertifikat, vBindungen, vVerschlüsselung, vLEAbrSchlüssel, dMonatErsteAbrechnung, bIsVerdichtung302, bAbrechnungsCodeÜberschreiben, bAbrechnungsCodeÜberschreiben105, bAbrechnungsCodeÜberschreiben300, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle, sUmsatzsteuernummer105, bUmsatzsteuerBefreit105, vSkontoTabelle105, sUmsatzsteuernummer300, bUmsatzsteuerBefreit300, vSkontoTabelle300, sBundesland, sKVBezirk, sAbrechnungsCode300, sTarifKennzeichen300, sRechnungsArt300, HinweisText, vAnsprechpartner105, vAnsprechpartner300, vAnsprechpartner295, vSoftware, sVertragsbereich295, vBank, Gekuendigt, GekuendigtAb)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub

	'  Method: ModifikationsNachweisLesen
	' ====================
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
		' Four names, one for each ByRef field of the modification record, in parameter order.
		Static sArgNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		Try
			' Passed by reference like LeistungserbringerLesen, so the caller's variables can
			' receive the add and modify timestamps and users in one remote round trip.
			Call ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", sArgNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub

	'  Method: LeistungserbringerSchreiben
	' ====================
	Public Sub LeistungserbringerSchreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing, Optional ByVal vAnsprechpartner As Object = Nothing, Optional ByVal lKrankenhausNr As Object = Nothing, Optional ByVal vNachrichtenFilter As Object = Nothing, Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing, Optional ByVal sAbrechnungsCode105 As Object = Nothing, Optional ByVal sTarifKennzeichen105 As Object = Nothing, Optional ByVal sRechnungsArt105 As Object = Nothing, Optional ByVal vVerschlüsselung As Object = Nothing, Optional ByVal vLEAbrSchlüssel As Object = Nothing, Optional ByVal dMonatErsteAbrechnung As Object = Nothing, Optional ByVal bIsVerdichtung302 As Object = Nothing, Optional ByVal bAbrechnungsCodeÜberschreiben As Object = Nothing, Optional ByVal bAbrechnungsCodeÜberschreiben105 As Object = Nothing, Optional ByVal bAbrechnungsCodeÜberschreiben300 As Object = Nothing, Optional ByVal sUmsatzsteuernummer As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit As Object = Nothing, Optional ByVal vSkontoTabelle As Object = Nothing, Optional ByVal sUmsatzsteuernummer105 As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit105 As Object = Nothing, Optional ByVal vSkontoTabelle105 As Object = Nothing, Optional ByVal sUmsatzsteuernummer300 As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit300 As Object = Nothing, Optional ByVal vSkontoTabelle300 As Object = Nothing, Optional ByVal sBundesland As Object = Nothing, Optional ByVal sKVBezirk As Object = Nothing, Optional ByVal sAbrechnungsCode300 As Object = Nothing, Optional ByVal sTarifKennzeichen300 As Object = Nothing, Optional ByVal sRechnungsArt300 As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal vAnsprechpartner105 As Object = Nothing, Optional ByVal vAnsprechpartner300 As Object = Nothing, Optional ByVal vAnsprechpartner295 As Object = Nothing, Optional ByVal vSoftware As Object = Nothing, Optional ByVal sVertragsbereich295 As Object = Nothing, Optional ByVal vBank As Object = Nothing, Optional ByVal Gekuendigt As Object = Nothing, Optional ByVal GekuendigtAb As Object = Nothing)
		' This list matches LeistungserbringerLesen except that nNummer, vZertifikat and
		' vBindungen are absent, so those values can be read through this class but not written.
		Static sArgNames() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "vAnsprechpartner", "lKrankenhausNr", "vNachrichtenFilter", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sAbrechnungsCode105", "sTarifKennzeichen105", "sRechnungsArt105", "vVerschlüsselung", "vLEAbrSchlüssel", "dMonatErsteAbrechnung", "bIsVerdichtung302", "bAbrechnungsCodeÜberschreiben", "bAbrechnungsCodeÜberschreiben105", "bAbrechnungsCodeÜberschreiben300", "sUmsatzsteuernummer", "bUmsatzsteuerBefreit", "vSkontoTabelle", "sUmsatzsteuernummer105", "bUmsatzsteuerBefreit105", "vSkontoTabelle105", "sUmsatzsteuernummer300", "bUmsatzsteuerBefreit300", "vSkontoTabelle300", "sBundesland", "sKVBezirk", "sAbrechnungsCode300", "sTarifKennzeichen300", "sRechnungsArt300", "HinweisText", "vAnsprechpartner105", "vAnsprechpartner300", "vAnsprechpartner295", "vSoftware", "sVertragsbereich295", "vBank", "Gekuendigt", "GekuendigtAb"}
		Try
			' Arguments are ByVal here, so nothing flows back to the caller. Omitted parameters
			' are still sent as Nothing under their names, leaving the receiving side to tell them
			' apart from real values.
			Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "LeistungserbringerSchreiben", sArgNames, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, vAnsprechpartner, lKrankenhausNr, vNachrichtenFilter, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sAbrechnungsCode105, sTarifKennzeichen105, sRechnungsArt105, vVerschlüsselung, vLEAbrSchlüssel, dMonatErsteAbrechnung, bIsVerdichtung302, bAbrechnungsCodeÜberschreiben, bAbrechnungsCodeÜberschreiben105, bAbrechnungsCodeÜberschreiben300, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle, sUmsatzsteuernummer105, bUmsatzsteuerBefreit105, vSkontoTabelle105, sUmsatzsteuernummer300, bUmsatzsteuerBefreit300, vSkontoTabelle300, sBundesland, sKVBezirk, sAbrechnungsCode300, sTarifKennzeichen300, sRechnungsArt300, HinweisText, vAnsprechpartner105, vAnsprechpartner300, vAnsprechpartner295, vSoftware, sVertragsbereich295, vBank, Gekuendigt, GekuendigtAb)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub
#End Region

#Region "Properties"

	'  Property: Nummer
	' ====================
	Public ReadOnly Property Nummer() As Integer
		Get
			' Even a parameterless getter keeps an empty Static array, because the helper expects
			' a name array on every call.
			Static sArgNames() As String = {}
			Try
				' The remote name uses the "get_" prefix plus the property name. The helper's
				' result is assigned directly to an Integer property.
				Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
	End Property

	'  Property: ZeitHinzugefügt
	' ====================
	Public ReadOnly Property ZeitHinzugefügt() As String
		Get
			Static sArgNames() As String = {}
			Try
				' The remote name spells the umlaut as "ue" ("get_ZeitHinzugefuegt"), while the
				' Visual Basic property keeps "ü". The string must stay in this spelling even if
				' the property is renamed.
				ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
	End Property

	'  Property: BenutzerHinzugefügt
	' ====================
	Public ReadOnly Property BenutzerHinzugefügt() As String
		Get
			Static sArgNames() As String = {}
			Try
				' Same "ue" spelling rule as ZeitHinzugefügt: the string
				' "get_BenutzerHinzugefuegt" is what is sent, not the property's own name.
				BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
	End Property

	'  Property: ZeitModifiziert
	' ====================
	Public ReadOnly Property ZeitModifiziert() As String
		Get
			Static sArgNames() As String = {}
			Try
				' There is no matching getter here for BenutzerModifiziert. That value is
				' reachable only through ModifikationsNachweisLesen.
				ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
	End Property
#End Region

#End Region

End Class
