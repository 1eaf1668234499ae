' Gives COM and .NET callers a client-side object for one data type, here named OP301Gruppen. Each
' data, recordset and navigation member sends its arguments, with a matching list of argument
' names, through ClntOrbHelper to the reference returned by CheckRef(). Each turns a
' PCSVBException into a COMException. The class declares no instance fields, so every property
' read or write is its own remote call and nothing is cached here. COM clients get no class
' interface and call through IOP301Gruppen, whose private members hand on to the public ones.
' RecordLesen and RecordSchreiben wrap the read and write calls in a Record structure for .NET
' callers.
Imports System.Runtime.InteropServices

''' <summary>Grunddatenobjekt 301 - Rüstplanvorgaben Gruppen</summary>
<ComVisible(True)>
<Guid("3DF15490-83DF-50D9-8774-715526CE5DC5")>
<ProgId("PriteRia.OP301Gruppen")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IOP301Gruppen))>
Public NotInheritable Class OP301Gruppen
    Inherits IXRORIOObject
    Implements IOP301Gruppen


    ''' <summary>
    ''' Returned unchanged by getId. Being a constant, every instance reports the same id, and
    ''' editing the string changes the id this object gives to any code that asks for it through the
    ''' base class.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/OP301Gruppen:1.0"
    ''' <summary>
    ''' Returned by the ClassName override. Apart from sTypeId, it is the only class-specific value
    ''' this class hands to IXRORIOObject without making a remote call.
    ''' </summary>
    Private Const _sClassName As String = "OP301Gruppen"
    ''' <summary>Structure of all result data</summary>
    <Serializable()>
    <ComVisible(False)>
    Structure Record
        ''' <summary>
        ''' The five fields are Object so they can hold whatever the remote read writes into its
        ''' ByRef arguments, with no conversion. Their order matches the parameters of
        ''' OP301_GruppenLesen. RecordLesen fills all five, while RecordSchreiben sends only the
        ''' last four, so nNummer is read into a Record but never sent back.
        ''' </summary>
        Dim nNummer As Object
        Dim sKennung As Object
        Dim lKapitel As Object
        Dim sBezeichnung As Object
        Dim vHinweis As Object
    End Structure


    ''' <summary>
    ''' Answers the base class's id request from the constant alone. No remote call and no
    ''' CheckRef() are involved, so it works even before the object has been opened.
    ''' </summary>
    Overrides Function getId() As String
        Return sTypeId
    End Function


    ''' <summary>
    ''' Protected, so only this class and IXRORIOObject can read it. Like getId, it returns a
    ''' constant without a remote call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property


    ''' <summary>Export der Daten, XML Stream</summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' A Static local in an instance method is created once per object and kept across calls,
        ' so this name array is built on the first Export call only. Its entries name the
        ' arguments given to the helper, in the same order. Adding a parameter therefore means
        ' adding its name here at the matching position.
        Static sParams As String() = New String() {"isStruktur"}
        Dim oRet As Object
        Try
            ' isStruktur is sent as given, and as Nothing when the caller omits it. The returned
            ' Object is passed straight back without being inspected or converted here.
            oRet = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParams, isStruktur)
        Catch ex As PCSVBException
            ' The PCSVBException becomes a COMException whose HRESULT is &H800A0000 plus the error
            ' number. Error 91, for example, becomes &H800A005B, so a COM caller sees the number
            ' in the low word. As a VB hex literal, &H800A0000 is the Integer -2146828288, so the
            ' sum is plain Int32 arithmetic. Only PCSVBException is caught, so any other exception
            ' passes through unchanged. The original exception is not attached as the inner
            ' exception.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>Import der Daten, XML Stream</summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' Two names, vVorgabe and vDummy, for the two values sent. Both are always sent, and
        ' vDummy goes as Nothing when omitted.
        Static sParams As String() = New String() {"vVorgabe", "vDummy"}
        Try
            ' The remote operation is named _Import, with a leading underscore, while the .NET
            ' method is Import. The string is what the helper receives, so it has to stay exactly
            ' as written for the call to reach the same remote operation.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParams, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>liefert die Lesefelder bei guilesefelder</summary>
    Public Function ObjektLeseFelder() As Object
        ' An empty name array still goes to the helper, so a call with no arguments has the same
        ' shape as the others.
        Static sParams As String() = New String() {}
        Dim oRet As Object
        Try
            ' The field list comes back as an untyped Object. ObjektLeseFelderAnzahl asks for the
            ' matching count in a separate remote call, so the two values are read at different
            ' moments.
            oRet = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>liefert die Schreibfelder bei guilesefelder, beim neu anlegen und update</summary>
    Public Function ObjektSchreibFelder() As Object
        Static sParams As String() = New String() {}
        Dim oRet As Object
        Try
            ' Same shape as ObjektLeseFelder, but with the remote operation ObjektSchreibFelder.
            ' ObjektSchreibFelderAnzahl fetches its count separately.
            oRet = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>liefert die Identifikationsfelder bei einen Selekt von z.B. GUIOBJEKTLESEN</summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Static sParams As String() = New String() {}
        Dim oRet As Object
        Try
            ' No arguments. The result is returned as Object, exactly as the helper delivers it.
            oRet = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>Lesen der Existierenden Daten.</summary>
    ''' <param name="nNummer"> Number/Nummer des Datenobjektes</param>
    ''' <param name="sKennung">Designation/Kennung der Vorgabe</param>
    ''' <param name="lKapitel">Chapter/Kapitel der Vorgabe</param>
    ''' <param name="sBezeichnung">Designation/Bezeichnung der Vorgabe</param>
    ''' <param name="vHinweis">Redaction Notice/Hinweistext zur Änderungsnachweisführung</param>
    Public Sub OP301_GruppenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lKapitel As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef vHinweis As Object = Nothing)
        ' Five names for five ByRef arguments, in the parameter order that the Record structure
        ' and RecordLesen also follow.
        Static sParams As String() = New String() {"nNummer", "sKennung", "lKapitel", "sBezeichnung", "vHinweis"}
        Try
            ' All five arguments go to the helper by reference, so the values read remotely can
            ' land in the caller's variables in one round trip. An omitted optional ByRef argument
            ' is passed as a temporary, and whatever is written into it is lost. A failure throws
            ' before the caller can use any of the five values.
            ClntOrbHelper.prc_rvrvrvrvrv(CheckRef(), "OP301_GruppenLesen", sParams, nNummer, sKennung, lKapitel, sBezeichnung, vHinweis)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>lesen des Modifikationsnachweis</summary>
    ''' <param name="sZeitHinzugefügt">Date/Time/Zeitpunkt Hinzugefügt</param>
    ''' <param name="sBenutzerHinzugefügt">User/Benutzer Hinzugefügt</param>
    ''' <param name="sZeitModifiziert">Date/Time/Zeitpunkt Modifiziert</param>
    ''' <param name="sBenutzerModifiziert">User/Benutzer Modifiziert</param>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' Four names that match the four ByRef arguments below, in the same order.
        Static sParams As String() = New String() {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ' Gets all four change-tracking values in one remote call. The read-only properties
            ' ZeitHinzugefügt through BenutzerModifiziert each make their own call, so four
            ' separate reads cost four round trips.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Schreiben von neuen Daten.</summary>
    ''' <param name="sKennung">Designation/Kennung der Vorgabe</param>
    ''' <param name="lKapitel">Chapter/Kapitel der Vorgabe</param>
    ''' <param name="sBezeichnung">Designation/Bezeichnung der Vorgabe</param>
    ''' <param name="vHinweis">Redaction Notice/Hinweistext zur Änderungsnachweisführung</param>
    Public Sub OP301_GruppenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lKapitel As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal vHinweis As Object = Nothing)
        ' Four names for four values. There is no number entry, unlike the read call's list.
        Static sParams As String() = New String() {"sKennung", "lKapitel", "sBezeichnung", "vHinweis"}
        Try
            ' Takes no number, so a write cannot choose or change the Nummer. RecordSchreiben
            ' relies on this shape and leaves Record.nNummer out. The arguments are ByVal, so
            ' nothing is written back to the caller.
            ClntOrbHelper.prc_vvvvvvvv(CheckRef(), "OP301_GruppenSchreiben", sParams, sKennung, lKapitel, sBezeichnung, vHinweis)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Nummer/Nummer des Datenobjektes</summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' The getter result is assigned to the property name, which VB returns as the
                ' getter value. This class sends no put_Nummer. AddNew is the one member here that
                ' takes a number argument.
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Date/Time/Zeitpunkt Hinzugefügt</summary>
    Public ReadOnly Property ZeitHinzugefügt() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' The remote name spells the umlaut as ue (get_ZeitHinzugefuegt), while the .NET
                ' property keeps ü. The string sent is the one that counts, so it must not be
                ' changed to match the property name.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>User/Benutzer Hinzugefügt</summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' Same ue spelling in the remote name as for ZeitHinzugefügt. The value comes back
                ' as a String from a separate remote read.
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Date/Time/Zeitpunkt Modifiziert</summary>
    Public ReadOnly Property ZeitModifiziert() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' No umlaut here, so the remote name matches the property name after its get_
                ' prefix.
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>User/Benutzer Modifiziert</summary>
    Public ReadOnly Property BenutzerModifiziert() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' One remote read per access. Use ModifikationsNachweisLesen to get all four
                ' change values together.
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Designation/Kennung der Vorgabe</summary>
    Public Property Kennung() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' Getter and setter are separate remote operations, get_Kennung and put_Kennung.
                ' Reading Kennung right after setting it is another round trip, not a local copy.
                Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = New String() {"value"}
            Try
                ' The String is sent as given, including Nothing or an empty string. There is no
                ' length or format check before the remote call.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Chapter/Kapitel der Vorgabe</summary>
    Public Property Kapitel() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' Kapitel is Integer here, while Record.lKapitel and the lKapitel arguments of the
                ' read and write calls are Object. The compiler therefore only holds these callers
                ' to whole numbers, not those other paths.
                Kapitel = ClntOrbHelper.fnl_(CheckRef(), "get_Kapitel", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sParams As String() = New String() {"value"}
            Try
                ' Sends the Integer through the helper used for other Integer values, such as
                ' AbsolutePosition and Requery.
                ClntOrbHelper.prc_vl(CheckRef(), "put_Kapitel", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Designation/Bezeichnung der Vorgabe</summary>
    Public Property Bezeichnung() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' Same get and put pattern as Kennung, with the remote names get_Bezeichnung and
                ' put_Bezeichnung.
                Bezeichnung = ClntOrbHelper.fns_(CheckRef(), "get_Bezeichnung", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sParams As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Bezeichnung", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Redaction Notice/Hinweistext zur Änderungsnachweisführung</summary>
    Public Property Hinweis() As Object
        Get
            Static sParams As String() = New String() {}
            Try
                ' Hinweis is typed Object, unlike Kennung and Bezeichnung, so values pass both
                ' ways without a String conversion.
                Hinweis = ClntOrbHelper.fnv_(CheckRef(), "get_Hinweis", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sParams As String() = New String() {"value"}
            Try
                ' The Object value goes through the same helper that AddNew and the Move calls use
                ' for single Object arguments.
                ClntOrbHelper.prc_vv(CheckRef(), "put_Hinweis", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Zugriff auf die Feldinhalte über den Feldnamen</summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Static sParams As String() = New String() {"sFeldName"}
            Try
                ' Because this is the Default property, obj("Name") reads through get_Feld. The
                ' field name is sent as given, with no check here against the lists from
                ' ObjektLeseFelder or ObjektIdentifikationsFelder.
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParams, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sParams As String() = New String() {"sFeldName", "value"}
            Try
                ' obj("Name") = x sends the name and the value together in one put_Feld call. The
                ' two names in this setter's own Static array keep that order.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParams, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>liefert den Key des Objektes als Stringarray, basierend auf den EinstellWerten von stringref</summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sParams As String() = New String() {}
            Try
                ' Returned as Object exactly as delivered. Nothing here shapes or checks the key
                ' array.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>liefert den die Bezeichnung des Eintrages</summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' The only one of the three Objekt* read-only properties typed String.
                ' ObjektKennung and ObjektKriterien return Object.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>liefert den Listenkriterientext des Objektes</summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sParams As String() = New String() {}
            Try
                ' A separate remote read. It is not built locally from Kennung, Kapitel or
                ' Bezeichnung.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>ruft GUICONNECT auf, stellt die eigene DB Connection zur Verfügung, es wird ein XMLRecord zurückgeliefert</summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static sParams As String() = New String() {"sFelder"}
        Dim oRet As Object
        Try
            ' sFelder is sent as Nothing when omitted. The returned Object is passed back without
            ' being inspected.
            oRet = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParams, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>Startet die Verbindung zur IXRORIO DLL Hauptsitzung.</summary>
    ''' <param name="sSessionId"></param>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static sParams As String() = New String() {"sSessionId"}
        Try
            ' Nothing in this class records whether OpenObject has run, so members called before
            ' it still make their remote calls unchanged. Any ordering rule is left to the remote
            ' side.
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParams, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Schließt die Verbindung in die ixrorio DLL</summary>
    Public Sub CloseObject()
        Static sParams As String() = New String() {}
        Try
            ' Changes no local state, because the class holds none. Later members still call
            ' CheckRef() and make their remote calls as before.
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Recordset öffnen.
    '''Alle Daten werden selektiert, was nicht erwünscht ist, muß über die Methode in den selektierten
    '''Daten gesucht werden.
    '''Nach der Abarbeitung muß der Recordset geschlossen werden. CloseRecordSet</summary>
    ''' <param name="sWhere">WHERE - Bedingung gibt die einzulesenden Daten an</param>
    ''' <param name="sSortedBy">Sortierung nach Tabellenfeldnamen.</param>
    ''' <param name="bNoReadFirst">Gibt an, dass man später den ersten Datensatz erhalten möchte,
    '''aber nicht gleich beim Öffnen mit seinen Daten geladen werden muß.
    '''(Damit der Zugriff auf die Daten schneller geht)</param>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Static sParams As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' All three options are Object and go as Nothing when omitted. What a missing WHERE,
            ' sort order or read-first flag means is decided beyond this method, which passes them
            ' on untouched.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParams, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>schließt den Recordset und gibt den Speicher frei.</summary>
    Public Sub CloseRecordSet()
        Static sParams As String() = New String() {}
        Try
            ' There is no local check that a recordset is open. Calling this again or without
            ' OpenRecordSet still makes the remote call.
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Anzahl Sichtfelder</summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Static sParams As String() = New String() {}
        Try
            ' An Integer from its own remote call. It is not derived here from the
            ' ObjektLeseFelder result.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function


    ''' <summary>Anzahl Schreibfelder</summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Static sParams As String() = New String() {}
        Try
            ' Like ObjektLeseFelderAnzahl, but with the remote operation
            ' ObjektSchreibFelderAnzahl.
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function


    ''' <summary>Recordset Feldnamen Werte setzen.</summary>
    ''' <param name="sFelder">Name der Felder durchs "," getrennt(SelectFields)</param>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal value As Object)
            ' The setter's array names both the index argument and the value, in the order they
            ' are sent.
            Static sParams As String() = New String() {"sFelder", "value"}
            Try
                ' sFelder acts as an index argument. obj.RecordSet("A,B") = v sends the field list
                ' and the value together in one put_RecordSet call.
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParams, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            Static sParams As String() = New String() {"sFelder"}
            Try
                ' The getter sends only the field list and returns the untyped Object result.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParams, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Einlesen von Objekten</summary>
    ''' <param name="sFelder">Felder im Recordset, die eingelesen werden sollen</param>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static sParams As String() = New String() {"sFelder"}
        Dim oRet As Object
        Try
            ' sFelder goes as Nothing when omitted. The result is returned unchanged.
            oRet = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParams, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>Datensatz Liste von selektierten Objekten
    '''vbliste von Key 0 - n und Feldern 0 bis n.
    '''Felder werden in der Reihenfolge des Namens/Nummernbuch eines Object geliefert.</summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sParams As String() = New String() {}
            Try
                ' Read-only and fetched anew on each access. Holding the returned Object keeps a
                ' snapshot, and reading Liste again asks remotely again.
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>!RecordSet!</summary>
    ''' <param name="Feld">Liefert einen Feldnamen, der wiederum als Parameter verwendet werden kann.</param>
    ''' <param name="Where">manuelles Statement</param>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sParams As String() = New String() {"Feld", "Where"}
        Dim oRet As Object
        Try
            ' Feld is ByRef and goes to the helper by reference, so the caller's string can be
            ' replaced by the call. Where is sent by value as a plain String.
            oRet = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParams, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>lesen von Feldern</summary>
    ''' <param name="Felder">Name der Felder durchs "," getrennt(SelectFields)</param>
    ''' <param name="Where">Bedingungen wie bei SortedBy</param>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sParams As String() = New String() {"Felder", "Where"}
        Dim oRet As Object
        Try
            ' Felder is Object and Where is String, and both are sent as given with no check of
            ' the field list's format.
            oRet = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>!RecordSet!</summary>
    ''' <param name="Felder">Name der Felder durchs "," getrennt(SelectFields)</param>
    ''' <param name="Where">Bedingungen wie bei SortedBy</param>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sParams As String() = New String() {"Felder", "Where"}
        Dim oRet As Object
        Try
            ' Same argument shape and helper as FelderLesen. Only the remote operation name,
            ' RecordSetLesen, differs.
            oRet = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
        Return oRet
    End Function


    ''' <summary>Liefert den aktuellen Index</summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' The current index comes from a remote read each time. Nothing here tracks it
                ' across Move calls.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sParams As String() = New String() {"value"}
            Try
                ' Any Integer is sent, including negative values or ones beyond Count. This setter
                ' makes no range check.
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Startpunkt des Recordsets (erster Datensatz)</summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static sParams As String() = New String() {}
            Try
                ' Computed remotely, not here from AbsolutePosition.
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Anzahl selektierter Datensätze</summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' Count and RowCount are separate remote reads, get_Count and get_RowCount, and
                ' nothing in this class ties their values together.
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Endpunkt des Recordsets
    '''Wenn AbsolutePosition = Count Then
    '''EOF True</summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sParams As String() = New String() {}
            Try
                ' EOF comes from its own remote call. It is not worked out here from
                ' AbsolutePosition and Count, so it reflects the remote state at the moment of the
                ' call.
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Edit gestartet, sperrt die Daten gegen Änderungen der Tabelle in der Datenbank</summary>
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static sParams As String() = New String() {}
            Try
                ' Read-only. This class can only observe the lock state, and Edit is the member
                ' here that starts an edit.
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Name des Environments</summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' The same remote read pattern is used for NameEnvironment, NameConnection and
                ' NameRecordSet, each as a String.
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Name der Connection</summary>
    Public ReadOnly Property NameConnection() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' Returned as a String from get_NameConnection.
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Name des RecordSets</summary>
    Public ReadOnly Property NameRecordSet() As String
        Get
            Static sParams As String() = New String() {}
            Try
                ' Returned as a String from get_NameRecordSet.
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Position in Prozent im Datensatz</summary>
    Public Property PercentPosition() As Single
        Get
            Static sParams As String() = New String() {}
            Try
                ' A Single in both directions, using its own helper for the read.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static sParams As String() = New String() {"value"}
            Try
                ' The value is sent as given. There is no clamping to 0 to 100 and no check for
                ' NaN here.
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sParams, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>Liefert ob der recordset Wiederstandsfähig ist</summary>
    Public ReadOnly Property Restartable() As Boolean
        Get
            Static sParams As String() = New String() {}
            Try
                ' A Boolean from a separate remote read.
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Liefert die aktuelle Recordanzahl des Recordsets</summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' See Count. The two are read independently.
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Änderbarer Recordset</summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Static sParams As String() = New String() {}
            Try
                ' Typed Integer, not Boolean like Restartable and LockEdits, so callers get the
                ' remote value without a mapping to True or False.
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sParams)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>Fordert eine neue eindeutige Nummer an</summary>
    Public Function NummerZiehen() As Integer
        Static sParams As String() = New String() {}
        Try
            ' Each call makes a fresh remote request, and the result is not stored on this object.
            ' Calling it twice asks twice.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function


    ''' <summary>Den aktuellen Recordset editieren</summary>
    Public Sub Edit()
        Static sParams As String() = New String() {}
        Try
            ' Starts an edit remotely. No local flag is set, so Update cannot tell here whether
            ' Edit or AddNew came first.
            ClntOrbHelper.prc_(CheckRef(), "Edit", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Einen Datensatz hinzufügen</summary>
    ''' <param name="nNummer"></param>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static sParams As String() = New String() {"nNummer"}
        Try
            ' nNummer is Object and goes as Nothing when omitted. It is sent without a check
            ' against Nummer or NummerZiehen.
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParams, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Aktueller Recordset aktualisieren
    '''End - Update
    '''Edit - AddNew - Update, es wird der Datensatz mit existierendem Key überschrieben</summary>
    Public Sub Update()
        Static sParams As String() = New String() {}
        Try
            ' Carries no data of its own. The values to be stored must already have been set
            ' remotely through the properties or Feld.
            ClntOrbHelper.prc_(CheckRef(), "Update", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Datensatz löschen</summary>
    Public Sub Delete()
        Static sParams As String() = New String() {}
        Try
            ' The remote delete runs at once, with no local confirmation, position check or EOF
            ' test.
            ClntOrbHelper.prc_(CheckRef(), "Delete", sParams)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>beweget den Datensatz um die angeforderten Schritte vorwärts oder rückwärts</summary>
    ''' <param name="nZeilen">Anzahl von Zeilen/Datensätze zum Ändern</param>
    ''' <param name="KennungLesen">liefert den Key des Objektes als Stringarray</param>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static sParams As String() = New String() {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is sent as an Integer as given, so a negative count is passed through
            ' unchanged. KennungLesen goes as Nothing when omitted.
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParams, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Ersten Datensatz lesen</summary>
    ''' <param name="KennungLesen">liefert den Key des Objektes als Stringarray</param>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static sParams As String() = New String() {"KennungLesen"}
        Try
            ' One optional Object forwarded unchanged. No local bounds check against BOF or EOF
            ' happens before the move.
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Letzten Datensatz öffnen</summary>
    ''' <param name="KennungLesen">liefert den Key des Objektes als Stringarray</param>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sParams As String() = New String() {"KennungLesen"}
        Try
            ' Same shape as MoveFirst, with the remote operation MoveLast.
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Nächsten Datensatz lesen</summary>
    ''' <param name="KennungLesen">liefert den Key des Objektes als Stringarray</param>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sParams As String() = New String() {"KennungLesen"}
        Try
            ' There is no local EOF guard, so a loop that calls this must test EOF itself to stop.
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>vorherigen Datensatz lesen</summary>
    ''' <param name="KennungLesen">liefert den Key des Objektes als Stringarray</param>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sParams As String() = New String() {"KennungLesen"}
        Try
            ' Like MoveNext, but there is no BOF guard here.
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>Recordset mit den neuen zurückgegebenen Werten aktualisieren.</summary>
    ''' <param name="nZeilen">Anzahl von Zeilen/Datensätze zum Ändern</param>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static sParams As String() = New String() {"nZeilen"}
        Try
            ' Any Integer is sent as is through the same Integer helper as the Kapitel setter.
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParams, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ' COMObject


    Overrides Property StringRef() As String
        Get
            ' Pure pass-through: all behaviour comes from IXRORIOObject. IOP301Gruppen_StringRef
            ' reaches the base class through this override.
            Return MyBase.StringRef
        End Get
        Set(sValue As String)
            MyBase.StringRef = sValue
        End Set
    End Property


    ''' <summary>
    ''' Pass-through to IXRORIOObject, reached from COM through IOP301Gruppen_NoDestroy.
    ''' </summary>
    Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(bValue As Boolean)
            MyBase.NoDestroy = bValue
        End Set
    End Property


    ''' <summary>
    ''' Hidden from COM because it returns Record, which is itself not COM-visible. .NET callers get
    ''' all five read values in one structure.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' erg(4) declares five elements, indexes 0 to 4, one for each ByRef argument of
        ' OP301_GruppenLesen.
        Dim erg(4) As Object
        ' Array elements given to ByRef parameters are passed by reference, so the remote read
        ' writes straight into erg. On failure a COMException leaves the method before any Record
        ' is built.
        OP301_GruppenLesen(erg(0), erg(1), erg(2), erg(3), erg(4))
        Dim ReadRecord As New Record
        ' The indexes follow the parameter order: 0 Nummer, 1 Kennung, 2 Kapitel, 3 Bezeichnung, 4
        ' Hinweis. Reordering the parameters of OP301_GruppenLesen needs the same change here.
        ReadRecord.nNummer = erg(0)
        ReadRecord.sKennung = erg(1)
        ReadRecord.lKapitel = erg(2)
        ReadRecord.sBezeichnung = erg(3)
        ReadRecord.vHinweis = erg(4)
        Return ReadRecord
    End Function


    ''' <summary>
    ''' Hidden from COM for the same reason as RecordLesen: its parameter is a Record.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        ' Only sKennung goes through a local. The other three values are passed straight from r,
        ' and r.nNummer is not sent because the write call has no number parameter.
        Dim erg As Object = r.sKennung
        OP301_GruppenSchreiben(erg, r.lKapitel, r.sBezeichnung, r.vHinweis)
    End Sub


    ''' <summary>
    ''' From here on, each private member implements one IOP301Gruppen member by calling the public
    ''' member of the same name. A COM call and a .NET call therefore run the same remote code, and
    ''' a change to a public member's parameters must be mirrored here.
    ''' </summary>
    Private Function IOP301Gruppen_Export(Optional isStruktur As Object = Nothing) As Object Implements IOP301Gruppen.Export
        Return Export(isStruktur)
    End Function


    Private Sub IOP301Gruppen_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IOP301Gruppen.Import
        ' vDummy is handed on even when COM omits it, and then arrives as Nothing.
        Import(vVorgabe, vDummy)
    End Sub


    Private Function IOP301Gruppen_ObjektLeseFelder() As Object Implements IOP301Gruppen.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function


    Private Function IOP301Gruppen_ObjektSchreibFelder() As Object Implements IOP301Gruppen.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function


    Private Function IOP301Gruppen_ObjektIdentifikationsFelder() As Object Implements IOP301Gruppen.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function


    ''' <summary>
    ''' The ByRef parameters are handed on ByRef, so the values written by the remote read reach the
    ''' COM caller's variables.
    ''' </summary>
    Private Sub IOP301Gruppen_OP301_GruppenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lKapitel As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef vHinweis As Object = Nothing) Implements IOP301Gruppen.OP301_GruppenLesen
        OP301_GruppenLesen(nNummer, sKennung, lKapitel, sBezeichnung, vHinweis)
    End Sub


    Private Sub IOP301Gruppen_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IOP301Gruppen.ModifikationsNachweisLesen
        ' Same ByRef chain as the Lesen method above, with four values instead of five.
        ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub


    Private Sub IOP301Gruppen_OP301_GruppenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lKapitel As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal vHinweis As Object = Nothing) Implements IOP301Gruppen.OP301_GruppenSchreiben
        ' ByVal like the public method, so no values flow back to the COM caller.
        OP301_GruppenSchreiben(sKennung, lKapitel, sBezeichnung, vHinweis)
    End Sub


    Private ReadOnly Property IOP301Gruppen_Nummer() As Integer Implements IOP301Gruppen.Nummer
        Get
            ' Each interface property read repeats the remote call of the public property. Nothing
            ' is cached between them.
            Return Nummer
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_ZeitHinzugefügt() As String Implements IOP301Gruppen.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_BenutzerHinzugefügt() As String Implements IOP301Gruppen.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_ZeitModifiziert() As String Implements IOP301Gruppen.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_BenutzerModifiziert() As String Implements IOP301Gruppen.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property


    Private Property IOP301Gruppen_Kennung() As String Implements IOP301Gruppen.Kennung
        Get
            Return Kennung
        End Get
        Set(sKennung As String)
            Kennung = sKennung
        End Set
    End Property


    Private Property IOP301Gruppen_Kapitel() As Integer Implements IOP301Gruppen.Kapitel
        Get
            Return Kapitel
        End Get
        Set(vKapitel As Integer)
            Kapitel = vKapitel
        End Set
    End Property


    Private Property IOP301Gruppen_Bezeichnung() As String Implements IOP301Gruppen.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(sBezeichnung As String)
            Bezeichnung = sBezeichnung
        End Set
    End Property


    Private Property IOP301Gruppen_Hinweis() As Object Implements IOP301Gruppen.Hinweis
        Get
            Return Hinweis
        End Get
        Set(vHinweis As Object)
            Hinweis = vHinweis
        End Set
    End Property


    Private Property IOP301Gruppen_Feld(sFeldName As String) As Object Implements IOP301Gruppen.Feld
        Get
            ' The name is passed through unchanged to the Default property.
            Return Feld(sFeldName)
        End Get
        Set(vFeldInhalt As Object)
            ' vFeldInhalt becomes the value of the public Feld setter, which sends name and value
            ' in one put_Feld call.
            Feld(sFeldName) = vFeldInhalt
        End Set
    End Property


    Private ReadOnly Property IOP301Gruppen_ObjektKennung() As Object Implements IOP301Gruppen.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_ObjektEintrag() As String Implements IOP301Gruppen.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_ObjektKriterien() As Object Implements IOP301Gruppen.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property


    Private Function IOP301Gruppen_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IOP301Gruppen.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function


    Private Sub IOP301Gruppen_OpenObject(sSessionId As String) Implements IOP301Gruppen.OpenObject
        OpenObject(sSessionId)
    End Sub


    Private Sub IOP301Gruppen_CloseObject() Implements IOP301Gruppen.CloseObject
        CloseObject()
    End Sub


    Private Sub IOP301Gruppen_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IOP301Gruppen.OpenRecordSet
        ' All three optional arguments arrive as Nothing when the COM caller omits them, the same
        ' as a .NET call with defaults.
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub


    Private Sub IOP301Gruppen_CloseRecordSet() Implements IOP301Gruppen.CloseRecordSet
        CloseRecordSet()
    End Sub


    Private Function IOP301Gruppen_ObjektLeseFelderAnzahl() As Integer Implements IOP301Gruppen.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function


    Private Function IOP301Gruppen_ObjektSchreibFelderAnzahl() As Integer Implements IOP301Gruppen.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function


    Private Property IOP301Gruppen_RecordSet(sFelder As Object) As Object Implements IOP301Gruppen.RecordSet
        Get
            ' sFelder is passed as the index argument, exactly as a .NET caller would pass it.
            Return RecordSet(sFelder)
        End Get
        Set(value As Object)
            ' value and sFelder reach put_RecordSet together through the public setter.
            RecordSet(sFelder) = value
        End Set
    End Property


    Private Function IOP301Gruppen_Objekt(Optional sFelder As Object = Nothing) As Object Implements IOP301Gruppen.Objekt
        Return Objekt(sFelder)
    End Function


    Private ReadOnly Property IOP301Gruppen_Liste() As Object Implements IOP301Gruppen.Liste
        Get
            Return Liste
        End Get
    End Property


    ''' <summary>
    ''' Feld stays ByRef at this level too, so a string replaced by the remote call reaches the COM
    ''' caller.
    ''' </summary>
    Private Function IOP301Gruppen_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IOP301Gruppen.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function


    Private Function IOP301Gruppen_FelderLesen(Felder As Object, Where As String) As Object Implements IOP301Gruppen.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function


    Private Function IOP301Gruppen_RecordSetLesen(Felder As Object, Where As String) As Object Implements IOP301Gruppen.RecordSetLesen
        ' Hands on to RecordSetLesen, not FelderLesen, even though the two share an argument
        ' shape.
        Return RecordSetLesen(Felder, Where)
    End Function


    Private Property IOP301Gruppen_AbsolutePosition() As Integer Implements IOP301Gruppen.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(nAbsoluteposition As Integer)
            ' Any Integer from COM reaches the public setter unchecked.
            AbsolutePosition = nAbsoluteposition
        End Set
    End Property


    Private ReadOnly Property IOP301Gruppen_BOF() As Boolean Implements IOP301Gruppen.BOF
        Get
            Return BOF
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_Count() As Integer Implements IOP301Gruppen.Count
        Get
            Return Count
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_EOF() As Boolean Implements IOP301Gruppen.EOF
        Get
            Return EOF
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_LockEdits() As Boolean Implements IOP301Gruppen.LockEdits
        Get
            Return LockEdits
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_NameEnvironment() As String Implements IOP301Gruppen.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_NameConnection() As String Implements IOP301Gruppen.NameConnection
        Get
            Return NameConnection
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_NameRecordSet() As String Implements IOP301Gruppen.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property


    Private Property IOP301Gruppen_PercentPosition() As Single Implements IOP301Gruppen.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set(vPercentPosition As Single)
            ' The Single goes unchanged to the public setter, with no clamping here either.
            PercentPosition = vPercentPosition
        End Set
    End Property


    Private ReadOnly Property IOP301Gruppen_Restartable() As Boolean Implements IOP301Gruppen.Restartable
        Get
            Return Restartable
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_RowCount() As Integer Implements IOP301Gruppen.RowCount
        Get
            Return RowCount
        End Get
    End Property


    Private ReadOnly Property IOP301Gruppen_Updatable() As Integer Implements IOP301Gruppen.Updatable
        Get
            Return Updatable
        End Get
    End Property


    Private Function IOP301Gruppen_NummerZiehen() As Integer Implements IOP301Gruppen.NummerZiehen
        ' Returns the fresh remote value. The interface layer keeps no copy.
        Return NummerZiehen()
    End Function


    Private Sub IOP301Gruppen_Edit() Implements IOP301Gruppen.Edit
        Edit()
    End Sub


    Private Sub IOP301Gruppen_AddNew(Optional nNummer As Object = Nothing) Implements IOP301Gruppen.AddNew
        ' nNummer is Nothing when the COM caller omits it.
        AddNew(nNummer)
    End Sub


    Private Sub IOP301Gruppen_Update() Implements IOP301Gruppen.Update
        Update()
    End Sub


    Private Sub IOP301Gruppen_Delete() Implements IOP301Gruppen.Delete
        Delete()
    End Sub


    Private Sub IOP301Gruppen_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IOP301Gruppen.Move
        ' A negative nZeilen from COM passes through unchanged, as in the public Move.
        Move(nZeilen, KennungLesen)
    End Sub


    Private Sub IOP301Gruppen_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IOP301Gruppen.MoveFirst
        MoveFirst(KennungLesen)
    End Sub


    Private Sub IOP301Gruppen_MoveLast(Optional KennungLesen As Object = Nothing) Implements IOP301Gruppen.MoveLast
        MoveLast(KennungLesen)
    End Sub


    Private Sub IOP301Gruppen_MoveNext(Optional KennungLesen As Object = Nothing) Implements IOP301Gruppen.MoveNext
        MoveNext(KennungLesen)
    End Sub


    Private Sub IOP301Gruppen_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IOP301Gruppen.MovePrevious
        MovePrevious(KennungLesen)
    End Sub


    Private Sub IOP301Gruppen_Requery(nZeilen As Integer) Implements IOP301Gruppen.Requery
        Requery(nZeilen)
    End Sub


    Private Property IOP301Gruppen_StringRef() As String Implements IOP301Gruppen.StringRef
        Get
            ' Reaches the overriding StringRef above and, through it, MyBase. The class is
            ' NotInheritable, so that override is the one that runs.
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property


    Private Property IOP301Gruppen_NoDestroy() As Boolean Implements IOP301Gruppen.NoDestroy
        Get
            ' Same route as StringRef: through the override to MyBase.NoDestroy, with no remote
            ' call.
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property


End Class
