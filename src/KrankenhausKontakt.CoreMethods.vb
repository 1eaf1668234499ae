' Wraps a remote business object for a hospital contact so that .NET and COM callers can use it
' like a local class. Every public member follows the same path: CheckRef() supplies the remote
' reference, and a ClntOrbHelper routine sends it a method name, a list of parameter names and the
' arguments, then hands back the result. The helper's name changes with the call's shape and
' return type. Any PCSVBException from that call is turned into a COMException, so callers see one
' kind of error for every member. No state is kept here beyond the per-method name arrays.
Imports vb = Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

Imports Microsoft.Win32

Imports IXRORIOComProxy
Imports IXRORIOComProxy.ClntOrbHelper

'''<exclude/>
Partial Public NotInheritable Class KrankenhausKontakt
    Inherits IXRORIOObject
    Implements IKrankenhausKontakt

    ''' <summary>
    ''' gets the Id for this type
    ''' </summary>
    Public Overrides Function getId() As String
		' Returns sTypeId unchanged; no remote call is made, so this works even when no remote
		' reference has been set up.
		Return sTypeId
	End Function

    ''' <summary>
    ''' name of this class
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' Answers locally from _sClassName, like getId, without going through CheckRef().
            Return _sClassName
        End Get
    End Property


    '''	<summary>
    '''	exports object
'''	</summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKrankenhausKontakt.Export
        ' A Static local is filled once per instance and reused on later calls. Its entries must
        ' keep the same order and count as the arguments passed to the helper below.
        Static fnNameStr() as String = {"isStruktur"}
        Try
            ' Forwards isStruktur under the remote name "Export" and returns the remote result as
            ' is. An omitted argument goes out as Nothing, and this method does not check it.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", fnNameStr, isStruktur)
        Catch pe as PCSVBException
    		' -2146828288 is &H800A0000, so the error number is added into the low word of the
    		' HRESULT. For example, pe.number 13 gives -2146828275, which is &H800A000D. Every
    		' member in this class maps errors the same way, so a caller can get the original
    		' number back by subtracting the base.
    		Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Function

    '''	<summary>
    ''' import object from archive 
'''	</summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKrankenhausKontakt.Import
        ' Both names are sent even when vDummy is left out, so the remote side always receives two
        ' named values.
        Static fnNameStr() as String = {"vVorgabe", "vDummy"}
        Try
            ' The remote method is called "_Import", not "Import". Changing that string to match
            ' the .NET name would make the call go to a different remote method.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", fnNameStr, vVorgabe, vDummy)
        Catch pe as PCSVBException
        	' Same error mapping as in Export, so a failed import shows up as a COMException and
        	' not as a PCSVBException.
        	Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Sub


    '''	<summary>
    '''	reads own data fields into home object
'''	</summary>
    Public Function ObjektLeseFelder() As Object Implements IKrankenhausKontakt.ObjektLeseFelder
        ' An empty name array means fnv_ sends no arguments. It is still passed because every
        ' helper takes the name list as its third parameter.
        Static fnNameStr() as String = {}
        Try
            ' Returns the remote result untouched. The summary says fields are copied into the
            ' home object, and that copying happens on the remote side, not in this method.
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", fnNameStr)
        Catch pe as PCSVBException
            Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Function


    '''	<summary>
    '''	writes own data fields from home object
'''	</summary>
    Public Function ObjektSchreibFelder() As Object Implements IKrankenhausKontakt.ObjektSchreibFelder
        ' Empty for the same reason as in ObjektLeseFelder: the call takes no arguments.
        Static fnNameStr() as String = {}
        Try
            ' The opposite direction of ObjektLeseFelder, using the same helper and argument
            ' shape. Only the remote method name differs, so mixing up the two strings would swap
            ' read and write without any compile-time error.
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", fnNameStr)
        Catch pe as PCSVBException
            Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Function


    '''	<summary>
    '''	reads own identifying data fields into home object
