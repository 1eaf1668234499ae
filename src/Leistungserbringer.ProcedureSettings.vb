' Each property forwards its read or write to a remote counterpart through ClntOrbHelper, naming
' the remote operation with a "get_" or "put_" string and passing a list of argument names
' alongside the values. CheckRef() supplies the target for every call, and the helper is picked by
' value type: the fn*_ functions return a String, Object, Date or Boolean, and the matching prc_v*
' procedures send one. Every accessor turns a PCSVBException into a COMException, so callers see
' one error type whatever fails. Nothing is cached here, so each get or set is a fresh remote
' call.
Imports vbBedrock
Imports vbBedrock.Interfaces
Imports vbBedrock.FileTools
Imports PriteRia.BaseClasses
Imports System.Runtime.InteropServices
Imports PriteRia.Contracts

Partial Public NotInheritable Class Leistungserbringer
    Inherits IXRORIOObject
    Implements ILeistungserbringer

    ''' <summary>
    ''' The getter sends an empty name list because the remote get takes no arguments. The setter's
    ''' list holds the single name "value", which pairs with the one value passed.
    ''' </summary>
    Public Property RechnungsArt300 As String
        Get
            ' Static keeps the array across calls, so it is built once instead of on every access.
            Static m_names() As String = {}
            Try
                ' CheckRef() runs inside the Try, so a PCSVBException raised while obtaining the
                ' target is converted the same way as one raised by the remote call.
                Return ClntOrbHelper.fns_(CheckRef(), "get_RechnungsArt300", m_names)
            Catch ex As PCSVBException
                ' The error number is added to &H800A0000 to form the HRESULT; for example, number
                ' 13 gives &H800A000D. The exception's description becomes the COMException
                ' message.
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ' prc_vs sends value as a String and returns nothing, so success shows only as the
                ' absence of an exception.
                ClntOrbHelper.prc_vs(CheckRef(), "put_RechnungsArt300", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Software302 As String
        Get
            Static m_names() As String = {}
            Try
                ' The operation name is a fixed literal, so renaming the property leaves the
                ' remote name unchanged. The two must be kept in step by hand.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Software302", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Software302", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Software105 As String
        Get
            Static m_names() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Software105", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Software105", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Software300 As String
        Get
            Static m_names() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Software300", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Software300", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Software295 As String
        Get
            Static m_names() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Software295", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Software295", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Vertragsbereich295 As String
        Get
            Static m_names() As String = {}
            Try
                ' The getter returns whatever string fns_ yields; no trimming or validation
                ' happens on this side.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Vertragsbereich295", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Vertragsbereich295", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only: only get_Bindungen is called, and this class has no put counterpart. fnv_ returns
    ''' an untyped Object, so callers must cast the result themselves.
    ''' </summary>
    Public ReadOnly Property Bindungen As Object
        Get
            Static m_names() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Bindungen", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    Public Property Verschlüsselung As Object
        Get
            Static m_names() As String = {}
            Try
                ' The remote name spells the umlaut as "ue", so the property name and the
                ' operation string differ. A search for one will not find the other.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Verschluesselung", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static m_names() As String = {"value"}
            Try
                ' prc_vv passes the Object as given, and no type check happens before the call.
                ClntOrbHelper.prc_vv(CheckRef(), "put_Verschluesselung", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property LEAbrSchlüssel As Object
        Get
            Static m_names() As String = {}
            Try
                ' The same transliteration applies here: "Schlüssel" is sent as "Schluessel".
                Return ClntOrbHelper.fnv_(CheckRef(), "get_LEAbrSchluessel", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_LEAbrSchluessel", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property MonatErsteAbrechnung As Date
        Get
            Static m_names() As String = {}
            Try
                Return ClntOrbHelper.fnd_(CheckRef(), "get_MonatErsteAbrechnung", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Date)
            Static m_names() As String = {"value"}
            Try
                ' The whole Date is passed through unchanged, and this class does not reduce it to
                ' a month. Any day or time part reaches the remote side as set.
                ClntOrbHelper.prc_vd(CheckRef(), "put_MonatErsteAbrechnung", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property IsVerdichtung302 As Boolean
        Get
            Static m_names() As String = {}
            Try
                ' fnb_ and prc_vb carry the value as a Boolean, so no string conversion happens
                ' here.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_IsVerdichtung302", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static m_names() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_IsVerdichtung302", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property AbrechnungsCodeÜberschreiben As Boolean
        Get
            Static m_names() As String = {}
            Try
                ' "Überschreiben" is sent as "Ueberschreiben", matching the transliteration used
                ' by the other umlaut properties.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_AbrechnungsCodeUeberschreiben", m_names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static m_names() As String = {"value"}
            Try
                ' The setter only forwards the value, and nothing here checks it against any other
                ' property.
                ClntOrbHelper.prc_vb(CheckRef(), "put_AbrechnungsCodeUeberschreiben", m_names, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

End Class
