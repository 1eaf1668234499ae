' Gives COM clients a CORBA connection: InitClient builds one shared ORB and a SessionFactory
' reference under a lock, reading proxies from an ini file and optionally redirecting a local
' address through an stunnel configuration. GetExternalObject and Disconnect work on that shared
' state held in ClntOrbHelper, so InitClient has to run first. The remaining classes describe the
' wire types used for VB values: an enum of VB type tags, a variant union keyed by that enum that
' nests into one- and two-dimensional arrays of itself, and small Date, Error and VBException
' structs. Each builds its TypeCode through the default ORB and reads or writes its fields in a
' fixed order that sender and receiver must share.
Option Explicit On
Option Strict On

Imports System
Imports IDB.Orb
Imports System.IO
Imports System.Diagnostics
Imports System.Runtime.InteropServices

''' <summary>
''' COM-visible entry class; with ClassInterfaceType.None, COM callers reach it only through
''' ICorbaClient, and late-bound clients create it by the ProgId.
''' </summary>
<ComVisible(True),
  Guid("BCC8668D-9F91-533D-A74A-F35B18B711CC"),
  ClassInterface(ClassInterfaceType.None),
  ComDefaultInterface(GetType(ICorbaClient)),
  ProgId("PriteRia.CorbaClient")>