'''	</summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenhausKontakt.ObjektIdentifikationsFelder
        Static fnNameStr() as String = {}
        Try

            ' Goes through the same no-argument fnv_ path as the two methods above. Its result is
            ' returned as Object with no conversion.
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", fnNameStr)
        Catch pe as PCSVBException
            Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Function


    '''	<summary>
    '''	reads own data fields into arguments
'''	</summary>
    Public Sub KrankenhausKontaktLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sBundesland As Object = Nothing, Optional ByRef lPostleitzahl As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sStatus As Object = Nothing, Optional ByRef sKIS As Object = Nothing, Optional ByRef sIXRORIOVersion As Object = Nothing, Optional ByRef lKontaktZahl As Object = Nothing, Optional ByRef dZeitpunktErsterKontakt As Object = Nothing, Optional ByRef dZeitpunktLetzterKontakt As Object = Nothing, Optional ByRef sAnsprechpartnerAnrede As Object = Nothing, Optional ByRef sAnsprechpartnerVorname As Object = Nothing, Optional ByRef sAnsprechpartnerVorname2 As Object = Nothing, Optional ByRef sAnsprechpartnerNachname As Object = Nothing, Optional ByRef sAnsprechpartnerPosition As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerTelefongeschäftlich As Object = Nothing, Optional ByRef sAnsprechpartnerTelefonprivat As Object = Nothing, Optional ByRef sAnsprechpartnerMobiltelefon As Object = Nothing, Optional ByRef sAnsprechpartnerEMailAdresse As Object = Nothing, Optional ByRef vAnsprechpartnerAnmerkung As Object = Nothing, Optional ByRef sKommentar As Object = Nothing, Optional ByRef dLizenz3011 As Object = Nothing, Optional ByRef dLizenz301PKV As Object = Nothing, Optional ByRef dLizenz3014 As Object = Nothing, Optional ByRef dLizenz302 As Object = Nothing, Optional ByRef dLizenz300 As Object = Nothing, Optional ByRef dLizenzFTAM As Object = Nothing, Optional ByRef dLizenzX400 As Object = Nothing, Optional ByRef dLizenzBasis As Object = Nothing, Optional ByRef dLizenzL4L5 As Object = Nothing, Optional ByRef dLizenz105 As Object = Nothing, Optional ByRef dLizenzDALE As Object = Nothing, Optional ByRef dLizenzQS As Object = Nothing, Optional ByRef dLizenz295 As Object = Nothing, Optional ByRef sKommunikationsweg As Object = Nothing, Optional ByRef lBettenzahl As Object = Nothing, Optional ByRef dLetzterNeustart As Object = Nothing, Optional ByRef sIKServer As Object = Nothing, Optional ByRef sNameServer As Object = Nothing, Optional ByRef bSchlüsselVorhanden As Object = Nothing, Optional ByRef dSchlüsselGültigBis As Object = Nothing, Optional ByRef sDBTyp As Object = Nothing, Optional ByRef bSperrung As Object = Nothing, Optional ByRef lDelay As Object = Nothing, Optional ByRef bSchlüsselOk As Object = Nothing, Optional ByRef bLizenzOk As Object = Nothing, Optional ByRef bVerarbeitungOk As Object = Nothing, Optional ByRef bFehlOk As Object = Nothing, Optional ByRef bGekündigt As Object = Nothing, Optional ByRef bAMBO As Object = Nothing, Optional ByRef sBACKOZeiten As Object = Nothing, Optional ByRef bNurFehler As Object = Nothing, Optional ByRef sVerarbeitungsInfo As Object = Nothing, Optional ByRef vWeitereDaten As Object = Nothing) Implements IKrankenhausKontakt.KrankenhausKontaktLesen
        ' Starts with nNummer, which KrankenhausKontaktSchreiben does not have. If a field is
        ' added or moved, this array, the parameter list and the helper arguments all have to
        ' change in the same order, or values land in the wrong arguments.
        Static fnNameStr() as String = {"nNummer","sIK","sName","sBundesland","lPostleitzahl","sOrt","sStraße","sStatus","sKIS","sIXRORIOVersion","lKontaktZahl","dZeitpunktErsterKontakt","dZeitpunktLetzterKontakt","sAnsprechpartnerAnrede","sAnsprechpartnerVorname","sAnsprechpartnerVorname2","sAnsprechpartnerNachname","sAnsprechpartnerPosition","sAnsprechpartnerFax","sAnsprechpartnerTelefongeschäftlich","sAnsprechpartnerTelefonprivat","sAnsprechpartnerMobiltelefon","sAnsprechpartnerEMailAdresse","vAnsprechpartnerAnmerkung","sKommentar","dLizenz3011","dLizenz301PKV","dLizenz3014","dLizenz302","dLizenz300","dLizenzFTAM","dLizenzX400","dLizenzBasis","dLizenzL4L5","dLizenz105","dLizenzDALE","dLizenzQS","dLizenz295","sKommunikationsweg","lBettenzahl","dLetzterNeustart","sIKServer","sNameServer","bSchlüsselVorhanden","dSchlüsselGültigBis","sDBTyp","bSperrung","lDelay","bSchlüsselOk","bLizenzOk","bVerarbeitungOk","bFehlOk","bGekündigt","bAMBO","sBACKOZeiten","bNurFehler","sVerarbeitungsInfo","vWeitereDaten"}
        Try
            ' The parameters are ByRef, so the helper can write remote values back into the
            ' caller's variables. A caller who leaves out an optional argument passes a temporary,
            ' and that field's value is thrown away. The long helper name has one "rv" pair per
            ' argument, which ties the number of arguments to this specific routine.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "KrankenhausKontaktLesen", fnNameStr, nNummer, sIK, sName, sBundesland, lPostleitzahl, sOrt, sStraße, sStatus, sKIS, sIXRORIOVersion, lKontaktZahl, dZeitpunktErsterKontakt, dZeitpunktLetzterKontakt, sAnsprechpartnerAnrede, sAnsprechpartnerVorname, sAnsprechpartnerVorname2, sAnsprechpartnerNachname, sAnsprechpartnerPosition, sAnsprechpartnerFax, sAnsprechpartnerTelefongeschäftlich, sAnsprechpartnerTelefonprivat, sAnsprechpartnerMobiltelefon, sAnsprechpartnerEMailAdresse, vAnsprechpartnerAnmerkung, sKommentar, dLizenz3011, dLizenz301PKV, dLizenz3014, dLizenz302, dLizenz300, dLizenzFTAM, dLizenzX400, dLizenzBasis, dLizenzL4L5, dLizenz105, dLizenzDALE, dLizenzQS, dLizenz295, sKommunikationsweg, lBettenzahl, dLetzterNeustart, sIKServer, sNameServer, bSchlüsselVorhanden, dSchlüsselGültigBis, sDBTyp, bSperrung, lDelay, bSchlüsselOk, bLizenzOk, bVerarbeitungOk, bFehlOk, bGekündigt, bAMBO, sBACKOZeiten, bNurFehler, sVerarbeitungsInfo, vWeitereDaten)
        Catch pe as PCSVBException
    		' Any value already written back to a ByRef argument before the failure stays in the
    		' caller's variable, because nothing here resets those arguments.
    		Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Sub


    '''	<summary>
    '''	reads the modification record into arguments
