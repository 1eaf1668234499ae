' Exposes the contact's e-mail address, its comment and nine Date-valued licence fields as
' properties. None of these properties stores its value in this part of the class: every read and
' write is forwarded to a remote object through ClntOrbHelper. Each getter passes the result of
' CheckRef(), a method name of the form get_<Property> and an empty name array. Each setter passes
' put_<Property>, the name array {"value"} and the new value. String and Date properties use
' separate helper calls, and any PCSVBException is rethrown as a COMException.
Imports System.Runtime.InteropServices
Imports vbPCS.PCSComKernelLib
Imports vbPCS
Imports VB = Microsoft.VisualBasic

Partial Public NotInheritable Class KrankenhausKontakt
   Inherits PCSObject
   Implements IKrankenhausKontakt

   ''' <summary>
   ''' Both accessors follow the same pattern as all eleven properties in this file, so a change to
   ''' the call style or the error mapping has to be repeated in all twenty-two accessors.
   ''' </summary>
   Public Property AnsprechpartnerEMailAdresse As String Implements IKrankenhausKontakt.AnsprechpartnerEMailAdresse
      Get
         ' A Static local in an instance member gives each object its own copy, so this array is
         ' created on the first get and then reused. It is empty because the get call passes no
         ' values after it.
         Static _pn As String() = New String() {}
         Try
            ' The remote name is a plain string, so the compiler cannot check it, and renaming the
            ' property does not update it.
            Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerEMailAdresse", _pn)
         Catch ex As PCSVBException
            ' The code is an offset from -2146828288: for ex.number 5 the COMException carries
            ' HResult -2146828283, with p_description as its message. The caught exception is not
            ' attached as an inner exception, so its stack trace is not carried along.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As String)
         ' Holds one name for the one value passed to prc_vs, matching the setter's parameter
         ' name.
         Static _pn As String() = New String() {"value"}
         Try
            ' The value goes to the helper without any check in this accessor, so Nothing or an
            ' empty string reaches it unchanged.
            Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerEMailAdresse", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Uses the same string round trip as the e-mail address, under the remote names get_Kommentar
   ''' and put_Kommentar.
   ''' </summary>
   Public Property Kommentar As String Implements IKrankenhausKontakt.Kommentar
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fns_(CheckRef(), "get_Kommentar", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As String)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vs(CheckRef(), "put_Kommentar", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' This is the first of nine Date properties, which differ only in their name suffix. They read
   ''' through fnd_ and write through prc_vd, so the value crosses as a Date rather than as text.
   ''' </summary>
   Public Property Lizenz3011 As Date Implements IKrankenhausKontakt.Lizenz3011
      Get
         Static _pn As String() = New String() {}
         Try
            ' The fnd_ result is returned directly as a Date, and the getter applies no conversion
            ' of its own.
            Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz3011", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            ' Date is a value type, so a caller assigning Nothing actually sends Date.MinValue
            ' here.
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz3011", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Uses the same Date round trip, under the remote names get_Lizenz301PKV and put_Lizenz301PKV.
   ''' </summary>
   Public Property Lizenz301PKV As Date Implements IKrankenhausKontakt.Lizenz301PKV
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz301PKV", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz301PKV", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   Public Property Lizenz3014 As Date Implements IKrankenhausKontakt.Lizenz3014
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz3014", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz3014", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Follows the same pattern, and the error offset arithmetic is identical to the other
   ''' accessors.
   ''' </summary>
   Public Property Lizenz302 As Date Implements IKrankenhausKontakt.Lizenz302
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz302", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz302", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   Public Property Lizenz300 As Date Implements IKrankenhausKontakt.Lizenz300
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_Lizenz300", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_Lizenz300", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Uses the same Date round trip, under the remote names get_LizenzFTAM and put_LizenzFTAM.
   ''' </summary>
   Public Property LizenzFTAM As Date Implements IKrankenhausKontakt.LizenzFTAM
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzFTAM", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzFTAM", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   Public Property LizenzX400 As Date Implements IKrankenhausKontakt.LizenzX400
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzX400", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzX400", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Uses the same Date round trip, under the remote names get_LizenzBasis and put_LizenzBasis.
   ''' </summary>
   Public Property LizenzBasis As Date Implements IKrankenhausKontakt.LizenzBasis
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzBasis", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzBasis", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' This is the last Date property. Like the others, it goes to the remote object on every get,
   ''' so nothing is cached between calls.
   ''' </summary>
   Public Property LizenzL4L5 As Date Implements IKrankenhausKontakt.LizenzL4L5
      Get
         Static _pn As String() = New String() {}
         Try
            Return ClntOrbHelper.fnd_(CheckRef(), "get_LizenzL4L5", _pn)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(value As Date)
         Static _pn As String() = New String() {"value"}
         Try
            ' Setter failures use the same HResult formula as getter failures, so the code alone
            ' does not tell a failed write from a failed read.
            Call ClntOrbHelper.prc_vd(CheckRef(), "put_LizenzL4L5", _pn, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

End Class
