' Wraps remote calls through an OrbObjRef: one procedure with no arguments, one with a single
' in/out byte array, and ten with two to eleven in/out variant arguments. Each method builds a
' Request for the named function and writes its arguments into the InArg stream in parameter
' order. It then invokes the request and, if a user exception is reported, throws the exception
' built by ReadUserException. Otherwise it reads replacement values from OutRes, inside a struct
' tagged "_a", in the same order they were written. The sArgs array runs parallel to the argument
' list: entry i goes with argument i+1 on both the write and the read. Every failure is logged
' through Orb.logErr and rethrown unchanged.
Imports System
Imports IDB.Orb
Imports System.Reflection



Partial Module ClntOrbHelper
    ''' <summary>
    ''' Sends the named call with nothing written to its argument stream, and nothing is read back
    ''' into the caller. As an extension method it can be called with instance syntax on an
    ''' OrbObjRef.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String)
        Try
            ' The same request object supplies both the argument stream (InArg) and, after
            ' invocation, the reply stream (OutRes), so both must come from this one req.
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            ' A True result is treated as a user-exception reply. The exception built from req by
            ' ReadUserException is thrown here, so the Catch below logs it and rethrows it, and no
            ' result is read.
            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes

        Catch ex As Exception
            ' Plain Throw rethrows the same exception object with its original stack trace, so
            ' callers see the real failure point after it has been logged.
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Sends a byte array and replaces it with the array the reply returns. sArgs(0) accompanies
    ''' the array on both the write and the read, so sArgs needs at least one entry.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_ray(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1() As Byte)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream
            Dim x0 As New ByteSeq

            ' The count is UBound + 1, the element count of a zero-based array. For a 4-byte array
            ' UBound is 3, so 4 items are set; an empty array (UBound -1) gives 0. a1 must be an
            ' allocated array, because UBound on Nothing throws, and that exception is logged and
            ' rethrown.
            x0.setItems(a1, UBound(a1) + 1)
            ' The sequence is serialized before invocation, so a bad sArgs or array fails before
            ' anything is sent.
            x0.writeMe(args, 0, sArgs(0))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            ' The reply values sit inside a struct named "_a". The start and end markers must
            ' bracket the reads, or the stream position is wrong for whatever reads next.
            res.readStructStart("_a")

            ' The same ByteSeq object is reused to read the reply, so its Length now reflects the
            ' returned sequence rather than the one that was sent.
            x0.initByRead(res, 0, sArgs(0))
            ' ReDim without Preserve discards the caller's old contents and sizes a1 to the reply.
            ' A Length of 5 gives indices 0 to 4, and a Length of 0 gives ReDim a1(-1), an empty
            ' array.
            ReDim a1(x0.Length - 1)
            ' Copies the received bytes into the freshly sized array, so a1 only changes after the
            ' whole sequence has been read.
            x0.getItems(a1)

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Two in/out variants, written and read back in the order a1, a2. This method has no Extension
    ''' attribute, so it is called with the module name and the object reference as the first
    ''' argument.
    ''' </summary>
    Public Sub prc_rvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            ' writeVariant receives each value with its matching sArgs entry. sArgs shorter than
            ' the argument count raises an index error here, before the request is invoked.
            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            ' The current value is passed into readVariant, and its result replaces the caller's
            ' variable. If reading a2 fails, a1 already holds the reply value while a2 keeps the
            ' value that was sent.
            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))

            ' Closes the "_a" struct opened above. Reads inside it must stay in the same order as
            ' the writes.
            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Three in/out variants following the same write, invoke and read sequence as prc_rvrv; sArgs
    ''' needs at least three entries.
    ''' </summary>
    Public Sub prc_rvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            ' Reads run in write order. If a3 fails to read, a1 and a2 are already overwritten and
            ' a3 keeps its sent value.
            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Four in/out variants. This one carries the Extension attribute, so it can be called as
    ''' oObjRef.prc_rvrvrvrv(...).
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_rvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))

            ' Arguments are already serialized at this point. A user exception means none of a1 to
            ' a4 is reassigned.
            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Five in/out variants; sArgs(0) to sArgs(4) pair with a1 to a5 on both passes.
    ''' </summary>
    Public Sub prc_rvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            ' Like the other variants, the reply must start with the "_a" struct marker before any
            ' value is read.
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Six in/out variants; callers must pass an sArgs array with at least six entries.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            ' Each assignment writes back through ByRef, so caller variables change one by one as
            ' the reply is read, not all at once.
            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Seven in/out variants, following the same sequence as the smaller overloads.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))
            OrbHelper.writeVariant(args, a7, sArgs(6))

            ' When a user exception is thrown here, a1 to a7 keep exactly the values the caller
            ' passed in.
            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))
            a7 = OrbHelper.readVariant(res, a7, sArgs(6))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Eight in/out variants; the order of writeVariant calls must match the order of readVariant
    ''' calls below.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))
            OrbHelper.writeVariant(args, a7, sArgs(6))
            OrbHelper.writeVariant(args, a8, sArgs(7))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            ' Reads begin only after OutRes has been positioned inside "_a"; the index into sArgs
            ' is one less than the argument number.
            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))
            a7 = OrbHelper.readVariant(res, a7, sArgs(6))
            a8 = OrbHelper.readVariant(res, a8, sArgs(7))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Nine in/out variants; sArgs(8) is the last entry used, so sArgs needs at least nine entries.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))
            OrbHelper.writeVariant(args, a7, sArgs(6))
            OrbHelper.writeVariant(args, a8, sArgs(7))
            OrbHelper.writeVariant(args, a9, sArgs(8))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))
            a7 = OrbHelper.readVariant(res, a7, sArgs(6))
            a8 = OrbHelper.readVariant(res, a8, sArgs(7))
            a9 = OrbHelper.readVariant(res, a9, sArgs(8))

            ' Skipping this end marker would leave the reply stream inside the "_a" struct.
            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Ten in/out variants, using the same pattern as the smaller overloads.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))
            OrbHelper.writeVariant(args, a7, sArgs(6))
            OrbHelper.writeVariant(args, a8, sArgs(7))
            OrbHelper.writeVariant(args, a9, sArgs(8))
            ' The last argument pairs with sArgs(9); a shorter sArgs fails here and is logged and
            ' rethrown before invocation.
            OrbHelper.writeVariant(args, a10, sArgs(9))

            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))
            a7 = OrbHelper.readVariant(res, a7, sArgs(6))
            a8 = OrbHelper.readVariant(res, a8, sArgs(7))
            a9 = OrbHelper.readVariant(res, a9, sArgs(8))
            a10 = OrbHelper.readVariant(res, a10, sArgs(9))

            res.readStructEnd()
        Catch ex As Exception
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Eleven in/out variants, the largest arity here; sArgs needs at least eleven entries, up to
    ''' sArgs(10).
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object)
        Try
            Dim req As Request = oObjRef.Request(sFunction, False)
            Dim args As Stream = req.InArg
            Dim res As Stream

            OrbHelper.writeVariant(args, a1, sArgs(0))
            OrbHelper.writeVariant(args, a2, sArgs(1))
            OrbHelper.writeVariant(args, a3, sArgs(2))
            OrbHelper.writeVariant(args, a4, sArgs(3))
            OrbHelper.writeVariant(args, a5, sArgs(4))
            OrbHelper.writeVariant(args, a6, sArgs(5))
            OrbHelper.writeVariant(args, a7, sArgs(6))
            OrbHelper.writeVariant(args, a8, sArgs(7))
            OrbHelper.writeVariant(args, a9, sArgs(8))
            OrbHelper.writeVariant(args, a10, sArgs(9))
            OrbHelper.writeVariant(args, a11, sArgs(10))

            ' A True result from invokeReqst throws the user exception from req before any of a1
            ' to a11 is touched.
            If req.invokeReqst(True) Then
                Throw ReadUserException(req)
            End If

            res = req.OutRes
            res.readStructStart("_a")

            a1 = OrbHelper.readVariant(res, a1, sArgs(0))
            a2 = OrbHelper.readVariant(res, a2, sArgs(1))
            a3 = OrbHelper.readVariant(res, a3, sArgs(2))
            a4 = OrbHelper.readVariant(res, a4, sArgs(3))
            a5 = OrbHelper.readVariant(res, a5, sArgs(4))
            a6 = OrbHelper.readVariant(res, a6, sArgs(5))
            a7 = OrbHelper.readVariant(res, a7, sArgs(6))
            a8 = OrbHelper.readVariant(res, a8, sArgs(7))
            a9 = OrbHelper.readVariant(res, a9, sArgs(8))
            a10 = OrbHelper.readVariant(res, a10, sArgs(9))
            ' a11 is read last, so a failure on it leaves a1 to a10 already replaced by reply
            ' values.
            a11 = OrbHelper.readVariant(res, a11, sArgs(10))

            res.readStructEnd()
        Catch ex As Exception
            ' Logs with empty context strings and rethrows, so the caller still receives the
            ' original exception type.
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub

End Module
