' COM-visible concrete wrapper for the remote Ping object, whose only additions are its type id
' and factory class name. The public overrides delegate to PCSObject. The private IPing members
' forward to those public properties, so COM callers go through the same overridable code.
Imports System.Runtime.InteropServices
Imports IDB.Orb

<ComVisible(True), _
 Guid("95736DFE-B6DD-581F-8F79-3D65402B8A89"), _
 ProgId("PriteRia.Ping"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IPing))>
Public NotInheritable Class Ping : Inherits PCSObject : Implements IPing

    ''' <summary>
    ''' Returned by getId, so setObjRef narrows incoming references to this type.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Ping:1.0"

    Public Sub New()
    End Sub

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Passed to the factory's Create call by CheckRef.
    ''' </summary>
    Private Const _sClassName As String = "Ping"
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    Public Overrides Property StringRef As String
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Wenn NoDestroy wahr ist, veranlaßt ein Dispose nicht, daß der CORBA Server Object Destroy ausführt.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Maps IPing.StringRef onto the overridable public property.
    ''' </summary>
    Private Property StringRef1 As String Implements IPing.StringRef
        Get
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Maps IPing.NoDestroy the same way, so COM clients can stop Dispose from destroying the
    ''' server object.
    ''' </summary>
    Private Property NoDestroy1 As Boolean Implements IPing.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property
End Class
