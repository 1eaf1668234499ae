' Sends a remote call carrying a fixed number of values and reads one value back. There is one
' procedure per value count, for counts between three and twenty-nine. Each procedure asks oObjRef
' for a request named by sFunction and writes its values in order onto the request's input stream.
' Each value is described by the type string at the same position in sArgs. After the request is
' invoked, an exception reply becomes a thrown exception; otherwise the reply struct "_a" is
' opened, one value is decoded into a1, and the struct is closed. Any failure on the way is logged
' through IDB.Orb.Orb.logErr and rethrown.
Imports System.Runtime.InteropServices
Partial Module ClntOrbHelper

    ''' <summary>
    ''' Same steps as the ten-value version, with 3 values. sArgs needs at least 3 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object)

        ' Everything from building the request to decoding the reply sits inside one Try. So an
        ' index error on a short sArgs, a failed invocation and a user exception built from the
        ' reply all reach the same logging Catch.
        Try
            ' Req and both of its streams are locals, so each call works on a request object of
            ' its own. The second argument is passed as False in every procedure here.
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All writes go to InArg before invokeReqst; nothing is written to it after the
            ' invocation.
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Values are appended in parameter order, and element k of sArgs describes value k+1.
            ' With sArgs = {t0, t1, t2}, a1 goes out as t0, a2 as t1 and a3 as t2. A two-element
            ' sArgs throws IndexOutOfRangeException on the third write, before anything is
            ' invoked.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))

            ' A True result is treated as an exception reply: ReadUserException(Req) builds the
            ' exception that is thrown. Because that Throw is inside the Try, the Catch below also
            ' logs it.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            ' OutRes is read only on the normal path; when invokeReqst returns True, this line is
            ' never reached.
            Dim _is As IDB.Orb.Stream = Req.OutRes

            ' readStructStart("_a") and readStructEnd bracket a single read, so any values after
            ' the first one in that struct are left unread by this method.
            _is.readStructStart("_a")
            ' The reply is decoded with sArgs(0), the same type string that encoded the outgoing
            ' a1, and the current a1 is handed in alongside it. If readVariant throws, this
            ' assignment does not happen.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' The bare Throw rethrows the same exception object with its original stack trace,
            ' after the log call has recorded it.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 4 values. sArgs needs at least 4 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object)

        ' The lifecycle matches the three-value procedure. A caller picking this one passes
        ' exactly four values and at least four type strings; sArgs entries past index 3 are never
        ' read.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' a1 through a4 pair with sArgs(0) through sArgs(3). A four-element sArgs is enough,
            ' while a three-element one throws on the last write of this block.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))

            ' On True the reply stream is never opened, and the exception from ReadUserException
            ' goes through the Catch.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The type string of the first outgoing value is reused to decode the reply, so
            ' changing sArgs(0) changes both how a1 is sent and how it is read back.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' Logging happens before the rethrow, so this call's failures are recorded here once;
            ' a caller that logs too records them a second time.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 5 values. sArgs needs at least 5 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object)

        ' Each call builds and invokes exactly one request; nothing is retried on failure.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' The stream order is the order of these five lines. Swapping two of them changes
            ' which position each value occupies in the request, even though the sArgs pairing
            ' stays the same.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))

            ' invokeReqst receives True here, as in every procedure in this module; only its
            ' Boolean result decides between the exception path and the reply path.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' a2 to a5 were written but are not read back, so their ByRef slots return unchanged
            ' to the caller.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' The same catch-all handles an out-of-range sArgs index, a failed invocation and a
            ' decoding error, logging each the same way.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 6 values. sArgs needs at least 6 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object)

        ' The six-value form follows the same four phases: build the request, write the values,
        ' invoke, decode the first value.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Indexes run from sArgs(0) for a1 up to sArgs(5) for a6. For example, a six-element
            ' sArgs is read completely, and a seventh element would be ignored.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))

            ' The exception is thrown from inside the Try, so it reaches the caller only after the
            ' Catch has logged it.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' readVariant gets the outgoing a1 along with its type string. The returned object
            ' then replaces a1 in the caller's variable.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' Nothing is swallowed: every path into this Catch ends in Throw.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 7 values. sArgs needs at least 7 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object)

        ' Seven values go out and one comes back; the request object is local and is not kept
        ' after the call.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Value n is written with sArgs(n-1), so a7 uses sArgs(6). A six-element sArgs stops
            ' at the last write with IndexOutOfRangeException, and the request is never invoked.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))

            ' The reply is examined only after every value has been written; a failure while
            ' writing skips the invocation entirely.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' Only one read happens between the struct brackets, whatever the number of values
            ' that were sent.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 8 values. sArgs needs at least 8 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object)

        ' The eight-value form keeps the write-invoke-decode order of the smaller forms.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Eight sequential writes: a1 through a8 against sArgs(0) through sArgs(7).
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))

            ' If this returns True, ReadUserException(Req) supplies the exception object that is
            ' thrown and logged.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The decoded reply replaces a1; the other seven ByRef parameters are not assigned
            ' anywhere in this procedure.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' The exception passes through logErr unchanged and is then rethrown as is.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the ten-value version, with 9 values. sArgs needs at least 9 entries.
    ''' Only a1 is overwritten from the reply.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object)

        ' The nine-value form matches the others except for the number of writes.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' sArgs must hold at least nine entries. Element 8 describes a9, and a shorter array
            ' fails before the request is sent.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))

            ' A True result means the reply path below is skipped.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The reply is decoded with the first type string, not the last, so sArgs(8) plays no
            ' part in reading the result.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' The ten-value form, the one the shorter procedures' summaries refer to. It writes a1 to a10
    ''' with sArgs(0) to sArgs(9), invokes sFunction on oObjRef, and decodes only the first value of
    ''' the "_a" reply struct back into a1. a2 to a10 are ByRef but are never assigned.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String,
        ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object)

        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Ten writes in parameter order; with sArgs of length 10, every element is used
            ' exactly once.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))

            ' A user exception built from Req is thrown inside the Try, so the Catch logs it
            ' before it leaves this procedure.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' a1 is both the first value sent and the only value received. Its outgoing content
            ' and sArgs(0) are both passed to readVariant.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object)

        ' The eleven-value form uses the same single-request flow with one more write than the
        ' ten-value form.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' a11 is written with sArgs(10), the highest index read here, so sArgs needs at least
            ' eleven entries.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))

            ' Invocation happens only after all eleven writes succeed.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' Whatever readVariant returns becomes the caller's a1; nothing else from the reply is
            ' kept.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object)

        ' The twelve-value form; the request, the streams and the error handling are the same as
        ' in the smaller forms.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Twelve writes, value n against sArgs(n-1), appended in this exact order.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))

            ' On an exception reply, the reply struct is never opened and a1 is left as it was
            ' sent.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The reply is bracketed by "_a" start and end calls around this one read.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object)

        ' The thirteen-value form; a caller with fourteen values has to use a larger procedure,
        ' since this one writes exactly thirteen.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' The last index used is sArgs(12). For example, an sArgs of length 13 is read fully;
            ' length 12 throws on the a13 write.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))

            ' A True result goes to ReadUserException, and the resulting exception is logged by
            ' the Catch and rethrown.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' Only a1 is decoded; a13 and the rest keep their caller values.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object)

        ' The fifteen-value form repeats the same request flow with fifteen writes.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' a1 through a15 pair with sArgs(0) through sArgs(14), written in parameter order.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))

            ' Nothing is read from OutRes unless this returns False.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The reply is decoded with sArgs(0), so the first value's declared type also applies
            ' to the returned value.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object)

        ' The sixteen-value form; its steps match the fifteen-value form plus one write.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Sixteen writes, the last using sArgs(15). An sArgs of fifteen elements throws there,
            ' before the request is invoked.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))

            ' The user-exception path throws from inside the Try, so it is logged on its way out.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' One read inside the "_a" bracket; a1 is reassigned only when this read returns
            ' without throwing.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object)

        ' The seventeen-value form, with the same build, write, invoke and decode sequence.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Value n uses sArgs(n-1), so a17 is written with sArgs(16).
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))

            ' Invocation follows the last write; a write failure means the request is never
            ' invoked.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The decoded object replaces the caller's a1; the sixteen other values go out only.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object)

        ' The eighteen-value form; each call creates its own request from oObjRef.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' sArgs needs at least eighteen entries. Element 17 describes a18, and shorter arrays
            ' fail during writing.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))
            OrbHelper.writeVariant(os, a18, sArgs(17))

            ' On True, ReadUserException(Req) supplies the thrown exception, and OutRes is left
            ' untouched.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The read is bracketed by the "_a" struct calls and uses the first type string.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, _
        ByRef a19 As Object)

        ' The nineteen-value form keeps the same order of request, writes, invoke and single read.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Nineteen writes in parameter order, ending with a19 and sArgs(18).
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))
            OrbHelper.writeVariant(os, a18, sArgs(17))
            OrbHelper.writeVariant(os, a19, sArgs(18))

            ' Only a True result diverts to the exception path; False continues to the reply.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' a1 takes the decoded value, and a2 through a19 come back as they were passed.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' The Extension attribute makes this procedure callable in method form on an OrbObjRef value,
    ''' with oObjRef bound to that instance and sFunction, sArgs and a1 to a25 passed as the
    ''' arguments. The procedures above lack the attribute and take oObjRef as an ordinary first
    ''' argument. Its body follows the same steps as the others, for twenty-five values.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, _
        ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, _
        ByRef a25 As Object)

        ' One Try covers the twenty-five writes, the invocation and the decoding, so any of them
        ' ends in the logging Catch.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' a1 through a25 pair with sArgs(0) through sArgs(24). For example, an sArgs of length
            ' 24 throws on the a25 write, before the request is sent.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))
            OrbHelper.writeVariant(os, a18, sArgs(17))
            OrbHelper.writeVariant(os, a19, sArgs(18))
            OrbHelper.writeVariant(os, a20, sArgs(19))
            OrbHelper.writeVariant(os, a21, sArgs(20))
            OrbHelper.writeVariant(os, a22, sArgs(21))
            OrbHelper.writeVariant(os, a23, sArgs(22))
            OrbHelper.writeVariant(os, a24, sArgs(23))
            OrbHelper.writeVariant(os, a25, sArgs(24))

            ' A True result throws the exception from ReadUserException(Req), and the Catch logs
            ' it.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' Only the first reply value is decoded, with sArgs(0), regardless of the twenty-five
            ' values sent.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' Logged and rethrown; a caller using the method form sees the same exception.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, _
        ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, _
        ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object)

        ' The twenty-eight-value form, with the same single-request flow as the others.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Twenty-eight writes in parameter order; the last, a28, uses sArgs(27), so sArgs
            ' needs at least twenty-eight entries.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))
            OrbHelper.writeVariant(os, a18, sArgs(17))
            OrbHelper.writeVariant(os, a19, sArgs(18))
            OrbHelper.writeVariant(os, a20, sArgs(19))
            OrbHelper.writeVariant(os, a21, sArgs(20))
            OrbHelper.writeVariant(os, a22, sArgs(21))
            OrbHelper.writeVariant(os, a23, sArgs(22))
            OrbHelper.writeVariant(os, a24, sArgs(23))
            OrbHelper.writeVariant(os, a25, sArgs(24))
            OrbHelper.writeVariant(os, a26, sArgs(25))
            OrbHelper.writeVariant(os, a27, sArgs(26))
            OrbHelper.writeVariant(os, a28, sArgs(27))

            ' Invocation happens only after all twenty-eight values are on InArg.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' a1 is replaced by the decoded reply; a2 to a28 are not assigned here.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, _
        ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, _
        ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, _
        ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, _
        ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, _
        ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object)

        ' The twenty-nine-value form, the largest here; it still returns just one value.
        Try
            Dim Req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim os As IDB.Orb.Stream = Req.InArg

            ' Value n is written with sArgs(n-1), from a1 with sArgs(0) to a29 with sArgs(28). An
            ' sArgs of length 28 throws on the last write, and the request is not invoked.
            OrbHelper.writeVariant(os, a1, sArgs(0))
            OrbHelper.writeVariant(os, a2, sArgs(1))
            OrbHelper.writeVariant(os, a3, sArgs(2))
            OrbHelper.writeVariant(os, a4, sArgs(3))
            OrbHelper.writeVariant(os, a5, sArgs(4))
            OrbHelper.writeVariant(os, a6, sArgs(5))
            OrbHelper.writeVariant(os, a7, sArgs(6))
            OrbHelper.writeVariant(os, a8, sArgs(7))
            OrbHelper.writeVariant(os, a9, sArgs(8))
            OrbHelper.writeVariant(os, a10, sArgs(9))
            OrbHelper.writeVariant(os, a11, sArgs(10))
            OrbHelper.writeVariant(os, a12, sArgs(11))
            OrbHelper.writeVariant(os, a13, sArgs(12))
            OrbHelper.writeVariant(os, a14, sArgs(13))
            OrbHelper.writeVariant(os, a15, sArgs(14))
            OrbHelper.writeVariant(os, a16, sArgs(15))
            OrbHelper.writeVariant(os, a17, sArgs(16))
            OrbHelper.writeVariant(os, a18, sArgs(17))
            OrbHelper.writeVariant(os, a19, sArgs(18))
            OrbHelper.writeVariant(os, a20, sArgs(19))
            OrbHelper.writeVariant(os, a21, sArgs(20))
            OrbHelper.writeVariant(os, a22, sArgs(21))
            OrbHelper.writeVariant(os, a23, sArgs(22))
            OrbHelper.writeVariant(os, a24, sArgs(23))
            OrbHelper.writeVariant(os, a25, sArgs(24))
            OrbHelper.writeVariant(os, a26, sArgs(25))
            OrbHelper.writeVariant(os, a27, sArgs(26))
            OrbHelper.writeVariant(os, a28, sArgs(27))
            OrbHelper.writeVariant(os, a29, sArgs(28))

            ' On True, the reply struct is not read and the exception built from Req is thrown and
            ' logged.
            If Req.invokeReqst(True) Then
                Throw ReadUserException(Req)
            End If
            Dim _is As IDB.Orb.Stream = Req.OutRes

            _is.readStructStart("_a")
            ' The reply's first value is decoded with sArgs(0) and stored in a1; twenty-eight
            ' values went out without coming back.
            a1 = OrbHelper.readVariant(_is, a1, sArgs(0))
            _is.readStructEnd()

        Catch ex As Exception
            ' Same handling as every procedure in this module: the exception is recorded through
            ' logErr, then rethrown with its stack trace intact.
            Call IDB.Orb.Orb.logErr("", "", ex)
            Throw
        End Try

    End Sub

End Module
