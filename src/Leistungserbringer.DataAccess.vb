' Gives a client-side object whose members each forward one call to a remote counterpart and hand
' back its result unchanged. Every member passes CheckRef(), a remote member name, a per-member
' array of parameter names and its arguments to a ClntOrbHelper routine. Property getters and
' setters map to remote names prefixed "get_" and "put_". A PCSVBException from the helper is
' rethrown as a COMException whose HRESULT is &H800A0000 plus the exception's number.
Imports System
Imports System.Runtime.InteropServices
Imports vbbuh
Imports vb2ooRaw
Imports vb2ooEnum
Imports vborb


Partial Public NotInheritable Class Leistungserbringer
  Inherits IXRORIOObject
  Implements ILeistungserbringer

  ''' <summary>
  ''' Default parameterized property, so callers can write obj("Name") to read or write a field. The
  ''' field name travels as the first argument of both get_Feld and put_Feld.
  ''' </summary>
  Default Public Property Feld(sFeldName As String) As Object
    Get
      ' Static locals in an instance member are initialised once per instance. The name array is
      ' therefore built on the first call and reused afterwards. Its entries name the arguments
      ' that follow, in the same order.
      Static asParameter As String() = {"sFeldName"}
      Try
        Dim vTemp As Object
        vTemp = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", asParameter, sFeldName)
        Return vTemp
      Catch ex As PCSVBException
        ' Only PCSVBException is translated here, and any other exception propagates unchanged.
        ' For example, a number of 5 yields the HRESULT &H800A0005 with the remote description as
        ' the message.
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal value As Object)
      ' The setter's list names both the key and the assigned value, matching the two arguments
      ' passed to put_Feld.
      Static asParameter As String() = {"sFeldName", "value"}
      Try
        ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", asParameter, sFeldName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  Public ReadOnly Property ObjektKennung As Object
    Get
      ' An empty name array matches a call that sends no arguments beyond the reference and the
      ' member name.
      Static asParameter As String() = {}
       Try
        Dim vTemp As Object
        vTemp = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", asParameter)
        Return vTemp
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektEintrag As String
    Get
      Static asParameter As String() = {}
       Try
        Dim vTemp As String
        vTemp = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", asParameter)
        Return vTemp
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien As Object
    Get
      Static asParameter As String() = {}
       Try
        Dim vTemp As Object
        vTemp = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", asParameter)
        Return vTemp
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' sFelder defaults to Nothing when omitted, and that Nothing is forwarded to the remote call as
  ''' is.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional sFelder As Object= Nothing) As Object
    Static asParameter As String() = {"sFelder"}
    Try
      Dim vTemp As Object
      vTemp = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", asParameter, sFelder)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  Public Sub SchlüsselAbholen()
    Static asParameter As String() = {}
    Try
      ' The remote name spells the umlaut as "ue" while the .NET method keeps "ü". Renaming either
      ' side breaks the link between them.
      ClntOrbHelper.prc_(CheckRef(), "SchluesselAbholen", asParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  Public Sub SchlüsselBeantragen()
    Static asParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "SchluesselBeantragen", asParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  Public Sub CoCoNetSchlüsselÜbernehmen()
    Static asParameter As String() = {}
    Try
      ' Both umlauts are written in ASCII form in the remote name ("Schluessel", "Uebernehmen").
      ClntOrbHelper.prc_(CheckRef(), "CoCoNetSchluesselUebernehmen", asParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' vDateiInhalt is declared ByRef and handed straight to the helper. Any value the helper assigns
  ''' to it therefore lands in the caller's variable.
  ''' </summary>
  Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
    Static asParameter As String() = {"vDateiInhalt"}
    Try
      ClntOrbHelper.prc_ray(CheckRef(), "ZertifikatSchluesselAusDateiEinlesen", asParameter, vDateiInhalt)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' The session id is the only argument, and it is passed through as given.
  ''' </summary>
  Public Sub OpenObject(sSessionId As String)
    Static asParameter As String() = {"sSessionId"}
    Try
      ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", asParameter, sSessionId)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  Public Sub CloseObject()
    Static asParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseObject", asParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' All three optional arguments default to Nothing and are always sent, so the remote side sees
  ''' each name even when the caller omits the value.
  ''' </summary>
  Public Sub OpenRecordSet(Optional sWhere As Object= Nothing, Optional sSortedBy As Object= Nothing, Optional bNoReadFirst As Object= Nothing)
    Static asParameter As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", asParameter, sWhere, sSortedBy, bNoReadFirst)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  Public Sub CloseRecordSet()
    Static asParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", asParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub

  Public Function ObjektLeseFelderAnzahl() As Integer
    Static asParameter As String() = {}
    Try
      Dim vTemp As Integer
      ' The helper's result is returned directly as an Integer, with no conversion or range check
      ' in between.
      vTemp = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", asParameter)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  Public Function ObjektSchreibFelderAnzahl() As Integer
    Static asParameter As String() = {}
    Try
      Dim vTemp As Integer
      vTemp = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", asParameter)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' The Set accessor is declared before Get, which VB permits. The setter sends both sFelder and
  ''' the assigned value to put_RecordSet, while the getter sends only sFelder to get_RecordSet.
  ''' </summary>
  Public Property RecordSet(sFelder As Object) As Object
    Set(ByVal value As Object)
      Static asParameter As String() = {"sFelder", "value"}
      Try
        ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", asParameter, sFelder, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
    Get
      Static asParameter As String() = {"sFelder"}
      Try
        Dim vTemp As Object
        vTemp = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", asParameter, sFelder)
        Return vTemp
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Same shape as RecordSetAusgabe: an optional field selection defaulting to Nothing, with the
  ''' remote result returned as Object.
  ''' </summary>
  Public Function Objekt(Optional sFelder As Object= Nothing) As Object
    Static asParameter As String() = {"sFelder"}
    Try
      Dim vTemp As Object
      vTemp = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", asParameter, sFelder)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Read-only and argument-free, so every read makes a fresh remote call and nothing is cached on
  ''' this side.
  ''' </summary>
  Public ReadOnly Property Liste As Object
    Get
      Static asParameter As String() = {}
       Try
        Dim vTemp As Object
        vTemp = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", asParameter)
        Return vTemp
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is passed ByRef, so an assignment made to it during the call reaches the caller's
  ''' variable. Where is passed by value.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, Where As String) As Object
    Static asParameter As String() = {"Feld", "Where"}
    Try
      Dim vTemp As Object
      vTemp = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", asParameter, Feld, Where)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Shares its parameter list and helper routine with RecordSetLesen. The two differ only in the
  ''' remote member name they call.
  ''' </summary>
  Public Function FelderLesen(Felder As Object, Where As String) As Object
    Static asParameter As String() = {"Felder", "Where"}
    Try
      Dim vTemp As Object
      vTemp = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", asParameter, Felder, Where)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' The result is whatever the remote RecordSetLesen returns, typed as Object, and the caller must
  ''' cast it.
  ''' </summary>
  Public Function RecordSetLesen(Felder As Object, Where As String) As Object
    Static asParameter As String() = {"Felder", "Where"}
    Try
      Dim vTemp As Object
      vTemp = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", asParameter, Felder, Where)
      Return vTemp
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function

End Class
