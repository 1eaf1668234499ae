' Sends a remote request through an IDB.Orb object reference with a long fixed list of positional
' arguments, then reads a single value back. Each procedure gets a request for the function named
' in sFunction. It writes a1 through its last argument into the request's input stream in order,
' pairing each with the type code at the matching zero-based position of sArgs, and then invokes
' the request. A True result from invokeReqst becomes an exception through ReadUserException;
' otherwise the reply stream is opened as the struct "_a" and only a1 is read back and assigned.
' Any exception is passed to IDB.Orb.Orb.logErr and rethrown, so callers see the same failure
' after it has been logged.
Partial Module ClntOrbHelper

#Region "---------------rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv---------------"

    ''' <summary>
    ''' Takes 30 values: a_n is written with the type code sArgs(n - 1), so a30 uses sArgs(29) and
    ''' sArgs needs at least 30 entries. Entries past index 29 are never read. Every argument is
    ''' ByRef, but the only assignment this procedure makes is to a1, after a successful call.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object)
        ' Everything runs inside this block so that it reaches the logging in the Catch: index
        ' errors from a short sArgs, failures while writing or reading, and the exception built
        ' for a failed invocation.
        Try
            ' A request is obtained from oObjRef for sFunction on each call, so values written to
            ' its input stream belong to this call only.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Arguments go into the request's InArg stream, and the order of the writeVariant
            ' calls below sets the order of the values in that stream; swapping two lines changes
            ' what the remote function receives.
            Dim oInS As IDB.Orb.Stream = rq.InArg
            ' writeVariant gets the stream, the value and its type code. Positions in sArgs are
            ' zero-based, so a1 pairs with sArgs(0).
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            ' Last write: a30 with sArgs(29). If sArgs has only 29 entries, this access throws
            ' IndexOutOfRangeException after 29 values are already in the stream, and invokeReqst
            ' is never reached, so the remote function is not called.
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            ' The request is invoked only after all inputs are written. A True result is handled
            ' as failure, and the reply stream is then never read.
            If rq.invokeReqst(True) Then
                ' ReadUserException builds an exception from the request. Because it is thrown
                ' inside the Try, it passes through the Catch below and is logged before it leaves
                ' this procedure.
                Throw ReadUserException(rq)
            End If
            ' OutRes is only reached when invokeReqst returned False.
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' The reply is read as a struct opened with the label "_a", so any value read must sit
            ' between this call and readStructEnd.
            oOutS.readStructStart("_a")
            ' The current a1 is handed to readVariant with its type code, and the result replaces
            ' a1 only if readVariant returns. If any read throws, the caller's a1 keeps the value
            ' it passed in.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            ' Closes the "_a" struct after its one value; this procedure leaves a2 onward as the
            ' caller passed them.
            oOutS.readStructEnd()
        Catch e As Exception
            ' Every failure path ends here. A short sArgs, a failed write or read, and the
            ' exception from ReadUserException are all logged with e before being rethrown.
            IDB.Orb.Orb.logErr("", "", e)
            ' A bare Throw rethrows e with its original stack trace, so callers see where the
            ' failure started rather than this line.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same protocol with 30 arguments. sArgs must hold at least 30 type codes, and
    ''' only a1 is written back.
    ''' The name is longer than the argument list: the helper takes the 30 arguments its caller
    ''' sends.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object)
        ' Same error path as the procedure above: anything raised inside, from the sArgs lookups
        ' through the reply reads, is logged and then rethrown.
        Try
            ' sFunction only selects the remote function; the encoding below depends only on the
            ' values and on sArgs.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Values are written to InArg in parameter order, with no gaps and no reordering.
            Dim oInS As IDB.Orb.Stream = rq.InArg
            ' Writes start at index 0 of sArgs. Nothing checks sArgs.Length first, so a short
            ' array fails at the first missing index.
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            ' Example: with a 30-entry sArgs this reads index 29, the final entry. With 25 entries
            ' the failure comes earlier, at sArgs(25) during the write of a26, and no request is
            ' invoked.
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            ' No results are looked at until every input has been written; moving a write below
            ' this line would leave that value out of the request.
            If rq.invokeReqst(True) Then
                ' The thrown exception is caught by this procedure's own Catch, so it is logged
                ' like any other failure.
                Throw ReadUserException(rq)
            End If
            ' Only reached when invocation reported no failure.
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' Opens the "_a" struct that wraps the single result read below.
            oOutS.readStructStart("_a")
            ' a1 is both the first input and the only output, so its type code sArgs(0) is used
            ' for the write and again for the read.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            ' Must follow the read of a1 to close the struct opened above.
            oOutS.readStructEnd()
        Catch e As Exception
            ' The Catch only logs; it neither wraps nor replaces e, so the exception type a caller
            ' sees is the one raised inside the Try.
            IDB.Orb.Orb.logErr("", "", e)
            ' Rethrowing keeps the original stack trace for the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Extends the pattern to 31 values. a31 is the one value beyond the 30-value versions and uses
    ''' sArgs(30), so sArgs needs a Length of at least 31.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object)
        ' The whole request, from building it to reading a1, is covered so that any failure is
        ' logged before it propagates.
        Try
            ' A request for sFunction is obtained from oObjRef for this call only.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            ' Inputs are written in the order a1 to a31.
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            ' Worked case: a caller that reuses a 30-entry sArgs from the 30-value procedures gets
            ' IndexOutOfRangeException here, after 30 values are written and before the request is
            ' invoked.
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            ' A True result means failure, and no reply is read.
            If rq.invokeReqst(True) Then
                ' The exception from ReadUserException goes through the Catch below and is logged.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' The result is read from inside the "_a" struct.
            oOutS.readStructStart("_a")
            ' a1 is only replaced if readVariant returns; on any failure the caller keeps its
            ' original a1.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs every failure raised in the Try, including the one thrown for a True invocation
            ' result.
            IDB.Orb.Orb.logErr("", "", e)
            ' The same exception object reaches the caller, with its stack trace kept.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same protocol with 35 values: a35 pairs with sArgs(34), so sArgs must hold at least 35 type
    ''' codes. Only a1 is assigned by this procedure.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object)
        ' Covers every step, so a missing type code, a failed invocation or a bad reply is logged
        ' and rethrown the same way.
        Try
            ' The request for sFunction is obtained fresh from oObjRef.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            OrbHelper.writeVariant(oInS, a32, sArgs(31))
            OrbHelper.writeVariant(oInS, a33, sArgs(32))
            OrbHelper.writeVariant(oInS, a34, sArgs(33))
            ' Final write: index 34. A sArgs of 34 entries fails here after 34 values are in the
            ' stream, and the request is never invoked.
            OrbHelper.writeVariant(oInS, a35, sArgs(34))
            ' Invocation happens only after every write; a True result skips the reply.
            If rq.invokeReqst(True) Then
                ' Thrown inside the Try, so this exception is logged by the Catch as well.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' The reply struct "_a" must be opened before its value is read.
            oOutS.readStructStart("_a")
            ' Reads back only the first argument, using the same type code it was written with.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            ' Closes the struct opened above; keep this pairing if more reads are added.
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs e, then control goes on to the rethrow.
            IDB.Orb.Orb.logErr("", "", e)
            ' Callers receive the original exception after logging.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 43 values: a43 uses sArgs(42), so sArgs needs at least 43 entries. Only a1 is written back.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object)
        ' Failures anywhere below are logged and rethrown.
        Try
            ' The request for sFunction comes from oObjRef on each call.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            OrbHelper.writeVariant(oInS, a32, sArgs(31))
            OrbHelper.writeVariant(oInS, a33, sArgs(32))
            OrbHelper.writeVariant(oInS, a34, sArgs(33))
            OrbHelper.writeVariant(oInS, a35, sArgs(34))
            OrbHelper.writeVariant(oInS, a36, sArgs(35))
            OrbHelper.writeVariant(oInS, a37, sArgs(36))
            OrbHelper.writeVariant(oInS, a38, sArgs(37))
            OrbHelper.writeVariant(oInS, a39, sArgs(38))
            OrbHelper.writeVariant(oInS, a40, sArgs(39))
            OrbHelper.writeVariant(oInS, a41, sArgs(40))
            OrbHelper.writeVariant(oInS, a42, sArgs(41))
            ' Last input, sArgs(42). For example, a 40-entry sArgs fails at sArgs(40) while
            ' writing a41, before the request is invoked.
            OrbHelper.writeVariant(oInS, a43, sArgs(42))
            ' Results are read only when this returns False.
            If rq.invokeReqst(True) Then
                ' The exception built from the request passes through the Catch and is logged.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' Opens the "_a" reply struct that holds the single result.
            oOutS.readStructStart("_a")
            ' a1 keeps its input value if this read throws.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs every exception from the Try before rethrowing it.
            IDB.Orb.Orb.logErr("", "", e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Same parameter list and body as the procedure just above, under a different name; a change
    ''' to one is not carried over to the other.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object)
        ' The same log-then-rethrow handling covers the whole call.
        Try
            ' A request is obtained from oObjRef for sFunction.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            OrbHelper.writeVariant(oInS, a32, sArgs(31))
            OrbHelper.writeVariant(oInS, a33, sArgs(32))
            OrbHelper.writeVariant(oInS, a34, sArgs(33))
            OrbHelper.writeVariant(oInS, a35, sArgs(34))
            OrbHelper.writeVariant(oInS, a36, sArgs(35))
            OrbHelper.writeVariant(oInS, a37, sArgs(36))
            OrbHelper.writeVariant(oInS, a38, sArgs(37))
            OrbHelper.writeVariant(oInS, a39, sArgs(38))
            OrbHelper.writeVariant(oInS, a40, sArgs(39))
            OrbHelper.writeVariant(oInS, a41, sArgs(40))
            OrbHelper.writeVariant(oInS, a42, sArgs(41))
            ' Last write, a43 with sArgs(42); a shorter sArgs throws at its first missing index,
            ' and no request is invoked.
            OrbHelper.writeVariant(oInS, a43, sArgs(42))
            ' A True result ends the call with an exception, and the reply is not read.
            If rq.invokeReqst(True) Then
                ' Thrown inside the Try, so it is logged below.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' The reply is read as the struct "_a".
            oOutS.readStructStart("_a")
            ' Only a1 is assigned, and only after readVariant returns.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            ' Closes the struct after its single read.
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs the failure before rethrowing.
            IDB.Orb.Orb.logErr("", "", e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 48 values: a48 pairs with sArgs(47), so sArgs must hold at least 48 type codes. Only a1 is
    ''' assigned after the call.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object, ByRef a44 As Object, ByRef a45 As Object, ByRef a46 As Object, ByRef a47 As Object, ByRef a48 As Object)
        ' Any failure below is logged and rethrown.
        Try
            ' The request for sFunction is obtained from oObjRef for this call.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            OrbHelper.writeVariant(oInS, a32, sArgs(31))
            OrbHelper.writeVariant(oInS, a33, sArgs(32))
            OrbHelper.writeVariant(oInS, a34, sArgs(33))
            OrbHelper.writeVariant(oInS, a35, sArgs(34))
            OrbHelper.writeVariant(oInS, a36, sArgs(35))
            OrbHelper.writeVariant(oInS, a37, sArgs(36))
            OrbHelper.writeVariant(oInS, a38, sArgs(37))
            OrbHelper.writeVariant(oInS, a39, sArgs(38))
            OrbHelper.writeVariant(oInS, a40, sArgs(39))
            OrbHelper.writeVariant(oInS, a41, sArgs(40))
            OrbHelper.writeVariant(oInS, a42, sArgs(41))
            OrbHelper.writeVariant(oInS, a43, sArgs(42))
            OrbHelper.writeVariant(oInS, a44, sArgs(43))
            OrbHelper.writeVariant(oInS, a45, sArgs(44))
            OrbHelper.writeVariant(oInS, a46, sArgs(45))
            OrbHelper.writeVariant(oInS, a47, sArgs(46))
            ' Final write at index 47. A 47-entry sArgs throws here after 47 values are written,
            ' and the remote function is not called.
            OrbHelper.writeVariant(oInS, a48, sArgs(47))
            ' Invoked only after all 48 inputs are in the stream; a True result skips the reply.
            If rq.invokeReqst(True) Then
                ' The exception built from the request is logged by the Catch before it leaves.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' The result is read inside the "_a" struct.
            oOutS.readStructStart("_a")
            ' a1 is both the first input and the only output, read with sArgs(0).
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs every exception from the Try.
            IDB.Orb.Orb.logErr("", "", e)
            ' Rethrows with the original stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 51 values: a51 uses sArgs(50), so sArgs needs a Length of at least 51; extra entries are
    ''' ignored. Only a1 is written back.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
    ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String,
    ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object, ByRef a44 As Object, ByRef a45 As Object, ByRef a46 As Object, ByRef a47 As Object, ByRef a48 As Object, ByRef a49 As Object, ByRef a50 As Object, ByRef a51 As Object)
        ' As in the procedures above, every step runs inside the log-and-rethrow block.
        Try
            ' The request for sFunction is obtained from oObjRef on each call.
            Dim rq As IDB.Orb.Request = oObjRef.Request(sFunction, False)
            Dim oInS As IDB.Orb.Stream = rq.InArg
            OrbHelper.writeVariant(oInS, a1, sArgs(0))
            OrbHelper.writeVariant(oInS, a2, sArgs(1))
            OrbHelper.writeVariant(oInS, a3, sArgs(2))
            OrbHelper.writeVariant(oInS, a4, sArgs(3))
            OrbHelper.writeVariant(oInS, a5, sArgs(4))
            OrbHelper.writeVariant(oInS, a6, sArgs(5))
            OrbHelper.writeVariant(oInS, a7, sArgs(6))
            OrbHelper.writeVariant(oInS, a8, sArgs(7))
            OrbHelper.writeVariant(oInS, a9, sArgs(8))
            OrbHelper.writeVariant(oInS, a10, sArgs(9))
            OrbHelper.writeVariant(oInS, a11, sArgs(10))
            OrbHelper.writeVariant(oInS, a12, sArgs(11))
            OrbHelper.writeVariant(oInS, a13, sArgs(12))
            OrbHelper.writeVariant(oInS, a14, sArgs(13))
            OrbHelper.writeVariant(oInS, a15, sArgs(14))
            OrbHelper.writeVariant(oInS, a16, sArgs(15))
            OrbHelper.writeVariant(oInS, a17, sArgs(16))
            OrbHelper.writeVariant(oInS, a18, sArgs(17))
            OrbHelper.writeVariant(oInS, a19, sArgs(18))
            OrbHelper.writeVariant(oInS, a20, sArgs(19))
            OrbHelper.writeVariant(oInS, a21, sArgs(20))
            OrbHelper.writeVariant(oInS, a22, sArgs(21))
            OrbHelper.writeVariant(oInS, a23, sArgs(22))
            OrbHelper.writeVariant(oInS, a24, sArgs(23))
            OrbHelper.writeVariant(oInS, a25, sArgs(24))
            OrbHelper.writeVariant(oInS, a26, sArgs(25))
            OrbHelper.writeVariant(oInS, a27, sArgs(26))
            OrbHelper.writeVariant(oInS, a28, sArgs(27))
            OrbHelper.writeVariant(oInS, a29, sArgs(28))
            OrbHelper.writeVariant(oInS, a30, sArgs(29))
            OrbHelper.writeVariant(oInS, a31, sArgs(30))
            OrbHelper.writeVariant(oInS, a32, sArgs(31))
            OrbHelper.writeVariant(oInS, a33, sArgs(32))
            OrbHelper.writeVariant(oInS, a34, sArgs(33))
            OrbHelper.writeVariant(oInS, a35, sArgs(34))
            OrbHelper.writeVariant(oInS, a36, sArgs(35))
            OrbHelper.writeVariant(oInS, a37, sArgs(36))
            OrbHelper.writeVariant(oInS, a38, sArgs(37))
            OrbHelper.writeVariant(oInS, a39, sArgs(38))
            OrbHelper.writeVariant(oInS, a40, sArgs(39))
            OrbHelper.writeVariant(oInS, a41, sArgs(40))
            OrbHelper.writeVariant(oInS, a42, sArgs(41))
            OrbHelper.writeVariant(oInS, a43, sArgs(42))
            OrbHelper.writeVariant(oInS, a44, sArgs(43))
            OrbHelper.writeVariant(oInS, a45, sArgs(44))
            OrbHelper.writeVariant(oInS, a46, sArgs(45))
            OrbHelper.writeVariant(oInS, a47, sArgs(46))
            OrbHelper.writeVariant(oInS, a48, sArgs(47))
            OrbHelper.writeVariant(oInS, a49, sArgs(48))
            OrbHelper.writeVariant(oInS, a50, sArgs(49))
            ' Last input, sArgs(50). With a 48-entry sArgs, the write of a49 fails at sArgs(48)
            ' instead, and the request is never invoked.
            OrbHelper.writeVariant(oInS, a51, sArgs(50))
            ' A True result means failure; the reply stream is only read after a False result.
            If rq.invokeReqst(True) Then
                ' Thrown inside the Try, so this exception is logged too.
                Throw ReadUserException(rq)
            End If
            Dim oOutS As IDB.Orb.Stream = rq.OutRes
            ' Opens the "_a" struct around the single read.
            oOutS.readStructStart("_a")
            ' The caller's a1 is replaced only if this read returns; on any exception a1 keeps its
            ' input value.
            a1 = OrbHelper.readVariant(oOutS, a1, sArgs(0))
            ' Closes the struct; a2 through a51 are not assigned here.
            oOutS.readStructEnd()
        Catch e As Exception
            ' Logs e, whether it came from sArgs indexing, stream writes or reads, or
            ' ReadUserException.
            IDB.Orb.Orb.logErr("", "", e)
            ' Rethrows e unchanged, so callers see the original failure.
            Throw
        End Try
    End Sub

#End Region 'rvv...

End Module
