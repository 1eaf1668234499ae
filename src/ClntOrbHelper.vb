Imports IDB.Orb
Imports IDB.Orb.OrbHelper
Imports IDB.Orb.Orb
Imports IDB.Orb.OrbHelper.Misc
Imports PriteRia.ClntOrbHelper
Imports Microsoft.VisualBasic.Information

Partial Module ClntOrbHelper
    ' The client's process-wide state. CorbaClient.InitClient sets it up under oInitLock and
    ' Disconnect releases it again, so that InitClient can set it up anew.
    Public ReadOnly oInitLock As New Object
    ''' <summary>
    ''' Disconnect does not clear this field, so it keeps its value after a teardown and when
    ''' InitClient runs again.
    ''' </summary>
    Public gProtokoll As String
    ''' <summary>
    ''' ObjRef2Str and Str2ObjRef both go through this ORB, so they work only between InitClient and
    ''' Disconnect. Outside that window the field is Nothing and those calls throw a
    ''' NullReferenceException.
    ''' </summary>
    Public oOrb As OrbImpl
    ''' <summary>
    ''' CheckFactRef tests only this field. Code that guards with CheckFactRef therefore relies on
    ''' InitClient setting it together with oOrb and oFactory.
    ''' </summary>
    Public oFactRef As OrbObjRef
    ''' <summary>
    ''' Disconnect disposes this proxy before clearing the field. Any other variable in the client
    ''' that still points at the same SessionFactory then holds a disposed object.
    ''' </summary>
    Public oFactory As SessionFactory

    ''' <summary>
    ''' Fails when there is no factory reference, that is before CorbaClient.InitClient or after
    ''' CorbaClient.Disconnect.
    ''' </summary>
    Public Sub CheckFactRef()
        If oFactRef Is Nothing Then
            Throw New InvalidOperationException("Keine Verbindung zum Server: CorbaClient.InitClient wurde nicht aufgerufen.")
        End If
    End Sub

    ''' <summary>
    ''' Called when a proxy gets its reference. The reference already names the ORB it belongs to,
    ''' so nothing has to be registered for it.
    ''' </summary>
    Public Sub Connect(ByVal oObject As OrbObject)
    End Sub

    ''' <summary>
    ''' Releases what CorbaClient.InitClient set up: the factory proxy (NoDestroy, so the server's
    ''' factory stays), its reference and the ORB.
    ''' </summary>
    Public Sub Disconnect()
        ' Taking the same lock that InitClient sets up under keeps a teardown from overlapping a
        ' setup on another thread. The fields are then not cleared while they are half assigned.
        SyncLock oInitLock
            ' The Nothing check lets Disconnect run a second time, or before any InitClient,
            ' without a NullReferenceException. Dispose has to come before the field is cleared,
            ' because oFactory is the only handle this code keeps to the proxy.
            If oFactory IsNot Nothing Then oFactory.Dispose()
            oFactory = Nothing
            oFactRef = Nothing
            oOrb = Nothing
        End SyncLock
    End Sub

    ''' <summary>
    ''' The proxy object for a reference: an object of the class of this assembly that the interface
    ''' name in sTypeId names ("IDL:IXRORIO/Auftrag:1.0" gives Auftrag); with sTypeId Nothing the
    ''' reference's own type id. The class's constructor does not run, so no second remote object
    ''' is created (Session's constructor would create one). Nothing for no reference.
    ''' </summary>
    Public Function ObjectIn(ByVal oObject As OrbObject, ByVal sTypeId As String) As Object
        ' A nil object read from a reply becomes Nothing here, so fno_, fno_vs and fno_vsvv return
        ' Nothing for it instead of failing.
        If oObject Is Nothing Then Return Nothing
        Dim oRef As OrbObjRef = oObject.getObjRef()
        ' fno_, fno_vs and fno_vsvv pass Nothing, so for them the class is always chosen by the
        ' type id carried in the reference itself.
        If sTypeId Is Nothing Then sTypeId = oRef.TypeId
        ' Example: for "IDL:A/B/Order:1.0", LastIndexOf(":") finds the colon before the version,
        ' which leaves "IDL:A/B/Order". A type id without any colon gives -1, and Substring(0, -1)
        ' then throws ArgumentOutOfRangeException.
        Dim sName As String = sTypeId.Substring(0, sTypeId.LastIndexOf(":"c))
        ' LastIndexOfAny finds the last "/" or ":", so "IDL:A/B/Order" becomes "Order" and
        ' "IDL:Order" also becomes "Order". If neither character is present the index is -1, and
        ' adding 1 keeps the whole string.
        sName = sName.Substring(sName.LastIndexOfAny(New Char() {"/"c, ":"c}) + 1)
        ' With throwOnError True, a name that matches no class in this assembly raises
        ' TypeLoadException instead of returning Nothing. With ignoreCase True, the interface name
        ' may differ in letter case from the class name. The namespace searched is the one
        ' ClntOrbHelper itself is declared in.
        Dim oType As Type = GetType(ClntOrbHelper).Assembly.GetType(GetType(ClntOrbHelper).Namespace & "." & sName, True, True)
        ' Because no constructor or field initializer runs, every field of the new object holds
        ' its default value. The cast throws InvalidCastException if the named class does not
        ' derive from OrbObject.
        Dim oProxy As OrbObject = CType(System.Runtime.Serialization.FormatterServices.GetUninitializedObject(oType), OrbObject)
        ' setObjRef is the only setup the uninitialized proxy receives, so it binds the object to
        ' the reference that was read from the reply.
        oProxy.setObjRef(oRef, False)
        Return oProxy
    End Function

    ''' <summary>
    ''' The reference to send for a proxy (or for a reference).
    ''' </summary>
    Public Function ObjectOut(ByVal oObject As Object) As OrbObjRef
        ' CType throws InvalidCastException for any argument that is not an OrbObject. An argument
        ' of Nothing passes the cast and then throws NullReferenceException at getObjRef.
        Return CType(oObject, OrbObject).getObjRef()
    End Function

    Public Function ObjRef2Str(ByVal oObject As OrbObject) As String
        ' Turns the proxy's reference into its string form through the process-wide ORB.
        ' Str2ObjRef goes in the opposite direction.
        Return oOrb.objectToString(oObject)
    End Function

    Public Function Str2ObjRef(ByVal sRef As String) As OrbObjRef
        ' Parses a string form back into a reference through the same ORB, so it needs the state
        ' that InitClient set up, just as ObjRef2Str does.
        Return oOrb.stringToObject(sRef)
    End Function

    ''' <summary>
    ''' The user exception in the reply of request: the server's IDL:PCS/VBException:1.0 as a
    ''' PCSVBException; any other type id as an OrbException that names it.
    ''' </summary>
    Public Function ReadUserException(ByVal request As Request) As OrbException
        ' Called only after invokeReqst has reported a user exception. OutRes therefore holds the
        ' body of that exception, not a normal result followed by an "_a" struct.
        With request.OutRes
            ' The exception body is a struct whose first field is its type id. Opening the struct
            ' first puts the stream at that field.
            .readStructStart()
            Dim sTypeId As String = .readString(, "TypeId")
            ' Only this type id is decoded further. For it, initByRead reads the rest of the
            ' struct from the same stream, continuing right after the type id that was just
            ' consumed.
            If sTypeId = PCSVBException.TypeId Then
                Dim oException As New PCSVBException(sTypeId)
                oException.initByRead(request.OutRes)
                Return oException
            End If
            ' For any other type id, the remaining fields of the struct stay unread. Each caller
            ' throws the returned exception at once, so OutRes is never read from again.
            Return New OrbException("Unbekannte Ausnahme des Servers: " & sTypeId)
        End With
    End Function

    ''' <summary>
    ''' The Extension attribute lets callers write oObjRef.fnb_(sFunction, sArgs) as if it were a
    ''' method of OrbObjRef. Only some helpers in this module carry the attribute, so the others
    ''' must be called with the reference as their first argument.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnb_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Boolean
        ' Each fn helper in this module has the same shape: get a request for sFunction, write the
        ' arguments in order, invoke it, then read the result and any returned arguments from
        ' OutRes.
        Try
            ' Each call asks the reference for its own request, so the argument stream and the
            ' reply stream of one call are not mixed with those of another.
            Dim request As Request = oObjRef.Request(sFunction)
            ' No argument is written, so sArgs is never indexed here and may hold no entries at
            ' all.
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' "_" is the name under which these typed reads take the function result. The variant
            ' results further down are read without passing a name.
            fnb_ = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Needs at least two names in sArgs. a2 is declared ByRef but is only sent: no "_a" struct is
    ''' read, so the caller's variable is left as it was.
    ''' </summary>
    Public Function fnb_vbvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Boolean, ByRef a2 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeBoolean(a1, sArgs(0))
                ' writeVariant is a module helper that takes the stream as a parameter. Even
                ' inside the With block it is therefore called with request.InArg explicitly, not
                ' through the leading dot.
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vbvv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is sent under sArgs(0), and the reply is read only for the Boolean result.
    ''' </summary>
    Public Function fnb_vl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeLong(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vl = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnb_vsvbvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As Boolean, ByRef a3 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeBoolean(a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vsvbvv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Seven arguments means sArgs needs at least seven names, sArgs(0) to sArgs(6), matched to a1
    ''' to a7 by position.
    ''' </summary>
    Public Function fnb_vsvlvyvlvsvsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As Integer, ByVal a3 As Byte, ByVal a4 As Integer, ByVal a5 As String, ByVal a6 As String, ByRef a7 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeLong(a2, sArgs(1))
                ' a3 is a Byte and goes out as an octet, so every value from 0 to 255, for example
                ' 200, is sent unchanged.
                .writeOctet(a3, sArgs(2))
                .writeLong(a4, sArgs(3))
                .writeString(a5, sArgs(4))
                .writeString(a6, sArgs(5))
                ' a7 is ByRef, yet the reply is read only for the result, so the call does not
                ' change the caller's a7.
                writeVariant(request.InArg, a7, sArgs(6))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vsvlvyvlvsvsvv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' All three arguments are ByVal, so the only thing taken from the reply is the Boolean result.
    ''' </summary>
    Public Function fnb_vsvsvb(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As Boolean) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                .writeBoolean(a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vsvsvb = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Here a4 is both sent and returned. After the Boolean result, the reply carries a4's new
    ''' value inside an "_a" struct.
    ''' </summary>
    Public Function fnb_vsvsvsrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As String, ByRef a4 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                .writeString(a3, sArgs(2))
                writeVariant(request.InArg, a4, sArgs(3))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnb_vsvsvsrv = .readBoolean("_")
                .readStructStart("_a")
                ' readVariant receives a4's current value and its name, and a4 is then overwritten
                ' with what it returns. The caller's variable therefore ends up with the value
                ' read from the reply.
                a4 = readVariant(request.OutRes, a4, sArgs(3))
                ' Closing "_a" completes the reply. Each readStructStart in these helpers is
                ' paired with exactly one readStructEnd.
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Both a2 and a3 are ByRef and both are sent, but only a3 is read back. a2 keeps the caller's
    ''' value.
    ''' </summary>
    Public Function fnb_vsvvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object, ByRef a3 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnb_vsvvrv = .readBoolean("_")
                .readStructStart("_a")
                ' Index 2 is a3's position, so a3 is read back under the same name it was written
                ' with.
                a3 = readVariant(request.OutRes, a3, sArgs(2))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Takes the same arguments as fnb_vsvvrv, but the reply is read only for the result, so
    ''' neither a2 nor a3 changes.
    ''' </summary>
    Public Function fnb_vsvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object, ByRef a3 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vsvvvv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is sent as a variant under sArgs(0). The reply yields only the Boolean result.
    ''' </summary>
    Public Function fnb_vv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            writeVariant(request.InArg, a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Both variants are ByRef but only sent. With no "_a" struct read, the caller's variables keep
    ''' the values they had.
    ''' </summary>
    Public Function fnb_vvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object) As Boolean
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnb_vvvv = request.OutRes.readBoolean("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The Date result goes through the readDate helper, which takes the stream and the name "_" as
    ''' parameters instead of being called on OutRes.
    ''' </summary>
    Public Function fnd_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Date
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No argument is written, so sArgs is not used, just as in fnb_.
            fnd_ = readDate(request.OutRes, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' A single String goes out under sArgs(0), and the Date result is read the same way as in
    ''' fnd_.
    ''' </summary>
    Public Function fnd_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As Date
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnd_vs = readDate(request.OutRes, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The result is read with readFloat, a 32-bit floating-point field that matches the Single
    ''' return type.
    ''' </summary>
    Public Function fnf_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Single
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnf_ = request.OutRes.readFloat("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The result is read with readShort, a 16-bit field that matches the Short return type.
    ''' </summary>
    Public Function fni_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Short
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fni_ = request.OutRes.readShort("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Marked as an extension like fnb_, so it can be called as oObjRef.fnl_(sFunction, sArgs).
    ''' readLong yields the 32-bit Integer result.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnl_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Integer
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnl_ = request.OutRes.readLong("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is a Short sent with writeShort, while the result comes back as a 32-bit Integer.
    ''' Argument and result use different widths.
    ''' </summary>
    Public Function fnl_vi(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Short) As Integer
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeShort(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnl_vi = request.OutRes.readLong("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' One String goes out under sArgs(0), and only the Integer result is read.
    ''' </summary>
    Public Function fnl_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As Integer
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnl_vs = request.OutRes.readLong("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a2 is ByRef but is only written, so the reply supplies nothing except the Integer result.
    ''' </summary>
    Public Function fnl_vsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object) As Integer
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnl_vsvv = request.OutRes.readLong("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The reference in the reply is wrapped in a proxy by ObjectIn. A nil reference therefore
    ''' returns Nothing.
    ''' </summary>
    Public Function fno_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' ObjectIn throws TypeLoadException when no class in this assembly matches the
            ' reference's interface name. That exception is raised inside this Try, so it is
            ' logged and rethrown like a server failure.
            fno_ = ObjectIn(request.OutRes.readObject("_"), Nothing)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Sends one String, then wraps the returned reference in a proxy just as fno_ does.
    ''' </summary>
    Public Function fno_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fno_vs = ObjectIn(request.OutRes.readObject("_"), Nothing)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a2 is ByRef but only sent. The reply's only content is the object reference turned into a
    ''' proxy.
    ''' </summary>
    Public Function fno_vsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fno_vsvv = ObjectIn(request.OutRes.readObject("_"), Nothing)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Unlike fno_, this returns the reference as read, without creating a proxy class for it. The
    ''' CType throws InvalidCastException if readObject yields something that is not an OrbObjRef.
    ''' </summary>
    Public Function fnr_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As OrbObjRef
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnr_ = CType(request.OutRes.readObject("_"), OrbObjRef)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Sends one String and returns the raw reference, the same way fnr_ does.
    ''' </summary>
    Public Function fnr_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As OrbObjRef
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnr_vs = CType(request.OutRes.readObject("_"), OrbObjRef)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' readString's first parameter is left out, so its default applies and "_" is passed as the
    ''' name. Marked as an extension like fnb_.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fns_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_ = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is a Short sent with writeShort, and only the String result is read.
    ''' </summary>
    Public Function fns_vi(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Short) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeShort(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vi = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is a 32-bit Integer sent with writeLong, and only the String result is read.
    ''' </summary>
    Public Function fns_vl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeLong(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vl = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a2 goes out after a1 and comes back inside "_a", after the String result. a1 is only sent.
    ''' </summary>
    Public Function fns_vlrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As Object) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fns_vlrv = .readString(, "_")
                .readStructStart("_a")
                ' Index 1 matches a2's position, the same name a2 was written under.
                a2 = readVariant(request.OutRes, a2, sArgs(1))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a2 and a3 are ByRef but only sent. The String result is the only thing read.
    ''' </summary>
    Public Function fns_vlvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As Object, ByRef a3 As Object) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vlvvvv = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' One String in, one String out, with nothing returned through the arguments.
    ''' </summary>
    Public Function fns_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vs = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Of the three arguments, only a3 returns. Its new value is read from "_a" under sArgs(2).
    ''' </summary>
    Public Function fns_vsvsrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByRef a3 As Object) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fns_vsvsrv = .readString(, "_")
                .readStructStart("_a")
                a3 = readVariant(request.OutRes, a3, sArgs(2))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Both variants are ByRef but only sent, so the String result is the only thing read.
    ''' </summary>
    Public Function fns_vsvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object, ByRef a3 As Object) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vsvvvv = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is written as a variant, and the reply yields only the String result.
    ''' </summary>
    Public Function fns_vv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object) As String
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            writeVariant(request.InArg, a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            fns_vv = request.OutRes.readString(, "_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The variant result is read by passing only the stream, without the "_" name that the typed
    ''' reads take.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnv_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            If request.invokeReqst() Then Throw ReadUserException(request)
            fnv_ = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' a1 is an Integer passed ByRef. It is sent with writeLong and its new value is read back with
    ''' readLong inside "_a". a2 is sent but never returned.
    ''' </summary>
    Public Function fnv_rlvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Integer, ByRef a2 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_rlvv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' a1 is read under sArgs(0), the same name it was written with, and assigned only
                ' after the result has been read.
                a1 = .readLong(sArgs(0))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_rs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            ' sArgs(i) gives the name for argument i+1. sArgs must hold at least one entry per
            ' argument, or the index error is raised here and then logged and rethrown like a
            ' server failure.
            request.InArg.writeString(a1, sArgs(0))
            ' invokeReqst returns True when the server answered with its own error. That error is
            ' read from the request and thrown inside the Try, so it is logged below like any
            ' other failure, and nothing is read from OutRes.
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                ' The function result is read before the "_a" struct, so the reply holds the
                ' result first and the returned arguments after it. Swapping these reads would
                ' misread both.
                fnv_rs = readVariant(request.OutRes)
                .readStructStart("_a")
                ' a1 is assigned only once the result and the struct start have been read. If
                ' either of those reads fails, the caller's a1 keeps its old value.
                a1 = .readString(, sArgs(0))
                .readStructEnd()
            End With
        Catch e As Exception
            ' Every failure is logged here before being passed on, including the server's own
            ' error, a bad sArgs index and a failed read. The bare Throw passes on the original
            ' exception with its stack trace.
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Both arguments are ByRef, and both come back in "_a" in the order they were written, a1 and
    ''' then a2.
    ''' </summary>
    Public Function fnv_rsrl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As String, ByRef a2 As Integer) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                ' Arguments are written in declaration order, which must match the order the
                ' server's operation expects. The names in sArgs do not reorder them.
                .writeString(a1, sArgs(0))
                ' A VB Integer is 32 bits, the same width as a CORBA long, so writeLong and
                ' readLong carry it without narrowing.
                .writeLong(a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_rsrl = readVariant(request.OutRes)
                .readStructStart("_a")
                a1 = .readString(, sArgs(0))
                ' If this read fails, a1 has already been assigned. A variable passed for a1 can
                ' then hold the new string even though the call throws.
                a2 = .readLong(sArgs(1))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Marked as an extension, so it can be called as oObjRef.fnv_rsvs(...). a1 is ByRef and a2 is
    ''' ByVal.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnv_rsvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As String, ByVal a2 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_rsvs = readVariant(request.OutRes)
                .readStructStart("_a")
                ' a2 is ByVal and only sent, so only a1 comes back in "_a".
                a1 = .readString(, sArgs(0))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Needs at least four names in sArgs. All four arguments come back, so a failure partway
    ''' through "_a" can leave a1 already updated while a4 still holds the value that was sent.
    ''' </summary>
    Public Function fnv_rvrvrvrb(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Boolean) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
                .writeBoolean(a4, sArgs(3))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_rvrvrvrb = readVariant(request.OutRes)
                .readStructStart("_a")
                ' The variants come back in the same order they were written, with the Boolean a4
                ' last inside "_a".
                a1 = readVariant(request.OutRes, a1, sArgs(0))
                a2 = readVariant(request.OutRes, a2, sArgs(1))
                a3 = readVariant(request.OutRes, a3, sArgs(2))
                a4 = .readBoolean(sArgs(3))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_rvvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByVal a2 As String) As Object

        Try
            Dim request As Request = oObjRef.Request(sFunction)

            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With

            ' A user exception is thrown before OutRes is touched, so a1 is not reassigned when
            ' the server reports an error.
            If request.invokeReqst() Then
                Throw ReadUserException(request)
            End If

            With request.OutRes

                fnv_rvvs = readVariant(request.OutRes)

                .readStructStart("_a")
                ' a1 is both sent and returned, while a2 is only sent.
                a1 = readVariant(request.OutRes, a1, sArgs(0))
                .readStructEnd()

            End With

        Catch ex As Exception
            logErr("", "", ex)
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Eleven arguments means sArgs needs at least eleven names, sArgs(0) to sArgs(10).
    ''' </summary>
    Public Function fnv_vbvbvsrvvvvvvvvvvvvvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Boolean, ByVal a2 As Boolean, ByVal a3 As String, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeBoolean(a1, sArgs(0))
                .writeBoolean(a2, sArgs(1))
                .writeString(a3, sArgs(2))
                writeVariant(request.InArg, a4, sArgs(3))
                writeVariant(request.InArg, a5, sArgs(4))
                writeVariant(request.InArg, a6, sArgs(5))
                writeVariant(request.InArg, a7, sArgs(6))
                writeVariant(request.InArg, a8, sArgs(7))
                writeVariant(request.InArg, a9, sArgs(8))
                writeVariant(request.InArg, a10, sArgs(9))
                ' a11 is written last, so both its write and its read in "_a" use sArgs(10).
                writeVariant(request.InArg, a11, sArgs(10))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vbvbvsrvvvvvvvvvvvvvrv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' Only a4 and a11 come back in the "_a" struct, in that order. a5 to a10 are
                ' declared ByRef but are never assigned here, so the caller's variables keep the
                ' values that were sent.
                a4 = readVariant(request.OutRes, a4, sArgs(3))
                ' a11 is read straight after a4 because only those two are in "_a". Adding a read
                ' between them would take a11's field for another argument.
                a11 = readVariant(request.OutRes, a11, sArgs(10))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Dates go out through the writeDate helper, which takes the stream as a parameter the same
    ''' way writeVariant does.
    ''' </summary>
    Public Function fnv_vdvdvlvb(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Date, ByVal a2 As Date, ByVal a3 As Integer, ByVal a4 As Boolean) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeDate(request.InArg, a1, sArgs(0))
                writeDate(request.InArg, a2, sArgs(1))
                ' a3 is a 32-bit Integer and is written with writeLong, after the two dates.
                .writeLong(a3, sArgs(2))
                .writeBoolean(a4, sArgs(3))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' This operation returns only its result. There is no "_a" struct to read, and every
            ' argument is ByVal.
            fnv_vdvdvlvb = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            ' a1 is the only argument, so sArgs needs just one entry.
            request.InArg.writeLong(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result comes back, because a1 is ByVal.
            fnv_vl = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vlrsrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As String, ByRef a3 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                ' a1 is written first under sArgs(0), but it does not return, so the reads below
                ' start at index 1.
                .writeLong(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vlrsrv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' a1 is only sent. The "_a" struct holds a2 and then a3, matching their write
                ' order.
                a2 = .readString(, sArgs(1))
                a3 = readVariant(request.OutRes, a3, sArgs(2))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Seven arguments means sArgs(0) to sArgs(6). a5 is a ByVal String placed between the
    ''' variants, so its name is sArgs(4).
    ''' </summary>
    Public Function fnv_vlrsvvvvvsvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As String, ByRef a3 As Object, ByRef a4 As Object, ByVal a5 As String, ByRef a6 As Object, ByRef a7 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
                writeVariant(request.InArg, a4, sArgs(3))
                .writeString(a5, sArgs(4))
                writeVariant(request.InArg, a6, sArgs(5))
                writeVariant(request.InArg, a7, sArgs(6))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vlrsvvvvvsvvvv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' Only a2 is read back. a3, a4, a6 and a7 are declared ByRef but are only sent, so
                ' they keep the caller's values.
                a2 = .readString(, sArgs(1))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vlrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            ' The "_a" struct that follows holds only a2, because a1 is ByVal and only sent.
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vlrv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' Index 1 is a2's position, so a2 is read back under the name it was written with.
                a2 = readVariant(request.OutRes, a2, sArgs(1))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vlrvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByRef a2 As Object, ByRef a3 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeLong(a1, sArgs(0))
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vlrvvv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' Only a2 returns. a3 is ByRef but only sent, so it keeps the caller's value.
                a2 = readVariant(request.OutRes, a2, sArgs(1))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vlvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Integer, ByVal a2 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                ' a1 goes out with writeLong and a2 with writeString, in declaration order.
                .writeLong(a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result comes back, because both arguments are ByVal.
            fnv_vlvs = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Marked as an extension, so it can be called as oObjRef.fnv_vs(sFunction, sArgs, a1).
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnv_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            request.InArg.writeString(a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result comes back, because a1 is ByVal.
            fnv_vs = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' The two Dates are written with writeDate, between the String a1 and the variant a4, so their
    ''' names are sArgs(1) and sArgs(2).
    ''' </summary>
    Public Function fnv_vsvdvdvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As Date, ByVal a3 As Date, ByRef a4 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                writeDate(request.InArg, a2, sArgs(1))
                writeDate(request.InArg, a3, sArgs(2))
                writeVariant(request.InArg, a4, sArgs(3))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No returned arguments are read, so a4 keeps the caller's value even though it is
            ' ByRef.
            fnv_vsvdvdvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Twelve arguments means sArgs needs at least twelve names, sArgs(0) to sArgs(11).
    ''' </summary>
    Public Function fnv_vsvsvbvbvsrvvvrvvvvvvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As Boolean, ByVal a4 As Boolean, ByVal a5 As String, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                .writeBoolean(a3, sArgs(2))
                .writeBoolean(a4, sArgs(3))
                .writeString(a5, sArgs(4))
                writeVariant(request.InArg, a6, sArgs(5))
                writeVariant(request.InArg, a7, sArgs(6))
                writeVariant(request.InArg, a8, sArgs(7))
                writeVariant(request.InArg, a9, sArgs(8))
                writeVariant(request.InArg, a10, sArgs(9))
                writeVariant(request.InArg, a11, sArgs(10))
                writeVariant(request.InArg, a12, sArgs(11))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            With request.OutRes
                fnv_vsvsvbvbvsrvvvrvvvvvvvvv = readVariant(request.OutRes)
                .readStructStart("_a")
                ' The "_a" struct carries a6 and then a8, nothing else. a7 and a9 to a12 are sent
                ' but never updated, so the reads here must stay in the order a6, a8.
                a6 = readVariant(request.OutRes, a6, sArgs(5))
                ' a8 is read with sArgs(7), its own name, even though it is the second field
                ' inside "_a".
                a8 = readVariant(request.OutRes, a8, sArgs(7))
                .readStructEnd()
            End With
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vsvsvdvdvb(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As Date, ByVal a4 As Date, ByVal a5 As Boolean) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                ' The dates sit at positions 2 and 3, so they are written under sArgs(2) and
                ' sArgs(3).
                writeDate(request.InArg, a3, sArgs(2))
                writeDate(request.InArg, a4, sArgs(3))
                .writeBoolean(a5, sArgs(4))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result comes back, because all five arguments are ByVal.
            fnv_vsvsvdvdvb = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vsvsvdvdvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As Date, ByVal a4 As Date, ByRef a5 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                ' The dates come after the two Strings, at positions 2 and 3, and the variant a5
                ' comes last under sArgs(4).
                writeDate(request.InArg, a3, sArgs(2))
                writeDate(request.InArg, a4, sArgs(3))
                writeVariant(request.InArg, a5, sArgs(4))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No returned arguments are read, so a5 keeps the caller's value even though it is
            ' ByRef.
            fnv_vsvsvdvdvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vsvsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByRef a3 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                ' a3 is the last argument and is written under sArgs(2).
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No returned arguments are read, so a3 keeps the caller's value even though it is
            ' ByRef.
            fnv_vsvsvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                ' a2 is written as a variant under sArgs(1), after the String a1.
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No returned arguments are read, so a2 keeps the caller's value even though it is
            ' ByRef.
            fnv_vsvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vsvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object, ByRef a3 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                .writeString(a1, sArgs(0))
                ' The two variants follow a1 under sArgs(1) and sArgs(2).
                writeVariant(request.InArg, a2, sArgs(1))
                writeVariant(request.InArg, a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' No returned arguments are read, so a2 and a3 keep the caller's values even though
            ' they are ByRef.
            fnv_vsvvvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Marked as an extension, so it can be called as oObjRef.fnv_vv(sFunction, sArgs, a1).
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnv_vv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            writeVariant(request.InArg, a1, sArgs(0))
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result is read, so a1 is left as the caller passed it.
            fnv_vv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Marked as an extension. The variant a1 goes first and the String a2 second, which is the
    ''' reverse of the order in fnv_vs-style helpers.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function fnv_vvvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByVal a2 As String) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result is read, so a1 is left as the caller passed it.
            fnv_vvvs = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vvvsvl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByVal a2 As String, ByVal a3 As Integer) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                .writeString(a2, sArgs(1))
                ' a3 is a 32-bit Integer written with writeLong as the last argument, under
                ' sArgs(2).
                .writeLong(a3, sArgs(2))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result is read, so a1 is left as the caller passed it.
            fnv_vvvsvl = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    Public Function fnv_vvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object) As Object
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            With request.InArg
                writeVariant(request.InArg, a1, sArgs(0))
                ' The two variants are written in order under sArgs(0) and sArgs(1).
                writeVariant(request.InArg, a2, sArgs(1))
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' Only the result is read, so a1 and a2 are left as the caller passed them.
            fnv_vvvv = readVariant(request.OutRes)
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns a single octet read under the name "_", following the same call shape as the other
    ''' no-argument helpers.
    ''' </summary>
    Public Function fny_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String) As Byte
        Try
            Dim request As Request = oObjRef.Request(sFunction)
            ' The operation takes no arguments, so nothing is written and sArgs is never read.
            With request.InArg
            End With
            If request.invokeReqst() Then Throw ReadUserException(request)
            ' A CORBA octet is an unsigned 8-bit value, which matches the Byte return type.
            fny_ = request.OutRes.readOctet("_")
        Catch e As Exception
            logErr("", "", e)
            Throw
        End Try
    End Function

End Module
