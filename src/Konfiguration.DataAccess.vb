' Exposes a configuration object as a client-side proxy, where every property and method forwards
' its call by name through ClntOrbHelper to the object returned by CheckRef(). Property accessors
' send the names get_X and put_X, while plain methods send their own name. Each member keeps a
' Static array of parameter names whose order matches the values passed after it. Any
' PCSVBException raised during forwarding is rethrown as a COMException, so COM-style callers
' receive an error code in the &H800A0000 range instead of the library exception.
Imports System.Runtime.InteropServices
Imports vbnetPCSVB.vbnetPCSVB
Imports vborb.net
Partial Public NotInheritable Class Konfiguration
    Inherits PCSObject
    Implements IKonfiguration

    ''' <summary>
    ''' Boolean properties read through fnb_ and write through prc_vb, passing the value only after
    ''' the array of parameter names.
    ''' </summary>
    Public Property SicherungZippen As Boolean
        Get
            ' Static means this array is created once per instance on first use rather than on
            ' every call. Getters pass an empty array because they send no arguments.
            Static s_args As String() = New String() {}
            Try
                ' CheckRef() is evaluated on every access, so each call fetches the reference
                ' again before forwarding. The Boolean result is returned directly from fnb_.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_SicherungZippen", s_args)
            Catch ex As PCSVBException
                ' The HRESULT is &H800A0000 plus the exception's number, so number 5 becomes
                ' &H800A0005. The exception's description becomes the COMException message.
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As Boolean)
            ' The single name "value" labels the one argument that the setter sends to
            ' put_SicherungZippen.
            Static s_args As String() = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_SicherungZippen", s_args, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This follows the same Boolean forwarding pattern as SicherungZippen, using
    ''' get_Einzelquittierung301 and put_Einzelquittierung301.
    ''' </summary>
    Public Property Einzelquittierung301 As Boolean
        Get
            Static s_args As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Einzelquittierung301", s_args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As Boolean)
            Static s_args As String() = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_Einzelquittierung301", s_args, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String properties use fns_ and prc_vs instead of the Boolean helpers. Otherwise the
    ''' forwarding and error mapping are unchanged.
    ''' </summary>
    Public Property VerzeichnisAuftragsQuittung As String
        Get
            Static s_args As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_VerzeichnisAuftragsQuittung", s_args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As String)
            Static s_args As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VerzeichnisAuftragsQuittung", s_args, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This Boolean property forwards to get_ProzesseInvis and put_ProzesseInvis in the same way as
    ''' the other flags.
    ''' </summary>
    Public Property ProzesseInvis As Boolean
        Get
            Static s_args As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_ProzesseInvis", s_args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As Boolean)
            Static s_args As String() = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_ProzesseInvis", s_args, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This string property forwards to get_XSDVerzeichnis and put_XSDVerzeichnis like
    ''' VerzeichnisAuftragsQuittung.
    ''' </summary>
    Public Property XSDVerzeichnis As String
        Get
            Static s_args As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_XSDVerzeichnis", s_args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As String)
            Static s_args As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_XSDVerzeichnis", s_args, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' sFelder is optional and defaults to Nothing. It is forwarded unchanged, so the remote side
    ''' decides what an omitted value means. The result comes back as an untyped Object.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static s_args As String() = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", s_args, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' As the Default property, it can be reached with indexer syntax. For example, obj(x) calls
    ''' get_RecordSet with x as sFelder.
    ''' </summary>
    Default Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            Static s_args As String() = {"sFelder"}
            Try
                Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", s_args, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

        Set(value As Object)
            ' The setter sends two values: the index sFelder first, then the new value. This is
            ' the same order as the two names listed in its array.
            Static s_args As String() = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", s_args, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This forwards under the name Objekt with the same optional sFelder argument and untyped
    ''' result as RecordSetAusgabe.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static s_args As String() = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", s_args, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id string is sent unchanged to the forwarded OpenObject call.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static s_args As String() = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", s_args, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' It takes no arguments, so it uses prc_ with an empty name array.
    ''' </summary>
    Public Sub CloseObject()
        Static s_args As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", s_args)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects. They are passed in the order sWhere, sSortedBy,
    ''' bNoReadFirst, and any omitted argument is sent as Nothing.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Static s_args As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", s_args, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub CloseRecordSet()
        Static s_args As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", s_args)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fields are accessed by name. The getter sends only sFeldName. The setter sends sFeldName
    ''' followed by the value, matching the two names in its array.
    ''' </summary>
    Public Property Feld(ByVal sFeldName As String) As Object
        Set(value As Object)
            Static s_args As String() = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", s_args, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set

        Get
            Static s_args As String() = {"sFeldName"}
            Try
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", s_args, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This forwards a call with no arguments under the name AOKZuordnenStarten.
    ''' </summary>
    Public Sub AOKZuordnenStarten()
        Static s_args As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "AOKZuordnenStarten", s_args)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' sVerzeichnis is optional and forwarded unchanged, so Nothing is sent when the caller leaves
    ''' it out.
    ''' </summary>
    Public Sub DAVerzeichnisAbgleichen(Optional ByVal sVerzeichnis As Object = Nothing)
        Static s_args As String() = {"sVerzeichnis"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "DAVerzeichnisAbgleichen", s_args, sVerzeichnis)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' This property is read-only: only get_NameConnection is forwarded, and no setter exists.
    ''' </summary>
    Public ReadOnly Property NameConnection As String
        Get
            Static s_args As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", s_args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get

    End Property

End Class
