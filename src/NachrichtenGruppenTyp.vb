' Wraps one remote record object for COM clients: every member passes a fixed operation name, a
' list of parameter names and the argument values to ClntOrbHelper, together with the reference
' from CheckRef, and returns what the helper returns. The class keeps no fields besides two
' constants, so record position, open record sets and pending edits all live behind those helper
' calls. A typical caller uses OpenRecordSet, then the Move family and the property getters, then
' Edit or AddNew, the setters and Update, and finally CloseRecordSet. Every member catches
' PCSVBException and rethrows it as a COMException, so COM clients see one error shape. The Record
' structure at the end bundles the block read and block write calls into one typed value for .NET
' callers.
Imports System.Runtime.InteropServices


''' <summary>
''' ClassInterface None with ComDefaultInterface means COM clients see only the members of
''' INachrichtenGruppenTyp, with no generated class interface. The Guid and ProgId are the identity
''' under which the class is registered, so changing either one detaches clients that were bound to
''' the old values.
''' </summary>
<ComVisible(True), _
	Guid("D00E9882-728D-52A3-B656-6F6997A85B20"), _
	ProgId("PriteRia.NachrichtenGruppenTyp"), _
	ClassInterface(ClassInterfaceType.None), _
	ComDefaultInterface(GetType(INachrichtenGruppenTyp))> _
