' Exposes configuration settings as read/write properties whose values live in a remote object
' rather than in this class: logging and versioning directories, a count of parallel jobs, several
' tick rates and restart times, and a responder time rule. Every accessor follows one pattern. It
' resolves the remote reference with Me.CheckRef(), calls a ClntOrbHelper routine chosen by the
' value type with an operation name of the form get_X or put_X, and passes a cached array of
' parameter names. No value is kept locally, so each read and each write is a separate remote
' call. Any PCSVBException raised by the helper is rethrown as a COMException so that COM callers
' receive an HRESULT.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports vbBrowse.ObjectBrowser.OpenOrb
Imports vbBrowse.ObjectBrowser
Imports vbBrowse

Partial Public NotInheritable Class Konfiguration
    Inherits IXRORIOObject
    Implements PriteRia.IKonfiguration
#Region " Interface Konfiguration "

	''' <summary>
	''' String setting read through fns_ and written through prc_vs; the getter assigns the helper's
	''' result to the property name, which becomes the return value when the Get block ends.
	''' </summary>
	Public Property LoggingVerzeichnis() As String
		Get
			' Static keeps this empty name array across calls, so it is built once rather than on
			' every read; an empty array means the get operation takes no parameters.
			Static s_aobjParams() As String = New String() {}

			Try
				LoggingVerzeichnis = ClntOrbHelper.fns_(Me.CheckRef(), "get_LoggingVerzeichnis", s_aobjParams)
			Catch ex As PCSVBException
				' The HRESULT is -2146828288 (&H800A0000) plus the helper's error number, so
				' number 5 yields &H800A0005, and the description is carried over unchanged.
				' Exceptions of other types are not caught here and pass through as they are.
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As String)
			' The single name "value" pairs with the one argument passed after it and names the
			' parameter of the put operation.
			Static s_aobjParams() As String = New String() {"value"}

			Try
				' Nothing is cached after the put, so a later Get makes a fresh remote call to
				' read the value back.
				ClntOrbHelper.prc_vs(Me.CheckRef(), "put_LoggingVerzeichnis", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	Public Property VersionierungsVerzeichnis() As String
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				VersionierungsVerzeichnis = ClntOrbHelper.fns_(Me.CheckRef(), "get_VersionierungsVerzeichnis", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vs(Me.CheckRef(), "put_VersionierungsVerzeichnis", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' Short-typed settings use fni_ and prc_vi instead of the string routines. The remote
	''' operation name spells the umlaut as ae, so the property name and the remote name differ, and
	''' renaming either side breaks the lookup.
	''' </summary>
	Public Property AnzahlParallelerAufträge() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				' With Option Strict Off, the helper's result is converted to Short implicitly. If
				' that result is a wider type and lies outside -32768 to 32767, the conversion
				' throws an OverflowException, which this Catch does not handle.
				AnzahlParallelerAufträge = ClntOrbHelper.fni_(Me.CheckRef(), "get_AnzahlParallelerAuftraege", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				' The Short value goes to prc_vi as given; no range check happens on this side.
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_AnzahlParallelerAuftraege", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' Here ß becomes ss in the remote operation names, so this property maps to
	''' TaktfrequenzProzessFortschritt.
	''' </summary>
	Public Property TaktfrequenzProzeßFortschritt() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				TaktfrequenzProzeßFortschritt = ClntOrbHelper.fni_(Me.CheckRef(), "get_TaktfrequenzProzessFortschritt", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_TaktfrequenzProzessFortschritt", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' ü maps to ue in the operation names, while ß still maps to ss.
	''' </summary>
	Public Property TaktfrequenzProzeßRückmeldung() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				TaktfrequenzProzeßRückmeldung = ClntOrbHelper.fni_(Me.CheckRef(), "get_TaktfrequenzProzessRueckmeldung", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_TaktfrequenzProzessRueckmeldung", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	Public Property TaktfrequenzProzeßPrüfung() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				TaktfrequenzProzeßPrüfung = ClntOrbHelper.fni_(Me.CheckRef(), "get_TaktfrequenzProzessPruefung", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_TaktfrequenzProzessPruefung", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' The restart-time settings repeat the same get/put pattern. Each has its own static name
	''' arrays because Static locals are scoped to their accessor.
	''' </summary>
	Public Property RestartzeitObjektserver() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				RestartzeitObjektserver = ClntOrbHelper.fni_(Me.CheckRef(), "get_RestartzeitObjektserver", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_RestartzeitObjektserver", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	Public Property RestartzeitKommunikationKH() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				RestartzeitKommunikationKH = ClntOrbHelper.fni_(Me.CheckRef(), "get_RestartzeitKommunikationKH", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_RestartzeitKommunikationKH", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	Public Property RestartzeitTerminplan() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				RestartzeitTerminplan = ClntOrbHelper.fni_(Me.CheckRef(), "get_RestartzeitTerminplan", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_RestartzeitTerminplan", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	Public Property RestartzeitKommunikationKK() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				RestartzeitKommunikationKK = ClntOrbHelper.fni_(Me.CheckRef(), "get_RestartzeitKommunikationKK", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_RestartzeitKommunikationKK", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' The capital Ü is written as Ue, so get_RestartzeitDFUe is the remote counterpart of this
	''' property.
	''' </summary>
	Public Property RestartzeitDFÜ() As Short
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				RestartzeitDFÜ = ClntOrbHelper.fni_(Me.CheckRef(), "get_RestartzeitDFUe", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Short)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vi(Me.CheckRef(), "put_RestartzeitDFUe", s_aobjParams, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' This is the only string setting besides the two directories; it goes through fns_ and prc_vs
	''' with the same error mapping.
	''' </summary>
	Public Property CoCoNetResponderZeitRegel() As String
		Get
			Static s_aobjParams() As String = New String() {}

			Try
				CoCoNetResponderZeitRegel = ClntOrbHelper.fns_(Me.CheckRef(), "get_CoCoNetResponderZeitRegel", s_aobjParams)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static s_aobjParams() As String = New String() {"value"}

			Try
				ClntOrbHelper.prc_vs(Me.CheckRef(), "put_CoCoNetResponderZeitRegel", s_aobjParams, value)
			Catch ex As PCSVBException
				' This uses the same conversion as every other accessor, so a failed put reaches
				' COM callers as &H800A0000 plus the helper's error number.
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property

#End Region

End Class
