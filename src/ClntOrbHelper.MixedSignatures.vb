' Client-side call helpers that turn a call on a remote object reference into a request, each
' helper fixed to one sequence of argument types. Each helper gets a Request for the operation
' named by sFunction from the OrbObjRef. It writes its arguments in declared order into the InArg
' stream, pairing argument aN with the name sArgs(N - 1), and then calls invokeReqst. A True
' result means the reply carries a user exception, which ReadUserException builds and the helper
' throws. Otherwise, the ByRef arguments that come back are read from OutRes inside a struct named
' "_a". Any exception is passed to Orb.logErr and rethrown unchanged to the caller.
Imports IDB.Orb

Partial Friend Module ClntOrbHelper
    ''' <summary>
    ''' Sends 53 variant arguments, a1 to a53, in order. After a successful call it replaces only a1
    ''' with the value read back; a2 to a53 are ByRef but keep the caller's values. sArgs must hold
    ''' at least 53 names, because a53 is written with sArgs(52).
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object, ByRef a44 As Object, ByRef a45 As Object, ByRef a46 As Object, ByRef a47 As Object, ByRef a48 As Object, ByRef a49 As Object, ByRef a50 As Object, ByRef a51 As Object, ByRef a52 As Object, ByRef a53 As Object)
        ' Argument writing, the remote call and the throw for a user exception all run inside this
        ' Try, so every failure reaches the logging in the Catch.
        Try
            ' A new Request is obtained for each call from the object reference. Both the input
            ' stream and the result stream are taken from it.
            Dim oRequest As Request = oObjRef.Request(sFunction)
            ' writeVariant takes the stream as its first parameter rather than being called on it,
            ' so the stream is held in a local instead of a With block.
            Dim oIn As Stream = oRequest.InArg
            ' Write order must match the remote signature: a1 goes first under sArgs(0), and in
            ' general aN goes under sArgs(N - 1), so a53 uses sArgs(52). An sArgs shorter than 53
            ' throws IndexOutOfRangeException at the first missing index, before invokeReqst sends
            ' anything.
            writeVariant(oIn, a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            writeVariant(oIn, a4, sArgs(3))
            writeVariant(oIn, a5, sArgs(4))
            writeVariant(oIn, a6, sArgs(5))
            writeVariant(oIn, a7, sArgs(6))
            writeVariant(oIn, a8, sArgs(7))
            writeVariant(oIn, a9, sArgs(8))
            writeVariant(oIn, a10, sArgs(9))
            writeVariant(oIn, a11, sArgs(10))
            writeVariant(oIn, a12, sArgs(11))
            writeVariant(oIn, a13, sArgs(12))
            writeVariant(oIn, a14, sArgs(13))
            writeVariant(oIn, a15, sArgs(14))
            writeVariant(oIn, a16, sArgs(15))
            writeVariant(oIn, a17, sArgs(16))
            writeVariant(oIn, a18, sArgs(17))
            writeVariant(oIn, a19, sArgs(18))
            writeVariant(oIn, a20, sArgs(19))
            writeVariant(oIn, a21, sArgs(20))
            writeVariant(oIn, a22, sArgs(21))
            writeVariant(oIn, a23, sArgs(22))
            writeVariant(oIn, a24, sArgs(23))
            writeVariant(oIn, a25, sArgs(24))
            writeVariant(oIn, a26, sArgs(25))
            writeVariant(oIn, a27, sArgs(26))
            writeVariant(oIn, a28, sArgs(27))
            writeVariant(oIn, a29, sArgs(28))
            writeVariant(oIn, a30, sArgs(29))
            writeVariant(oIn, a31, sArgs(30))
            writeVariant(oIn, a32, sArgs(31))
            writeVariant(oIn, a33, sArgs(32))
            writeVariant(oIn, a34, sArgs(33))
            writeVariant(oIn, a35, sArgs(34))
            writeVariant(oIn, a36, sArgs(35))
            writeVariant(oIn, a37, sArgs(36))
            writeVariant(oIn, a38, sArgs(37))
            writeVariant(oIn, a39, sArgs(38))
            writeVariant(oIn, a40, sArgs(39))
            writeVariant(oIn, a41, sArgs(40))
            writeVariant(oIn, a42, sArgs(41))
            writeVariant(oIn, a43, sArgs(42))
            writeVariant(oIn, a44, sArgs(43))
            writeVariant(oIn, a45, sArgs(44))
            writeVariant(oIn, a46, sArgs(45))
            writeVariant(oIn, a47, sArgs(46))
            writeVariant(oIn, a48, sArgs(47))
            writeVariant(oIn, a49, sArgs(48))
            writeVariant(oIn, a50, sArgs(49))
            writeVariant(oIn, a51, sArgs(50))
            writeVariant(oIn, a52, sArgs(51))
            ' a53 is the last value written; the call is sent only after all 53 are in the stream.
            writeVariant(oIn, a53, sArgs(52))
            ' invokeReqst sends the request. True means the reply holds a user exception instead
            ' of results, so the result stream is not read in that case.
            If oRequest.invokeReqst Then
                ' The exception is thrown inside the Try, so the Catch below logs it before it
                ' reaches the caller.
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            ' Results are wrapped in a struct named "_a". readStructStart and readStructEnd must
            ' bracket every result read, and the reads inside must follow the order of the
            ' returned values.
            oOut.readStructStart("_a")
            ' Only a1 is read back. Its current value is passed to readVariant under the same name
            ' sArgs(0) used when sending, and the return value replaces a1 in the caller.
            a1 = readVariant(oOut, a1, sArgs(0))
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            ' Every kind of failure is logged here, from a missing sArgs entry to a remote user
            ' exception.
            Orb.logErr(sVal1, sVal2, oExc)
            ' A bare Throw rethrows the same exception object with its original stack trace, so
            ' callers see where the failure really happened, not this line.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends a1 to a53 like the helper above and reads back only a1; sArgs needs at least 53
    ''' entries.
    ''' </summary>
    Public Sub prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object, ByRef a35 As Object, ByRef a36 As Object, ByRef a37 As Object, ByRef a38 As Object, ByRef a39 As Object, ByRef a40 As Object, ByRef a41 As Object, ByRef a42 As Object, ByRef a43 As Object, ByRef a44 As Object, ByRef a45 As Object, ByRef a46 As Object, ByRef a47 As Object, ByRef a48 As Object, ByRef a49 As Object, ByRef a50 As Object, ByRef a51 As Object, ByRef a52 As Object, ByRef a53 As Object)
        Try
            ' The body matches the previous helper step for step, so both produce the same write
            ' sequence and read back the same single value.
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            ' As above, aN is paired with sArgs(N - 1). Changing the order of these lines changes
            ' what the remote side receives.
            writeVariant(oIn, a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            writeVariant(oIn, a4, sArgs(3))
            writeVariant(oIn, a5, sArgs(4))
            writeVariant(oIn, a6, sArgs(5))
            writeVariant(oIn, a7, sArgs(6))
            writeVariant(oIn, a8, sArgs(7))
            writeVariant(oIn, a9, sArgs(8))
            writeVariant(oIn, a10, sArgs(9))
            writeVariant(oIn, a11, sArgs(10))
            writeVariant(oIn, a12, sArgs(11))
            writeVariant(oIn, a13, sArgs(12))
            writeVariant(oIn, a14, sArgs(13))
            writeVariant(oIn, a15, sArgs(14))
            writeVariant(oIn, a16, sArgs(15))
            writeVariant(oIn, a17, sArgs(16))
            writeVariant(oIn, a18, sArgs(17))
            writeVariant(oIn, a19, sArgs(18))
            writeVariant(oIn, a20, sArgs(19))
            writeVariant(oIn, a21, sArgs(20))
            writeVariant(oIn, a22, sArgs(21))
            writeVariant(oIn, a23, sArgs(22))
            writeVariant(oIn, a24, sArgs(23))
            writeVariant(oIn, a25, sArgs(24))
            writeVariant(oIn, a26, sArgs(25))
            writeVariant(oIn, a27, sArgs(26))
            writeVariant(oIn, a28, sArgs(27))
            writeVariant(oIn, a29, sArgs(28))
            writeVariant(oIn, a30, sArgs(29))
            writeVariant(oIn, a31, sArgs(30))
            writeVariant(oIn, a32, sArgs(31))
            writeVariant(oIn, a33, sArgs(32))
            writeVariant(oIn, a34, sArgs(33))
            writeVariant(oIn, a35, sArgs(34))
            writeVariant(oIn, a36, sArgs(35))
            writeVariant(oIn, a37, sArgs(36))
            writeVariant(oIn, a38, sArgs(37))
            writeVariant(oIn, a39, sArgs(38))
            writeVariant(oIn, a40, sArgs(39))
            writeVariant(oIn, a41, sArgs(40))
            writeVariant(oIn, a42, sArgs(41))
            writeVariant(oIn, a43, sArgs(42))
            writeVariant(oIn, a44, sArgs(43))
            writeVariant(oIn, a45, sArgs(44))
            writeVariant(oIn, a46, sArgs(45))
            writeVariant(oIn, a47, sArgs(46))
            writeVariant(oIn, a48, sArgs(47))
            writeVariant(oIn, a49, sArgs(48))
            writeVariant(oIn, a50, sArgs(49))
            writeVariant(oIn, a51, sArgs(50))
            writeVariant(oIn, a52, sArgs(51))
            writeVariant(oIn, a53, sArgs(52))
            ' On True, nothing is read from the result stream; the exception from
            ' ReadUserException replaces any results.
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' a1 is the only value taken from "_a"; a2 to a53 stay as the caller passed them, even
            ' though they are ByRef.
            a1 = readVariant(oOut, a1, sArgs(0))
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            ' Orb.logErr receives two empty strings together with the exception; the exception
            ' itself is what carries the failure details.
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends an Int16 and then a String. Nothing is read back, so the caller learns only whether
    ''' the call succeeded or threw.
    ''' </summary>
    Public Sub prc_vivs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int16, ByVal a2 As String)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                ' Int16 values go through writeShort, each paired with its name from sArgs at the
                ' same index.
                .writeShort(a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With
            ' The call is made only after both arguments are written; a missing sArgs(1) fails
            ' before sending.
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            ' This With block on OutRes is empty, so no result is read for this signature.
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' The Extension attribute makes the first parameter the receiver, so callers can write
    ''' oObjRef.prc_vl(sFunction, sArgs, value). Int32 goes through writeLong.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int32)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeLong(a1, sArgs(0))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Sends one Boolean with writeBoolean under sArgs(0); no result is read.
    ''' </summary>
    Public Sub prc_vb(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Boolean)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeBoolean(a1, sArgs(0))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Sends one DateTime. writeDate is a helper that takes the stream as a parameter, unlike the
    ''' primitive writes, which are Stream methods.
    ''' </summary>
    Public Sub prc_vd(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As DateTime)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            writeDate(oRequest.InArg, a1, sArgs(0))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends two dates and then five strings. Because writeDate takes the stream as a parameter,
    ''' the input stream is held in oIn for both kinds of write. sArgs needs seven entries, with a7
    ''' written under sArgs(6).
    ''' </summary>
    Public Sub prc_vdvdvsvsvsvsvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As DateTime, ByVal a2 As DateTime, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String, ByVal a7 As String)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            writeDate(oIn, a1, sArgs(0))
            writeDate(oIn, a2, sArgs(1))
            ' The strings follow the two dates, so a3 takes sArgs(2) and not sArgs(0).
            oIn.writeString(a3, sArgs(2))
            oIn.writeString(a4, sArgs(3))
            oIn.writeString(a5, sArgs(4))
            oIn.writeString(a6, sArgs(5))
            oIn.writeString(a7, sArgs(6))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Extension form for a single String argument, written under sArgs(0). Nothing comes back.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeString(a1, sArgs(0))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Two strings, written as a1 and then a2 under sArgs(0) and sArgs(1). No result is read.
    ''' </summary>
    Public Sub prc_vsvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' One Single, written with writeFloat; no result is read.
    ''' </summary>
    Public Sub prc_vf(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Single)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeFloat(a1, sArgs(0))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' a1 is ByRef but only sent. Unlike prc_vvrv, this helper never updates it from the reply.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            writeVariant(oRequest.InArg, a1, sArgs(0))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' An Int32 followed by a variant. The variant is ByRef but is not read back, so the caller's
    ''' a2 is unchanged after the call.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vlvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int32, ByRef a2 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            ' writeLong is a Stream method called on oIn, while writeVariant below takes oIn as an
            ' argument; both write to the same stream in order.
            oIn.writeLong(a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Sends an Int16 under sArgs(0) and then an Int32 under sArgs(1); nothing is read back.
    ''' </summary>
    Public Sub prc_vivl(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int16, ByVal a2 As Int32)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeShort(a1, sArgs(0))
                .writeLong(a2, sArgs(1))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' One Int16 written with writeShort; no results.
    ''' </summary>
    Public Sub prc_vi(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int16)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeShort(a1, sArgs(0))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Two variants are sent. Only a2 is read back from "_a", and a1 stays as given.
    ''' </summary>
    Public Sub prc_vvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            writeVariant(oIn, a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' a2 is read under sArgs(1), the same name it was sent with. Its prior value is passed
            ' in, and the return replaces it.
            a2 = readVariant(oOut, a2, sArgs(1))
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Sends a1 to a34 in order; a1 is sent only, and a2 to a34 are read back from "_a".
    ''' sArgs needs at least 34 entries.
    ''' </summary>
    Public Sub prc_vvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByRef a1 As Object, ByRef a2 As Object, ByRef a3 As Object, ByRef a4 As Object, ByRef a5 As Object, ByRef a6 As Object, ByRef a7 As Object, ByRef a8 As Object, ByRef a9 As Object, ByRef a10 As Object, ByRef a11 As Object, ByRef a12 As Object, ByRef a13 As Object, ByRef a14 As Object, ByRef a15 As Object, ByRef a16 As Object, ByRef a17 As Object, ByRef a18 As Object, ByRef a19 As Object, ByRef a20 As Object, ByRef a21 As Object, ByRef a22 As Object, ByRef a23 As Object, ByRef a24 As Object, ByRef a25 As Object, ByRef a26 As Object, ByRef a27 As Object, ByRef a28 As Object, ByRef a29 As Object, ByRef a30 As Object, ByRef a31 As Object, ByRef a32 As Object, ByRef a33 As Object, ByRef a34 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            ' a1 is written first under sArgs(0), ahead of the 33 values that are later read back.
            writeVariant(oIn, a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            writeVariant(oIn, a4, sArgs(3))
            writeVariant(oIn, a5, sArgs(4))
            writeVariant(oIn, a6, sArgs(5))
            writeVariant(oIn, a7, sArgs(6))
            writeVariant(oIn, a8, sArgs(7))
            writeVariant(oIn, a9, sArgs(8))
            writeVariant(oIn, a10, sArgs(9))
            writeVariant(oIn, a11, sArgs(10))
            writeVariant(oIn, a12, sArgs(11))
            writeVariant(oIn, a13, sArgs(12))
            writeVariant(oIn, a14, sArgs(13))
            writeVariant(oIn, a15, sArgs(14))
            writeVariant(oIn, a16, sArgs(15))
            writeVariant(oIn, a17, sArgs(16))
            writeVariant(oIn, a18, sArgs(17))
            writeVariant(oIn, a19, sArgs(18))
            writeVariant(oIn, a20, sArgs(19))
            writeVariant(oIn, a21, sArgs(20))
            writeVariant(oIn, a22, sArgs(21))
            writeVariant(oIn, a23, sArgs(22))
            writeVariant(oIn, a24, sArgs(23))
            writeVariant(oIn, a25, sArgs(24))
            writeVariant(oIn, a26, sArgs(25))
            writeVariant(oIn, a27, sArgs(26))
            writeVariant(oIn, a28, sArgs(27))
            writeVariant(oIn, a29, sArgs(28))
            writeVariant(oIn, a30, sArgs(29))
            writeVariant(oIn, a31, sArgs(30))
            writeVariant(oIn, a32, sArgs(31))
            writeVariant(oIn, a33, sArgs(32))
            writeVariant(oIn, a34, sArgs(33))
            ' On a user exception, none of a2 to a34 is touched, so the caller keeps all its
            ' inputs.
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' Reads start at a2 under sArgs(1) and continue in argument order, so a34 is read last
            ' under sArgs(33). Skipping or reordering a line would shift every later value.
            a2 = readVariant(oOut, a2, sArgs(1))
            a3 = readVariant(oOut, a3, sArgs(2))
            a4 = readVariant(oOut, a4, sArgs(3))
            a5 = readVariant(oOut, a5, sArgs(4))
            a6 = readVariant(oOut, a6, sArgs(5))
            a7 = readVariant(oOut, a7, sArgs(6))
            a8 = readVariant(oOut, a8, sArgs(7))
            a9 = readVariant(oOut, a9, sArgs(8))
            a10 = readVariant(oOut, a10, sArgs(9))
            a11 = readVariant(oOut, a11, sArgs(10))
            a12 = readVariant(oOut, a12, sArgs(11))
            a13 = readVariant(oOut, a13, sArgs(12))
            a14 = readVariant(oOut, a14, sArgs(13))
            a15 = readVariant(oOut, a15, sArgs(14))
            a16 = readVariant(oOut, a16, sArgs(15))
            a17 = readVariant(oOut, a17, sArgs(16))
            a18 = readVariant(oOut, a18, sArgs(17))
            a19 = readVariant(oOut, a19, sArgs(18))
            a20 = readVariant(oOut, a20, sArgs(19))
            a21 = readVariant(oOut, a21, sArgs(20))
            a22 = readVariant(oOut, a22, sArgs(21))
            a23 = readVariant(oOut, a23, sArgs(22))
            a24 = readVariant(oOut, a24, sArgs(23))
            a25 = readVariant(oOut, a25, sArgs(24))
            a26 = readVariant(oOut, a26, sArgs(25))
            a27 = readVariant(oOut, a27, sArgs(26))
            a28 = readVariant(oOut, a28, sArgs(27))
            a29 = readVariant(oOut, a29, sArgs(28))
            a30 = readVariant(oOut, a30, sArgs(29))
            a31 = readVariant(oOut, a31, sArgs(30))
            a32 = readVariant(oOut, a32, sArgs(31))
            a33 = readVariant(oOut, a33, sArgs(32))
            a34 = readVariant(oOut, a34, sArgs(33))
            ' The "_a" struct is closed only after all 33 returned values are read.
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Sends twenty values: nineteen strings and one Int32 in position 14. Nothing is read back,
    ''' and sArgs needs twenty entries.
    ''' </summary>
    Public Sub prc_vsvsvsvsvsvsvsvsvsvsvsvsvsvlvsvsvsvsvsvs(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String, ByVal a7 As String, ByVal a8 As String, ByVal a9 As String, ByVal a10 As String, ByVal a11 As String, ByVal a12 As String, ByVal a13 As String, ByVal a14 As Int32, ByVal a15 As String, ByVal a16 As String, ByVal a17 As String, ByVal a18 As String, ByVal a19 As String, ByVal a20 As String)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            With oRequest.InArg
                .writeString(a1, sArgs(0))
                .writeString(a2, sArgs(1))
                .writeString(a3, sArgs(2))
                .writeString(a4, sArgs(3))
                .writeString(a5, sArgs(4))
                .writeString(a6, sArgs(5))
                .writeString(a7, sArgs(6))
                .writeString(a8, sArgs(7))
                .writeString(a9, sArgs(8))
                .writeString(a10, sArgs(9))
                .writeString(a11, sArgs(10))
                .writeString(a12, sArgs(11))
                .writeString(a13, sArgs(12))
                ' a14 is the only non-string argument and is written under sArgs(13). Moving it
                ' would pair every later value with the wrong name and the wrong remote type.
                .writeLong(a14, sArgs(13))
                .writeString(a15, sArgs(14))
                .writeString(a16, sArgs(15))
                .writeString(a17, sArgs(16))
                .writeString(a18, sArgs(17))
                .writeString(a19, sArgs(18))
                ' a20 closes the sequence under sArgs(19).
                .writeString(a20, sArgs(19))
            End With
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Extension form taking a String and a variant. The variant is ByRef but is only sent.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub prc_vsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' A String and then two variants, all sent only. sArgs needs three entries.
    ''' </summary>
    Public Sub prc_vsvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2 As Object, ByRef a3 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            writeVariant(oIn, a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Two strings followed by a variant under sArgs(2); the variant is not read back.
    ''' </summary>
    Public Sub prc_vsvsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByVal a2 As String, ByRef a3 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            oIn.writeString(a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' An Int32, a String and a variant, written in that order under sArgs(0) to sArgs(2). No
    ''' result is read.
    ''' </summary>
    Public Sub prc_vlvsvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As Int32, ByVal a2 As String, ByRef a3 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeLong(a1, sArgs(0))
            oIn.writeString(a2, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            With oRequest.OutRes
            End With
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends a String and a byte array, then replaces the caller's array with the bytes returned in
    ''' "_a".
    ''' </summary>
    Public Sub prc_vsray(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2() As Byte)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            ' One ByteSeq wraps the array for writing and is reused below to read the returned
            ' bytes.
            Dim oSeq As New ByteSeq
            ' UBound(a2) + 1 is the element count: a 4-byte array has UBound 3, which gives 4, and
            ' a zero-length array has UBound -1, which gives 0. a2 must be an array, because
            ' UBound throws on Nothing.
            oSeq.setItems(a2, UBound(a2) + 1)
            ' The sequence is written under sArgs(1), the same name initByRead uses below.
            oSeq.writeMe(oIn, 0, sArgs(1))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' initByRead loads the same ByteSeq from the reply under sArgs(1). Length below is
            ' taken only after this read.
            oSeq.initByRead(oOut, 0, sArgs(1))
            ' ReDim without Preserve gives a2 a new array sized to the returned length. For
            ' example, a Length of 10 gives indices 0 to 9, and 0 gives ReDim a2(-1), an empty
            ' array. Since a2 is ByRef, the caller's variable now refers to the new array.
            ReDim a2(oSeq.Length() - 1)
            ' getItems fills the array just sized, so the ReDim must come first.
            oSeq.getItems(a2)
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Works like prc_vsray, with a variant a3 written after the bytes. a3 is sent, but only a2
    ''' comes back.
    ''' </summary>
    Public Sub prc_vsrayvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2() As Byte, ByRef a3 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            Dim oSeq As New ByteSeq
            oSeq.setItems(a2, UBound(a2) + 1)
            oSeq.writeMe(oIn, 0, sArgs(1))
            ' Wire order is string, then byte sequence, then variant, matching sArgs(0) to
            ' sArgs(2).
            writeVariant(oIn, a3, sArgs(2))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' Only the byte array is read back; a3 keeps the caller's value.
            oSeq.initByRead(oOut, 0, sArgs(1))
            ' The new size comes from the returned sequence, not from the array that was sent.
            ReDim a2(oSeq.Length() - 1)
            oSeq.getItems(a2)
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
    ''' <summary>
    ''' Works like prc_vsrayvv, with a second variant a4 under sArgs(3). sArgs needs four entries,
    ''' and only the bytes come back.
    ''' </summary>
    Public Sub prc_vsrayvvvv(ByVal oObjRef As OrbObjRef, ByVal sFunction As String, ByVal sArgs() As String, ByVal a1 As String, ByRef a2() As Byte, ByRef a3 As Object, ByRef a4 As Object)
        Try
            Dim oRequest As Request = oObjRef.Request(sFunction)
            Dim oIn As Stream = oRequest.InArg
            oIn.writeString(a1, sArgs(0))
            Dim oSeq As New ByteSeq
            oSeq.setItems(a2, UBound(a2) + 1)
            oSeq.writeMe(oIn, 0, sArgs(1))
            writeVariant(oIn, a3, sArgs(2))
            ' a4 is the last value written before the call is sent.
            writeVariant(oIn, a4, sArgs(3))
            If oRequest.invokeReqst Then
                Throw ReadUserException(oRequest)
            End If
            Dim oOut As Stream = oRequest.OutRes
            oOut.readStructStart("_a")
            ' As in the other byte helpers, the reply is read into the ByteSeq that was used for
            ' sending, and then copied into a resized a2.
            oSeq.initByRead(oOut, 0, sArgs(1))
            ReDim a2(oSeq.Length() - 1)
            oSeq.getItems(a2)
            oOut.readStructEnd()
        Catch oExc As Exception
            Dim sVal1 As String = ""
            Dim sVal2 As String = ""
            Orb.logErr(sVal1, sVal2, oExc)
            Throw
        End Try
    End Sub
    
End Module
