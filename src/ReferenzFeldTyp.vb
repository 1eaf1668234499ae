' Client-side proxy that exposes a reference field type record to COM and forwards nearly every
' operation to a remote object through ClntOrbHelper. Each remote member fixes an operation name
' and a static list of argument names, then passes both with CheckRef and the arguments to a
' ClntOrbHelper overload that matches its signature. Any PCSVBException is turned into a
' COMException whose HRESULT is &H800A0000 plus the error number, while other exceptions pass
' through untouched. The private IReferenzFeldTyp members at the end forward to the public ones,
' so COM clients using the default interface take exactly the same path. Record, with RecordLesen
' and RecordSchreiben, gives .NET callers a typed snapshot built on the bulk read and write calls,
' and StringRef, NoDestroy, getId and ClassName stay local without any remote call.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports vborb.net

<
Guid("9A9B0CD2-055F-5427-91B2-F6213B4055CD"),
ComVisible(True),
ProgId("PriteRia.ReferenzFeldTyp"),
ClassInterface(ClassInterfaceType.None),
ComDefaultInterface(GetType(IReferenzFeldTyp))>
Public NotInheritable Class ReferenzFeldTyp
Inherits IXRORIOObject
Implements IReferenzFeldTyp

	''' <summary>
	''' Returned by getId without a remote call; it carries a scope prefix and a version suffix,
	''' unlike _sClassName, so the two constants are not interchangeable.
	''' </summary>
	Private Const sTypeId As String = "IDL:IXRORIO/ReferenzFeldTyp:1.0"
	Private Const _sClassName As String = "ReferenzFeldTyp"
	
	''' <summary>
	''' Overrides the base class identity hook with the constant above, answering locally.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	''' <summary>
	''' Protected override supplying the short class name; kept separate from sTypeId and also
	''' answered locally.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As  String
		Get
			ClassName = _sClassName
		End Get
	End Property

	'Decode _Export
	Public Function Export(Optional  isStruktur As Object = Nothing) As Object
		' Remote operation name equals the .NET name here; compare Import, whose remote name
		' carries a leading underscore.
		Const sFunctionName As String = "Export"
		' Static local, so the array is created once per instance and reused on later calls; its
		' entries line up one-to-one with the values passed after it.
		Static sArgNames As String() = New String() {"isStruktur"}
		
		Try
			' isStruktur is forwarded as given, Nothing when omitted, and the helper's result
			' becomes the return value unchanged.
			Export = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, sArgNames,  isStruktur)
		Catch e As PCSVBException
			' The mapping used by every remote member: a PCSVBException with number 13 becomes a
			' COMException with HRESULT &H800A000D and the exception's description as message, so
			' subtracting &H800A0000 recovers the original number; only PCSVBException is
			' translated.
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	'Decode _Import
	Public Sub Import( vVorgabe As Object,  Optional ByVal  vDummy As Object = Nothing)
		' The remote operation is named _Import, not Import; renaming this constant to match the
		' method would address a different remote operation.
		Const sFunctionName As String = "_Import"
		' vDummy is listed and sent even when omitted, so the helper always receives two named
		' arguments.
		Static sArgNames As String() = New String() {"vVorgabe", "vDummy"}
		
		Try
			 ' No result is returned; a failure shows only as the translated exception.
			 ClntOrbHelper.prc_vvvv(CheckRef, sFunctionName, sArgNames,  vVorgabe,  vDummy)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	'Decode ObjektLeseFelder
	Public Function ObjektLeseFelder() As Object
		Const sFunctionName As String = "ObjektLeseFelder"
		' Empty name array because the remote operation takes no arguments; the result comes back
		' as an untyped Object.
		Static sArgNames As String() = New String() {}
		
		Try
			' ObjektLeseFelderAnzahl asks the remote side for a count in a separate call rather
			' than counting this result.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	'Decode ObjektSchreibFelder
	Public Function ObjektSchreibFelder() As Object
		Const sFunctionName As String = "ObjektSchreibFelder"
		Static sArgNames As String() = New String() {}
		
		Try
			' Same shape as ObjektLeseFelder for the writable field set; ObjektSchreibFelderAnzahl
			' is the matching separate count call.
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	'Decode ObjektIdentifikationsFelder
	Public Function ObjektIdentifikationsFelder() As Object
		Const sFunctionName As String = "ObjektIdentifikationsFelder"
		Static sArgNames As String() = New String() {}
		
		Try
			' Returned exactly as received; nothing in this class interprets the result.
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	'Decode ReferenzFeldTypLesen
	Public Sub ReferenzFeldTypLesen(Optional ByRef nNummer As Object = Nothing,  Optional ByRef sKennung As Object = Nothing,  Optional ByRef lReferenzObjektTypNr As Object = Nothing,  Optional ByRef lSequenzNr As Object = Nothing,  Optional ByRef sFeldNameDB As Object = Nothing,  Optional ByRef sFeldNameAnzeige As Object = Nothing,  Optional ByRef lReferenzFeldNr As Object = Nothing,  Optional ByRef sFeldTyp As Object = Nothing,  Optional ByRef sFeldVerarbeitung As Object = Nothing,  Optional ByRef lFeldPosAb As Object = Nothing,  Optional ByRef lFeldLänge As Object = Nothing,  Optional ByRef lFeldFunktion As Object = Nothing)
		Const sFunctionName As String = "ReferenzFeldTypLesen"
		' Twelve names, one per ByRef parameter in declaration order; RecordLesen depends on this
		' same order when it reads props(0) to props(11).
		Static sArgNames As String() = New String() {"nNummer", "sKennung", "lReferenzObjektTypNr", "lSequenzNr", "sFeldNameDB", "sFeldNameAnzeige", "lReferenzFeldNr", "sFeldTyp", "sFeldVerarbeitung", "lFeldPosAb", "lFeldLänge", "lFeldFunktion"}
		
		Try
			 ' All twelve arguments go ByRef, so whatever the helper stores into them reaches the
			 ' caller's variables; omitted optional ByRef parameters bind to temporaries the
			 ' caller never sees.
			 ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, sFunctionName, sArgNames, nNummer, sKennung, lReferenzObjektTypNr, lSequenzNr, sFeldNameDB, sFeldNameAnzeige, lReferenzFeldNr, sFeldTyp, sFeldVerarbeitung, lFeldPosAb, lFeldLänge, lFeldFunktion)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	'Decode ModifikationsNachweisLesen
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,  Optional ByRef sBenutzerHinzugefügt As Object = Nothing,  Optional ByRef sZeitModifiziert As Object = Nothing,  Optional ByRef sBenutzerModifiziert As Object = Nothing)
		Const sFunctionName As String = "ModifikationsNachweisLesen"
		' Four names matching the four ByRef parameters, in the same order.
		Static sArgNames As String() = New String() {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		
		Try
			 ' Reads all four values in one round trip; the separate ZeitHinzugefügt,
			 ' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert properties cost one
			 ' remote call each.
			 ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFunctionName, sArgNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	'Decode ReferenzFeldTypSchreiben
	Public Sub ReferenzFeldTypSchreiben( Optional  sKennung As Object = Nothing,  Optional  lReferenzObjektTypNr As Object = Nothing,  Optional  lSequenzNr As Object = Nothing,  Optional  sFeldNameDB As Object = Nothing,  Optional  sFeldNameAnzeige As Object = Nothing,  Optional  lReferenzFeldNr As Object = Nothing,  Optional  sFeldTyp As Object = Nothing,  Optional  sFeldVerarbeitung As Object = Nothing,  Optional  lFeldPosAb As Object = Nothing,  Optional  lFeldLänge As Object = Nothing,  Optional  lFeldFunktion As Object = Nothing)
		Const sFunctionName As String = "ReferenzFeldTypSchreiben"
		' Eleven names with no nNummer, so the number cannot be written through this call,
		' matching the read-only Nummer property.
		Static sArgNames As String() = New String() {"sKennung", "lReferenzObjektTypNr", "lSequenzNr", "sFeldNameDB", "sFeldNameAnzeige", "lReferenzFeldNr", "sFeldTyp", "sFeldVerarbeitung", "lFeldPosAb", "lFeldLänge", "lFeldFunktion"}
		
		Try
			 ' Every argument goes by value as Object, so integers from RecordSchreiben arrive
			 ' boxed; omitted parameters are sent as Nothing rather than dropped from the call.
			 ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvv(CheckRef, sFunctionName, sArgNames,  sKennung,  lReferenzObjektTypNr,  lSequenzNr,  sFeldNameDB,  sFeldNameAnzeige,  lReferenzFeldNr,  sFeldTyp,  sFeldVerarbeitung,  lFeldPosAb,  lFeldLänge,  lFeldFunktion)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' Read-only, with no put_Nummer; among the remote calls only AddNew and ReferenzFeldTypLesen
	''' carry a number argument.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			Const sFunctionName As String = "get_Nummer"
			Static sArgNames As String() = New String() {}
			Try
				' Each read is a fresh remote call with no caching, so reading it twice costs two
				' round trips and reflects the remote value at that moment.
				Nummer = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property ZeitHinzugefügt() As String
		Get
			' Remote getter name spells the umlaut as ue while the .NET property keeps it;
			' BenutzerHinzugefügt and FeldLänge follow the same rule.
			Const sFunctionName As String = "get_ZeitHinzugefuegt"
			Static sArgNames As String() = New String() {}
			Try
				' Returned as a String, so any date parsing is left to the caller.
				ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BenutzerHinzugefügt() As String
		Get
			' Same ue spelling in the remote name as ZeitHinzugefügt.
			Const sFunctionName As String = "get_BenutzerHinzugefuegt"
			Static sArgNames As String() = New String() {}
			Try
				BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property ZeitModifiziert() As String
		Get
			' Plain ASCII name, so the remote and .NET names agree apart from the get_ prefix.
			Const sFunctionName As String = "get_ZeitModifiziert"
			Static sArgNames As String() = New String() {}
			Try
				' Also a String; no conversion to a date value happens here.
				ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property BenutzerModifiziert() As String
		Get
			Const sFunctionName As String = "get_BenutzerModifiziert"
			Static sArgNames As String() = New String() {}
			Try
				' One remote call per read, like the other audit getters.
				BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Read/write properties pair a get_ call with a put_ call of the same suffix, and the setter
	''' sends only the new value under the argument name value.
	''' </summary>
	Public Property Kennung() As String
		Get
			Const sFunctionName As String = "get_Kennung"
			Static sArgNames As String() = New String() {}
			Try
				Kennung = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Const sFunctionName As String = "put_Kennung"
			Static sArgNames As String() = New String() {"value"}
			Try
				' The setter's outcome is judged only by the absence of an exception.
				ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Integer properties share the getter helper used by Nummer and Count and the setter helper
	''' used by Requery.
	''' </summary>
	Public Property ReferenzObjektTypNr() As Integer
		Get
			Const sFunctionName As String = "get_ReferenzObjektTypNr"
			Static sArgNames As String() = New String() {}
			Try
				ReferenzObjektTypNr = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_ReferenzObjektTypNr"
			Static sArgNames As String() = New String() {"value"}
			Try
				' No range check here: zero or negative numbers reach the remote side unchanged.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property SequenzNr() As Integer
		Get
			Const sFunctionName As String = "get_SequenzNr"
			Static sArgNames As String() = New String() {}
			Try
				' Same pattern as ReferenzObjektTypNr, one round trip per get.
				SequenzNr = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_SequenzNr"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Any Integer is forwarded without local validation.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Setting properties one by one costs one remote call per field; ReferenzFeldTypSchreiben or
	''' RecordSchreiben sends all writable fields in one call.
	''' </summary>
	Public Property FeldNameDB() As String
		Get
			Const sFunctionName As String = "get_FeldNameDB"
			Static sArgNames As String() = New String() {}
			Try
				FeldNameDB = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Const sFunctionName As String = "put_FeldNameDB"
			Static sArgNames As String() = New String() {"value"}
			Try
				' A Nothing value is handed to the helper as is; no empty-string substitution
				' happens here.
				ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property FeldNameAnzeige() As String
		Get
			Const sFunctionName As String = "get_FeldNameAnzeige"
			Static sArgNames As String() = New String() {}
			Try
				' Display name read as a String through the same helper as FeldNameDB.
				FeldNameAnzeige = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Const sFunctionName As String = "put_FeldNameAnzeige"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Sent with the argument name value, like every other simple setter.
				ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property ReferenzFeldNr() As Integer
		Get
			Const sFunctionName As String = "get_ReferenzFeldNr"
			Static sArgNames As String() = New String() {}
			Try
				' Integer getter, one round trip per read.
				ReferenzFeldNr = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_ReferenzFeldNr"
			Static sArgNames As String() = New String() {"value"}
			Try
				' No check that the number refers to an existing field; the remote side receives
				' it unchanged.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Stored and sent as free text; no check against permitted type codes exists in this class.
	''' </summary>
	Public Property FeldTyp() As String
		Get
			Const sFunctionName As String = "get_FeldTyp"
			Static sArgNames As String() = New String() {}
			Try
				FeldTyp = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Const sFunctionName As String = "put_FeldTyp"
			Static sArgNames As String() = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property FeldVerarbeitung() As String
		Get
			' String getter with one round trip per read.
			Const sFunctionName As String = "get_FeldVerarbeitung"
			Static sArgNames As String() = New String() {}
			Try
				FeldVerarbeitung = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Const sFunctionName As String = "put_FeldVerarbeitung"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Text is forwarded without trimming or validation.
				ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property FeldPosAb() As Integer
		Get
			Const sFunctionName As String = "get_FeldPosAb"
			Static sArgNames As String() = New String() {}
			Try
				' Integer position read remotely on each access.
				FeldPosAb = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_FeldPosAb"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Zero or negative positions are not rejected here.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property FeldLänge() As Integer
		Get
			' Remote names get_FeldLaenge and put_FeldLaenge replace ä with ae, while
			' ReferenzFeldTypLesen and ReferenzFeldTypSchreiben list the argument as lFeldLänge
			' with the umlaut; each spelling must stay where it is.
			Const sFunctionName As String = "get_FeldLaenge"
			Static sArgNames As String() = New String() {}
			Try
				FeldLänge = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_FeldLaenge"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Length is forwarded without local range checks.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Property FeldFunktion() As Integer
		Get
			Const sFunctionName As String = "get_FeldFunktion"
			Static sArgNames As String() = New String() {}
			Try
				' Integer getter like the other numeric field properties.
				FeldFunktion = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_FeldFunktion"
			Static sArgNames As String() = New String() {"value"}
			Try
				' Value sent as Integer under the argument name value.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Default indexed property, so obj("name") reads or writes a field by name; the name travels
	''' as an argument on both get_Feld and put_Feld.
	''' </summary>
	Default Public Property Feld(sFeldName As String) As Object
		Get
			Const sFunctionName As String = "get_Feld"
			Static sArgNames As String() = New String() {"sFeldName"}
			Try
				' The field name is not checked locally; an unknown name surfaces, if at all, as a
				' translated remote error.
				Feld = ClntOrbHelper.fnv_vs(CheckRef, sFunctionName, sArgNames, sFeldName)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Const sFunctionName As String = "put_Feld"
			' Name first, value second, matching the order in which both are passed to the helper.
			Static sArgNames As String() = New String() {"sFeldName", "value"}
			Try
				' value is Object, so any type reaches the remote side; no type checking happens
				' here.
				ClntOrbHelper.prc_vsvv(CheckRef, sFunctionName, sArgNames, sFeldName, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public ReadOnly Property ObjektKennung() As Object
		Get
			Const sFunctionName As String = "get_ObjektKennung"
			Static sArgNames As String() = New String() {}
			Try
				' Returned as an untyped Object straight from the remote call.
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property ObjektEintrag() As String
		Get
			Const sFunctionName As String = "get_ObjektEintrag"
			Static sArgNames As String() = New String() {}
			Try
				' Returned as a String straight from the remote call.
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Const sFunctionName As String = "get_ObjektKriterien"
			Static sArgNames As String() = New String() {}
			Try
				' Untyped Object result, passed through unchanged.
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object
		Const sFunctionName As String = "RecordSetAusgabe"
		Static sArgNames As String() = New String() {"sFelder"}
		
		Try
			' sFelder is optional and sent as Nothing when omitted.
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, sArgNames, sFelder)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	''' <summary>
	''' The session id is sent as a String; this class holds no state of its own, so pairing
	''' OpenObject with CloseObject is the caller's responsibility.
	''' </summary>
	Public Sub OpenObject(sSessionId As String)
		Const sFunctionName As String = "OpenObject"
		Static sArgNames As String() = New String() {"sSessionId"}
		
		Try
			ClntOrbHelper.prc_vs(CheckRef, sFunctionName, sArgNames, sSessionId)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub CloseObject()
		Const sFunctionName As String = "CloseObject"
		Static sArgNames As String() = New String() {}
		
		Try
			' No local flag is cleared; the only effect is the remote call.
			ClntOrbHelper.prc_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' sWhere, sSortedBy and bNoReadFirst are Object so each can be omitted; all three are still
	''' sent, as Nothing when omitted.
	''' </summary>
	Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)
		Const sFunctionName As String = "OpenRecordSet"
		Static sArgNames As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef, sFunctionName, sArgNames, sWhere, sSortedBy, bNoReadFirst)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub CloseRecordSet()
		Const sFunctionName As String = "CloseRecordSet"
		Static sArgNames As String() = New String() {}
		
		Try
			' Like CloseObject, this changes no local state.
			ClntOrbHelper.prc_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Function ObjektLeseFelderAnzahl() As Integer
		Const sFunctionName As String = "ObjektLeseFelderAnzahl"
		Static sArgNames As String() = New String() {}
		
		Try
			' A separate count call; it does not inspect the ObjektLeseFelder result.
			ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public Function ObjektSchreibFelderAnzahl() As Integer
		Const sFunctionName As String = "ObjektSchreibFelderAnzahl"
		Static sArgNames As String() = New String() {}
		
		Try
			' Counterpart of ObjektLeseFelderAnzahl for the writable fields.
			ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	''' <summary>
	''' Parameterised property: sFelder selects what is read or written, and the setter passes
	''' sFelder before the new value.
	''' </summary>
	Public Property RecordSet(sFelder As Object) As Object
		Get
			Const sFunctionName As String = "get_RecordSet"
			Static sArgNames As String() = New String() {"sFelder"}
			Try
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, sArgNames, sFelder)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Const sFunctionName As String = "put_RecordSet"
			Static sArgNames As String() = New String() {"sFelder", "value"}
			Try
				ClntOrbHelper.prc_vvvv(CheckRef, sFunctionName, sArgNames, sFelder, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public Function Objekt(Optional sFelder As Object = Nothing) As Object
		Const sFunctionName As String = "Objekt"
		Static sArgNames As String() = New String() {"sFelder"}
		
		Try
			' sFelder defaults to Nothing and is sent even when omitted.
			Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFunctionName, sArgNames, sFelder)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public ReadOnly Property Liste() As Object
		Get
			Const sFunctionName As String = "get_Liste"
			Static sArgNames As String() = New String() {}
			Try
				' Untyped result passed back unchanged.
				Liste = ClntOrbHelper.fnv_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Feld is ByRef, so the call can replace the caller's string; Where is passed by value.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, Where As String) As Object
		Const sFunctionName As String = "FeldLesen"
		Static sArgNames As String() = New String() {"Feld", "Where"}
		
		Try
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFunctionName, sArgNames, Feld, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public Function FelderLesen(Felder As Object, Where As String) As Object
		Const sFunctionName As String = "FelderLesen"
		Static sArgNames As String() = New String() {"Felder", "Where"}
		
		Try
			' Felder goes as Object and Where as String, both by value.
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFunctionName, sArgNames, Felder, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public Function RecordSetLesen(Felder As Object, Where As String) As Object
		Const sFunctionName As String = "RecordSetLesen"
		Static sArgNames As String() = New String() {"Felder", "Where"}
		
		Try
			' Same argument shape as FelderLesen; only the remote operation name differs.
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFunctionName, sArgNames, Felder, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public Property AbsolutePosition() As Integer
		Get
			Const sFunctionName As String = "get_AbsolutePosition"
			Static sArgNames As String() = New String() {}
			Try
				' Cursor position read remotely on every access.
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Const sFunctionName As String = "put_AbsolutePosition"
			Static sArgNames As String() = New String() {"value"}
			Try
				' The new position is forwarded without a bounds check against Count or RowCount.
				ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public ReadOnly Property BOF() As Boolean
		Get
			Const sFunctionName As String = "get_BOF"
			Static sArgNames As String() = New String() {}
			Try
				' Boolean read remotely each time it is tested.
				BOF = ClntOrbHelper.fnb_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property Count() As Integer
		Get
			Const sFunctionName As String = "get_Count"
			Static sArgNames As String() = New String() {}
			Try
				' Count and RowCount are separate remote getters; nothing here relates one to the
				' other.
				Count = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property EOF() As Boolean
		Get
			Const sFunctionName As String = "get_EOF"
			Static sArgNames As String() = New String() {}
			Try
				' A loop that calls MoveNext until EOF is True makes two round trips per row, one
				' for the move and one for this test.
				EOF = ClntOrbHelper.fnb_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property LockEdits() As Boolean
		Get
			Const sFunctionName As String = "get_LockEdits"
			Static sArgNames As String() = New String() {}
			Try
				' Boolean getter with no local caching.
				LockEdits = ClntOrbHelper.fnb_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property NameEnvironment() As String
		Get
			Const sFunctionName As String = "get_NameEnvironment"
			Static sArgNames As String() = New String() {}
			Try
				' String getter; one of three name getters that each make their own round trip.
				NameEnvironment = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property NameConnection() As String
		Get
			Const sFunctionName As String = "get_NameConnection"
			Static sArgNames As String() = New String() {}
			Try
				' Same shape as NameEnvironment.
				NameConnection = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property NameRecordSet() As String
		Get
			Const sFunctionName As String = "get_NameRecordSet"
			Static sArgNames As String() = New String() {}
			Try
				' Same shape as NameEnvironment.
				NameRecordSet = ClntOrbHelper.fns_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Single-precision value using its own getter and setter helpers, so a value such as 0.5 is
	''' not rounded to an integer on the way.
	''' </summary>
	Public Property PercentPosition() As Single
		Get
			Const sFunctionName As String = "get_PercentPosition"
			Static sArgNames As String() = New String() {}
			Try
				PercentPosition = ClntOrbHelper.fnf_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
		Set(ByVal value As Single)
			Const sFunctionName As String = "put_PercentPosition"
			Static sArgNames As String() = New String() {"value"}
			Try
				ClntOrbHelper.prc_vf(CheckRef, sFunctionName, sArgNames, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Set
	End Property

	Public ReadOnly Property Restartable() As Boolean
		Get
			Const sFunctionName As String = "get_Restartable"
			Static sArgNames As String() = New String() {}
			Try
				' Boolean getter, read remotely each time.
				Restartable = ClntOrbHelper.fnb_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	Public ReadOnly Property RowCount() As Integer
		Get
			Const sFunctionName As String = "get_RowCount"
			Static sArgNames As String() = New String() {}
			Try
				' Integer row count, fetched independently of Count.
				RowCount = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Returned as Integer, not Boolean, unlike BOF, EOF, LockEdits and Restartable.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer
		Get
			Const sFunctionName As String = "get_Updatable"
			Static sArgNames As String() = New String() {}
			Try
				Updatable = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, &H800A0000 + e.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Each call is a separate remote request returning an Integer, so two calls mean two requests.
	''' </summary>
	Public Function NummerZiehen() As Integer
		Const sFunctionName As String = "NummerZiehen"
		Static sArgNames As String() = New String() {}
		
		Try
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function

	Public Sub Edit()
		Const sFunctionName As String = "Edit"
		Static sArgNames As String() = New String() {}
		
		Try
			' No arguments; the outcome is judged only by the absence of an exception.
			ClntOrbHelper.prc_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' nNummer is optional and sent as Nothing when omitted.
	''' </summary>
	Public Sub AddNew(Optional nNummer As Object = Nothing)
		Const sFunctionName As String = "AddNew"
		Static sArgNames As String() = New String() {"nNummer"}
		
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, sArgNames, nNummer)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub Update()
		Const sFunctionName As String = "Update"
		Static sArgNames As String() = New String() {}
		
		Try
			' Takes no arguments; the remote side decides what is written.
			ClntOrbHelper.prc_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub Delete()
		Const sFunctionName As String = "Delete"
		Static sArgNames As String() = New String() {}
		
		Try
			' No confirmation or local check precedes the remote call.
			ClntOrbHelper.prc_(CheckRef, sFunctionName, sArgNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' nZeilen is a required Integer and KennungLesen an optional Object; both are always sent.
	''' </summary>
	Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing)
		Const sFunctionName As String = "Move"
		Static sArgNames As String() = New String() {"nZeilen", "KennungLesen"}
		
		Try
			ClntOrbHelper.prc_vlvv(CheckRef, sFunctionName, sArgNames, nZeilen, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' The four directional moves share one shape: a single optional KennungLesen, sent as Nothing
	''' when omitted.
	''' </summary>
	Public Sub MoveFirst(Optional KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveFirst"
		Static sArgNames As String() = New String() {"KennungLesen"}
		
		Try
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, sArgNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub MoveLast(Optional KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveLast"
		Static sArgNames As String() = New String() {"KennungLesen"}
		
		Try
			' Same shape as MoveFirst with a different remote name.
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, sArgNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub MoveNext(Optional KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MoveNext"
		Static sArgNames As String() = New String() {"KennungLesen"}
		
		Try
			' Same shape as MoveFirst with a different remote name.
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, sArgNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	Public Sub MovePrevious(Optional KennungLesen As Object = Nothing)
		Const sFunctionName As String = "MovePrevious"
		Static sArgNames As String() = New String() {"KennungLesen"}
		
		Try
			' Same shape as MoveFirst with a different remote name.
			ClntOrbHelper.prc_vv(CheckRef, sFunctionName, sArgNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' nZeilen is required here, unlike the optional arguments of OpenRecordSet.
	''' </summary>
	Public Sub Requery(nZeilen As Integer)
		Const sFunctionName As String = "Requery"
		Static sArgNames As String() = New String() {"nZeilen"}
		
		Try
			ClntOrbHelper.prc_vl(CheckRef, sFunctionName, sArgNames, nZeilen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub

	''' <summary>
	''' This only forwards to IXRORIOObject. No remote call and no error translation happen here,
	''' unlike the other members.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			Return MyBase.StringRef
		End Get
		Set(ByVal value As String)
			MyBase.StringRef = value
		End Set
	End Property

	''' <summary>
	''' This also only forwards to the base class. Any NoDestroy behaviour lives in IXRORIOObject,
	''' not in this proxy.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property

	' Structure for reading of properties
	<Serializable(),ComVisible(False)>
	Structure Record
		''' <summary>
		''' Fields follow ReferenzFeldTypLesen's parameter order, index 0 to 11 in RecordLesen;
		''' nNummer is filled on read but ignored by RecordSchreiben.
		''' </summary>
		Dim nNummer As Integer
		Dim sKennung As  String
		Dim lReferenzObjektTypNr As Integer
		Dim lSequenzNr As Integer
		Dim sFeldNameDB As  String
		Dim sFeldNameAnzeige As  String
		Dim lReferenzFeldNr As Integer
		Dim sFeldTyp As  String
		Dim sFeldVerarbeitung As  String
		Dim lFeldPosAb As Integer
		''' <summary>
		''' Same umlaut spelling as the lFeldLänge argument of the read and write calls.
		''' </summary>
		Dim lFeldLänge As Integer
		Dim lFeldFunktion As Integer
	End Structure

	' Property get
	<ComVisible(False)>
	Public Function RecordLesen() As Record
		' Twelve slots, indexes 0 to 11, one per ByRef argument of ReferenzFeldTypLesen.
		Dim props(11) As Object
		' Passing array elements ByRef lets the remote read write straight into the array, so one
		' round trip fills the whole record.
		ReferenzFeldTypLesen(props(0), props(1), props(2), props(3), props(4), props(5), props(6), props(7), props(8), props(9), props(10), props(11))
		' Convert.ToInt32 turns a Nothing slot into 0 and a numeric string such as "42" into 42,
		' but throws FormatException on non-numeric text; the order must match the name list in
		' ReferenzFeldTypLesen.
		RecordLesen = New Record With {
			.nNummer  =  Convert.ToInt32(props(0)),
			.sKennung =  Convert.ToString(props(1)),
			.lReferenzObjektTypNr  =  Convert.ToInt32(props(2)),
			.lSequenzNr  =  Convert.ToInt32(props(3)),
			.sFeldNameDB =  Convert.ToString(props(4)),
			.sFeldNameAnzeige =  Convert.ToString(props(5)),
			.lReferenzFeldNr  =  Convert.ToInt32(props(6)),
			.sFeldTyp =  Convert.ToString(props(7)),
			.sFeldVerarbeitung =  Convert.ToString(props(8)),
			.lFeldPosAb  =  Convert.ToInt32(props(9)),
			.lFeldLänge  =  Convert.ToInt32(props(10)),
			.lFeldFunktion  =  Convert.ToInt32(props(11))
		}
	End Function

	' Property put 
	<ComVisible(False)>
	Public Sub RecordSchreiben(r As Record)
		' Sends eleven fields in one call; r.nNummer is not sent because the write call has no
		' number parameter, so changing it in the structure has no remote effect.
		ReferenzFeldTypSchreiben(
			r.sKennung,
			r.lReferenzObjektTypNr,
			r.lSequenzNr,
			r.sFeldNameDB,
			r.sFeldNameAnzeige,
			r.lReferenzFeldNr,
			r.sFeldTyp,
			r.sFeldVerarbeitung,
			r.lFeldPosAb,
			r.lFeldLänge,
			r.lFeldFunktion
		)
	End Sub

	''' <summary>
	''' Explicit interface implementations forward to the public member of the same name, so calls
	''' through IReferenzFeldTyp get the same remote call and error translation.
	''' </summary>
	Function IReferenzFeldTyp_Export( Optional  isStruktur As Object = Nothing) As Object Implements IReferenzFeldTyp.Export
		Return Export(isStruktur)
	End Function

	Sub IReferenzFeldTyp_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IReferenzFeldTyp.Import
		' Both arguments pass through unchanged, so the remote name stays _Import.
		Import(vVorgabe, vDummy)
	End Sub

	Function IReferenzFeldTyp_ObjektLeseFelder() As Object Implements IReferenzFeldTyp.ObjektLeseFelder
		Return ObjektLeseFelder()
	End Function

	Function IReferenzFeldTyp_ObjektSchreibFelder() As Object Implements IReferenzFeldTyp.ObjektSchreibFelder
		Return ObjektSchreibFelder()
	End Function

	Function IReferenzFeldTyp_ObjektIdentifikationsFelder() As Object Implements IReferenzFeldTyp.ObjektIdentifikationsFelder
		Return ObjektIdentifikationsFelder()
	End Function

	''' <summary>
	''' ByRef is kept on every parameter so values written by the public method reach the interface
	''' caller.
	''' </summary>
	Sub IReferenzFeldTyp_ReferenzFeldTypLesen(Optional ByRef nNummer As object = nothing,  Optional ByRef sKennung As object = nothing,  Optional ByRef lReferenzObjektTypNr As object = nothing,  Optional ByRef lSequenzNr As object = nothing,  Optional ByRef sFeldNameDB As object = nothing,  Optional ByRef sFeldNameAnzeige As object = nothing,  Optional ByRef lReferenzFeldNr As object = nothing,  Optional ByRef sFeldTyp As object = nothing,  Optional ByRef sFeldVerarbeitung As object = nothing,  Optional ByRef lFeldPosAb As object = nothing,  Optional ByRef lFeldLänge As object = nothing,  Optional ByRef lFeldFunktion As object = nothing) Implements IReferenzFeldTyp.ReferenzFeldTypLesen
		ReferenzFeldTypLesen(nNummer, sKennung, lReferenzObjektTypNr, lSequenzNr, sFeldNameDB, sFeldNameAnzeige, lReferenzFeldNr, sFeldTyp, sFeldVerarbeitung, lFeldPosAb, lFeldLänge, lFeldFunktion)
	End Sub

	''' <summary>
	''' ByRef is preserved here too, so the four values read remotely reach the caller.
	''' </summary>
	Sub IReferenzFeldTyp_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As object = nothing,  Optional ByRef sBenutzerHinzugefügt As object = nothing,  Optional ByRef sZeitModifiziert As object = nothing,  Optional ByRef sBenutzerModifiziert As object = nothing) Implements IReferenzFeldTyp.ModifikationsNachweisLesen
		ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
	End Sub

	Sub IReferenzFeldTyp_ReferenzFeldTypSchreiben(Optional     sKennung As Object = Nothing,  Optional     lReferenzObjektTypNr As Object = Nothing,  Optional     lSequenzNr As Object = Nothing,  Optional     sFeldNameDB As Object = Nothing,  Optional     sFeldNameAnzeige As Object = Nothing,  Optional     lReferenzFeldNr As Object = Nothing,  Optional     sFeldTyp As Object = Nothing,  Optional     sFeldVerarbeitung As Object = Nothing,  Optional     lFeldPosAb As Object = Nothing,  Optional     lFeldLänge As Object = Nothing,  Optional     lFeldFunktion As Object = Nothing) Implements IReferenzFeldTyp.ReferenzFeldTypSchreiben
		' Forwards all eleven arguments in the same order, without nNummer.
		ReferenzFeldTypSchreiben(sKennung, lReferenzObjektTypNr, lSequenzNr, sFeldNameDB, sFeldNameAnzeige, lReferenzFeldNr, sFeldTyp, sFeldVerarbeitung, lFeldPosAb, lFeldLänge, lFeldFunktion)
	End Sub

	''' <summary>
	''' Interface properties are Private, reachable only through an IReferenzFeldTyp reference, and
	''' each get or set is one remote call via the public property.
	''' </summary>
	Private ReadOnly Property IReferenzFeldTyp_Nummer As Integer  Implements IReferenzFeldTyp.Nummer
		Get
		    return Nummer
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_ZeitHinzugefügt As  System.String  Implements IReferenzFeldTyp.ZeitHinzugefügt
		Get
		    return ZeitHinzugefügt
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_BenutzerHinzugefügt As  System.String  Implements IReferenzFeldTyp.BenutzerHinzugefügt
		Get
		    return BenutzerHinzugefügt
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_ZeitModifiziert As  System.String  Implements IReferenzFeldTyp.ZeitModifiziert
		Get
		    return ZeitModifiziert
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_BenutzerModifiziert As  System.String  Implements IReferenzFeldTyp.BenutzerModifiziert
		Get
		    return BenutzerModifiziert
		End Get
	End Property

	Private Property IReferenzFeldTyp_Kennung As  System.String  Implements IReferenzFeldTyp.Kennung
		Get
		    return Kennung
		End Get
		Set(ByVal Value As System.String)
			' Forwards to the public setter, which makes the put_Kennung remote call.
			Kennung = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_ReferenzObjektTypNr As Integer  Implements IReferenzFeldTyp.ReferenzObjektTypNr
		Get
		    return ReferenzObjektTypNr
		End Get
		Set(ByVal Value As Integer)
			' One remote call per assignment, via the public setter.
			ReferenzObjektTypNr = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_SequenzNr As Integer  Implements IReferenzFeldTyp.SequenzNr
		Get
		    return SequenzNr
		End Get
		Set(ByVal Value As Integer)
			SequenzNr = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldNameDB As  System.String  Implements IReferenzFeldTyp.FeldNameDB
		Get
		    return FeldNameDB
		End Get
		Set(ByVal Value As System.String)
			FeldNameDB = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldNameAnzeige As  System.String  Implements IReferenzFeldTyp.FeldNameAnzeige
		Get
		    return FeldNameAnzeige
		End Get
		Set(ByVal Value As System.String)
			FeldNameAnzeige = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_ReferenzFeldNr As Integer  Implements IReferenzFeldTyp.ReferenzFeldNr
		Get
		    return ReferenzFeldNr
		End Get
		Set(ByVal Value As Integer)
			ReferenzFeldNr = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldTyp As  System.String  Implements IReferenzFeldTyp.FeldTyp
		Get
		    return FeldTyp
		End Get
		Set(ByVal Value As System.String)
			FeldTyp = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldVerarbeitung As  System.String  Implements IReferenzFeldTyp.FeldVerarbeitung
		Get
		    return FeldVerarbeitung
		End Get
		Set(ByVal Value As System.String)
			FeldVerarbeitung = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldPosAb As Integer  Implements IReferenzFeldTyp.FeldPosAb
		Get
		    return FeldPosAb
		End Get
		Set(ByVal Value As Integer)
			FeldPosAb = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldLänge As Integer  Implements IReferenzFeldTyp.FeldLänge
		Get
		    return FeldLänge
		End Get
		Set(ByVal Value As Integer)
			' The public setter sends this under the remote name put_FeldLaenge.
			FeldLänge = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_FeldFunktion As Integer  Implements IReferenzFeldTyp.FeldFunktion
		Get
		    return FeldFunktion
		End Get
		Set(ByVal Value As Integer)
			FeldFunktion = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_Feld( sFeldName As  System.String) As Object  Implements IReferenzFeldTyp.Feld
		Get
		    ' The field name is kept for both get and set, so the indexer behaves as on the class.
		    return           Feld(sFeldName)
		End Get
		Set(ByVal Value As Object)
			Feld(sFeldName) = Value
		End Set
	End Property

	Private ReadOnly Property IReferenzFeldTyp_ObjektKennung As Object  Implements IReferenzFeldTyp.ObjektKennung
		Get
		    return ObjektKennung
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_ObjektEintrag As  System.String  Implements IReferenzFeldTyp.ObjektEintrag
		Get
		    return ObjektEintrag
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_ObjektKriterien As Object  Implements IReferenzFeldTyp.ObjektKriterien
		Get
		    return ObjektKriterien
		End Get
	End Property

	Function IReferenzFeldTyp_RecordSetAusgabe( Optional  sFelder As Object = Nothing) As Object Implements IReferenzFeldTyp.RecordSetAusgabe
		Return RecordSetAusgabe(sFelder)
	End Function

	Sub IReferenzFeldTyp_OpenObject( sSessionId As  System.String) Implements IReferenzFeldTyp.OpenObject
		OpenObject(sSessionId)
	End Sub

	Sub IReferenzFeldTyp_CloseObject() Implements IReferenzFeldTyp.CloseObject
		CloseObject()
	End Sub

	Sub IReferenzFeldTyp_OpenRecordSet( Optional     sWhere As Object = Nothing,  Optional     sSortedBy As Object = Nothing,  Optional     bNoReadFirst As Object = Nothing) Implements IReferenzFeldTyp.OpenRecordSet
		OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub

	Sub IReferenzFeldTyp_CloseRecordSet() Implements IReferenzFeldTyp.CloseRecordSet
		CloseRecordSet()
	End Sub

	Private Function IReferenzFeldTyp_ObjektLeseFelderAnzahl() As Integer Implements IReferenzFeldTyp.ObjektLeseFelderAnzahl
		Return ObjektLeseFelderAnzahl()
	End Function

	Private Function IReferenzFeldTyp_ObjektSchreibFelderAnzahl() As Integer Implements IReferenzFeldTyp.ObjektSchreibFelderAnzahl
		Return ObjektSchreibFelderAnzahl()
	End Function

	Private Function IReferenzFeldTyp_get_RecordSet( sFelder As Object) As Object Implements IReferenzFeldTyp.get_RecordSet
		' The interface declares the record-set accessor as two separate methods, both routed to
		' the parameterised RecordSet property.
		Return           RecordSet(sFelder)
	End Function
	Private Sub IReferenzFeldTyp_set_RecordSet( sFelder As Object, value As Object) Implements IReferenzFeldTyp.set_RecordSet
		' Keeps the sFelder-then-value order of the public setter.
		RecordSet(sFelder) = value
	End Sub

	Function IReferenzFeldTyp_Objekt( Optional     sFelder As Object = Nothing) As Object Implements IReferenzFeldTyp.Objekt
		Return Objekt(sFelder)
	End Function

	Private ReadOnly Property IReferenzFeldTyp_Liste As Object  Implements IReferenzFeldTyp.Liste
		Get
		    return Liste
		End Get
	End Property

	Private Function IReferenzFeldTyp_FeldLesen(ByRef Feld As  System.String, Where As  System.String) As Object Implements IReferenzFeldTyp.FeldLesen
		' Feld stays ByRef through this forwarder, so a change made by the remote call reaches the
		' interface caller.
		Return FeldLesen(Feld, Where)
	End Function

	Private Function IReferenzFeldTyp_FelderLesen( Felder As Object, Where As  System.String) As Object Implements IReferenzFeldTyp.FelderLesen
		Return FelderLesen(Felder, Where)
	End Function

	Private Function IReferenzFeldTyp_RecordSetLesen( Felder As Object, Where As  System.String) As Object Implements IReferenzFeldTyp.RecordSetLesen
		Return RecordSetLesen(Felder, Where)
	End Function

	Private Property IReferenzFeldTyp_AbsolutePosition As Integer  Implements IReferenzFeldTyp.AbsolutePosition
		Get
		    return AbsolutePosition
		End Get
		Set(Value As Integer)
			' Forwards to the public setter without any bounds check.
			AbsolutePosition = Value
		End Set
	End Property

	Private ReadOnly Property IReferenzFeldTyp_BOF As Boolean  Implements IReferenzFeldTyp.BOF
		Get
		    return BOF
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_Count As Integer  Implements IReferenzFeldTyp.Count
		Get
		    return Count
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_EOF As Boolean  Implements IReferenzFeldTyp.EOF
		Get
		    return EOF
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_LockEdits As Boolean  Implements IReferenzFeldTyp.LockEdits
		Get
		    return LockEdits
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_NameEnvironment As  System.String  Implements IReferenzFeldTyp.NameEnvironment
		Get
		    return NameEnvironment
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_NameConnection As  System.String  Implements IReferenzFeldTyp.NameConnection
		Get
		    return NameConnection
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_NameRecordSet As  System.String  Implements IReferenzFeldTyp.NameRecordSet
		Get
		    return NameRecordSet
		End Get
	End Property

	Private Property IReferenzFeldTyp_PercentPosition As Single  Implements IReferenzFeldTyp.PercentPosition
		Get
		    return PercentPosition
		End Get
		Set(Value As Single)
			PercentPosition = Value
		End Set
	End Property

	Private ReadOnly Property IReferenzFeldTyp_Restartable As Boolean  Implements IReferenzFeldTyp.Restartable
		Get
		    return Restartable
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_RowCount As Integer  Implements IReferenzFeldTyp.RowCount
		Get
		    return RowCount
		End Get
	End Property

	Private ReadOnly Property IReferenzFeldTyp_Updatable As Integer  Implements IReferenzFeldTyp.Updatable
		Get
		    ' Still an Integer here, matching the public Updatable property.
		    return Updatable
		End Get
	End Property


	Private Function IReferenzFeldTyp_NummerZiehen() As Integer Implements IReferenzFeldTyp.NummerZiehen
		Return NummerZiehen()
	End Function

	Private Sub IReferenzFeldTyp_Edit() Implements IReferenzFeldTyp.Edit
		Edit()
	End Sub

	Private Sub IReferenzFeldTyp_AddNew( Optional     nNummer As Object = Nothing) Implements IReferenzFeldTyp.AddNew
		' Omitted nNummer stays Nothing all the way to the remote call.
		AddNew(nNummer)
	End Sub

	Private Sub IReferenzFeldTyp_Update() Implements IReferenzFeldTyp.Update
		Update()
	End Sub

	Private Sub IReferenzFeldTyp_Delete() Implements IReferenzFeldTyp.Delete
		Delete()
	End Sub

	Private Sub IReferenzFeldTyp_Move(nZeilen As Integer,  Optional     KennungLesen As Object = Nothing) Implements IReferenzFeldTyp.Move
		' Forwards both arguments, with KennungLesen Nothing when omitted.
		Move(nZeilen, KennungLesen)
	End Sub

	Private Sub IReferenzFeldTyp_MoveFirst( Optional     KennungLesen As Object = Nothing) Implements IReferenzFeldTyp.MoveFirst
		MoveFirst(KennungLesen)
	End Sub

	Private Sub IReferenzFeldTyp_MoveLast( Optional     KennungLesen As Object = Nothing) Implements IReferenzFeldTyp.MoveLast
		MoveLast(KennungLesen)
	End Sub

	Private Sub IReferenzFeldTyp_MoveNext( Optional     KennungLesen As Object = Nothing) Implements IReferenzFeldTyp.MoveNext
		MoveNext(KennungLesen)
	End Sub

	Private Sub IReferenzFeldTyp_MovePrevious( Optional     KennungLesen As Object = Nothing) Implements IReferenzFeldTyp.MovePrevious
		MovePrevious(KennungLesen)
	End Sub

	Private Sub IReferenzFeldTyp_Requery( nZeilen As Integer) Implements IReferenzFeldTyp.Requery
		Requery(nZeilen)
	End Sub

'Siehe auch die Klasse IXRORIOObject
	Private Property IReferenzFeldTyp_StringRef As  System.String  Implements IReferenzFeldTyp.StringRef
		Get
		    ' Forwards to the overridden StringRef, which in turn reads IXRORIOObject's value
		    ' without a remote call.
		    return StringRef
		End Get
		Set(ByVal Value As System.String)
			StringRef = Value
		End Set
	End Property

	Private Property IReferenzFeldTyp_NoDestroy As Boolean  Implements IReferenzFeldTyp.NoDestroy
		Get
		    ' Like StringRef, this resolves locally through the base class property.
		    return NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			NoDestroy = Value
		End Set
	End Property

End Class
