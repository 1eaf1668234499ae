' Exposes seven Date properties, three String properties and one Integer property of
' IKrankenhausKontakt, none of which keeps a value in this class: every get and set is forwarded
' to a remote object. Each accessor calls CheckRef() to obtain the target, then passes an
' operation name of the form get_X or put_X to a ClntOrbHelper routine chosen by the property's
' type. Getters send an empty parameter-name list, and setters send a one-name list alongside the
' value. A PCSVBException raised by the call is rethrown as a COMException, so COM callers receive
' an HRESULT instead of a .NET exception type.
Imports System.Runtime.InteropServices
Imports IXRORIOComProxy

Partial Public NotInheritable Class KrankenhausKontakt : Inherits IXRORIOObject : Implements IKrankenhausKontakt

    ''' <summary>
    ''' Each read or write here is a separate remote call with no caching, so two reads in a row
    ''' return whatever the remote object holds at each moment.
    ''' </summary>
    Public Property Lizenz105() As Date Implements IKrankenhausKontakt.Lizenz105
        Get
            ' A bound of -1 declares a zero-length array, meaning the get operation takes no named
            ' parameters. Because it is Static, it is built once per instance and reused on later
            ' reads.
            Static m_GetParamList(-1) As String
            Try
                ' The compiler does not check the operation name string, so renaming the property
                ' leaves "get_Lizenz105" unchanged and the remote lookup still uses the old text.
                Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz105", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                ' The HRESULT is &H800A0000 plus the error number, with the number in the low 16
                ' bits; for example, number 13 gives &H800A000D. The description becomes the COM
                ' error message.
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            ' NameOf(value) evaluates to the literal "value", so this list names the single
            ' parameter that matches the one value handed to the helper below.
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ' No result is checked, so success means only that no PCSVBException was thrown.
                ' Exceptions of any other type are not caught and reach the caller unchanged.
                ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz105", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' This property repeats the Lizenz105 pattern, and only the two operation strings differ;
    ''' every Date property pairs fnd_ for reads with prc_vd for writes.
    ''' </summary>
    Public Property LizenzDALE() As Date Implements IKrankenhausKontakt.LizenzDALE
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzDALE", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzDALE", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The operation names embed the property name verbatim, so get_LizenzQS and put_LizenzQS must
    ''' match the remote side's spelling exactly, including letter case as given here.
    ''' </summary>
    Public Property LizenzQS() As Date Implements IKrankenhausKontakt.LizenzQS
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzQS", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzQS", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The digits are part of the name string and are passed as text, not as a number.
    ''' </summary>
    Public Property Lizenz295() As Date Implements IKrankenhausKontakt.Lizenz295
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz295", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz295", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    Public Property LizenzEDIKUR() As Date Implements IKrankenhausKontakt.LizenzEDIKUR
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzEDIKUR", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzEDIKUR", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The "XML" suffix is simply part of the operation name; the value is still a Date sent
    ''' through prc_vd.
    ''' </summary>
    Public Property Lizenz3014XML() As Date Implements IKrankenhausKontakt.Lizenz3014XML
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz3014XML", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz3014XML", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' This is the last of the seven Date properties; the String properties that follow use a
    ''' different helper pair.
    ''' </summary>
    Public Property Lizenz3011BG() As Date Implements IKrankenhausKontakt.Lizenz3011BG
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz3011BG", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Date)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz3011BG", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' String properties use fns_ for reads and prc_vs for writes. The helper must match the
    ''' declared type, just as fnd_/prc_vd does for Date and fnl_/prc_vl does for Integer.
    ''' </summary>
    Public Property Kommunikationsweg() As String Implements IKrankenhausKontakt.Kommunikationsweg
        Get
            Static m_GetParamList(-1) As String
            Try
                ' The helper's result is returned as is, with no trimming or empty-string handling
                ' in this layer.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Kommunikationsweg", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As String)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ' The value is forwarded without validation, so Nothing or an empty string goes to
                ' the remote call exactly as supplied.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kommunikationsweg", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' This uses the same String pattern as Kommunikationsweg, with the operations get_NameServer
    ''' and put_NameServer.
    ''' </summary>
    Public Property NameServer() As String Implements IKrankenhausKontakt.NameServer
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameServer", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As String)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_NameServer", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' This also follows the String pattern; its operation strings are the only difference from
    ''' NameServer.
    ''' </summary>
    Public Property IKServer() As String Implements IKrankenhausKontakt.IKServer
        Get
            Static m_GetParamList(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IKServer", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As String)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IKServer", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

    ''' <summary>
    ''' This is the one Integer property, using fnl_ and prc_vl with the same COMException mapping
    ''' as the rest.
    ''' </summary>
    Public Property Bettenzahl() As Integer Implements IKrankenhausKontakt.Bettenzahl
        Get
            Static m_GetParamList(-1) As String
            Try
                ' Whatever fnl_ returns becomes the Integer result directly, with no default or
                ' fallback if the remote value is missing.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Bettenzahl", m_GetParamList)  'DataGet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Get
        Set(value As Integer)
            Static m_SetParamList() As String = {NameOf(value)}
            Try
                ' No range check precedes the write, so zero, negative or very large values are
                ' forwarded to put_Bettenzahl as given.
                ClntOrbHelper.prc_vl(CheckRef(), "put_Bettenzahl", m_SetParamList, value) 'DataSet
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, CInt(&H800A0000 + ex.number))
            End Try

        End Set
    End Property

End Class