Public Class CorbaClient
  Implements ICorbaClient

  ''' <summary>
  ''' Sets up the process-wide ORB and the SessionFactory reference. Protokoll picks SSL and HTTP
  ''' tunnelling; proxies come from the [HTTP] section of belveVik.ini in ProgrammVerzeichnis.
  ''' </summary>
  Public Sub InitClient(Protokoll As String, Server As String, ProgrammVerzeichnis As String) Implements ICorbaClient.InitClient
    ' HTTPS sets both flags, so it means SSL over the HTTP tunnel; CORBASSL is SSL alone, HTTP is
    ' tunnelling alone, and any other value, e.g. "CORBA", leaves both False and yields plain
    ' iiop.
    Dim bSsl As Boolean = Protokoll.Equals("CORBASSL", StringComparison.InvariantCultureIgnoreCase) OrElse Protokoll.Equals("HTTPS", StringComparison.InvariantCultureIgnoreCase)
    Dim bHttp As Boolean = Protokoll.Equals("HTTP", StringComparison.InvariantCultureIgnoreCase) OrElse Protokoll.Equals("HTTPS", StringComparison.InvariantCultureIgnoreCase)

    ' The lock serialises concurrent first calls so only one ORB is created; the protocol string
    ' is stored even when a later call returns early at the next check.
    SyncLock ClntOrbHelper.oInitLock
      ClntOrbHelper.gProtokoll = Protokoll
      ' Only the first successful call builds the ORB; later calls keep the existing ORB, proxies
      ' and server, whatever arguments they pass.
      If ClntOrbHelper.oOrb IsNot Nothing Then
        Exit Sub
      End If

      Dim proxies As List(Of String) = New List(Of String)
      ' Key names come back from the [HTTP] section in file order; a missing file or section
      ' yields an empty list and so no proxies.
      Dim keys As List(Of String) = GetPrivateProfileKeys("HTTP", Path.Combine(ProgrammVerzeichnis, "belveVik.ini"))
      For Each key As String In keys
        ' Only keys starting with a letter count; key(0) assumes the ini API never returns an
        ' empty name.
        If Char.IsLetter(key(0)) Then
          Dim value As String = GetPrivateProfileStringFull("HTTP", key, "", Path.Combine(ProgrammVerzeichnis, "belveVik.ini")).Trim()
          ' Text after a ';' is dropped as an inline comment, but only when something precedes it:
          ' "p1:8080 ; main" becomes "p1:8080", while a value starting with ';' is kept whole.
          Dim commentPos As Integer = value.IndexOf(";"c)
          If commentPos > 0 Then
            value = value.Substring(0, commentPos).Trim()
          End If
          If Not String.IsNullOrEmpty(value) Then
            ' Each proxy entry is passed as "key:value", e.g. key "proxy" with value "p1:8080"
            ' gives "proxy:p1:8080".
            proxies.Add(key & ":" & value)
          End If
        End If
      Next

      ' Tracing is switched on just by the existence of a CorbaTrace folder under the temp path;
      ' each process then writes its own file named after its process id, e.g. 4711.txt.
      Dim traceDir As String = Path.Combine(Path.GetTempPath(), "CorbaTrace")
      If Directory.Exists(traceDir) Then
        ' Apart from the trace file and the number after it, both calls pass the same arguments,
        ' including the SSL, HTTP and proxy settings.
        ClntOrbHelper.oOrb = IDB.Orb.Orb.init("", "", "0", 258, "", "", Path.Combine(traceDir, Process.GetCurrentProcess().Id & ".txt"), 255, False, bSsl, bHttp, Nothing, proxies.ToArray())
      Else
        ClntOrbHelper.oOrb = IDB.Orb.Orb.init("", "", "0", 258, "", "", "", 4, False, bSsl, bHttp, Nothing, proxies.ToArray())
      End If
      ' The ORB is assigned before this Try so the Catch can clear it; otherwise a failed setup
      ' would leave oOrb set and every later call would exit early at the check above.
      Try
        ClntOrbHelper.oOrb.RelativeConnReuseTimeout = 1800000
        ClntOrbHelper.oOrb.RelativeRoundtripTimeout = 1800000

        If Server = "127.0.0.1" And File.Exists(Path.Combine(ProgrammVerzeichnis, "stunnel", "stunnel.conf")) Then
          Server = GetPrivateProfileStringFull("PCS", "connect", Server, Path.Combine(ProgrammVerzeichnis, "stunnel", "stunnel.conf"))
          WritePrivateProfileString("Global", "ServerName", Server, Path.Combine(ProgrammVerzeichnis, "belveVik.ini"))
          WritePrivateProfileString("User." & Environment.UserName, "ServerName", Server, Path.Combine(ProgrammVerzeichnis, "belveVik.ini"))
        End If

        ' Any colon counts as an explicit port, so "srv" becomes "srv:1905" while "srv:2000" is
        ' kept.
        If Not Server.Contains(":") Then
          Server &= ":1905"
        End If

        ' E.g. with SSL and "srv:1905" this resolves
        ' "corbaloc:ssliop:1.2@srv:1905/SessionFactory"; DirectCast throws if the ORB returns
        ' another object type, which the Catch turns into a reset ORB.
        ClntOrbHelper.oFactRef = DirectCast(ClntOrbHelper.oOrb.stringToObject("corbaloc:" & If(bSsl, "ssliop", "iiop") & ":1.2@" & Server & "/SessionFactory"), IDB.Orb.OrbObjRef)
        ClntOrbHelper.oFactory = New SessionFactory()
        ClntOrbHelper.oFactory.NoDestroy = True
      Catch
        ClntOrbHelper.oOrb = Nothing
        ' Rethrowing passes the original exception on to the COM caller after the reset.
        Throw
      End Try
    End SyncLock
  End Sub

  ''' <summary>
  ''' Declare Auto picks the Unicode entry point on NT-based Windows, which is why
  ''' GetPrivateProfileStringFull treats the returned count as UTF-16 characters and decodes with
  ''' Encoding.Unicode.
  ''' </summary>
  Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (<MarshalAs(UnmanagedType.LPTStr)> section As String,
                                                                            <MarshalAs(UnmanagedType.LPTStr)> key As String,
                                                                            <MarshalAs(UnmanagedType.LPTStr)> defaultValue As String,
                                                                            bytes() As Byte,
                                                                            size As Integer,
                                                                            <MarshalAs(UnmanagedType.LPTStr)> filePath As String) As Integer

  Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (<MarshalAs(UnmanagedType.LPTStr)> section As String,
                                                                              <MarshalAs(UnmanagedType.LPTStr)> key As String,
                                                                              <MarshalAs(UnmanagedType.LPTStr)> val As String,
                                                                              <MarshalAs(UnmanagedType.LPTStr)> filePath As String) As Integer

  ''' <summary>
  ''' Reads one ini value of any length by calling the API with a growing buffer until the result
  ''' clearly fits, then decodes exactly the returned characters.
  ''' </summary>
  Private Shared Function GetPrivateProfileStringFull(section As String, key As String, defaultValue As String, filePath As String) As String
    Const additionalSize As Integer = 4
    Const defaultBufferSize As Integer = 256
    Dim bufferSize As Integer = defaultBufferSize
    ' The buffer holds 2 * bufferSize + 1 bytes, enough for the bufferSize UTF-16 characters
    ' announced to the API.
    Dim bytes = New Byte(2 * bufferSize) {}
    Dim length As Integer

    Do
      ' The API returns the characters copied, excluding the terminating null; doubling turns that
      ' into a byte count.
      length = 2 * GetPrivateProfileString(section, key, defaultValue, bytes, bufferSize, filePath)

      ' Retries with double the size while the byte count reaches bufferSize - 4: with 256, a
      ' 130-character result gives 260 bytes and a retry at 512, while 100 characters give 200
      ' bytes and the loop ends.
      If length >= bufferSize - additionalSize Then
        bufferSize = 2 * bufferSize
        ReDim bytes(2 * bufferSize)
      Else
        Exit Do
      End If
    Loop

    ' Trims to the returned bytes so no trailing nulls are decoded; a length of 0 gives an empty
    ' array and so an empty string.
    ReDim Preserve bytes(length - 1)
    Return System.Text.Encoding.Unicode.GetString(bytes)
  End Function

  Private Shared Function GetPrivateProfileKeys(section As String, filePath As String) As List(Of String)
    ' A Nothing key makes the API return every key name of the section, each followed by a null,
    ' so "A\0B\0" splits into "A", "B" and a final empty element.
    Dim keys() As String = GetPrivateProfileStringFull(section, Nothing, Nothing, filePath).Split(New Char() {ChrW(0)})
    ' Drops the element left after the last separator; for an empty section the split gives one
    ' empty element and the array becomes empty.
    ReDim Preserve keys(UBound(keys) - 1)
    Return New List(Of String)(keys)
  End Function

  Public Function ProxyTyp() As String Implements ICorbaClient.ProxyTyp
    ' Returns a fixed name; nothing here depends on the ORB state.
    ProxyTyp = "PriteRia.net"
  End Function

  Public Function GetExternalObject(sType As String, sKey As String) As Object Implements ICorbaClient.GetExternalObject
    ' Requires InitClient to have run, since oOrb is Nothing before that; the empty protocol in
    ' "corbaloc::1.2@" selects iiop, so sKey supplies address and object key, e.g. "srv:1905/Obj".
    Dim oObject As IDB.Orb.OrbObject = ClntOrbHelper.oOrb.stringToObject("corbaloc::1.2@" & sKey)
    ' The repository id is built from sType, e.g. "Session" gives "IDL:PCS/Session:1.0".
    Return ClntOrbHelper.ObjectIn(oObject, "IDL:PCS/" & sType & ":1.0")
  End Function

  Public Sub Disconnect() Implements ICorbaClient.Disconnect
    ClntOrbHelper.Disconnect()
  End Sub
End Class

' Namespace der VB-Datentypen
<ComVisible(False)>
Public Class PCS
  ' VB-Datentyp VbVarType.vbEmpty (Nicht initialisiert)
  Public Const VBEmpty As Int32 = 0
  ' VB-Datentyp VbVarType.vbNull (DBNull)
  Public Const VBNull As Int32 = 1
  ' VB-Datentyp VbVarType.vbInteger
  Public Const VBInteger As Int32 = 2
  ' VB-Datentyp VbVarType.vbLong
  Public Const VBLong As Int32 = 3
  ' VB-Datentyp VbVarType.vbSingle
  Public Const VBSingle As Int32 = 4
  ' VB-Datentyp VbVarType.vbDouble
  Public Const VBDouble As Int32 = 5
  ' VB-Datentyp VbVarType.vbDate
  Public Const VBDate As Int32 = 6
  ' VB-Datentyp VbVarType.vbString
  Public Const VBString As Int32 = 7
  ' VB-Datentyp VbVarType.vbObject
  Public Const VBObject As Int32 = 8
  ' VB-Fehlerobjekt
  Public Const VBError As Int32 = 9
  ' VB-Datentyp VbVarType.vbBoolean
  Public Const VBBoolean As Int32 = 10
  ' VB-Datentyp VbVarType.vbByte
  Public Const VBByte As Int32 = 11
  ' VB-Datentyp VbVarType.vbArray/VbVarType.vbByte
  Public Const VBArray1 As Int32 = 12
  ' VB-Datentyp VbVarType.vbArray/VbVarType.vbVariant
  Public Const VBArray2 As Int32 = 13
  ' VB-Datentypt VbVarType.vbCurrency
  Public Const VBCurrency As Int32 = 14

  ''' <summary>
  ''' Builds the VBType enum TypeCode by placing each name at the index equal to its constant, so
  ''' enum ordinals, the constants above and the union tags agree; a new constant needs a larger
  ''' Length and its name here. No cache is kept in this method, so each call asks the ORB again.
  ''' </summary>
  Public Shared Function VBType_TypeCode() As IDB.Orb.TypeCode
    Dim sTypeId As String = "IDL:PCS/VBType:1.0"
    Dim oOrb As IDB.Orb.OrbImpl = Orb.defaultOrb
    Dim sEnumerators As IDB.Orb.StringSeq = New IDB.Orb.StringSeq
    ' Length must be the highest constant plus one; 15 matches VBCurrency = 14.
    sEnumerators.Length = 15
    sEnumerators(VBEmpty) = "VBEmpty"
    sEnumerators(VBNull) = "VBNull"
    sEnumerators(VBInteger) = "VBInteger"
    sEnumerators(VBLong) = "VBLong"
    sEnumerators(VBSingle) = "VBSingle"
    sEnumerators(VBDouble) = "VBDouble"
    sEnumerators(VBDate) = "VBDate"
    sEnumerators(VBString) = "VBString"
    sEnumerators(VBObject) = "VBObject"
    sEnumerators(VBError) = "VBError"
    sEnumerators(VBBoolean) = "VBBoolean"
    sEnumerators(VBByte) = "VBByte"
    sEnumerators(VBArray1) = "VBArray1"
    sEnumerators(VBArray2) = "VBArray2"
    sEnumerators(VBCurrency) = "VBCurrency"
    VBType_TypeCode = oOrb.createEnumTc(sTypeId, "VBType", sEnumerators)
  End Function
