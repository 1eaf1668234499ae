' Exposes a hospital contact record through IKrankenhausKontakt without storing any field values
' in this class: each property get or set is forwarded to a procedure chosen by a name string.
' Getters call fns_ for strings or fnl_ for integers with a "get_" name. Setters call prc_vs or
' prc_vl with a "put_" name, a one-entry array of argument names and the value. Every call passes
' CheckRef first. Any PCSVBException from these calls is rethrown as a COMException, so callers
' see one error type whose HRESULT is derived from the original error number.
Imports System.Runtime.InteropServices
Imports vbBedrock
Imports vbBedrock.Interfaces
Imports System.Data.SqlClient
Imports vbBedrock.FunctionTools
Imports vbBedrock.SerializeTools

Partial Public NotInheritable Class KrankenhausKontakt
    Inherits PCSObject
    Implements IKrankenhausKontakt

#Region "Eigenschaften"
    ''' <summary>
    ''' The first three properties have getters only, so this class never issues put_ calls for the
    ''' adding user, the modification time or the modifying user. ZeitModifiziert comes back as a
    ''' String, not a date type, so any date parsing is left to the caller.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt As String Implements IKrankenhausKontakt.BenutzerHinzugefügt
        Get
            ' A Static local is initialised once and then reused on later calls instead of a new
            ' array being built each time. Getters send an empty name list because no value goes
            ' with a get.
            Static p_args() As String = {}
            Try
                ' The call is selected by this literal, which spells the name with "ue" where the
                ' property uses "ü". Renaming the property leaves the literal unchanged, so keep
                ' the two separate when editing.
                Return fns_(CheckRef, "get_BenutzerHinzugefuegt", p_args)
            Catch ex As PCSVBException
                ' The HRESULT is the error number minus 2146828288. For example, ex.number 13
                ' gives 13 - 2146828288 = -2146828275. The description becomes the COMException
                ' message, and the original exception is not passed on as InnerException.
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
    End Property
    Public ReadOnly Property ZeitModifiziert As String Implements IKrankenhausKontakt.ZeitModifiziert
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_ZeitModifiziert", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
    End Property
    Public ReadOnly Property BenutzerModifiziert As String Implements IKrankenhausKontakt.BenutzerModifiziert
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_BenutzerModifiziert", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' IK is the first read-write property. Each of these pairs a get_ and a put_ call with the
    ''' same suffix, and the same error conversion wraps both directions.
    ''' </summary>
    Public Property IK As String Implements IKrankenhausKontakt.IK
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_IK", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            ' The setter's name list has the single entry "value", matching the one value passed
            ' after it to prc_vs.
            Static p_args() As String = {"value"}
            Try
                ' No local state is updated after the put. A later read goes back through get_IK,
                ' so what it returns depends on that call, not on this assignment.
                Call prc_vs(CheckRef, "put_IK", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    Public Property Name As String Implements IKrankenhausKontakt.Name
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_Name", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_Name", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    Public Property Bundesland As String Implements IKrankenhausKontakt.Bundesland
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_Bundesland", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_Bundesland", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Postleitzahl and KontaktZahl are the only Integer properties. They use the fnl_/prc_vl pair
    ''' instead of fns_/prc_vs, so changing a property's type means switching both calls as well.
    ''' </summary>
    Public Property Postleitzahl As Integer Implements IKrankenhausKontakt.Postleitzahl
        Get
            Static p_args() As String = {}
            Try
                Return fnl_(CheckRef, "get_Postleitzahl", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static p_args() As String = {"value"}
            Try
                ' prc_vl receives value as an Integer, while its name list still holds the same
                ' "value" entry used by the string setters.
                Call prc_vl(CheckRef, "put_Postleitzahl", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    Public Property Ort As String Implements IKrankenhausKontakt.Ort
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_Ort", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_Ort", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    Public Property Straße As String Implements IKrankenhausKontakt.Straße
        Get
            Static p_args() As String = {}
            Try
                ' Straße maps to "get_Strasse" and "put_Strasse" written with "ss". Keep these two
                ' strings in step with each other rather than with the property name.
                Return fns_(CheckRef, "get_Strasse", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_Strasse", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Status is passed through as free text. This class checks no allowed values in either the
    ''' getter or the setter.
    ''' </summary>
    Public Property Status As String Implements IKrankenhausKontakt.Status
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_Status", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_Status", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    Public Property KIS As String Implements IKrankenhausKontakt.KIS
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_KIS", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_KIS", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' PCSVersion can be written like the other data fields through put_PCSVersion, and the string
    ''' passed in is not checked here.
    ''' </summary>
    Public Property PCSVersion As String Implements IKrankenhausKontakt.PCSVersion
        Get
            Static p_args() As String = {}
            Try
                Return fns_(CheckRef, "get_PCSVersion", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static p_args() As String = {"value"}
            Try
                Call prc_vs(CheckRef, "put_PCSVersion", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' KontaktZahl is read as an Integer through get_KontaktZahl. Because nothing is cached in this
    ''' class, a set followed by a get makes two separate forwarded calls.
    ''' </summary>
    Public Property KontaktZahl As Integer Implements IKrankenhausKontakt.KontaktZahl
        Get
            Static p_args() As String = {}
            Try
                Return fnl_(CheckRef, "get_KontaktZahl", p_args)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static p_args() As String = {"value"}
            Try
                ' As with the other setters, a PCSVBException raised by prc_vl leaves this
                ' property unchanged on the caller's side and surfaces only as the converted
                ' COMException.
                Call prc_vl(CheckRef, "put_KontaktZahl", p_args, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, ex.number - 2146828288)
            End Try
        End Set
    End Property

#End Region

End Class
