' Stand-in for the ORB library IDB.Orb (not the real product): the exceptions the client code
' throws and catches. User exceptions of the server (PCSVBException) derive from OrbException.

Public Class OrbException
    Inherits Exception

    Public Sub New(sMessage As String)
        MyBase.New(sMessage)
    End Sub

    ''' <summary>
    ''' Reads the members of a user exception after its type id, up to its struct end. This base
    ''' knows no members, so it passes over them.
    ''' </summary>
    Public Overridable Sub initByRead(oIn As Stream)
        oIn.readStructEnd()
    End Sub

    ''' <summary>Writes the exception as a struct: its type id (the class name here) and its message.</summary>
    Public Overridable Sub writeMe(oOut As Stream, Optional sLabel As String = "")
        oOut.writeStructStart(sLabel)
        oOut.writeString(Me.GetType().Name, "TypeId")
        oOut.writeString(Message, "message")
        oOut.writeStructEnd()
    End Sub
End Class

''' <summary>A value that does not fit (a sequence over its bound, a reference of another type).</summary>
Public Class BadParamException
    Inherits OrbException

    Public Sub New(lMinor As Integer, lCompleted As Integer, sMessage As String)
        MyBase.New(sMessage)
    End Sub
End Class

''' <summary>A stream that cannot be read or written as asked.</summary>
Public Class MarshalException
    Inherits OrbException

    Public Sub New(lMinor As Integer, lCompleted As Integer, sMessage As String)
        MyBase.New(sMessage)
    End Sub
End Class