'''	</summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IKrankenhausKontakt.ModifikationsNachweisLesen
        ' Four names for the four ByRef arguments, in the same order as the parameter list.
        Static fnNameStr() as String = {"sZeitHinzugefügt","sBenutzerHinzugefügt","sZeitModifiziert","sBenutzerModifiziert"}
        Try
            ' Uses the four-argument ByRef form of the helper. The summary says it returns the
            ' added and modified time and user, but all four are passed as Object, so their types
            ' are whatever the remote side returns.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", fnNameStr, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch pe as PCSVBException
    		Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Sub


    '''	<summary>
    '''	replaces this object's data fields
'''	</summary>
    Public Sub KrankenhausKontaktSchreiben(Optional ByVal sIK As Object = Nothing,Optional ByVal sName As Object = Nothing,Optional ByVal sBundesland As Object = Nothing,Optional ByVal lPostleitzahl As Object = Nothing,Optional ByVal sOrt As Object = Nothing,Optional ByVal sStraße As Object = Nothing,Optional ByVal sStatus As Object = Nothing,Optional ByVal sKIS As Object = Nothing,Optional ByVal sIXRORIOVersion As Object = Nothing,Optional ByVal lKontaktZahl As Object = Nothing,Optional ByVal dZeitpunktErsterKontakt As Object = Nothing,Optional ByVal dZeitpunktLetzterKontakt As Object = Nothing,Optional ByVal sAnsprechpartnerAnrede As Object = Nothing,Optional ByVal sAnsprechpartnerVorname As Object = Nothing,Optional ByVal sAnsprechpartnerVorname2 As Object = Nothing,Optional ByVal sAnsprechpartnerNachname As Object = Nothing,Optional ByVal sAnsprechpartnerPosition As Object = Nothing,Optional ByVal sAnsprechpartnerFax As Object = Nothing,Optional ByVal sAnsprechpartnerTelefongeschäftlich As Object = Nothing,Optional ByVal sAnsprechpartnerTelefonprivat As Object = Nothing,Optional ByVal sAnsprechpartnerMobiltelefon As Object = Nothing,Optional ByVal sAnsprechpartnerEMailAdresse As Object = Nothing,Optional ByVal vAnsprechpartnerAnmerkung As Object = Nothing,Optional ByVal sKommentar As Object = Nothing,Optional ByVal dLizenz3011 As Object = Nothing,Optional ByVal dLizenz301PKV As Object = Nothing,Optional ByVal dLizenz3014 As Object = Nothing,Optional ByVal dLizenz302 As Object = Nothing,Optional ByVal dLizenz300 As Object = Nothing,Optional ByVal dLizenzFTAM As Object = Nothing,Optional ByVal dLizenzX400 As Object = Nothing,Optional ByVal dLizenzBasis As Object = Nothing,Optional ByVal dLizenzL4L5 As Object = Nothing,Optional ByVal dLizenz105 As Object = Nothing,Optional ByVal dLizenzDALE As Object = Nothing,Optional ByVal dLizenzQS As Object = Nothing,Optional ByVal dLizenz295 As Object = Nothing,Optional ByVal sKommunikationsweg As Object = Nothing,Optional ByVal lBettenzahl As Object = Nothing,Optional ByVal dLetzterNeustart As Object = Nothing,Optional ByVal sIKServer As Object = Nothing,Optional ByVal sNameServer As Object = Nothing,Optional ByVal bSchlüsselVorhanden As Object = Nothing,Optional ByVal dSchlüsselGültigBis As Object = Nothing,Optional ByVal sDBTyp As Object = Nothing,Optional ByVal bSperrung As Object = Nothing,Optional ByVal lDelay As Object = Nothing,Optional ByVal bSchlüsselOk As Object = Nothing,Optional ByVal bLizenzOk As Object = Nothing,Optional ByVal bVerarbeitungOk As Object = Nothing,Optional ByVal bFehlOk As Object = Nothing,Optional ByVal bGekündigt As Object = Nothing,Optional ByVal bAMBO As Object = Nothing,Optional ByVal sBACKOZeiten As Object = Nothing,Optional ByVal bNurFehler As Object = Nothing,Optional ByVal sVerarbeitungsInfo As Object = Nothing,Optional ByVal vWeitereDaten As Object = Nothing) Implements IKrankenhausKontakt.KrankenhausKontaktSchreiben
        ' The same field list as KrankenhausKontaktLesen minus the leading nNummer, so the contact
        ' number cannot be set through this method.
        Static fnNameStr() as String = {"sIK","sName","sBundesland","lPostleitzahl","sOrt","sStraße","sStatus","sKIS","sIXRORIOVersion","lKontaktZahl","dZeitpunktErsterKontakt","dZeitpunktLetzterKontakt","sAnsprechpartnerAnrede","sAnsprechpartnerVorname","sAnsprechpartnerVorname2","sAnsprechpartnerNachname","sAnsprechpartnerPosition","sAnsprechpartnerFax","sAnsprechpartnerTelefongeschäftlich","sAnsprechpartnerTelefonprivat","sAnsprechpartnerMobiltelefon","sAnsprechpartnerEMailAdresse","vAnsprechpartnerAnmerkung","sKommentar","dLizenz3011","dLizenz301PKV","dLizenz3014","dLizenz302","dLizenz300","dLizenzFTAM","dLizenzX400","dLizenzBasis","dLizenzL4L5","dLizenz105","dLizenzDALE","dLizenzQS","dLizenz295","sKommunikationsweg","lBettenzahl","dLetzterNeustart","sIKServer","sNameServer","bSchlüsselVorhanden","dSchlüsselGültigBis","sDBTyp","bSperrung","lDelay","bSchlüsselOk","bLizenzOk","bVerarbeitungOk","bFehlOk","bGekündigt","bAMBO","sBACKOZeiten","bNurFehler","sVerarbeitungsInfo","vWeitereDaten"}
        Try
            ' The arguments are ByVal and the helper name has a single "v" per argument, so
            ' nothing comes back to the caller. Arguments that are left out are still sent as
            ' Nothing rather than skipped, and how the remote side treats them is decided there.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "KrankenhausKontaktSchreiben", fnNameStr, sIK, sName, sBundesland, lPostleitzahl, sOrt, sStraße, sStatus, sKIS, sIXRORIOVersion, lKontaktZahl, dZeitpunktErsterKontakt, dZeitpunktLetzterKontakt, sAnsprechpartnerAnrede, sAnsprechpartnerVorname, sAnsprechpartnerVorname2, sAnsprechpartnerNachname, sAnsprechpartnerPosition, sAnsprechpartnerFax, sAnsprechpartnerTelefongeschäftlich, sAnsprechpartnerTelefonprivat, sAnsprechpartnerMobiltelefon, sAnsprechpartnerEMailAdresse, vAnsprechpartnerAnmerkung, sKommentar, dLizenz3011, dLizenz301PKV, dLizenz3014, dLizenz302, dLizenz300, dLizenzFTAM, dLizenzX400, dLizenzBasis, dLizenzL4L5, dLizenz105, dLizenzDALE, dLizenzQS, dLizenz295, sKommunikationsweg, lBettenzahl, dLetzterNeustart, sIKServer, sNameServer, bSchlüsselVorhanden, dSchlüsselGültigBis, sDBTyp, bSperrung, lDelay, bSchlüsselOk, bLizenzOk, bVerarbeitungOk, bFehlOk, bGekündigt, bAMBO, sBACKOZeiten, bNurFehler, sVerarbeitungsInfo, vWeitereDaten)
        Catch pe as PCSVBException
    		' A failed write raises the same mapped COMException as the other members. Callers
    		' cannot tell from this code whether part of the write was applied before the failure.
    		Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
        End Try
    End Sub


