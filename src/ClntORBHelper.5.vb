Imports IDB.Orb
Partial Friend Module ClntOrbHelper
    ''' <summary>
    ''' Sends 22 arguments and copies the server's results back into them. sArgs must have at least
    ''' 22 entries: sArgs(n - 1) goes with a(n). Entries past index 21 are ignored. A shorter array
    ''' fails with an index error before the request is invoked.
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object)
        Try
            Dim oReq As Request = oObjRef.Request(sFunction, False)
            Dim i As Stream = oReq.InArg
            ' Arguments are written by position. The read-back below uses the same order and the
            ' same sArgs entries, so adding, removing or reordering an argument means changing
            ' both lists together.
            OrbHelper.writeVariant(i, a1, sArgs(0))
            OrbHelper.writeVariant(i, a2, sArgs(1))
            OrbHelper.writeVariant(i, a3, sArgs(2))
            OrbHelper.writeVariant(i, a4, sArgs(3))
            OrbHelper.writeVariant(i, a5, sArgs(4))
            OrbHelper.writeVariant(i, a6, sArgs(5))
            OrbHelper.writeVariant(i, a7, sArgs(6))
            OrbHelper.writeVariant(i, a8, sArgs(7))
            OrbHelper.writeVariant(i, a9, sArgs(8))
            OrbHelper.writeVariant(i, a10, sArgs(9))
            OrbHelper.writeVariant(i, a11, sArgs(10))
            OrbHelper.writeVariant(i, a12, sArgs(11))
            OrbHelper.writeVariant(i, a13, sArgs(12))
            OrbHelper.writeVariant(i, a14, sArgs(13))
            OrbHelper.writeVariant(i, a15, sArgs(14))
            OrbHelper.writeVariant(i, a16, sArgs(15))
            OrbHelper.writeVariant(i, a17, sArgs(16))
            OrbHelper.writeVariant(i, a18, sArgs(17))
            OrbHelper.writeVariant(i, a19, sArgs(18))
            OrbHelper.writeVariant(i, a20, sArgs(19))
            OrbHelper.writeVariant(i, a21, sArgs(20))
            OrbHelper.writeVariant(i, a22, sArgs(21))
            If oReq.invokeReqst(True) Then
                ' The server reported an error, so the exception built from the request is thrown
                ' before any result is read, and every ByRef argument keeps its value from before
                ' the call.
                Throw ReadUserException(oReq)
            End If
            Dim o As Stream = oReq.OutRes
            ' All results sit between this start marker and readStructEnd, so every readVariant
            ' call must stay between the two.
            o.readStructStart("_a")
            ' Each argument is overwritten as soon as its value is read, so a failure partway
            ' through leaves the earlier arguments updated and the later ones holding the values
            ' they had before the call.
            a1 = OrbHelper.readVariant(o, a1, sArgs(0))
            a2 = OrbHelper.readVariant(o, a2, sArgs(1))
            a3 = OrbHelper.readVariant(o, a3, sArgs(2))
            a4 = OrbHelper.readVariant(o, a4, sArgs(3))
            a5 = OrbHelper.readVariant(o, a5, sArgs(4))
            a6 = OrbHelper.readVariant(o, a6, sArgs(5))
            a7 = OrbHelper.readVariant(o, a7, sArgs(6))
            a8 = OrbHelper.readVariant(o, a8, sArgs(7))
            a9 = OrbHelper.readVariant(o, a9, sArgs(8))
            a10 = OrbHelper.readVariant(o, a10, sArgs(9))
            a11 = OrbHelper.readVariant(o, a11, sArgs(10))
            a12 = OrbHelper.readVariant(o, a12, sArgs(11))
            a13 = OrbHelper.readVariant(o, a13, sArgs(12))
            a14 = OrbHelper.readVariant(o, a14, sArgs(13))
            a15 = OrbHelper.readVariant(o, a15, sArgs(14))
            a16 = OrbHelper.readVariant(o, a16, sArgs(15))
            a17 = OrbHelper.readVariant(o, a17, sArgs(16))
            a18 = OrbHelper.readVariant(o, a18, sArgs(17))
            a19 = OrbHelper.readVariant(o, a19, sArgs(18))
            a20 = OrbHelper.readVariant(o, a20, sArgs(19))
            a21 = OrbHelper.readVariant(o, a21, sArgs(20))
            a22 = OrbHelper.readVariant(o, a22, sArgs(21))
            o.readStructEnd()
        Catch ex As Exception
            ' Every failure is logged here, including the server error thrown above, a short sArgs
            ' array and a Nothing object reference. The bare Throw then passes the same exception
            ' to the caller with its stack trace kept.
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same as the 22-argument version but with 23 arguments. sArgs must have at least 23 entries,
    ''' and sArgs(n - 1) goes with a(n).
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object)
        Try
            Dim oReq As Request = oObjRef.Request(sFunction, False)
            Dim i As Stream = oReq.InArg
            OrbHelper.writeVariant(i, a1, sArgs(0))
            OrbHelper.writeVariant(i, a2, sArgs(1))
            OrbHelper.writeVariant(i, a3, sArgs(2))
            OrbHelper.writeVariant(i, a4, sArgs(3))
            OrbHelper.writeVariant(i, a5, sArgs(4))
            OrbHelper.writeVariant(i, a6, sArgs(5))
            OrbHelper.writeVariant(i, a7, sArgs(6))
            OrbHelper.writeVariant(i, a8, sArgs(7))
            OrbHelper.writeVariant(i, a9, sArgs(8))
            OrbHelper.writeVariant(i, a10, sArgs(9))
            OrbHelper.writeVariant(i, a11, sArgs(10))
            OrbHelper.writeVariant(i, a12, sArgs(11))
            OrbHelper.writeVariant(i, a13, sArgs(12))
            OrbHelper.writeVariant(i, a14, sArgs(13))
            OrbHelper.writeVariant(i, a15, sArgs(14))
            OrbHelper.writeVariant(i, a16, sArgs(15))
            OrbHelper.writeVariant(i, a17, sArgs(16))
            OrbHelper.writeVariant(i, a18, sArgs(17))
            OrbHelper.writeVariant(i, a19, sArgs(18))
            OrbHelper.writeVariant(i, a20, sArgs(19))
            OrbHelper.writeVariant(i, a21, sArgs(20))
            OrbHelper.writeVariant(i, a22, sArgs(21))
            OrbHelper.writeVariant(i, a23, sArgs(22))
            If oReq.invokeReqst(True) Then
                ' The server reported an error, so the exception is thrown before any result is
                ' read, and every ByRef argument keeps its value from before the call.
                Throw ReadUserException(oReq)
            End If
            Dim o As Stream = oReq.OutRes
            o.readStructStart("_a")
            ' Each argument is overwritten as soon as it is read, so a failure partway through
            ' leaves only the earlier arguments updated.
            a1 = OrbHelper.readVariant(o, a1, sArgs(0))
            a2 = OrbHelper.readVariant(o, a2, sArgs(1))
            a3 = OrbHelper.readVariant(o, a3, sArgs(2))
            a4 = OrbHelper.readVariant(o, a4, sArgs(3))
            a5 = OrbHelper.readVariant(o, a5, sArgs(4))
            a6 = OrbHelper.readVariant(o, a6, sArgs(5))
            a7 = OrbHelper.readVariant(o, a7, sArgs(6))
            a8 = OrbHelper.readVariant(o, a8, sArgs(7))
            a9 = OrbHelper.readVariant(o, a9, sArgs(8))
            a10 = OrbHelper.readVariant(o, a10, sArgs(9))
            a11 = OrbHelper.readVariant(o, a11, sArgs(10))
            a12 = OrbHelper.readVariant(o, a12, sArgs(11))
            a13 = OrbHelper.readVariant(o, a13, sArgs(12))
            a14 = OrbHelper.readVariant(o, a14, sArgs(13))
            a15 = OrbHelper.readVariant(o, a15, sArgs(14))
            a16 = OrbHelper.readVariant(o, a16, sArgs(15))
            a17 = OrbHelper.readVariant(o, a17, sArgs(16))
            a18 = OrbHelper.readVariant(o, a18, sArgs(17))
            a19 = OrbHelper.readVariant(o, a19, sArgs(18))
            a20 = OrbHelper.readVariant(o, a20, sArgs(19))
            a21 = OrbHelper.readVariant(o, a21, sArgs(20))
            a22 = OrbHelper.readVariant(o, a22, sArgs(21))
            a23 = OrbHelper.readVariant(o, a23, sArgs(22))
            o.readStructEnd()
        Catch ex As Exception
            ' Logs every failure, then the bare Throw passes the same exception on with its stack
            ' trace kept.
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern with 25 arguments. sArgs must have at least 25 entries, and sArgs(n - 1) goes
    ''' with a(n).
    ''' </summary>
    Public Sub prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object)
        Try
            Dim oReq As Request = oObjRef.Request(sFunction, False)
            Dim i As Stream = oReq.InArg
            OrbHelper.writeVariant(i, a1, sArgs(0))
            OrbHelper.writeVariant(i, a2, sArgs(1))
            OrbHelper.writeVariant(i, a3, sArgs(2))
            OrbHelper.writeVariant(i, a4, sArgs(3))
            OrbHelper.writeVariant(i, a5, sArgs(4))
            OrbHelper.writeVariant(i, a6, sArgs(5))
            OrbHelper.writeVariant(i, a7, sArgs(6))
            OrbHelper.writeVariant(i, a8, sArgs(7))
            OrbHelper.writeVariant(i, a9, sArgs(8))
            OrbHelper.writeVariant(i, a10, sArgs(9))
            OrbHelper.writeVariant(i, a11, sArgs(10))
            OrbHelper.writeVariant(i, a12, sArgs(11))
            OrbHelper.writeVariant(i, a13, sArgs(12))
            OrbHelper.writeVariant(i, a14, sArgs(13))
            OrbHelper.writeVariant(i, a15, sArgs(14))
            OrbHelper.writeVariant(i, a16, sArgs(15))
            OrbHelper.writeVariant(i, a17, sArgs(16))
            OrbHelper.writeVariant(i, a18, sArgs(17))
            OrbHelper.writeVariant(i, a19, sArgs(18))
            OrbHelper.writeVariant(i, a20, sArgs(19))
            OrbHelper.writeVariant(i, a21, sArgs(20))
            OrbHelper.writeVariant(i, a22, sArgs(21))
            OrbHelper.writeVariant(i, a23, sArgs(22))
            OrbHelper.writeVariant(i, a24, sArgs(23))
            OrbHelper.writeVariant(i, a25, sArgs(24))
            If oReq.invokeReqst(True) Then
                ' The server reported an error, so the exception is thrown before any result is
                ' read, and every ByRef argument keeps its value from before the call.
                Throw ReadUserException(oReq)
            End If
            Dim o As Stream = oReq.OutRes
            o.readStructStart("_a")
            ' Each argument is overwritten as soon as it is read, so a failure partway through
            ' leaves only the earlier arguments updated.
            a1 = OrbHelper.readVariant(o, a1, sArgs(0))
            a2 = OrbHelper.readVariant(o, a2, sArgs(1))
            a3 = OrbHelper.readVariant(o, a3, sArgs(2))
            a4 = OrbHelper.readVariant(o, a4, sArgs(3))
            a5 = OrbHelper.readVariant(o, a5, sArgs(4))
            a6 = OrbHelper.readVariant(o, a6, sArgs(5))
            a7 = OrbHelper.readVariant(o, a7, sArgs(6))
            a8 = OrbHelper.readVariant(o, a8, sArgs(7))
            a9 = OrbHelper.readVariant(o, a9, sArgs(8))
            a10 = OrbHelper.readVariant(o, a10, sArgs(9))
            a11 = OrbHelper.readVariant(o, a11, sArgs(10))
            a12 = OrbHelper.readVariant(o, a12, sArgs(11))
            a13 = OrbHelper.readVariant(o, a13, sArgs(12))
            a14 = OrbHelper.readVariant(o, a14, sArgs(13))
            a15 = OrbHelper.readVariant(o, a15, sArgs(14))
            a16 = OrbHelper.readVariant(o, a16, sArgs(15))
            a17 = OrbHelper.readVariant(o, a17, sArgs(16))
            a18 = OrbHelper.readVariant(o, a18, sArgs(17))
            a19 = OrbHelper.readVariant(o, a19, sArgs(18))
            a20 = OrbHelper.readVariant(o, a20, sArgs(19))
            a21 = OrbHelper.readVariant(o, a21, sArgs(20))
            a22 = OrbHelper.readVariant(o, a22, sArgs(21))
            a23 = OrbHelper.readVariant(o, a23, sArgs(22))
            a24 = OrbHelper.readVariant(o, a24, sArgs(23))
            a25 = OrbHelper.readVariant(o, a25, sArgs(24))
            o.readStructEnd()
        Catch ex As Exception
            ' Logs every failure, then the bare Throw passes the same exception on with its stack
            ' trace kept.
            Orb.logErr("", "", ex)
            Throw
        End Try
    End Sub
End Module
