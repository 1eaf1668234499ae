' Acts as a client-side proxy: each method and property forwards its call by name to
' ClntOrbHelper, passing the reference returned by CheckRef, an array of parameter names and the
' argument values, and returns whatever that helper gives back. Apart from the per-method Static
' name arrays no state is kept here, so nothing in this code enforces an order of calls. Every
' member catches PCSVBException and rethrows it as a COMException that keeps the description text
' and uses the fixed base -2146828288 plus the exception's number as its HRESULT.
Imports System.Runtime.InteropServices


Partial Public NotInheritable Class Konfiguration
  Inherits IXRORIOObject
  Implements IKonfiguration

	''' <summary>
	''' Only runs the base constructor and sets up no reference itself, so every later call depends
	''' on what CheckRef returns at call time.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	Public Overrides Function getId() As String
		Return sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName As String
		Get
			Return _sClassName
		End Get
	End Property

	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' Static keeps this name array alive across calls on the instance, so it is built once
		' rather than on every call; its entries match the values passed after it by position.
		Static sParams As String() = {"isStruktur"}
		Try
			' isStruktur defaults to Nothing and is forwarded unchanged, so omitting it sends
			' Nothing rather than some chosen default.
			Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParams, isStruktur)
		Catch ex As PCSVBException
			' The HRESULT is offset by the helper's error number, so a number of 5 gives
			' -2146828288 + 5 = -2146828283, and callers can recover the number by subtracting the
			' base.
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Function

  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    Static sParams As String() = {"vVorgabe", "vDummy"}
    Try
      ' The member name sent is "_Import", not "Import", so this string alone decides which remote
      ' member is reached; vDummy is passed along even when left as Nothing.
      ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParams, vVorgabe, vDummy)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' With no arguments the Static name array is empty and only the member name and reference go to
  ''' the helper; the two field-list functions below follow the same shape with different remote
  ''' names.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object
    Static sParams As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParams)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  Public Function ObjektSchreibFelder() As Object
    Static sParams As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParams)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  Public Function ObjektIdentifikationsFelder() As Object
    Static sParams As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParams)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Reading and writing the configuration return nothing, so a failure reaches the caller only as
  ''' the rethrown COMException and success is known only by its absence.
  ''' </summary>
  Public Sub KonfigurationLesen()
    Static sParams As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "KonfigurationLesen", sParams)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  Public Sub KonfigurationSchreiben()
    Static sParams As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "KonfigurationSchreiben", sParams)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Each property maps to a pair of remote members, "get_" plus the property name for reading and
  ''' "put_" plus it for writing, and the remaining string properties in this class repeat this
  ''' pattern exactly.
  ''' </summary>
  Public Property KonfigurationServer() As String
    Get
      Static sParams As String() = {}
      Try
        ' Assigning to the property name sets the getter's return value, so the helper's string
        ' result is returned once the Try block ends without an exception.
        KonfigurationServer = ClntOrbHelper.fns_(CheckRef(), "get_KonfigurationServer", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      ' Getter and setter each own a separate Static array, and the setter's single entry "value"
      ' names the one argument sent.
      Static sParams As String() = {"value"}
      Try
        ' Value is passed through without any check, so an empty string or Nothing reaches the
        ' remote setter unchanged.
        ClntOrbHelper.prc_vs(CheckRef(), "put_KonfigurationServer", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property ProgrammVerzeichnisClient() As String
    Get
      Static sParams As String() = {}
      Try
        ProgrammVerzeichnisClient = ClntOrbHelper.fns_(CheckRef(), "get_ProgrammVerzeichnisClient", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_ProgrammVerzeichnisClient", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property ProgrammVerzeichnisServer() As String
    Get
      Static sParams As String() = {}
      Try
        ProgrammVerzeichnisServer = ClntOrbHelper.fns_(CheckRef(), "get_ProgrammVerzeichnisServer", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_ProgrammVerzeichnisServer", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property DateienVerzeichnis() As String
    Get
      Static sParams As String() = {}
      Try
        DateienVerzeichnis = ClntOrbHelper.fns_(CheckRef(), "get_DateienVerzeichnis", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_DateienVerzeichnis", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property AuftragsVerzeichnis() As String
    Get
      Static sParams As String() = {}
      Try
        AuftragsVerzeichnis = ClntOrbHelper.fns_(CheckRef(), "get_AuftragsVerzeichnis", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AuftragsVerzeichnis", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property VerfahrensVerzeichnis() As String
    Get
      Static sParams As String() = {}
      Try
        VerfahrensVerzeichnis = ClntOrbHelper.fns_(CheckRef(), "get_VerfahrensVerzeichnis", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_VerfahrensVerzeichnis", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' The name strings must match the remote members exactly, including the lowercase "pro" prefix,
  ''' because only this text identifies the member to the helper.
  ''' </summary>
  Public Property proFTAMVerzeichnisDateienZurKrankenkasse() As String
    Get
      Static sParams As String() = {}
      Try
        proFTAMVerzeichnisDateienZurKrankenkasse = ClntOrbHelper.fns_(CheckRef(), "get_proFTAMVerzeichnisDateienZurKrankenkasse", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_proFTAMVerzeichnisDateienZurKrankenkasse", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property


  Public Property CoCoNetVerzeichnisDateienZurKrankenkasse() As String
    Get
      Static sParams As String() = {}
      Try
        CoCoNetVerzeichnisDateienZurKrankenkasse = ClntOrbHelper.fns_(CheckRef(), "get_CoCoNetVerzeichnisDateienZurKrankenkasse", sParams)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sParams As String() = {"value"}
      Try
        ' Like every setter here, the write returns nothing, so a caller learns of a rejected
        ' value only through the COMException thrown below.
        ClntOrbHelper.prc_vs(CheckRef(), "put_CoCoNetVerzeichnisDateienZurKrankenkasse", sParams, Value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

End Class
