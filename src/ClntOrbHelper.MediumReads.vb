' Wraps remote procedure calls that pass twelve to sixteen values in both directions, with one
' public sub for each argument count. Each sub opens a request for the named function on the
' object reference. It writes every ByRef argument into the request's input stream, in order, with
' the matching type string from sArgs, and then invokes the request. If the invocation reports a
' user exception, that exception is thrown; otherwise the reply's "_a" structure is read back in
' the same order and each value replaces the caller's argument. Any exception is logged through
' the ORB and then rethrown, so callers still see it.
Partial Module ClntOrbHelper

  ''' <summary>
  ''' Sends twelve in/out values to sFunction and overwrites them with the returned ones. sArgs must
  ''' hold at least twelve type strings, and element i-1 describes argument ai, so sArgs(0) goes
  ''' with a1 and sArgs(11) with a12. Extra elements are ignored. A shorter array throws
  ''' IndexOutOfRangeException during the writes, before invokeReqst is reached.
  ''' </summary>
  Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrv( _
          ByVal oObjRef As IDB.Orb.OrbObjRef, _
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
             ByRef a12 As Object _
   )
    ' Every failure below, including the user exception thrown after invocation, lands in the
    ' single Catch, so it is logged before it reaches the caller.
    Try


      ' One request object carries both directions: its InArg stream is filled here, and its
      ' OutRes stream is read after invocation.
      Dim oReq1 As IDB.Orb.Request = oObjRef.Request(sFunction, False)
      Dim oIn1 As IDB.Orb.Stream = oReq1.InArg

      ' Values go into the stream in argument order, and the reads below consume the reply in that
      ' same order. Each argument stays paired with its sArgs entry only if writes, reads and
      ' sArgs are kept in step.
      OrbHelper.writeVariant(oIn1, a1, sArgs(0))
      OrbHelper.writeVariant(oIn1, a2, sArgs(1))
      OrbHelper.writeVariant(oIn1, a3, sArgs(2))
      OrbHelper.writeVariant(oIn1, a4, sArgs(3))
      OrbHelper.writeVariant(oIn1, a5, sArgs(4))
      OrbHelper.writeVariant(oIn1, a6, sArgs(5))
      OrbHelper.writeVariant(oIn1, a7, sArgs(6))
      OrbHelper.writeVariant(oIn1, a8, sArgs(7))
      OrbHelper.writeVariant(oIn1, a9, sArgs(8))
      OrbHelper.writeVariant(oIn1, a10, sArgs(9))
      OrbHelper.writeVariant(oIn1, a11, sArgs(10))
      OrbHelper.writeVariant(oIn1, a12, sArgs(11))

      ' A True result means the call ended in a user exception. ReadUserException builds the
      ' exception from the request, and throwing it skips every read, so no argument is updated.
      If (oReq1.invokeReqst(True)) Then
        Throw ReadUserException(oReq1)
      End If
      Dim oOut1 As IDB.Orb.Stream = oReq1.OutRes

      ' Returned values sit inside a structure named "_a". The start and end calls bracket the
      ' twelve reads.
      oOut1.readStructStart("_a")

      ' Each read receives the argument's current value and its type string, and the result is
      ' assigned straight back through ByRef. If a read fails partway, variables already read keep
      ' their new values, while later ones keep what the caller passed.
      a1 = OrbHelper.readVariant(oOut1, a1, sArgs(0))
      a2 = OrbHelper.readVariant(oOut1, a2, sArgs(1))
      a3 = OrbHelper.readVariant(oOut1, a3, sArgs(2))
      a4 = OrbHelper.readVariant(oOut1, a4, sArgs(3))
      a5 = OrbHelper.readVariant(oOut1, a5, sArgs(4))
      a6 = OrbHelper.readVariant(oOut1, a6, sArgs(5))
      a7 = OrbHelper.readVariant(oOut1, a7, sArgs(6))
      a8 = OrbHelper.readVariant(oOut1, a8, sArgs(7))
      a9 = OrbHelper.readVariant(oOut1, a9, sArgs(8))
      a10 = OrbHelper.readVariant(oOut1, a10, sArgs(9))
      a11 = OrbHelper.readVariant(oOut1, a11, sArgs(10))
      a12 = OrbHelper.readVariant(oOut1, a12, sArgs(11))

      oOut1.readStructEnd()

    Catch exp As Exception
      ' Logging does not swallow the error. The bare Throw rethrows the same exception object with
      ' its original stack trace.
      IDB.Orb.Orb.logErr("", "", exp)
      Throw
    End Try

  End Sub

  ''' <summary>
  ''' Same sequence as the twelve-argument sub with a13 added, so sArgs needs at least thirteen
  ''' entries. sArgs(12) supplies the type for a13 both when writing and when reading.
  ''' </summary>
  Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrv( _
          ByVal oObjRef As IDB.Orb.OrbObjRef, _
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
             ByRef a13 As Object _
   )
    Try


      Dim oReq1 As IDB.Orb.Request = oObjRef.Request(sFunction, False)
      Dim oIn1 As IDB.Orb.Stream = oReq1.InArg

      OrbHelper.writeVariant(oIn1, a1, sArgs(0))
      OrbHelper.writeVariant(oIn1, a2, sArgs(1))
      OrbHelper.writeVariant(oIn1, a3, sArgs(2))
      OrbHelper.writeVariant(oIn1, a4, sArgs(3))
      OrbHelper.writeVariant(oIn1, a5, sArgs(4))
      OrbHelper.writeVariant(oIn1, a6, sArgs(5))
      OrbHelper.writeVariant(oIn1, a7, sArgs(6))
      OrbHelper.writeVariant(oIn1, a8, sArgs(7))
      OrbHelper.writeVariant(oIn1, a9, sArgs(8))
      OrbHelper.writeVariant(oIn1, a10, sArgs(9))
      OrbHelper.writeVariant(oIn1, a11, sArgs(10))
      OrbHelper.writeVariant(oIn1, a12, sArgs(11))
      ' a13 is written last, after a1 to a12, matching its position as the last read below.
      OrbHelper.writeVariant(oIn1, a13, sArgs(12))

      ' When this reports a user exception, the throw jumps past the reply handling straight into
      ' the Catch.
      If (oReq1.invokeReqst(True)) Then
        Throw ReadUserException(oReq1)
      End If
      Dim oOut1 As IDB.Orb.Stream = oReq1.OutRes

      oOut1.readStructStart("_a")

      a1 = OrbHelper.readVariant(oOut1, a1, sArgs(0))
      a2 = OrbHelper.readVariant(oOut1, a2, sArgs(1))
      a3 = OrbHelper.readVariant(oOut1, a3, sArgs(2))
      a4 = OrbHelper.readVariant(oOut1, a4, sArgs(3))
      a5 = OrbHelper.readVariant(oOut1, a5, sArgs(4))
      a6 = OrbHelper.readVariant(oOut1, a6, sArgs(5))
      a7 = OrbHelper.readVariant(oOut1, a7, sArgs(6))
      a8 = OrbHelper.readVariant(oOut1, a8, sArgs(7))
      a9 = OrbHelper.readVariant(oOut1, a9, sArgs(8))
      a10 = OrbHelper.readVariant(oOut1, a10, sArgs(9))
      a11 = OrbHelper.readVariant(oOut1, a11, sArgs(10))
      a12 = OrbHelper.readVariant(oOut1, a12, sArgs(11))
      ' The read count matches the write count of thirteen, and both must change together if an
      ' argument is added or removed.
      a13 = OrbHelper.readVariant(oOut1, a13, sArgs(12))

      oOut1.readStructEnd()

    Catch exp As Exception
      ' The exception is logged here whether it came from writing, invoking, ReadUserException or
      ' reading.
      IDB.Orb.Orb.logErr("", "", exp)
      Throw
    End Try

  End Sub

  ''' <summary>
  ''' Fourteen-argument form. If sArgs has only thirteen entries, the write for a14 fails at
  ''' sArgs(13), after a1 to a13 are already in the input stream but before invokeReqst runs, so the
  ''' caller's values stay unchanged.
  ''' </summary>
  Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv( _
          ByVal oObjRef As IDB.Orb.OrbObjRef, _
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
             ByRef a14 As Object _
   )
    Try


      Dim oReq1 As IDB.Orb.Request = oObjRef.Request(sFunction, False)
      Dim oIn1 As IDB.Orb.Stream = oReq1.InArg

      OrbHelper.writeVariant(oIn1, a1, sArgs(0))
      OrbHelper.writeVariant(oIn1, a2, sArgs(1))
      OrbHelper.writeVariant(oIn1, a3, sArgs(2))
      OrbHelper.writeVariant(oIn1, a4, sArgs(3))
      OrbHelper.writeVariant(oIn1, a5, sArgs(4))
      OrbHelper.writeVariant(oIn1, a6, sArgs(5))
      OrbHelper.writeVariant(oIn1, a7, sArgs(6))
      OrbHelper.writeVariant(oIn1, a8, sArgs(7))
      OrbHelper.writeVariant(oIn1, a9, sArgs(8))
      OrbHelper.writeVariant(oIn1, a10, sArgs(9))
      OrbHelper.writeVariant(oIn1, a11, sArgs(10))
      OrbHelper.writeVariant(oIn1, a12, sArgs(11))
      OrbHelper.writeVariant(oIn1, a13, sArgs(12))
      ' sArgs(13) is the last index used, which is why fourteen entries are required.
      OrbHelper.writeVariant(oIn1, a14, sArgs(13))

      If (oReq1.invokeReqst(True)) Then
        Throw ReadUserException(oReq1)
      End If
      Dim oOut1 As IDB.Orb.Stream = oReq1.OutRes

      ' Reading starts only after a successful invocation, since OutRes is taken after the
      ' user-exception check.
      oOut1.readStructStart("_a")

      a1 = OrbHelper.readVariant(oOut1, a1, sArgs(0))
      a2 = OrbHelper.readVariant(oOut1, a2, sArgs(1))
      a3 = OrbHelper.readVariant(oOut1, a3, sArgs(2))
      a4 = OrbHelper.readVariant(oOut1, a4, sArgs(3))
      a5 = OrbHelper.readVariant(oOut1, a5, sArgs(4))
      a6 = OrbHelper.readVariant(oOut1, a6, sArgs(5))
      a7 = OrbHelper.readVariant(oOut1, a7, sArgs(6))
      a8 = OrbHelper.readVariant(oOut1, a8, sArgs(7))
      a9 = OrbHelper.readVariant(oOut1, a9, sArgs(8))
      a10 = OrbHelper.readVariant(oOut1, a10, sArgs(9))
      a11 = OrbHelper.readVariant(oOut1, a11, sArgs(10))
      a12 = OrbHelper.readVariant(oOut1, a12, sArgs(11))
      a13 = OrbHelper.readVariant(oOut1, a13, sArgs(12))
      a14 = OrbHelper.readVariant(oOut1, a14, sArgs(13))

      ' Closes the "_a" structure only after all fourteen reads. If any read throws, this line is
      ' skipped and the exception goes to the Catch.
      oOut1.readStructEnd()

    Catch exp As Exception
      IDB.Orb.Orb.logErr("", "", exp)
      Throw
    End Try

  End Sub

  ''' <summary>
  ''' Fifteen-argument form, identical in flow to the others. a15 pairs with sArgs(14), and sArgs
  ''' needs at least fifteen entries.
  ''' </summary>
  Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrv( _
          ByVal oObjRef As IDB.Orb.OrbObjRef, _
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
             ByRef a15 As Object _
   )
    Try


      Dim oReq1 As IDB.Orb.Request = oObjRef.Request(sFunction, False)
      Dim oIn1 As IDB.Orb.Stream = oReq1.InArg

      OrbHelper.writeVariant(oIn1, a1, sArgs(0))
      OrbHelper.writeVariant(oIn1, a2, sArgs(1))
      OrbHelper.writeVariant(oIn1, a3, sArgs(2))
      OrbHelper.writeVariant(oIn1, a4, sArgs(3))
      OrbHelper.writeVariant(oIn1, a5, sArgs(4))
      OrbHelper.writeVariant(oIn1, a6, sArgs(5))
      OrbHelper.writeVariant(oIn1, a7, sArgs(6))
      OrbHelper.writeVariant(oIn1, a8, sArgs(7))
      OrbHelper.writeVariant(oIn1, a9, sArgs(8))
      OrbHelper.writeVariant(oIn1, a10, sArgs(9))
      OrbHelper.writeVariant(oIn1, a11, sArgs(10))
      OrbHelper.writeVariant(oIn1, a12, sArgs(11))
      OrbHelper.writeVariant(oIn1, a13, sArgs(12))
      OrbHelper.writeVariant(oIn1, a14, sArgs(13))
      ' Writing a15 completes the input. Any exception from here back to the request creation
      ' leaves all fifteen caller arguments untouched.
      OrbHelper.writeVariant(oIn1, a15, sArgs(14))

      If (oReq1.invokeReqst(True)) Then
        Throw ReadUserException(oReq1)
      End If
      Dim oOut1 As IDB.Orb.Stream = oReq1.OutRes

      ' The reply is read only through this "_a" structure. Values outside it are not touched by
      ' this sub.
      oOut1.readStructStart("_a")

      a1 = OrbHelper.readVariant(oOut1, a1, sArgs(0))
      a2 = OrbHelper.readVariant(oOut1, a2, sArgs(1))
      a3 = OrbHelper.readVariant(oOut1, a3, sArgs(2))
      a4 = OrbHelper.readVariant(oOut1, a4, sArgs(3))
      a5 = OrbHelper.readVariant(oOut1, a5, sArgs(4))
      a6 = OrbHelper.readVariant(oOut1, a6, sArgs(5))
      a7 = OrbHelper.readVariant(oOut1, a7, sArgs(6))
      a8 = OrbHelper.readVariant(oOut1, a8, sArgs(7))
      a9 = OrbHelper.readVariant(oOut1, a9, sArgs(8))
      a10 = OrbHelper.readVariant(oOut1, a10, sArgs(9))
      a11 = OrbHelper.readVariant(oOut1, a11, sArgs(10))
      a12 = OrbHelper.readVariant(oOut1, a12, sArgs(11))
      a13 = OrbHelper.readVariant(oOut1, a13, sArgs(12))
      a14 = OrbHelper.readVariant(oOut1, a14, sArgs(13))
      ' a15 is read last, in the same position it was written, using the same type string
      ' sArgs(14).
      a15 = OrbHelper.readVariant(oOut1, a15, sArgs(14))

      oOut1.readStructEnd()

    Catch exp As Exception
      ' The catch logs and rethrows without wrapping, so the exception type seen by callers is the
      ' one raised inside the Try.
      IDB.Orb.Orb.logErr("", "", exp)
      Throw
    End Try

  End Sub

  ''' <summary>
  ''' Sixteen-argument form, the largest in this file. It needs sArgs with at least sixteen entries,
  ''' sArgs(0) through sArgs(15), paired one-to-one with a1 through a16.
  ''' </summary>
  Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv( _
          ByVal oObjRef As IDB.Orb.OrbObjRef, _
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
             ByRef a16 As Object _
   )
    Try


      Dim oReq1 As IDB.Orb.Request = oObjRef.Request(sFunction, False)
      Dim oIn1 As IDB.Orb.Stream = oReq1.InArg

      OrbHelper.writeVariant(oIn1, a1, sArgs(0))
      OrbHelper.writeVariant(oIn1, a2, sArgs(1))
      OrbHelper.writeVariant(oIn1, a3, sArgs(2))
      OrbHelper.writeVariant(oIn1, a4, sArgs(3))
      OrbHelper.writeVariant(oIn1, a5, sArgs(4))
      OrbHelper.writeVariant(oIn1, a6, sArgs(5))
      OrbHelper.writeVariant(oIn1, a7, sArgs(6))
      OrbHelper.writeVariant(oIn1, a8, sArgs(7))
      OrbHelper.writeVariant(oIn1, a9, sArgs(8))
      OrbHelper.writeVariant(oIn1, a10, sArgs(9))
      OrbHelper.writeVariant(oIn1, a11, sArgs(10))
      OrbHelper.writeVariant(oIn1, a12, sArgs(11))
      OrbHelper.writeVariant(oIn1, a13, sArgs(12))
      OrbHelper.writeVariant(oIn1, a14, sArgs(13))
      OrbHelper.writeVariant(oIn1, a15, sArgs(14))
      OrbHelper.writeVariant(oIn1, a16, sArgs(15))

      ' The same True argument is passed to invokeReqst as in every other sub here. A True result
      ' sends the user exception to the Catch before any reply value is read.
      If (oReq1.invokeReqst(True)) Then
        Throw ReadUserException(oReq1)
      End If
      Dim oOut1 As IDB.Orb.Stream = oReq1.OutRes

      oOut1.readStructStart("_a")

      ' Each assignment replaces the caller's value immediately, so after a successful return all
      ' sixteen arguments hold what the reply carried.
      a1 = OrbHelper.readVariant(oOut1, a1, sArgs(0))
      a2 = OrbHelper.readVariant(oOut1, a2, sArgs(1))
      a3 = OrbHelper.readVariant(oOut1, a3, sArgs(2))
      a4 = OrbHelper.readVariant(oOut1, a4, sArgs(3))
      a5 = OrbHelper.readVariant(oOut1, a5, sArgs(4))
      a6 = OrbHelper.readVariant(oOut1, a6, sArgs(5))
      a7 = OrbHelper.readVariant(oOut1, a7, sArgs(6))
      a8 = OrbHelper.readVariant(oOut1, a8, sArgs(7))
      a9 = OrbHelper.readVariant(oOut1, a9, sArgs(8))
      a10 = OrbHelper.readVariant(oOut1, a10, sArgs(9))
      a11 = OrbHelper.readVariant(oOut1, a11, sArgs(10))
      a12 = OrbHelper.readVariant(oOut1, a12, sArgs(11))
      a13 = OrbHelper.readVariant(oOut1, a13, sArgs(12))
      a14 = OrbHelper.readVariant(oOut1, a14, sArgs(13))
      a15 = OrbHelper.readVariant(oOut1, a15, sArgs(14))
      a16 = OrbHelper.readVariant(oOut1, a16, sArgs(15))

      ' Ends the "_a" structure after exactly sixteen reads, the same count as the writes above.
      oOut1.readStructEnd()

    Catch exp As Exception
      ' Errors are logged once here and then rethrown unchanged to the caller.
      IDB.Orb.Orb.logErr("", "", exp)
      Throw
    End Try

  End Sub

End Module
