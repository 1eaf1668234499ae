' Exposes eleven string-valued configuration properties whose values are not stored in this object
' but read and written through ClntOrbHelper against Me.CheckRef on every access. Each getter
' sends an operation name of the form get_ plus the property name with an empty argument-name
' list. Each setter sends put_ plus the property name with a one-entry name list and the new
' value. Every accessor catches PCSVBException and rethrows it as a COMException whose code is
' vbObjectError plus the original error number, so COM clients of IKonfiguration receive an error
' code instead of the library exception.
Imports System.Runtime.InteropServices
Imports vbnetTypes
Imports vborb

Partial Public NotInheritable Class Konfiguration : Inherits IXRORIOObject
 Implements IKonfiguration


 ''' <summary>
 ''' No backing field exists, so two reads in a row are two separate calls and may return different
 ''' values if the value changed in between.
 ''' </summary>
 Public Overloads Property SEDIGateVerzeichnisDateienZurKrankenkasse() As String
  Get
   ' A Static local in an instance member is created once per Konfiguration object and then reused
   ' by every later read. An empty list means the get call carries no named arguments.
   Static p_inargs_SEDIGateVerzeichnisDateienZurKrankenkasse() As String = {}
   Try
    ' The string literal, not the property name, selects what is fetched, so renaming the property
    ' alone leaves the call unchanged.
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_SEDIGateVerzeichnisDateienZurKrankenkasse", p_inargs_SEDIGateVerzeichnisDateienZurKrankenkasse)
   Catch e As PCSVBException
    ' Only PCSVBException is translated; other exception types pass through untouched. For
    ' example, number 1001 becomes -2147221504 + 1001 = -2147220503, and a COM caller recovers
    ' 1001 by subtracting vbObjectError.
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   ' Getter and setter each declare their own Static array because Static locals are scoped to one
   ' accessor. This one names the single argument "value", matching the one value passed after it.
   Static p_inargs_SEDIGateVerzeichnisDateienZurKrankenkasse() As String = {"value"}
   Try
    ' The put_ and get_ literals share the same suffix; keep both in step when editing either one.
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_SEDIGateVerzeichnisDateienZurKrankenkasse", p_inargs_SEDIGateVerzeichnisDateienZurKrankenkasse, value)
   Catch e As PCSVBException
    ' A failed write raises here, and nothing is kept locally, so the caller cannot tell from this
    ' object whether any part of the write took effect.
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' Same pattern as above: each read and write is a fresh call, and failures surface as
 ''' COMException.
 ''' </summary>
 Public Overloads Property EMailVerzeichnisDateienZurKrankenkasse() As String
  Get
   Static p_inargs_EMailVerzeichnisDateienZurKrankenkasse() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_EMailVerzeichnisDateienZurKrankenkasse", p_inargs_EMailVerzeichnisDateienZurKrankenkasse)
   Catch e As PCSVBException
    ' The description text from the library exception becomes the COMException message unchanged.
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_EMailVerzeichnisDateienZurKrankenkasse() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_EMailVerzeichnisDateienZurKrankenkasse", p_inargs_EMailVerzeichnisDateienZurKrankenkasse, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' The relay value passes through as a plain string, with no check on format or emptiness before
 ''' it is sent.
 ''' </summary>
 Public Overloads Property SMTPRelay() As String
  Get
   Static p_inargs_SMTPRelay() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_SMTPRelay", p_inargs_SMTPRelay)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   ' Null or empty strings are handed to prc_vs as they are; this setter applies no validation of
   ' its own.
   Static p_inargs_SMTPRelay() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_SMTPRelay", p_inargs_SMTPRelay, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 Public Overloads Property IMAPServer() As String
  Get
   Static p_inargs_IMAPServer() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_IMAPServer", p_inargs_IMAPServer)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   ' The array is reused rather than rebuilt on each call, so any change to its contents would
   ' affect every later set on the same object.
   Static p_inargs_IMAPServer() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_IMAPServer", p_inargs_IMAPServer, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 Public Overloads Property IMAPBox() As String
  Get
   Static p_inargs_IMAPBox() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_IMAPBox", p_inargs_IMAPBox)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_IMAPBox() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_IMAPBox", p_inargs_IMAPBox, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' The directory path is treated as opaque text on this side; no existence or separator check
 ''' happens before it is sent.
 ''' </summary>
 Public Overloads Property DialogarbeitsplatzVerzeichnis() As String
  Get
   Static p_inargs_DialogarbeitsplatzVerzeichnis() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_DialogarbeitsplatzVerzeichnis", p_inargs_DialogarbeitsplatzVerzeichnis)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_DialogarbeitsplatzVerzeichnis() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_DialogarbeitsplatzVerzeichnis", p_inargs_DialogarbeitsplatzVerzeichnis, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' From here on the properties mirror the earlier pairs but use the Von names in their operation
 ''' strings. Mixing up Zur and Von in a literal would read or write the other setting without any
 ''' error.
 ''' </summary>
 Public Overloads Property proFTAMVerzeichnisDateienVonKrankenkasse() As String
  Get
   Static p_inargs_proFTAMVerzeichnisDateienVonKrankenkasse() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_proFTAMVerzeichnisDateienVonKrankenkasse", p_inargs_proFTAMVerzeichnisDateienVonKrankenkasse)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_proFTAMVerzeichnisDateienVonKrankenkasse() As String = {"value"}
   Try
    ' Only the operation string differs between these setters; the argument list and the error
    ' handling are the same.
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_proFTAMVerzeichnisDateienVonKrankenkasse", p_inargs_proFTAMVerzeichnisDateienVonKrankenkasse, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 Public Overloads Property CoCoNetVerzeichnisDateienVonKrankenkasse() As String
  Get
   Static p_inargs_CoCoNetVerzeichnisDateienVonKrankenkasse() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_CoCoNetVerzeichnisDateienVonKrankenkasse", p_inargs_CoCoNetVerzeichnisDateienVonKrankenkasse)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_CoCoNetVerzeichnisDateienVonKrankenkasse() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_CoCoNetVerzeichnisDateienVonKrankenkasse", p_inargs_CoCoNetVerzeichnisDateienVonKrankenkasse, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' This literal differs from the SEDIGate property above only in Von versus Zur, so a one-word
 ''' slip switches which setting is addressed.
 ''' </summary>
 Public Overloads Property SEDIGateVerzeichnisDateienVonKrankenkasse() As String
  Get
   Static p_inargs_SEDIGateVerzeichnisDateienVonKrankenkasse() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_SEDIGateVerzeichnisDateienVonKrankenkasse", p_inargs_SEDIGateVerzeichnisDateienVonKrankenkasse)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_SEDIGateVerzeichnisDateienVonKrankenkasse() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_SEDIGateVerzeichnisDateienVonKrankenkasse", p_inargs_SEDIGateVerzeichnisDateienVonKrankenkasse, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 Public Overloads Property EMailVerzeichnisDateienVonKrankenkasse() As String
  Get
   Static p_inargs_EMailVerzeichnisDateienVonKrankenkasse() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_EMailVerzeichnisDateienVonKrankenkasse", p_inargs_EMailVerzeichnisDateienVonKrankenkasse)
   Catch e As PCSVBException
    ' The COMException carries no inner exception, so the stack trace of the PCSVBException is not
    ' kept for callers.
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_EMailVerzeichnisDateienVonKrankenkasse() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_EMailVerzeichnisDateienVonKrankenkasse", p_inargs_EMailVerzeichnisDateienVonKrankenkasse, value)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

 ''' <summary>
 ''' The last property follows the same get_/put_ naming and COMException translation as every other
 ''' property in this class.
 ''' </summary>
 Public Overloads Property ZeitstempelVerzeichnis() As String
  Get
   Static p_inargs_ZeitstempelVerzeichnis() As String = {}
   Try
    Return ClntOrbHelper.fns_(Me.CheckRef, _
     "get_ZeitstempelVerzeichnis", p_inargs_ZeitstempelVerzeichnis)
   Catch e As PCSVBException
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Get
  Set(ByVal value As String)
   Static p_inargs_ZeitstempelVerzeichnis() As String = {"value"}
   Try
    Call ClntOrbHelper.prc_vs(Me.CheckRef, _
      "put_ZeitstempelVerzeichnis", p_inargs_ZeitstempelVerzeichnis, value)
   Catch e As PCSVBException
    ' A failure on write leaves the previously stored value to whatever the remote side decides;
    ' this code does not read the value back to confirm it.
    Throw New COMException(e.p_description, vbObjectError + e.number)
   End Try
  End Set
 End Property

End Class
