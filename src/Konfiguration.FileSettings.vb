' Exposes a fixed set of configuration values as properties that keep no local state: each getter
' and setter passes CheckRef() and an operation name, built as "get_" or "put_" plus the property
' name, to a ClntOrbHelper routine chosen by the property's type. Getters send an empty
' argument-name array, while setters send a one-element array naming the single value they
' forward. A PCSVBException raised during any of these calls is rethrown as a COMException whose
' code is -2146828288 plus the exception's number.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Konfiguration
    Inherits IXRORIOObject
    Implements IKonfiguration

#Region "Properties"


    ''' <summary>
    ''' The operation-name strings are independent of the property name, so renaming the property
    ''' does not change which operations its accessors call.
    ''' </summary>
    Public Property LocalNetworkISDN As String
        Get
            ' Static creates this array once per instance for this accessor and reuses it on later
            ' calls. It is empty because the getter forwards no arguments.
            Static pc As String() = New String() {}
            Try
                ' CheckRef() is evaluated on every call before the helper runs, and the String
                ' from fns_ is returned unchanged.
                Return ClntOrbHelper.fns_(CheckRef(), "get_LocalNetworkISDN", pc)
            Catch e As PCSVBException
                ' For example, a PCSVBException with number 5 becomes a COMException with code
                ' -2146828288 + 5 = -2146828283, carrying e.p_description as its message. The
                ' caught exception is not attached as an inner exception.
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            ' The one name "value" lines up with the one argument forwarded to prc_vs below.
            Static pc As String() = New String() {"value"}
            Try
                ' Nothing comes back from the call, so success shows only as the absence of an
                ' exception.
                ClntOrbHelper.prc_vs(CheckRef(), "put_LocalNetworkISDN", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The same get/put forwarding is used here. Only the two operation-name strings differ, and
    ''' each must be spelled consistently for the getter and setter to address the same setting.
    ''' </summary>
    Public Property LocalNetworkX25 As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_LocalNetworkX25", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LocalNetworkX25", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is a String-backed property, served by fns_ and prc_vs like the two above.
    ''' </summary>
    Public Property CoCoNetAmtsVorwahl As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_CoCoNetAmtsVorwahl", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_CoCoNetAmtsVorwahl", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is the first non-string property, so the getter uses fni_ and the setter prc_vi instead
    ''' of the string routines. The Short type limits settable values to -32768 through 32767.
    ''' </summary>
    Public Property ServerStartProgramm As Short
        Get
            Static pc As String() = New String() {}
            Try
                ' The result of fni_ is returned as the property's Short value.
                Return ClntOrbHelper.fni_(CheckRef(), "get_ServerStartProgramm", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As Short)
            Static pc As String() = New String() {"value"}
            Try
                ' The Short value is passed directly to prc_vi alongside the one-name array.
                ClntOrbHelper.prc_vi(CheckRef(), "put_ServerStartProgramm", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This property and the two after it form a string triplet that all use fns_ and prc_vs.
    ''' </summary>
    Public Property KonfigurationsVerzeichnis As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KonfigurationsVerzeichnis", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KonfigurationsVerzeichnis", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter share no array; each accessor keeps its own Static pc.
    ''' </summary>
    Public Property KonfigurationsZeichencode As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KonfigurationsZeichencode", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KonfigurationsZeichencode", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The operation names here use "SatzEnde" with a capital E, and they are passed exactly as
    ''' written.
    ''' </summary>
    Public Property KonfigurationsSatzEnde As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_KonfigurationsSatzEnde", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KonfigurationsSatzEnde", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A second string triplet begins here, with the same forwarding and error mapping.
    ''' </summary>
    Public Property AktionsVerzeichnis As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AktionsVerzeichnis", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AktionsVerzeichnis", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The blank lines around the getter body do not change behaviour; it still forwards
    ''' "get_AktionsZeichencode" with no arguments.
    ''' </summary>
    Public Property AktionsZeichencode As String
        Get

            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AktionsZeichencode", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AktionsZeichencode", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This spelling is "AktionsSatzende" with a lowercase "ende", unlike "KonfigurationsSatzEnde".
    ''' Each string is sent exactly as typed.
    ''' </summary>
    Public Property AktionsSatzende As String
        Get

            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AktionsSatzende", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AktionsSatzende", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is a String-backed property like the others, forwarded under the names
    ''' "get_DebugVerzeichnis" and "put_DebugVerzeichnis".
    ''' </summary>
    Public Property DebugVerzeichnis As String
        Get
            Static pc As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_DebugVerzeichnis", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As String)
            Static pc As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_DebugVerzeichnis", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is a Byte property, so only 0 through 255 can be set. Its accessors use fny_ and prc_vy
    ''' to match that type.
    ''' </summary>
    Public Property DebugLevel As Byte
        Get
            Static pc As String() = New String() {}
            Try
                ' The value from fny_ is returned as the property's Byte.
                Return ClntOrbHelper.fny_(CheckRef(), "get_DebugLevel", pc)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(value As Byte)
            Static pc As String() = New String() {"value"}
            Try
                ' The same error mapping applies here. For example, a PCSVBException with number 0
                ' yields a COMException code of exactly -2146828288.
                ClntOrbHelper.prc_vy(CheckRef(), "put_DebugLevel", pc, value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

#End Region


End Class
