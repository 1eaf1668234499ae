' Exposes a COM-visible client proxy in which every public member forwards its call, without local
' logic, to a remote object through ClntOrbHelper. Each call passes the reference from CheckRef(),
' a fixed remote method name and a per-member array of parameter names, followed by the arguments
' in that same order. A PCSVBException raised by the helper is rethrown as a COMException whose
' HRESULT is vbObjectError plus the remote error number, so COM callers see an ordinary error
' code. Only RecordLesen and RecordSchreiben do work locally, converting between the fifteen loose
' ByRef/ByVal arguments of DateiGruppeLesen/DateiGruppeSchreiben and the typed Record structure.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
''' <summary>
''' The fixed Guid and ProgId are the identity COM clients register and create this class by, so
''' changing either breaks existing clients. ClassInterfaceType.None means only IDateiGruppe is
''' exposed as the default interface, so a member must be declared there to be callable from COM.
''' </summary>
<ComVisible(True), Guid("FEED9227-3151-5FE5-A152-9581EA472415"), ProgId("PriteRia.DateiGruppe"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IDateiGruppe))> _
Public NotInheritable Class DateiGruppe
	Inherits PCSObject
	Implements IDateiGruppe
  ''' <summary>
  ''' Type identifier handed out by getId. It is kept apart from the COM ProgId above and must stay
  ''' in step with whatever the remote side expects for this type.
  ''' </summary>
  Const sTypeId As String = "IDL:PCS/DateiGruppe:1.0"
  Const _sClassName As String = "DateiGruppe"

	Public Overrides Function getId() As String
    Return sTypeId
  End Function
	
  ''' <summary>
  ''' Supplies the class name to PCSObject through the overridable ClassName property, so the base
  ''' class can use it without knowing the concrete type.
  ''' </summary>
  Protected Overrides ReadOnly Property ClassName As String
    Get
      Return _sClassName
    End Get
  End Property

	''' <summary>
	''' Typed, COM-invisible snapshot of one record. The fields are in exactly the order of the
	''' parameter list of DateiGruppeLesen/DateiGruppeSchreiben, and RecordLesen and RecordSchreiben
	''' depend on that order position by position.
	''' </summary>
	<Serializable(), ComVisible(False)>