End Class

' Datentyp VBVariant für COM Dispatch
<ComVisible(False)>
Public Class PCSVBVariant
  ''' <summary>
  ''' Repository id under which the union TypeCode is registered and looked up.
  ''' </summary>
  Public Const TypeId As String = "IDL:PCS/VBVariant:1.0"
  ''' <summary>
  ''' Tag of the current member, one of the PCS constants; set by each set_ method and by
  ''' initByRead.
  ''' </summary>
  Private _unionDiscr As Int32
  ''' <summary>
  ''' Holds the member value boxed; its run-time type must suit the tag or writeMe's conversions
  ''' fail.
  ''' </summary>
  Private _unionValue As Object

  ''' <summary>
  ''' Builds the VBVariant union TypeCode once: an existing registration under TypeId is reused,
  ''' otherwise a recursive placeholder is created, filled with twelve labelled members and turned
  ''' into a union keyed by the VBType enum.
  ''' </summary>
  Public Shared Function TypeCode() As IDB.Orb.TypeCode
    Dim oOrb As IDB.Orb.OrbImpl = Orb.defaultOrb
    Dim oTc As IDB.Orb.TypeCode = oOrb.getRecursiveTc(TypeId, CBType.TCK_UNION)
    If oTc Is Nothing Then
      oTc = oOrb.createRecursiveTc(TypeId)
      Try  ' declare the Union
        Dim oEnumTypeCode As IDB.Orb.TypeCode = PCS.VBType_TypeCode()
        Dim oMembers As IDB.Orb.CBUnionMemberSeq = New IDB.Orb.CBUnionMemberSeq
        ' Twelve members cover every tag except VBEmpty, VBNull and VBCurrency, which carry no
        ' value.
        oMembers.Length = 12
        oMembers(0) = New IDB.Orb.CBUnionMember
        Dim oLabel0 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel0.enumSetAsUlong(PCS.VBInteger)
        oMembers(0).label = oLabel0
        oMembers(0).name = "intValue"
        oMembers(0).p_type = oOrb.createPrimitiveTc(CBType.TCK_SHORT)

        oMembers(1) = New IDB.Orb.CBUnionMember
        Dim oLabel1 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel1.enumSetAsUlong(PCS.VBLong)
        oMembers(1).label = oLabel1
        oMembers(1).name = "lngValue"
        oMembers(1).p_type = oOrb.createPrimitiveTc(CBType.TCK_LONG)

        oMembers(2) = New IDB.Orb.CBUnionMember
        Dim oLabel2 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel2.enumSetAsUlong(PCS.VBSingle)
        oMembers(2).label = oLabel2
        oMembers(2).name = "sngValue"
        oMembers(2).p_type = oOrb.createPrimitiveTc(CBType.TCK_FLOAT)

        oMembers(3) = New IDB.Orb.CBUnionMember
        Dim oLabel3 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel3.enumSetAsUlong(PCS.VBDouble)
        oMembers(3).label = oLabel3
        oMembers(3).name = "dblValue"
        oMembers(3).p_type = oOrb.createPrimitiveTc(CBType.TCK_DOUBLE)

        oMembers(4) = New IDB.Orb.CBUnionMember
        Dim oLabel4 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel4.enumSetAsUlong(PCS.VBDate)
        oMembers(4).label = oLabel4
        oMembers(4).name = "datValue"
        ' The Date and Error struct TypeCodes are built or looked up through their own classes.
        oMembers(4).p_type = PCSDate.TypeCode()

        oMembers(5) = New IDB.Orb.CBUnionMember
        Dim oLabel5 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel5.enumSetAsUlong(PCS.VBString)
        oMembers(5).label = oLabel5
        oMembers(5).name = "strValue"
        oMembers(5).p_type = oOrb.createStringTc(0)

        oMembers(6) = New IDB.Orb.CBUnionMember
        Dim oLabel6 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel6.enumSetAsUlong(PCS.VBObject)
        oMembers(6).label = oLabel6
        oMembers(6).name = "objValue"
        oMembers(6).p_type = oOrb.createPrimitiveTc(CBType.TCK_OBJREF)

        oMembers(7) = New IDB.Orb.CBUnionMember
        Dim oLabel7 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel7.enumSetAsUlong(PCS.VBError)
        oMembers(7).label = oLabel7
        oMembers(7).name = "errValue"
        oMembers(7).p_type = PCSError.TypeCode()

        oMembers(8) = New IDB.Orb.CBUnionMember
        Dim oLabel8 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel8.enumSetAsUlong(PCS.VBBoolean)
        oMembers(8).label = oLabel8
        oMembers(8).name = "booValue"
        oMembers(8).p_type = oOrb.createPrimitiveTc(CBType.TCK_BOOLEAN)

        oMembers(9) = New IDB.Orb.CBUnionMember
        Dim oLabel9 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel9.enumSetAsUlong(PCS.VBByte)
        oMembers(9).label = oLabel9
        oMembers(9).name = "bytValue"
        oMembers(9).p_type = oOrb.createPrimitiveTc(CBType.TCK_OCTET)

        oMembers(10) = New IDB.Orb.CBUnionMember
        Dim oLabel10 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel10.enumSetAsUlong(PCS.VBArray1)
        oMembers(10).label = oLabel10
        oMembers(10).name = "ar1Value"
        ' Self-reference: this nested call relies on getRecursiveTc finding the placeholder
        ' created above; otherwise it would recurse without end.
        oMembers(10).p_type = PCSVBVariant.TypeCode()
        oMembers(10).p_type = oOrb.createSequenceTc(0, oMembers(10).p_type)
        ' ar1Value is an unbounded sequence of variants aliased as VBArr1, i.e. a one-dimensional
        ' array.
        oMembers(10).p_type = oOrb.createAliasTc("IDL:PCS/VBArr1:1.0", "VBArr1", oMembers(10).p_type)

        oMembers(11) = New IDB.Orb.CBUnionMember
        Dim oLabel11 As IDB.Orb.Any = New IDB.Orb.Any(oEnumTypeCode)
        oLabel11.enumSetAsUlong(PCS.VBArray2)
        oMembers(11).label = oLabel11
        oMembers(11).name = "ar2Value"
        oMembers(11).p_type = PCSVBVariant.TypeCode()
        oMembers(11).p_type = oOrb.createSequenceTc(0, oMembers(11).p_type)
        oMembers(11).p_type = oOrb.createAliasTc("IDL:PCS/VBArr1:1.0", "VBArr1", oMembers(11).p_type)
        ' ar2Value wraps that sequence once more and is aliased VBArr2, so a two-dimensional array
        ' travels as a sequence of rows, e.g. 2 rows of 3 values as two sequences of three
        ' variants.
        oMembers(11).p_type = oOrb.createSequenceTc(0, oMembers(11).p_type)
        oMembers(11).p_type = oOrb.createAliasTc("IDL:PCS/VBArr2:1.0", "VBArr2", oMembers(11).p_type)

        ' Completing the placeholder here lets the nested element types above resolve to the
        ' finished union.
        oTc.setRecTc2UnionTc("VBVariant", oEnumTypeCode, oMembers)

      Catch ex As Exception
        ' On failure the half-built placeholder is destroyed before the exception is passed on.
        oTc.destroy()
        Throw
      End Try
    End If
    Return oTc
  End Function

  ''' <summary>
  ''' Setting the tag here leaves the stored value as it is, so the caller has to keep tag and value
  ''' in step.
  ''' </summary>
  Public Property Discriminator() As Int32
    Get
      Return _unionDiscr
    End Get
    Set(value As Int32)
      _unionDiscr = value
    End Set
  End Property

  ''' <summary>
  ''' Tag values match the PCS constants: 2 is VBInteger, and so on up to 13 for VBArray2.
  ''' </summary>
  Public Function is_intValue() As Boolean
    Return _unionDiscr = 2
  End Function

  ''' <summary>
  ''' None of the getters check the tag; each converts or casts whatever is stored, so test with the
  ''' matching is_ method first.
  ''' </summary>
  Public Function get_intValue() As Int16
    Return CShort(_unionValue)
  End Function

  Public Sub set_intValue(ByVal intValue As Int16)
    _unionDiscr = 2
    _unionValue = intValue
  End Sub

  Public Function is_lngValue() As Boolean
    Return _unionDiscr = 3
  End Function

  Public Function get_lngValue() As Int32
    Return CInt(_unionValue)
  End Function

  Public Sub set_lngValue(ByVal lngValue As Int32)
    _unionDiscr = 3
    _unionValue = lngValue
  End Sub

  Public Function is_sngValue() As Boolean
    Return _unionDiscr = 4
  End Function

  Public Function get_sngValue() As Single
    Return CSng(_unionValue)
  End Function

  Public Sub set_sngValue(ByVal sngValue As Single)
    _unionDiscr = 4
    _unionValue = sngValue
  End Sub

  Public Function is_dblValue() As Boolean
    Return _unionDiscr = 5
  End Function

  Public Function get_dblValue() As Double
    Return CDbl(_unionValue)
  End Function

  Public Sub set_dblValue(ByVal dblValue As Double)
    _unionDiscr = 5
    _unionValue = dblValue
  End Sub

  Public Function is_datValue() As Boolean
    Return _unionDiscr = 6
  End Function

  Public Function get_datValue() As PCSDate
    Return DirectCast(_unionValue, PCSDate)
  End Function

  Public Sub set_datValue(ByVal datValue As PCSDate)
    _unionDiscr = 6
    _unionValue = datValue
  End Sub

  Public Function is_strValue() As Boolean
    Return _unionDiscr = 7
  End Function

  Public Function get_strValue() As String
    Return CStr(_unionValue)
  End Function

  Public Sub set_strValue(ByVal strValue As String)
    _unionDiscr = 7
    _unionValue = strValue
  End Sub

  Public Function is_objValue() As Boolean
    Return _unionDiscr = 8
  End Function

  Public Function get_objValue() As IDB.Orb.OrbObject
    Return DirectCast(_unionValue, IDB.Orb.OrbObject)
  End Function

  Public Sub set_objValue(ByVal objValue As IDB.Orb.OrbObject)
    _unionDiscr = 8
    _unionValue = objValue
  End Sub

  Public Function is_errValue() As Boolean
    Return _unionDiscr = 9
  End Function

  Public Function get_errValue() As PCSError
    Return DirectCast(_unionValue, PCSError)
  End Function

  Public Sub set_errValue(ByVal errValue As PCSError)
    _unionDiscr = 9
    _unionValue = errValue
  End Sub

  Public Function is_booValue() As Boolean
    Return _unionDiscr = 10
  End Function

  Public Function get_booValue() As Boolean
    Return CBool(_unionValue)
  End Function

  Public Sub set_booValue(ByVal booValue As Boolean)
    _unionDiscr = 10
    _unionValue = booValue
  End Sub

  Public Function is_bytValue() As Boolean
    Return _unionDiscr = 11
  End Function

  Public Function get_bytValue() As Byte
    Return CByte(_unionValue)
  End Function

  Public Sub set_bytValue(ByVal bytValue As Byte)
    _unionDiscr = 11
    _unionValue = bytValue
  End Sub

  Public Function is_ar1Value() As Boolean
    Return _unionDiscr = 12
  End Function

  Public Function get_ar1Value() As PCSVBVariantSeq
    Return DirectCast(_unionValue, PCSVBVariantSeq)
  End Function

  Public Sub set_ar1Value(ByVal ar1Value As PCSVBVariantSeq)
    _unionDiscr = 12
    _unionValue = ar1Value
  End Sub

  Public Function is_ar2Value() As Boolean
    Return _unionDiscr = 13
  End Function

  Public Function get_ar2Value() As PCSVBVariantSeqSeq
    Return DirectCast(_unionValue, PCSVBVariantSeqSeq)
  End Function

  Public Sub set_ar2Value(ByVal ar2Value As PCSVBVariantSeqSeq)
    _unionDiscr = 13
    _unionValue = ar2Value
  End Sub

  ''' <summary>
  ''' Reads the variant as a struct: the tag as an unsigned long, then only the member it selects.
  ''' Tags without a member, such as 0, 1 or 14, read nothing more and leave the previous value
  ''' stored.
  ''' </summary>
  Public Sub initByRead(ByVal oIn As IDB.Orb.Stream)
    oIn.readStructStart("")

    ' CInt throws OverflowException for a tag above Int32.MaxValue.
    _unionDiscr = CInt(oIn.readUlong(""))
    Select Case _unionDiscr
      Case 2
        Dim _field0 As Int16 = oIn.readShort("")
        _unionValue = _field0

      Case 3
        Dim _field0 As Int32 = oIn.readLong("")
        _unionValue = _field0

      Case 4
        Dim _field0 As Single = oIn.readFloat("")
        _unionValue = _field0

      Case 5
        Dim _field0 As Double = oIn.readDouble("")
        _unionValue = _field0

      Case 6
        ' Nested structs and sequences read their own fields from the same stream, in the order
        ' their writeMe writes them.
        Dim _field0 As PCSDate = New PCSDate()
        _field0.initByRead(oIn)
        _unionValue = _field0

      Case 7
        Dim _field0 As String = oIn.readString(0, "")
        _unionValue = _field0

      Case 8
        Dim _field0 As IDB.Orb.OrbObject = oIn.readObject("")
        _unionValue = _field0

      Case 9
        Dim _field0 As PCSError = New PCSError()
        _field0.initByRead(oIn)
        _unionValue = _field0

      Case 10
        Dim _field0 As Boolean = oIn.readBoolean("")
        _unionValue = _field0

      Case 11
        Dim _field0 As Byte = oIn.readOctet("")
        _unionValue = _field0

      Case 12
        Dim _field0 As PCSVBVariantSeq = New PCSVBVariantSeq()
        _field0.initByRead(oIn, 0)
        _unionValue = _field0

      Case 13
        Dim _field0 As PCSVBVariantSeqSeq = New PCSVBVariantSeqSeq()
        _field0.initByRead(oIn, 0)
        _unionValue = _field0

    End Select

    oIn.readStructEnd()
  End Sub

  ''' <summary>
  ''' Writes in exactly the order initByRead expects: struct start, tag, then the selected member;
  ''' for a tag without a member only the tag is written.
  ''' </summary>
  Public Sub writeMe(ByVal oOut As IDB.Orb.Stream)
    oOut.writeStructStart("")
    ' Converting a negative tag to UInt32 throws OverflowException, so the tag must be one of the
    ' non-negative constants.
    oOut.writeUlong(CType(_unionDiscr, UInt32), "")
    Select Case _unionDiscr
      Case 2
        Dim _field0 As Int16 = CType(_unionValue, Int16)
        oOut.writeShort(_field0, "")

      Case 3
        Dim _field0 As Int32 = CType(_unionValue, Int32)
        oOut.writeLong(_field0, "")

      Case 4
        Dim _field0 As Single = CType(_unionValue, Single)
        oOut.writeFloat(_field0, "")

      Case 5
        Dim _field0 As Double = CType(_unionValue, Double)
        oOut.writeDouble(_field0, "")

      Case 6
        DirectCast(_unionValue, PCSDate).writeMe(oOut)

      Case 7
        Dim _field0 As String = CType(_unionValue, String)
        oOut.writeString(_field0, "")

      Case 8
        Dim _field0 As IDB.Orb.OrbObject = CType(_unionValue, IDB.Orb.OrbObject)
        oOut.writeObject(_field0, "")

      Case 9
        DirectCast(_unionValue, PCSError).writeMe(oOut)

      Case 10
        Dim _field0 As Boolean = CType(_unionValue, Boolean)
        oOut.writeBoolean(_field0, "")

      Case 11
        Dim _field0 As Byte = CType(_unionValue, Byte)
        oOut.writeOctet(_field0, "")

      Case 12
        DirectCast(_unionValue, PCSVBVariantSeq).writeMe(oOut, 0)

      Case 13
        DirectCast(_unionValue, PCSVBVariantSeqSeq).writeMe(oOut, 0)

    End Select
    oOut.writeStructEnd()
  End Sub

  Public Sub initByAny(ByVal oAny As IDB.Orb.Any)
  End Sub

  Public Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
  End Sub
