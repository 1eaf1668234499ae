' Exposes a remote record object to COM and .NET clients by turning each member call into a named
' remote call. Every public member looks up the remote reference with CheckRef(), passes a fixed
' remote procedure name plus a parallel array of argument names to a ClntOrbHelper routine, and
' returns whatever that routine yields. Any PCSVBException raised on the way is rethrown as a
' COMException, so COM callers get a failed HRESULT instead of a .NET exception. COM clients reach
' the members through the private IDateiAnKP forwarders at the end of the class, while the Record
' structure and its two helpers give .NET code a typed way to read and write the 25 columns in one
' call.
Imports vbnet, vborb.net

<System.Runtime.InteropServices.ComVisible(True), _
System.Runtime.InteropServices.GuidAttribute("8C47118C-CAD9-5DDB-BF9F-489ED4966709"), _
System.Runtime.InteropServices.ProgIdAttribute("PriteRia.DateiAnKP"), _
System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
System.Runtime.InteropServices.ComDefaultInterfaceAttribute(GetType(IDateiAnKP))> _
Public NotInheritable Class DateiAnKP
	Inherits IXRORIOObject
	Implements IDateiAnKP

	''' <summary>
	''' Returned by getId; it has the CORBA repository-id form "IDL:module/name:version", so it must
	''' stay in step with the remote interface definition.
	''' </summary>
	Const sTypeId As String = "IDL:IXRORIO/DateiAnKP:1.0"
	''' <summary>
	''' Kept separate from sTypeId because ClassName reports the plain class name, not the
	''' repository id.
	''' </summary>
	Const _sClassName As String = "DateiAnKP"

	''' <summary>
	''' Overrides the base class so the base can ask the proxy for its remote type id without
	''' knowing the concrete class.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property

    ''' <summary>
    ''' The optional isStruktur is not checked here; when omitted it travels to the remote side as
    ''' Nothing, and interpreting it is left to the remote procedure.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        Const cPROCEDURE_NAME As String = "Export"
        ' Declared Static, so the name list is built once per instance on first call and reused;
        ' its order must match the order of the value arguments passed to the helper.
        Static ptypes() As String = {"isStruktur"}
        Try
            ' CheckRef() runs before the remote call; an exception it raises that is not a
            ' PCSVBException is not caught here and reaches the caller unchanged.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), cPROCEDURE_NAME, ptypes, isStruktur)
        Catch ex As PCSVBException
            ' -2146828288 is 0x800A0000, so the remote error number is added to that base; for
            ' example ex.number 5 gives -2146828283, which is 0x800A0005, and ex.p_description
            ' becomes the COM error message.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
	
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' The remote procedure name is "_Import", not "Import"; every other method in this class
        ' sends its own name unchanged, so this string must not be aligned with the method name
        ' without the remote side agreeing.
        Const cPROCEDURE_NAME As String = "_Import"
        ' vDummy is listed and sent like any other argument even though it defaults to Nothing, so
        ' the remote side always receives two values.
        Static ptypes() As String = {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef(), cPROCEDURE_NAME, ptypes, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object
        Const cPROCEDURE_NAME As String = "ObjektLeseFelder"
        ' An empty name list is still passed, because the helper signature always takes one, even
        ' for calls without arguments.
        Static ptypes() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape as ObjektLeseFelder; only the remote procedure name differs, so the two are
    ''' told apart solely by that string.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Const cPROCEDURE_NAME As String = "ObjektSchreibFelder"
        Static ptypes() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

	''' <summary>
	''' Every parameter is ByRef so the helper can write the remote record's 25 column values back
	''' into the caller's variables; an omitted argument still occupies its position and receives
	''' Nothing.
	''' </summary>
	Public Sub DateiAnKommunikationsPartnerLesen( _
        Optional ByRef Nummer As Object = Nothing, _
        Optional ByRef Typ As Object = Nothing, _
        Optional ByRef DateiNummer As Object = Nothing, _
        Optional ByRef IKDAV As Object = Nothing, _
        Optional ByRef NameDV As Object = Nothing, _
        Optional ByRef NameAuftragDV As Object = Nothing, _
        Optional ByRef StatusVerarbeitung As Object = Nothing, _
        Optional ByRef Bereitstellung As Object = Nothing, _
        Optional ByRef EigentümerIK As Object = Nothing, _
        Optional ByRef AbsenderIK As Object = Nothing, _
        Optional ByRef EmpfängerIK As Object = Nothing, _
        Optional ByRef PhysikalischerEmpfängerIK As Object = Nothing, _
        Optional ByRef ÜbertragungBeginn As Object = Nothing, _
        Optional ByRef ÜbertragungEnde As Object = Nothing, _
        Optional ByRef DateiGrößeNutzdaten As Object = Nothing, _
        Optional ByRef DateiGrößeSendedaten As Object = Nothing, _
        Optional ByRef VerfahrensKennung As Object = Nothing, _
        Optional ByRef Transfernummer As Object = Nothing, _
        Optional ByRef SecurityTyp As Object = Nothing, _
        Optional ByRef Kompression As Object = Nothing, _
        Optional ByRef Verschlüsselung As Object = Nothing, _
        Optional ByRef ElektronischeUnterschrift As Object = Nothing, _
        Optional ByRef FehlerNummer As Object = Nothing, _
        Optional ByRef FehlerText As Object = Nothing, _
        Optional ByRef AnzahlVersuche As Object = Nothing) Implements IDateiAnKP.DateiAnKommunikationsPartnerLesen
		Const cPROCEDURE_NAME As String = "DateiAnKommunikationsPartnerLesen"
		' The 25 names here, the 25 arguments at the helper call, the Record structure fields and
		' the argument order in RecordLesen all follow the same order; changing one without the
		' others shifts every column by one position.
		Static ptypes() As String = {"Nummer", "Typ", "DateiNummer", "IKDAV", "NameDV", "NameAuftragDV", "StatusVerarbeitung", "Bereitstellung", "EigentümerIK", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "ÜbertragungBeginn", "ÜbertragungEnde", "DateiGrößeNutzdaten", "DateiGrößeSendedaten", "VerfahrensKennung", "Transfernummer", "SecurityTyp", "Kompression", "Verschlüsselung", "ElektronischeUnterschrift", "FehlerNummer", "FehlerText", "AnzahlVersuche"}
		Try
            ' The chosen helper takes all 25 values by reference, matching the ByRef parameters,
            ' so the values it assigns reach the caller's variables.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), cPROCEDURE_NAME, ptypes, Nummer, Typ, DateiNummer, IKDAV, NameDV, NameAuftragDV, StatusVerarbeitung, Bereitstellung, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, ÜbertragungBeginn, ÜbertragungEnde, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, SecurityTyp, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, AnzahlVersuche)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
		End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef here; the other 24 values are passed in by value, so Nummer is the only
    ''' argument whose value the remote call can hand back to the caller.
    ''' </summary>
    Public Sub DateiAnKommunikationsPartnerSchreiben( _
        Optional ByRef Nummer As Object = Nothing, _
        Optional ByVal Typ As Object = Nothing, _
        Optional ByVal DateiNummer As Object = Nothing, _
        Optional ByVal IKDAV As Object = Nothing, _
        Optional ByVal NameDV As Object = Nothing, _
        Optional ByVal NameAuftragDV As Object = Nothing, _
        Optional ByVal StatusVerarbeitung As Object = Nothing, _
        Optional ByVal Bereitstellung As Object = Nothing, _
        Optional ByVal EigentümerIK As Object = Nothing, _
        Optional ByVal AbsenderIK As Object = Nothing, _
        Optional ByVal EmpfängerIK As Object = Nothing, _
        Optional ByVal PhysikalischerEmpfängerIK As Object = Nothing, _
        Optional ByVal ÜbertragungBeginn As Object = Nothing, _
        Optional ByVal ÜbertragungEnde As Object = Nothing, _
        Optional ByVal DateiGrößeNutzdaten As Object = Nothing, _
        Optional ByVal DateiGrößeSendedaten As Object = Nothing, _
        Optional ByVal VerfahrensKennung As Object = Nothing, _
        Optional ByVal Transfernummer As Object = Nothing, _
        Optional ByVal SecurityTyp As Object = Nothing, _
        Optional ByVal Kompression As Object = Nothing, _
        Optional ByVal Verschlüsselung As Object = Nothing, _
        Optional ByVal ElektronischeUnterschrift As Object = Nothing, _
        Optional ByVal FehlerNummer As Object = Nothing, _
        Optional ByVal FehlerText As Object = Nothing, _
        Optional ByVal AnzahlVersuche As Object = Nothing) Implements IDateiAnKP.DateiAnKommunikationsPartnerSchreiben
        Const cPROCEDURE_NAME As String = "DateiAnKommunikationsPartnerSchreiben"
        ' Same 25 names in the same order as the read variant, so one Record layout serves both
        ' RecordLesen and RecordSchreiben.
        Static ptypes() As String = {"Nummer", "Typ", "DateiNummer", "IKDAV", "NameDV", "NameAuftragDV", "StatusVerarbeitung", "Bereitstellung", "EigentümerIK", "AbsenderIK", "EmpfängerIK", "PhysikalischerEmpfängerIK", "ÜbertragungBeginn", "ÜbertragungEnde", "DateiGrößeNutzdaten", "DateiGrößeSendedaten", "VerfahrensKennung", "Transfernummer", "SecurityTyp", "Kompression", "Verschlüsselung", "ElektronischeUnterschrift", "FehlerNummer", "FehlerText", "AnzahlVersuche"}
        Try
            ' The helper receives Nummer by reference and the rest by value, matching this
            ' method's parameter modes.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), cPROCEDURE_NAME, ptypes, Nummer, Typ, DateiNummer, IKDAV, NameDV, NameAuftragDV, StatusVerarbeitung, Bereitstellung, EigentümerIK, AbsenderIK, EmpfängerIK, PhysikalischerEmpfängerIK, ÜbertragungBeginn, ÜbertragungEnde, DateiGrößeNutzdaten, DateiGrößeSendedaten, VerfahrensKennung, Transfernummer, SecurityTyp, Kompression, Verschlüsselung, ElektronischeUnterschrift, FehlerNummer, FehlerText, AnzahlVersuche)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only on the client; the value is fetched remotely on every access, so two reads can
    ''' differ if the remote record changes in between.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            ' Property accessors use "get_" and "put_" prefixes on the remote name, so the getter
            ' and setter of one property reach different remote procedures.
            Const cPROCEDURE_NAME As String = "get_Nummer"
            Static ptypes() As String = {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

	''' <summary>
	''' Marked Default, so a caller can write obj("Name") instead of obj.Feld("Name"); the field
	''' name is passed through without validation.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			Const cPROCEDURE_NAME As String = "get_Feld"
			Static ptypes() As String = {"sFeldName"}
			Try
				' The field name goes over as a string argument, which is why this getter uses a
				' different helper from the argument-free getters.
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), cPROCEDURE_NAME, ptypes, sFeldName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Const cPROCEDURE_NAME As String = "put_Feld"
			' The setter sends the index first and the new value second, so the remote put_Feld
			' must expect that order.
			Static ptypes() As String = {"sFeldName", "value"}
			Try
				ClntOrbHelper.prc_vsvv(CheckRef(), cPROCEDURE_NAME, ptypes, sFeldName, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property

    ''' <summary>
    ''' Returns Object, so the remote side decides the concrete type of the identifier.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Const cPROCEDURE_NAME As String = "get_ObjektKennung"
            Static ptypes() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

	''' <summary>
	''' Unlike its neighbours this getter returns String, so it goes through a helper that yields a
	''' string rather than an Object.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Const cPROCEDURE_NAME As String = "get_ObjektEintrag"
			Static ptypes() As String = {}
			Try
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), cPROCEDURE_NAME, ptypes)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Get
	End Property

    ''' <summary>
    ''' Fetched anew on each access like the other remote getters; nothing is cached in this class.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Const cPROCEDURE_NAME As String = "get_ObjektKriterien"
            Static ptypes() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

	''' <summary>
	''' sFelder is optional and typed Object, so a caller can pass whatever field selection the
	''' remote side accepts, or omit it and send Nothing.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Const cPROCEDURE_NAME As String = "RecordSetAusgabe"
		Static ptypes() As String = {"sFelder"}
		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), cPROCEDURE_NAME, ptypes, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
		End Try
    End Function

    ''' <summary>
    ''' The session id is the only argument; the remote procedure receives it as a string.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Const cPROCEDURE_NAME As String = "OpenObject"
        Static ptypes() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), cPROCEDURE_NAME, ptypes, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments and no result; any remote failure surfaces only as the converted COMException.
    ''' </summary>
    Public Sub CloseObject()
        Const cPROCEDURE_NAME As String = "CloseObject"
        Static ptypes() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects, so a caller may skip filter, sort order or the
    ''' no-read-first flag, and each skipped one is sent as Nothing in its fixed position.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, _
                             Optional ByVal sSortedBy As Object = Nothing, _
                             Optional ByVal bNoReadFirst As Object = Nothing)
        Const cPROCEDURE_NAME As String = "OpenRecordSet"
        Static ptypes() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), cPROCEDURE_NAME, ptypes, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments; it reaches the remote "CloseRecordSet" procedure and nothing else.
    ''' </summary>
    Public Sub CloseRecordSet()
        Const cPROCEDURE_NAME As String = "CloseRecordSet"
        Static ptypes() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Integer results go through a helper that returns an integer, unlike the Object-returning
    ''' calls above.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Const cPROCEDURE_NAME As String = "ObjektLeseFelderAnzahl"
        Static ptypes() As String = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Identical to ObjektLeseFelderAnzahl apart from the remote name, so the two counts come only
    ''' from the remote side.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Const cPROCEDURE_NAME As String = "ObjektSchreibFelderAnzahl"
        Static ptypes() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' An indexed property whose getter and setter both take sFelder, so reading and writing a
    ''' record set address the same field selection.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            Const cPROCEDURE_NAME As String = "get_RecordSet"
            Static ptypes() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), cPROCEDURE_NAME, ptypes, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Const cPROCEDURE_NAME As String = "put_RecordSet"
            Static ptypes() As String = {"sFelder", "value"}
            Try
                ' The setter sends sFelder followed by the new value, using the same two-argument
                ' helper as Import.
                ClntOrbHelper.prc_vvvv(CheckRef(), cPROCEDURE_NAME, ptypes, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe with the optional sFelder, but reaches the remote
    ''' "Objekt" procedure.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Const cPROCEDURE_NAME As String = "Objekt"
        Static ptypes() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), cPROCEDURE_NAME, ptypes, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only list fetched from the remote side on each access.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Const cPROCEDURE_NAME As String = "get_Liste"
            Static ptypes() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the helper may write a value back into the caller's string; Where travels
    ''' by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Const cPROCEDURE_NAME As String = "FeldLesen"
        Static ptypes() As String = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), cPROCEDURE_NAME, ptypes, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen use the same helper and argument names; only the remote
    ''' procedure name selects which operation runs.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const cPROCEDURE_NAME As String = "FelderLesen"
        Static ptypes() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), cPROCEDURE_NAME, ptypes, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const cPROCEDURE_NAME As String = "RecordSetLesen"
        Static ptypes() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), cPROCEDURE_NAME, ptypes, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Position is read and written remotely; the setter sends the integer as its single argument.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Const cPROCEDURE_NAME As String = "get_AbsolutePosition"
            Static ptypes() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Const cPROCEDURE_NAME As String = "put_AbsolutePosition"
            Static ptypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), cPROCEDURE_NAME, ptypes, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean result from the remote side, read through a helper that returns a Boolean.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Const cPROCEDURE_NAME As String = "get_EOF"
            Static ptypes() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Row count comes from the remote side on each access; this class keeps no count of its own.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Const cPROCEDURE_NAME As String = "get_RowCount"
            Static ptypes() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A function, not a property, because each call is a separate remote invocation of
    ''' "NummerZiehen".
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Const cPROCEDURE_NAME As String = "NummerZiehen"
        Static ptypes() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, Update and the other argument-free record operations all send only their own name with
    ''' an empty name list.
    ''' </summary>
    Public Sub Edit()
        Const cPROCEDURE_NAME As String = "Edit"
        Static ptypes() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional; when omitted the remote AddNew receives Nothing for it.
    ''' </summary>
    Public Sub AddNew(Optional ByVal Nummer As Object = Nothing)
        Const cPROCEDURE_NAME As String = "AddNew"
        Static ptypes() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Update()
        Const cPROCEDURE_NAME As String = "Update"
        Static ptypes() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), cPROCEDURE_NAME, ptypes)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Delete has the same optional Nummer shape as AddNew and reaches the remote "Delete"
    ''' procedure.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Const cPROCEDURE_NAME As String = "Delete"
        Static ptypes() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is an Integer and sent as such, while the optional KennungLesen is sent as Nothing
    ''' when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Const cPROCEDURE_NAME As String = "Move"
        Static ptypes() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), cPROCEDURE_NAME, ptypes, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
    ''' KennungLesen and a remote name equal to the method name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Const cPROCEDURE_NAME As String = "MoveFirst"
        Static ptypes() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Const cPROCEDURE_NAME As String = "MoveLast"
        Static ptypes() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Const cPROCEDURE_NAME As String = "MoveNext"
        Static ptypes() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Const cPROCEDURE_NAME As String = "MovePrevious"
        Static ptypes() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), cPROCEDURE_NAME, ptypes, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Move, nZeilen here is required and is the only argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Const cPROCEDURE_NAME As String = "Requery"
        Static ptypes() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), cPROCEDURE_NAME, ptypes, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overridden only to delegate to the base implementation, so the IDateiAnKP forwarder has a
    ''' member of this class to call.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef() = Value
        End Set
    End Property

    ''' <summary>
    ''' Same delegation as StringRef; the stored value lives in the base class.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy() = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM; its 25 fields follow the parameter order of the read and write methods so
    ''' they can be passed positionally.
    ''' </summary>
    <System.Serializable(), System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public Nummer As Object
        Public Typ As Object
        Public DateiNummer As Object
        Public IKDAV As Object
        Public NameDV As Object
        Public NameAuftragDV As Object
        Public StatusVerarbeitung As Object
        Public Bereitstellung As Object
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
        Public SecurityTyp As Object
        Public Kompression As Object
        Public Verschlüsselung As Object
        Public ElektronischeUnterschrift As Object
        Public FehlerNummer As Object
        Public FehlerText As Object
        Public AnzahlVersuche As Object
    End Structure

    ''' <summary>
    ''' Hidden from COM because it returns a .NET structure; COM callers use
    ''' DateiAnKommunikationsPartnerLesen directly.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As Record

        ' A fresh Record starts with every field Nothing, so any column the remote side does not
        ' fill stays Nothing in the result.
        Dim r As New Record

        ' Each field of the local r is passed ByRef, so the remote values land directly in r; this
        ' only works because r is a local variable and not a copy returned from a call.
        DateiAnKommunikationsPartnerLesen(r.Nummer, r.Typ, r.DateiNummer, r.IKDAV, r.NameDV, r.NameAuftragDV, r.StatusVerarbeitung, r.Bereitstellung, r.EigentümerIK, r.AbsenderIK, r.EmpfängerIK, r.PhysikalischerEmpfängerIK, r.ÜbertragungBeginn, r.ÜbertragungEnde, r.DateiGrößeNutzdaten, r.DateiGrößeSendedaten, r.VerfahrensKennung, r.Transfernummer, r.SecurityTyp, r.Kompression, r.Verschlüsselung, r.ElektronischeUnterschrift, r.FehlerNummer, r.FehlerText, r.AnzahlVersuche)

        Return r

    End Function

    ''' <summary>
    ''' Hidden from COM for the same reason as RecordLesen.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)

        ' r arrives ByVal, so a Nummer written back by the remote call changes only this copy and
        ' is not visible in the caller's Record.
        DateiAnKommunikationsPartnerSchreiben(r.Nummer, r.Typ, r.DateiNummer, r.IKDAV, r.NameDV, r.NameAuftragDV, r.StatusVerarbeitung, r.Bereitstellung, r.EigentümerIK, r.AbsenderIK, r.EmpfängerIK, r.PhysikalischerEmpfängerIK, r.ÜbertragungBeginn, r.ÜbertragungEnde, r.DateiGrößeNutzdaten, r.DateiGrößeSendedaten, r.VerfahrensKennung, r.Transfernummer, r.SecurityTyp, r.Kompression, r.Verschlüsselung, r.ElektronischeUnterschrift, r.FehlerNummer, r.FehlerText, r.AnzahlVersuche)

    End Sub

    ''' <summary>
    ''' Explicit implementation for IDateiAnKP; COM clients call through these private members, and
    ''' each one simply calls the public member with the same arguments.
    ''' </summary>
    Private Function IDateiAnKP_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiAnKP.Export
        Return Export(isStruktur)
    End Function

    ''' <summary>
    ''' Forwards to Import, which sends the remote name "_Import".
    ''' </summary>
    Private Sub IDateiAnKP_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IDateiAnKP.Import
        Import(vVorgabe, vDummy)
    End Sub

    Private Function IDateiAnKP_ObjektLeseFelder() As Object Implements IDateiAnKP.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IDateiAnKP_ObjektSchreibFelder() As Object Implements IDateiAnKP.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    ''' <summary>
    ''' Interface getters for Nummer, ObjektKennung, ObjektEintrag, ObjektKriterien and Liste each
    ''' reuse the public property, so each access is still a remote call.
    ''' </summary>
    Private ReadOnly Property IDateiAnKP_Nummer() As Integer Implements IDateiAnKP.Nummer
        Get
            Return Nummer
        End Get
    End Property

    ''' <summary>
    ''' Both accessors pass sFeldName through, so the interface indexer and the Default property
    ''' reach the same remote get_Feld and put_Feld.
    ''' </summary>
    Private Property IDateiAnKP_Feld(ByVal sFeldName As String) As Object Implements IDateiAnKP.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IDateiAnKP_ObjektKennung() As Object Implements IDateiAnKP.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IDateiAnKP_ObjektEintrag() As String Implements IDateiAnKP.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IDateiAnKP_ObjektKriterien() As Object Implements IDateiAnKP.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IDateiAnKP_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiAnKP.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IDateiAnKP_OpenObject(ByVal sSessionId As String) Implements IDateiAnKP.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IDateiAnKP_CloseObject() Implements IDateiAnKP.CloseObject
        CloseObject()
    End Sub

    ''' <summary>
    ''' All three optional values are forwarded even when omitted, keeping their positions for the
    ''' remote call.
    ''' </summary>
    Private Sub IDateiAnKP_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiAnKP.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IDateiAnKP_CloseRecordSet() Implements IDateiAnKP.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Function IDateiAnKP_ObjektLeseFelderAnzahl() As Integer Implements IDateiAnKP.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function IDateiAnKP_ObjektSchreibFelderAnzahl() As Integer Implements IDateiAnKP.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' Forwards both directions with the same sFelder index.
    ''' </summary>
    Private Property IDateiAnKP_RecordSet(ByVal sFelder As Object) As Object Implements IDateiAnKP.RecordSet
        Get
            Return RecordSet(sFelder)
        End Get
        Set(ByVal value As Object)
            RecordSet(sFelder) = value
        End Set
    End Property

    Private Function IDateiAnKP_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiAnKP.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IDateiAnKP_Liste() As Object Implements IDateiAnKP.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef here too, so a value written back by the remote call reaches the interface
    ''' caller.
    ''' </summary>
    Private Function IDateiAnKP_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiAnKP.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IDateiAnKP_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiAnKP.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IDateiAnKP_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiAnKP.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' Getter and setter forward to the public property, which makes one remote call each.
    ''' </summary>
    Private Property IDateiAnKP_AbsolutePosition() As Integer Implements IDateiAnKP.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            AbsolutePosition() = value
        End Set
    End Property

    Private ReadOnly Property IDateiAnKP_EOF() As Boolean Implements IDateiAnKP.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IDateiAnKP_RowCount() As Integer Implements IDateiAnKP.RowCount
        Get
            Return RowCount
        End Get
    End Property

    ''' <summary>
    ''' Each interface call draws a new remote number via the public NummerZiehen.
    ''' </summary>
    Private Function IDateiAnKP_NummerZiehen() As Integer Implements IDateiAnKP.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IDateiAnKP_Edit() Implements IDateiAnKP.Edit
        Edit()
    End Sub

    Private Sub IDateiAnKP_AddNew(Optional ByVal Nummer As Object = Nothing) Implements IDateiAnKP.AddNew
        AddNew(Nummer)
    End Sub

    Private Sub IDateiAnKP_Update() Implements IDateiAnKP.Update
        Update()
    End Sub

    Private Sub IDateiAnKP_Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiAnKP.Delete
        Delete(Nummer)
    End Sub

    Private Sub IDateiAnKP_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnKP.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IDateiAnKP_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnKP.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IDateiAnKP_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnKP.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IDateiAnKP_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnKP.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IDateiAnKP_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnKP.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IDateiAnKP_Requery(ByVal nZeilen As Integer) Implements IDateiAnKP.Requery
        Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Forwards to the overridden StringRef, which in turn uses the base class storage.
    ''' </summary>
    Private Property IDateiAnKP_StringRef() As String Implements IDateiAnKP.StringRef
        Get
            Return StringRef
        End Get
        Set(ByVal value As String)
            StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the overridden NoDestroy, so the value is held by the base class.
    ''' </summary>
    Private Property IDateiAnKP_NoDestroy() As Boolean Implements IDateiAnKP.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal value As Boolean)
            NoDestroy = value
        End Set
    End Property
End Class
