' Exposes settings of a KrankenhausKontakt object as properties that keep no data of their own.
' Each getter or setter hands Me.CheckRef, an operation name such as get_X or put_X, and an array
' of parameter names to a ClntOrbHelper call, together with any arguments. Which helper call is
' used depends on the property's type and on its arguments. Every accessor catches PCSVBException
' and rethrows it as a COMException with a shifted error code. Other exception types pass through
' unchanged. The accessors share no state beyond their own Static name arrays.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class KrankenhausKontakt
   Inherits IXRORIOObject
   Implements IKrankenhausKontakt

    ''' <summary>
    ''' Every read and every write goes through the helper, and nothing is cached here. The
    ''' operation names get_LVEDIKUR and put_LVEDIKUR are string literals, so renaming the property
    ''' does not change them.
    ''' </summary>
    Public Property LVEDIKUR() As String
        Get
            ' A Static local in an instance member is initialized once per instance and then
            ' reused, rather than allocated on each call. The empty array means the getter passes
            ' no named arguments.
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_LVEDIKUR", s_params)
            Catch ex As PCSVBException
                ' The error code is ex.number added to the fixed base -2146828288, so number 5
                ' becomes -2146828283. ex.p_description is carried over as the message, but the
                ' original exception is not attached as InnerException.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            ' The single name "value" lines up with the one argument passed after the array, so
            ' the names and the arguments must keep the same count and order.
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_LVEDIKUR", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property LV3014XML() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_LV3014XML", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_LV3014XML", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property LVPKV() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_LVPKV", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_LVPKV", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property LV3011BG() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_LV3011BG", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_LV3011BG", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property BetriebsSystem() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_BetriebsSystem", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_BetriebsSystem", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean properties read through fnb_ and write through prc_vb, while the String properties
    ''' above use fns_ and prc_vs.
    ''' </summary>
    Public Property NegativListeMelden() As Boolean
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_NegativListeMelden", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vb(Me.CheckRef, "put_NegativListeMelden", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Framework2035 and Framework40 repeat the Boolean pattern. Each accessor has its own Static
    ''' array, because a Static local belongs only to the accessor that declares it.
    ''' </summary>
    Public Property Framework2035() As Boolean
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_Framework2035", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vb(Me.CheckRef, "put_Framework2035", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property Framework40() As Boolean
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fnb_(Me.CheckRef, "get_Framework40", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vb(Me.CheckRef, "put_Framework40", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ProxyInfo is passed as a plain String both ways, with no parsing or checking on this side.
    ''' </summary>
    Public Property ProxyInfo() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_ProxyInfo", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static s_params As String() = {"value"}
            
            Try 
                ClntOrbHelper.prc_vs(Me.CheckRef, "put_ProxyInfo", s_params, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As the Default property, Feld lets callers write obj("Name") instead of obj.Feld("Name").
    ''' The field name is sent with both get_Feld and put_Feld. Values are typed Object, so any
    ''' field type passes through fnv_vs and prc_vsvv without conversion here.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Static s_params As String() = {"sFeldName"}
            
            Try 
                Return ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", s_params, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' Two names for two arguments: sFeldName first, then value, matching the order of the
            ' arguments in the call below.
            Static s_params As String() = {"sFeldName", "value"}
            
            Try 
                ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", s_params, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only: only a get_ operation is called, so none of the three Objekt properties ever
    ''' issues a put_ call.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' ObjektEintrag returns a String through fns_, unlike ObjektKennung and ObjektKriterien, which
    ''' return Object through fnv_.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static s_params As String() = {}
            
            Try 
                Return ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", s_params)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

End Class