End Class

''' <summary>
''' Wire form of a VB date: one double named dummy, with no conversion to or from DateTime in this
''' class.
''' </summary>
<ComVisible(False)>
Public Class PCSDate
  Public Const TypeId As String = "IDL:PCS/Date:1.0"
  Private _dummy As Double

  ''' <summary>
  ''' Same lookup-or-build pattern as the union: an existing TypeCode under TypeId is reused,
  ''' otherwise a placeholder becomes a one-member struct.
  ''' </summary>
  Public Shared Function TypeCode() As IDB.Orb.TypeCode
    Dim oOrb As IDB.Orb.OrbImpl = Orb.defaultOrb
    Dim oTc As IDB.Orb.TypeCode = oOrb.getRecursiveTc(TypeId, CBType.TCK_STRUCT)
    If oTc Is Nothing Then
      oTc = oOrb.createRecursiveTc(TypeId)
      Try
        Dim aMembers As IDB.Orb.CBStructMemberSeq = New IDB.Orb.CBStructMemberSeq
        aMembers.Length = 1
        aMembers(0) = New IDB.Orb.CBStructMember
        aMembers(0).name = "dummy"
        aMembers(0).p_type = oOrb.createPrimitiveTc(CBType.TCK_DOUBLE)

        oTc.setRecTc2StructTc("Date", aMembers)

      Catch ex As Exception
        oTc.destroy()
        Throw
      End Try
    End If
    Return oTc
  End Function

  ''' <summary>
  ''' extractFromAny and cloneAsAny wrap initByAny and insertIntoAny, the Any counterparts of
  ''' initByRead and writeMe.
  ''' </summary>
  Public Shared Function extractFromAny(ByVal oAny As IDB.Orb.Any) As PCSDate
    Dim oStruct As PCSDate = New PCSDate
    oStruct.initByAny(oAny)
    Return oStruct
  End Function

  Public Shared Function cloneAsAny(ByVal oStruct As PCSDate) As IDB.Orb.Any
    Dim oAny As IDB.Orb.Any = New IDB.Orb.Any(TypeCode())
    oStruct.insertIntoAny(oAny)
    Return oAny
  End Function

  Public Property dummy() As Double
    Get
      Return _dummy
    End Get
    Set(ByVal Value As Double)
      _dummy = Value
    End Set
  End Property

  ''' <summary>
  ''' Reads the bare double without struct markers, matching writeMe; the union calls it right after
  ''' its tag.
  ''' </summary>
  Public Sub initByRead(ByVal oIn As IDB.Orb.Stream)
    _dummy = oIn.readDouble("")
  End Sub

  Public Sub writeMe(ByVal oOut As IDB.Orb.Stream)
    oOut.writeDouble(_dummy, "")
  End Sub

  ''' <summary>
  ''' Reads the member, advances past it and then rewinds, so the same Any can be read again from
  ''' its start.
  ''' </summary>
  Public Sub initByAny(ByVal oAny As IDB.Orb.Any)
    _dummy = oAny.getDouble()
    oAny.nextPos()

    oAny.rewind()
  End Sub

  ''' <summary>
  ''' Inserts in member order and rewinds at the end, leaving the Any positioned for a reader.
  ''' </summary>
  Public Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
    oAny.insertDouble(_dummy)
    oAny.nextPos()

    oAny.rewind()
  End Sub
End Class

''' <summary>
''' Wire form of a VB error value: one 32-bit integer, handled the same way as PCSDate.
''' </summary>
<ComVisible(False)>
Public Class PCSError
  Public Const TypeId As String = "IDL:PCS/Error:1.0"
  Private _dummy As Int32

  Public Shared Function TypeCode() As IDB.Orb.TypeCode
    Dim oOrb As IDB.Orb.OrbImpl = Orb.defaultOrb
    Dim oTc As IDB.Orb.TypeCode = oOrb.getRecursiveTc(TypeId, CBType.TCK_STRUCT)
    If oTc Is Nothing Then
      oTc = oOrb.createRecursiveTc(TypeId)
      Try
        Dim aMembers As IDB.Orb.CBStructMemberSeq = New IDB.Orb.CBStructMemberSeq
        aMembers.Length = 1
        aMembers(0) = New IDB.Orb.CBStructMember
        aMembers(0).name = "dummy"
        aMembers(0).p_type = oOrb.createPrimitiveTc(CBType.TCK_LONG)

        oTc.setRecTc2StructTc("Error", aMembers)

      Catch ex As Exception
        oTc.destroy()
        Throw
      End Try
    End If
    Return oTc
  End Function

  Public Shared Function extractFromAny(ByVal oAny As IDB.Orb.Any) As PCSError
    Dim oStruct As PCSError = New PCSError
    oStruct.initByAny(oAny)
    Return oStruct
  End Function

  ''' <summary>
  ''' Declared without Shared, so it is called on an instance; the Any is built from oStruct, not
  ''' from Me.
  ''' </summary>
  Public Function cloneAsAny(ByVal oStruct As PCSError) As IDB.Orb.Any
    Dim oAny As IDB.Orb.Any = New IDB.Orb.Any(TypeCode())
    oStruct.insertIntoAny(oAny)
    Return oAny
  End Function

  Public Property dummy() As Int32
    Get
      Return _dummy
    End Get
    Set(ByVal Value As Int32)
      _dummy = Value
    End Set
  End Property

  ''' <summary>
  ''' Same pairing as PCSDate, with a long instead of a double.
  ''' </summary>
  Public Sub initByRead(ByVal oIn As IDB.Orb.Stream)
    _dummy = oIn.readLong("")
  End Sub

  Public Sub writeMe(ByVal oOut As IDB.Orb.Stream)
    oOut.writeLong(_dummy, "")
  End Sub

  Public Sub initByAny(ByVal oAny As IDB.Orb.Any)
    _dummy = oAny.getLong()
    oAny.nextPos()

    oAny.rewind()
  End Sub

  Public Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
    oAny.insertLong(_dummy)
    oAny.nextPos()

    oAny.rewind()
  End Sub
End Class

''' <summary>
''' Exception carrying a VB error's number, description and source over CORBA, usable wherever an
''' OrbException is expected.
''' </summary>
<ComVisible(False)>
Public Class PCSVBException
  Inherits IDB.Orb.OrbException
  Public Const TypeId As String = "IDL:PCS/VBException:1.0"
  Private _number As Int32
  Private _p_description As String
  Private _source As String

  ''' <summary>
  ''' Built as an exception TypeCode with members number, description and source in that order; the
  ''' read, write and Any methods follow the same order.
  ''' </summary>
  Public Shared Function TypeCode() As IDB.Orb.TypeCode
    Dim oOrb As IDB.Orb.OrbImpl = Orb.defaultOrb
    Dim oTc As IDB.Orb.TypeCode = oOrb.getRecursiveTc(TypeId, CBType.TCK_EXCEPT)
    If oTc Is Nothing Then
      oTc = oOrb.createRecursiveTc(TypeId)
      Try
        Dim aMembers As IDB.Orb.CBStructMemberSeq = New IDB.Orb.CBStructMemberSeq
        aMembers.Length = 3
        aMembers(0) = New IDB.Orb.CBStructMember
        aMembers(0).name = "number"
        aMembers(0).p_type = oOrb.createPrimitiveTc(CBType.TCK_LONG)
        aMembers(1) = New IDB.Orb.CBStructMember
        aMembers(1).name = "description"
        aMembers(1).p_type = oOrb.createStringTc(0)
        aMembers(2) = New IDB.Orb.CBStructMember
        aMembers(2).name = "source"
        aMembers(2).p_type = oOrb.createStringTc(0)

        oTc.setRecTc2ExceptionTc("VBException", aMembers)

      Catch ex As Exception
        oTc.destroy()
        Throw
      End Try
    End If
    Return oTc
  End Function

  Public Shared Function extractFromAny(ByVal oAny As IDB.Orb.Any) As PCSVBException
    ' The empty message only satisfies the constructor; the fields come from the Any.
    Dim oException As PCSVBException = New PCSVBException("")
    oException.initByAny(oAny)
    Return oException
  End Function

  Public Shared Function cloneAsAny(ByVal oException As PCSVBException) As IDB.Orb.Any
    Dim oAny As IDB.Orb.Any = New IDB.Orb.Any(TypeCode())
    oException.insertIntoAny(oAny)
    Return oAny
  End Function

  ''' <summary>
  ''' Fields start as 0 and empty strings, so an exception sent without setting them carries those
  ''' values rather than Nothing.
  ''' </summary>
  Public Sub New(ByVal Message As String)
    MyBase.New(Message)
    _number = 0
    _p_description = ""
    _source = ""
  End Sub

  ''' <summary>
  ''' Returns the same instance typed as the base class.
  ''' </summary>
  Public Function thisOrbException() As IDB.Orb.OrbException
    Return Me
  End Function

  Public Property number() As Int32
    Get
      Return _number
    End Get
    Set(ByVal Value As Int32)
      _number = Value
    End Set
  End Property

  Public Property p_description() As String
    Get
      Dim result As String = _p_description
      Return result
    End Get
    Set(ByVal Value As String)
      _p_description = Value
    End Set
  End Property

  ''' <summary>
  ''' Overrides Exception.Source with its own field, so Source returns exactly what was read or set,
  ''' empty by default.
  ''' </summary>
  Public Overrides Property Source() As String
    Get
      Return _source
    End Get
    Set(ByVal Value As String)
      _source = Value
    End Set
  End Property

  ''' <summary>
  ''' Reads only the three members and the struct end: writeMe also emits a struct start and the
  ''' TypeId, so the caller must have consumed those before this runs.
  ''' </summary>
  Public Overrides Sub initByRead(ByVal oIn As IDB.Orb.Stream)
    _number = oIn.readLong("number")
    _p_description = oIn.readString(0, "description")
    _source = oIn.readString(0, "source")

    oIn.readStructEnd()
  End Sub

  Public Overrides Sub writeMe(ByVal oOut As IDB.Orb.Stream, Optional sLabel As String = "")
    oOut.writeStructStart(sLabel)
    ' The type id goes first inside the struct, ahead of the members, so a reader can tell which
    ' exception follows.
    oOut.writeString(TypeId, "TypeId")
    oOut.writeLong(_number, "number")
    oOut.writeString(_p_description, "description")
    oOut.writeString(_source, "source")
    oOut.writeStructEnd()
  End Sub

  ''' <summary>
  ''' Reads in TypeCode order, advancing after each member, then rewinds.
  ''' </summary>
  Public Sub initByAny(ByVal oAny As IDB.Orb.Any)
    _number = oAny.getLong()
    oAny.nextPos()
    _p_description = oAny.getString()
    oAny.nextPos()
    _source = oAny.getString()
    oAny.nextPos()

    oAny.rewind()
  End Sub

  ''' <summary>
  ''' Inserts number, description and source in TypeCode order; the Any must carry this type's
  ''' TypeCode, as the one made in cloneAsAny does.
  ''' </summary>
  Public Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
    oAny.insertLong(_number)
    oAny.nextPos()
    oAny.insertString(_p_description)
    oAny.nextPos()
    oAny.insertString(_source)
    oAny.nextPos()

    oAny.rewind()
  End Sub
End Class
