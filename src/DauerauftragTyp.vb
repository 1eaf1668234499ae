' Exposes a COM-visible client proxy whose public members each pass a fixed array of parameter
' names, an operation name string and Me.CheckRef to a ClntOrbHelper routine, along with the
' caller's arguments. No field data is kept in this class: every read, write, cursor move and
' property access is a fresh call through that helper. A PCSVBException from any of these calls is
' rethrown as a COMException whose HRESULT is -2146828288 plus the exception's Number. The private
' IDauerauftragTyp_* members implement the COM default interface by forwarding to the public
' members of the same name, so interface callers and class callers take the same path. RecordLesen
' and RecordSchreiben wrap the eleven-field read and write calls in the typed Record structure for
' .NET callers. Option Strict Off is needed because RecordLesen declares its buffer without an As
' clause.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients reach this class
''' only through IDauerauftragTyp. A public member added here stays invisible to COM until the
''' interface declares it. Late-bound clients create the object by the ProgId, and the Guid is the
''' CLSID they are registered against, so changing either one breaks existing registrations.
''' </summary>
<ProgId("PriteRia.DauerauftragTyp"), Guid("C35A0F6F-89F6-54EB-8491-0B93FDAF77EB"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IDauerauftragTyp)), ComVisible(True)> _
Public NotInheritable Class DauerauftragTyp
    Inherits PCSObject
    Implements IDauerauftragTyp

	''' <summary>
	''' Constant identifier returned unchanged by getId, so every instance reports the same string
	''' regardless of which remote object it refers to.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/DauerauftragTyp:1.0"
	''' <summary>
	''' Name handed back by the ClassName override below. It is kept separate from the type id
	''' string above, and the two are never compared here.
	''' </summary>
	Const _sClassName As String = "DauerauftragTyp"

	''' <summary>
	''' Overrides the base so the base class can ask any instance for its type id without knowing
	''' the concrete class.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property

	' Administrative Funktionen

	Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' The Static array is built once per instance and reused on later calls. Its entries name
		' the arguments that follow it in the helper call, in the same order, so a new parameter
		' needs its name added at the matching position. When isStruktur is omitted, Nothing is
		' forwarded as its value.
		Static asNamen As String() = {"isStruktur"}

		Try
			Export = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", asNamen, isStruktur)
		Catch e As PCSVBException
			' The HRESULT is the fixed base plus the helper's error number. For example, e.Number
			' 91 gives -2146828288 + 91 = -2146828197, and a Number of 0 yields the bare base. The
			' description text is carried over unchanged, and exceptions of any other type pass
			' through without translation.
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		' Two names match the two forwarded values, vVorgabe then vDummy. Both are sent even when
		' vDummy is omitted.
		Static asNamen As String() = {"vVorgabe", "vDummy"}

		Try
			' The operation string here is "_Import", unlike most other members, whose string
			' equals the method name. The helper receives exactly this text, so it must not be
			' aligned with the method name.
			ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", asNamen, vVorgabe, vDummy)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Function ObjektLeseFelder() As Object
		' An empty names array is used for every parameterless call. The helper then receives only
		' the reference and the operation name.
		Static asNamen As String() = {}

		Try
			ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	Function ObjektSchreibFelder() As Object
		Static asNamen As String() = {}

		Try
			ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	Function ObjektIdentifikationsFelder() As Object
		Static asNamen As String() = {}

		Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

    ''' <summary>
    ''' All eleven arguments are ByRef, so the values the call writes land in the caller's
    ''' variables; omitted ones are discarded. The names list and argument order match
    ''' DauerauftragTypSchreiben exactly. RecordLesen relies on this order, reading index 0 as
    ''' Nummer through index 10 as Parameter.
    ''' </summary>
    Sub DauerauftragTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef AnzeigeText As Object = Nothing, Optional ByRef StartZeitpunkt As Object = Nothing, Optional ByRef ZeitBerechnung As Object = Nothing, Optional ByRef Service As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef TestDaten As Object = Nothing, Optional ByRef Parameter As Object = Nothing)
        Static asNamen As String() = {"Nummer", "Typ", "Kennung", "Bezeichnung", "AnzeigeText", "StartZeitpunkt", "ZeitBerechnung", "Service", "GesetzesVorlage", "TestDaten", "Parameter"}

        Try
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, "DauerauftragTypLesen", asNamen, Nummer, Typ, Kennung, Bezeichnung, AnzeigeText, StartZeitpunkt, ZeitBerechnung, Service, GesetzesVorlage, TestDaten, Parameter)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
        End Try
    End Sub

    ''' <summary>
    ''' The four ByRef arguments receive the added and modified time and user values. Passing none
    ''' of them still makes the remote call but keeps nothing.
    ''' </summary>
    Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)
        Static asNamen As String() = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", asNamen, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef; the other ten are ByVal, so anything the call does to them never
    ''' reaches the caller. RecordSchreiben depends on Nummer being the one value that can come
    ''' back.
    ''' </summary>
    Sub DauerauftragTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal AnzeigeText As Object = Nothing, Optional ByVal StartZeitpunkt As Object = Nothing, Optional ByVal ZeitBerechnung As Object = Nothing, Optional ByVal Service As Object = Nothing, Optional ByVal GesetzesVorlage As Object = Nothing, Optional ByVal TestDaten As Object = Nothing, Optional ByVal Parameter As Object = Nothing)
        Static asNamen As String() = {"Nummer", "Typ", "Kennung", "Bezeichnung", "AnzeigeText", "StartZeitpunkt", "ZeitBerechnung", "Service", "GesetzesVorlage", "TestDaten", "Parameter"}

        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, "DauerauftragTypSchreiben", asNamen, Nummer, Typ, Kennung, Bezeichnung, AnzeigeText, StartZeitpunkt, ZeitBerechnung, Service, GesetzesVorlage, TestDaten, Parameter)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
        End Try
    End Sub

	''' <summary>
	''' Each Get is a separate remote call through fnl_, so reading Nummer repeatedly in a loop
	''' repeats the round trip every time.
	''' </summary>
	ReadOnly Property Nummer() As Integer
		Get
			Static asNamen As String() = {}

			Try
				Nummer = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
    End Property

    ''' <summary>
    ''' As the Default property, it lets callers write obj("Feldname") and obj("Feldname") = x. The
    ''' field name is passed as a string and is not checked here.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object
        Get
            Static asNamen As String() = {"sFeldName"}

            Try
                ' The read sends only the field name, matching the one-entry names array above.
                Feld = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", asNamen, sFeldName)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
            End Try
        End Get

        Set(ByVal Value As Object)
            ' The setter's array has a second entry, "value", for the new value. It is sent after
            ' sFeldName in the same order as the names.
            Static asNamen As String() = {"sFeldName", "value"}

            Try
                ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", asNamen, sFeldName, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
            End Try
        End Set
	End Property

	ReadOnly Property ObjektKennung() As Object
		Get
			' A new read is made on every access, so the result reflects whatever the remote side
			' holds at that moment.
			Static asNamen As String() = {}

			Try
				ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	ReadOnly Property ObjektEintrag() As String
		Get
			Static asNamen As String() = {}

			Try
				ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	ReadOnly Property ObjektKriterien() As Object
		Get
			Static asNamen As String() = {}

			Try
				ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		' sFelder is optional; when it is omitted, Nothing is forwarded as its value.
		Static asNamen As String() = {"sFelder"}

		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", asNamen, sFelder)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	''' <summary>
	''' The session id string is forwarded as given; empty strings are not rejected here.
	''' </summary>
	Sub OpenObject(ByVal sSessionId As String)
		Static asNamen As String() = {"sSessionId"}

		Try
			ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", asNamen, sSessionId)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub CloseObject()
		Static asNamen As String() = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' All three arguments are optional and are forwarded as Nothing when omitted. No default for
	''' sorting or reading is applied in this class.
	''' </summary>
	Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		Static asNamen As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}

		Try
			ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", asNamen, sWhere, sSortedBy, bNoReadFirst)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub CloseRecordSet()
		Static asNamen As String() = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' Both accessors carry sFelder. The setter sends it before the value, matching its two-entry
	''' names array "sFelder", "value", while the getter sends only sFelder.
	''' </summary>
	Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal Value As Object)
			Static asNamen As String() = {"sFelder", "value"}

			Try
				ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", asNamen, sFelder, Value)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Set

		Get
			Static asNamen As String() = {"sFelder"}

			Try
				RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", asNamen, sFelder)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
    End Property

    ''' <summary>
    ''' Same shape as RecordSetAusgabe: one optional sFelder value forwarded under the "Objekt"
    ''' operation name.
    ''' </summary>
    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static asNamen As String() = {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", asNamen, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
        End Try
    End Function

	ReadOnly Property Liste() As Object
		Get
			Static asNamen As String() = {}

			Try
				Liste = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef String, so whatever the helper writes into it replaces the caller's string
	''' after the call. Where is passed by value.
	''' </summary>
	Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		Static asNamen As String() = {"Feld", "Where"}

		Try
			FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", asNamen, Feld, Where)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	''' <summary>
	''' Felder is an untyped Object, so a single name or an array reaches the helper unchanged.
	''' </summary>
	Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static asNamen As String() = {"Felder", "Where"}

		Try
			FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", asNamen, Felder, Where)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	''' <summary>
	''' Takes the same arguments in the same order as FelderLesen; only the operation string
	''' differs.
	''' </summary>
	Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Static asNamen As String() = {"Felder", "Where"}

		Try
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", asNamen, Felder, Where)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	''' <summary>
	''' The get goes out as get_AbsolutePosition and the set as put_AbsolutePosition. Neither checks
	''' the range, so values out of range are left to the remote side.
	''' </summary>
	Property AbsolutePosition() As Integer
		Get
			Static asNamen As String() = {}

			Try
				AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get

		Set(ByVal Value As Integer)
			Static asNamen As String() = {"value"}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", asNamen, Value)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Each read of EOF is a remote call, so a While Not EOF loop costs one round trip per test as
	''' well as one per MoveNext.
	''' </summary>
	ReadOnly Property EOF() As Boolean
		Get
			Static asNamen As String() = {}

			Try
				EOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	''' <summary>
	''' The count comes from the remote side on every read and is not cached between calls.
	''' </summary>
	ReadOnly Property RowCount() As Integer
		Get
			Static asNamen As String() = {}

			Try
				RowCount = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", asNamen)
			Catch e As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Returns the helper's integer result directly; no number is stored locally.
	''' </summary>
	Function NummerZiehen() As Integer
		Static asNamen As String() = {}

		Try
			NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Function

	Sub Edit()
		Static asNamen As String() = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "Edit", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' nNummer is optional and is forwarded as Nothing when omitted.
	''' </summary>
	Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Static asNamen As String() = {"nNummer"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", asNamen, nNummer)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub Update()
		Static asNamen As String() = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "Update", asNamen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' Nummer is optional here, and unlike DauerauftragTypSchreiben it is ByVal, so nothing comes
	''' back to the caller.
	''' </summary>
	Sub Delete(Optional ByVal Nummer As Object = Nothing)
		Static asNamen As String() = {"Nummer"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "Delete", asNamen, Nummer)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' nZeilen goes out as an Integer, with negative and zero values passed through unchecked.
	''' KennungLesen is optional and is forwarded as Nothing when omitted.
	''' </summary>
	Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Static asNamen As String() = {"nZeilen", "KennungLesen"}

		Try
			ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", asNamen, nZeilen, KennungLesen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
	''' value and their own operation string.
	''' </summary>
	Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Static asNamen As String() = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", asNamen, KennungLesen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Static asNamen As String() = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", asNamen, KennungLesen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Static asNamen As String() = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", asNamen, KennungLesen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Static asNamen As String() = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", asNamen, KennungLesen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
	End Sub

	''' <summary>
	''' Only a row count is passed. Any earlier OpenRecordSet filter is not re-sent from here.
	''' </summary>
	Sub Requery(ByVal nZeilen As Integer)
		Static asNamen As String() = {"nZeilen"}

		Try
			ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", asNamen, nZeilen)
		Catch e As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.Number)
		End Try
    End Sub

    ''' <summary>
    ''' This override only forwards to the base, so behaviour is unchanged;
    ''' IDauerauftragTyp_StringRef reaches the base value through it.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards unchanged to the base in the same way as StringRef, serving
    ''' IDauerauftragTyp_NoDestroy.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM, as is the Record structure it returns, so only .NET callers can use this
    ''' typed read.
    ''' </summary>
    <ComVisible(False)> _
Public Function RecordLesen() As Record
        ' Without an As clause this is an Object array of eleven elements, indices 0 to 10, all
        ' initially Nothing.
        Dim l(10)

        ' Array elements are passed ByRef, so the values DauerauftragTypLesen writes are stored
        ' straight into l in parameter order.
        DauerauftragTypLesen(l(0), l(1), l(2), l(3), l(4), l(5), l(6), l(7), l(8), l(9), l(10))

        ' The function name acts as the return variable, starting as a default Record.
        ' Convert.ToInt32 turns Nothing into 0 and the string "42" into 42. A non-numeric string
        ' throws FormatException, which is not caught here and so is not turned into a
        ' COMException.
        RecordLesen.Nummer = Convert.ToInt32(l(0))
        ' The Object overload of Convert.ToString returns String.Empty for Nothing. An unset text
        ' field therefore comes back as "" rather than Nothing.
        RecordLesen.Typ = Convert.ToString(l(1))
        RecordLesen.Kennung = Convert.ToString(l(2))
        RecordLesen.Bezeichnung = Convert.ToString(l(3))
        RecordLesen.AnzeigeText = Convert.ToString(l(4))
        ' Nothing becomes DateTime.MinValue, so a missing start time cannot be told apart from a
        ' stored minimum date. A string that cannot be parsed as a date throws.
        RecordLesen.StartZeitpunkt = Convert.ToDateTime(l(5))
        RecordLesen.ZeitBerechnung = Convert.ToString(l(6))
        ' The same Int32 conversion as Nummer applies to Service and GesetzesVorlage. A Double
        ' such as 2.5 is rounded to even, giving 2.
        RecordLesen.Service = Convert.ToInt32(l(7))
        RecordLesen.GesetzesVorlage = Convert.ToInt32(l(8))
        ' Nothing gives False, and the strings "True" and "False" parse. Any nonzero number gives
        ' True, while other strings throw FormatException.
        RecordLesen.TestDaten = Convert.ToBoolean(l(9))
        ' Parameter is copied without conversion, so an array or object reference returned by the
        ' call survives as is.
        RecordLesen.Parameter = l(10)
    End Function
    <ComVisible(False)> _
Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r.Nummer is boxed into an Object local because the ByRef Nummer parameter is typed
        ' Object and must receive a variable that can be written back.
        Dim l As Object = r.Nummer

        ' The remaining ten fields go out ByVal, and r itself is a structure copy, so the caller's
        ' Record is never modified.
        DauerauftragTypSchreiben(l, _
                              r.Typ, _
                              r.Kennung, _
                              r.Bezeichnung, _
                              r.AnzeigeText, _
                              r.StartZeitpunkt, _
                              r.ZeitBerechnung, _
                              r.Service, _
                              r.GesetzesVorlage, _
                              r.TestDaten, _
                              r.Parameter)

        ' Returns whatever l holds after the call: r.Nummer if the call left it alone, or, for
        ' example, 17 if it wrote 17 back. A non-numeric value throws here.
        RecordSchreiben = Convert.ToInt32(l)
    End Function

    ''' <summary>
    ''' The interface members from here down only forward to the public members, so a change to a
    ''' public signature must be mirrored in the matching forwarder.
    ''' </summary>
    Private Function IDauerauftragTyp_Export(Optional isStruktur As Object = Nothing) As Object Implements IDauerauftragTyp.Export
        Return Me.Export(isStruktur)
    End Function

    Private Sub IDauerauftragTyp_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IDauerauftragTyp.Import
        Me.Import(vVorgabe, vDummy)
    End Sub

    Private Function IDauerauftragTyp_ObjektLeseFelder() As Object Implements IDauerauftragTyp.ObjektLeseFelder
        Return Me.ObjektLeseFelder()
    End Function

    Private Function IDauerauftragTyp_ObjektSchreibFelder() As Object Implements IDauerauftragTyp.ObjektSchreibFelder
        Return Me.ObjektSchreibFelder()
    End Function

    Private Function IDauerauftragTyp_ObjektIdentifikationsFelder() As Object Implements IDauerauftragTyp.ObjektIdentifikationsFelder
        Return Me.ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The ByRef parameters are forwarded as ByRef, so values written by the read reach COM
    ''' callers' variables.
    ''' </summary>
    Private Sub IDauerauftragTyp_DauerauftragTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef AnzeigeText As Object = Nothing, Optional ByRef StartZeitpunkt As Object = Nothing, Optional ByRef ZeitBerechnung As Object = Nothing, Optional ByRef Service As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef TestDaten As Object = Nothing, Optional ByRef Parameter As Object = Nothing) Implements IDauerauftragTyp.DauerauftragTypLesen
        Me.DauerauftragTypLesen(Nummer, Typ, Kennung, Bezeichnung, AnzeigeText, StartZeitpunkt, ZeitBerechnung, Service, GesetzesVorlage, TestDaten, Parameter)
    End Sub

    Private Sub IDauerauftragTyp_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IDauerauftragTyp.ModifikationsNachweisLesen
        Me.ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef in this forwarder too, matching the public method, so it alone flows
    ''' back to interface callers.
    ''' </summary>
    Private Sub IDauerauftragTyp_DauerauftragTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional Typ As Object = Nothing, Optional Kennung As Object = Nothing, Optional Bezeichnung As Object = Nothing, Optional AnzeigeText As Object = Nothing, Optional StartZeitpunkt As Object = Nothing, Optional ZeitBerechnung As Object = Nothing, Optional Service As Object = Nothing, Optional GesetzesVorlage As Object = Nothing, Optional TestDaten As Object = Nothing, Optional Parameter As Object = Nothing) Implements IDauerauftragTyp.DauerauftragTypSchreiben
        Me.DauerauftragTypSchreiben(Nummer, Typ, Kennung, Bezeichnung, AnzeigeText, StartZeitpunkt, ZeitBerechnung, Service, GesetzesVorlage, TestDaten, Parameter)
    End Sub

    Private ReadOnly Property IDauerauftragTyp_Nummer As Integer Implements IDauerauftragTyp.Nummer
        Get
            Return Me.Nummer
        End Get
    End Property

    ''' <summary>
    ''' Both accessors pass sFeldName through to the Default property on the class.
    ''' </summary>
    Private Property IDauerauftragTyp_Feld(sFeldName As String) As Object Implements IDauerauftragTyp.Feld
        Get
            Return Me.Feld(sFeldName)
        End Get
        Set(value As Object)
            Me.Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IDauerauftragTyp_ObjektKennung As Object Implements IDauerauftragTyp.ObjektKennung
        Get
            Return Me.ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IDauerauftragTyp_ObjektEintrag As String Implements IDauerauftragTyp.ObjektEintrag
        Get
            Return Me.ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IDauerauftragTyp_ObjektKriterien As Object Implements IDauerauftragTyp.ObjektKriterien
        Get
            Return Me.ObjektKriterien
        End Get
    End Property

    Private Function IDauerauftragTyp_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IDauerauftragTyp.RecordSetAusgabe
        Return Me.RecordSetAusgabe(sFelder)
    End Function

    Private Sub IDauerauftragTyp_OpenObject(sSessionId As String) Implements IDauerauftragTyp.OpenObject
        Me.OpenObject(sSessionId)
    End Sub

    Private Sub IDauerauftragTyp_CloseObject() Implements IDauerauftragTyp.CloseObject
        Me.CloseObject()
    End Sub

    Private Sub IDauerauftragTyp_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IDauerauftragTyp.OpenRecordSet
        Me.OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IDauerauftragTyp_CloseRecordSet() Implements IDauerauftragTyp.CloseRecordSet
        Me.CloseRecordSet()
    End Sub

    ''' <summary>
    ''' The setter is declared before the getter, as in the public property. Both accessors carry
    ''' sFelder through.
    ''' </summary>
    Private Property IDauerauftragTyp_RecordSet(sFelder As Object) As Object Implements IDauerauftragTyp.RecordSet
        Set(value As Object)
            Me.RecordSet(sFelder) = value
        End Set
        Get
            Return Me.RecordSet(sFelder)
        End Get
    End Property

    Private Function IDauerauftragTyp_Objekt(Optional sFelder As Object = Nothing) As Object Implements IDauerauftragTyp.Objekt
        Return Me.Objekt(sFelder)
    End Function

    Private ReadOnly Property IDauerauftragTyp_Liste As Object Implements IDauerauftragTyp.Liste
        Get
            Return Me.Liste
        End Get
    End Property

    Private Function IDauerauftragTyp_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IDauerauftragTyp.FeldLesen
        Return Me.FeldLesen(Feld, Where)
    End Function

    Private Function IDauerauftragTyp_FelderLesen(Felder As Object, Where As String) As Object Implements IDauerauftragTyp.FelderLesen
        Return Me.FelderLesen(Felder, Where)
    End Function

    Private Function IDauerauftragTyp_RecordSetLesen(Felder As Object, Where As String) As Object Implements IDauerauftragTyp.RecordSetLesen
        Return Me.RecordSetLesen(Felder, Where)
    End Function

    Private Property IDauerauftragTyp_AbsolutePosition As Integer Implements IDauerauftragTyp.AbsolutePosition
        Get
            Return Me.AbsolutePosition
        End Get
        Set(value As Integer)
            Me.AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IDauerauftragTyp_EOF As Boolean Implements IDauerauftragTyp.EOF
        Get
            Return Me.EOF
        End Get
    End Property

    Private ReadOnly Property IDauerauftragTyp_RowCount As Integer Implements IDauerauftragTyp.RowCount
        Get
            Return Me.RowCount
        End Get
    End Property

    Private Function IDauerauftragTyp_NummerZiehen() As Integer Implements IDauerauftragTyp.NummerZiehen
        Return Me.NummerZiehen()
    End Function

    Private Sub IDauerauftragTyp_Edit() Implements IDauerauftragTyp.Edit
        Me.Edit()
    End Sub

    Private Sub IDauerauftragTyp_AddNew(Optional nNummer As Object = Nothing) Implements IDauerauftragTyp.AddNew
        Me.AddNew(nNummer)
    End Sub

    Private Sub IDauerauftragTyp_Update() Implements IDauerauftragTyp.Update
        Me.Update()
    End Sub

    Private Sub IDauerauftragTyp_Delete(Optional Nummer As Object = Nothing) Implements IDauerauftragTyp.Delete
        Me.Delete(Nummer)
    End Sub

    Private Sub IDauerauftragTyp_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IDauerauftragTyp.Move
        Me.Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IDauerauftragTyp_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IDauerauftragTyp.MoveFirst
        Me.MoveFirst(KennungLesen)
    End Sub

    Private Sub IDauerauftragTyp_MoveLast(Optional KennungLesen As Object = Nothing) Implements IDauerauftragTyp.MoveLast
        Me.MoveLast(KennungLesen)
    End Sub

    Private Sub IDauerauftragTyp_MoveNext(Optional KennungLesen As Object = Nothing) Implements IDauerauftragTyp.MoveNext
        Me.MoveNext(KennungLesen)
    End Sub

    Private Sub IDauerauftragTyp_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IDauerauftragTyp.MovePrevious
        Me.MovePrevious(KennungLesen)
    End Sub

    Private Sub IDauerauftragTyp_Requery(nZeilen As Integer) Implements IDauerauftragTyp.Requery
        Me.Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Goes through the class override, which in turn reaches the base, so interface callers see
    ''' the same StringRef value as .NET callers.
    ''' </summary>
    Private Property IDauerauftragTyp_StringRef() As String Implements IDauerauftragTyp.StringRef
        Get
            Return Me.StringRef
        End Get
        Set(value As String)
            Me.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards through the class override to the base NoDestroy value, in the same way as
    ''' StringRef.
    ''' </summary>
    Private Property IDauerauftragTyp_NoDestroy() As Boolean Implements IDauerauftragTyp.NoDestroy
        Get
            Return Me.NoDestroy
        End Get
        Set(value As Boolean)
            Me.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' The fields are declared in the same order as the l indices used by RecordLesen, and in the
    ''' same order the values are passed by RecordSchreiben.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' Nummer is sent ByRef by RecordSchreiben, and the value read back becomes its return
        ''' value rather than being stored into this field.
        ''' </summary>
        Public Nummer As Integer
        Public Typ As String
        Public Kennung As String
        Public Bezeichnung As String
        Public AnzeigeText As String
        ''' <summary>
        ''' Filled with DateTime.MinValue when the read returns Nothing.
        ''' </summary>
        Public StartZeitpunkt As Date
        Public ZeitBerechnung As String
        Public Service As Integer
        Public GesetzesVorlage As Integer
        ''' <summary>
        ''' Filled with False when the read returns Nothing.
        ''' </summary>
        Public TestDaten As Boolean
        ''' <summary>
        ''' Kept as Object because RecordLesen copies the raw value without conversion.
        ''' </summary>
        Public Parameter As Object
    End Structure

End Class
