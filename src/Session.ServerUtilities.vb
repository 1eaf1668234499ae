' Exposes session operations that each forward to a remote server object through ClntOrbHelper.
' Each call passes CheckRef, the remote operation's name as a string, a Static array of parameter
' names and the caller's arguments in that same order. No member does local work: functions return
' the helper's result directly, and Subs only make the call. Every member catches PCSVBException
' and rethrows it as a COMException whose HRESULT is &H800A0000 plus the exception's number, so
' COM callers get the server's error code instead of the .NET exception type.
Imports System.Runtime.InteropServices


Partial Public NotInheritable Class Session
    Inherits PCSObject
    Implements ISession


#Region "ISession Members"

    ''' <summary>
    ''' CheckRef is read anew on each call and passed as the target of the remote invocation, so
    ''' every member depends on whatever state it reflects at call time.
    ''' </summary>
    Public Function NutzArt() As String
        ' A Static local in an instance method is kept per Session instance, so this empty name
        ' array is built on the first call and reused by later calls.
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fns_(CheckRef, "NutzArt", arg__)

        Catch p_ex As PCSVBException
            ' For example, a PCSVBException with number 13 becomes a COMException with HRESULT
            ' &H800A000D and p_description as its message. The original exception is not attached
            ' as an inner exception, so its stack trace is lost here.
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function ProduktArt() As String
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fns_(CheckRef, "ProduktArt", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function ProduktKennung() As String
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fns_(CheckRef, "ProduktKennung", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' dZeitpunkt is the only optional parameter; when it is omitted it is sent to the server as
    ''' Nothing.
    ''' </summary>
    Public Function ProtokollSchreiben(ByVal sTyp As String, ByVal nCode As Integer, _
                                       ByVal nObjektTyp As Byte, ByVal nObjektNummer As Integer, _
                                       ByVal sBenutzer As String, ByVal sMeldung As String, _
                                       Optional ByVal dZeitpunkt As Object = Nothing _
    ) _
        As Boolean
        ' The seven names line up position by position with the seven arguments passed below.
        ' Adding, removing or reordering a parameter means changing both lists together.
        Static arg__() As String = {"sTyp", "nCode", "nObjektTyp", "nObjektNummer", _
                  "sBenutzer", "sMeldung", "dZeitpunkt"}
        Try
            ' Unlike the other members, this one hands back the helper's Boolean result directly.
            Return ClntOrbHelper.fnb_vsvlvyvlvsvsvv(CheckRef, "ProtokollSchreiben", arg__, _
                          sTyp, nCode, nObjektTyp, nObjektNummer, _
                          sBenutzer, sMeldung, dZeitpunkt)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function DBHinweise() As Object
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, "DBHinweise", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Modus is typed Object and handed over unchanged, so any value the server accepts can be
    ''' passed.
    ''' </summary>
    Public Function DBDebug(ByVal Modus As Object) As Object
        Static arg__() As String = {"Modus"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "DBDebug", arg__, Modus)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function PrinterListeServer() As Object
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, "PrinterListeServer", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' IKen is passed through as Object without local checks on its type or content.
    ''' </summary>
    Public Function IKInfo(ByVal IKen As Object) As Object
        Static arg__() As String = {"IKen"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "IKInfo", arg__, IKen)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public ReadOnly Property JobinDir() As String
        Get
            Static arg__() As String = {}
            Try
                ' The remote name carries the get_ prefix because this call backs a property
                ' getter rather than a method. The property is read-only, so there is no setter
                ' call.
                Return ClntOrbHelper.fns_(CheckRef, "get_JobinDir", arg__)

            Catch p_ex As PCSVBException
                Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
            End Try
        End Get
    End Property

    Public Function Einlesen(ByVal Test As Boolean, ByVal Speichern As Boolean, _
                             ByVal Datei As String, Optional ByRef DateiNr As Object = Nothing, _
                             Optional ByVal DateiName As Object = Nothing, _
                             Optional ByVal Bereich As Object = Nothing, _
                             Optional ByVal Inkrementell As Object = Nothing, _
                             Optional ByVal Auftrag As Object = Nothing, _
                             Optional ByVal ExistPrüfen As Object = Nothing, _
                             Optional ByVal Verfahren As Object = Nothing, _
                             Optional ByRef MandantenIK As Object = Nothing _
    ) _
        As Object
        ' These eleven names must stay in the same order as the eleven arguments in the call
        ' below. This includes the two ByRef parameters, DateiNr and MandantenIK.
        Static arg__() As String = {"Test", "Speichern", "Datei", "DateiNr", _
                  "DateiName", "Bereich", "Inkrementell", "Auftrag", _
                  "ExistPrüfen", "Verfahren", "MandantenIK"}
        Try
            ' DateiNr and MandantenIK are passed on by reference, so any value the helper stores
            ' in them reaches the caller's variables. Omitted optional arguments are sent as
            ' Nothing.
            Return ClntOrbHelper.fnv_vbvbvsrvvvvvvvvvvvvvrv(CheckRef, "Einlesen", arg__, _
                              Test, Speichern, Datei, DateiNr, _
                              DateiName, Bereich, Inkrementell, Auftrag, _
                              ExistPrüfen, Verfahren, MandantenIK)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function
    ''' <summary>
    ''' When Bereich is omitted, Nothing is sent, and the server decides what an unrestricted list
    ''' means.
    ''' </summary>
    Public Function AbholListe(Optional ByVal Bereich As Object = Nothing) As Object
        Static arg__() As String = {"Bereich"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "AbholListe", arg__, Bereich)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function DateiAbholen(ByVal Nummer As String, ByVal Name As String, _
                                 Optional ByRef AuftragsDatei As Object = Nothing) As String
        Static arg__() As String = {"Nummer", "Name", "AuftragsDatei"}
        Try
            ' AuftragsDatei is forwarded by reference, so the caller can receive a value written
            ' back through it alongside the returned string.
            Return ClntOrbHelper.fns_vsvsrv(CheckRef, "DateiAbholen", arg__, Nummer, Name, _
                              AuftragsDatei)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' sIKKH is typed String while vFallNrKH and dVon are Object. The helper is chosen to match
    ''' this mix of parameter types, so changing a parameter's type also means choosing a different
    ''' helper.
    ''' </summary>
    Public Function FallInfo(ByVal sIKKH As String, ByVal vFallNrKH As Object, Optional ByVal dVon As Object = Nothing) As Object
        Static arg__() As String = {"sIKKH", "vFallNrKH", "dVon"}
        Try
            Return ClntOrbHelper.fnv_vsvvvv(CheckRef, "FallInfo", arg__, sIKKH, vFallNrKH, _
                              dVon)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function GetStati(ByVal vDOKIDs As Object) As Object
        Static arg__() As String = {"vDOKIDs"}
        Try
            ' vDOKIDs goes out as a single Object, so a collection of IDs must already be packed
            ' into one value by the caller.
            Return ClntOrbHelper.fnv_vv(CheckRef, "GetStati", arg__, vDOKIDs)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function ModulListe() As Object
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, "ModulListe", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Being a Sub, this uses the helper's procedure form and returns nothing. Server errors still
    ''' surface as COMException.
    ''' </summary>
    Public Sub PatchLevelAktualisieren()
        Static arg__() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "PatchLevelAktualisieren", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' This returns the patch level as a string straight from the server.
    ''' </summary>
    Public Function PatchLevelErmitteln() As String
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fns_(CheckRef, "PatchLevelErmitteln", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This only triggers the server-side operation; nothing is returned or cached locally.
    ''' </summary>
    Public Sub LizenzErmitteln()
        Static arg__() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "LizenzErmitteln", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Sub

    Public Function TabellenFelder(ByVal TabellenName As String) As Object
        Static arg__() As String = {"TabellenName"}
        Try
            ' TabellenName is the only argument and is sent as a string without local validation.
            Return ClntOrbHelper.fnv_vs(CheckRef, "TabellenFelder", arg__, TabellenName)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    Public Function GetDBMS() As String
        Static arg__() As String = {}
        Try
            Return ClntOrbHelper.fns_(CheckRef, "GetDBMS", arg__)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

    ''' <summary>
    ''' sPfad is optional and is sent as Nothing when omitted.
    ''' </summary>
    Public Function Verzeichnis(ByVal sKennung As String, Optional ByVal sPfad As Object = Nothing) As Object
        Static arg__() As String = {"sKennung", "sPfad"}
        Try
            ' Unlike the other Object-returning members, this one uses a different helper variant,
            ' so its result may reach the caller in a different form.
            Return ClntOrbHelper.fno_vsvv(CheckRef, "Verzeichnis", arg__, sKennung, sPfad)

        Catch p_ex As PCSVBException
            Throw New COMException(p_ex.p_description, &H800A0000 + p_ex.number)
        End Try
    End Function

#End Region

End Class
