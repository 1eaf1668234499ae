' Exposes configuration values as properties whose getters and setters each forward one named call
' through ClntOrbHelper on the reference returned by CheckRef, so nothing is stored or cached in
' this class. Each getter sends an operation named get_ plus the value's name with an empty
' parameter-name list. Each setter sends put_ plus the name, the single parameter name "value" and
' the new value. The helper chosen matches the property type: Object, String or Boolean. Any
' PCSVBException raised during a call is rethrown as a COMException built from the fixed base
' -2146828288 plus the exception's number, keeping its description.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Konfiguration
	Inherits IXRORIOObject
	Implements IKonfiguration
		
    Public Property NummernIgnorieren() As Object
        Get
            ' A Static local in an instance member is created once per instance and reused on
            ' later calls; names(-1) makes a zero-length array, so the getter call carries no
            ' named parameters.
            Static names(-1) As String
            Try
                ' The operation name is a literal string, so renaming the property leaves the
                ' remote call unchanged, and the literal must match the name the other side
                ' expects exactly.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_NummernIgnorieren", names)
            Catch ex As PCSVBException
                ' Worked example: a PCSVBException with number 5 becomes a COMException with error
                ' code -2146828288 + 5 = -2146828283. The original exception is not passed as an
                ' inner exception, so only its description and number reach the caller.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The single entry names the one argument passed after it, so this array and the
            ' argument list must stay the same length if arguments are ever added.
            Static names As String() = {"value"}
            Try
                ' Value is typed Object here, so whatever the caller assigns is handed on without
                ' any conversion in this code.
                ClntOrbHelper.prc_vv(CheckRef(), "put_NummernIgnorieren", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ResponderISDN() As Object
        Get
            Static names(-1) As String
            Try
                ' Like NummernIgnorieren, this returns Object, so callers receive whatever runtime
                ' type the call yields and must check it themselves.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ResponderISDN", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_ResponderISDN", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property DAVfürAOK() As String
        Get
            Static names(-1) As String
            Try
                ' The operation name spells the umlaut as ue, so it differs from the property name
                ' DAVfürAOK; keep that spelling when copying this pattern.
                Return ClntOrbHelper.fns_(CheckRef(), "get_DAVfuerAOK", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ' String values go through prc_vs rather than prc_vv, matching the String type of
                ' the property.
                ClntOrbHelper.prc_vs(CheckRef(), "put_DAVfuerAOK", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property VorlageFürAOK() As String
        Get
            Static names(-1) As String
            Try
                ' As with DAVfürAOK, ü in the property name becomes ue in both the get_ and put_
                ' operation names.
                Return ClntOrbHelper.fns_(CheckRef(), "get_VorlageFuerAOK", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VorlageFuerAOK", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property Etiketten302Rezepte() As String
        Get
            Static names(-1) As String
            Try
                ' The get_ and put_ strings must name the same value, or a read would not return
                ' what a write stored.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Etiketten302Rezepte", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Etiketten302Rezepte", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ZeitregelObjektServer() As String
        Get
            Static names(-1) As String
            Try
                ' Each Zeitregel property repeats the string pattern. Every read goes through the
                ' helper again, so two reads in a row can differ if the value changed in between.
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitregelObjektServer", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_ZeitregelObjektServer", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ZeitregelKommunikationKH() As String
        Get
            Static names(-1) As String
            Try
                ' The KH and KK variants differ only in their final letters, so a typo here would
                ' silently address the other value.
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitregelKommunikationKH", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_ZeitregelKommunikationKH", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ZeitregelTerminplan() As String
        Get
            Static names(-1) As String
            Try
                ' Same forwarding as the other Zeitregel properties; an error here surfaces as the
                ' same COMException mapping.
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitregelTerminplan", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_ZeitregelTerminplan", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ZeitregelKommunikationKK() As String
        Get
            Static names(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitregelKommunikationKK", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_ZeitregelKommunikationKK", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property ZeitregelDFÜ() As String
        Get
            Static names(-1) As String
            Try
                ' Ü is written as Ue in this operation name, following the same transliteration
                ' used for ü in the other names.
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitregelDFUe", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_ZeitregelDFUe", names, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property IsKomforterfassung() As Boolean
        Get
            Static names(-1) As String
            Try
                ' Boolean values use fnb_ for reading and prc_vb for writing, keeping the
                ' property's Boolean type across the call.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_IsKomforterfassung", names)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)
            Static names As String() = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_IsKomforterfassung", names, Value)
            Catch ex As PCSVBException
                ' Setter errors use the same code mapping as getter errors, so the error code
                ' alone does not show whether a read or a write failed.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
End Class
