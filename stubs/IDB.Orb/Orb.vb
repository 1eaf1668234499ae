' Stand-in for the ORB library IDB.Orb (not the real product): the process's ORB.
' Orb.init sets up an OrbImpl that records the trace file and level, SSL, HTTP tunnelling and
' proxies, and becomes Orb.defaultOrb. Requests go to the in-process stand-in server (Server.vb),
' whatever host and port a reference names. A trace file, when named, gets one line for the init,
' one per request and one per logged error.

Public NotInheritable Class Orb
    Private Shared _defaultOrb As OrbImpl

    Private Sub New()
    End Sub

    ''' <summary>The ORB of the last Orb.init.</summary>
    Public Shared ReadOnly Property defaultOrb As OrbImpl
        Get
            Return _defaultOrb
        End Get
    End Property

    ''' <summary>
    ''' Sets up a new ORB and makes it the default one. The stand-in uses the trace file and level,
    ''' the SSL and HTTP tunnelling flags and the proxies ("key:host:port"); the other arguments are
    ''' taken as the callers pass them and not used.
    ''' </summary>
    Public Shared Function init(sArg1 As String, sArg2 As String, sArg3 As String, lArg4 As Integer,
                                sArg5 As String, sArg6 As String, sTraceFile As String, lTraceLevel As Integer,
                                bArg9 As Boolean, bSsl As Boolean, bHttp As Boolean, oArg12 As Object,
                                asProxies As String()) As OrbImpl
        Dim oOrb As New OrbImpl(sTraceFile, lTraceLevel, bSsl, bHttp, If(asProxies, New String() {}))
        _defaultOrb = oOrb
        oOrb.Trace("init level=" & lTraceLevel & " ssl=" & bSsl & " http=" & bHttp & " proxies=" & String.Join(",", oOrb.Proxies))
        Return oOrb
    End Function

    ''' <summary>Writes the error to the trace file of the default ORB, when it has one.</summary>
    Public Shared Sub logErr(sObject As String, sOperation As String, ex As Exception)
        If _defaultOrb IsNot Nothing Then
            _defaultOrb.Trace(("error " & sObject & " " & sOperation).TrimEnd() & " " & ex.GetType().Name & ": " & ex.Message)
        End If
    End Sub
End Class

Public Class OrbImpl
    Private ReadOnly _types As New Dictionary(Of String, TypeCode)
    Private ReadOnly _traceLock As New Object

    Friend ReadOnly TraceFile As String
    Friend ReadOnly TraceLevel As Integer
    Friend ReadOnly Ssl As Boolean
    Friend ReadOnly Http As Boolean
    Friend ReadOnly Proxies As String()

    Public Property RelativeConnReuseTimeout As Integer
    Public Property RelativeRoundtripTimeout As Integer

    Friend Sub New(sTraceFile As String, lTraceLevel As Integer, bSsl As Boolean, bHttp As Boolean, asProxies As String())
        TraceFile = If(sTraceFile, "")
        TraceLevel = lTraceLevel
        Ssl = bSsl
        Http = bHttp
        Proxies = asProxies
    End Sub

    ''' <summary>Appends one line to the trace file; does nothing when no trace file is named.</summary>
    Friend Sub Trace(sLine As String)
        If TraceFile = "" Then Return
        SyncLock _traceLock
            System.IO.File.AppendAllText(TraceFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & sLine & Environment.NewLine)
        End SyncLock
    End Sub

    ''' <summary>
    ''' "corbaloc:&lt;proto&gt;:1.2@host:port/Key" gives a reference to the well-known object Key
    ''' (no type id); the stand-in's own form "standin:&lt;type id&gt;/&lt;key&gt;" (objectToString)
    ''' gives back the reference it was made from.
    ''' </summary>
    Public Function stringToObject(sRef As String) As OrbObjRef
        Trace("stringToObject " & sRef)
        If sRef.StartsWith("corbaloc:", StringComparison.OrdinalIgnoreCase) Then
            Dim iAt As Integer = sRef.IndexOf("@"c)
            Dim iSlash As Integer = sRef.IndexOf("/"c, iAt + 1)
            If iAt > 0 AndAlso iSlash > iAt AndAlso iSlash < sRef.Length - 1 Then
                Return New OrbObjRef(Me, sRef.Substring(iSlash + 1), "")
            End If
        ElseIf sRef.StartsWith("standin:", StringComparison.Ordinal) Then
            Dim asParts As String() = sRef.Substring(8).Split("/"c)
            If asParts.Length = 2 Then
                Return New OrbObjRef(Me, Uri.UnescapeDataString(asParts(1)), Uri.UnescapeDataString(asParts(0)))
            End If
        End If
        Throw New BadParamException(0, 0, "not an object reference: " & sRef)
    End Function

    Public Function objectToString(oObject As OrbObject) As String
        Dim oRef As OrbObjRef = oObject.getObjRef()
        Return "standin:" & Uri.EscapeDataString(oRef.TypeId) & "/" & Uri.EscapeDataString(oRef.Key)
    End Function

    ' Type codes, registered by repository id.

    ''' <summary>
    ''' A placeholder registered under sId; setRecTc2StructTc/ExceptionTc/UnionTc fill it in.
    ''' </summary>
    Public Function createRecursiveTc(sId As String) As TypeCode
        Dim oTc As New TypeCode(Me, CBType.TCK_STRUCT, sId, "")
        oTc.Defined = False
        _types(sId) = oTc
        Return oTc
    End Function

    ''' <summary>
    ''' The type code registered under sId when it is of kind eKind or still a placeholder being
    ''' built (that is what stops the recursion of self-containing types); Nothing otherwise.
    ''' </summary>
    Public Function getRecursiveTc(sId As String, eKind As CBType) As TypeCode
        Dim oTc As TypeCode = Nothing
        If _types.TryGetValue(sId, oTc) AndAlso (Not oTc.Defined OrElse oTc.Kind = eKind) Then
            Return oTc
        End If
        Return Nothing
    End Function

    Friend Sub Unregister(oTc As TypeCode)
        Dim oOld As TypeCode = Nothing
        If _types.TryGetValue(oTc.Id, oOld) AndAlso oOld Is oTc Then
            _types.Remove(oTc.Id)
        End If
    End Sub

    Public Function createEnumTc(sId As String, sName As String, asMembers As StringSeq) As TypeCode
        Dim oTc As TypeCode = getRecursiveTc(sId, CBType.TCK_ENUM)
        If oTc Is Nothing OrElse Not oTc.Defined Then
            oTc = New TypeCode(Me, CBType.TCK_ENUM, sId, sName)
            oTc.EnumMembers = asMembers
            _types(sId) = oTc
        End If
        Return oTc
    End Function

    Public Function createAliasTc(sId As String, sName As String, oOrigTc As TypeCode) As TypeCode
        Dim oTc As TypeCode = getRecursiveTc(sId, CBType.TCK_ALIAS)
        If oTc Is Nothing OrElse Not oTc.Defined Then
            oTc = New TypeCode(Me, CBType.TCK_ALIAS, sId, sName)
            oTc.ContentType = oOrigTc
            _types(sId) = oTc
        End If
        Return oTc
    End Function

    Public Function createSequenceTc(lBound As Integer, oElementTc As TypeCode) As TypeCode
        Dim oTc As New TypeCode(Me, CBType.TCK_SEQUENCE, "", "")
        oTc.Bound = lBound
        oTc.ContentType = oElementTc
        Return oTc
    End Function

    Public Function createStringTc(lBound As Integer) As TypeCode
        Dim oTc As New TypeCode(Me, CBType.TCK_STRING, "", "")
        oTc.Bound = lBound
        Return oTc
    End Function

    Public Function createPrimitiveTc(eKind As CBType) As TypeCode
        Return New TypeCode(Me, eKind, "", "")
    End Function
End Class