'''	<summary>
'''	the number of this BO
'''	</summary>
    Public ReadOnly Property Nummer() As Integer Implements IKrankenhausKontakt.Nummer
        Get
	        ' The getter takes no arguments, so the array is empty.
	        Static fnNameStr() as String = {}
            Try
                ' The property is read by calling the remote method "get_Nummer". fnl_ is the
                ' routine used for the Integer result, so changing the property's type would mean
                ' choosing a different helper.
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", fnNameStr)
            Catch pe as PCSVBException
                ' Errors from a property read come through the same path as method calls, so
                ' reading Nummer can throw a COMException.
                Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
            End Try
        End Get
    End Property


'''	<summary>
'''	time this BO was added
'''	</summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IKrankenhausKontakt.ZeitHinzugefügt
        Get
	        ' Empty because the getter takes no arguments.
	        Static fnNameStr() as String = {}
            Try
                ' The remote name is written "get_ZeitHinzugefuegt", with "ue" where the .NET name
                ' has "ü". This string must stay exactly as it is to match the remote method. fns_
                ' is the routine used for this String-typed result.
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", fnNameStr)
            Catch pe as PCSVBException
                ' The same mapping as every other member, so a failed read of the added time
                ' surfaces as a COMException.
                Throw new System.Runtime.InteropServices.COMException(pe.p_description, -2146828288 + pe.number)
            End Try
        End Get
    End Property


End Class