Public NotInheritable Class NachrichtenGruppenTyp
	Inherits PCSObject
	Implements PriteRia.INachrichtenGruppenTyp
	''' <summary>
	''' Returned by getId for every instance alike. The string has the shape
	''' "IDL:module/name:version", and the name part matches _sClassName.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/NachrichtenGruppenTyp:1.0"
	''' <summary>
	''' Supplied to the base class through the ClassName override. It must stay equal to the class
	''' name.
	''' </summary>
	Private Const _sClassName As String = "NachrichtenGruppenTyp"
#Region "<<NachrichtenGruppenTyp>> Klasse-Eigenschaften und Methoden"
	''' <summary>
	''' Liefert die Id des Objekts zurück. Jedes Objekt
	''' benötigt eindeutige Id.
	''' </summary>
	Public Overrides Function getId() As String
		' The value is the same for every instance of the class, so it identifies the type and not
		' a single object.
		Return sTypeId
	End Function
	''' <summary>
	''' Liefert den Klassen-Namen zurück.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			' Lets the inherited PCSObject code get at this class's name without its own copy of
			' the string.
			Return _sClassName
		End Get
	End Property
	''' <summary>
	''' Exportiert alle Parameter.
	''' </summary>
	''' <param name="isStruktur">Vorgabe-Struktur</param>
	Public Function [Export](Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenGruppenTyp.Export
		' Each member names the remote operation it calls in a local constant like this one. Here
		' it matches the member name, but that is not so for every member, so read the constant
		' rather than assuming it.
		Const sFName As String = "Export"
		' A Static local in an instance method is set up once per object on its first call and
		' then reused, which avoids building a new name array each time. Its entries line up, in
		' order, with the values passed to the helper after it, so a parameter added to the
		' signature needs an entry here in the same position.
		Static asParam() As String = {"isStruktur"}
		Try
			' isStruktur is forwarded even when the caller omits it, and then it arrives as
			' Nothing. The result comes back untyped as Object.
			Export = ClntOrbHelper.fnv_vv(CheckRef, sFName, asParam, isStruktur)
		Catch poErr As PCSVBException
			' The COM error code is the fixed base plus the exception's own number. For example,
			' number 5 gives -2146828288 + 5 = -2146828283, and p_description becomes the message.
			' Exceptions of any other type are not caught and pass through unchanged.
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function
	''' <summary>
	''' Importiert alle Parameter im angegebenen Vorgabe-Format.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenGruppenTyp.Import
		' The remote name here carries a leading underscore, unlike the member name, so renaming
		' this constant changes which operation runs.
		Const sFName As String = "_Import"
		Static asParam() As String = {"vVorgabe", "vDummy"}
		Try
			' Both values are always sent, and vDummy is Nothing when it is left out.
			ClntOrbHelper.prc_vvvv(CheckRef, sFName, asParam, vVorgabe, vDummy)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub
#End Region
#Region "Specifics"


	''' <summary>
	''' Returns whatever the remote ObjektLeseFelder operation yields, as an untyped Object. Its
	''' count is available separately from ObjektLeseFelderAnzahl.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements PriteRia.INachrichtenGruppenTyp.ObjektLeseFelder
		Const sFName As String = "ObjektLeseFelder"
		' An empty name list is used for operations with no arguments, and it still has to be
		' passed.
		Static asParam() As String = {}
		Try
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Counterpart of ObjektLeseFelder for the writable fields. ObjektSchreibFelderAnzahl gives its
	''' count.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements PriteRia.INachrichtenGruppenTyp.ObjektSchreibFelder
		Const sFName As String = "ObjektSchreibFelder"
		Static asParam() As String = {}
		Try
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Returns the identification fields untyped. Callers must know the shape the remote side
	''' delivers.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements PriteRia.INachrichtenGruppenTyp.ObjektIdentifikationsFelder
		Const sFName As String = "ObjektIdentifikationsFelder"
		Static asParam() As String = {}
		Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function

	''' <summary>
	''' Reads all the main fields in one remote call and hands them back through ByRef parameters.
	''' Arguments the caller omits become hidden temporaries, so their values are simply dropped.
	''' RecordLesen relies on the order of these nine parameters.
	''' </summary>
	Public Sub NachrichtenGruppenTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTabellenNameDB As Object = Nothing, Optional ByRef sTabellenNameAnzeige As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef sVerwaltendeOrganisation As Object = Nothing, Optional ByRef sVersion As Object = Nothing, Optional ByRef sFreigabeNr As Object = Nothing, Optional ByRef lVersandEinheitsTypNr As Object = Nothing)
		Const sFName As String = "NachrichtenGruppenTypLesen"
		' The nine names follow the parameter order exactly. RecordLesen maps array slots 0 to 8
		' onto this same order.
		Static asParam() As String = {"nNummer", "sKennung", "sTabellenNameDB", "sTabellenNameAnzeige", "lGesetzesVorlage", "sVerwaltendeOrganisation", "sVersion", "sFreigabeNr", "lVersandEinheitsTypNr"}
		Try
			' All nine arguments go by reference, so the helper can write the values back into the
			' caller's variables.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrv(CheckRef, sFName, asParam, nNummer, sKennung, sTabellenNameDB, sTabellenNameAnzeige, lGesetzesVorlage, sVerwaltendeOrganisation, sVersion, sFreigabeNr, lVersandEinheitsTypNr)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Returns the four change-tracking values (time and user for both the add and the last change)
	''' through ByRef parameters, just as NachrichtenGruppenTypLesen does.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
		Const sFName As String = "ModifikationsNachweisLesen"
		' These names keep the ü spelling, while the single property getters further down send
		' names spelled with "ue".
		Static asParam() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		Try
			' Any of the four may be omitted, and a value written to an omitted one is discarded.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFName, asParam, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Block write of the fields that can be changed. It has no nNummer parameter, so the number
	''' can't be set here. Arguments are passed ByVal, so nothing is returned through them.
	''' </summary>
	Public Sub NachrichtenGruppenTypSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTabellenNameDB As Object = Nothing, Optional ByVal sTabellenNameAnzeige As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal sVerwaltendeOrganisation As Object = Nothing, Optional ByVal sVersion As Object = Nothing, Optional ByVal sFreigabeNr As Object = Nothing, Optional ByVal lVersandEinheitsTypNr As Object = Nothing)
		Const sFName As String = "NachrichtenGruppenTypSchreiben"
		' Eight names for eight values. Unlike the read method, the first entry is sKennung,
		' because there is no number.
		Static asParam() As String = {"sKennung", "sTabellenNameDB", "sTabellenNameAnzeige", "lGesetzesVorlage", "sVerwaltendeOrganisation", "sVersion", "sFreigabeNr", "lVersandEinheitsTypNr"}
		Try
			' Omitted arguments reach the helper as Nothing.
			ClntOrbHelper.prc_vvvvvvvvvvvvvvvv(CheckRef, sFName, asParam, sKennung, sTabellenNameDB, sTabellenNameAnzeige, lGesetzesVorlage, sVerwaltendeOrganisation, sVersion, sFreigabeNr, lVersandEinheitsTypNr)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Read-only, with no put operation on this class. The number only reaches the remote side
	''' through AddNew's optional argument.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements PriteRia.INachrichtenGruppenTyp.Nummer
		Get
			Const sFName As String = "get_Nummer"
			Static asParam() As String = {}
			Try
				' The helper's result is assigned to the property name, which is the Get's return
				' value.
				Nummer = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Read-only, like the other three change-tracking properties, because no put operation exists
	''' for them.
	''' </summary>
	Public ReadOnly Property ZeitHinzugefügt() As String Implements PriteRia.INachrichtenGruppenTyp.ZeitHinzugefügt
		Get
			' The remote name spells the umlaut as "ue", unlike the member name, so the two can't
			' be derived from each other.
			Const sFName As String = "get_ZeitHinzugefuegt"
			Static asParam() As String = {}
			Try
				ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Same pattern as ZeitHinzugefügt: the remote name in the constant uses "ue".
	''' </summary>
	Public ReadOnly Property BenutzerHinzugefügt() As String Implements PriteRia.INachrichtenGruppenTyp.BenutzerHinzugefügt
		Get
			Const sFName As String = "get_BenutzerHinzugefuegt"
			Static asParam() As String = {}
			Try
				BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	Public ReadOnly Property ZeitModifiziert() As String Implements PriteRia.INachrichtenGruppenTyp.ZeitModifiziert
		Get
			Const sFName As String = "get_ZeitModifiziert"
			Static asParam() As String = {}
			Try
				ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	Public ReadOnly Property BenutzerModifiziert() As String Implements PriteRia.INachrichtenGruppenTyp.BenutzerModifiziert
		Get
			Const sFName As String = "get_BenutzerModifiziert"
			Static asParam() As String = {}
			Try
				BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Read-write properties come in pairs: the getter calls "get_" and the setter calls "put_"
	''' followed by the property name, and each pair is a separate remote round trip.
	''' </summary>
	Public Property Kennung() As String Implements PriteRia.INachrichtenGruppenTyp.Kennung
		Get
			Const sFName As String = "get_Kennung"
			Static asParam() As String = {}
			Try
				Kennung = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			' The setter sends the new value immediately. Whether it takes effect without Edit or
			' AddNew and then Update is decided by the remote side.
			Const sFName As String = "put_Kennung"
			' The value is sent under the name "value", the setter's parameter name.
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Same get_/put_ pairing as Kennung, for a string field.
	''' </summary>
	Public Property TabellenNameDB() As String Implements PriteRia.INachrichtenGruppenTyp.TabellenNameDB
		Get
			Const sFName As String = "get_TabellenNameDB"
			Static asParam() As String = {}
			Try
				TabellenNameDB = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			Const sFName As String = "put_TabellenNameDB"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Same get_/put_ pairing, for a second table-name string.
	''' </summary>
	Public Property TabellenNameAnzeige() As String Implements PriteRia.INachrichtenGruppenTyp.TabellenNameAnzeige
		Get
			Const sFName As String = "get_TabellenNameAnzeige"
			Static asParam() As String = {}
			Try
				TabellenNameAnzeige = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			Const sFName As String = "put_TabellenNameAnzeige"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Integer field. The getter and setter use the integer helper variants rather than the string
	''' ones used by the neighbouring properties.
	''' </summary>
	Public Property GesetzesVorlage() As Integer Implements PriteRia.INachrichtenGruppenTyp.GesetzesVorlage
		Get
			Const sFName As String = "get_GesetzesVorlage"
			Static asParam() As String = {}
			Try
				GesetzesVorlage = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFName As String = "put_GesetzesVorlage"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' String field, with the same get_/put_ pairing.
	''' </summary>
	Public Property VerwaltendeOrganisation() As String Implements PriteRia.INachrichtenGruppenTyp.VerwaltendeOrganisation
		Get
			Const sFName As String = "get_VerwaltendeOrganisation"
			Static asParam() As String = {}
			Try
				VerwaltendeOrganisation = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			Const sFName As String = "put_VerwaltendeOrganisation"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' String field read and written remotely. It is a record field, not a version of this class.
	''' </summary>
	Public Property Version() As String Implements PriteRia.INachrichtenGruppenTyp.Version
		Get
			Const sFName As String = "get_Version"
			Static asParam() As String = {}
			Try
				Version = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			Const sFName As String = "put_Version"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' String field, with the same get_/put_ pairing.
	''' </summary>
	Public Property FreigabeNr() As String Implements PriteRia.INachrichtenGruppenTyp.FreigabeNr
		Get
			Const sFName As String = "get_FreigabeNr"
			Static asParam() As String = {}
			Try
				FreigabeNr = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As String)
			Const sFName As String = "put_FreigabeNr"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' As the class's Default property, obj(i) reads or writes this value in VB. The index is a
	''' Short, so callers can pass only -32768 to 32767, and the meaning of the index is left to the
	''' remote side.
	''' </summary>
	Default Public Property VersandEinheitsTyp(ByVal nIndex As Short) As Integer Implements PriteRia.INachrichtenGruppenTyp.VersandEinheitsTyp
		Get
			Const sFName As String = "get_VersandEinheitsTyp"
			Static asParam() As String = {"nIndex"}
			Try
				' Only the index is sent on get, and the Integer result comes back.
				VersandEinheitsTyp = ClntOrbHelper.fnl_vi(CheckRef, sFName, asParam, nIndex)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFName As String = "put_VersandEinheitsTyp"
			' On set the index goes first and the value second, and the values passed below follow
			' that same order.
			Static asParam() As String = {"nIndex", "value"}
			Try
				ClntOrbHelper.prc_vivl(CheckRef, sFName, asParam, nIndex, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Reads or writes any field by its name string as an untyped value, a generic alternative to
	''' the typed properties. An unknown name is for the remote side to reject.
	''' </summary>
	Public Property Feld(ByVal sFeldName As String) As Object Implements PriteRia.INachrichtenGruppenTyp.Feld
		Get
			Const sFName As String = "get_Feld"
			Static asParam() As String = {"sFeldName"}
			Try
				Feld = ClntOrbHelper.fnv_vs(CheckRef, sFName, asParam, sFeldName)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Object)
			Const sFName As String = "put_Feld"
			Static asParam() As String = {"sFeldName", "value"}
			Try
				' The field name goes first and the value second, matching asParam.
				ClntOrbHelper.prc_vsvv(CheckRef, sFName, asParam, sFeldName, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Returns the object's key as an untyped value, whose shape is set by the remote side.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements PriteRia.INachrichtenGruppenTyp.ObjektKennung
		Get
			Const sFName As String = "get_ObjektKennung"
			Static asParam() As String = {}
			Try
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Read-only string produced entirely remotely.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements PriteRia.INachrichtenGruppenTyp.ObjektEintrag
		Get
			Const sFName As String = "get_ObjektEintrag"
			Static asParam() As String = {}
			Try
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Untyped read-only value from the remote side.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object Implements PriteRia.INachrichtenGruppenTyp.ObjektKriterien
		Get
			Const sFName As String = "get_ObjektKriterien"
			Static asParam() As String = {}
			Try
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' sFelder is optional and is forwarded as Nothing when omitted, so it is up to the remote side
	''' to decide which fields that means.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements PriteRia.INachrichtenGruppenTyp.RecordSetAusgabe
		Const sFName As String = "RecordSetAusgabe"
		Static asParam() As String = {"sFelder"}
		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFName, asParam, sFelder)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Sends the session id as the only argument. Nothing else in this class keeps or checks the
	''' session.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements PriteRia.INachrichtenGruppenTyp.OpenObject
		Const sFName As String = "OpenObject"
		Static asParam() As String = {"sSessionId"}
		Try
			ClntOrbHelper.prc_vs(CheckRef, sFName, asParam, sSessionId)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Takes no arguments. It is the counterpart of OpenObject and is sent as its own remote call.
	''' </summary>
	Public Sub CloseObject() Implements PriteRia.INachrichtenGruppenTyp.CloseObject
		Const sFName As String = "CloseObject"
		Static asParam() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' All three arguments are optional and are sent as Nothing when omitted. bNoReadFirst is typed
	''' Object, not Boolean, so any value passes through unchecked.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.OpenRecordSet
		Const sFName As String = "OpenRecordSet"
		Static asParam() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef, sFName, asParam, sWhere, sSortedBy, bNoReadFirst)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' No arguments. The record set is closed remotely, and nothing here stops later Move calls
	''' from being issued.
	''' </summary>
	Public Sub CloseRecordSet() Implements PriteRia.INachrichtenGruppenTyp.CloseRecordSet
		Const sFName As String = "CloseRecordSet"
		Static asParam() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Returns the count as an Integer from the remote side.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer Implements PriteRia.INachrichtenGruppenTyp.ObjektLeseFelderAnzahl
		Const sFName As String = "ObjektLeseFelderAnzahl"
		Static asParam() As String = {}
		Try
			ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	Public Function ObjektSchreibFelderAnzahl() As Integer Implements PriteRia.INachrichtenGruppenTyp.ObjektSchreibFelderAnzahl
		Const sFName As String = "ObjektSchreibFelderAnzahl"
		Static asParam() As String = {}
		Try
			ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function

	''' <summary>
	''' Indexed property keyed by sFelder. The getter and setter both send sFelder, and the setter
	''' sends value after it.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object Implements PriteRia.INachrichtenGruppenTyp.RecordSet
		Get
			Const sFName As String = "get_RecordSet"
			Static asParam() As String = {"sFelder"}
			Try
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFName, asParam, sFelder)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Object)
			Const sFName As String = "put_RecordSet"
			Static asParam() As String = {"sFelder", "value"}
			Try
				ClntOrbHelper.prc_vvvv(CheckRef, sFName, asParam, sFelder, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property


	''' <summary>
	''' Same call shape as RecordSetAusgabe under a different remote operation name.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements PriteRia.INachrichtenGruppenTyp.Objekt
		Const sFName As String = "Objekt"
		Static asParam() As String = {"sFelder"}
		Try
			Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFName, asParam, sFelder)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Untyped read-only list from the remote side.
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements PriteRia.INachrichtenGruppenTyp.Liste
		Get
			Const sFName As String = "get_Liste"
			Static asParam() As String = {}
			Try
				Liste = ClntOrbHelper.fnv_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property


	''' <summary>
	''' Feld is ByRef, so the helper can replace the caller's field-name string. Where is passed by
	''' value.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements PriteRia.INachrichtenGruppenTyp.FeldLesen
		Const sFName As String = "FeldLesen"
		Static asParam() As String = {"Feld", "Where"}
		Try
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFName, asParam, Feld, Where)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Same signature and helper as RecordSetLesen. Only the operation name sent to the remote side
	''' differs.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.INachrichtenGruppenTyp.FelderLesen
		Const sFName As String = "FelderLesen"
		Static asParam() As String = {"Felder", "Where"}
		Try
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFName, asParam, Felder, Where)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' Shares its helper call with FelderLesen. Only the constant decides which remote operation
	''' runs.
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.INachrichtenGruppenTyp.RecordSetLesen
		Const sFName As String = "RecordSetLesen"
		Static asParam() As String = {"Felder", "Where"}
		Try
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFName, asParam, Felder, Where)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function

	''' <summary>
	''' Read-write Integer position. Setting it sends the new value at once, so record navigation
	''' happens remotely.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements PriteRia.INachrichtenGruppenTyp.AbsolutePosition
		Get
			Const sFName As String = "get_AbsolutePosition"
			Static asParam() As String = {}
			Try
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFName As String = "put_AbsolutePosition"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Boolean read-only flag. Use it together with EOF to detect the ends of the record set during
	''' Move loops.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean Implements PriteRia.INachrichtenGruppenTyp.BOF
		Get
			Const sFName As String = "get_BOF"
			Static asParam() As String = {}
			Try
				BOF = ClntOrbHelper.fnb_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Read as a separate remote call each time, so calling it in a loop condition costs one round
	''' trip per check.
	''' </summary>
	Public ReadOnly Property Count() As Integer Implements PriteRia.INachrichtenGruppenTyp.Count
		Get
			Const sFName As String = "get_Count"
			Static asParam() As String = {}
			Try
				Count = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Boolean flag read remotely, checked after MoveNext to stop iteration.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements PriteRia.INachrichtenGruppenTyp.EOF
		Get
			Const sFName As String = "get_EOF"
			Static asParam() As String = {}
			Try
				EOF = ClntOrbHelper.fnb_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Boolean read through the Boolean helper variant, like BOF and EOF.
	''' </summary>
	Public ReadOnly Property LockEdits() As Boolean Implements PriteRia.INachrichtenGruppenTyp.LockEdits
		Get
			Const sFName As String = "get_LockEdits"
			Static asParam() As String = {}
			Try
				LockEdits = ClntOrbHelper.fnb_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' This and the next two properties return names as strings, read remotely with no local
	''' caching.
	''' </summary>
	Public ReadOnly Property NameEnvironment() As String Implements PriteRia.INachrichtenGruppenTyp.NameEnvironment
		Get
			Const sFName As String = "get_NameEnvironment"
			Static asParam() As String = {}
			Try
				NameEnvironment = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	Public ReadOnly Property NameConnection() As String Implements PriteRia.INachrichtenGruppenTyp.NameConnection
		Get
			Const sFName As String = "get_NameConnection"
			Static asParam() As String = {}
			Try
				NameConnection = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' String read remotely on every access.
	''' </summary>
	Public ReadOnly Property NameRecordSet() As String Implements PriteRia.INachrichtenGruppenTyp.NameRecordSet
		Get
			Const sFName As String = "get_NameRecordSet"
			Static asParam() As String = {}
			Try
				NameRecordSet = ClntOrbHelper.fns_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' A Single, read and written through the float helper variants, so fractional positions pass
	''' through unchanged.
	''' </summary>
	Public Property PercentPosition() As Single Implements PriteRia.INachrichtenGruppenTyp.PercentPosition
		Get
			Const sFName As String = "get_PercentPosition"
			Static asParam() As String = {}
			Try
				PercentPosition = ClntOrbHelper.fnf_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
		Set(ByVal value As Single)
			Const sFName As String = "put_PercentPosition"
			Static asParam() As String = {"value"}
			Try
				ClntOrbHelper.prc_vf(CheckRef, sFName, asParam, value)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Set
	End Property

	''' <summary>
	''' Boolean read-only flag, read remotely.
	''' </summary>
	Public ReadOnly Property Restartable() As Boolean Implements PriteRia.INachrichtenGruppenTyp.Restartable
		Get
			Const sFName As String = "get_Restartable"
			Static asParam() As String = {}
			Try
				Restartable = ClntOrbHelper.fnb_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Integer read each time from the remote side. It is a separate operation from Count, and the
	''' code does not tie the two values together.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements PriteRia.INachrichtenGruppenTyp.RowCount
		Get
			Const sFName As String = "get_RowCount"
			Static asParam() As String = {}
			Try
				RowCount = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Returns an Integer rather than a Boolean, so callers should compare the number and not treat
	''' it as a flag.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer Implements PriteRia.INachrichtenGruppenTyp.Updatable
		Get
			Const sFName As String = "get_Updatable"
			Static asParam() As String = {}
			Try
				Updatable = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
			Catch poErr As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

			End Try
		End Get
	End Property

	''' <summary>
	''' Returns an Integer produced remotely. No local state records the value that was returned.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements PriteRia.INachrichtenGruppenTyp.NummerZiehen
		Const sFName As String = "NummerZiehen"
		Static asParam() As String = {}
		Try
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Function


	''' <summary>
	''' No arguments. This and AddNew come before the put_ setters and Update when changing a
	''' record.
	''' </summary>
	Public Sub Edit() Implements PriteRia.INachrichtenGruppenTyp.Edit
		Const sFName As String = "Edit"
		Static asParam() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' The only place where a number can be supplied for a record. Omitted, it is sent as Nothing.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.AddNew
		Const sFName As String = "AddNew"
		Static asParam() As String = {"nNummer"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFName, asParam, nNummer)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' Sends the remote Update with no arguments, so only changes already made remotely through the
	''' setters or Feld are stored.
	''' </summary>
	Public Sub Update() Implements PriteRia.INachrichtenGruppenTyp.Update
		Const sFName As String = "Update"
		Static asParam() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' No arguments, and it acts on the record the remote side currently holds.
	''' </summary>
	Public Sub Delete() Implements PriteRia.INachrichtenGruppenTyp.Delete
		Const sFName As String = "Delete"
		Static asParam() As String = {}
		Try
			ClntOrbHelper.prc_(CheckRef, sFName, asParam)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' nZeilen is a signed Integer, so it can move in either direction relative to the current row,
	''' for example -1 for one row back. KennungLesen is sent as Nothing when omitted.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.Move
		Const sFName As String = "Move"
		Static asParam() As String = {"nZeilen", "KennungLesen"}
		Try
			ClntOrbHelper.prc_vlvv(CheckRef, sFName, asParam, nZeilen, KennungLesen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional argument and
	''' no result.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.MoveFirst
		Const sFName As String = "MoveFirst"
		Static asParam() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFName, asParam, KennungLesen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.MoveLast
		Const sFName As String = "MoveLast"
		Static asParam() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFName, asParam, KennungLesen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.MoveNext
		Const sFName As String = "MoveNext"
		Static asParam() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFName, asParam, KennungLesen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenGruppenTyp.MovePrevious
		Const sFName As String = "MovePrevious"
		Static asParam() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFName, asParam, KennungLesen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub


	''' <summary>
	''' The row count is required here, unlike the optional arguments of OpenRecordSet.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements PriteRia.INachrichtenGruppenTyp.Requery
		Const sFName As String = "Requery"
		Static asParam() As String = {"nZeilen"}
		Try
			ClntOrbHelper.prc_vl(CheckRef, sFName, asParam, nZeilen)
		Catch poErr As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(poErr.p_description, -2146828288 + poErr.number)

		End Try
	End Sub

