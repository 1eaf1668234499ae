REM --------------------------------------------------------------------------------
REM Klasse VerfahrensKennung
REM --------------------------------------------------------------------------------

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterface is None, so COM clients see only IVerfahrensKennung. The Guid and ProgId are the
''' registered identity of this class, and changing either breaks clients that create it or look it
''' up by them.
''' </summary>
<ComVisible(True), _
Guid("6D9094EC-10B1-567D-A236-BB94872D54FE"), _
ProgId("PriteRia.VerfahrensKennung"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(IVerfahrensKennung))> _
Public NotInheritable Class VerfahrensKennung
	Inherits PCSObject
	Implements IVerfahrensKennung

	''' <summary>
	''' getId returns this as the type id of the proxy. The value has the IDL:name:version form of a
	''' CORBA repository id.
	''' </summary>
	Const sTypeId As String = "IDL:PCS/VerfahrensKennung:1.0"
	''' <summary>
	''' Returned by the ClassName property below. Unlike sTypeId, it carries no IDL prefix and no
	''' version, only the plain class name.
	''' </summary>
	Const _sClassName As String = "VerfahrensKennung"

	''' <summary>
	''' The result is the constant type id. It is the same for every instance, and CheckRef is not
	''' called here, so getId makes no server call and needs no server reference.
	''' </summary>
	Public Overrides Function getId() As String
		Return sTypeId
	End Function

	''' <summary>
	''' This overrides the base class's ClassName with the constant above. Being Protected and
	''' without an Implements clause, it is not part of IVerfahrensKennung, so COM clients never see
	''' it.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property

	''' <summary>
	''' Every member below follows one pattern. It names the server procedure, lists that
	''' procedure's parameter names in argument order, forwards the call through ClntOrbHelper using
	''' the reference from CheckRef, and turns a PCSVBException into a COMException. Any other
	''' exception type passes through unchanged.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVerfahrensKennung.Export
		' This is the name sent to the server. The method name is not used for that, so renaming
		' the method leaves the server call unchanged, while editing this string changes which
		' server procedure is addressed.
		Const PROCEDURE_NAME As String = "Export"
		' Because this is an instance method, Static keeps one array per object. It is built on
		' the first call and reused afterwards. The names must stay in the same order as the
		' arguments passed to the helper.
		Static ParamName() As String = {"isStruktur"}
		' CheckRef() is evaluated inside the Try. A PCSVBException thrown while getting the
		' reference is therefore turned into a COMException just like one thrown by the call
		' itself, and any other exception from it passes through. The same holds in every member
		' below.
		Try
			' An omitted isStruktur arrives as Nothing, so this call sends the same value for an
			' omitted argument as for an explicit Nothing.
			Return ClntOrbHelper.fnv_vv(CheckRef(), PROCEDURE_NAME, ParamName, isStruktur)
		Catch ex As PCSVBException
			' -2146828288 is &H800A0000 as a signed 32-bit value. Adding ex.number puts the error
			' number in the low word of the HRESULT. For example, number 5 gives -2146828283
			' (&H800A0005), which Visual Basic COM callers report as error 5. Numbers outside 0 to
			' 65535 would change the upper word as well.
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' Both parameters are ByVal Object, so nothing the server assigns to them reaches the caller.
	''' vDummy is only forwarded and goes out as Nothing when omitted.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVerfahrensKennung.Import
		' The server procedure is addressed as "_Import", not by the method name.
		Const PROCEDURE_NAME As String = "_Import"
		' There are two names for two arguments, in the same order as vVorgabe and vDummy in the
		' helper call below.
		Static ParamName() As String = {"vVorgabe", "vDummy"}
		Try
			' Import is a Sub and returns nothing to its caller, so only an exception tells the
			' caller that the call failed.
			ClntOrbHelper.prc_vvvv(CheckRef(), PROCEDURE_NAME, ParamName, vVorgabe, vDummy)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This takes no arguments and returns an untyped Object. The code does not check or convert
	''' the result, so the caller has to handle whatever shape comes back.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IVerfahrensKennung.ObjektLeseFelder
		Const PROCEDURE_NAME As String = "ObjektLeseFelder"
		' An upper bound of -1 declares an array with no elements, used for calls that pass no
		' arguments.
		Static ParamName(-1) As String
		Try
			' An empty ParamName goes with an empty argument list. If an argument is ever added,
			' ParamName needs one name for it, at the same position.
			Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This has the same shape as ObjektLeseFelder and differs only in the procedure name. Its
	''' result is passed back as Object without conversion.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IVerfahrensKennung.ObjektSchreibFelder
		Const PROCEDURE_NAME As String = "ObjektSchreibFelder"
		Static ParamName(-1) As String
		Try
			Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This is a third no-argument call of the same shape. The result is returned untyped, exactly
	''' as the helper delivers it.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IVerfahrensKennung.ObjektIdentifikationsFelder
		Const PROCEDURE_NAME As String = "ObjektIdentifikationsFelder"
		Static ParamName(-1) As String
		Try
			Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' Every parameter is ByRef, so values written by the call come back to the caller. RecordLesen
	''' reads all ten fields back through these arguments.
	''' </summary>
	Public Sub VerfahrensKennungLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef bTestDaten As Object = Nothing, Optional ByRef lVersandEinheitsTypNr As Object = Nothing, Optional ByRef sDateiName As Object = Nothing, Optional ByRef lVerfahrensNr As Object = Nothing, Optional ByRef sPhysischerDateiName As Object = Nothing, Optional ByRef bOhneAuftrag As Object = Nothing, Optional ByRef sDateiMuster As Object = Nothing, Optional ByRef sSpezifikation As Object = Nothing) Implements IVerfahrensKennung.VerfahrensKennungLesen
		' The ByRef parameters are passed straight through to the helper, so whatever it assigns
		' to them is visible in the caller's variables after return. For an omitted argument VB
		' passes a temporary, so the caller gets nothing back for that field.
		Const PROCEDURE_NAME As String = "VerfahrensKennungLesen"
		' There are ten names for ten arguments, in the order of the helper call. nNummer comes
		' first here and has no counterpart in VerfahrensKennungSchreiben.
		Static ParamName() As String = {"nNummer", "sKennung", "bTestDaten", "lVersandEinheitsTypNr", "sDateiName", "lVerfahrensNr", "sPhysischerDateiName", "bOhneAuftrag", "sDateiMuster", "sSpezifikation"}
		' The ten arguments below are in a fixed order, from nNummer first to sSpezifikation last.
		' RecordLesen maps its array slots 0 to 9 onto this same order.
		Try
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrv(CheckRef(), PROCEDURE_NAME, ParamName, nNummer, sKennung, bTestDaten, lVersandEinheitsTypNr, sDateiName, lVerfahrensNr, sPhysischerDateiName, bOhneAuftrag, sDateiMuster, sSpezifikation)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This returns four values in one server call through ByRef arguments. The four read-only
	''' properties of similar names further down each make a separate call.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IVerfahrensKennung.ModifikationsNachweisLesen
		Const PROCEDURE_NAME As String = "ModifikationsNachweisLesen"
		' These names keep the ü spelling, while the property getters below send
		' "get_ZeitHinzugefuegt" and "get_BenutzerHinzugefuegt" spelled with ue.
		Static ParamName() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		Try
			' The four ByRef arguments follow ParamName's order. Omitting one of them only means
			' the caller does not see that value.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef(), PROCEDURE_NAME, ParamName, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This takes the same fields as VerfahrensKennungLesen except nNummer, so the number is never
	''' written through this method. Omitted arguments are sent as Nothing.
	''' </summary>
	Public Sub VerfahrensKennungSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal bTestDaten As Object = Nothing, Optional ByVal lVersandEinheitsTypNr As Object = Nothing, Optional ByVal sDateiName As Object = Nothing, Optional ByVal lVerfahrensNr As Object = Nothing, Optional ByVal sPhysischerDateiName As Object = Nothing, Optional ByVal bOhneAuftrag As Object = Nothing, Optional ByVal sDateiMuster As Object = Nothing, Optional ByVal sSpezifikation As Object = Nothing) Implements IVerfahrensKennung.VerfahrensKennungSchreiben
		' The parameters are ByVal, so any value the server writes into them does not reach the
		' caller.
		Const PROCEDURE_NAME As String = "VerfahrensKennungSchreiben"
		' There are nine names, one fewer than in VerfahrensKennungLesen, and the list starts with
		' sKennung. The names and the arguments in the call below must stay position for position
		' in step.
		Static ParamName() As String = {"sKennung", "bTestDaten", "lVersandEinheitsTypNr", "sDateiName", "lVerfahrensNr", "sPhysischerDateiName", "bOhneAuftrag", "sDateiMuster", "sSpezifikation"}
		Try
			' Nine arguments go to the helper. Adding or removing a field means changing the
			' parameter list, ParamName and this call together, along with the Record structure,
			' RecordLesen and RecordSchreiben.
			ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvv(CheckRef(), PROCEDURE_NAME, ParamName, sKennung, bTestDaten, lVersandEinheitsTypNr, sDateiName, lVerfahrensNr, sPhysischerDateiName, bOhneAuftrag, sDateiMuster, sSpezifikation)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' The property is read-only: there is no put_Nummer, which matches the missing nNummer in
	''' VerfahrensKennungSchreiben. AddNew takes an nNummer argument, and NummerZiehen is a separate
	''' server call that returns an Integer.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IVerfahrensKennung.Nummer
		Get
			Const PROCEDURE_NAME As String = "get_Nummer"
			Static ParamName(-1) As String
			Try
				' Each read is a fresh server call and nothing is cached in this object. Two reads
				' in a row can therefore return different values if the server side changes in
				' between.
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' The value comes back as a String, not a date type, so any parsing of the time is left to the
	''' caller.
	''' </summary>
	Public ReadOnly Property ZeitHinzugefügt() As String Implements IVerfahrensKennung.ZeitHinzugefügt
		Get
			' The procedure name spells the umlaut as ue, unlike the property name. The server is
			' addressed by this string, not by the property name.
			Const PROCEDURE_NAME As String = "get_ZeitHinzugefuegt"
			Static ParamName(-1) As String
			Try
				' This uses the same helper as the other String getters, with no arguments.
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' As in ZeitHinzugefügt, the procedure name below spells the umlaut as ue. Renaming the
	''' property does not change what is sent to the server.
	''' </summary>
	Public ReadOnly Property BenutzerHinzugefügt() As String Implements IVerfahrensKennung.BenutzerHinzugefügt
		Get
			' This string must keep the ue spelling to address the same server procedure as
			' before. The property name above keeps the ü.
			Const PROCEDURE_NAME As String = "get_BenutzerHinzugefuegt"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' There is no umlaut here, so the property name and the procedure name match apart from the
	''' get_ prefix.
	''' </summary>
	Public ReadOnly Property ZeitModifiziert() As String Implements IVerfahrensKennung.ZeitModifiziert
		Get
			Const PROCEDURE_NAME As String = "get_ZeitModifiziert"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a read-only String with a single get_ procedure and no setter.
	''' </summary>
	Public ReadOnly Property BenutzerModifiziert() As String Implements IVerfahrensKennung.BenutzerModifiziert
		Get
			Const PROCEDURE_NAME As String = "get_BenutzerModifiziert"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' The getter sends get_Kennung and the setter sends put_Kennung. A value set here and one
	''' passed as sKennung to VerfahrensKennungSchreiben both go to the server, and this class keeps
	''' no copy of either.
	''' </summary>
	Public Property Kennung() As String Implements IVerfahrensKennung.Kennung
		Get
			Const PROCEDURE_NAME As String = "get_Kennung"
			Static ParamName(-1) As String
			Try
				' There are no arguments, so ParamName in this getter is the empty array.
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As String)
			' Setters send a single parameter named "value". The getter and setter of a property
			' each keep their own Static array.
			Const PROCEDURE_NAME As String = "put_Kennung"
			Static ParamName() As String = {"value"}
			Try
				' The String value is forwarded as given. A Nothing string is sent as Nothing,
				' because no conversion happens here.
				ClntOrbHelper.prc_vs(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This property is typed Boolean. Each type here pairs with its own helpers: fnb_ and prc_vb
	''' for Boolean, fns_ and prc_vs for String, fnl_ and prc_vl for Integer, and fnf_ and prc_vf
	''' for Single. Changing a property's type therefore means changing both of its helpers.
	''' </summary>
	Public Property TestDaten() As Boolean Implements IVerfahrensKennung.TestDaten
		Get
			Const PROCEDURE_NAME As String = "get_TestDaten"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Boolean)
			Const PROCEDURE_NAME As String = "put_TestDaten"
			Static ParamName() As String = {"value"}
			Try
				' Value is a Boolean, so the server always receives True or False here and never
				' Nothing, unlike the optional Object parameters of the methods.
				ClntOrbHelper.prc_vb(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This Integer property uses the same getter and setter helpers as VerfahrensNr and
	''' AbsolutePosition.
	''' </summary>
	Public Property VersandEinheitsTypNr() As Integer Implements IVerfahrensKennung.VersandEinheitsTypNr
		Get
			Const PROCEDURE_NAME As String = "get_VersandEinheitsTypNr"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const PROCEDURE_NAME As String = "put_VersandEinheitsTypNr"
			Static ParamName() As String = {"value"}
			Try
				' Value is an Integer, so it always carries a number. There is no way to send
				' Nothing through this setter.
				ClntOrbHelper.prc_vl(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' DateiName and PhysischerDateiName are separate server properties with separate procedure
	''' names. Setting one here does not touch the other.
	''' </summary>
	Public Property DateiName() As String Implements IVerfahrensKennung.DateiName
		Get
			Const PROCEDURE_NAME As String = "get_DateiName"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As String)
			Const PROCEDURE_NAME As String = "put_DateiName"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This Integer property is read with get_VerfahrensNr and written with put_VerfahrensNr, each
	''' through its own Static name array.
	''' </summary>
	Public Property VerfahrensNr() As Integer Implements IVerfahrensKennung.VerfahrensNr
		Get
			Const PROCEDURE_NAME As String = "get_VerfahrensNr"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const PROCEDURE_NAME As String = "put_VerfahrensNr"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This String property has the same getter and setter pattern as DateiName, only with
	''' different procedure names.
	''' </summary>
	Public Property PhysischerDateiName() As String Implements IVerfahrensKennung.PhysischerDateiName
		Get
			Const PROCEDURE_NAME As String = "get_PhysischerDateiName"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As String)
			Const PROCEDURE_NAME As String = "put_PhysischerDateiName"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' Like TestDaten, this is a Boolean property, so its setter can only send True or False.
	''' </summary>
	Public Property OhneAuftrag() As Boolean Implements IVerfahrensKennung.OhneAuftrag
		Get
			Const PROCEDURE_NAME As String = "get_OhneAuftrag"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Boolean)
			Const PROCEDURE_NAME As String = "put_OhneAuftrag"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vb(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This is the last typed field property. No property here exposes sSpezifikation; that field
	''' is reached only through VerfahrensKennungLesen, VerfahrensKennungSchreiben and the Record
	''' methods.
	''' </summary>
	Public Property DateiMuster() As String Implements IVerfahrensKennung.DateiMuster
		Get
			Const PROCEDURE_NAME As String = "get_DateiMuster"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As String)
			Const PROCEDURE_NAME As String = "put_DateiMuster"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This is the default property, so obj("Name") reads or writes the field named by sFeldName
	''' through get_Feld and put_Feld.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IVerfahrensKennung.Feld
		Get
			' sFeldName is sent as a string, and this code does not check it against any list of
			' field names. Which names are accepted is decided by the server.
			Const PROCEDURE_NAME As String = "get_Feld"
			Static ParamName() As String = {"sFeldName"}
			Try
				' The value comes back untyped as Object, whatever field was named.
				Return ClntOrbHelper.fnv_vs(CheckRef(), PROCEDURE_NAME, ParamName, sFeldName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Object)
			' The setter sends the name and the value together in one server call.
			Const PROCEDURE_NAME As String = "put_Feld"
			' The field name goes first and the value second, matching the argument order of the
			' call below.
			Static ParamName() As String = {"sFeldName", "value"}
			Try
				' Value is an Object, so any Variant the caller assigns goes out as given,
				' including Nothing.
				ClntOrbHelper.prc_vsvv(CheckRef(), PROCEDURE_NAME, ParamName, sFeldName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This returns an untyped Object, unlike ObjektEintrag below, which is typed String.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements IVerfahrensKennung.ObjektKennung
		Get
			Const PROCEDURE_NAME As String = "get_ObjektKennung"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a String getter with no arguments and no setter.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements IVerfahrensKennung.ObjektEintrag
		Get
			Const PROCEDURE_NAME As String = "get_ObjektEintrag"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' Like ObjektKennung, this returns Object and does not convert the result.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object Implements IVerfahrensKennung.ObjektKriterien
		Get
			Const PROCEDURE_NAME As String = "get_ObjektKriterien"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' sFelder is optional and untyped. When omitted it is sent as Nothing, the same as an explicit
	''' Nothing.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerfahrensKennung.RecordSetAusgabe
		Const PROCEDURE_NAME As String = "RecordSetAusgabe"
		Static ParamName() As String = {"sFelder"}
		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), PROCEDURE_NAME, ParamName, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' sSessionId is required and typed String. This class does not store it; the value goes only
	''' into this one server call.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IVerfahrensKennung.OpenObject
		Const PROCEDURE_NAME As String = "OpenObject"
		Static ParamName() As String = {"sSessionId"}
		Try
			ClntOrbHelper.prc_vs(CheckRef(), PROCEDURE_NAME, ParamName, sSessionId)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This sends no arguments. The class keeps no record of whether OpenObject was called before,
	''' so that order is not checked here.
	''' </summary>
	Public Sub CloseObject() Implements IVerfahrensKennung.CloseObject
		Const PROCEDURE_NAME As String = "CloseObject"
		Static ParamName(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' All three arguments are optional and arrive at the server as Nothing when omitted.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVerfahrensKennung.OpenRecordSet
		' The parameters are Object rather than String or Boolean, so an omitted bNoReadFirst is
		' sent as Nothing instead of False. The server can therefore tell "not given" apart from
		' an explicit False.
		Const PROCEDURE_NAME As String = "OpenRecordSet"
		Static ParamName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			' The three arguments follow ParamName: sWhere, then sSortedBy, then bNoReadFirst.
			ClntOrbHelper.prc_vvvvvv(CheckRef(), PROCEDURE_NAME, ParamName, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This has no arguments. This class tracks no open record set, so calling it without a prior
	''' OpenRecordSet is not caught on this side.
	''' </summary>
	Public Sub CloseRecordSet() Implements IVerfahrensKennung.CloseRecordSet
		Const PROCEDURE_NAME As String = "CloseRecordSet"
		Static ParamName(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This is an Integer-returning call of its own. Its result is not derived from
	''' ObjektLeseFelder on the client side.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer Implements IVerfahrensKennung.ObjektLeseFelderAnzahl
		Const PROCEDURE_NAME As String = "ObjektLeseFelderAnzahl"
		Static ParamName(-1) As String
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' Like ObjektLeseFelderAnzahl, this is its own server call returning an Integer.
	''' </summary>
	Public Function ObjektSchreibFelderAnzahl() As Integer Implements IVerfahrensKennung.ObjektSchreibFelderAnzahl
		Const PROCEDURE_NAME As String = "ObjektSchreibFelderAnzahl"
		Static ParamName(-1) As String
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This is a parameterized property. sFelder is sent with both the read and the write, and the
	''' setter sends it ahead of the new value.
	''' </summary>
	Property RecordSet(ByVal sFelder As Object) As Object Implements IVerfahrensKennung.RecordSet
		Set(ByVal Value As Object)
			' sFelder comes from the property's index, so obj.RecordSet(f) = v sends f first and v
			' second.
			Const PROCEDURE_NAME As String = "put_RecordSet"
			Static ParamName() As String = {"sFelder", "value"}
			Try
				ClntOrbHelper.prc_vvvv(CheckRef(), PROCEDURE_NAME, ParamName, sFelder, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
		Get
			' Reading sends only sFelder, under its own Static array that holds one name instead
			' of two.
			Const PROCEDURE_NAME As String = "get_RecordSet"
			Static ParamName() As String = {"sFelder"}
			Try
				Return ClntOrbHelper.fnv_vv(CheckRef(), PROCEDURE_NAME, ParamName, sFelder)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' sFelder is optional here, unlike the index of the RecordSet property. When omitted it is
	''' sent as Nothing.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerfahrensKennung.Objekt
		Const PROCEDURE_NAME As String = "Objekt"
		Static ParamName() As String = {"sFelder"}
		Try
			Return ClntOrbHelper.fnv_vv(CheckRef(), PROCEDURE_NAME, ParamName, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This returns an untyped Object with no arguments.
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements IVerfahrensKennung.Liste
		Get
			Const PROCEDURE_NAME As String = "get_Liste"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnv_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef String, so the helper can assign a new value to the caller's variable. Where
	''' is ByVal. Unlike FelderLesen, the field argument here must be a String.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVerfahrensKennung.FeldLesen
		Const PROCEDURE_NAME As String = "FeldLesen"
		Static ParamName() As String = {"Feld", "Where"}
		Try
			Return ClntOrbHelper.fnv_rsvs(CheckRef(), PROCEDURE_NAME, ParamName, Feld, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' Felder is an untyped Object and Where is a String. The procedure name is the only thing that
	''' tells this call apart from RecordSetLesen below.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerfahrensKennung.FelderLesen
		Const PROCEDURE_NAME As String = "FelderLesen"
		Static ParamName() As String = {"Felder", "Where"}
		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), PROCEDURE_NAME, ParamName, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This has the same signature and helper as FelderLesen and sends the name "RecordSetLesen".
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerfahrensKennung.RecordSetLesen
		Const PROCEDURE_NAME As String = "RecordSetLesen"
		Static ParamName() As String = {"Felder", "Where"}
		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef(), PROCEDURE_NAME, ParamName, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This is an Integer position. The setter sends any Integer, including negative ones, without
	''' a range check here.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IVerfahrensKennung.AbsolutePosition
		Get
			Const PROCEDURE_NAME As String = "get_AbsolutePosition"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Integer)
			Const PROCEDURE_NAME As String = "put_AbsolutePosition"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' Each read of BOF or EOF is a separate server call, so loops that test them on every step
	''' make one call per test.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean Implements IVerfahrensKennung.BOF
		Get
			Const PROCEDURE_NAME As String = "get_BOF"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' Count and RowCount below are two distinct server procedures. This code does not relate their
	''' values.
	''' </summary>
	Public ReadOnly Property Count() As Integer Implements IVerfahrensKennung.Count
		Get
			Const PROCEDURE_NAME As String = "get_Count"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a Boolean getter with no arguments and no setter.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IVerfahrensKennung.EOF
		Get
			Const PROCEDURE_NAME As String = "get_EOF"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a read-only Boolean with no put_ procedure.
	''' </summary>
	Public ReadOnly Property LockEdits() As Boolean Implements IVerfahrensKennung.LockEdits
		Get
			Const PROCEDURE_NAME As String = "get_LockEdits"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' NameEnvironment, NameConnection and NameRecordSet are three separate String getters, each
	''' with its own procedure name.
	''' </summary>
	Public ReadOnly Property NameEnvironment() As String Implements IVerfahrensKennung.NameEnvironment
		Get
			Const PROCEDURE_NAME As String = "get_NameEnvironment"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a read-only String with no arguments.
	''' </summary>
	Public ReadOnly Property NameConnection() As String Implements IVerfahrensKennung.NameConnection
		Get
			Const PROCEDURE_NAME As String = "get_NameConnection"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is a read-only String with no arguments.
	''' </summary>
	Public ReadOnly Property NameRecordSet() As String Implements IVerfahrensKennung.NameRecordSet
		Get
			Const PROCEDURE_NAME As String = "get_NameRecordSet"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fns_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is the only Single-typed property in the class, and it uses fnf_ and prc_vf. The setter
	''' sends any Single without checking its range.
	''' </summary>
	Public Property PercentPosition() As Single Implements IVerfahrensKennung.PercentPosition
		Get
			Const PROCEDURE_NAME As String = "get_PercentPosition"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnf_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
		Set(ByVal Value As Single)
			Const PROCEDURE_NAME As String = "put_PercentPosition"
			Static ParamName() As String = {"value"}
			Try
				ClntOrbHelper.prc_vf(CheckRef(), PROCEDURE_NAME, ParamName, Value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Set
	End Property

	''' <summary>
	''' This is a read-only Boolean with no arguments.
	''' </summary>
	Public ReadOnly Property Restartable() As Boolean Implements IVerfahrensKennung.Restartable
		Get
			Const PROCEDURE_NAME As String = "get_Restartable"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is read-only, with no setter.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements IVerfahrensKennung.RowCount
		Get
			Const PROCEDURE_NAME As String = "get_RowCount"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This is typed Integer, not Boolean like LockEdits and Restartable, so callers receive a
	''' number rather than True or False.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer Implements IVerfahrensKennung.Updatable
		Get
			Const PROCEDURE_NAME As String = "get_Updatable"
			Static ParamName(-1) As String
			Try
				Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
			End Try
		End Get
	End Property

	''' <summary>
	''' This returns an Integer. Each call is a new server call, so calling it twice sends two
	''' requests.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IVerfahrensKennung.NummerZiehen
		Const PROCEDURE_NAME As String = "NummerZiehen"
		Static ParamName(-1) As String
		Try
			Return ClntOrbHelper.fnl_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Function

	''' <summary>
	''' This class keeps no edit state. Whether Edit must come before Update is not checked here.
	''' </summary>
	Public Sub Edit() Implements IVerfahrensKennung.Edit
		Const PROCEDURE_NAME As String = "Edit"
		Static ParamName(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' When nNummer is omitted, the server receives Nothing.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVerfahrensKennung.AddNew
		' nNummer is an Object, so an omitted number is sent as Nothing rather than 0.
		Const PROCEDURE_NAME As String = "AddNew"
		Static ParamName() As String = {"nNummer"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), PROCEDURE_NAME, ParamName, nNummer)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This sends no arguments. Which pending changes exist is not tracked in this class.
	''' </summary>
	Public Sub Update() Implements IVerfahrensKennung.Update
		Const PROCEDURE_NAME As String = "Update"
		Static ParamName(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' This sends no arguments and gives no result. Only an exception tells the caller that the
	''' delete failed.
	''' </summary>
	Public Sub Delete() Implements IVerfahrensKennung.Delete
		Const PROCEDURE_NAME As String = "Delete"
		Static ParamName(-1) As String
		Try
			ClntOrbHelper.prc_(CheckRef(), PROCEDURE_NAME, ParamName)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' When KennungLesen is omitted it is sent as Nothing, as in the other Move methods below.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVerfahrensKennung.Move
		' nZeilen is a required Integer and is sent without a range check, so 0 and negative
		' values reach the server unchanged.
		Const PROCEDURE_NAME As String = "Move"
		Static ParamName() As String = {"nZeilen", "KennungLesen"}
		Try
			' nZeilen comes first and KennungLesen second, matching ParamName.
			ClntOrbHelper.prc_vlvv(CheckRef(), PROCEDURE_NAME, ParamName, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape. Each takes only the optional
	''' KennungLesen and differs only in the procedure name.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVerfahrensKennung.MoveFirst
		Const PROCEDURE_NAME As String = "MoveFirst"
		Static ParamName() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), PROCEDURE_NAME, ParamName, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVerfahrensKennung.MoveLast
		Const PROCEDURE_NAME As String = "MoveLast"
		Static ParamName() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), PROCEDURE_NAME, ParamName, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVerfahrensKennung.MoveNext
		Const PROCEDURE_NAME As String = "MoveNext"
		Static ParamName() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), PROCEDURE_NAME, ParamName, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVerfahrensKennung.MovePrevious
		Const PROCEDURE_NAME As String = "MovePrevious"
		Static ParamName() As String = {"KennungLesen"}
		Try
			ClntOrbHelper.prc_vv(CheckRef(), PROCEDURE_NAME, ParamName, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	''' <summary>
	''' Unlike Move, Requery has no optional argument, so nZeilen is its only parameter.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IVerfahrensKennung.Requery
		Const PROCEDURE_NAME As String = "Requery"
		Static ParamName() As String = {"nZeilen"}
		Try
			ClntOrbHelper.prc_vl(CheckRef(), PROCEDURE_NAME, ParamName, nZeilen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, (-2146828288 + ex.number))
		End Try
	End Sub

	REM für COM Kompatibilität
	Overloads Overrides Property StringRef() As String Implements IVerfahrensKennung.StringRef
		Get
			' This is overridden only so the base member can carry Implements
			' IVerfahrensKennung.StringRef. Reading and writing go straight to the base.
			Return MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			' The setter writes straight to the base property and makes no server call.
			MyBase.StringRef = Value
		End Set
	End Property

	REM für COM Kompatibilität
	Overloads Overrides Property NoDestroy() As Boolean Implements IVerfahrensKennung.NoDestroy
		Get
			' This is overridden only so the base member can carry Implements
			' IVerfahrensKennung.NoDestroy. Reading and writing go straight to the base.
			Return MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			' This writes straight to the base without any conversion or server call.
			MyBase.NoDestroy = Value
		End Set
	End Property


#Region "Struct Record"

	''' <summary>
	''' The fields are those of VerfahrensKennungLesen, in the same order. The structure is hidden
	''' from COM and used by .NET callers through RecordLesen and RecordSchreiben.
	''' </summary>
	<Serializable(), ComVisible(False)> Public Structure Record

		''' <summary>
		''' A default Record has 0 in its Integer fields, False in its Boolean fields and Nothing in
		''' its String fields. RecordSchreiben sends those values exactly as they are.
		''' </summary>
		Public nNummer As Integer
		Public sKennung As String
		Public bTestDaten As Boolean
		Public lVersandEinheitsTypNr As Integer
		Public sDateiName As String
		Public lVerfahrensNr As Integer
		Public sPhysischerDateiName As String
		Public bOhneAuftrag As Boolean
		Public sDateiMuster As String
		''' <summary>
		''' This field has no counterpart property in this class. It travels only through the Lesen
		''' and Schreiben methods.
		''' </summary>
		Public sSpezifikation As String

	End Structure

	''' <summary>
	''' This reads one record in a single server call and converts the untyped results into typed
	''' fields.
	''' </summary>
	<ComVisible(False)> _
	Public Function RecordLesen() As Record
		' An upper bound of 9 gives ten slots, one for each ByRef parameter of
		' VerfahrensKennungLesen, in its order.
		Dim vAParam(9) As Object
		' Array elements are variables, so passing them to ByRef parameters lets
		' VerfahrensKennungLesen write its results straight into vAParam.
		VerfahrensKennungLesen(vAParam(0), vAParam(1), vAParam(2), vAParam(3), vAParam(4), vAParam(5), vAParam(6), vAParam(7), vAParam(8), vAParam(9))
		' Slots left as Nothing convert to 0, an empty string or False. Convert throws for values
		' it cannot convert, for example DBNull to Int32 (InvalidCastException) or a number
		' outside the Int32 range (OverflowException). These exceptions are not turned into
		' COMException here. A Double is rounded to the nearest integer with ties to even, so 2.5
		' gives 2.
		Return New Record() With {.nNummer = Convert.ToInt32(vAParam(0)), .sKennung = Convert.ToString(vAParam(1)), .bTestDaten = Convert.ToBoolean(vAParam(2)), .lVersandEinheitsTypNr = Convert.ToInt32(vAParam(3)), .sDateiName = Convert.ToString(vAParam(4)), .lVerfahrensNr = Convert.ToInt32(vAParam(5)), .sPhysischerDateiName = Convert.ToString(vAParam(6)), .bOhneAuftrag = Convert.ToBoolean(vAParam(7)), .sDateiMuster = Convert.ToString(vAParam(8)), .sSpezifikation = Convert.ToString(vAParam(9))}
	End Function

	''' <summary>
	''' This writes all fields of r in one server call.
	''' </summary>
	<ComVisible(False)> _
	Public Sub RecordSchreiben(ByVal r As Record)
		' Assigning to an Object local gives VerfahrensKennungSchreiben the same value it would
		' get from r.sKennung directly. A Nothing string in r is sent as Nothing, which the server
		' cannot tell apart from an omitted argument.
		Dim vKennung As Object = r.sKennung
		' r.nNummer is not passed, so this method never writes a record's number.
		VerfahrensKennungSchreiben(vKennung, r.bTestDaten, r.lVersandEinheitsTypNr, r.sDateiName, r.lVerfahrensNr, r.sPhysischerDateiName, r.bOhneAuftrag, r.sDateiMuster, r.sSpezifikation)
	End Sub

#End Region

End Class
