' Each property forwards its getter and setter to ClntOrbHelper as a named operation. It passes
' CheckRef() first, then a parameter-name array, then the new value for setters. The operation
' name is the property name prefixed with get_ or put_, with Ü spelled Ue. The helper call follows
' the value type: fnb_ and prc_vb for Boolean, fns_ and prc_vs for String, fnv_ and prc_vv for
' Object. Nothing is cached here, so every read and write makes its own helper call, and any
' PCSVBException is rethrown as a COMException with the same description.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Leistungserbringer
	Inherits IXRORIOObject
	Implements ILeistungserbringer

    ''' <summary>
    ''' Both accessors turn a PCSVBException into a COMException whose HRESULT is -2146828288 plus
    ''' ex.number. For example, ex.number 5 yields -2146828283, so a COM caller gets the number back
    ''' by subtracting that base.
    ''' </summary>
    Public Property AbrechnungsCodeÜberschreiben105() As Boolean
        Get
            ' A Static local in an instance member is initialised once per instance and reused on
            ' later calls. The empty array means the getter sends no named arguments.
            Static argNames As String() = New String() {}
            Try
                ' The operation name spells Ü as Ue, so renaming the property does not change
                ' which remote name is called, and the reverse holds too.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_AbrechnungsCodeUeberschreiben105", argNames)
            Catch ex As PCSVBException
                ' Only PCSVBException is translated here; any other exception raised by CheckRef
                ' or the helper propagates unchanged.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            ' The single name "value" pairs with the one value argument passed after it. The array
            ' length and order must match the arguments supplied to prc_vb.
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_AbrechnungsCodeUeberschreiben105", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This matches the 105 variant and differs only in the operation names ending in 300. Reading
    ''' or writing one variant does not touch the other in this class.
    ''' </summary>
    Public Property AbrechnungsCodeÜberschreiben300() As Boolean
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_AbrechnungsCodeUeberschreiben300", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_AbrechnungsCodeUeberschreiben300", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String values travel through fns_ and prc_vs. Nothing here checks for Nothing, empty text or
    ''' format, so whatever the caller assigns is passed on as is.
    ''' </summary>
    Public Property Umsatzsteuernummer() As String
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Umsatzsteuernummer", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Umsatzsteuernummer", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Boolean flag uses the same fnb_ and prc_vb pair as the override flags. Only the
    ''' operation name tells the helper which setting is meant.
    ''' </summary>
    Public Property UmsatzsteuerBefreit() As Boolean
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_UmsatzsteuerBefreit", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_UmsatzsteuerBefreit", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As Object, the table is read with fnv_ and written with prc_vv with no type check here. The
    ''' caller decides what shape is sent and must handle whatever comes back.
    ''' </summary>
    Public Property SkontoTabelle() As Object
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_SkontoTabelle", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_SkontoTabelle", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The 105 and 300 groups repeat the unsuffixed tax number, exemption flag and discount table,
    ''' each under its own operation names. This class copies no value from one group to another.
    ''' </summary>
    Public Property Umsatzsteuernummer105() As String
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Umsatzsteuernummer105", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Umsatzsteuernummer105", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter use the ...105 operation names, so they are independent of
    ''' UmsatzsteuerBefreit.
    ''' </summary>
    Public Property UmsatzsteuerBefreit105() As Boolean
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_UmsatzsteuerBefreit105", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_UmsatzsteuerBefreit105", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The value is passed through as Object in both directions, exactly like SkontoTabelle, but
    ''' under the ...105 operation names.
    ''' </summary>
    Public Property SkontoTabelle105() As Object
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_SkontoTabelle105", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_SkontoTabelle105", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is the 300 counterpart of Umsatzsteuernummer, with the same unchecked string
    ''' pass-through.
    ''' </summary>
    Public Property Umsatzsteuernummer300() As String
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Umsatzsteuernummer300", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Umsatzsteuernummer300", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is the 300 counterpart of the exemption flag and follows the same Boolean helper pair.
    ''' </summary>
    Public Property UmsatzsteuerBefreit300() As Boolean
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_UmsatzsteuerBefreit300", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static argNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_UmsatzsteuerBefreit300", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' When adding another property in this pattern, keep the get_/put_ names, the helper variant
    ''' for the value type and the argNames array in step with one another.
    ''' </summary>
    Public Property SkontoTabelle300() As Object
        Get
            Static argNames As String() = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_SkontoTabelle300", argNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static argNames As String() = New String() {"value"}
            Try
                ' An exception thrown by prc_vv other than PCSVBException leaves this setter
                ' untranslated.
                ClntOrbHelper.prc_vv(CheckRef(), "put_SkontoTabelle300", argNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

End Class
