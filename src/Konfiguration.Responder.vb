' Exposes responder-related configuration values of a Konfiguration as properties that keep no
' state of their own and forward every read and write to ClntOrbHelper, passing the result of
' Me.CheckRef(), an operation name and an array of parameter names. Getters use names of the form
' get_<Name> with an empty parameter-name array, and setters use put_<Name> with the single name
' "value" plus the new value. Boolean properties go through fnb_ and prc_vb, and string properties
' go through fns_ and prc_vs. Every accessor turns a PCSVBException into a COMException whose
' error code is a fixed base plus the exception's number, while other exception types pass through
' untouched.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Konfiguration
    Inherits PCSObject
    Implements IKonfiguration

    Public Property StreßKontrolle As Boolean
        Get
            ' A Static local in an instance member is created once per object on first use and
            ' then reused, so this zero-length parameter-name array is not reallocated on each
            ' read; getters pass no arguments, hence no names.
            Static objectSpec As String() = New String(-1) {}
            Try
                ' The operation name spells ß as ss, and the quoted string, not the property name,
                ' picks the remote operation, so renaming the property leaves the call unchanged
                ' while editing the string changes what is invoked. CheckRef runs inside the Try,
                ' so a PCSVBException it raises is translated too.
                Return ClntOrbHelper.fnb_(Me.CheckRef(), "get_StressKontrolle", objectSpec)
            Catch e1 As PCSVBException
                ' The code is -2146828288 plus the error number, so number 13 gives -2146828275,
                ' and the description text becomes the message. Only PCSVBException is caught
                ' here.
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As Boolean)
            ' One name per argument: the single entry "value" lines up with the one value passed
            ' after it, so adding an argument would need a second name in the same position.
            Static objectSpec As String() = New String() {"value"}
            Try
                ' No local copy of value is kept, so a later get asks the helper again rather than
                ' returning what was written here.
                ClntOrbHelper.prc_vb(Me.CheckRef(), "put_StressKontrolle", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Same Boolean pattern as StreßKontrolle, but here the operation names match the property name
    ''' exactly.
    ''' </summary>
    Public Property EntwicklungsUmgebung As Boolean
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef(), "get_EntwicklungsUmgebung", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As Boolean)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(Me.CheckRef(), "put_EntwicklungsUmgebung", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Read-only: there is no setter and no put_NutzerBereich call, so this value can only be read
    ''' through this class.
    ''' </summary>
    Public ReadOnly Property NutzerBereich As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_NutzerBereich", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' From here on, string properties use fns_ for reads and prc_vs for writes, where the Boolean
    ''' ones use fnb_ and prc_vb; a new property should follow the pairing that matches its type.
    ''' </summary>
    Public Property ResponderTyp As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ResponderTyp", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ' Nothing or an empty string is handed to the helper as is, because no check is
                ' made on this side.
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_ResponderTyp", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    Public Property proFTAMResponderZeitregel As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_proFTAMResponderZeitregel", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_proFTAMResponderZeitregel", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The address text is forwarded in both directions without any format check in this accessor.
    ''' </summary>
    Public Property CorbaServerIP As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_CorbaServerIP", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_CorbaServerIP", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    Public Property ResponderPrüfung As Boolean
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                ' As with StressKontrolle, the ü is written ue in the operation name, so a search
                ' for the remote name must use ResponderPruefung.
                Return ClntOrbHelper.fnb_(Me.CheckRef(), "get_ResponderPruefung", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As Boolean)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(Me.CheckRef(), "put_ResponderPruefung", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    Public Property ResponderVerzeichnis As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ResponderVerzeichnis", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_ResponderVerzeichnis", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' This is a separate remote value from ResponderVerzeichnis, with its own get_ and put_ names,
    ''' and setting one does not change the other through this code.
    ''' </summary>
    Public Property ResponderVerzeichnisAccess As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ResponderVerzeichnisAccess", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_ResponderVerzeichnisAccess", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    Public Property X25Typ As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_X25Typ", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_X25Typ", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Read and written as plain text, with no check on content or length before it is passed on.
    ''' </summary>
    Public Property InitiatorISDN As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_InitiatorISDN", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_InitiatorISDN", objectSpec, value)
            Catch e2 As PCSVBException
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Follows the same string pattern: one remote call per access and no caching between a put and
    ''' a later get.
    ''' </summary>
    Public Property proFTAMAmtsVorwahl As String
        Get
            Static objectSpec As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_proFTAMAmtsVorwahl", objectSpec)
            Catch e1 As PCSVBException
                Throw New COMException(e1.p_description, -2146828288 + e1.number)
            End Try
        End Get
        Set(value As String)
            Static objectSpec As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(Me.CheckRef(), "put_proFTAMAmtsVorwahl", objectSpec, value)
            Catch e2 As PCSVBException
                ' The new COMException is built without the PCSVBException as an inner exception,
                ' so the original stack trace is not carried along to the COM caller.
                Throw New COMException(e2.p_description, -2146828288 + e2.number)
            End Try
        End Set
    End Property
End Class
