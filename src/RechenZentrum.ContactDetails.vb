' Exposes the contact and configuration fields of a RechenZentrum as properties that do no local
' storage and instead forward every read and write through ClntOrbHelper as a named remote
' operation. Each getter sends "get_" plus the field name, and each setter sends "put_" plus the
' field name together with the new value, always aimed at the reference returned by CheckRef().
' String fields go through fns_ and prc_vs, while Variant fields go through fnv_ and prc_vv. Every
' accessor catches PCSVBException and rethrows it as a COMException, so callers see a single error
' shape whichever field fails.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class RechenZentrum
    Inherits IXRORIOObject
    Implements IRechenZentrum


    'Property Telefon (String)

    Public Property Telefon As String
        Get
            ' A VB Static local in an instance accessor is built once per RechenZentrum instance
            ' and then reused, so this empty name list is not reallocated on every read; each
            ' accessor in the file owns its own separate array.
            Static paramNamesPT As String() = New String() {}
            Try
                ' The literal "get_Telefon" is what selects the remote operation, so renaming the
                ' VB property leaves the call unchanged, and editing the string breaks the read
                ' even though it still compiles.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Telefon", paramNamesPT)
            Catch ex As PCSVBException
                ' The remote error number is added to the fixed base -2146828288 to form the COM
                ' HRESULT, so ex.number 5 becomes -2146828283, and the description text is carried
                ' over unchanged; exceptions of other types are not caught here and propagate as
                ' they are.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            ' The single entry "value" lines up by position with the one argument passed after it
            ' to prc_vs, so the name list and the argument list must stay the same length.
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ' Nothing comes back from prc_vs, so a put that does not raise PCSVBException is
                ' treated as successful with no local confirmation or caching of the new value.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Telefon", paramNamesPT, value)
            Catch ex As PCSVBException
                ' Setters use the same error arithmetic as getters, so a failed put and a failed
                ' get with the same remote number raise identical HRESULTs.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property Hinweis (String)

    Public Property Hinweis As String
        Get
            ' Telefon and Hinweis carry no Implements clause, so they can be reached only through
            ' a RechenZentrum reference and not through IRechenZentrum, unlike the remaining
            ' properties.
            Static paramNamesPT As String() = New String() {}
            Try
                ' Every read is a fresh remote call with no cached copy, so reading the same
                ' property twice costs two round trips and can return different text if the remote
                ' side changed in between.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Hinweis", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Hinweis", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property AnsprechPartner (String)

    Public Property AnsprechPartner As String Implements IRechenZentrum.AnsprechPartner
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' The remote operation is spelled "get_AnsprechPartner" with a capital P, unlike
                ' the "Ansprechpartner..." operations below, and each string has to keep the exact
                ' spelling the remote side expects.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property AnsprechpartnerDirektruf (String)

    Public Property AnsprechpartnerDirektruf As String Implements IRechenZentrum.AnsprechpartnerDirektruf
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' Apart from the operation name, this accessor pair follows the same get and put
                ' pattern as Telefon, so a change to the error mapping or the helper calls must be
                ' repeated in every accessor to keep them consistent.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerDirektruf", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property AnsprechpartnerTelefon (String)

    Public Property AnsprechpartnerTelefon As String Implements IRechenZentrum.AnsprechpartnerTelefon
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' The result of fns_ is returned directly as String, so whatever fns_ yields,
                ' including Nothing, reaches the caller unchanged.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerTelefon", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property AnsprechpartnerFax (String)

    Public Property AnsprechpartnerFax As String Implements IRechenZentrum.AnsprechpartnerFax
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' Reading and writing the fax field are independent remote calls, and no ordering
                ' between get and put is enforced here beyond what CheckRef() requires for each
                ' call.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property AnsprechpartnerVertreter (String)

    Public Property AnsprechpartnerVertreter As String Implements IRechenZentrum.AnsprechpartnerVertreter
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' The deputy contact field is read like the other strings, and the property name
                ' and the operation suffix must stay identical for the interface mapping and the
                ' remote call to refer to the same field.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerVertreter", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerVertreter", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property EMail (String)

    Public Property EMail As String Implements IRechenZentrum.EMail
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' No format check is made on the e-mail text in either direction; any validation
                ' has to come from the remote side through a PCSVBException, which then surfaces
                ' as a COMException.
                Return ClntOrbHelper.fns_(CheckRef(), "get_EMail", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_EMail", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property Bundesland (String)

    Public Property Bundesland As String Implements IRechenZentrum.Bundesland
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' Bundesland goes through the same string helpers as the contact fields, so a
                ' wrong value is passed through untouched to put_Bundesland.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Bundesland", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Bundesland", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property KVBezirk (String)

    Public Property KVBezirk As String Implements IRechenZentrum.KVBezirk
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' KVBezirk is read as a plain string, the same way as Bundesland.
                Return ClntOrbHelper.fns_(CheckRef(), "get_KVBezirk", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_KVBezirk", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property NachrichtenFilter (Variant)

    Public Property NachrichtenFilter As Object Implements IRechenZentrum.NachrichtenFilter
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' fnv_ returns an untyped Object, matching the Variant declaration, so callers
                ' must cast or inspect the result themselves, since this accessor performs no
                ' conversion.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_NachrichtenFilter", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As Object)
            Static paramNamesPT As String() = New String() {"value"}
            Try
                ' prc_vv forwards the Object as it is, so any array or other Variant content the
                ' remote side accepts can be written here without a type check on this side.
                ClntOrbHelper.prc_vv(CheckRef(), "put_NachrichtenFilter", paramNamesPT, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property


    'Property Zertifikat (Variant)

    Public ReadOnly Property Zertifikat As Object Implements IRechenZentrum.Zertifikat
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' Zertifikat is read-only, with no put operation, so the value can only be fetched
                ' and never assigned through this class.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Zertifikat", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property


    'Property Bindungen (Variant)

    Public ReadOnly Property Bindungen As Object Implements IRechenZentrum.Bindungen
        Get
            Static paramNamesPT As String() = New String() {}
            Try
                ' Bindungen is also read-only and comes back as an untyped Object from fnv_, with
                ' the same error mapping as every other accessor.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Bindungen", paramNamesPT)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property


End Class