#End Region
#Region "Properties"
	''' <summary>
	''' Overrides and forwards to the base property only so that the interface member StringRef can
	''' be bound to it with Implements. The value itself is stored by PCSObject.
	''' </summary>
	Public Overrides Property StringRef() As String Implements PriteRia.INachrichtenGruppenTyp.StringRef
		Get
			Return MyBase.StringRef
		End Get
		Set(ByVal value As String)
			MyBase.StringRef = value
		End Set
	End Property

	''' <summary>
	''' Same forwarding pattern as StringRef, so that NoDestroy is reachable through the COM
	''' interface.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements PriteRia.INachrichtenGruppenTyp.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property
#End Region
#Region "Datenblock-Support"

	''' <summary>
	''' Hidden from COM because only the .NET-only RecordLesen and RecordSchreiben use it. Its
	''' fields mirror, in order, the nine parameters of NachrichtenGruppenTypLesen.
	''' </summary>
	<Serializable(), ComVisible(False)> _
	Public Structure Record
		''' <summary>
		''' Filled on read, but RecordSchreiben does not send it because the write method has no
		''' number parameter.
		''' </summary>
		Public nNummer As Int32
		Public sKennung As String
		Public sTabellenNameDB As String
		Public sTabellenNameAnzeige As String
		Public lGesetzesVorlage As Int32
		Public sVerwaltendeOrganisation As String
		Public sVersion As String
		Public sFreigabeNr As String
		''' <summary>
		''' Kept as Object with no conversion, so whatever shape the remote side returns reaches the
		''' caller unchanged.
		''' </summary>
		Public lVersandEinheitsTypNr As Object
	End Structure

	''' <summary>
	''' Turns the nine ByRef outputs of the block read into one typed Record in a single remote
	''' call.
	''' </summary>
	<ComVisible(False)> _
	Public Function RecordLesen() As Record
		' vs(8) declares nine slots, 0 to 8, one for each ByRef parameter.
		Dim vs(8) As Object
		' Array elements passed ByRef are written in place, so the helper's results land directly
		' in vs.
		NachrichtenGruppenTypLesen(vs(0), vs(1), vs(2), vs(3), vs(4), vs(5), vs(6), vs(7), vs(8))
		Dim r As New Record
		' Convert.ToInt32 turns Nothing into 0, parses numeric strings, rounds fractions to the
		' nearest even number (2.5 becomes 2, 3.5 becomes 4) and throws for non-numeric text or
		' DBNull.
		r.nNummer = Convert.ToInt32(vs(0))
		' Convert.ToString turns Nothing into an empty string, so a missing value and an empty one
		' look the same afterwards.
		r.sKennung = Convert.ToString(vs(1))
		r.sTabellenNameDB = Convert.ToString(vs(2))
		r.sTabellenNameAnzeige = Convert.ToString(vs(3))
		r.lGesetzesVorlage = Convert.ToInt32(vs(4))
		r.sVerwaltendeOrganisation = Convert.ToString(vs(5))
		r.sVersion = Convert.ToString(vs(6))
		r.sFreigabeNr = Convert.ToString(vs(7))
		' Unlike the other fields, this slot is copied as it is, so its shape depends only on the
		' remote side.
		r.lVersandEinheitsTypNr = vs(8)

		Return r
	End Function

	''' <summary>
	''' Writes a Record with one block write. Because r is passed ByVal, the caller's structure is
	''' never changed.
	''' </summary>
	<ComVisible(False)> _
	Public Sub RecordSchreiben(ByVal r As Record)
		' Boxes the string into an Object local. The remaining fields are converted to the Object
		' parameters automatically at the call.
		Dim sKennung As Object = r.sKennung
		' r.nNummer is not passed because the write method has no such parameter. The remaining
		' eight fields go in the same order as the method's parameters.
		NachrichtenGruppenTypSchreiben(sKennung, r.sTabellenNameDB, r.sTabellenNameAnzeige, r.lGesetzesVorlage, r.sVerwaltendeOrganisation, r.sVersion, r.sFreigabeNr, r.lVersandEinheitsTypNr)
	End Sub
#End Region


End Class
