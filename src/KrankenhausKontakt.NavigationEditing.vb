' Exposes record navigation and editing on a KrankenhausKontakt by forwarding each property,
' function and sub to ClntOrbHelper. Each call passes the result of CheckRef(), the remote
' operation name as a string, a Static array of argument names and the argument values. Every
' forwarding member catches PCSVBException and rethrows it as a COMException whose HRESULT is
' &H800A0000 plus the exception number. No navigation or edit state is kept in this class.
' RecordLesen reads all 58 columns in one call and converts them into a Record.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class KrankenhausKontakt
   Inherits IXRORIOObject
   Implements IKrankenhausKontakt

#Region "Properties"
   Public Property PercentPosition() As Single
      Get
         'Immer 1, wenn proxy ins Form als Grid gebinded ist
         Static sNoArgs(-1) As String

         ' The getter passes no named arguments, so it uses sNoArgs, an empty array (upper bound
         ' -1 gives zero elements). Because it is Static, it is created on the first call and
         ' reused on every later call.
         Try
            ' The Single result comes through fnf_. Restartable uses fnb_ for its Boolean, and
            ' RowCount, Updatable and NummerZiehen use fnl_ for their Integer results.
            PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sNoArgs)
         Catch ex As PCSVBException
            ' The HRESULT is &H800A0000 plus the error number: for ex.number = 91 the code becomes
            ' &H800A005B. The description text is carried over from the PCSVBException; every
            ' member below maps errors the same way.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
         End Try
      End Get
      Set(value As Single)
         'Immer 1, wenn proxy ins Form als Grid gebinded ist
         Static sNamedArgs As String() = {"value"}

         Try
            ' sNamedArgs holds one name for each value passed after it, in the same order; here
            ' "value" labels the new Single handed to prc_vf.
            ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sNamedArgs, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
         End Try
      End Set
   End Property

   Public ReadOnly Property Restartable() As Boolean
      Get
         '-> (Bestimmt, ob container restartable ist) ---------------------------------------------------------------------
         Static sNoArgs(-1) As String

         Try
            ' Each access makes a new call through ClntOrbHelper; no value is cached in this
            ' class, so repeated reads go to the remote side each time.
            Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sNoArgs)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
         End Try
      End Get
   End Property

   Public ReadOnly Property RowCount() As Integer
      Get
         '-> (Bestimmt, wieviele rows jetzt im container sind) ------------------------------------------------------------
         Static sNoArgs(-1) As String

         Try
            ' RowCount is read fresh on every access, so a loop that tests it on each pass makes
            ' one remote call per test.
            RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sNoArgs)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
         End Try
      End Get
   End Property

   Public ReadOnly Property Updatable() As Integer
      Get
         '-> (Bestimmt, in wieweit sich der Datensatz editieren laesst) ---------------------------------------------------
         Static sNoArgs(-1) As String

         Try
            ' Updatable is returned as an Integer via fnl_, not as a Boolean, so callers must
            ' compare it against specific values rather than treat it as True or False.
            Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sNoArgs)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
         End Try
      End Get
   End Property


#End Region

#Region "Functions"
   Public Function NummerZiehen() As Integer
      '-> (Vergibt eine neue Nummer aus der Tabelle IXRORIONummern) --------------------------------------------------------
      Static sNoArgs(-1) As String

      Try
         ' Each call requests a new number from the remote side; the Integer it returns is passed
         ' back unchanged.
         NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sNoArgs)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Function

#End Region

