' Exposes a hospital contact's first and last contact times and its contact-person fields as
' COM-visible properties whose values are kept on a remote object, not in this class. Each
' accessor passes Me.CheckRef(), an operation name made of "get_" or "put_" plus the field name,
' and a static array of parameter names to a ClntOrbHelper routine. Date fields go through fnd_
' and prc_vd, and string fields go through fns_ and prc_vs. A PCSVBException is rethrown as a
' COMException carrying an HRESULT in the &H800A0000 range. Nothing is cached, so every read and
' write makes its own remote call.
Imports System.Runtime.InteropServices


Partial Public NotInheritable Class KrankenhausKontakt
	Inherits PCSObject
	Implements IKrankenhausKontakt
	
	''' <summary>
	''' Every read goes to the remote object, so two reads in a row can differ if the object changes
	''' between them.
	''' </summary>
	Public Property ZeitpunktErsterKontakt As Date Implements IKrankenhausKontakt.ZeitpunktErsterKontakt
		Get
			' A Static local is built once and then shared by every call and every instance. It
			' stays empty because the getter sends no named arguments.
			Static c_strProps() As String = {}
			Try
				' The Date getters use fnd_ and the string getters use fns_. The remote operation
				' name has to match the server's spelling exactly.
				Return ClntOrbHelper.fnd_(Me.CheckRef(), "get_ZeitpunktErsterKontakt", c_strProps)
			Catch s As PCSVBException
				' The HRESULT is &H800A0000 plus the error number, so number 5 gives &H800A0005.
				' COM clients can then read the number back from the low word.
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As Date)
			' The single name "value" labels the one argument that prc_vd sends with the
			' operation.
			Static c_strProps() As String = {"value"}
			Try
				' The write goes straight through with no local check, so any rule on valid dates
				' is enforced on the remote side.
				Call ClntOrbHelper.prc_vd(Me.CheckRef(), "put_ZeitpunktErsterKontakt", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' This works the same way as the first-contact time. The code does not enforce any order
	''' between the two dates.
	''' </summary>
	Public Property ZeitpunktLetzterKontakt As Date Implements IKrankenhausKontakt.ZeitpunktLetzterKontakt
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fnd_(Me.CheckRef(), "get_ZeitpunktLetzterKontakt", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As Date)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vd(Me.CheckRef(), "put_ZeitpunktLetzterKontakt", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' String fields use the same get_/put_ pattern, only with the string helpers.
	''' </summary>
	Public Property AnsprechpartnerAnrede As String Implements IKrankenhausKontakt.AnsprechpartnerAnrede
		Get
			Static c_strProps() As String = {}
			Try
				' fns_ returns the remote string directly. Whether that can be Nothing depends on
				' the helper.
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerAnrede", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				' prc_vs is the string counterpart of prc_vd and sends the same "value" parameter
				' name.
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerAnrede", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	Public Property AnsprechpartnerVorname As String Implements IKrankenhausKontakt.AnsprechpartnerVorname
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerVorname", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerVorname", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' This is a separate remote field from AnsprechpartnerVorname, with its own get_ and put_
	''' operations.
	''' </summary>
	Public Property AnsprechpartnerVorname2 As String Implements IKrankenhausKontakt.AnsprechpartnerVorname2
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerVorname2", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerVorname2", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' The surname follows the same forwarding and error translation as the other name fields.
	''' </summary>
	Public Property AnsprechpartnerNachname As String Implements IKrankenhausKontakt.AnsprechpartnerNachname
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerNachname", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerNachname", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' This works like the other string fields. The position text is stored and returned without
	''' any processing here.
	''' </summary>
	Public Property AnsprechpartnerPosition As String Implements IKrankenhausKontakt.AnsprechpartnerPosition
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerPosition", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerPosition", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	''' <summary>
	''' The fax number is handled as a plain string, so no format check happens in this class.
	''' </summary>
	Public Property AnsprechpartnerFax As String Implements IKrankenhausKontakt.AnsprechpartnerFax
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerFax", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerFax", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' The .NET property name contains "ä" but the remote operations spell it "ae". If this
	''' property is renamed, the operation strings must keep the server's spelling.
	''' </summary>
	Public Property AnsprechpartnerTelefongeschäftlich As String Implements IKrankenhausKontakt.AnsprechpartnerTelefongeschäftlich
		Get
			Static c_strProps() As String = {}
			Try
				' The remote name uses the "ae" spelling, which differs from the property
				' identifier.
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerTelefongeschaeftlich", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				' The setter uses the same "ae" spelling as the getter.
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerTelefongeschaeftlich", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' The private phone is a separate remote field from the business phone.
	''' </summary>
	Public Property AnsprechpartnerTelefonprivat As String Implements IKrankenhausKontakt.AnsprechpartnerTelefonprivat
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerTelefonprivat", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerTelefonprivat", c_strProps, value)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
	''' <summary>
	''' The mobile number is forwarded the same way. Each assignment makes one remote call through
	''' prc_vs.
	''' </summary>
	Public Property AnsprechpartnerMobiltelefon As String Implements IKrankenhausKontakt.AnsprechpartnerMobiltelefon
		Get
			Static c_strProps() As String = {}
			Try
				Return ClntOrbHelper.fns_(Me.CheckRef(), "get_AnsprechpartnerMobiltelefon", c_strProps)
			Catch s As PCSVBException
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Get
		Set(value As String)
			Static c_strProps() As String = {"value"}
			Try
				Call ClntOrbHelper.prc_vs(Me.CheckRef(), "put_AnsprechpartnerMobiltelefon", c_strProps, value)
			Catch s As PCSVBException
				' Failures on writes are translated into the same HRESULT range as failures on
				' reads.
				Throw New COMException(s.p_description, &H800A0000 + s.number)
			End Try
		End Set
	End Property
	
	
End Class
