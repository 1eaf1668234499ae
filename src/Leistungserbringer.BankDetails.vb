' Reads and writes string, Boolean and date properties of a Leistungserbringer, such as bank,
' contact and cancellation fields, without keeping any of their values in the object. Each access
' goes through ClntOrbHelper. A getter passes CheckRef(), an operation name of "get_" plus the
' property name, and an empty argument-name array to a typed fn helper. A setter passes the same
' reference, a "put_" name, a one-entry name array and the new value to a typed prc helper. A
' PCSVBException from any of these calls is rethrown as a COMException, so callers of every
' property deal with one error type.
Imports System.Runtime.InteropServices
Imports vbocr15


Partial Public NotInheritable Class Leistungserbringer
	Inherits IXRORIOObject
	Implements ILeistungserbringer
	#Region " Eigenschaften "

	''' <summary>
	''' The literal operation names in this accessor must match the get_/put_ naming shown here;
	''' renaming the property alone does not change what name is sent to the helper.
	''' </summary>
	Public Property AnsprechpartnerFax295 As String
		Get
			' A Static local in an instance member is created once per object, on first use, and
			' reused on later calls, so this array is not rebuilt on each read; it stays empty
			' because a getter sends no arguments.
			Static m_aryArgs() As String = { }
			Try
				' CheckRef() is evaluated before the helper runs, and nothing is cached here, so
				' each read goes through the helper again and can return a different value than
				' the previous read.
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax295", m_aryArgs)
			Catch exVb As PCSVBException
				' The helper's error number is added to a fixed base to form the HRESULT, for
				' example number 5 gives -2146828288 + 5 = -2146828283, and the description
				' becomes the message; exceptions of any other type are not caught and pass
				' through unchanged.
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			' The single name "value" lines up with the one value passed after the array in the
			' prc_vs call below.
			Static m_aryArgs() As String = { "value" }
			Try
				' The setter gets nothing back from the helper, so a failure is only visible as
				' the COMException thrown from the Catch block.
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax295", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property Bank As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_Bank", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_Bank", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property Konto As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_Konto", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_Konto", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property BLZ As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_BLZ", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_BLZ", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property IBAN As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_IBAN", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_IBAN", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property BIC As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_BIC", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_BIC", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' For this Boolean property the accessors use fnb_ and prc_vb rather than the string helpers;
	''' each property's helper pair is chosen to match its declared type.
	''' </summary>
	Public Property Gekuendigt As Boolean
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_Gekuendigt", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As Boolean)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vb(CheckRef(), "put_Gekuendigt", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' The getter declares DateTime and the setter parameter Date, which are the same type in
	''' Visual Basic, and both accessors go through the date helpers fnd_ and prc_vd.
	''' </summary>
	Public Property GekuendigtAb As DateTime
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fnd_(CheckRef(), "get_GekuendigtAb", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As Date)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vd(CheckRef(), "put_GekuendigtAb", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property AnsprechpartnerEmail As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerEmail", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerEmail", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' The numbered e-mail variants are independent properties, each sending its own get_/put_
	''' operation name. None of them reads or falls back to AnsprechpartnerEmail.
	''' </summary>
	Public Property AnsprechpartnerEmail105 As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerEmail105", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerEmail105", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	Public Property AnsprechpartnerEmail300 As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerEmail300", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerEmail300", m_aryArgs, value)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property
	''' <summary>
	''' Same string pattern as the other contact fields: reads use fns_, writes use prc_vs, and both
	''' use the same error translation.
	''' </summary>
	Public Property AnsprechpartnerEmail295 As String
		Get
			Static m_aryArgs() As String = { }
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerEmail295", m_aryArgs)
			Catch exVb As PCSVBException
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Get
		Set(value As String)
			Static m_aryArgs() As String = { "value" }
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerEmail295", m_aryArgs, value)
			Catch exVb As PCSVBException
				' A write that fails here leaves no local state to roll back, because the class
				' holds no copy of the value.
				Throw New COMException(exVb.p_description, -2146828288 + exVb.number)
			End Try
		End Set
	End Property

	#End Region 
End Class