#Region "Subs"
   Public Sub Edit()
      '-> (Editiert momentanen Datensatz) ------------------------------------------------------------------------------
      Static sNoArgs(-1) As String

      Try
         ' prc_ serves the subs that take no arguments and return nothing. Edit, Update and Delete
         ' differ only in the operation name they send.
         ClntOrbHelper.prc_(CheckRef(), "Edit", sNoArgs)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
      '-> (Legt neuen Datensatz an) ------------------------------------------------------------------------------------
      Static sNamedArgs As String() = {"nNummer"}

      Try
         ' When nNummer is omitted it is forwarded as Nothing under the name "nNummer"; a supplied
         ' number is passed as an Object without local conversion or checking.
         ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sNamedArgs, nNummer)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub Update()
      '-> (Bestaetigt Edit oder Insert) --------------------------------------------------------------------------------
      Static sNoArgs(-1) As String

      Try
         ' Nothing here checks that Edit or AddNew came first. An out-of-order call reaches the
         ' remote operation as is, and any PCSVBException it raises surfaces as a COMException.
         ClntOrbHelper.prc_(CheckRef(), "Update", sNoArgs)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub Delete()
      '-> (Loescht Datensatz) ------------------------------------------------------------------------------------------
      Static sNoArgs(-1) As String

      Try
         ClntOrbHelper.prc_(CheckRef(), "Delete", sNoArgs)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
      '-> (Bewegt Datensatzzeiger (nZeilen = -1 bis 1) oder gesamter Datensatzzeiger (nZeilen = 0) ) -------------------
      Static sNamedArgs As String() = {"nZeilen", "KennungLesen"}

      Try
         ' prc_vlvv takes the Integer nZeilen and the Object KennungLesen, paired by position with
         ' the two names in sNamedArgs. Reordering either the names or the arguments would
         ' misalign them.
         ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sNamedArgs, nZeilen, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
      '-> (Setzt Datenzeiger auf den ersten Datensatz) -----------------------------------------------------------------
      Static sNamedArgs As String() = {"KennungLesen"}

      Try
         ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: only the operation
         ' name changes, and an omitted KennungLesen is forwarded as Nothing.
         ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sNamedArgs, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
      '-> (Setzt Datenzeiger auf den letzten Datensatz) ----------------------------------------------------------------
      Static sNamedArgs As String() = {"KennungLesen"}

      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sNamedArgs, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
      '-> (Setzt Datenzeiger auf den naechsten Datensatz) --------------------------------------------------------------
      Static sNamedArgs As String() = {"KennungLesen"}

      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sNamedArgs, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
      '-> (Setzt Datenzeiger auf den vorigen Datensatz) ----------------------------------------------------------------
      Static sNamedArgs As String() = {"KennungLesen"}

      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sNamedArgs, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub

   Public Sub Requery(ByVal nZeilen As Integer)
      '-> (Laesst Container nach Kriterien neu aufbauen (-1 = Alle, 0 = Kriterien aendern) -----------------------------
      Static sNamedArgs As String() = {"nZeilen"}

      Try
         ' nZeilen is passed through prc_vl without a range check, so values other than -1 and 0
         ' reach the remote Requery unchanged.
         ClntOrbHelper.prc_vl(CheckRef(), "Requery", sNamedArgs, nZeilen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
   End Sub


#End Region


#Region "Overrides"
   ''' <summary>
   ''' This only forwards to IXRORIOObject. Any change in behaviour belongs in the base class.
   ''' </summary>
   Public Overrides Property StringRef As String
      Get
         StringRef = MyBase.StringRef
      End Get
      Set(Value As String)
         MyBase.StringRef = Value
      End Set
   End Property

   ''' <summary>
   ''' Like StringRef, NoDestroy only reads and writes the base value and adds nothing of its own.
   ''' </summary>
   Public Overrides Property NoDestroy As Boolean
      Get
         NoDestroy = MyBase.NoDestroy
      End Get
      Set(Value As Boolean)
         MyBase.NoDestroy = Value
      End Set
   End Property
#End Region


#Region "Record (autogenerierter Datensatzzugriff)"
   ''' <summary>
   ''' ComVisible(False) keeps this method out of the COM-visible surface, while the other public
   ''' members stay exposed.
   ''' </summary>
   <ComVisible(False)> _
   Public Function RecordLesen() As Record
      ' o(57) declares 58 slots, indexes 0 through 57, one for each column passed to
      ' KrankenhausKontaktLesen.
      Dim o(57) As Object
      ' Each slot is passed as its own argument, and the Record below reads o after the call. The
      ' argument order here must therefore match the index used for each field assignment that
      ' follows.
      KrankenhausKontaktLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20), o(21), o(22), o(23), o(24), o(25), o(26), o(27), o(28), o(29), o(30), o(31), o(32), o(33), o(34), o(35), o(36), o(37), o(38), o(39), o(40), o(41), o(42), o(43), o(44), o(45), o(46), o(47), o(48), o(49), o(50), o(51), o(52), o(53), o(54), o(55), o(56), o(57))
      ' Convert turns Nothing into 0, an empty string, DateTime.MinValue or False. A DBNull slot
      ' makes ToInt32, ToDateTime and ToBoolean throw InvalidCastException. A Double such as 2.5
      ' in an Int32 field rounds to even, giving 2. vAnsprechpartnerAnmerkung and vWeitereDaten
      ' keep their raw Object values with no conversion.
      Return New Record With { _
         .nNummer = Convert.ToInt32(o(0)), _
         .sIK = Convert.ToString(o(1)), _
         .sName = Convert.ToString(o(2)), _
         .sBundesland = Convert.ToString(o(3)), _
         .lPostleitzahl = Convert.ToInt32(o(4)), _
         .sOrt = Convert.ToString(o(5)), _
         .sStraße = Convert.ToString(o(6)), _
         .sStatus = Convert.ToString(o(7)), _
         .sKIS = Convert.ToString(o(8)), _
         .sIXRORIOVersion = Convert.ToString(o(9)), _
         .lKontaktZahl = Convert.ToInt32(o(10)), _
         .dZeitpunktErsterKontakt = Convert.ToDateTime(o(11)), _
         .dZeitpunktLetzterKontakt = Convert.ToDateTime(o(12)), _
         .sAnsprechpartnerAnrede = Convert.ToString(o(13)), _
         .sAnsprechpartnerVorname = Convert.ToString(o(14)), _
         .sAnsprechpartnerVorname2 = Convert.ToString(o(15)), _
         .sAnsprechpartnerNachname = Convert.ToString(o(16)), _
         .sAnsprechpartnerPosition = Convert.ToString(o(17)), _
         .sAnsprechpartnerFax = Convert.ToString(o(18)), _
         .sAnsprechpartnerTelefongeschäftlich = Convert.ToString(o(19)), _
         .sAnsprechpartnerTelefonprivat = Convert.ToString(o(20)), _
         .sAnsprechpartnerMobiltelefon = Convert.ToString(o(21)), _
         .sAnsprechpartnerEMailAdresse = Convert.ToString(o(22)), _
         .vAnsprechpartnerAnmerkung = o(23), _
         .sKommentar = Convert.ToString(o(24)), _
         .dLizenz3011 = Convert.ToDateTime(o(25)), _
         .dLizenz301PKV = Convert.ToDateTime(o(26)), _
         .dLizenz3014 = Convert.ToDateTime(o(27)), _
         .dLizenz302 = Convert.ToDateTime(o(28)), _
         .dLizenz300 = Convert.ToDateTime(o(29)), _
         .dLizenzFTAM = Convert.ToDateTime(o(30)), _
         .dLizenzX400 = Convert.ToDateTime(o(31)), _
         .dLizenzBasis = Convert.ToDateTime(o(32)), _
         .dLizenzL4L5 = Convert.ToDateTime(o(33)), _
         .dLizenz105 = Convert.ToDateTime(o(34)), _
         .dLizenzDALE = Convert.ToDateTime(o(35)), _
         .dLizenzQS = Convert.ToDateTime(o(36)), _
         .dLizenz295 = Convert.ToDateTime(o(37)), _
         .sKommunikationsweg = Convert.ToString(o(38)), _
         .lBettenzahl = Convert.ToInt32(o(39)), _
         .dLetzterNeustart = Convert.ToDateTime(o(40)), _
         .sIKServer = Convert.ToString(o(41)), _
         .sNameServer = Convert.ToString(o(42)), _
         .bSchlüsselVorhanden = Convert.ToBoolean(o(43)), _
         .dSchlüsselGültigBis = Convert.ToDateTime(o(44)), _
         .sDBTyp = Convert.ToString(o(45)), _
         .bSperrung = Convert.ToBoolean(o(46)), _
         .lDelay = Convert.ToInt32(o(47)), _
         .bSchlüsselOk = Convert.ToBoolean(o(48)), _
         .bLizenzOk = Convert.ToBoolean(o(49)), _
         .bVerarbeitungOk = Convert.ToBoolean(o(50)), _
         .bFehlOk = Convert.ToBoolean(o(51)), _
         .bGekündigt = Convert.ToBoolean(o(52)), _
         .bAMBO = Convert.ToBoolean(o(53)), _
         .sBACKOZeiten = Convert.ToString(o(54)), _
         .bNurFehler = Convert.ToBoolean(o(55)), _
         .sVerarbeitungsInfo = Convert.ToString(o(56)), _
         .vWeitereDaten = o(57)}
   End Function
#End Region

End Class
