' Wraps a navigable record collection: each property and method forwards one named operation, via
' ClntOrbHelper, to the object that CheckRef yields. Getters use a helper that matches their
' result type: Integer, Boolean, String or Single. Setters and subs use helpers that also carry
' the values. Every call passes a static array of parameter names in the same order as the values
' that follow it. Any PCSVBException from a call is rethrown as a COMException, so callers see an
' error code rather than the library's own exception type.
Imports vb = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports System
Imports System.Runtime.InteropServices
imports sysglobconst = System.Reflection.BindingFlags
imports org.branovia.vbcorba
Imports org.branovia.vbcorba.BaseTypes
Imports org.branovia.pcs.proxy
Imports PCSUtils

Partial Public NotInheritable Class Leistungserbringer
	Inherits PCSObject
	Implements ILeistungserbringer

#Region " Implementation of ILeistungserbringer "

	''' <summary>
	''' Reading and writing both go through CheckRef on every access, so nothing is cached here and
	''' each read reflects the called object's current position.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			' A Static local in an instance member is created once per instance and reused, so the
			' empty name list is not reallocated on each call.
			Static args() As String = {}
			Dim nr As Integer
			Try
				nr = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", args)
			Catch obl As PCSVBException
				' The HRESULT is the base &H800A0000 plus the library error number, so number 5
				' becomes &H800A0005; the description text is carried over unchanged.
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return nr
		End Get
		Set(ByVal Value As Integer)
			' The single entry names the value passed to prc_vl below; the names and values must
			' stay in the same order and be equal in number.
			Static args() As String = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", args, Value)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' BOF and EOF are fetched on each read, so a loop testing EOF after MoveNext makes one call
	''' per step.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean
		Get
			Static args() As String = {}
			Dim ret As Boolean
			Try
				ret = ClntOrbHelper.fnb_(CheckRef, "get_BOF", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	Public ReadOnly Property Count() As Integer
		Get
			Static args() As String = {}
			Dim nr As Integer
			Try
				nr = ClntOrbHelper.fnl_(CheckRef, "get_Count", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return nr
		End Get
	End Property

	Public ReadOnly Property EOF() As Boolean
		Get
			Static args() As String = {}
			Dim ret As Boolean
			Try
				ret = ClntOrbHelper.fnb_(CheckRef, "get_EOF", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	Public ReadOnly Property LockEdits() As Boolean
		Get
			Static args() As String = {}
			Dim ret As Boolean
			Try
				ret = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	''' <summary>
	''' The three Name properties share one pattern: a String result fetched through fns_ with no
	''' arguments.
	''' </summary>
	Public ReadOnly Property NameEnvironment() As String
		Get
			Static args() As String = {}
			Dim ret As String
			Try
				ret = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	Public ReadOnly Property NameConnection() As String
		Get
			Static args() As String = {}
			Dim ret As String
			Try
				ret = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	Public ReadOnly Property NameRecordSet() As String
		Get
			Static args() As String = {}
			Dim ret As String
			Try
				ret = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	''' <summary>
	''' The getter uses fnf_ and the setter uses prc_vf, both carrying a Single; an Integer position
	''' would go through the fnl_/prc_vl pair instead, as AbsolutePosition does.
	''' </summary>
	Public Property PercentPosition() As Single
		Get
			Static args() As String = {}
			Dim nr As Single
			Try
				nr = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return nr
		End Get
		Set(ByVal Value As Single)
			Static args() As String = {"value"}
			Try
				ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", args, Value)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
		End Set
	End Property

	Public ReadOnly Property Restartable() As Boolean
		Get
			Static args() As String = {}
			Dim ret As Boolean
			Try
				ret = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return ret
		End Get
	End Property

	Public ReadOnly Property RowCount() As Integer
		Get
			Static args() As String = {}
			Dim nr As Integer
			Try
				nr = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return nr
		End Get
	End Property

	''' <summary>
	''' Returns an Integer rather than a Boolean, so whatever codes the called object sends back
	''' reach the caller unchanged.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer
		Get
			Static args() As String = {}
			Dim nr As Integer
			Try
				nr = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", args)
			Catch obl As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
			End Try
			Return nr
		End Get
	End Property

	''' <summary>
	''' Unlike the properties this is a method call; its Integer result is returned as received.
	''' </summary>
	Public Function NummerZiehen() As Integer
		Static args() As String = {}
		Dim nr As Integer
		Try
			nr = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", args)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
		Return nr
	End Function

	''' <summary>
	''' The wrapper enforces no order among Edit, AddNew, Update and Delete; any sequencing rule
	''' lives in the called object and reaches the caller only as a COMException.
	''' </summary>
	Public Sub Edit()
		Static args() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, "Edit", args)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	''' <summary>
	''' When the caller omits nNummer, Nothing is forwarded as-is; no default value is substituted
	''' here.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Static args() As String = {"nNummer"}
		Try
			' prc_vv passes one Object value, matched to the name "nNummer" in args.
			ClntOrbHelper.prc_vv(CheckRef, "AddNew", args, nNummer)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	Public Sub Update()
		Static args() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, "Update", args)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	Public Sub Delete()
		Static args() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, "Delete", args)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	''' <summary>
	''' nZeilen goes as an Integer and KennungLesen as an Object, which is why the two-value helper
	''' prc_vlvv is used.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Static args() As String = {"nZeilen", "KennungLesen"}
		Try
			' The argument order here must match the names array: first nZeilen, then
			' KennungLesen.
			ClntOrbHelper.prc_vlvv(CheckRef, "Move", args, nZeilen, KennungLesen)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the operation name they send;
	''' each forwards its optional KennungLesen unchanged, Nothing included.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Static args() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", args, KennungLesen)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Static args() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MoveLast", args, KennungLesen)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Static args() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MoveNext", args, KennungLesen)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

	''' <summary>
	''' Like the other moves, this returns nothing; callers learn about the new position only by
	''' reading BOF, EOF or AbsolutePosition afterwards.
	''' </summary>
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Static args() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", args, KennungLesen)
		Catch obl As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(obl.p_description, &H800A0000 + obl.number)
		End Try
	End Sub

#End Region

End Class
