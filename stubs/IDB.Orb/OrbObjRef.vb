' Stand-in for the ORB library IDB.Orb (not the real product): object references and requests.
' A request goes to the in-process stand-in server (StandInServer.Invoke in Server.vb).

''' <summary>What the proxy classes and plain references have in common.</summary>
Public Interface OrbObject
    Function getObjRef() As OrbObjRef
    Function setObjRef(ObjRef As OrbObjRef, Check As Boolean) As Boolean
End Interface

''' <summary>Base class of the proxy classes (PCSObject).</summary>
Public MustInherit Class AbstractBase
End Class

''' <summary>A reference to an object of the server: its key and its type id.</summary>
Public Class OrbObjRef
    Implements OrbObject

    Private _orb As OrbImpl
    Private _key As String
    Private _typeId As String

    Friend Sub New(orb As OrbImpl, key As String, typeId As String)
        _orb = orb
        _key = key
        Me.TypeId = If(typeId, "")
    End Sub

    ''' <summary>The repository id of the object's type ("" when not known yet).</summary>
    Public Property TypeId As String
        Get
            Return _typeId
        End Get
        Friend Set(value As String)
            _typeId = value
        End Set
    End Property

    Friend ReadOnly Property Key As String
        Get
            Return _key
        End Get
    End Property

    ''' <summary>The ORB this reference belongs to.</summary>
    Public ReadOnly Property Orb As OrbImpl
        Get
            Return _orb
        End Get
    End Property

    ''' <summary>A new request of operation on this object. bArg2 is taken as callers pass it and not used.</summary>
    Public Function Request(sOperation As String, Optional bArg2 As Boolean = True) As Request
        Return New Request(Me, sOperation)
    End Function

    ''' <summary>
    ''' Makes this a reference of type sId. With bCheck the server is asked (_is_a) first, and a
    ''' reference that is not of that type gives BadParamException.
    ''' </summary>
    Public Sub narrow(sId As String, bCheck As Boolean)
        If bCheck Then
            Dim oReq As Request = Request("_is_a")
            oReq.InArg.writeString(sId, "id")
            If oReq.invokeReqst() OrElse Not oReq.OutRes.readBoolean("_") Then
                Throw New BadParamException(0, 0, "object " & _key & " is not of type " & sId)
            End If
        End If
        TypeId = sId
    End Sub

    Public Function getObjRef() As OrbObjRef Implements OrbObject.getObjRef
        Return Me
    End Function

    ''' <summary>
    ''' Makes this reference name the object ObjRef names (narrowed to this reference's type id
    ''' with Check). Returns True only for Nothing, which leaves this reference as it is.
    ''' </summary>
    Public Function setObjRef(ObjRef As OrbObjRef, Check As Boolean) As Boolean Implements OrbObject.setObjRef
        If ObjRef Is Nothing Then Return True
        If TypeId <> "" Then ObjRef.narrow(TypeId, Check)
        _orb = ObjRef.Orb
        _key = ObjRef.Key
        TypeId = ObjRef.TypeId
        Return False
    End Function
End Class

''' <summary>One call: arguments go into InArg, invokeReqst sends it, the reply is in OutRes.</summary>
Public Class Request
    Private ReadOnly _target As OrbObjRef
    Private ReadOnly _operation As String
    Private ReadOnly _inArg As Stream
    Private _outRes As Stream

    Friend Sub New(target As OrbObjRef, operation As String)
        _target = target
        _operation = operation
        _inArg = New Stream(target.Orb.Http)
    End Sub

    Public ReadOnly Property InArg As Stream
        Get
            Return _inArg
        End Get
    End Property

    ''' <summary>The reply of the last invokeReqst, positioned at its start.</summary>
    Public ReadOnly Property OutRes As Stream
        Get
            Return _outRes
        End Get
    End Property

    ''' <summary>
    ''' Sends the request to the stand-in server. True: the reply holds a user exception. System
    ''' errors of the server come out as exceptions. bArg1 is taken as callers pass it and not used.
    ''' </summary>
    Public Function invokeReqst(Optional bArg1 As Boolean = True) As Boolean
        _target.Orb.Trace("request " & _target.Key & " " & _operation)
        _outRes = New Stream(_inArg.isHttp)
        Return StandInServer.Invoke(_target, _operation, _inArg, _outRes)
    End Function
End Class
