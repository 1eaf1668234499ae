' Exposes a session's permission flags and settings as read-only properties for COM callers. Every
' getter follows one pattern: it passes the reference from CheckRef, a fixed operation name of the
' form "get_<Name>" and an empty argument array to a ClntOrbHelper function chosen by return type,
' and returns the result. fnb_ serves the Boolean properties, fns_ the String one and fnl_ the
' Integer ones. Nothing is cached, so each read makes a fresh call, and reads can come in any
' order. A PCSVBException from any call is rethrown as a COMException, so COM callers see an
' HRESULT instead of the internal exception type.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
    Inherits PCSObject
    Implements PriteRia.ISession

    ''' <summary>
    ''' The operation name writes Ä as "Ae". The call goes by the string, not the property name, so
    ''' renaming the property leaves the call unchanged, while editing the string changes which
    ''' operation is invoked.
    ''' </summary>
    Public ReadOnly Property BerechtigungBenutzerÄndern As Boolean
        Get
            ' Static in an instance member gives each Session instance its own zero-length array
            ' (upper bound -1), created on the first read and reused on later reads of this
            ' property. These getters send no arguments, so the array stays empty.
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungBenutzerAendern", args)
            Catch ex As PCSVBException
                ' The HRESULT is the fixed base -2146828288 plus the exception's number. For
                ' example, number 5 gives -2146828283, and number 0 gives the base itself. The
                ' description text carries over unchanged, and exceptions of any other type pass
                ' through without being converted.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungKrankenhausAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKrankenhausAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungKrankenhausÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKrankenhausAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungKrankenkasseAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKrankenkasseAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The Anzeigen and Ändern flags of each area come from separate operations. A caller that
    ''' needs both makes two calls, and the two results are not read together as one.
    ''' </summary>
    Public ReadOnly Property BerechtigungKrankenkasseÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKrankenkasseAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungKatalogAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKatalogAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungKatalogÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungKatalogAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungTerminAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungTerminAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungTerminÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungTerminAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungServiceAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungServiceAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This property has no Berechtigung prefix and no umlaut, so its operation name matches the
    ''' property name exactly.
    ''' </summary>
    Public ReadOnly Property ProzessAnzeige As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_ProzessAnzeige", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungServiceÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungServiceAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungNachrichtAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungNachrichtAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungNachrichtÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungNachrichtAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungVerfahrenAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungVerfahrenAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungVerfahrenÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungVerfahrenAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The Protokoll pair follows the same Anzeigen/Ändern split, with "Ae" in the second operation
    ''' name.
    ''' </summary>
    Public ReadOnly Property BerechtigungProtokollAnzeigen As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungProtokollAnzeigen", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungProtokollÄndern As Boolean
        Get
            Static args(-1) As String

            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_BerechtigungProtokollAendern", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BerechtigungMandant As String
        Get
            Static args(-1) As String

            Try
                ' fns_ is used because this property is a String, and the value it returns is
                ' handed back as is.
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_BerechtigungMandant", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property DefaultGesetzesvorlage As Integer
        Get
            Static args(-1) As String

            Try
                ' fnl_ serves both Integer properties, and the number it returns is passed
                ' straight through with no range check here.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_DefaultGesetzesvorlage", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property AnzeigeTyp As Integer
        Get
            Static args(-1) As String

            Try
                ' The class gives AnzeigeTyp's values no names or bounds, so callers must
                ' interpret the Integer themselves.
                Return ClntOrbHelper.fnl_(Me.CheckRef, "get_AnzeigeTyp", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property MenüBelvevik As Boolean
        Get
            Static args(-1) As String

            Try
                ' The ü in the property name becomes "ue" in the operation name, the same
                ' substitution the Ä properties make with "Ae".
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_MenueBelvevik", args)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property MenüKKSKH As Boolean
        Get
            Static args(-1) As String

            Try
                ' Follows the same "ue" spelling as MenüBelvevik, and the server name has to stay
                ' in step with it.
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_MenueKKSKH", args)
            Catch ex As PCSVBException
                ' This uses the same conversion as every other getter, so a caller that checks
                ' HRESULTs can handle failures from all properties of this class alike.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

End Class
