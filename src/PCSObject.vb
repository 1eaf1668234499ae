' Base for client-side wrappers around a remote CORBA object reference that is held in _oObjRef. A
' subclass supplies its type id through getId and its factory class name through ClassName. The
' reference arrives through setObjRef, either directly or through the StringRef setter, or
' CheckRef creates it lazily through the factory. Dispose asks the server to destroy the object
' unless NoDestroy is set, and then drops the reference.
Imports System.Runtime.InteropServices
Imports IDB.Orb

<ComVisible(False)>
Public MustInherit Class PCSObject : Inherits IDB.Orb.AbstractBase
    Implements OrbObject
    Implements IDisposable
    Protected _oObjRef As OrbObjRef
    Private _bNoDestroy As Boolean
    Protected MustOverride ReadOnly Property ClassName As String
    Public MustOverride Function getId() As String
    Protected Sub New()
    End Sub

    Friend Function thisOrbAbstractBase() As AbstractBase
        Return Me
    End Function

    Public Function isObjRef() As Boolean
        Return True
    End Function

    <DispId(0)>
    Public Function thisOrbObject() As OrbObject
        Return Me
    End Function

    ''' <summary>
    ''' A Nothing reference returns True and is stored without narrowing. Otherwise the reference is
    ''' narrowed to this subclass's type id. In both cases it is stored and passed to Connect.
    ''' </summary>
    Public Function setObjRef(ObjRef As OrbObjRef, Check As Boolean) As Boolean Implements OrbObject.setObjRef
        Dim bClient As Boolean
        If ObjRef Is Nothing Then
            bClient = True
        Else
            bClient = False
            ObjRef.narrow(getId(), Check)
        End If
        _oObjRef = ObjRef
        ClntOrbHelper.Connect(Me)
        Return bClient
    End Function

    Public Function getObjRef() As OrbObjRef Implements OrbObject.getObjRef
        Return _oObjRef
    End Function

    ''' <summary>
    ''' Runs only while a reference with an Orb exists. destroyed() runs only if the destroy request
    ''' returns normally. The Finally block clears the reference, so any later Dispose call does
    ''' nothing.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(disposing As Boolean)
        If Not _oObjRef Is Nothing AndAlso Not _oObjRef.Orb Is Nothing Then
            Try
                If Not _bNoDestroy Then
                    _oObjRef.Request("destroy").invokeReqst(False)
                    destroyed()
                End If
            Catch ex As Exception
            Finally
                _oObjRef = Nothing
            End Try
        End If
    End Sub

    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Overridable Property StringRef As String
        Get
            Return ClntOrbHelper.ObjRef2Str(thisOrbObject())
        End Get
        Set(value As String)
            ' Parses the string into a reference and installs it with Check set to True.
            thisOrbObject.setObjRef(ClntOrbHelper.Str2ObjRef(value), True)
        End Set
    End Property

    ''' <summary>
    ''' Wenn NoDestroy wahr ist, veranlaßt ein Dispose nicht, daß der CORBA Server Object Destroy ausführt.
    ''' </summary>
    Overridable Property NoDestroy As Boolean
        Get
            Return _bNoDestroy
        End Get
        Set(value As Boolean)
            _bNoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Hook for subclasses, called after a destroy request succeeds.
    ''' </summary>
    Protected Overridable Sub destroyed()
    End Sub

    ''' <summary>
    ''' Creates the reference only when none exists yet, by calling Create on the factory with the
    ''' key "Class" and ClassName. It stores the result directly without setObjRef, so no narrowing
    ''' or Connect happens here.
    ''' </summary>
    Protected Overridable Function CheckRef() As OrbObjRef
        Static aCreateKeys() As String = {"Class"}
        If _oObjRef Is Nothing Then
            ClntOrbHelper.CheckFactRef()
            _oObjRef = ClntOrbHelper.fnr_vs(ClntOrbHelper.oFactRef, "Create", aCreateKeys, ClassName)
        End If
        Return _oObjRef
    End Function

End Class
