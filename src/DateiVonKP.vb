' Exposes a remote object to COM clients as a thin proxy, with no record data held in this class.
' Most public members fill a static array with the names of their arguments. Each then passes that
' array, the argument values and a remote operation name to a ClntOrbHelper routine, together with
' the reference returned by CheckRef, and returns what the routine returns. Any PCSVBException
' from that call is rethrown as a COMException, so COM callers receive a failing HRESULT instead
' of a .NET exception type they cannot see. RecordLesen and RecordSchreiben wrap the 25-field read
' and write calls in the Record structure for .NET callers.
Imports System.Runtime.InteropServices
Imports vbbox

''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach these
''' members only through IDateiVonKP, the default interface. The fixed Guid and the ProgId let
''' late-bound clients create the class by name, for example with
''' CreateObject("PriteRia.DateiVonKP"). Changing either value breaks clients that are already
''' registered against them.
''' </summary>
<ComVisible(True)>
<Guid("98830D69-686C-53ED-B0D0-2EBDA6BE9CBC")>
<ClassInterface(ClassInterfaceType.None)>
<ProgId("PriteRia.DateiVonKP")>
<ComDefaultInterface(GetType(IDateiVonKP))>
Public NotInheritable Class DateiVonKP
    Inherits PCSObject
    Implements IDateiVonKP

    ''' <summary>
    ''' The type id has the CORBA repository-id form "IDL:module/name:version". getId returns it so
    ''' that the base class can identify which remote interface this proxy stands for.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/DateiVonKP:1.0"
    Const _sClassName As String = "DateiVonKP"
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Gives PCSObject the name of this concrete class through an override, so base-class code can
    ''' use it without knowing the subclass.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Omitting isStruktur passes Nothing, which is still sent to the remote side as an argument.
    ''' The proxy itself applies no default value.
    ''' </summary>
    Public Function Export(Optional isStruktur = Nothing) As Object Implements IDateiVonKP.Export
        ' A Static local is created once per instance and kept between calls, so the names are
        ' rewritten into the same array each time rather than allocated again. Each name sits at
        ' the index of the argument it describes, and later arguments follow in the same order.
        Static aReq(0) As String
        aReq(0) = "isStruktur"

        Try
            ' CheckRef is evaluated before the helper runs, so whatever it does about a missing
            ' remote reference happens before any argument is sent. The result is Object because
            ' Export is declared without a narrower type.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", aReq, isStruktur)
        Catch e As PCSVBException
            ' The COM error code is the fixed base plus the remote error number. For example,
            ' e.number 91 gives -2146828288 + 91 = -2146828197. Every member in this class uses
            ' the same mapping, so callers can recover e.number by subtracting the base.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Import is bracketed because it is a Visual Basic keyword. Both parameters are untyped and
    ''' therefore Object.
    ''' </summary>
    Public Sub [Import](vVorgabe, Optional vDummy = Nothing) Implements IDateiVonKP.Import
        Static aReq(1) As String
        aReq(0) = "vVorgabe"
        aReq(1) = "vDummy"

        Try
            ' The remote operation is named "_Import", not "Import" as in the other members.
            ' vDummy is still sent, as Nothing when the caller omits it.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", aReq, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IDateiVonKP.ObjektLeseFelder
        ' Declaring a bound of -1 makes an array with zero elements, so the helper receives an
        ' empty name list for a call that takes no arguments.
        Static aReq(-1) As String

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IDateiVonKP.ObjektSchreibFelder
        Static aReq(-1) As String

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Every parameter is ByRef, so any value the helper assigns to one is visible to the caller
    ''' afterwards. RecordLesen depends on this to collect the results. Parameters the caller omits
    ''' start as Nothing.
    ''' </summary>
    Public Sub DateiVonKommunikationsPartnerLesen(Optional ByRef Nummer = Nothing, Optional ByRef Typ = Nothing, Optional ByRef DateiNummer = Nothing, Optional ByRef IKDAV = Nothing, Optional ByRef NameDV = Nothing, Optional ByRef NameAuftragDV = Nothing, Optional ByRef StatusVerarbeitung = Nothing, Optional ByRef Bereitstellung = Nothing, Optional ByRef Verarbeitet = Nothing, Optional ByRef EigentümerIK = Nothing, Optional ByRef AbsenderIK = Nothing, Optional ByRef EmpfängerIK = Nothing, Optional ByRef PhysikalischerEmpfängerIK = Nothing, Optional ByRef ÜbertragungBeginn = Nothing, Optional ByRef ÜbertragungEnde = Nothing, Optional ByRef DateiGrößeNutzdaten = Nothing, Optional ByRef DateiGrößeSendedaten = Nothing, Optional ByRef VerfahrensKennung = Nothing, Optional ByRef Transfernummer = Nothing, Optional ByRef Kompression = Nothing, Optional ByRef Verschlüsselung = Nothing, Optional ByRef ElektronischeUnterschrift = Nothing, Optional ByRef FehlerNummer = Nothing, Optional ByRef FehlerText = Nothing, Optional ByRef SicherungsVerzeichnis = Nothing)
        ' This array holds 25 names for indices 0 through 24. Their order must match both the
        ' argument order in the call below and the Record field order used by RecordLesen. Adding
        ' or removing a field means changing all three in step.
        Static aReq(24) As String
        aReq(0) = "Nummer"
        aReq(1) = "Typ"
        aReq(2) = "DateiNummer"
        aReq(3) = "IKDAV"
        aReq(4) = "NameDV"
        aReq(5) = "NameAuftragDV"
        aReq(6) = "StatusVerarbeitung"
        aReq(7) = "Bereitstellung"
        aReq(8) = "Verarbeitet"
        aReq(9) = "EigentümerIK"
        aReq(10) = "AbsenderIK"
        aReq(11) = "EmpfängerIK"
        aReq(12) = "PhysikalischerEmpfängerIK"
        aReq(13) = "ÜbertragungBeginn"
        aReq(14) = "ÜbertragungEnde"
        aReq(15) = "DateiGrößeNutzdaten"
        aReq(16) = "DateiGrößeSendedaten"
        aReq(17) = "VerfahrensKennung"
        aReq(18) = "Transfernummer"
        aReq(19) = "Kompression"
        aReq(20) = "Verschlüsselung"
        aReq(21) = "ElektronischeUnterschrift"
        aReq(22) = "FehlerNummer"
        aReq(23) = "FehlerText"
        aReq(24) = "SicherungsVerzeichnis"

        Try
            ' All 25 values go to the helper in the same order as the names in aReq.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "DateiVonKommunikationsPartnerLesen", aReq, Nummer, Typ, DateiNummer, IKDAV, NameDV, NameAuftragDV, StatusVerarbeitung, Bereitstellung, Verarbeitet, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, ÜbertragungBeginn, ÜbertragungEnde, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, SicherungsVerzeichnis)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef here; the other 24 are ByVal, so changes made to them during the call
    ''' cannot reach the caller. The names are listed in the same order as in
    ''' DateiVonKommunikationsPartnerLesen, so a Record can be read with one method and written back
    ''' with the other.
    ''' </summary>
    Public Sub DateiVonKommunikationsPartnerSchreiben(Optional ByRef Nummer = Nothing, Optional Typ = Nothing, Optional DateiNummer = Nothing, Optional IKDAV = Nothing, Optional NameDV = Nothing, Optional NameAuftragDV = Nothing, Optional StatusVerarbeitung = Nothing, Optional Bereitstellung = Nothing, Optional Verarbeitet = Nothing, Optional EigentümerIK = Nothing, Optional AbsenderIK = Nothing, Optional EmpfängerIK = Nothing, Optional PhysikalischerEmpfängerIK = Nothing, Optional ÜbertragungBeginn = Nothing, Optional ÜbertragungEnde = Nothing, Optional DateiGrößeNutzdaten = Nothing, Optional DateiGrößeSendedaten = Nothing, Optional VerfahrensKennung = Nothing, Optional Transfernummer = Nothing, Optional Kompression = Nothing, Optional Verschlüsselung = Nothing, Optional ElektronischeUnterschrift = Nothing, Optional FehlerNummer = Nothing, Optional FehlerText = Nothing, Optional SicherungsVerzeichnis = Nothing)
        Static aReq(24) As String
        aReq(0) = "Nummer"
        aReq(1) = "Typ"
        aReq(2) = "DateiNummer"
        aReq(3) = "IKDAV"
        aReq(4) = "NameDV"
        aReq(5) = "NameAuftragDV"
        aReq(6) = "StatusVerarbeitung"
        aReq(7) = "Bereitstellung"
        aReq(8) = "Verarbeitet"
        aReq(9) = "EigentümerIK"
        aReq(10) = "AbsenderIK"
        aReq(11) = "EmpfängerIK"
        aReq(12) = "PhysikalischerEmpfängerIK"
        aReq(13) = "ÜbertragungBeginn"
        aReq(14) = "ÜbertragungEnde"
        aReq(15) = "DateiGrößeNutzdaten"
        aReq(16) = "DateiGrößeSendedaten"
        aReq(17) = "VerfahrensKennung"
        aReq(18) = "Transfernummer"
        aReq(19) = "Kompression"
        aReq(20) = "Verschlüsselung"
        aReq(21) = "ElektronischeUnterschrift"
        aReq(22) = "FehlerNummer"
        aReq(23) = "FehlerText"
        aReq(24) = "SicherungsVerzeichnis"

        Try
            ' The argument order mirrors aReq. A value the helper writes back into Nummer reaches
            ' the caller's variable.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "DateiVonKommunikationsPartnerSchreiben", aReq, Nummer, Typ, DateiNummer, IKDAV, NameDV, NameAuftragDV, StatusVerarbeitung, Bereitstellung, Verarbeitet, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, ÜbertragungBeginn, ÜbertragungEnde, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, SicherungsVerzeichnis)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only property that maps to the remote getter "get_Nummer". The helper result is
    ''' returned as an Integer.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IDateiVonKP.Nummer
        Get
            Static aReq(-1) As String

            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Because Feld is the default property, a caller can write obj("Name") for reads and
    ''' obj("Name") = x for writes. sFeldName selects the field on the remote side for both
    ''' directions.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiVonKP.Feld
        Get
            Static aReq(0) As String
            aReq(0) = "sFeldName"

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", aReq, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' A property setter sends its new value under the name "value", after the index
            ' parameter sFeldName. "put_" marks the remote setter, and "get_" marks the matching
            ' getter.
            Static aReq(1) As String
            aReq(0) = "sFeldName"
            aReq(1) = "value"

            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", aReq, sFeldName, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object Implements IDateiVonKP.ObjektKennung
        Get
            Static aReq(-1) As String

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike the neighbouring getters, which return Object, this getter returns its result as a
    ''' String.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IDateiVonKP.ObjektEintrag
        Get
            Static aReq(-1) As String

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IDateiVonKP.ObjektKriterien
        Get
            Static aReq(-1) As String

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional, so omitting it sends Nothing. How that is interpreted is decided on the
    ''' remote side.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder = Nothing) As Object Implements IDateiVonKP.RecordSetAusgabe
        Static aReq(0) As String
        aReq(0) = "sFelder"

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", aReq, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Takes the session id as a typed String, and sends it to the remote "OpenObject" operation
    ''' unchanged.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiVonKP.OpenObject
        Static aReq(0) As String
        aReq(0) = "sSessionId"

        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", aReq, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub CloseObject() Implements IDateiVonKP.CloseObject
        Static aReq(-1) As String

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are untyped ByVal Objects that default to Nothing. An omitted filter,
    ''' sort order or read flag therefore still travels as an explicit Nothing value.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements IDateiVonKP.OpenRecordSet
        Static aReq(2) As String
        aReq(0) = "sWhere"
        aReq(1) = "sSortedBy"
        aReq(2) = "bNoReadFirst"

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", aReq, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IDateiVonKP.CloseRecordSet
        Static aReq(-1) As String

        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' A parameterised property: sFelder is the index used by both accessors. The setter sends
    ''' sFelder and then the new value; the getter sends only sFelder.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object Implements IDateiVonKP.RecordSet
        Set(ByVal Value As Object)
            Static aReq(1) As String
            aReq(0) = "sFelder"
            aReq(1) = "value"

            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", aReq, sFelder, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
        Get
            Static aReq(0) As String
            aReq(0) = "sFelder"

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", aReq, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    Public Function Objekt(Optional sFelder = Nothing) As Object Implements IDateiVonKP.Objekt
        Static aReq(0) As String
        aReq(0) = "sFelder"

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", aReq, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements IDateiVonKP.Liste
        Get
            Static aReq(-1) As String

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the helper can replace the caller's string, while Where is sent by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiVonKP.FeldLesen
        Static aReq(1) As String
        aReq(0) = "Feld"
        aReq(1) = "Where"

        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", aReq, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is untyped, so a single name, an array or any other value is passed through as given.
    ''' FelderLesen and RecordSetLesen differ only in the remote operation they name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiVonKP.FelderLesen
        Static aReq(1) As String
        aReq(0) = "Felder"
        aReq(1) = "Where"

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", aReq, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiVonKP.RecordSetLesen
        Static aReq(1) As String
        aReq(0) = "Felder"
        aReq(1) = "Where"

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", aReq, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The setter sends the position as an Integer under the name "value". The getter reads the
    ''' remote value back as an Integer, without keeping any copy in this class.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IDateiVonKP.AbsolutePosition
        Set(ByVal Value As Integer)
            Static aReq(0) As String
            aReq(0) = "value"

            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", aReq, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
        Get
            Static aReq(-1) As String

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each read of EOF makes a remote call, so a loop such as Do Until EOF / MoveNext makes two
    ''' remote calls per row.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IDateiVonKP.EOF
        Get
            Static aReq(-1) As String

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Like EOF, each read of RowCount asks the remote side again, and the value is not cached in
    ''' this class.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IDateiVonKP.RowCount
        Get
            Static aReq(-1) As String

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", aReq)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A function, not a property, because every call triggers the remote "NummerZiehen" operation.
    ''' The Integer result is returned directly.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IDateiVonKP.NummerZiehen
        Static aReq(-1) As String

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Public Sub Edit() Implements IDateiVonKP.Edit
        Static aReq(-1) As String

        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional; when omitted, Nothing is sent and the remote side decides what that
    ''' means.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer = Nothing) Implements IDateiVonKP.AddNew
        Static aReq(0) As String
        aReq(0) = "nNummer"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", aReq, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub Update() Implements IDateiVonKP.Update
        Static aReq(-1) As String

        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", aReq)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer here is an untyped ByVal parameter that only names the record to remove. It is
    ''' separate from the read-only Nummer property of this class.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer = Nothing) Implements IDateiVonKP.Delete
        Static aReq(0) As String
        aReq(0) = "Nummer"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "Delete", aReq, Nummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The row count is sent as a typed Integer. KennungLesen is optional and is passed through as
    ''' Nothing when omitted, as in MoveFirst, MoveLast, MoveNext and MovePrevious.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiVonKP.Move
        Static aReq(1) As String
        aReq(0) = "nZeilen"
        aReq(1) = "KennungLesen"

        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", aReq, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements IDateiVonKP.MoveFirst
        Static aReq(0) As String
        aReq(0) = "KennungLesen"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", aReq, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements IDateiVonKP.MoveLast
        Static aReq(0) As String
        aReq(0) = "KennungLesen"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", aReq, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements IDateiVonKP.MoveNext
        Static aReq(0) As String
        aReq(0) = "KennungLesen"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", aReq, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements IDateiVonKP.MovePrevious
        Static aReq(0) As String
        aReq(0) = "KennungLesen"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", aReq, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is the only argument, sent as an Integer under that name.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiVonKP.Requery
        Static aReq(0) As String
        aReq(0) = "nZeilen"

        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", aReq, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

