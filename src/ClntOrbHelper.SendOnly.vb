Partial Friend Module ClntOrbHelper

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 2 arguments. sArgs needs at least 2 entries.
    ''' Nothing is read back.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object)

        ' The Try wraps every step from building the request to invoking it, so a failure anywhere
        ' takes one path: it is logged in the Catch below and then passed to the caller unchanged.
        ' Because of the Extension attribute, a caller in this assembly can write
        ' oObjRef.prc_vvvv(name, codes, x, y), and oObjRef binds to the first parameter.
        Try
            ' A new request for the operation named by sFunction is made on each call and held
            ' only in this local. If oObjRef is Nothing, this member call throws
            ' NullReferenceException, which is logged and rethrown below before anything is sent.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The argument stream is fetched once and kept. Both writes below therefore append to
            ' the same stream of this one request, in the order they run.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 is written first, paired with the type code in sArgs(0). This method passes the
            ' code straight to writeVariant and does not check it itself.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            ' Worked case: with sArgs = {c1}, a1 is written, then reading sArgs(1) throws
            ' IndexOutOfRangeException. The Catch logs and rethrows it, invokeReqst never runs,
            ' and the half-filled request is dropped with the local.
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            ' Invocation waits until both writes have succeeded. On a False result, control falls
            ' through to the end and the Sub returns with nothing read back. A True result becomes
            ' an exception on the next line.
            If req.invokeReqst(True) Then
                ' Throwing inside the Try sends the server's user error through the same Catch as
                ' local failures, so every failure in this method leaves by the bare Throw below.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' The caught exception object itself goes to the log call. The record is therefore
            ' built from that exception, whether it came from Request, a write, the invocation or
            ' the server reply.
            IDB.Orb.Orb.logErr("", "", ex)
            ' Nothing wraps the exception, so the caller can catch the same exception type that
            ' was raised, including the one built by ReadUserException. If logErr itself throws,
            ' that exception leaves instead and this line is not reached.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 3 arguments. sArgs needs at least 3 entries.
    ''' Nothing is read back.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object)

        ' The flow matches the 2-argument helper: one Try around building, writing and invoking,
        ' and one Catch that logs and rethrows. This helper also carries the Extension attribute,
        ' so it too can be called directly on an OrbObjRef value.
        Try
            ' sFunction reaches Request unchecked. This method does not reject an empty or unknown
            ' operation name, and Request and the server decide what happens with such a name.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All three writes go to this one stream, and InArg is not fetched again. The order of
            ' the calls below is therefore the only thing that fixes argument positions.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' Argument n pairs with sArgs(n - 1): a1 with sArgs(0) here, and a3 with sArgs(2) two
            ' lines down.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            ' This is the last write. A two-entry sArgs makes this line throw after a1 and a2 are
            ' already on the stream, and the request is then abandoned without being invoked.
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            ' If invokeReqst throws instead of returning a result, that exception also reaches the
            ' Catch below and is logged and rethrown, just like a server user error.
            If req.invokeReqst(True) Then
                ' The exception built from req is thrown as it is. This method adds no wrapping or
                ' message of its own.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Catching System.Exception means every managed exception lands here. That includes
            ' exceptions caused by the caller's own inputs, such as a null or short sArgs.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The caller receives the original exception, so handlers for specific exception types
            ' above this helper still match after the logging here.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 4 arguments. sArgs needs at least 4 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object)

        ' Unlike the 2- and 3-argument helpers, this helper and every later one in the module have
        ' no Extension attribute. They are called as ordinary module methods, with oObjRef passed
        ' as the first argument.
        Try
            ' The request is local to this call, and no module field is touched anywhere in this
            ' method, so two calls never share a request through this code.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' Four values go onto the stream in parameter order, a1 to a4, each with the code at
            ' the matching zero-based index 0 to 3.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            ' With an sArgs of length 3, a1 to a3 are written and this line throws
            ' IndexOutOfRangeException at index 3. With length 4 or more, all four writes succeed
            ' and any extra codes are never read.
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            ' The Boolean result is the only thing checked after the call. The reply stream is not
            ' read, so a normal reply ends the call with no output.
            If req.invokeReqst(True) Then
                ' The user error is thrown here so that it passes through the shared Catch and is
                ' logged exactly once in this method.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Logging happens before the rethrow, so the record exists even if the caller later
            ' swallows the exception.
            IDB.Orb.Orb.logErr("", "", ex)
            ' A bare Throw, unlike Throw ex, leaves the stack trace pointing at the statement that
            ' first failed.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 5 arguments. sArgs needs at least 5 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object)

        ' The shape matches the smaller helpers, with five variant arguments. The Try covers
        ' construction, the writes and the invocation alike.
        Try
            ' Any exception thrown by Request itself is caught and logged the same way as a failed
            ' write, and in that case no argument is written.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' Write order is wire order: a1 to a5 appear on the stream in exactly the positions of
            ' these five lines.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            ' a3 takes its code from sArgs(2). In every write, the index is one below the
            ' parameter number.
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            ' Worked case: a three-entry sArgs lets a1 to a3 through and fails at a4 on sArgs(3).
            ' This fifth write is then never reached, and the request is never invoked.
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            ' Invocation is the first point at which the server sees anything, so any earlier
            ' failure leaves the server untouched.
            If req.invokeReqst(True) Then
                ' ReadUserException receives the same request that was just invoked, so it works
                ' from the reply to this call.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' The same log call serves server user errors and local failures, so both kinds of
            ' failure reach the log through this one line.
            IDB.Orb.Orb.logErr("", "", ex)
            ' After logging, the exception is rethrown unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 6 arguments. sArgs needs at least 6 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object)

        ' This six-argument form repeats the same sequence; only the number of writes differs.
        Try
            ' oObjRef is used only here. After this line, the method works only with req and the
            ' stream taken from it.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The stream comes from req, so it belongs to this request alone and is dropped with
            ' it when the method ends.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' This is the first of six writes. The pairs run from (a1, sArgs(0)) to (a6,
            ' sArgs(5)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            ' If one index here were changed, for example by writing a3 with sArgs(3), a3 would go
            ' out with a4's type code while the value order stayed the same.
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            ' With exactly six codes, this last write reads sArgs(5), the final entry. A
            ' five-entry array throws here after five values are already on the stream.
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            ' This is reached only after all six writes. A True return signals a user error in the
            ' reply.
            If req.invokeReqst(True) Then
                ' The user error goes through the Catch below like any other failure.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Every exit by exception passes this line first, so each failure of this helper
            ' produces one log entry here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The same exception object reaches the caller, with its stack trace intact.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 7 arguments. sArgs needs at least 7 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object)

        ' This is the seven-argument form. Its only state is the local request and its argument
        ' stream, and both are created inside the Try.
        Try
            ' Each call builds its own request, so repeated calls with the same sFunction send
            ' separate requests.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Writes are appended to this stream in call order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 to a7 pair with sArgs(0) to sArgs(6).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            ' a4, the middle argument of seven, reads sArgs(3).
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            ' This is the seventh and last write. An sArgs of length 7 is the minimum; with length
            ' 6, this line throws after a1 to a6 are already written but never sent.
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            ' Nothing is invoked until all seven values are on the stream.
            If req.invokeReqst(True) Then
                ' The user error is thrown inside the Try, so it is logged before it leaves the
                ' method.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' This log call runs for local failures and for server user errors alike.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The bare rethrow keeps the original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 8 arguments. sArgs needs at least 8 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object)

        ' This eight-argument form follows the same send sequence. It reads no reply and returns
        ' nothing.
        Try
            ' A failure while creating the request leaves oStream unassigned and skips every
            ' write, going straight to the Catch.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The stream from InArg is the only place arguments are written; no other member of
            ' the request carries them.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a8, sArgs(7)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            ' Trace: an sArgs of length 4 gets through a1 to a4 here. It then fails on the next
            ' line at a5, because sArgs(4) would be the fifth entry.
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            ' This is the last write. sArgs needs at least 8 entries, and any entry from index 8
            ' onward is never read.
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            ' The request is invoked once, and only after every write has succeeded.
            If req.invokeReqst(True) Then
                ' The exception built for the user error is logged by the Catch below before it
                ' leaves.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Each failed call of this helper writes one log entry here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown unchanged to the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 9 arguments. sArgs needs at least 9 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object)

        ' This nine-argument form follows the same order of steps, with one more write than the
        ' eight-argument helper.
        Try
            ' Request receives the operation name exactly as the caller supplied it.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Every write below goes to this stream, so their order is the order the server reads.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 to a9 pair with sArgs(0) to sArgs(8).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            ' This is the fifth of nine writes, and it uses sArgs(4).
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            ' With a nine-entry sArgs, this reads the last entry, sArgs(8). With eight entries, it
            ' throws here and the request is never invoked.
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            ' The True branch is the only outcome handled after the call; a False result ends the
            ' call normally.
            If req.invokeReqst(True) Then
                ' The user error is logged below, then rethrown.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Local failures and user errors share this log call.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The caller receives the original exception.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 10 arguments. sArgs needs at least 10 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object)

        ' This is the ten-argument form. The Try covers all ten writes, so a failure on any of
        ' them is handled in the same way as a server error.
        Try
            ' A new request is made for each call; nothing from a previous call is reused.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' This is the argument stream of this request, and the writes below fill it in order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a10, sArgs(9)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            ' Trace: an sArgs holding five codes lets a1 to a5 through this line. The a6 write on
            ' the next line then reads sArgs(5) and throws.
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            ' This is the tenth and last write, reading sArgs(9), so an array of at least 10
            ' entries is needed.
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            ' Only at this point does the request go out.
            If req.invokeReqst(True) Then
                ' The user error goes through the Catch below.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' The failure is logged once, here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown with its original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 11 arguments. sArgs needs at least 11 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object)

        ' This eleven-argument form has the same control flow as the smaller helpers.
        Try
            ' If oObjRef is Nothing, this line throws and no write runs.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' This stream belongs to this request only.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The index is the parameter number minus one, up to sArgs(10) for a11.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            ' a6 reads sArgs(5), the sixth code.
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            ' This is the final write. A ten-entry sArgs throws here, after a1 to a10 have been
            ' written but not sent.
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            ' A True result means the server answered with a user error.
            If req.invokeReqst(True) Then
                ' The user error is logged below before it leaves.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' This is the shared log path for every failure in this helper.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 12 arguments. sArgs needs at least 12 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object)

        ' This twelve-argument form keeps the same single Try and the same log-and-rethrow Catch.
        Try
            ' The request is built from the caller's reference and operation name.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All twelve values go to this stream.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 to a12 pair with sArgs(0) to sArgs(11).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            ' Trace: with codes for only the first six arguments, this write of a6 with sArgs(5)
            ' is the last one to succeed. The a7 write then throws.
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            ' This is the twelfth write, and it needs sArgs(11), the twelfth entry.
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            ' The request is invoked after all twelve writes.
            If req.invokeReqst(True) Then
                ' The Catch logs the user error first.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' One log entry is written per failed call.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The same exception is rethrown.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 13 arguments. sArgs needs at least 13 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object)

        ' This thirteen-argument form differs from the twelve-argument helper only by the extra
        ' write of a13.
        Try
            ' A new local request is created for this call alone.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All writes in this method target this stream.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run up to (a13, sArgs(12)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            ' a7, the middle argument of thirteen, reads sArgs(6).
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            ' This is the last write. sArgs needs at least 13 entries, or this line or an earlier
            ' one throws before the invocation.
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            ' The request is sent only once all thirteen values are written.
            If req.invokeReqst(True) Then
                ' The user error is logged below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Every failure of this helper is logged here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The bare rethrow keeps the exception and its trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 14 arguments. sArgs needs at least 14 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object)

        ' This fourteen-argument form follows the same sequence, with fourteen writes.
        Try
            ' The request is created inside the Try, so a failure here is also logged.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The stream is taken once and used for every write below.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a14, sArgs(13)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            ' Worked case: a seven-entry sArgs passes this line, which writes a7 with sArgs(6).
            ' The next line then fails at sArgs(7).
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            ' This is the fourteenth and final write, reading sArgs(13).
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            ' The call goes out after every write has succeeded.
            If req.invokeReqst(True) Then
                ' The user error passes through the Catch below.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' This logs once per failed call.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 15 arguments. sArgs needs at least 15 entries.
    ''' Nothing is read back.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object)

        ' This fifteen-argument form repeats the same steps with one more write.
        Try
            ' If oObjRef is Nothing, this line fails, and nothing reaches the server.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Arguments are appended to this stream in order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 to a15 pair with sArgs(0) to sArgs(14).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            ' a8, the middle argument of fifteen, reads sArgs(7).
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            ' This is the last write. An sArgs with fourteen entries throws here, and the request
            ' is dropped unsent.
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            ' The request is invoked after all fifteen writes.
            If req.invokeReqst(True) Then
                ' The user error is logged below before it is rethrown.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Local and server failures alike are logged on this line.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The original exception reaches the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends the remote operation named by sFunction with 17 variant arguments. Each argument
    ''' a1..a17 is written with the type code in the matching sArgs entry, so sArgs must hold at
    ''' least 17 entries. Any failure is logged here and then rethrown to the caller, so a caller
    ''' that also logs records the error twice.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object)

        ' The Try also covers building the request and writing the arguments. A null oObjRef, a
        ' null or short sArgs, or a failed write is logged and rethrown like a server error.
        Try
            ' A new request is built on every call and never reused. If an argument write throws,
            ' this request is dropped before it is invoked, so the server sees nothing.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Arguments go onto the stream in the order they are written. The server reads them
            ' back by position, so the write order below is the wire order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The sArgs index is always the parameter number minus one, so a1 uses sArgs(0). Type
            ' codes beyond the last argument are never read, so a longer array is accepted and the
            ' extra entries are ignored.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            ' a2 follows a1 directly on the stream and takes the next code, sArgs(1).
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            ' Worked case: with nine entries in sArgs, the writes up to this one for a9 succeed.
            ' The a10 write on the next line then reads sArgs(9) and throws.
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            ' a16 reads sArgs(15), the sixteenth entry, one write before the final one.
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            ' This is the last argument. With fewer than 17 entries in sArgs, this line or an
            ' earlier one throws IndexOutOfRangeException before anything is sent.
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            ' The request is invoked only after every argument has been written. A True result
            ' means the server answered with a user error instead of a normal reply.
            If req.invokeReqst(True) Then
                ' The exception that ReadUserException builds from the reply is thrown inside the
                ' Try. It therefore passes through the Catch below and is logged before it reaches
                ' the caller. ReadUserException here is the same module method that the other
                ' helpers call without the module prefix.
                Throw ClntOrbHelper.ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Every exception is logged here, whether it is a local failure or a server user
            ' error.
            IDB.Orb.Orb.logErr("", "", ex)
            ' A bare Throw rethrows the same exception object and keeps its original stack trace.
            ' Callers see the real failure point, not this line.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 18 arguments. sArgs needs at least 18 entries,
    ''' and a18 takes its type code from sArgs(17).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object)

        ' This eighteen-argument form follows the same sequence as the 17-argument helper, with
        ' a18 written after a17.
        Try
            ' A new request is built per call and dropped when the method ends.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All eighteen writes append to this stream in parameter order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a18, sArgs(17)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            ' a8 reads sArgs(7). The index stays one below the parameter number all the way down.
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            ' With seventeen entries, this write of a17 with sArgs(16) succeeds, and the next line
            ' is the one that throws.
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            ' With fewer than 18 entries in sArgs, a write throws IndexOutOfRangeException and the
            ' request is never invoked.
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            ' The request is invoked only after every one of the eighteen writes has succeeded.
            If req.invokeReqst(True) Then
                ' The user error is thrown inside the Try, so it is logged below before it reaches
                ' the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Both local failures and user errors are logged here before the rethrow.
            IDB.Orb.Orb.logErr("", "", ex)
            ' Rethrown unchanged, so the caller keeps the original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 20 arguments. sArgs needs at least 20 entries, and a20 takes its type code
    ''' from sArgs(19).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object)

        ' This twenty-argument form has the same control flow, with twenty writes.
        Try
            ' oObjRef is only used to create the request.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' This stream receives a1 to a20 in order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a20, sArgs(19)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            ' a10 reads sArgs(9), the halfway point of the twenty codes.
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            ' a19 reads sArgs(18). A nineteen-entry array passes this line and then fails on the
            ' last write.
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            ' With fewer than 20 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            ' A True result means a user error, which is turned into an exception below.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Every failure is logged here once.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 21 arguments. sArgs needs at least 21 entries, and a21 takes its type code
    ''' from sArgs(20).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object)

        ' This twenty-one-argument form is the twenty-argument helper with a21 added at the end.
        Try
            ' A new request is created for each call.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All twenty-one values are written to this one stream.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' a1 to a21 pair with sArgs(0) to sArgs(20).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            ' a11, the middle argument of twenty-one, reads sArgs(10).
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            ' a20 reads sArgs(19). A twenty-entry array passes this line and fails at a21.
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            ' With fewer than 21 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            ' The request goes out only after the last write.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Any failure in this helper is logged on this line.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The bare Throw keeps the original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 22 arguments. sArgs needs at least 22 entries, and a22 takes its type code
    ''' from sArgs(21).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object, _
                                        ByRef a22 As Object)

        ' This twenty-two-argument form follows the same steps.
        Try
            ' A failure here skips every write and goes to the Catch.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The stream is kept once and reused for all twenty-two writes.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run up to (a22, sArgs(21)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            ' a11 reads sArgs(10); position and code index move together.
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            ' a21 reads sArgs(20). With 21 codes, this line succeeds and the final write throws.
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            ' With fewer than 22 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a22, sArgs(21))
            ' The request is sent after all writes have succeeded.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Failures are logged here before they leave.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 25 arguments. sArgs needs at least 25 entries, and a25 takes its type code
    ''' from sArgs(24).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object, _
                                        ByRef a22 As Object, _
                                        ByRef a23 As Object, _
                                        ByRef a24 As Object, _
                                        ByRef a25 As Object)

        ' This twenty-five-argument form keeps the same single Try and the same log-and-rethrow
        ' Catch.
        Try
            ' A new request is made per call from the caller's reference.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All twenty-five writes append to this stream.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a25, sArgs(24)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            ' a13, the middle argument of twenty-five, reads sArgs(12).
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            Call OrbHelper.writeVariant(oStream, a22, sArgs(21))
            Call OrbHelper.writeVariant(oStream, a23, sArgs(22))
            ' a24 reads sArgs(23). An sArgs with 24 entries gets this far and fails on the next
            ' write.
            Call OrbHelper.writeVariant(oStream, a24, sArgs(23))
            ' With fewer than 25 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a25, sArgs(24))
            ' The request is invoked once every value is on the stream.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' The one log entry for a failed call is written here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The original exception is rethrown.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 46 arguments. sArgs needs at least 46 entries, and a46 takes its type code
    ''' from sArgs(45). When adding or removing a parameter, the write list and the sArgs indexes
    ''' must change with it, or values and type codes are paired with the wrong positions.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object, _
                                        ByRef a22 As Object, _
                                        ByRef a23 As Object, _
                                        ByRef a24 As Object, _
                                        ByRef a25 As Object, _
                                        ByRef a26 As Object, _
                                        ByRef a27 As Object, _
                                        ByRef a28 As Object, _
                                        ByRef a29 As Object, _
                                        ByRef a30 As Object, _
                                        ByRef a31 As Object, _
                                        ByRef a32 As Object, _
                                        ByRef a33 As Object, _
                                        ByRef a34 As Object, _
                                        ByRef a35 As Object, _
                                        ByRef a36 As Object, _
                                        ByRef a37 As Object, _
                                        ByRef a38 As Object, _
                                        ByRef a39 As Object, _
                                        ByRef a40 As Object, _
                                        ByRef a41 As Object, _
                                        ByRef a42 As Object, _
                                        ByRef a43 As Object, _
                                        ByRef a44 As Object, _
                                        ByRef a45 As Object, _
                                        ByRef a46 As Object)

        ' This forty-six-argument form follows the same sequence, with one write per parameter.
        Try
            ' A new request is created for this call; a Nothing oObjRef fails here and is logged.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' This is the single stream that all forty-six writes fill.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The writes stay in parameter order. Swapping two lines swaps the arguments as the
            ' server reads them.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            ' a2 takes sArgs(1). Each following line moves both numbers up by one.
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            Call OrbHelper.writeVariant(oStream, a22, sArgs(21))
            Call OrbHelper.writeVariant(oStream, a23, sArgs(22))
            Call OrbHelper.writeVariant(oStream, a24, sArgs(23))
            ' a25 reads sArgs(24). An sArgs of 25 entries stops at the next line, when reading
            ' sArgs(25) for a26.
            Call OrbHelper.writeVariant(oStream, a25, sArgs(24))
            Call OrbHelper.writeVariant(oStream, a26, sArgs(25))
            Call OrbHelper.writeVariant(oStream, a27, sArgs(26))
            Call OrbHelper.writeVariant(oStream, a28, sArgs(27))
            Call OrbHelper.writeVariant(oStream, a29, sArgs(28))
            Call OrbHelper.writeVariant(oStream, a30, sArgs(29))
            Call OrbHelper.writeVariant(oStream, a31, sArgs(30))
            Call OrbHelper.writeVariant(oStream, a32, sArgs(31))
            Call OrbHelper.writeVariant(oStream, a33, sArgs(32))
            Call OrbHelper.writeVariant(oStream, a34, sArgs(33))
            Call OrbHelper.writeVariant(oStream, a35, sArgs(34))
            Call OrbHelper.writeVariant(oStream, a36, sArgs(35))
            Call OrbHelper.writeVariant(oStream, a37, sArgs(36))
            Call OrbHelper.writeVariant(oStream, a38, sArgs(37))
            Call OrbHelper.writeVariant(oStream, a39, sArgs(38))
            Call OrbHelper.writeVariant(oStream, a40, sArgs(39))
            Call OrbHelper.writeVariant(oStream, a41, sArgs(40))
            Call OrbHelper.writeVariant(oStream, a42, sArgs(41))
            Call OrbHelper.writeVariant(oStream, a43, sArgs(42))
            Call OrbHelper.writeVariant(oStream, a44, sArgs(43))
            ' a45 reads sArgs(44), the second-to-last code this helper needs.
            Call OrbHelper.writeVariant(oStream, a45, sArgs(44))
            ' With fewer than 46 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a46, sArgs(45))
            ' The invocation runs only after all forty-six writes have succeeded.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Every failure in this helper is logged here before the rethrow.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception reaches the caller unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps with 57 arguments, the most of any helper here. sArgs needs at least 57 entries,
    ''' and a57 takes its type code from sArgs(56).
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object, _
                                        ByRef a22 As Object, _
                                        ByRef a23 As Object, _
                                        ByRef a24 As Object, _
                                        ByRef a25 As Object, _
                                        ByRef a26 As Object, _
                                        ByRef a27 As Object, _
                                        ByRef a28 As Object, _
                                        ByRef a29 As Object, _
                                        ByRef a30 As Object, _
                                        ByRef a31 As Object, _
                                        ByRef a32 As Object, _
                                        ByRef a33 As Object, _
                                        ByRef a34 As Object, _
                                        ByRef a35 As Object, _
                                        ByRef a36 As Object, _
                                        ByRef a37 As Object, _
                                        ByRef a38 As Object, _
                                        ByRef a39 As Object, _
                                        ByRef a40 As Object, _
                                        ByRef a41 As Object, _
                                        ByRef a42 As Object, _
                                        ByRef a43 As Object, _
                                        ByRef a44 As Object, _
                                        ByRef a45 As Object, _
                                        ByRef a46 As Object, _
                                        ByRef a47 As Object, _
                                        ByRef a48 As Object, _
                                        ByRef a49 As Object, _
                                        ByRef a50 As Object, _
                                        ByRef a51 As Object, _
                                        ByRef a52 As Object, _
                                        ByRef a53 As Object, _
                                        ByRef a54 As Object, _
                                        ByRef a55 As Object, _
                                        ByRef a56 As Object, _
                                        ByRef a57 As Object)

        ' This is the fifty-seven-argument form. The Try covers request creation, all fifty-seven
        ' writes and the invocation.
        Try
            ' The request exists only for this call.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' The fifty-seven values are appended to this stream in parameter order.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The writes stay in parameter order. Each write must use the index one below its
            ' parameter number, or the values and type codes are paired with the wrong positions.
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            ' a2 pairs with sArgs(1), and the pairing continues to a57 with sArgs(56).
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            Call OrbHelper.writeVariant(oStream, a22, sArgs(21))
            Call OrbHelper.writeVariant(oStream, a23, sArgs(22))
            Call OrbHelper.writeVariant(oStream, a24, sArgs(23))
            Call OrbHelper.writeVariant(oStream, a25, sArgs(24))
            ' a26 reads sArgs(25). With 26 codes, this line succeeds and the a27 write fails.
            Call OrbHelper.writeVariant(oStream, a26, sArgs(25))
            Call OrbHelper.writeVariant(oStream, a27, sArgs(26))
            Call OrbHelper.writeVariant(oStream, a28, sArgs(27))
            Call OrbHelper.writeVariant(oStream, a29, sArgs(28))
            Call OrbHelper.writeVariant(oStream, a30, sArgs(29))
            Call OrbHelper.writeVariant(oStream, a31, sArgs(30))
            Call OrbHelper.writeVariant(oStream, a32, sArgs(31))
            Call OrbHelper.writeVariant(oStream, a33, sArgs(32))
            Call OrbHelper.writeVariant(oStream, a34, sArgs(33))
            Call OrbHelper.writeVariant(oStream, a35, sArgs(34))
            Call OrbHelper.writeVariant(oStream, a36, sArgs(35))
            Call OrbHelper.writeVariant(oStream, a37, sArgs(36))
            Call OrbHelper.writeVariant(oStream, a38, sArgs(37))
            Call OrbHelper.writeVariant(oStream, a39, sArgs(38))
            Call OrbHelper.writeVariant(oStream, a40, sArgs(39))
            Call OrbHelper.writeVariant(oStream, a41, sArgs(40))
            Call OrbHelper.writeVariant(oStream, a42, sArgs(41))
            Call OrbHelper.writeVariant(oStream, a43, sArgs(42))
            Call OrbHelper.writeVariant(oStream, a44, sArgs(43))
            Call OrbHelper.writeVariant(oStream, a45, sArgs(44))
            Call OrbHelper.writeVariant(oStream, a46, sArgs(45))
            Call OrbHelper.writeVariant(oStream, a47, sArgs(46))
            Call OrbHelper.writeVariant(oStream, a48, sArgs(47))
            Call OrbHelper.writeVariant(oStream, a49, sArgs(48))
            Call OrbHelper.writeVariant(oStream, a50, sArgs(49))
            Call OrbHelper.writeVariant(oStream, a51, sArgs(50))
            Call OrbHelper.writeVariant(oStream, a52, sArgs(51))
            Call OrbHelper.writeVariant(oStream, a53, sArgs(52))
            Call OrbHelper.writeVariant(oStream, a54, sArgs(53))
            Call OrbHelper.writeVariant(oStream, a55, sArgs(54))
            ' a56 reads sArgs(55). A 56-entry array passes here and throws at the final write.
            Call OrbHelper.writeVariant(oStream, a56, sArgs(55))
            ' With fewer than 57 entries in sArgs, a write throws and nothing is sent.
            Call OrbHelper.writeVariant(oStream, a57, sArgs(56))

            ' The request is sent once all fifty-seven writes are done.
            If req.invokeReqst(True) Then
                ' The user error is logged by the Catch below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With

        Catch ex As System.Exception
            ' Local failures and user errors are both logged here.
            IDB.Orb.Orb.logErr("", "", ex)
            ' Rethrown unchanged, so the caller keeps the original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the 17-argument helper, with 57 arguments. sArgs needs at least 57 entries.
    ''' Nothing is read back.
    ''' The name is longer than the argument list: the helper takes the 57 arguments its caller
    ''' sends.
    ''' </summary>
    Public Sub prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As IDB.Orb.OrbObjRef, _
                                        ByVal sFunction As String, _
                                        ByVal sArgs() As String, _
                                        ByRef a1 As Object, _
                                        ByRef a2 As Object, _
                                        ByRef a3 As Object, _
                                        ByRef a4 As Object, _
                                        ByRef a5 As Object, _
                                        ByRef a6 As Object, _
                                        ByRef a7 As Object, _
                                        ByRef a8 As Object, _
                                        ByRef a9 As Object, _
                                        ByRef a10 As Object, _
                                        ByRef a11 As Object, _
                                        ByRef a12 As Object, _
                                        ByRef a13 As Object, _
                                        ByRef a14 As Object, _
                                        ByRef a15 As Object, _
                                        ByRef a16 As Object, _
                                        ByRef a17 As Object, _
                                        ByRef a18 As Object, _
                                        ByRef a19 As Object, _
                                        ByRef a20 As Object, _
                                        ByRef a21 As Object, _
                                        ByRef a22 As Object, _
                                        ByRef a23 As Object, _
                                        ByRef a24 As Object, _
                                        ByRef a25 As Object, _
                                        ByRef a26 As Object, _
                                        ByRef a27 As Object, _
                                        ByRef a28 As Object, _
                                        ByRef a29 As Object, _
                                        ByRef a30 As Object, _
                                        ByRef a31 As Object, _
                                        ByRef a32 As Object, _
                                        ByRef a33 As Object, _
                                        ByRef a34 As Object, _
                                        ByRef a35 As Object, _
                                        ByRef a36 As Object, _
                                        ByRef a37 As Object, _
                                        ByRef a38 As Object, _
                                        ByRef a39 As Object, _
                                        ByRef a40 As Object, _
                                        ByRef a41 As Object, _
                                        ByRef a42 As Object, _
                                        ByRef a43 As Object, _
                                        ByRef a44 As Object, _
                                        ByRef a45 As Object, _
                                        ByRef a46 As Object, _
                                        ByRef a47 As Object, _
                                        ByRef a48 As Object, _
                                        ByRef a49 As Object, _
                                        ByRef a50 As Object, _
                                        ByRef a51 As Object, _
                                        ByRef a52 As Object, _
                                        ByRef a53 As Object, _
                                        ByRef a54 As Object, _
                                        ByRef a55 As Object, _
                                        ByRef a56 As Object, _
                                        ByRef a57 As Object)

        ' This helper writes the same 57 pairs in the same order as the helper above, so a call
        ' through either one produces the same argument stream.
        Try
            ' A new request is built for each call.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' All writes go to this stream.
            Dim oStream As IDB.Orb.Stream = req.InArg
            ' The pairs run from (a1, sArgs(0)) to (a57, sArgs(56)).
            Call OrbHelper.writeVariant(oStream, a1, sArgs(0))
            Call OrbHelper.writeVariant(oStream, a2, sArgs(1))
            Call OrbHelper.writeVariant(oStream, a3, sArgs(2))
            Call OrbHelper.writeVariant(oStream, a4, sArgs(3))
            Call OrbHelper.writeVariant(oStream, a5, sArgs(4))
            Call OrbHelper.writeVariant(oStream, a6, sArgs(5))
            Call OrbHelper.writeVariant(oStream, a7, sArgs(6))
            Call OrbHelper.writeVariant(oStream, a8, sArgs(7))
            Call OrbHelper.writeVariant(oStream, a9, sArgs(8))
            Call OrbHelper.writeVariant(oStream, a10, sArgs(9))
            Call OrbHelper.writeVariant(oStream, a11, sArgs(10))
            Call OrbHelper.writeVariant(oStream, a12, sArgs(11))
            Call OrbHelper.writeVariant(oStream, a13, sArgs(12))
            Call OrbHelper.writeVariant(oStream, a14, sArgs(13))
            Call OrbHelper.writeVariant(oStream, a15, sArgs(14))
            Call OrbHelper.writeVariant(oStream, a16, sArgs(15))
            Call OrbHelper.writeVariant(oStream, a17, sArgs(16))
            Call OrbHelper.writeVariant(oStream, a18, sArgs(17))
            Call OrbHelper.writeVariant(oStream, a19, sArgs(18))
            Call OrbHelper.writeVariant(oStream, a20, sArgs(19))
            Call OrbHelper.writeVariant(oStream, a21, sArgs(20))
            Call OrbHelper.writeVariant(oStream, a22, sArgs(21))
            Call OrbHelper.writeVariant(oStream, a23, sArgs(22))
            Call OrbHelper.writeVariant(oStream, a24, sArgs(23))
            Call OrbHelper.writeVariant(oStream, a25, sArgs(24))
            Call OrbHelper.writeVariant(oStream, a26, sArgs(25))
            Call OrbHelper.writeVariant(oStream, a27, sArgs(26))
            Call OrbHelper.writeVariant(oStream, a28, sArgs(27))
            ' a29, the middle argument of fifty-seven, reads sArgs(28).
            Call OrbHelper.writeVariant(oStream, a29, sArgs(28))
            Call OrbHelper.writeVariant(oStream, a30, sArgs(29))
            Call OrbHelper.writeVariant(oStream, a31, sArgs(30))
            Call OrbHelper.writeVariant(oStream, a32, sArgs(31))
            Call OrbHelper.writeVariant(oStream, a33, sArgs(32))
            Call OrbHelper.writeVariant(oStream, a34, sArgs(33))
            Call OrbHelper.writeVariant(oStream, a35, sArgs(34))
            Call OrbHelper.writeVariant(oStream, a36, sArgs(35))
            Call OrbHelper.writeVariant(oStream, a37, sArgs(36))
            Call OrbHelper.writeVariant(oStream, a38, sArgs(37))
            Call OrbHelper.writeVariant(oStream, a39, sArgs(38))
            Call OrbHelper.writeVariant(oStream, a40, sArgs(39))
            Call OrbHelper.writeVariant(oStream, a41, sArgs(40))
            Call OrbHelper.writeVariant(oStream, a42, sArgs(41))
            Call OrbHelper.writeVariant(oStream, a43, sArgs(42))
            Call OrbHelper.writeVariant(oStream, a44, sArgs(43))
            Call OrbHelper.writeVariant(oStream, a45, sArgs(44))
            Call OrbHelper.writeVariant(oStream, a46, sArgs(45))
            Call OrbHelper.writeVariant(oStream, a47, sArgs(46))
            Call OrbHelper.writeVariant(oStream, a48, sArgs(47))
            Call OrbHelper.writeVariant(oStream, a49, sArgs(48))
            Call OrbHelper.writeVariant(oStream, a50, sArgs(49))
            Call OrbHelper.writeVariant(oStream, a51, sArgs(50))
            Call OrbHelper.writeVariant(oStream, a52, sArgs(51))
            Call OrbHelper.writeVariant(oStream, a53, sArgs(52))
            Call OrbHelper.writeVariant(oStream, a54, sArgs(53))
            Call OrbHelper.writeVariant(oStream, a55, sArgs(54))
            Call OrbHelper.writeVariant(oStream, a56, sArgs(55))
            ' This is the last write, reading sArgs(56). A shorter array throws here or earlier,
            ' before the invocation.
            Call OrbHelper.writeVariant(oStream, a57, sArgs(56))
            ' A True result marks a user error in the reply.
            If req.invokeReqst(True) Then
                ' The user error passes through the Catch below, so it is logged first.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' This logs once per failed call.
            IDB.Orb.Orb.logErr("", "", ex)
            ' The exception is rethrown with its stack trace intact.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends the remote operation with one byte instead of variant arguments. a1 is passed ByVal,
    ''' so the caller's value is never touched. Only sArgs(0) is read, so sArgs needs at least one
    ''' entry and any further entries are ignored.
    ''' </summary>
    Public Sub prc_vy(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Byte)

        ' As in the variant helpers, one Try covers the request creation, the single write and the
        ' invocation.
        Try
            ' The request is built the same way as in the variant helpers; a Nothing oObjRef
            ' throws here and is logged before anything is sent.
            Dim req As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            With req.InArg
                ' The byte is written with writeOctet rather than writeVariant, so the server must
                ' expect a single octet at this position. An empty or null sArgs throws here,
                ' before the request is invoked.
                Call .writeOctet(a1, sArgs(0))
            End With
            ' A True result is a server user error, handled the same way as in the variant
            ' helpers.
            If req.invokeReqst(True) Then
                ' Thrown inside the Try, so it is logged below before it reaches the caller.
                Throw ReadUserException(req)
            End If
            With req.OutRes
            End With
        Catch ex As System.Exception
            ' Local failures and server user errors are logged here alike.
            IDB.Orb.Orb.logErr("", "", ex)
            ' A bare Throw keeps the original exception and its stack trace for the caller.
            Throw
        End Try
    End Sub

End Module
