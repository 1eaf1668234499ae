' Forwards each session operation to a remote object through ClntOrbHelper: sign-in and sign-out,
' password and tenant-data changes, transaction control, server shutdown or restart, permission
' checks and read-only session facts. Each member passes the target from CheckRef(), the remote
' method name and a static array of parameter names, then the argument values in the same order.
' Every call catches PCSVBException and rethrows it as a COMException whose HRESULT is &H800A0000
' plus the exception number. For example, number 13 becomes &H800A000D.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
	Inherits PCSObject
	Implements ISession

	''' <summary>
	''' Returns the remote sign-in result unchanged. dLetztesLogin is optional and defaults to
	''' Nothing when the caller omits it.
	''' </summary>
	Public Function SessionAnmelden(ByVal sKennung As String, ByVal sKennwort As String, ByVal sSessionId As String, Optional ByRef dLetztesLogin As Object = Nothing) As Boolean

		' A Static local is built on the first call and reused afterwards. Its names must stay in
		' the same order as the arguments passed on the next call, or the remote side pairs names
		' with the wrong values.
		Static paramNamen() As String = {"sKennung", "sKennwort", "sSessionId", "dLetztesLogin"}

		Try
			Return ClntOrbHelper.fnb_vsvsvsrv(CheckRef(), "SessionAnmelden", paramNamen, sKennung, sKennwort, sSessionId, dLetztesLogin)
		Catch ex As PCSVBException
			' This conversion appears in every member, so callers never see PCSVBException. Only
			' PCSVBException is translated; any other exception passes through unchanged.
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	Public Sub SessionAbmelden()

		' An empty name array still has to be passed for calls that take no parameters.
		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "SessionAbmelden", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub SessionPasswordÄndern(ByVal sPassAlt As String, ByVal sPassNeu As String)

		Static paramNamen() As String = {"sPassAlt", "sPassNeu"}

		Try
			' The remote name is spelled "Aendern" in ASCII while the local method uses "Ändern".
			' The string must match the remote name, not the local one.
			ClntOrbHelper.prc_vsvs(CheckRef(), "SessionPasswordAendern", paramNamen, sPassAlt, sPassNeu)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub MandantenDatenÄndern(ByVal IK As String, ByVal Name As String, ByVal Straße As String, ByVal PLZ As String, ByVal Ort As String, ByVal EMail As String, ByVal AnsprechpartnerRuf As String, ByVal Hinweis As String, ByVal AnsprechpartnerName As String, ByVal AnsprechpartnerVorname As String, ByVal AnsprechpartnerTelefon As String, ByVal AnsprechpartnerFax As String, ByVal AnsprechpartnerVertreter As String, ByVal GesetzesVorlage As Integer, ByVal AbrechnungsCode As String, ByVal Tarifkennzeichen As String, ByVal Rechnungsart As String, ByVal Bundesland As String, ByVal KVBezirk As String, ByVal Passwort As String)

		' This list holds 20 names, one for each parameter and in declaration order, including the
		' spelling "Straße". Adding, removing or reordering a parameter requires the same change
		' here and in the helper call below.
		Static paramNamen() As String = {"IK", "Name", "Straße", "PLZ", "Ort", "EMail", "AnsprechpartnerRuf", "Hinweis", "AnsprechpartnerName", "AnsprechpartnerVorname", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "GesetzesVorlage", "AbrechnungsCode", "Tarifkennzeichen", "Rechnungsart", "Bundesland", "KVBezirk", "Passwort"}

		Try
			' GesetzesVorlage, the 14th argument, is the only Integer; the other 19 are strings.
			' The helper's argument order must keep it in that position.
			ClntOrbHelper.prc_vsvsvsvsvsvsvsvsvsvsvsvsvsvlvsvsvsvsvsvs(CheckRef(), "MandantenDatenAendern", paramNamen, IK, Name, Straße, PLZ, Ort, EMail, AnsprechpartnerRuf, Hinweis, AnsprechpartnerName, AnsprechpartnerVorname, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, GesetzesVorlage, AbrechnungsCode, Tarifkennzeichen, Rechnungsart, Bundesland, KVBezirk, Passwort)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Function SessionAktuell() As Boolean

		Static paramNamen() As String = {}

		Try
			Return ClntOrbHelper.fnb_(CheckRef(), "SessionAktuell", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Inside Session, an unqualified CreateObject call binds to this member rather than to the
	''' Visual Basic runtime function of the same name. The class name in Klasse goes to the remote
	''' side, and the returned object is passed back as is.
	''' </summary>
	Public Function CreateObject(ByVal Klasse As String) As Object

		Static paramNamen() As String = {"Klasse"}

		Try
			Return ClntOrbHelper.fno_vs(CheckRef(), "CreateObject", paramNamen, Klasse)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' No transaction state is kept locally. Pairing BeginTrans with CommitTrans or RollbackTrans
	''' is left to the caller and the remote side.
	''' </summary>
	Public Sub BeginTrans()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "BeginTrans", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub CommitTrans()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "CommitTrans", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub RollbackTrans()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "RollbackTrans", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' The request is sent without any local confirmation or check. The same holds for
	''' ServerRestarten and ServerWindowsRestarten.
	''' </summary>
	Public Sub ServerBeenden()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "ServerBeenden", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub ServerRestarten()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "ServerRestarten", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	Public Sub ServerWindowsRestarten()

		Static paramNamen() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef(), "ServerWindowsRestarten", paramNamen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Both arguments are Object and default to Nothing. They are forwarded untouched, so omitted
	''' values reach the remote side as Nothing.
	''' </summary>
	Public Function BerechtigungPrüfen(Optional ByVal nMandant As Object = Nothing, Optional ByVal nFunktion As Object = Nothing) As Boolean

		Static paramNamen() As String = {"nMandant", "nFunktion"}

		Try
			' The remote name uses "ue" in place of "ü", the same as the other umlaut members.
			Return ClntOrbHelper.fnb_vvvv(CheckRef(), "BerechtigungPruefen", paramNamen, nMandant, nFunktion)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	Public ReadOnly Property BenutzerKennung() As String
		Get

			Static paramNamen() As String = {}

			Try
				' Property reads call the remote getter under a "get_" prefix. Each read makes a
				' new remote call, so repeated reads are not cached.
				Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerKennung", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BenutzerNummer() As Integer
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fnl_(CheckRef(), "get_BenutzerNummer", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BenutzerDrucker() As String
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerDrucker", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BerechtigungAlleVorsysteme() As Boolean
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_BerechtigungAlleVorsysteme", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' The value comes back as Object; its shape is set entirely by the remote side.
	''' </summary>
	Public ReadOnly Property BerechtigteVorsysteme() As Object
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fnv_(CheckRef(), "get_BerechtigteVorsysteme", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property SessionNummer() As Short
		Get

			Static paramNamen() As String = {}

			Try
				' The property is declared Short, while BenutzerNummer above is Integer. Each
				' getter calls a different helper, and the value is returned as the declared type.
				Return ClntOrbHelper.fni_(CheckRef(), "get_SessionNummer", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property SessionId() As String
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_SessionId", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property SperrKennzeichen() As Boolean
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_SperrKennzeichen", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BerechtigungBenutzerAnzeigen() As Boolean
		Get

			Static paramNamen() As String = {}

			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_BerechtigungBenutzerAnzeigen", paramNamen)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

End Class