#Region " added to use functions and not now in vbbox.dll as check on schnittstelle.pl is not implemented in schnittstelle.pl."

    ''' <summary>
    ''' This override only forwards to the base class. Its purpose is the Implements clause, which
    ''' puts StringRef on IDateiVonKP so COM clients, who see only that interface, can reach it.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IDateiVonKP.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef() = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the base class in the same way, to expose NoDestroy through IDateiVonKP.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IDateiVonKP.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy() = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM because the Record structure it returns is itself not COM-visible. It is
    ''' meant for .NET callers only.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Twenty-five Object slots, all starting as Nothing, for indices 0 through 24. Array
        ' elements passed to a ByRef parameter are passed by reference, so the call below fills
        ' these slots directly.
        Dim aReq(24) As Object

        ' Index n of aReq receives the value of the nth ByRef parameter, so index 0 is Nummer and
        ' index 24 is SicherungsVerzeichnis.
        DateiVonKommunikationsPartnerLesen(aReq(0), aReq(1), aReq(2), aReq(3), aReq(4), aReq(5), aReq(6), aReq(7), aReq(8), aReq(9), aReq(10), aReq(11), aReq(12), aReq(13), aReq(14), aReq(15), aReq(16), aReq(17), aReq(18), aReq(19), aReq(20), aReq(21), aReq(22), aReq(23), aReq(24))
        ' The function's return variable starts as a default Record, and each field is copied from
        ' the slot at the same position as in the call above.
        RecordLesen.Nummer = aReq(0)
        RecordLesen.Typ = aReq(1)
        RecordLesen.DateiNummer = aReq(2)
        RecordLesen.IKDAV = aReq(3)
        RecordLesen.NameDV = aReq(4)
        RecordLesen.NameAuftragDV = aReq(5)
        RecordLesen.StatusVerarbeitung = aReq(6)
        RecordLesen.Bereitstellung = aReq(7)
        RecordLesen.Verarbeitet = aReq(8)
        RecordLesen.EigentümerIK = aReq(9)
        RecordLesen.AbsenderIK = aReq(10)
        RecordLesen.EmpfängerIK = aReq(11)
        RecordLesen.PhysikalischerEmpfängerIK = aReq(12)
        RecordLesen.ÜbertragungBeginn = aReq(13)
        RecordLesen.ÜbertragungEnde = aReq(14)
        RecordLesen.DateiGrößeNutzdaten = aReq(15)
        RecordLesen.DateiGrößeSendedaten = aReq(16)
        RecordLesen.VerfahrensKennung = aReq(17)
        RecordLesen.Transfernummer = aReq(18)
        RecordLesen.Kompression = aReq(19)
        RecordLesen.Verschlüsselung = aReq(20)
        RecordLesen.ElektronischeUnterschrift = aReq(21)
        RecordLesen.FehlerNummer = aReq(22)
        RecordLesen.FehlerText = aReq(23)
        RecordLesen.SicherungsVerzeichnis = aReq(24)
    End Function

    ''' <summary>
    ''' Hidden from COM for the same reason as RecordLesen, because it takes a Record argument.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        ' r is a ByVal copy of the caller's structure. If the call below writes a new value into
        ' .Nummer, that value stays in this copy and does not reach the caller's Record.
        With r
            ' The fields are passed in the same order as the parameter list, so a Record returned
            ' by RecordLesen can be sent back unchanged.
            DateiVonKommunikationsPartnerSchreiben(.Nummer, .Typ, .DateiNummer, .IKDAV, .NameDV, .NameAuftragDV, .StatusVerarbeitung, .Bereitstellung, .Verarbeitet, .EigentümerIK, .AbsenderIK, .EmpfängerIK, .PhysikalischerEmpfängerIK, .ÜbertragungBeginn, .ÜbertragungEnde, .DateiGrößeNutzdaten, .DateiGrößeSendedaten, .VerfahrensKennung, .Transfernummer, .Kompression, .Verschlüsselung, .ElektronischeUnterschrift, .FehlerNummer, .FehlerText, .SicherungsVerzeichnis)
        End With
    End Sub

