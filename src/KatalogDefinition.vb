' Presents a catalog definition to COM clients as a thin client proxy: every operation forwards
' its arguments to a ClntOrbHelper routine together with the object reference from CheckRef, a
' procedure name and the argument names, and returns what that routine hands back. No state lives
' here apart from the per-object parameter-name arrays and what the base class holds. Each remote
' failure raised as PCSVBException is rethrown as a COMException, so COM callers see an HRESULT
' rather than a .NET exception. The Record structure with RecordLesen and RecordSchreiben gives
' .NET callers a typed view over the eight untyped ByRef values of the read and write calls.
Imports System.Runtime.InteropServices

<ComVisible(True)> <Guid("1A2D52D0-DBF2-5C81-A221-4C49BC9F147A")> <ProgId("PriteRia.KatalogDefinition")> <ClassInterface(ClassInterfaceType.None)> <ComDefaultInterface(GetType(IKatalogDefinition))>
Public NotInheritable Class KatalogDefinition
	Inherits IXRORIOObject
	Implements IKatalogDefinition

#Region "Deklarationen"
	''' <summary>
	''' Type identifier handed out by getId; it is kept separate from the short class name returned
	''' by ClassName.
	''' </summary>
	Const sTypeId As String = "IDL:IXRORIO/KatalogDefinition:1.0"
	Const _sClassName As String = "KatalogDefinition"

	''' <summary>
	''' Returns the constant type identifier rather than anything fetched remotely, so it works
	''' before any remote call has been made.
	''' </summary>
	Public Overrides Function getId() As String
		Return sTypeId
	End Function

	''' <summary>
	''' Supplies the base class with the plain class name, which is distinct from the identifier
	''' returned by getId.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property

#End Region

	''' <summary>
	''' Each wrapper below follows the same pattern: a PROCNAME constant naming the remote
	''' procedure, a Static array of argument names in the same order as the values passed, and one
	''' ClntOrbHelper call whose suffix varies with the number and kind of arguments and of the
	''' result.
	''' </summary>
	Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IKatalogDefinition.Export
		Const PROCNAME As String = "Export"
		Static aParamName() As String = {"isStruktur"}
		Dim vReturnValue As Object

		Try
			' isStruktur is passed through unchanged; an omitted argument travels as Nothing, and
			' the remote side decides its meaning.
			vReturnValue = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, aParamName, isStruktur)

		Catch ex As PCSVBException
			' The HRESULT is &H800A0000 plus the error number, so ex.number 5 gives &H800A0005.
			' This keeps the number recoverable by COM callers from the low word of the HRESULT.
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Unlike every other member, the remote procedure name here is built with a leading
	''' underscore, so the call goes to "_Import" rather than "Import". The underscore must stay
	''' when the remote side is changed.
	''' </summary>
	Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IKatalogDefinition.Import
		Const PROCNAME As String = "Import"
		Static aParamName() As String = {"vVorgabe", "vDummy"}

		Try
			' The two names in aParamName match vVorgabe and vDummy position by position; if a
			' parameter is added, both the array and the helper variant must change together.
			ClntOrbHelper.prc_vvvv(CheckRef, "_" & PROCNAME, aParamName, vVorgabe, vDummy)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Function ObjektLeseFelder() As Object Implements IKatalogDefinition.ObjektLeseFelder
		Const PROCNAME As String = "ObjektLeseFelder"
		Const ANZPARAM As Integer = 0
		' With ANZPARAM = 0 the bounds are 0 To -1, which declares an empty array, so the helper
		' receives a name list of length zero. Being Static in an instance member, it is created
		' once per object and reused on later calls.
		Static aParamName(0 To ANZPARAM - 1) As String
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	Public Function ObjektSchreibFelder() As Object Implements IKatalogDefinition.ObjektSchreibFelder
		Const PROCNAME As String = "ObjektSchreibFelder"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	Public Function ObjektIdentifikationsFelder() As Object Implements IKatalogDefinition.ObjektIdentifikationsFelder
		Const PROCNAME As String = "ObjektIdentifikationsFelder"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Reads the eight catalog fields back through ByRef arguments. It carries no Implements
	''' clause, so it is not a member of IKatalogDefinition, and RecordLesen is its typed
	''' counterpart.
	''' </summary>
	Public Sub KatalogDefinitionLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef SperrKennzeichen As Object = Nothing, Optional ByRef SchlüsselFormat As Object = Nothing, Optional ByRef SchlüsselLänge As Object = Nothing, Optional ByRef UmSchlüsselFormat As Object = Nothing, Optional ByRef UmSchlüsselLänge As Object = Nothing)
		Const PROCNAME As String = "KatalogDefinitionLesen"
		Static aParamName() As String = {"Nummer", "Kennung", "Bezeichnung", "SperrKennzeichen", "SchlüsselFormat", "SchlüsselLänge", "UmSchlüsselFormat", "UmSchlüsselLänge"}

		Try
			' All eight arguments go ByRef, so values set by the helper come back in the caller's
			' variables. The order of the values must match aParamName exactly, because names and
			' values are paired by position.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef, PROCNAME, aParamName, Nummer, Kennung, Bezeichnung, SperrKennzeichen, SchlüsselFormat, SchlüsselLänge, UmSchlüsselFormat, UmSchlüsselLänge)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Returns the creation and modification times and users through four ByRef arguments, in the
	''' order given by aParamName.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IKatalogDefinition.ModifikationsNachweisLesen
		Const PROCNAME As String = "ModifikationsNachweisLesen"
		Static aParamName() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

		Try
			ClntOrbHelper.prc_rvrvrvrv(CheckRef, PROCNAME, aParamName, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Writes the catalog fields. Only Nummer is ByRef, so a value placed in it by the call returns
	''' to the caller, while the other seven travel one way. Like the read, it is not part of
	''' IKatalogDefinition.
	''' </summary>
	Public Sub KatalogDefinitionSchreiben(Optional ByRef Nummer As Object = Nothing, Optional Kennung As Object = Nothing, Optional Bezeichnung As Object = Nothing, Optional SperrKennzeichen As Object = Nothing, Optional SchlüsselFormat As Object = Nothing, Optional SchlüsselLänge As Object = Nothing, Optional UmSchlüsselFormat As Object = Nothing, Optional UmSchlüsselLänge As Object = Nothing)
		Const PROCNAME As String = "KatalogDefinitionSchreiben"
		Static aParamName() As String = {"Nummer", "Kennung", "Bezeichnung", "SperrKennzeichen", "SchlüsselFormat", "SchlüsselLänge", "UmSchlüsselFormat", "UmSchlüsselLänge"}

		Try
			' The helper variant differs from the read call in that only the first argument is by
			' reference, which matches the single ByRef parameter of this method.
			ClntOrbHelper.prc_rvvvvvvvvvvvvvvv(CheckRef, PROCNAME, aParamName, Nummer, Kennung, Bezeichnung, SperrKennzeichen, SchlüsselFormat, SchlüsselLänge, UmSchlüsselFormat, UmSchlüsselLänge)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Read-only number fetched remotely on every access; nothing is cached, so two reads can
	''' differ if the remote object changed in between.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IKatalogDefinition.Nummer
		Get
			Const PROCNAME As String = "get_Nummer"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Integer

			Try
				vReturnValue = ClntOrbHelper.fnl_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' Default property, so obj("Name") in VB reads or writes one named field remotely. Get and Set
	''' go to separate remote procedures named get_Feld and put_Feld.
	''' </summary>
	Default Public Property Feld(sFeldName As String) As Object Implements IKatalogDefinition.Feld
		Get
			Const PROCNAME As String = "get_Feld"
			Static aParamName() As String = {"sFeldName"}
			Dim vReturnValue As Object

			Try
				vReturnValue = ClntOrbHelper.fnv_vs(CheckRef, PROCNAME, aParamName, sFeldName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
		Set(value As Object)
			' The setter sends the field name followed by the new value, matching the order of the
			' two names in aParamName.
			Const PROCNAME As String = "put_Feld"
			Static aParamName() As String = {"sFeldName", "value"}

			Try
				ClntOrbHelper.prc_vsvv(CheckRef, PROCNAME, aParamName, sFeldName, value)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

		End Set
	End Property

	''' <summary>
	''' Each of these read-only properties issues a fresh remote call per access; reading one in a
	''' loop costs one round trip per iteration.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements IKatalogDefinition.ObjektKennung
		Get
			Const PROCNAME As String = "get_ObjektKennung"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Object

			Try
				vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' This is the only wrapper here that expects a String result, hence the string-returning
	''' helper variant.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements IKatalogDefinition.ObjektEintrag
		Get
			Const PROCNAME As String = "get_ObjektEintrag"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As String

			Try
				vReturnValue = ClntOrbHelper.fns_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	Public ReadOnly Property ObjektKriterien() As Object Implements IKatalogDefinition.ObjektKriterien
		Get
			Const PROCNAME As String = "get_ObjektKriterien"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Object

			Try
				vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' sFelder is optional and forwarded as Nothing when omitted; the remote procedure decides
	''' which fields go into the result.
	''' </summary>
	Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IKatalogDefinition.RecordSetAusgabe
		Const PROCNAME As String = "RecordSetAusgabe"
		Static aParamName() As String = {"sFelder"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, aParamName, sFelder)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Shadows hides the base member of the same name. A call made through a IXRORIOObject
	''' reference runs the base version, not this remote call. The same holds for every Shadows
	''' member below.
	''' </summary>
	Public Shadows Sub OpenObject(sSessionId As String) Implements IKatalogDefinition.OpenObject
		Const PROCNAME As String = "OpenObject"
		Static aParamName() As String = {"sSessionId"}

		Try
			ClntOrbHelper.prc_vs(CheckRef, PROCNAME, aParamName, sSessionId)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Takes no arguments; like the other zero-argument procedures it passes the empty Static name
	''' array.
	''' </summary>
	Public Shadows Sub CloseObject() Implements IKatalogDefinition.CloseObject
		Const PROCNAME As String = "CloseObject"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String

		Try
			ClntOrbHelper.prc_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' The three optional arguments are forwarded in the order sWhere, sSortedBy, bNoReadFirst, and
	''' any omitted one is sent as Nothing.
	''' </summary>
	Public Shadows Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IKatalogDefinition.OpenRecordSet
		Const PROCNAME As String = "OpenRecordSet"
		Static aParamName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef, PROCNAME, aParamName, sWhere, sSortedBy, bNoReadFirst)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Shadows Sub CloseRecordSet() Implements IKatalogDefinition.CloseRecordSet
		Const PROCNAME As String = "CloseRecordSet"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String

		Try
			ClntOrbHelper.prc_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Exposed as a Sub rather than a property setter, yet it calls the remote procedure
	''' put_RecordSet. sFelder and value are paired by position with the two names.
	''' </summary>
	Public Sub set_RecordSet(sFelder As Object, value As Object) Implements IKatalogDefinition.set_RecordSet
		Const PROCNAME As String = "put_RecordSet"
		Static aParamName() As String = {"sFelder", "value"}

		Try
			ClntOrbHelper.prc_vvvv(CheckRef, PROCNAME, aParamName, sFelder, value)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Getter counterpart of set_RecordSet. It uses the same field argument and calls the remote
	''' procedure get_RecordSet.
	''' </summary>
	Public Function get_RecordSet(sFelder As Object) As Object Implements IKatalogDefinition.get_RecordSet
		Const PROCNAME As String = "get_RecordSet"
		Static aParamName() As String = {"sFelder"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, aParamName, sFelder)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Returns whatever the remote Objekt procedure produces for the optional field list; it has
	''' the same signature shape as RecordSetAusgabe.
	''' </summary>
	Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IKatalogDefinition.Objekt
		Const PROCNAME As String = "Objekt"
		Static aParamName() As String = {"sFelder"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_vv(CheckRef, PROCNAME, aParamName, sFelder)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Fetched remotely on every access, with no caching.
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements IKatalogDefinition.Liste
		Get
			Const PROCNAME As String = "get_Liste"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Object

			Try
				vReturnValue = ClntOrbHelper.fnv_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef, so the remote call may replace the caller's field string, while Where goes
	''' one way; the helper variant reflects that difference in the first argument.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements IKatalogDefinition.FeldLesen
		Const PROCNAME As String = "FeldLesen"
		Static aParamName() As String = {"Feld", "Where"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_rsvs(CheckRef, PROCNAME, aParamName, Feld, Where)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' FelderLesen and RecordSetLesen share one helper variant and argument list and differ only in
	''' the remote procedure they name.
	''' </summary>
	Public Function FelderLesen(Felder As Object, Where As String) As Object Implements IKatalogDefinition.FelderLesen
		Const PROCNAME As String = "FelderLesen"
		Static aParamName() As String = {"Felder", "Where"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_vvvs(CheckRef, PROCNAME, aParamName, Felder, Where)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	Public Function RecordSetLesen(Felder As Object, Where As String) As Object Implements IKatalogDefinition.RecordSetLesen
		Const PROCNAME As String = "RecordSetLesen"
		Static aParamName() As String = {"Felder", "Where"}
		Dim vReturnValue As Object

		Try
			vReturnValue = ClntOrbHelper.fnv_vvvs(CheckRef, PROCNAME, aParamName, Felder, Where)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	''' <summary>
	''' Both accessors go remote: Get calls get_AbsolutePosition and Set calls put_AbsolutePosition
	''' with the Integer value.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IKatalogDefinition.AbsolutePosition
		Get
			Const PROCNAME As String = "get_AbsolutePosition"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Integer

			Try
				vReturnValue = ClntOrbHelper.fnl_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
		Set(value As Integer)
			Const PROCNAME As String = "put_AbsolutePosition"
			Static aParamName() As String = {"value"}

			Try
				ClntOrbHelper.prc_vl(CheckRef, PROCNAME, aParamName, value)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

		End Set
	End Property

	''' <summary>
	''' Evaluated remotely on every read, so a loop such as Do Until EOF makes one round trip per
	''' test.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IKatalogDefinition.EOF
		Get
			Const PROCNAME As String = "get_EOF"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Boolean

			Try
				vReturnValue = ClntOrbHelper.fnb_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' Row count as reported remotely at the moment of the call.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements IKatalogDefinition.RowCount
		Get
			Const PROCNAME As String = "get_RowCount"
			Const ANZPARAM As Integer = 0
			Static aParamName(0 To ANZPARAM - 1) As String
			Dim vReturnValue As Integer

			Try
				vReturnValue = ClntOrbHelper.fnl_(CheckRef, PROCNAME, aParamName)

			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, &H800A0000 + ex.number)
			End Try

			Return vReturnValue
		End Get
	End Property

	''' <summary>
	''' Returns an Integer from the remote NummerZiehen procedure on each call; repeated calls are
	''' separate remote requests.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IKatalogDefinition.NummerZiehen
		Const PROCNAME As String = "NummerZiehen"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String
		Dim vReturnValue As Integer

		Try
			vReturnValue = ClntOrbHelper.fnl_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

		Return vReturnValue
	End Function

	Public Shadows Sub Edit() Implements IKatalogDefinition.Edit
		Const PROCNAME As String = "Edit"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String

		Try
			ClntOrbHelper.prc_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Nummer is optional and passed as Nothing when omitted.
	''' </summary>
	Public Shadows Sub AddNew(Optional Nummer As Object = Nothing) Implements IKatalogDefinition.AddNew
		Const PROCNAME As String = "AddNew"
		Static aParamName() As String = {"Nummer"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, Nummer)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Shadows Sub Update() Implements IKatalogDefinition.Update
		Const PROCNAME As String = "Update"
		Const ANZPARAM As Integer = 0
		Static aParamName(0 To ANZPARAM - 1) As String

		Try
			ClntOrbHelper.prc_(CheckRef, PROCNAME, aParamName)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Delete takes the same optional Nummer argument, through the same helper variant, as AddNew.
	''' </summary>
	Public Shadows Sub Delete(Optional Nummer As Object = Nothing) Implements IKatalogDefinition.Delete
		Const PROCNAME As String = "Delete"
		Static aParamName() As String = {"Nummer"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, Nummer)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' nZeilen is sent as an Integer and KennungLesen as an untyped optional value, in the order of
	''' aParamName.
	''' </summary>
	Public Shadows Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IKatalogDefinition.Move
		Const PROCNAME As String = "Move"
		Static aParamName() As String = {"nZeilen", "KennungLesen"}

		Try
			ClntOrbHelper.prc_vlvv(CheckRef, PROCNAME, aParamName, nZeilen, KennungLesen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
	''' KennungLesen forwarded through the same helper variant.
	''' </summary>
	Public Shadows Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IKatalogDefinition.MoveFirst
		Const PROCNAME As String = "MoveFirst"
		Static aParamName() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, KennungLesen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Shadows Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IKatalogDefinition.MoveLast
		Const PROCNAME As String = "MoveLast"
		Static aParamName() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, KennungLesen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Shadows Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IKatalogDefinition.MoveNext
		Const PROCNAME As String = "MoveNext"
		Static aParamName() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, KennungLesen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	Public Shadows Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IKatalogDefinition.MovePrevious
		Const PROCNAME As String = "MovePrevious"
		Static aParamName() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, PROCNAME, aParamName, KennungLesen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Overrides only to attach the Implements clause; both accessors defer to the base property,
	''' so the value is held by IXRORIOObject.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IKatalogDefinition.StringRef
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(value As String)
			MyBase.StringRef = value
		End Set
	End Property

	''' <summary>
	''' Forwards to the base property, just as StringRef does, so that NoDestroy is reachable
	''' through IKatalogDefinition.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements IKatalogDefinition.NoDestroy
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property

	''' <summary>
	''' nZeilen is sent as an Integer through the same helper variant as the AbsolutePosition
	''' setter.
	''' </summary>
	Public Shadows Sub Requery(nZeilen As Integer) Implements IKatalogDefinition.Requery
		Const PROCNAME As String = "Requery"
		Static aParamName() As String = {"nZeilen"}

		Try
			ClntOrbHelper.prc_vl(CheckRef, PROCNAME, aParamName, nZeilen)

		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, &H800A0000 + ex.number)
		End Try

	End Sub

	''' <summary>
	''' Hidden from COM, so it is usable only from .NET through RecordLesen and RecordSchreiben.
	''' Field order and types mirror the eight KatalogDefinitionLesen arguments.
	''' </summary>
	<ComVisible(False)>
	<Serializable>
	Public Structure Record
		Public Nummer As Integer
		Public Kennung As String
		Public Bezeichnung As String
		Public SperrKennzeichen As Boolean
		Public SchlüsselFormat As String
		''' <summary>
		''' Stored as Byte, so a key length outside 0 to 255 cannot be held here; RecordLesen
		''' rejects it during conversion.
		''' </summary>
		Public SchlüsselLänge As Byte
		Public UmSchlüsselFormat As String
		Public UmSchlüsselLänge As Byte
	End Structure


	''' <summary>
	''' Typed read built on KatalogDefinitionLesen. The untyped results are converted field by
	''' field, so a value the Convert calls cannot handle raises an exception instead of yielding a
	''' partial Record.
	''' </summary>
	<ComVisible(False)>
	Public Function RecordLesen() As Record
		' o(7) declares eight elements, indices 0 to 7, one for each ByRef argument of
		' KatalogDefinitionLesen.
		Dim o(7) As Object

		KatalogDefinitionLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7))

		Dim r As New Record()
		' Convert.ToInt32 turns Nothing into 0 and Convert.ToBoolean turns it into False, so
		' fields left unset by the call read as zero or False rather than failing.
		r.Nummer = Convert.ToInt32(o(0))
		r.Kennung = Convert.ToString(o(1))
		r.Bezeichnung = Convert.ToString(o(2))
		r.SperrKennzeichen = Convert.ToBoolean(o(3))
		r.SchlüsselFormat = Convert.ToString(o(4))
		' Convert.ToByte throws OverflowException for values below 0 or above 255; a remote key
		' length of 300, for example, makes the whole read fail.
		r.SchlüsselLänge = Convert.ToByte(o(5))
		r.UmSchlüsselFormat = Convert.ToString(o(6))
		r.UmSchlüsselLänge = Convert.ToByte(o(7))

		RecordLesen = r

	End Function

	''' <summary>
	''' Typed write built on KatalogDefinitionSchreiben. It returns the Nummer value as it stands
	''' after the call, which may differ from r.Nummer if the remote side wrote to it.
	''' </summary>
	<ComVisible(False)>
	Public Function RecordSchreiben(ByVal r As Record) As Integer

		' Nummer is boxed into a local Object so it can be passed to the ByRef parameter and read
		' back afterwards; the Record r itself is a copy and is not changed.
		Dim o As Object = r.Nummer

		KatalogDefinitionSchreiben(o, r.Kennung, r.Bezeichnung, r.SperrKennzeichen, r.SchlüsselFormat, r.SchlüsselLänge, r.UmSchlüsselFormat, r.UmSchlüsselLänge)

		' If the call left Nothing in o, Convert.ToInt32 yields 0. Otherwise the returned Integer
		' is whatever the remote write placed there, or the original r.Nummer if it was left
		' untouched.
		RecordSchreiben = Convert.ToInt32(o)

	End Function
End Class
