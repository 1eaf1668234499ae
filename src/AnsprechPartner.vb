' A COM-visible client proxy for a remote AnsprechPartner object. Every public member does the
' same thing: it takes the current reference from CheckRef() and passes it to a ClntOrbHelper
' routine together with the remote operation name, a list of parameter names and the arguments.
' Any PCSVBException is rethrown as a COMException with a computed HRESULT. The class keeps no
' state of its own between calls, and nothing here checks call order. Sequences such as OpenObject
' before CloseObject, or OpenRecordSet before Move and CloseRecordSet, are left to the caller and
' the remote side.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports vbnetAppsrvClient


''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients only see
''' IAnsprechPartner as the default interface. The Guid and ProgId identify the registered COM
''' class; changing either breaks clients already bound to the old values.
''' </summary>
<ComVisible(True),
   Guid("A03F32CE-A77D-5E0A-B236-151B40B38B45"),
   ProgId("PriteRia.AnsprechPartner"),
   ClassInterface(ClassInterfaceType.None),
   ComDefaultInterface(GetType(IAnsprechPartner))>
Public NotInheritable Class AnsprechPartner
	Inherits PCSObject
	Implements IAnsprechPartner

	''' <summary>
	''' A repository ID in the CORBA "IDL:module/interface:version" form, returned unchanged by
	''' getId.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/AnsprechPartner:1.0"

	Private Const _sClassName As String = "AnsprechPartner"

	Public Overrides Function getId() As String
		Return sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName As String
		Get
			Return _sClassName
		End Get
	End Property


	''' <summary>
	''' The optional argument defaults to Nothing and is forwarded as Nothing, so the remote side,
	''' not this proxy, decides what an omitted argument means.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IAnsprechPartner.Export
		Const ksMethodeName As String = "Export"

		' A Static local in an instance method is created once per instance and reused on every
		' call. The names must stay in the same order as the arguments passed after them to the
		' helper.
		Static asParamNames() As String = {"isStruktur"}

		Try
			' Across this file, the helper's prefix follows the member's result: fnv_ for Object,
			' fnl_ for Integer, fns_ for String, fnb_ for Boolean, and prc_ for Subs. The letter
			' pairs after the underscore give one pair per argument. Here "vv" matches the single
			' Object argument.
			Return ClntOrbHelper.fnv_vv(CheckRef(), ksMethodeName, asParamNames, isStruktur)
		Catch ex As PCSVBException
			' The remote error number is added to a fixed base to form the HRESULT; for example,
			' number 5 gives -2146828288 + 5 = -2146828283. Only PCSVBException is translated, so
			' any other exception reaches the caller unchanged. The same mapping is repeated in
			' every member below.
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	''' <summary>
	''' The operation name sent is "_Import", with a leading underscore, not plain "Import" as the
	''' constant alone would suggest.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IAnsprechPartner.Import
		Const ksMethodeName As String = "Import"

		Static asParamNames() As String = {"vVorgabe", "vDummy"}

		Try
			' Two Object arguments give four letters, "vvvv", matching the two names {"vVorgabe",
			' "vDummy"}.
			ClntOrbHelper.prc_vvvv(CheckRef(), "_" & ksMethodeName, asParamNames, vVorgabe, vDummy)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub

	Public Function ObjektLeseFelder() As Object Implements IAnsprechPartner.ObjektLeseFelder
		Const ksMethodeName As String = "ObjektLeseFelder"

		' An upper bound of -1 declares a zero-length array, so no parameter names are sent for
		' this argument-less call.
		Static asParamNames(-1) As String

		Try
			Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	Public Function ObjektSchreibFelder() As Object Implements IAnsprechPartner.ObjektSchreibFelder
		Const ksMethodeName As String = "ObjektSchreibFelder"

		Static asParamNames(-1) As String

		Try
			Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	Public Function ObjektIdentifikationsFelder() As Object Implements IAnsprechPartner.ObjektIdentifikationsFelder
		Const ksMethodeName As String = "ObjektIdentifikationsFelder"

		Static asParamNames(-1) As String

		Try
			Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	''' <summary>
	''' Property getters send "get_" plus the property name, and setters send "put_" plus the name,
	''' as the remote operation.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IAnsprechPartner.Nummer

		Get
			Const ksMethodeName As String = "get_Nummer"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnl_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	''' <summary>
	''' As the Default property, Feld lets callers write obj("Name") to read or assign a field by
	''' name. Each read and each write is a separate remote call.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IAnsprechPartner.Feld
		Get
			Const ksMethodeName As String = "get_Feld"

			Static asParamNames() As String = {"sFeldName"}

			Try
				Return ClntOrbHelper.fnv_vs(CheckRef(), ksMethodeName, asParamNames, sFeldName)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
		Set(ByVal value As Object)
			Const ksMethodeName As String = "put_Feld"

			Static asParamNames() As String = {"sFeldName", "value"}

			Try
				' The setter sends both the index and the new value, in the order {"sFeldName",
				' "value"}, matching the "vs" and then "vv" pairs of prc_vsvv.
				ClntOrbHelper.prc_vsvv(CheckRef(), ksMethodeName, asParamNames, sFeldName, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Set
	End Property
	Public ReadOnly Property ObjektKennung() As Object Implements IAnsprechPartner.ObjektKennung

		Get
			Const ksMethodeName As String = "get_ObjektKennung"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	Public ReadOnly Property ObjektEintrag() As String Implements IAnsprechPartner.ObjektEintrag

		Get
			Const ksMethodeName As String = "get_ObjektEintrag"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fns_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	Public ReadOnly Property ObjektKriterien() As Object Implements IAnsprechPartner.ObjektKriterien

		Get
			Const ksMethodeName As String = "get_ObjektKriterien"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	''' <summary>
	''' Like Objekt and the RecordSet getter, this passes sFelder through as an untyped Object. Its
	''' accepted shapes are defined remotely.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IAnsprechPartner.RecordSetAusgabe
		Const ksMethodeName As String = "RecordSetAusgabe"

		Static asParamNames() As String = {"sFelder"}

		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), ksMethodeName, asParamNames, sFelder)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	''' <summary>
	''' The session identifier is the only argument, sent as a String through the "vs" pair.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IAnsprechPartner.OpenObject
		Const ksMethodeName As String = "OpenObject"

		Static asParamNames() As String = {"sSessionId"}

		Try
			ClntOrbHelper.prc_vs(CheckRef(), ksMethodeName, asParamNames, sSessionId)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub CloseObject() Implements IAnsprechPartner.CloseObject
		Const ksMethodeName As String = "CloseObject"

		Static asParamNames(-1) As String

		Try
			ClntOrbHelper.prc_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' All three options may be omitted; each missing one is sent as Nothing. The three names line
	''' up with the three "vv" pairs of prc_vvvvvv.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IAnsprechPartner.OpenRecordSet
		Const ksMethodeName As String = "OpenRecordSet"

		Static asParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef(), ksMethodeName, asParamNames, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub CloseRecordSet() Implements IAnsprechPartner.CloseRecordSet
		Const ksMethodeName As String = "CloseRecordSet"

		Static asParamNames(-1) As String

		Try
			ClntOrbHelper.prc_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' An indexed property: sFelder is sent with both the read and the write. The setter adds the
	''' assigned value as a second argument.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object Implements IAnsprechPartner.RecordSet
		Set(ByVal value As Object)
			' The Set block comes before Get here, which does not matter to VB; each accessor
			' still has its own Static name array.
			Const ksMethodeName As String = "put_RecordSet"

			Static asParamNames() As String = {"sFelder", "value"}

			Try
				ClntOrbHelper.prc_vvvv(CheckRef(), ksMethodeName, asParamNames, sFelder, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Set
		Get
			Const ksMethodeName As String = "get_RecordSet"

			Static asParamNames() As String = {"sFelder"}

			Try
				Return ClntOrbHelper.fnv_vv(CheckRef(), ksMethodeName, asParamNames, sFelder)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IAnsprechPartner.Objekt
		Const ksMethodeName As String = "Objekt"

		Static asParamNames() As String = {"sFelder"}

		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), ksMethodeName, asParamNames, sFelder)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	Public ReadOnly Property Liste() As Object Implements IAnsprechPartner.Liste

		Get
			Const ksMethodeName As String = "get_Liste"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnv_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	''' <summary>
	''' Feld is ByRef, so any value the helper assigns to it reaches the caller's variable. This is
	''' the only reference parameter in the class, hence the "rs" pair in fnv_rsvs.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IAnsprechPartner.FeldLesen
		Const ksMethodeName As String = "FeldLesen"

		Static asParamNames() As String = {"Feld", "Where"}

		Try
			Return ClntOrbHelper.fnv_rsvs(CheckRef(), ksMethodeName, asParamNames, Feld, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	''' <summary>
	''' Same shape as RecordSetLesen, down to the same helper and parameter names. Only the remote
	''' operation name differs.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IAnsprechPartner.FelderLesen
		Const ksMethodeName As String = "FelderLesen"

		Static asParamNames() As String = {"Felder", "Where"}

		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), ksMethodeName, asParamNames, Felder, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IAnsprechPartner.RecordSetLesen
		Const ksMethodeName As String = "RecordSetLesen"

		Static asParamNames() As String = {"Felder", "Where"}

		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), ksMethodeName, asParamNames, Felder, Where)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	''' <summary>
	''' A read-write property: the getter returns an Integer through fnl_, and the setter sends the
	''' new value through the "vl" pair of prc_vl.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IAnsprechPartner.AbsolutePosition

		Get
			Const ksMethodeName As String = "get_AbsolutePosition"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnl_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
		Set(ByVal value As Integer)
			Const ksMethodeName As String = "put_AbsolutePosition"

			Static asParamNames() As String = {"value"}

			Try
				ClntOrbHelper.prc_vl(CheckRef(), ksMethodeName, asParamNames, value)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Set
	End Property
	''' <summary>
	''' The getter is read-only and uses fnb_, the helper whose result this file returns as a
	''' Boolean.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IAnsprechPartner.EOF

		Get
			Const ksMethodeName As String = "get_EOF"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnb_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	Public ReadOnly Property RowCount() As Integer Implements IAnsprechPartner.RowCount

		Get
			Const ksMethodeName As String = "get_RowCount"

			Static asParamNames(-1) As String

			Try
				Return ClntOrbHelper.fnl_(CheckRef(), ksMethodeName, asParamNames)
			Catch ex As PCSVBException
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try

		End Get
	End Property
	''' <summary>
	''' Returns an Integer through fnl_ and sends no arguments.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IAnsprechPartner.NummerZiehen
		Const ksMethodeName As String = "NummerZiehen"

		Static asParamNames(-1) As String

		Try
			Return ClntOrbHelper.fnl_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Function
	Public Sub Edit() Implements IAnsprechPartner.Edit
		Const ksMethodeName As String = "Edit"

		Static asParamNames(-1) As String

		Try
			ClntOrbHelper.prc_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' nNummer is optional and is sent as Nothing when omitted.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IAnsprechPartner.AddNew
		Const ksMethodeName As String = "AddNew"

		Static asParamNames() As String = {"nNummer"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, nNummer)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub Update() Implements IAnsprechPartner.Update
		Const ksMethodeName As String = "Update"

		Static asParamNames(-1) As String

		Try
			ClntOrbHelper.prc_(CheckRef(), ksMethodeName, asParamNames)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' Nummer here is an optional argument that is sent as given. It is separate from the Nummer
	''' property, which is read remotely on its own.
	''' </summary>
	Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IAnsprechPartner.Delete
		Const ksMethodeName As String = "Delete"

		Static asParamNames() As String = {"Nummer"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, Nummer)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' nZeilen is an Integer sent through the "vl" pair, while KennungLesen is an optional Object
	''' sent through "vv".
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IAnsprechPartner.Move
		Const ksMethodeName As String = "Move"

		Static asParamNames() As String = {"nZeilen", "KennungLesen"}

		Try
			ClntOrbHelper.prc_vlvv(CheckRef(), ksMethodeName, asParamNames, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the operation name. Each
	''' forwards the single optional KennungLesen.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IAnsprechPartner.MoveFirst
		Const ksMethodeName As String = "MoveFirst"

		Static asParamNames() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IAnsprechPartner.MoveLast
		Const ksMethodeName As String = "MoveLast"

		Static asParamNames() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IAnsprechPartner.MoveNext
		Const ksMethodeName As String = "MoveNext"

		Static asParamNames() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IAnsprechPartner.MovePrevious
		Const ksMethodeName As String = "MovePrevious"

		Static asParamNames() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef(), ksMethodeName, asParamNames, KennungLesen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' Unlike Move, nZeilen here is the only argument and is required.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IAnsprechPartner.Requery
		Const ksMethodeName As String = "Requery"

		Static asParamNames() As String = {"nZeilen"}

		Try
			ClntOrbHelper.prc_vl(CheckRef(), ksMethodeName, asParamNames, nZeilen)
		Catch ex As PCSVBException
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try

	End Sub
	''' <summary>
	''' Overrides only to attach Implements, so COM callers reach the base class's StringRef through
	''' IAnsprechPartner. Both accessors delegate straight to MyBase.
	''' </summary>
	Public Overloads Overrides Property StringRef() As String Implements IAnsprechPartner.StringRef
		Get
			Return MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property

	''' <summary>
	''' Exposes the base NoDestroy on the COM interface in the same way, with no added behaviour.
	''' </summary>
	Public Overloads Overrides Property NoDestroy() As Boolean Implements IAnsprechPartner.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
End Class
