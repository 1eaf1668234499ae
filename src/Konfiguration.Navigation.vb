' Exposes record navigation and editing on a remote object. Each property and method here forwards
' one call through ClntOrbHelper, passing the reference returned by CheckRef(), the remote member
' name held in CN_METHOD_NAME, an array of parameter names, and any argument values. This part of
' the class keeps no client-side state, so positions, counts and flags come from the remote side
' on every access. Every member turns a PCSVBException into a COMException whose error code is
' -2146828288 plus the exception's number, and other exception types pass through unchanged.
#Region "Imports"

Imports System.Runtime.InteropServices

#End Region

Partial Public NotInheritable Class Konfiguration
    Inherits IXRORIOObject
    Implements IKonfiguration

    ''' <summary>
    ''' Getters use the remote name with a get_ prefix and setters use put_. The name is a literal
    ''' constant, not derived from the property at run time, so it must match the remote member
    ''' exactly.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String
        Get
            Const CN_METHOD_NAME As String = "get_NameRecordSet"
            ' Static means the name array is built once per instance on first use and reused after
            ' that. It is empty because the getter sends no arguments.
            Static cp() As String = {}
            Try
                ' CheckRef() runs inside the Try, so a PCSVBException raised while getting the
                ' reference is converted the same way as one raised by the remote call.
                Return ClntOrbHelper.fns_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                ' The error code is offset by the exception's number, so number 5 gives
                ' -2146828288 + 5 = -2146828283. The description becomes the COMException message.
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The remote integer is returned unchanged and nothing is cached, so each call goes through
    ''' ClntOrbHelper again.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Const CN_METHOD_NAME As String = "ObjektLeseFelderAnzahl"
        Static cp() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as ObjektLeseFelderAnzahl; only the remote member name differs, so changing the
    ''' constant alone targets another remote function.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Const CN_METHOD_NAME As String = "ObjektSchreibFelderAnzahl"
        Static cp() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Get and Set each keep their own constant and static array, because each accessor is a
    ''' separate method and a Static local belongs to the accessor that declares it.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Const CN_METHOD_NAME As String = "get_AbsolutePosition"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

        Set(ByVal value As Integer)
            Const CN_METHOD_NAME As String = "put_AbsolutePosition"
            ' The single name "value" pairs with the one value passed to prc_vl. The names in cp
            ' must follow the same order as the values given to the helper.
            Static cp() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), CN_METHOD_NAME, cp, value)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF is not stored locally, so each read reflects what the remote side reports at that
    ''' moment.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Const CN_METHOD_NAME As String = "get_BOF"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are both fetched through fnl_ but from distinct remote members, and the
    ''' client does not relate the two values.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Const CN_METHOD_NAME As String = "get_Count"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean
        Get
            Const CN_METHOD_NAME As String = "get_EOF"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property LockEdits() As Boolean
        Get
            Const CN_METHOD_NAME As String = "get_LockEdits"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameEnvironment() As String
        Get
            Const CN_METHOD_NAME As String = "get_NameEnvironment"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The getter reads through fnf_ and the setter writes through prc_vf, so the value stays a
    ''' Single on both paths with no conversion to Integer.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Const CN_METHOD_NAME As String = "get_PercentPosition"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnf_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

        Set(ByVal value As Single)
            Const CN_METHOD_NAME As String = "put_PercentPosition"
            Static cp() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), CN_METHOD_NAME, cp, value)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable() As Boolean
        Get
            Const CN_METHOD_NAME As String = "get_Restartable"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer
        Get
            Const CN_METHOD_NAME As String = "get_RowCount"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Updatable is declared as Integer, not Boolean, and is read through fnl_, so callers get the
    ''' raw remote number rather than a True/False flag.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Const CN_METHOD_NAME As String = "get_Updatable"
            Static cp() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
            Catch ex As PCSVBException
                Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the integer the remote function yields. Nothing on the client keeps it, so a caller
    ''' that needs it later must store it.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Const CN_METHOD_NAME As String = "NummerZiehen"
        Static cp() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterless procedures use prc_ with an empty name array and return nothing. A remote
    ''' failure shows up only as the converted COMException.
    ''' </summary>
    Public Sub Edit()
        Const CN_METHOD_NAME As String = "Edit"
        Static cp() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is typed Object so it can be omitted. When it is left out, Nothing is handed to
    ''' prc_vv as is, and the remote side decides how to treat it.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Const CN_METHOD_NAME As String = "AddNew"
        Static cp() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), CN_METHOD_NAME, cp, nNummer)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The client does not check that Edit or AddNew came before Update. It simply forwards the
    ''' call.
    ''' </summary>
    Public Sub Update()
        Const CN_METHOD_NAME As String = "Update"
        Static cp() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like Update, Delete runs no client-side check before the call. Any refusal comes back as a
    ''' PCSVBException and is rethrown as a COMException.
    ''' </summary>
    Public Sub Delete()
        Const CN_METHOD_NAME As String = "Delete"
        Static cp() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), CN_METHOD_NAME, cp)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The two names in cp match the two values in order: prc_vlvv receives the Integer nZeilen
    ''' first, then the Object KennungLesen.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Const CN_METHOD_NAME As String = "Move"
        Static cp() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), CN_METHOD_NAME, cp, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast and MoveNext share one shape: a single optional KennungLesen, passed
    ''' through prc_vv as Nothing when omitted.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Const CN_METHOD_NAME As String = "MoveFirst"
        Static cp() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), CN_METHOD_NAME, cp, KennungLesen)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Const CN_METHOD_NAME As String = "MoveLast"
        Static cp() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), CN_METHOD_NAME, cp, KennungLesen)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No EOF check happens before the call, so a caller looping over records can read EOF after
    ''' each MoveNext to decide when to stop.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Const CN_METHOD_NAME As String = "MoveNext"
        Static cp() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), CN_METHOD_NAME, cp, KennungLesen)
        Catch ex As PCSVBException
            Throw New Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

End Class