Public Structure Record
		Public Nummer As Integer
		Public Eigentümer As String
		Public Typ As String
		Public GesetzesVorlageNr As Integer
		Public Verzeichnis As String
		Public Muster As String
		Public SatzEnde As String
		Public Zeichencode As Integer
		Public VerfahrenNr As Integer
    Public DateiEinleseService As Integer
		Public NachrichtenInEigeneDateien As Short
    Public Vorsystem As Integer
		Public DateiKHproKKG As Boolean
		Public DateiKHfürIK As String
    Public Transfernummer As Integer
  End Structure

	''' <summary>
	''' Forwards to the remote "Export" call with the optional isStruktur argument as given. When it
	''' is omitted, Nothing is sent, and the remote side decides what that means.
	''' </summary>
	Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IDateiGruppe.Export
	
		Const BASIC_METHOD = "Export"
		Static sParams() As String = {"isStruktur"}
		
		Try
			' Error mapping used by every member: a PCSVBException with number 5 becomes a
			' COMException with HRESULT vbObjectError + 5, that is &H80040005, carrying the remote
			' description text.
			Export = ClntOrbHelper.fnv_vv(CheckRef(), BASIC_METHOD, sParams, isStruktur)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Unlike Export, this member carries no Public modifier. Because the class is marked
	''' ClassInterfaceType.None, COM clients reach it only through IDateiGruppe.Import.
	''' </summary>
	Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IDateiGruppe.Import
	
		' The remote name is "_Import" with a leading underscore, not the member name. Any rename
		' on either side has to keep these two strings in agreement.
		Const BASIC_METHOD = "_Import"
		Static sParams() As String = {"vVorgabe", "vDummy"}
		
		Try
			ClntOrbHelper.prc_vvvv(CheckRef(), BASIC_METHOD, sParams, vVorgabe, vDummy)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' Returns whatever the remote ObjektLeseFelder call yields, passed through as Object. The
	''' parameter-name array is empty because no arguments are sent.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IDateiGruppe.ObjektLeseFelder
	
		Const BASIC_METHOD = "ObjektLeseFelder"
		Static sParams() As String = {}
		
	
		Try
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Same pattern as ObjektLeseFelder, forwarding to the remote "ObjektSchreibFelder" call with
	''' no arguments.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IDateiGruppe.ObjektSchreibFelder
	
		Const BASIC_METHOD = "ObjektSchreibFelder"
		Static sParams() As String = {}
		
	
		Try
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Same pattern, forwarding to "ObjektIdentifikationsFelder". The result is returned untyped,
	''' so callers must know its shape themselves.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IDateiGruppe.ObjektIdentifikationsFelder
	
		Const BASIC_METHOD = "ObjektIdentifikationsFelder"
		Static sParams() As String = {}
		
	
		Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
  ''' <summary>
  ''' .NET-only convenience wrapper that reads all fifteen values through DateiGruppeLesen and
  ''' converts each slot into the matching Record field.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordLesen() As Record

    ' Declares indices 0 through 14, which is fifteen slots, one per ByRef parameter of
    ' DateiGruppeLesen, in the same order as the Record fields.
    Dim o(14) As Object
    DateiGruppeLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), _
                     o(10), o(11), o(12), o(13), o(14))
                     
    With RecordLesen
      ' Convert turns a slot left as Nothing into 0, False or an empty result rather than failing.
      ' A value of the wrong kind, for example non-numeric text, raises a conversion exception
      ' instead.
      .Nummer = Convert.ToInt32(o(0))
      .Eigentümer = Convert.ToString(o(1))
      .Typ = Convert.ToString(o(2))
      .GesetzesVorlageNr = Convert.ToInt32(o(3))
      .Verzeichnis = Convert.ToString(o(4))
      .Muster = Convert.ToString(o(5))
      .SatzEnde = Convert.ToString(o(6))
      .Zeichencode = Convert.ToInt32(o(7))
      .VerfahrenNr = Convert.ToInt32(o(8))
      .DateiEinleseService = Convert.ToInt32(o(9))
      ' Convert.ToInt16 throws OverflowException if the remote value lies outside -32768 to 32767,
      ' because this field is Short while its neighbours are Integer.
      .NachrichtenInEigeneDateien = Convert.ToInt16(o(10))
      .Vorsystem = Convert.ToInt32(o(11))
      .DateiKHproKKG = Convert.ToBoolean(o(12))
      .DateiKHfürIK = Convert.ToString(o(13))
      .Transfernummer = Convert.ToInt32(o(14))
    End With

  End Function

  ''' <summary>
  ''' .NET-only wrapper that writes every field of r through DateiGruppeSchreiben and returns the
  ''' record number as it stands after the call.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordSchreiben(r As Record) As Integer

    With r
      ' Nummer is the only ByRef parameter of DateiGruppeSchreiben, so it gets its own Object
      ' local. That way the value written back by the call can be read afterwards; the other
      ' fields go out by value.
      Dim o As Object = .Nummer
      DateiGruppeSchreiben(o, .Eigentümer, .Typ, .GesetzesVorlageNr, .Verzeichnis, _
                           .Muster, .SatzEnde, .Zeichencode, .VerfahrenNr, _
                           .DateiEinleseService, .NachrichtenInEigeneDateien, _
                           .Vorsystem, .DateiKHproKKG, .DateiKHfürIK, .Transfernummer)
      ' Returns the possibly updated number. For example, if 0 was sent and the call wrote back
      ' 42, the result is 42.
      RecordSchreiben = Convert.ToInt32(o)
    End With

  End Function

  ''' <summary>
  ''' Every parameter is an optional ByRef Object, so a COM caller can pass only the variables it
  ''' wants filled. Values come back through these references instead of through a return value.
  ''' </summary>
  Public Sub DateiGruppeLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Eigentümer As Object = Nothing, _
                             Optional ByRef Typ As Object = Nothing, Optional ByRef GesetzesVorlageNr As Object = Nothing, _
                             Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef Muster As Object = Nothing, _
                             Optional ByRef SatzEnde As Object = Nothing, Optional ByRef Zeichencode As Object = Nothing, _
                             Optional ByRef VerfahrenNr As Object = Nothing, Optional ByRef DateiEinleseService As Object = Nothing, _
                             Optional ByRef NachrichtenInEigeneDateien As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, _
                             Optional ByRef DateiKHproKKG As Object = Nothing, Optional ByRef DateiKHfürIK As Object = Nothing, _
                             Optional ByRef Transfernummer As Object = Nothing) Implements IDateiGruppe.DateiGruppeLesen
	
		Const BASIC_METHOD = "DateiGruppeLesen"
		' The name list must match the argument order in the helper call below, entry for entry.
		' Static means the array is built once and then reused on later calls.
		Static sParams() As String = {"Nummer", "Eigentümer", "Typ", "GesetzesVorlageNr", "Verzeichnis", "Muster", "SatzEnde", "Zeichencode", "VerfahrenNr", "DateiEinleseService", "NachrichtenInEigeneDateien", "Vorsystem", "DateiKHproKKG", "DateiKHfürIK", "Transfernummer"}
		
		Try
			' The helper is given all fifteen arguments by reference, matching the ByRef
			' declarations above, so values set by the call reach the caller's variables.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), BASIC_METHOD, sParams, Nummer, Eigentümer, Typ, GesetzesVorlageNr, Verzeichnis, Muster, SatzEnde, Zeichencode, VerfahrenNr, DateiEinleseService, NachrichtenInEigeneDateien, Vorsystem, DateiKHproKKG, DateiKHfürIK, Transfernummer)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub

  ''' <summary>
  ''' Fills up to four ByRef variables from the remote "ModifikationsNachweisLesen" call. Whatever
  ''' the caller does not pass stays local to this call.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, _
                                        Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IDateiGruppe.ModifikationsNachweisLesen

    Const BASIC_METHOD = "ModifikationsNachweisLesen"
    Static sParams() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef(), BASIC_METHOD, sParams, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    Catch pe As PCSVBException
      Throw New COMException(pe.p_description, vbObjectError + pe.number)
    End Try

  End Sub
  
  ''' <summary>
  ''' Only Nummer is ByRef here. The other fourteen values are sent by value, so the call can change
  ''' nothing in the caller except Nummer.
  ''' </summary>
  Sub DateiGruppeSchreiben(Optional ByRef Nummer As Object = Nothing, Optional Eigentümer As Object = Nothing, Optional Typ As Object = Nothing, Optional GesetzesVorlageNr As Object = Nothing, Optional Verzeichnis As Object = Nothing, Optional Muster As Object = Nothing, Optional SatzEnde As Object = Nothing, Optional Zeichencode As Object = Nothing, Optional VerfahrenNr As Object = Nothing, Optional DateiEinleseService As Object = Nothing, Optional NachrichtenInEigeneDateien As Object = Nothing, Optional Vorsystem As Object = Nothing, Optional DateiKHproKKG As Object = Nothing, Optional DateiKHfürIK As Object = Nothing, Optional Transfernummer As Object = Nothing) Implements IDateiGruppe.DateiGruppeSchreiben
	
		Const BASIC_METHOD = "DateiGruppeSchreiben"
		Static sParams() As String = {"Nummer", "Eigentümer", "Typ", "GesetzesVorlageNr", "Verzeichnis", "Muster", "SatzEnde", "Zeichencode", "VerfahrenNr", "DateiEinleseService", "NachrichtenInEigeneDateien", "Vorsystem", "DateiKHproKKG", "DateiKHfürIK", "Transfernummer"}
		
		Try
			' The helper variant differs from the read case: the first argument is by reference
			' and the rest by value, mirroring the parameter declarations.
			ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), BASIC_METHOD, sParams, Nummer, Eigentümer, Typ, GesetzesVorlageNr, Verzeichnis, Muster, SatzEnde, Zeichencode, VerfahrenNr, DateiEinleseService, NachrichtenInEigeneDateien, Vorsystem, DateiKHproKKG, DateiKHfürIK, Transfernummer)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub
  
  ''' <summary>
  ''' Re-reads the number from the remote side on each access through "get_Nummer". Nothing is
  ''' cached locally.
  ''' </summary>
  ReadOnly Property Nummer As Integer Implements IDateiGruppe.Nummer
		Get
		
			Const BASIC_METHOD = "get_Nummer"
			Static sParams() As String = {}
			
		
			Try
				Nummer = ClntOrbHelper.fnl_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Default indexed property, so obj("Name") reads or writes a single field by name through the
	''' remote get_Feld/put_Feld calls.
	''' </summary>
	Default Property Feld(ByVal sFeldName As String) As Object Implements IDateiGruppe.Feld
		Get
		
			Const BASIC_METHOD = "get_Feld"
			Static sParams() As String = {"sFeldName"}
			
		
			Try
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), BASIC_METHOD, sParams, sFeldName)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	Set(ByVal Value As Object)
		Const BASIC_METHOD = "put_Feld"
		' The setter sends the field name first and the new value second, in the order given by
		' this name array.
		Static sParams() As String = {"sFeldName", "value"}
		
		
		Try
			ClntOrbHelper.prc_vsvv(CheckRef(), BASIC_METHOD, sParams, sFeldName, Value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Set
	End Property
	
	''' <summary>
	''' Fetched remotely on every access through "get_ObjektKennung" and returned untyped.
	''' </summary>
	ReadOnly Property ObjektKennung As Object Implements IDateiGruppe.ObjektKennung
		Get
		
			Const BASIC_METHOD = "get_ObjektKennung"
			Static sParams() As String = {}
			
		
			Try
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Unlike the other read-only properties, this one is typed String and goes through the fns_
	''' helper rather than fnv_.
	''' </summary>
	ReadOnly Property ObjektEintrag As String Implements IDateiGruppe.ObjektEintrag
		Get
		
			Const BASIC_METHOD = "get_ObjektEintrag"
			Static sParams() As String = {}
			
		
			Try
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Fetched remotely on every access through "get_ObjektKriterien".
	''' </summary>
	ReadOnly Property ObjektKriterien As Object Implements IDateiGruppe.ObjektKriterien
		Get
		
			Const BASIC_METHOD = "get_ObjektKriterien"
			Static sParams() As String = {}
			
		
			Try
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Optional sFelder is forwarded unchanged, as Nothing when omitted. The result is returned as
	''' Object.
	''' </summary>
	Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IDateiGruppe.RecordSetAusgabe
	
		Const BASIC_METHOD = "RecordSetAusgabe"
		Static sParams() As String = {"sFelder"}
		
	
		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), BASIC_METHOD, sParams, sFelder)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Sends the session id to the remote "OpenObject" call.
	''' </summary>
	Sub OpenObject(sSessionId As String) Implements IDateiGruppe.OpenObject
	
		Const BASIC_METHOD = "OpenObject"
		Static sParams() As String = {"sSessionId"}
		
		
		Try
			ClntOrbHelper.prc_vs(CheckRef(), BASIC_METHOD, sParams, sSessionId)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub
  
  ''' <summary>
  ''' Remote counterpart to OpenObject, sent with no arguments.
  ''' </summary>
  Sub CloseObject() Implements IDateiGruppe.CloseObject
	
		Const BASIC_METHOD = "CloseObject"
		Static sParams() As String = {}
		
		Try
			ClntOrbHelper.prc_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub
  
  ''' <summary>
  ''' All three arguments are optional and are passed as given. The choice of where-clause, sort
  ''' order or first-read behaviour is left entirely to the remote side.
  ''' </summary>
  Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IDateiGruppe.OpenRecordSet
	
		Const BASIC_METHOD = "OpenRecordSet"
		Static sParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try
			ClntOrbHelper.prc_vvvvvv(CheckRef(), BASIC_METHOD, sParams, sWhere, sSortedBy, bNoReadFirst)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub

  ''' <summary>
  ''' Remote counterpart to OpenRecordSet, sent with no arguments.
  ''' </summary>
  Sub CloseRecordSet() Implements IDateiGruppe.CloseRecordSet

		Const BASIC_METHOD = "CloseRecordSet"
		Static sParams() As String = {}
		
		Try
			ClntOrbHelper.prc_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub

  ''' <summary>
  ''' Parameterised property: both the getter and the setter send sFelder, and the setter also sends
  ''' the assigned value after it.
  ''' </summary>
  Property RecordSet(sFelder As Object) As Object Implements IDateiGruppe.RecordSet
    Get
		
			Const BASIC_METHOD = "get_RecordSet"
			Static sParams() As String = {"sFelder"}
			
		
			Try
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), BASIC_METHOD, sParams, sFelder)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
    Set(Value As Object)
			Const BASIC_METHOD = "put_RecordSet"
			Static sParams() As String = {"sFelder", "value"}
			
		
			Try
				ClntOrbHelper.prc_vvvv(CheckRef(), BASIC_METHOD, sParams, sFelder, Value)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
    End Set
  End Property

  ''' <summary>
  ''' Forwards the optional field selection to the remote "Objekt" call and returns its result.
  ''' </summary>
  Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IDateiGruppe.Objekt
	
		Const BASIC_METHOD = "Objekt"
		Static sParams() As String = {"sFelder"}
		
	
		Try
			Objekt = ClntOrbHelper.fnv_vv(CheckRef(), BASIC_METHOD, sParams, sFelder)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Function
	
  ReadOnly Property Liste As Object Implements IDateiGruppe.Liste
		Get
		
			Const BASIC_METHOD = "get_Liste"
			Static sParams() As String = {}
			
		
			Try
				Liste = ClntOrbHelper.fnv_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef and is handed to the helper by reference, so the caller's string may be
	''' changed by the call. Where is sent by value.
	''' </summary>
	Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiGruppe.FeldLesen
	
		Const BASIC_METHOD = "FeldLesen"
		Static sParams() As String = {"Feld", "Where"}
		
		
		Try
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), BASIC_METHOD, sParams, Feld, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Forwards the field list and the where-text to the remote "FelderLesen" call.
	''' </summary>
	Function FelderLesen(Felder As Object, Where As String) As Object Implements IDateiGruppe.FelderLesen
	
		Const BASIC_METHOD = "FelderLesen"
		Static sParams() As String = {"Felder", "Where"}
		
		
		Try
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), BASIC_METHOD, sParams, Felder, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
  ''' <summary>
  ''' Uses the same helper and argument shape as FelderLesen; only the remote method name differs.
  ''' </summary>
  Function RecordSetLesen(Felder As Object, Where As String) As Object Implements IDateiGruppe.RecordSetLesen
	
		Const BASIC_METHOD = "RecordSetLesen"
		Static sParams() As String = {"Felder", "Where"}
		
		
		Try
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), BASIC_METHOD, sParams, Felder, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
  
  ''' <summary>
  ''' Both the getter and the setter go to the remote side on every access, so reading this property
  ''' straight after setting it costs two round trips.
  ''' </summary>
  Property AbsolutePosition As Integer Implements IDateiGruppe.AbsolutePosition
		Get
		
			Const BASIC_METHOD = "get_AbsolutePosition"
			Static sParams() As String = {}
			
		
			Try
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	Set(ByVal Value As Integer)
		Const BASIC_METHOD = "put_AbsolutePosition"
		Static sParams() As String = {"value"}
		
		
		Try
			ClntOrbHelper.prc_vl(CheckRef(), BASIC_METHOD, sParams, Value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Set
	End Property
	
	''' <summary>
	''' Read remotely through the fnb_ helper on each access. A loop that tests it therefore makes
	''' one remote call per test.
	''' </summary>
	ReadOnly Property EOF As Boolean Implements IDateiGruppe.EOF
		Get
		
			Const BASIC_METHOD = "get_EOF"
			Static sParams() As String = {}
			
		
			Try
				EOF = ClntOrbHelper.fnb_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Read remotely through "get_RowCount" on each access.
	''' </summary>
	ReadOnly Property RowCount As Integer Implements IDateiGruppe.RowCount
		Get
		
			Const BASIC_METHOD = "get_RowCount"
			Static sParams() As String = {}
			
		
			Try
				RowCount = ClntOrbHelper.fnl_(CheckRef(), BASIC_METHOD, sParams)
			Catch pe As PCSVBException
				Throw New COMException(pe.p_description, vbObjectError + pe.number)
			End Try
		
		End Get
	End Property
	
	''' <summary>
	''' Returns the number produced by the remote "NummerZiehen" call. It is not stored anywhere in
	''' this object.
	''' </summary>
	Function NummerZiehen() As Integer Implements IDateiGruppe.NummerZiehen
	
		Const BASIC_METHOD = "NummerZiehen"
		Static sParams() As String = {}
		
	
		Try
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Function
	
	''' <summary>
	''' Sends "Edit" with no arguments. Any required order relative to AddNew, Update or Delete is
	''' enforced only by the remote side.
	''' </summary>
	Sub Edit() Implements IDateiGruppe.Edit
	
		Const BASIC_METHOD = "Edit"
		Static sParams() As String = {}
		
		
		Try
			ClntOrbHelper.prc_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' Nummer is optional and is sent as Nothing when the caller omits it.
	''' </summary>
	Sub AddNew(Optional Nummer As Object = Nothing) Implements IDateiGruppe.AddNew
	
		Const BASIC_METHOD = "AddNew"
		Static sParams() As String = {"Nummer"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, Nummer)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' Forwards "Update" with no arguments.
	''' </summary>
	Sub Update() Implements IDateiGruppe.Update
	
		Const BASIC_METHOD = "Update"
		Static sParams() As String = {}
		
		
		Try
			ClntOrbHelper.prc_(CheckRef(), BASIC_METHOD, sParams)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	

	End Sub
	
	''' <summary>
	''' Nummer is optional and is sent as Nothing when omitted, leaving it to the remote side to
	''' decide which record that refers to.
	''' </summary>
	Sub Delete(Optional Nummer As Object = Nothing) Implements IDateiGruppe.Delete
	
		Const BASIC_METHOD = "Delete"
		Static sParams() As String = {"Nummer"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, Nummer)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' The row count is sent as a typed Integer, while KennungLesen goes out as an optional untyped
	''' value.
	''' </summary>
	Sub Move(ByVal nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IDateiGruppe.Move
	
		Const BASIC_METHOD = "Move"
		Static sParams() As String = {"nZeilen", "KennungLesen"}
		
		
		Try
			ClntOrbHelper.prc_vlvv(CheckRef(), BASIC_METHOD, sParams, nZeilen, KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' The four Move variants below share one shape: a single optional KennungLesen argument, with
	''' only the remote method name differing.
	''' </summary>
	Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IDateiGruppe.MoveFirst
	
		Const BASIC_METHOD = "MoveFirst"
		Static sParams() As String = {"KennungLesen"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IDateiGruppe.MoveLast
	
		Const BASIC_METHOD = "MoveLast"
		Static sParams() As String = {"KennungLesen"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IDateiGruppe.MoveNext
	
		Const BASIC_METHOD = "MoveNext"
		Static sParams() As String = {"KennungLesen"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IDateiGruppe.MovePrevious
	
		Const BASIC_METHOD = "MovePrevious"
		Static sParams() As String = {"KennungLesen"}
		
		
		Try
			ClntOrbHelper.prc_vv(CheckRef(), BASIC_METHOD, sParams, KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
	End Sub
	
	''' <summary>
	''' Sends the Integer nZeilen to the remote "Requery" call.
	''' </summary>
	Sub Requery(ByVal nZeilen As Integer) Implements IDateiGruppe.Requery
	
		Const BASIC_METHOD = "Requery"
		Static sParams() As String = {"nZeilen"}
		
		
		Try
			ClntOrbHelper.prc_vl(CheckRef(), BASIC_METHOD, sParams, nZeilen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, vbObjectError + pe.number)
		End Try
	
  End Sub
  
  ''' <summary>
  ''' Overrides only in order to implement IDateiGruppe.StringRef. Storage and behaviour stay in
  ''' PCSObject.
  ''' </summary>
  Public Overrides Property StringRef As String Implements IDateiGruppe.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(Value As String)
      MyBase.StringRef = Value
    End Set
  End Property

  ''' <summary>
  ''' Same pass-through as StringRef, so NoDestroy can be reached through the COM interface.
  ''' </summary>
  Public Overrides Property NoDestroy As Boolean Implements IDateiGruppe.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(Value As Boolean)
      MyBase.NoDestroy = Value
    End Set
  End Property


End Class