#End Region

    ''' <summary>
    ''' Serializable allows a Record to be copied through .NET serialization. Every field is Object,
    ''' so each one keeps whatever type the remote side returned, including Nothing.
    ''' </summary>
    <Serializable()>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' The fields follow the parameter order of the read and write methods. RecordLesen and
        ''' RecordSchreiben map them by name, but their order should stay aligned with aReq for
        ''' readability.
        ''' </summary>
        Public Nummer As Object
        Public Typ As Object
        Public DateiNummer As Object
        Public IKDAV As Object
        Public NameDV As Object
        Public NameAuftragDV As Object
        Public StatusVerarbeitung As Object
        Public Bereitstellung As Object
        Public Verarbeitet As Object
        Public EigentümerIK As Object
        Public AbsenderIK As Object
        Public EmpfängerIK As Object
        Public PhysikalischerEmpfängerIK As Object
        Public ÜbertragungBeginn As Object
        Public ÜbertragungEnde As Object
        Public DateiGrößeNutzdaten As Object
        Public DateiGrößeSendedaten As Object
        Public VerfahrensKennung As Object
        Public Transfernummer As Object
        Public Kompression As Object
        Public Verschlüsselung As Object
        Public ElektronischeUnterschrift As Object
        Public FehlerNummer As Object
        Public FehlerText As Object
        Public SicherungsVerzeichnis As Object
    End Structure

End Class ' DateiVonKP
