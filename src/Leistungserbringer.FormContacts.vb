' Reads and writes Bundesland, KVBezirk, HinweisText and the contact fields through remote calls,
' so nothing is cached locally. Each getter and setter passes CheckRef and an operation name
' ("get_" or "put_" plus the property name) to ClntOrbHelper. The String properties use fns_ and
' prc_vs, and the Object-typed HinweisText uses fnv_ and prc_vv. A PCSVBException from any call is
' rethrown as a COMException carrying its description and an HRESULT of -2146828288 plus its
' number. The parameter-name arrays are Static locals, built once per instance and then reused.
Partial Public NotInheritable Class Leistungserbringer
    Inherits IXRORIOObject
    Implements ILeistungserbringer

    Public Property Bundesland As String
        Get
            ' Static initialises this empty array once for this instance and reuses it on every
            ' read; being empty, it tells the helper the get operation sends no named arguments.
            Static paramNames As String() = New String() {}
            Try
                ' The operation string must match the remote name exactly; renaming the property
                ' without updating this literal would still compile but call a different
                ' operation. fns_ gives back the String result directly.
                Return ClntOrbHelper.fns_(CheckRef, "get_Bundesland", paramNames)
            Catch s As PCSVBException
                ' Only PCSVBException is translated, and other exceptions pass through unchanged.
                ' The HRESULT is -2146828288 (hex 800A0000) plus the number, so a number of 5
                ' gives -2146828283 (hex 800A0005), and the description becomes the COM message.
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            ' The single name "value" pairs with the one argument, AssmtRHS, in the call below, so
            ' the names and the arguments must stay equal in count and order.
            Static paramNames As String() = New String() {"value"}
            Try
                ' The write goes straight through, and no local copy is kept, so a later read
                ' returns whatever the remote side holds.
                ClntOrbHelper.prc_vs(CheckRef, "put_Bundesland", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Same get_/put_ pattern and error translation as Bundesland; only the operation names differ.
    ''' </summary>
    Public Property KVBezirk As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_KVBezirk", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_KVBezirk", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property HinweisText As Object
        Get
            Static paramNames As String() = New String() {}
            Try
                ' Because HinweisText is typed Object, fnv_ replaces fns_ and the result comes
                ' back untyped, so callers must cast it themselves.
                Return ClntOrbHelper.fnv_(CheckRef, "get_HinweisText", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As Object)
            Static paramNames As String() = New String() {"value"}
            Try
                ' This setter does no conversion or check of its own, and whatever the caller
                ' assigns is handed to prc_vv as is.
                ClntOrbHelper.prc_vv(CheckRef, "put_HinweisText", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The form-related properties (105, 300, 295) differ only in their operation names.
    ''' </summary>
    Public Property Ansprechpartner105 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                ' The form number is part of the remote operation name, so the suffix here must
                ' stay exactly as written.
                Return ClntOrbHelper.fns_(CheckRef, "get_Ansprechpartner105", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Ansprechpartner105", paramNames, AssmtRHS)
            Catch s As PCSVBException
                ' Setter failures get the same translation as getter failures, so callers catch
                ' COMException for both reads and writes.
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerTelefon105 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerTelefon105", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerTelefon105", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerFax105 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerFax105", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerFax105", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Operation names ending in 300 select this group, and the helper calls mirror the 105 group
    ''' one for one.
    ''' </summary>
    Public Property Ansprechpartner300 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_Ansprechpartner300", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Ansprechpartner300", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerTelefon300 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerTelefon300", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerTelefon300", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerFax300 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerFax300", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerFax300", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Operation names ending in 295 select this group, with the same fns_/prc_vs pairing as above.
    ''' </summary>
    Public Property Ansprechpartner295 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_Ansprechpartner295", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Ansprechpartner295", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerTelefon295 As String
        Get
            Static paramNames As String() = New String() {}
            Try
                ' The String from fns_ is returned unchanged, with no trimming or validation in
                ' this property.
                Return ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerTelefon295", paramNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal AssmtRHS As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ' Like the other setters here, this returns no confirmation, so a failure shows up
                ' only as the translated COMException.
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerTelefon295", paramNames, AssmtRHS)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property

End Class
