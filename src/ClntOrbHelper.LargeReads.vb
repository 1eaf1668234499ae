' Performs remote calls through an ORB object reference in which every argument is both sent and
' returned, with separate procedures for 17, 18, 19 and 21 arguments. Each procedure opens a
' request for the named function and writes its ByRef arguments in order into the request's input
' stream. It then invokes the request and reads the same number of values back from the result
' stream, inside a struct marked "_a", overwriting each argument. The string array supplies one
' entry per argument, by position, to both the write helper and the read helper. Any failure,
' including the exception built by ReadUserException, is logged and rethrown.
Partial Module ClntOrbHelper
   ''' <summary>
   ''' Sends and receives 17 arguments, and the count of "rv" pairs in the name matches that number.
   ''' sArgs must hold at least 17 entries, with sArgs(0) paired with a1 through sArgs(16) paired
   ''' with a17. A shorter array raises IndexOutOfRangeException at the first missing index, and the
   ''' Catch below logs and rethrows it before invokeReqst is reached.
   ''' </summary>
   Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object)
      Try
         Dim oReq As IDB.Orb.Request
         oReq = oObjRef.Request(sFunction, False)
         Dim oSin As IDB.Orb.Stream = oReq.InArg
         ' Arguments are written strictly in order from a1 to a17, each with the sArgs entry at
         ' the same position. The reads below use the same order, so reordering either block would
         ' pair values with the wrong entries.
         Call OrbHelper.writeVariant(oSin, a1, sArgs(0))
         Call OrbHelper.writeVariant(oSin, a2, sArgs(1))
         Call OrbHelper.writeVariant(oSin, a3, sArgs(2))
         Call OrbHelper.writeVariant(oSin, a4, sArgs(3))
         Call OrbHelper.writeVariant(oSin, a5, sArgs(4))
         Call OrbHelper.writeVariant(oSin, a6, sArgs(5))
         Call OrbHelper.writeVariant(oSin, a7, sArgs(6))
         Call OrbHelper.writeVariant(oSin, a8, sArgs(7))
         Call OrbHelper.writeVariant(oSin, a9, sArgs(8))
         Call OrbHelper.writeVariant(oSin, a10, sArgs(9))
         Call OrbHelper.writeVariant(oSin, a11, sArgs(10))
         Call OrbHelper.writeVariant(oSin, a12, sArgs(11))
         Call OrbHelper.writeVariant(oSin, a13, sArgs(12))
         Call OrbHelper.writeVariant(oSin, a14, sArgs(13))
         Call OrbHelper.writeVariant(oSin, a15, sArgs(14))
         Call OrbHelper.writeVariant(oSin, a16, sArgs(15))
         Call OrbHelper.writeVariant(oSin, a17, sArgs(16))
         ' When invokeReqst(True) returns True, the call produced a user exception instead of
         ' results. The output stream is then never read, so the ByRef arguments keep the values
         ' the caller passed in.
         If oReq.invokeReqst(True) Then
            ' This Throw sits inside the Try, so the exception from ReadUserException also passes
            ' through the Catch below and is logged before it reaches the caller.
            Throw ReadUserException(oReq)
         Else
            Dim oSout As IDB.Orb.Stream = oReq.OutRes
            ' The results are wrapped in a struct named "_a". readStructStart and readStructEnd
            ' bracket exactly the 17 reads, one per argument.
            oSout.readStructStart("_a")
            ' readVariant receives the argument's current value along with its sArgs entry, and
            ' its return value replaces that argument. Because each assignment happens at once, a
            ' failure while reading a5 leaves a1 to a4 already updated and a5 to a17 still holding
            ' their inputs, when the caller passed plain variables.
            a1 = OrbHelper.readVariant(oSout, a1, sArgs(0))
            a2 = OrbHelper.readVariant(oSout, a2, sArgs(1))
            a3 = OrbHelper.readVariant(oSout, a3, sArgs(2))
            a4 = OrbHelper.readVariant(oSout, a4, sArgs(3))
            a5 = OrbHelper.readVariant(oSout, a5, sArgs(4))
            a6 = OrbHelper.readVariant(oSout, a6, sArgs(5))
            a7 = OrbHelper.readVariant(oSout, a7, sArgs(6))
            a8 = OrbHelper.readVariant(oSout, a8, sArgs(7))
            a9 = OrbHelper.readVariant(oSout, a9, sArgs(8))
            a10 = OrbHelper.readVariant(oSout, a10, sArgs(9))
            a11 = OrbHelper.readVariant(oSout, a11, sArgs(10))
            a12 = OrbHelper.readVariant(oSout, a12, sArgs(11))
            a13 = OrbHelper.readVariant(oSout, a13, sArgs(12))
            a14 = OrbHelper.readVariant(oSout, a14, sArgs(13))
            a15 = OrbHelper.readVariant(oSout, a15, sArgs(14))
            a16 = OrbHelper.readVariant(oSout, a16, sArgs(15))
            a17 = OrbHelper.readVariant(oSout, a17, sArgs(16))
            ' Closes the "_a" struct only after all 17 values have been consumed.
            oSout.readStructEnd()
         End If
      Catch ex As Exception
         ' Every exception in the procedure is logged here, whether it comes from writing,
         ' invoking, a user exception or reading.
         Call IDB.Orb.Orb.logErr("", "", ex)
         ' A bare Throw rethrows the same exception object with its original stack trace, so the
         ' caller still sees the failure after it has been logged.
         Throw
      End Try
   End Sub

   ''' <summary>
   ''' Follows the same cycle as the 17-argument procedure with one more argument, a18, which is
   ''' paired with sArgs(17). sArgs therefore needs at least 18 entries.
   ''' </summary>
   Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object)
      Try
         Dim oReq As IDB.Orb.Request
         oReq = oObjRef.Request(sFunction, False)
         Dim oSin As IDB.Orb.Stream = oReq.InArg
         Call OrbHelper.writeVariant(oSin, a1, sArgs(0))
         Call OrbHelper.writeVariant(oSin, a2, sArgs(1))
         Call OrbHelper.writeVariant(oSin, a3, sArgs(2))
         Call OrbHelper.writeVariant(oSin, a4, sArgs(3))
         Call OrbHelper.writeVariant(oSin, a5, sArgs(4))
         Call OrbHelper.writeVariant(oSin, a6, sArgs(5))
         Call OrbHelper.writeVariant(oSin, a7, sArgs(6))
         Call OrbHelper.writeVariant(oSin, a8, sArgs(7))
         Call OrbHelper.writeVariant(oSin, a9, sArgs(8))
         Call OrbHelper.writeVariant(oSin, a10, sArgs(9))
         Call OrbHelper.writeVariant(oSin, a11, sArgs(10))
         Call OrbHelper.writeVariant(oSin, a12, sArgs(11))
         Call OrbHelper.writeVariant(oSin, a13, sArgs(12))
         Call OrbHelper.writeVariant(oSin, a14, sArgs(13))
         Call OrbHelper.writeVariant(oSin, a15, sArgs(14))
         Call OrbHelper.writeVariant(oSin, a16, sArgs(15))
         Call OrbHelper.writeVariant(oSin, a17, sArgs(16))
         ' The last write uses sArgs(17), which is the final element of an 18-entry array.
         Call OrbHelper.writeVariant(oSin, a18, sArgs(17))
         ' On a user exception nothing is read back, and a1 to a18 keep their caller-supplied
         ' values.
         If oReq.invokeReqst(True) Then
            Throw ReadUserException(oReq)
         Else
            Dim oSout As IDB.Orb.Stream = oReq.OutRes
            oSout.readStructStart("_a")
            a1 = OrbHelper.readVariant(oSout, a1, sArgs(0))
            a2 = OrbHelper.readVariant(oSout, a2, sArgs(1))
            a3 = OrbHelper.readVariant(oSout, a3, sArgs(2))
            a4 = OrbHelper.readVariant(oSout, a4, sArgs(3))
            a5 = OrbHelper.readVariant(oSout, a5, sArgs(4))
            a6 = OrbHelper.readVariant(oSout, a6, sArgs(5))
            a7 = OrbHelper.readVariant(oSout, a7, sArgs(6))
            a8 = OrbHelper.readVariant(oSout, a8, sArgs(7))
            a9 = OrbHelper.readVariant(oSout, a9, sArgs(8))
            a10 = OrbHelper.readVariant(oSout, a10, sArgs(9))
            a11 = OrbHelper.readVariant(oSout, a11, sArgs(10))
            a12 = OrbHelper.readVariant(oSout, a12, sArgs(11))
            a13 = OrbHelper.readVariant(oSout, a13, sArgs(12))
            a14 = OrbHelper.readVariant(oSout, a14, sArgs(13))
            a15 = OrbHelper.readVariant(oSout, a15, sArgs(14))
            a16 = OrbHelper.readVariant(oSout, a16, sArgs(15))
            a17 = OrbHelper.readVariant(oSout, a17, sArgs(16))
            ' This is the last read before readStructEnd, and the reads consume values in the same
            ' order in which a1 to a18 were written.
            a18 = OrbHelper.readVariant(oSout, a18, sArgs(17))
            oSout.readStructEnd()
         End If
      Catch ex As Exception
         Call IDB.Orb.Orb.logErr("", "", ex)
         Throw
      End Try
   End Sub

   ''' <summary>
   ''' Handles 19 arguments, using each sArgs entry from index 0 to 18 once for writing and once for
   ''' reading the matching argument.
   ''' </summary>
   Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object)
      Try
         Dim oReq As IDB.Orb.Request
         oReq = oObjRef.Request(sFunction, False)
         Dim oSin As IDB.Orb.Stream = oReq.InArg
         Call OrbHelper.writeVariant(oSin, a1, sArgs(0))
         Call OrbHelper.writeVariant(oSin, a2, sArgs(1))
         Call OrbHelper.writeVariant(oSin, a3, sArgs(2))
         Call OrbHelper.writeVariant(oSin, a4, sArgs(3))
         Call OrbHelper.writeVariant(oSin, a5, sArgs(4))
         Call OrbHelper.writeVariant(oSin, a6, sArgs(5))
         Call OrbHelper.writeVariant(oSin, a7, sArgs(6))
         Call OrbHelper.writeVariant(oSin, a8, sArgs(7))
         Call OrbHelper.writeVariant(oSin, a9, sArgs(8))
         Call OrbHelper.writeVariant(oSin, a10, sArgs(9))
         Call OrbHelper.writeVariant(oSin, a11, sArgs(10))
         Call OrbHelper.writeVariant(oSin, a12, sArgs(11))
         Call OrbHelper.writeVariant(oSin, a13, sArgs(12))
         Call OrbHelper.writeVariant(oSin, a14, sArgs(13))
         Call OrbHelper.writeVariant(oSin, a15, sArgs(14))
         Call OrbHelper.writeVariant(oSin, a16, sArgs(15))
         Call OrbHelper.writeVariant(oSin, a17, sArgs(16))
         Call OrbHelper.writeVariant(oSin, a18, sArgs(17))
         ' For example, a caller with 19 values passes an sArgs array of length 19. A length-18
         ' array fails here at sArgs(18), after a1 to a18 have been written but before invokeReqst
         ' runs.
         Call OrbHelper.writeVariant(oSin, a19, sArgs(18))
         If oReq.invokeReqst(True) Then
            Throw ReadUserException(oReq)
         Else
            Dim oSout As IDB.Orb.Stream = oReq.OutRes
            ' The 19 reads below must stay between this call and readStructEnd, in the same order
            ' as the writes above.
            oSout.readStructStart("_a")
            a1 = OrbHelper.readVariant(oSout, a1, sArgs(0))
            a2 = OrbHelper.readVariant(oSout, a2, sArgs(1))
            a3 = OrbHelper.readVariant(oSout, a3, sArgs(2))
            a4 = OrbHelper.readVariant(oSout, a4, sArgs(3))
            a5 = OrbHelper.readVariant(oSout, a5, sArgs(4))
            a6 = OrbHelper.readVariant(oSout, a6, sArgs(5))
            a7 = OrbHelper.readVariant(oSout, a7, sArgs(6))
            a8 = OrbHelper.readVariant(oSout, a8, sArgs(7))
            a9 = OrbHelper.readVariant(oSout, a9, sArgs(8))
            a10 = OrbHelper.readVariant(oSout, a10, sArgs(9))
            a11 = OrbHelper.readVariant(oSout, a11, sArgs(10))
            a12 = OrbHelper.readVariant(oSout, a12, sArgs(11))
            a13 = OrbHelper.readVariant(oSout, a13, sArgs(12))
            a14 = OrbHelper.readVariant(oSout, a14, sArgs(13))
            a15 = OrbHelper.readVariant(oSout, a15, sArgs(14))
            a16 = OrbHelper.readVariant(oSout, a16, sArgs(15))
            a17 = OrbHelper.readVariant(oSout, a17, sArgs(16))
            a18 = OrbHelper.readVariant(oSout, a18, sArgs(17))
            ' a19 is the last value taken from the "_a" struct before it is closed.
            a19 = OrbHelper.readVariant(oSout, a19, sArgs(18))
            oSout.readStructEnd()
         End If
      Catch ex As Exception
         ' The exception is logged, then rethrown unchanged, as in the other procedures.
         Call IDB.Orb.Orb.logErr("", "", ex)
         Throw
      End Try
   End Sub

   ''' <summary>
   ''' Handles 21 arguments, the largest count here. Its name carries 21 "rv" pairs, and sArgs must
   ''' supply indices 0 through 20.
   ''' </summary>
   Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As IDB.Orb.OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object)
      Try
         Dim oReq As IDB.Orb.Request
         oReq = oObjRef.Request(sFunction, False)
         Dim oSin As IDB.Orb.Stream = oReq.InArg
         Call OrbHelper.writeVariant(oSin, a1, sArgs(0))
         Call OrbHelper.writeVariant(oSin, a2, sArgs(1))
         Call OrbHelper.writeVariant(oSin, a3, sArgs(2))
         Call OrbHelper.writeVariant(oSin, a4, sArgs(3))
         Call OrbHelper.writeVariant(oSin, a5, sArgs(4))
         Call OrbHelper.writeVariant(oSin, a6, sArgs(5))
         Call OrbHelper.writeVariant(oSin, a7, sArgs(6))
         Call OrbHelper.writeVariant(oSin, a8, sArgs(7))
         Call OrbHelper.writeVariant(oSin, a9, sArgs(8))
         Call OrbHelper.writeVariant(oSin, a10, sArgs(9))
         Call OrbHelper.writeVariant(oSin, a11, sArgs(10))
         Call OrbHelper.writeVariant(oSin, a12, sArgs(11))
         Call OrbHelper.writeVariant(oSin, a13, sArgs(12))
         Call OrbHelper.writeVariant(oSin, a14, sArgs(13))
         Call OrbHelper.writeVariant(oSin, a15, sArgs(14))
         Call OrbHelper.writeVariant(oSin, a16, sArgs(15))
         Call OrbHelper.writeVariant(oSin, a17, sArgs(16))
         Call OrbHelper.writeVariant(oSin, a18, sArgs(17))
         Call OrbHelper.writeVariant(oSin, a19, sArgs(18))
         Call OrbHelper.writeVariant(oSin, a20, sArgs(19))
         ' a21 is written with sArgs(20), since each argument's index is one less than its number.
         Call OrbHelper.writeVariant(oSin, a21, sArgs(20))
         ' A True result skips all 21 reads and throws the exception built by ReadUserException.
         If oReq.invokeReqst(True) Then
            Throw ReadUserException(oReq)
         Else
            Dim oSout As IDB.Orb.Stream = oReq.OutRes
            oSout.readStructStart("_a")
            a1 = OrbHelper.readVariant(oSout, a1, sArgs(0))
            a2 = OrbHelper.readVariant(oSout, a2, sArgs(1))
            a3 = OrbHelper.readVariant(oSout, a3, sArgs(2))
            a4 = OrbHelper.readVariant(oSout, a4, sArgs(3))
            a5 = OrbHelper.readVariant(oSout, a5, sArgs(4))
            a6 = OrbHelper.readVariant(oSout, a6, sArgs(5))
            a7 = OrbHelper.readVariant(oSout, a7, sArgs(6))
            a8 = OrbHelper.readVariant(oSout, a8, sArgs(7))
            a9 = OrbHelper.readVariant(oSout, a9, sArgs(8))
            a10 = OrbHelper.readVariant(oSout, a10, sArgs(9))
            a11 = OrbHelper.readVariant(oSout, a11, sArgs(10))
            a12 = OrbHelper.readVariant(oSout, a12, sArgs(11))
            a13 = OrbHelper.readVariant(oSout, a13, sArgs(12))
            a14 = OrbHelper.readVariant(oSout, a14, sArgs(13))
            a15 = OrbHelper.readVariant(oSout, a15, sArgs(14))
            a16 = OrbHelper.readVariant(oSout, a16, sArgs(15))
            a17 = OrbHelper.readVariant(oSout, a17, sArgs(16))
            a18 = OrbHelper.readVariant(oSout, a18, sArgs(17))
            a19 = OrbHelper.readVariant(oSout, a19, sArgs(18))
            a20 = OrbHelper.readVariant(oSout, a20, sArgs(19))
            ' Overwrites a21 last. If any earlier read fails, this argument keeps its input value.
            a21 = OrbHelper.readVariant(oSout, a21, sArgs(20))
            oSout.readStructEnd()
         End If
      Catch ex As Exception
         ' Every failure is logged here before the bare Throw passes it on with its stack trace
         ' intact.
         Call IDB.Orb.Orb.logErr("", "", ex)
         Throw
      End Try
   End Sub

End Module
