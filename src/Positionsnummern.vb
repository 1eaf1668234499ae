' Exposes a COM-visible proxy in which most members forward to a remote object. Each call hands
' ClntOrbHelper four things: Me.CheckRef, a remote operation name, a fixed array of parameter
' names and the argument values. It then returns whatever the helper yields, converted to the
' member's declared type. Property getters and setters map to remote operations prefixed "get_"
' and "put_", while methods mostly reuse their own name. Every PCSVBException from the helper is
' rethrown as a COMException, so COM callers see an Automation-style error. Record, RecordLesen
' and RecordSchreiben are hidden from COM and bundle the EntgeltCodes values into one structure
' for .NET callers.
Imports System.Runtime.InteropServices
Imports VBGeneric
Imports vb = Microsoft.VisualBasic


''' <summary>
''' COM registration uses the fixed Guid and ProgId. With ClassInterfaceType.None, COM clients get
''' no generated class interface and bind to IPositionsnummern by default. Changing the Guid or
''' ProgId therefore detaches clients that were registered against the current values.
''' </summary>
<ComVisible(True)>
<Guid("6B71ECEB-E5CD-53D0-A2FB-67458906FE70")>
<ProgId("PriteRia.Positionsnummern")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IPositionsnummern))>
Public NotInheritable Class Positionsnummern
	Inherits PCSObject
	Implements IPositionsnummern


	''' <summary>
	''' Private constant as class id
	''' </summary>
	Const sTypeId As String = "IDL:PCS/Positionsnummern:1.0"
	''' <summary>
	''' Private constant as class name
	''' </summary>
	Const _sClassName As String = "Positionsnummern"


	''' <summary>
	''' Return class id
	''' </summary>
	Public Overrides Function getId() As String
		' Returns the constant unchanged and makes no remote call, unlike nearly all the members
		' below.
		Return sTypeId
	End Function


	''' <summary>
	''' Return class name
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property


	''' <summary>
	''' Sends the optional isStruktur value as the single argument of the remote "Export" operation
	''' and returns the result as an untyped Object. When the caller omits isStruktur, Nothing is
	''' sent.
	''' </summary>
	Public Function Export(
Optional ByVal isStruktur = Nothing
) As Object Implements IPositionsnummern.Export
		' A Static local is created once per instance and reused on every call. Throughout the
		' class, each names array lists the parameter names in the same order as the values passed
		' to the helper. Adding or reordering a parameter means changing the array and the
		' argument list together.
		Static s() As String = {
			"isStruktur"
		}
		Dim v As Object

		Try
			' If the helper throws PCSVBException, the handler rethrows it as a COMException with
			' the same description and an HRESULT of -2146828288 plus ex.number. For example,
			' ex.number 5 gives -2146828283. Exceptions of any other type pass through unchanged.
			' Every remote call in the class uses this same handler.
			v = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", s, isStruktur)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

		' Assigning to the function name sets the return value. If the helper throws, control
		' leaves through the Catch block before this line, so a value is only returned after a
		' successful call.
		Export = v
	End Function


	''' <summary>
	''' The two values are forwarded as they are, and an omitted vDummy is sent as Nothing.
	''' </summary>
	Public Sub Import(
ByVal vVorgabe As Object,
Optional ByVal vDummy As Object = Nothing
) Implements IPositionsnummern.Import
		Static s() As String = {
			"vVorgabe",
			"vDummy"
		}

		Try
			' The remote operation name here is "_Import", with a leading underscore, unlike the
			' method name. The string, not the method name, selects what runs remotely.
			ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", s, vVorgabe, vDummy)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Calls the parameterless remote operation of the same name and returns its untyped result.
	''' The empty names array matches the empty argument list.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IPositionsnummern.ObjektLeseFelder
		Static s() As String = {}

		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		ObjektLeseFelder = v
	End Function


	''' <summary>
	''' Same pattern as ObjektLeseFelder, only the remote operation name differs.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IPositionsnummern.ObjektSchreibFelder
		Static s() As String = {}

		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		ObjektSchreibFelder = v
	End Function


	''' <summary>
	''' Same pattern again, asking the remote side for "ObjektIdentifikationsFelder".
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IPositionsnummern.ObjektIdentifikationsFelder
		Static s() As String = {}

		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		ObjektIdentifikationsFelder = v
	End Function


	''' <summary>
	''' Reads all eight EntgeltCodes values in one remote round trip instead of eight property
	''' reads. Every parameter is Optional ByRef and untyped, so values set during the call reach
	''' the caller's variables; RecordLesen relies on this to fill its array. The method implements
	''' no interface member.
	''' </summary>
	Public Sub EntgeltCodesLesen(
Optional ByRef nNummer = Nothing,
Optional ByRef sKennung = Nothing,
Optional ByRef lKapitel = Nothing,
Optional ByRef lGruppe = Nothing,
Optional ByRef sBezeichnung = Nothing,
Optional ByRef lAnzahl = Nothing,
Optional ByRef lBetrag = Nothing,
Optional ByRef vHinweis = Nothing
)
		' The order here must match the argument order in the call below and the erg indices 0 to
		' 7 used by RecordLesen.
		Static s() As String = {
			"nNummer",
			"sKennung",
			"lKapitel",
			"lGruppe",
			"sBezeichnung",
			"lAnzahl",
			"lBetrag",
			"vHinweis"
		}

		Try
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(Me.CheckRef, "EntgeltCodesLesen", s, nNummer, sKennung, lKapitel, lGruppe, sBezeichnung, lAnzahl, lBetrag, vHinweis)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try
	End Sub


	''' <summary>
	''' Returns the two time values and two user values through ByRef parameters in a single remote
	''' call. The alternative is reading ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert and
	''' BenutzerModifiziert separately, which costs four calls.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(
Optional ByRef sZeitHinzugefügt = Nothing,
Optional ByRef sBenutzerHinzugefügt = Nothing,
Optional ByRef sZeitModifiziert = Nothing,
Optional ByRef sBenutzerModifiziert = Nothing
)
		' Unlike the remote property names further down, these parameter names keep the "ü"
		' spelling.
		Static s() As String = {
			"sZeitHinzugefügt",
			"sBenutzerHinzugefügt",
			"sZeitModifiziert",
			"sBenutzerModifiziert"
		}

		Try
			ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", s, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try
	End Sub


	''' <summary>
	''' Writes seven values in one remote call. There is no number parameter, so a number cannot be
	''' changed this way. Parameters are ByVal, so the caller's variables are left untouched, and
	''' any argument that is omitted is sent as Nothing.
	''' </summary>
	Public Sub EntgeltCodesSchreiben(
Optional sKennung As Object = Nothing,
Optional lKapitel As Object = Nothing,
Optional lGruppe As Object = Nothing,
Optional sBezeichnung As Object = Nothing,
Optional lAnzahl As Object = Nothing,
Optional lBetrag As Object = Nothing,
Optional vHinweis As Object = Nothing
)
		' Seven names for the seven values passed below, in the same order RecordSchreiben
		' supplies them.
		Static s() As String = {
			"sKennung",
			"lKapitel",
			"lGruppe",
			"sBezeichnung",
			"lAnzahl",
			"lBetrag",
			"vHinweis"
		}

		Try
			ClntOrbHelper.prc_vvvvvvvvvvvvvv(Me.CheckRef, "EntgeltCodesSchreiben", s, sKennung, lKapitel, lGruppe, sBezeichnung, lAnzahl, lBetrag, vHinweis)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try
	End Sub


	''' <summary>
	''' Read-only, since the class offers no "put_Nummer". The value comes back from "get_Nummer"
	''' through the Integer-returning helper.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IPositionsnummern.Nummer
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				' Nothing is cached locally: every read of Nummer makes a fresh remote call.
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Nummer = v
		End Get
	End Property


	Public ReadOnly Property ZeitHinzugefügt() As String Implements IPositionsnummern.ZeitHinzugefügt
		Get
			Static s() As String = {}

			Dim v As String

			Try
				' The remote name spells the umlaut as "ue" ("get_ZeitHinzugefuegt") while the
				' property keeps "ü". The remote name must stay in the "ue" form.
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitHinzugefuegt", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			ZeitHinzugefügt = v
		End Get
	End Property


	Public ReadOnly Property BenutzerHinzugefügt() As String Implements IPositionsnummern.BenutzerHinzugefügt
		Get
			Static s() As String = {}

			Dim v As String

			Try
				' As with ZeitHinzugefügt, the remote operation name uses "ue" in place of "ü".
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerHinzugefuegt", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			BenutzerHinzugefügt = v
		End Get
	End Property


	Public ReadOnly Property ZeitModifiziert() As String Implements IPositionsnummern.ZeitModifiziert
		Get
			Static s() As String = {}

			Dim v As String

			Try
				' This name has no umlaut, so it matches the property name directly.
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitModifiziert", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			ZeitModifiziert = v
		End Get
	End Property


	Public ReadOnly Property BenutzerModifiziert() As String Implements IPositionsnummern.BenutzerModifiziert
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerModifiziert", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			BenutzerModifiziert = v
		End Get
	End Property


	''' <summary>
	''' Each get and each set is its own remote call ("get_Kennung" or "put_Kennung"). No local copy
	''' is held, so a read after a write returns whatever the remote side then reports.
	''' </summary>
	Public Property Kennung() As String Implements IPositionsnummern.Kennung
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_Kennung", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Kennung = v
		End Get
		Set(ByVal value As String)
			' In every setter, the names array holds "value", the name of the setter parameter,
			' and the value is passed after it.
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vs(Me.CheckRef, "put_Kennung", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Integer counterpart of Kennung: the getter uses fnl_ and the setter prc_vl instead of the
	''' string routines.
	''' </summary>
	Public Property Kapitel() As Integer Implements IPositionsnummern.Kapitel
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Kapitel", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Kapitel = v
		End Get
		Set(ByVal value As Integer)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_Kapitel", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Same Integer get/put pattern as Kapitel, against "get_Gruppe" and "put_Gruppe".
	''' </summary>
	Public Property Gruppe() As Integer Implements IPositionsnummern.Gruppe
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Gruppe", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Gruppe = v
		End Get
		Set(ByVal value As Integer)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_Gruppe", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' String get/put pair like Kennung, against "get_Bezeichnung" and "put_Bezeichnung".
	''' </summary>
	Public Property Bezeichnung() As String Implements IPositionsnummern.Bezeichnung
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_Bezeichnung", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Bezeichnung = v
		End Get
		Set(ByVal value As String)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vs(Me.CheckRef, "put_Bezeichnung", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Same Integer pattern as Kapitel, for "Anzahl".
	''' </summary>
	Public Property Anzahl() As Integer Implements IPositionsnummern.Anzahl
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Anzahl", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Anzahl = v
		End Get
		Set(ByVal value As Integer)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_Anzahl", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Betrag is typed Integer here, so a caller's value is converted to Integer before it is sent.
	''' </summary>
	Public Property Betrag() As Integer Implements IPositionsnummern.Betrag
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Betrag", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Betrag = v
		End Get
		Set(ByVal value As Integer)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_Betrag", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Untyped in both directions: the getter returns the remote value as Object, and the setter
	''' forwards any Object through prc_vv.
	''' </summary>
	Public Property Hinweis() As Object Implements IPositionsnummern.Hinweis
		Get
			Static s() As String = {}

			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_(Me.CheckRef, "get_Hinweis", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Hinweis = v
		End Get
		Set(ByVal value As Object)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vv(Me.CheckRef, "put_Hinweis", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Default property: callers can write obj("Name") to read a field or obj("Name") = x to write
	''' one, picking the field by name at run time. The field name travels with every get and put.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IPositionsnummern.Feld
		Get
			Static s() As String = {
				"sFeldName"
			}
			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", s, sFeldName)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Feld = v
		End Get
		Set(ByVal value As Object)
			' The setter sends sFeldName first and value second, matching this names array.
			Static s() As String = {
				"sFeldName",
				"value"
			}

			Try
				ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", s, sFeldName, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Read-only and untyped; each access makes a fresh "get_ObjektKennung" call.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements IPositionsnummern.ObjektKennung
		Get
			Static s() As String = {}

			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			ObjektKennung = v
		End Get
	End Property


	''' <summary>
	''' Read-only string from "get_ObjektEintrag".
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements IPositionsnummern.ObjektEintrag
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			ObjektEintrag = v
		End Get
	End Property


	''' <summary>
	''' Read-only and untyped, from "get_ObjektKriterien".
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object Implements IPositionsnummern.ObjektKriterien
		Get
			Static s() As String = {}

			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			ObjektKriterien = v
		End Get
	End Property


	' Vom Basisobjekt übernommene Eigenschaften


	Public Function RecordSetAusgabe(
Optional ByVal sFelder As Object = Nothing
) As Object Implements IPositionsnummern.RecordSetAusgabe
		' sFelder defaults to Nothing when omitted and is forwarded as it is to
		' "RecordSetAusgabe". The result is returned untyped.
		Static s() As String = {
			"sFelder"
		}
		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", s, sFelder)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		RecordSetAusgabe = v
	End Function


	''' <summary>
	''' Sends the session id as a string to the remote "OpenObject". CloseObject is the matching
	''' parameterless call.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IPositionsnummern.OpenObject
		Static s() As String = {
			"sSessionId"
		}

		Try
			ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", s, sSessionId)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Takes no arguments, so the names array is empty.
	''' </summary>
	Public Sub CloseObject() Implements IPositionsnummern.CloseObject
		Static s() As String = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' All three arguments are optional and untyped; any that are omitted are sent as Nothing. The
	''' method returns nothing itself.
	''' </summary>
	Public Sub OpenRecordSet(
Optional sWhere As Object = Nothing,
Optional sSortedBy As Object = Nothing,
Optional bNoReadFirst As Object = Nothing
) Implements IPositionsnummern.OpenRecordSet
		' Three names, three values: sWhere, sSortedBy, bNoReadFirst, in that order.
		Static s() As String = {
			"sWhere",
			"sSortedBy",
			"bNoReadFirst"
		}

		Try
			ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", s, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try
	End Sub


	''' <summary>
	''' Parameterless counterpart of OpenRecordSet by name.
	''' </summary>
	Public Sub CloseRecordSet() Implements IPositionsnummern.CloseRecordSet
		Static s() As String = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try
	End Sub


	''' <summary>
	''' Returns an Integer from the remote operation of the same name, without transferring the
	''' fields themselves.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer Implements IPositionsnummern.ObjektLeseFelderAnzahl
		Static s() As String = {}

		Dim v As Integer

		Try
			v = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektLeseFelderAnzahl", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		ObjektLeseFelderAnzahl = v
	End Function


	''' <summary>
	''' Integer count from "ObjektSchreibFelderAnzahl", mirroring ObjektLeseFelderAnzahl.
	''' </summary>
	Public Function ObjektSchreibFelderAnzahl() As Integer Implements IPositionsnummern.ObjektSchreibFelderAnzahl
		Static s() As String = {}

		Dim v As Integer

		Try
			v = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektSchreibFelderAnzahl", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		ObjektSchreibFelderAnzahl = v
	End Function


	''' <summary>
	''' Parameterised property: the untyped sFelder is sent on both get and put, and the setter adds
	''' value after it.
	''' </summary>
	Public Property RecordSet(ByVal sFelder) As Object Implements IPositionsnummern.RecordSet
		Get
			Static s() As String = {
				"sFelder"
			}
			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", s, sFelder)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			RecordSet = v
		End Get
		Set(ByVal value As Object)
			Static s() As String = {
				"sFelder",
				"value"
			}

			Try
				ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", s, sFelder, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Same single optional argument as RecordSetAusgabe, sent to the remote "Objekt".
	''' </summary>
	Public Function Objekt(
Optional ByVal sFelder As Object = Nothing
) As Object Implements IPositionsnummern.Objekt
		Static s() As String = {
			"sFelder"
		}
		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", s, sFelder)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		Objekt = v
	End Function


	''' <summary>
	''' Read-only and untyped, from "get_Liste".
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements IPositionsnummern.Liste
		Get
			Static s() As String = {}

			Dim v As Object

			Try
				v = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Liste = v
		End Get
	End Property


	''' <summary>
	''' Feld is ByRef, so a change made to it during the call reaches the caller's variable, while
	''' Where is passed ByVal. Both go to "FeldLesen" and the result is returned untyped.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IPositionsnummern.FeldLesen
		Static s() As String = {
			"Feld",
			"Where"
		}
		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", s, Feld, Where)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		FeldLesen = v
	End Function


	''' <summary>
	''' Felder is untyped and Where is a string. FelderLesen and RecordSetLesen share this signature
	''' and helper and differ only in the remote operation name.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IPositionsnummern.FelderLesen
		Static s() As String = {
			"Felder",
			"Where"
		}
		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", s, Felder, Where)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		FelderLesen = v
	End Function


	''' <summary>
	''' Identical to FelderLesen apart from the remote name "RecordSetLesen".
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IPositionsnummern.RecordSetLesen
		Static s() As String = {
			"Felder",
			"Where"
		}
		Dim v As Object

		Try
			v = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", s, Felder, Where)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		RecordSetLesen = v
	End Function


	''' <summary>
	''' Integer get/put pair on "get_AbsolutePosition" and "put_AbsolutePosition". Nothing is held
	''' locally.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IPositionsnummern.AbsolutePosition
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			AbsolutePosition = v
		End Get
		Set(ByVal value As Integer)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Read from the remote object on every access, so a loop that tests BOF makes one remote call
	''' per test.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean Implements IPositionsnummern.BOF
		Get
			Static s() As String = {}

			Dim v As Boolean

			Try
				v = ClntOrbHelper.fnb_(Me.CheckRef, "get_BOF", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			BOF = v
		End Get
	End Property


	''' <summary>
	''' Count and RowCount call separate remote operations ("get_Count" and "get_RowCount"), and
	''' this class does not relate the two.
	''' </summary>
	Public ReadOnly Property Count() As Integer Implements IPositionsnummern.Count
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Count", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Count = v
		End Get
	End Property


	''' <summary>
	''' Like BOF, each test of EOF is a remote call.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IPositionsnummern.EOF
		Get
			Static s() As String = {}

			Dim v As Boolean

			Try
				v = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			EOF = v
		End Get
	End Property


	''' <summary>
	''' Read-only here: no "put_LockEdits" is exposed.
	''' </summary>
	Public ReadOnly Property LockEdits() As Boolean Implements IPositionsnummern.LockEdits
		Get
			Static s() As String = {}

			Dim v As Boolean

			Try
				v = ClntOrbHelper.fnb_(Me.CheckRef, "get_LockEdits", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			LockEdits = v
		End Get
	End Property


	''' <summary>
	''' The three Name properties are read-only strings fetched by their own "get_" operations.
	''' </summary>
	Public ReadOnly Property NameEnvironment() As String Implements IPositionsnummern.NameEnvironment
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_NameEnvironment", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			NameEnvironment = v
		End Get
	End Property


	Public ReadOnly Property NameConnection() As String Implements IPositionsnummern.NameConnection
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_NameConnection", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			NameConnection = v
		End Get
	End Property


	Public ReadOnly Property NameRecordSet() As String Implements IPositionsnummern.NameRecordSet
		Get
			Static s() As String = {}

			Dim v As String

			Try
				v = ClntOrbHelper.fns_(Me.CheckRef, "get_NameRecordSet", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			NameRecordSet = v
		End Get
	End Property


	''' <summary>
	''' Single-typed get/put pair using the float helpers fnf_ and prc_vf.
	''' </summary>
	Public Property PercentPosition() As Single Implements IPositionsnummern.PercentPosition
		Get
			Static s() As String = {}

			Dim v As Single

			Try
				v = ClntOrbHelper.fnf_(Me.CheckRef, "get_PercentPosition", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			PercentPosition = v
		End Get
		Set(ByVal value As Single)
			Static s() As String = {
				"value"
			}

			Try
				ClntOrbHelper.prc_vf(Me.CheckRef, "put_PercentPosition", s, value)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Read-only Boolean from "get_Restartable".
	''' </summary>
	Public ReadOnly Property Restartable() As Boolean Implements IPositionsnummern.Restartable
		Get
			Static s() As String = {}

			Dim v As Boolean

			Try
				v = ClntOrbHelper.fnb_(Me.CheckRef, "get_Restartable", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Restartable = v
		End Get
	End Property


	''' <summary>
	''' Integer from "get_RowCount", fetched on each read.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements IPositionsnummern.RowCount
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			RowCount = v
		End Get
	End Property


	''' <summary>
	''' Returns an Integer, not a Boolean, exactly as the helper provides it.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer Implements IPositionsnummern.Updatable
		Get
			Static s() As String = {}

			Dim v As Integer

			Try
				v = ClntOrbHelper.fnl_(Me.CheckRef, "get_Updatable", s)
			Catch ex As PCSVBException
				' Simulate Automation error
				Throw New COMException(ex.p_description, -2146828288 + ex.number)

			End Try

			Updatable = v
		End Get
	End Property


	''' <summary>
	''' Returns the Integer produced by the remote "NummerZiehen". Each call is a separate remote
	''' request.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IPositionsnummern.NummerZiehen
		Static s() As String = {}

		Dim v As Integer

		Try
			v = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)

		End Try

		NummerZiehen = v
	End Function


	''' <summary>
	''' Edit, Update and Delete take no arguments and forward only their operation name.
	''' </summary>
	Public Sub Edit() Implements IPositionsnummern.Edit
		Static s() As String = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "Edit", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' nNummer is optional and untyped; when omitted, Nothing is sent to "AddNew".
	''' </summary>
	Public Sub AddNew(
Optional ByVal nNummer = Nothing
) Implements IPositionsnummern.AddNew
		Static s() As String = {
			"nNummer"
		}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", s, nNummer)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Parameterless remote "Update".
	''' </summary>
	Public Sub Update() Implements IPositionsnummern.Update
		Static s() As String = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "Update", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Parameterless remote "Delete".
	''' </summary>
	Public Sub Delete() Implements IPositionsnummern.Delete
		Static s() As String = {}

		Try
			ClntOrbHelper.prc_(Me.CheckRef, "Delete", s)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' nZeilen is sent as an Integer, followed by KennungLesen, which is Nothing when omitted.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer,
Optional ByVal KennungLesen As Object = Nothing
) Implements IPositionsnummern.Move
		Static s() As String = {
			"nZeilen",
			"KennungLesen"
		}

		Try
			ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", s, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the remote operation name.
	''' Each forwards KennungLesen alone.
	''' </summary>
	Public Sub MoveFirst(
Optional ByVal KennungLesen = Nothing
) Implements IPositionsnummern.MoveFirst
		Static s() As String = {
			"KennungLesen"
		}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", s, KennungLesen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Same as MoveFirst, against "MoveLast".
	''' </summary>
	Public Sub MoveLast(
Optional ByVal KennungLesen = Nothing
) Implements IPositionsnummern.MoveLast
		Static s() As String = {
			"KennungLesen"
		}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", s, KennungLesen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Same as MoveFirst, against "MoveNext".
	''' </summary>
	Public Sub MoveNext(
Optional ByVal KennungLesen = Nothing
) Implements IPositionsnummern.MoveNext
		Static s() As String = {
			"KennungLesen"
		}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", s, KennungLesen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Same as MoveFirst, against "MovePrevious".
	''' </summary>
	Public Sub MovePrevious(
Optional ByVal KennungLesen = Nothing
) Implements IPositionsnummern.MovePrevious
		Static s() As String = {
			"KennungLesen"
		}

		Try
			ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", s, KennungLesen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <summary>
	''' Sends nZeilen as an Integer to "Requery".
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IPositionsnummern.Requery
		Static s() As String = {
			"nZeilen"
		}

		Try
			ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", s, nZeilen)
		Catch ex As PCSVBException
			' Simulate Automation error
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
	End Sub


	''' <inheritdoc/>
	Public Overrides Property StringRef As String Implements IPositionsnummern.StringRef
		Get
			' Overridden only so the interface member binds here. Get and set go straight to the
			' base implementation and make no remote call.
			Return MyBase.StringRef
		End Get
		Set
            MyBase.StringRef = value
		End Set
	End Property

	''' <inheritdoc/>
	Public Overrides Property NoDestroy As Boolean Implements IPositionsnummern.NoDestroy
		Get
			' Same pass-through to the base as StringRef.
			Return MyBase.NoDestroy
		End Get
		Set
            MyBase.NoDestroy = value
		End Set
	End Property

	''' <summary>
	''' read current record
	''' </summary>
	''' <returns>record</returns>
	<ComVisible(False)>
	Public Function RecordLesen() As Record
		' Untyped array that receives the values read back by EntgeltCodesLesen.
		Dim erg As Object()
		' ReDim erg(7) creates eight slots, indices 0 to 7, one per ByRef parameter of
		' EntgeltCodesLesen.
		ReDim erg(7)
		' Passing array elements to ByRef parameters lets the values set during the call land
		' directly in erg. If the call throws, the COMException propagates and no Record is built.
		EntgeltCodesLesen(erg(0), erg(1), erg(2), erg(3), erg(4), erg(5), erg(6), erg(7))

		' Values are copied by index in parameter order, so erg(0) becomes nNummer and erg(7)
		' becomes vHinweis. A slot the call leaves unset stays Nothing.
		Return New Record With {
			.nNummer = erg(0),
			.sKennung = erg(1),
			.lKapitel = erg(2),
			.lGruppe = erg(3),
			.sBezeichnung = erg(4),
			.lAnzahl = erg(5),
			.lBetrag = erg(6),
			.vHinweis = erg(7)
		}

	End Function

	''' <summary>
	''' write current record
	''' </summary>
	''' <param name="r">record</param>
	<ComVisible(False)>
	Public Sub RecordSchreiben(r As Record)

		' sKennung is copied into a local Object before the call, while the other fields are
		' passed straight from r.
		Dim kennung As Object = r.sKennung

		' r.nNummer is not sent, because EntgeltCodesSchreiben has no number parameter. The
		' arguments follow its order, sKennung through vHinweis.
		EntgeltCodesSchreiben(kennung, r.lKapitel, r.lGruppe, r.sBezeichnung, r.lAnzahl, r.lBetrag, r.vHinweis)

	End Sub

	''' <summary>
	''' Value type that holds the eight EntgeltCodes values as Object, so it can take whatever
	''' EntgeltCodesLesen returns. It is marked Serializable and kept out of COM.
	''' </summary>
	<Serializable>
	<ComVisible(False)>
	Public Structure Record
		''' <summary>
		''' Filled by RecordLesen but never sent by RecordSchreiben.
		''' </summary>
		Public nNummer As Object
		Public sKennung As Object
		Public lKapitel As Object
		Public lGruppe As Object
		Public sBezeichnung As Object
		Public lAnzahl As Object
		Public lBetrag As Object
		''' <summary>
		''' Kept untyped like Hinweis, so any value the remote side returns fits.
		''' </summary>
		Public vHinweis As Object
	End Structure

End Class
