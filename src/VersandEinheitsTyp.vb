' Most public members of this COM-visible client class forward one call to a remote object. Each
' one takes the reference from CheckRef(), names the remote operation in a string, passes an array
' of parameter names plus the arguments to ClntOrbHelper, and returns whatever the helper gives
' back. A PCSVBException raised on that path becomes a COMException whose HRESULT carries the
' error number; any other exception passes through unchanged. The class keeps no data fields of
' its own, so field values, cursor position and open or closed state are fetched anew on every
' call rather than cached here. RecordLesen and RecordSchreiben convert between the Record
' structure and the argument lists of GesetzesVorlageLesen and GesetzesVorlageSchreiben, and the
' private IVersandEinheitsTyp members route interface calls back into the public ones.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
''' <summary>
''' With ClassInterfaceType.None and IVersandEinheitsTyp as the default interface, COM clients get
''' no generated class interface. They reach members only through IVersandEinheitsTyp and the
''' private forwarders at the end of the class. A new public member therefore stays invisible to COM
''' until it is added to that interface and forwarded.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.Guid("79FD0FF3-A8DB-57CF-BCA6-C5667A84210E"), System.Runtime.InteropServices.ProgId("PriteRia.VersandEinheitsTyp"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(IVersandEinheitsTyp))> Public NotInheritable Class VersandEinheitsTyp
	Inherits IXRORIOObject
	Implements IVersandEinheitsTyp
	''' <summary>
	''' getId returns this text verbatim; nothing in the class parses or builds it.
	''' </summary>
	Private Const sTypeId As String = "IDL:IXRORIO/VersandEinheitsTyp:1.0"
	''' <summary>
	''' Handed to the IXRORIOObject base through the ClassName override below.
	''' </summary>
	Private Const _sClassName As String = "VersandEinheitsTyp"

	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	
	
	''' <summary>
	''' Shows the pattern nearly every remote member repeats: a Static name array, a Try around one
	''' ClntOrbHelper call, and a catch that maps PCSVBException to COMException. isStruktur is
	''' forwarded as given; when omitted it goes out as Nothing.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		
		' In VB a Static local in an instance member is created once per instance and then reused.
		' This array is built only once per object, not on every call. Its entries must stay in
		' the same order and number as the arguments that follow it in the helper call.
		Static sing() As String = {"isStruktur"}
		
		Try 
			' CheckRef() is evaluated before the helper runs and sits inside the Try. If it raises
			' a PCSVBException, that is mapped the same way as a failure of the remote call
			' itself.
			Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sing, isStruktur)
		Catch ex As PCSVBException 
			' -2146828288 is hex 800A0000, so the error number is added into the low bits. For
			' example, ex.number 5 gives the HRESULT -2146828283. The description travels as the
			' exception message. Exceptions of any other type are not caught here.
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' The remote operation name is "_Import", with a leading underscore, not the member name. Keep
	''' that string as it is when renaming. Both arguments are sent even when vDummy is omitted.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		
		Static sing() As String = {"vVorgabe", "vDummy"}
		
		Try 
			' Two arguments are listed here after the name array, matching the two entries of
			' sing.
			ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sing, vVorgabe, vDummy)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' A call with no arguments still passes an empty name array, so the helper always receives the
	''' same parameter shape.
	''' </summary>
	Public Function ObjektLeseFelder() As Object
		
		Static sing() As String = {}
		
		Try 
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public Function ObjektSchreibFelder() As Object
		
		Static sing() As String = {}
		
		Try 
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public Function ObjektIdentifikationsFelder() As Object
		
		Static sing() As String = {}
		
		Try 
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' Every parameter is an optional ByRef Object, so the caller passes variables that receive the
	''' values. When a parameter is omitted, VB supplies a temporary whose result is discarded.
	''' RecordLesen relies on all six slots coming back in this order.
	''' </summary>
	Public Sub GesetzesVorlageLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef SART As Object = Nothing, Optional ByRef sTabellenNameDB As Object = Nothing, Optional ByRef sTabellenNameAnzeige As Object = Nothing, Optional ByRef nGesetzesVorlage As Object = Nothing)
		
		Static sing() As String = {"nNummer", "sKennung", "SART", "sTabellenNameDB", "sTabellenNameAnzeige", "nGesetzesVorlage"}
		
		Try 
			' The ByRef parameters are handed on directly, so whatever the helper stores into them
			' reaches the caller's variables.
			ClntOrbHelper.prc_rvrvrvrvrvrv(CheckRef(), "GesetzesVorlageLesen", sing, nNummer, sKennung, SART, sTabellenNameDB, sTabellenNameAnzeige, nGesetzesVorlage)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Returns the same four audit values as the ZeitHinzugefügt, BenutzerHinzugefügt,
	''' ZeitModifiziert and BenutzerModifiziert properties, but in one remote call instead of four.
	''' </summary>
	Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
		
		Static sing() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
		
		Try 
			ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sing, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Takes no number argument. That is why RecordSchreiben cannot pass Record.nNummer, and
	''' writing a record never changes it through this path.
	''' </summary>
	Public Sub GesetzesVorlageSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal SART As Object = Nothing, Optional ByVal sTabellenNameDB As Object = Nothing, Optional ByVal sTabellenNameAnzeige As Object = Nothing, Optional ByVal nGesetzesVorlage As Object = Nothing)
		
		Static sing() As String = {"sKennung", "SART", "sTabellenNameDB", "sTabellenNameAnzeige", "nGesetzesVorlage"}
		
		Try 
			' Five values are forwarded by value in the same order as sing. Omitted ones go out as
			' Nothing rather than being left off.
			ClntOrbHelper.prc_vvvvvvvvvv(CheckRef(), "GesetzesVorlageSchreiben", sing, sKennung, SART, sTabellenNameDB, sTabellenNameAnzeige, nGesetzesVorlage)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Read-only, unlike Kennung and the other record fields. On this class the number changes only
	''' through remote operations such as AddNew or NummerZiehen.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property ZeitHinzugefügt() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				' The remote name spells the umlaut as "ue" while the property uses "ü". Renaming
				' the property must leave this string unchanged.
				ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property BenutzerHinzugefügt() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				' Same "ue" spelling in the remote name as in ZeitHinzugefügt.
				BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property ZeitModifiziert() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property BenutzerModifiziert() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' Each read is a remote "get_" call and each write a remote "put_" call, so reading twice can
	''' return different values if the remote side changed in between.
	''' </summary>
	Public Property Kennung() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As String)
			' The setter's single argument is named "value" in the array, matching the VB setter
			' parameter.
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	Public Property Art() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				Art = ClntOrbHelper.fns_(CheckRef(), "get_Art", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As String)
			Static sing() As String = {"value"}
			Try 
				' The setter forwards the string unchanged; it applies no length or content check.
				ClntOrbHelper.prc_vs(CheckRef(), "put_Art", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	Public Property TabellenNameDB() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				TabellenNameDB = ClntOrbHelper.fns_(CheckRef(), "get_TabellenNameDB", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As String)
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vs(CheckRef(), "put_TabellenNameDB", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	Public Property TabellenNameAnzeige() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				TabellenNameAnzeige = ClntOrbHelper.fns_(CheckRef(), "get_TabellenNameAnzeige", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As String)
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vs(CheckRef(), "put_TabellenNameAnzeige", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	''' <summary>
	''' The one writable record field typed Integer, so its accessors use the integer-shaped helper
	''' calls instead of the string ones.
	''' </summary>
	Public Property GesetzesVorlage() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				GesetzesVorlage = ClntOrbHelper.fnl_(CheckRef(), "get_GesetzesVorlage", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As Integer)
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vl(CheckRef(), "put_GesetzesVorlage", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	''' <summary>
	''' Declared Default, so callers can write obj("Name") as shorthand for obj.Feld("Name"). The
	''' field name is passed to the remote side without any local check.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			
			Static sing() As String = {"sFeldName"}
			
			Try 
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sing, sFeldName)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As Object)
			' The setter sends both the index and the new value, listed in that order to match the
			' argument order.
			Static sing() As String = {"sFeldName", "value"}
			Try 
				ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sing, sFeldName, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	Public ReadOnly Property ObjektKennung() As Object
		Get
			
			Static sing() As String = {}
			
			Try 
				' Returned as Object, so its shape is whatever the remote side supplies.
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property ObjektEintrag() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			
			Static sing() As String = {}
			
			Try 
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' sFelder is optional and forwarded as Nothing when left out.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		
		Static sing() As String = {"sFelder"}
		
		Try 
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sing, sFelder)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' The session id string is passed through unchanged. This class neither stores nor checks it,
	''' so later calls do not carry it implicitly.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String)
		
		Static sing() As String = {"sSessionId"}
		
		Try 
			ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sing, sSessionId)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub CloseObject()
		
		Static sing() As String = {}
		
		Try 
			' Sends no arguments. Whether the object is open is tracked only on the remote side,
			' since this class keeps no flag of its own.
			ClntOrbHelper.prc_(CheckRef(), "CloseObject", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' All three filters are optional Objects. Omitted ones reach the remote side as Nothing, which
	''' the remote operation is left to interpret.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		
		Static sing() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try 
			ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sing, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub CloseRecordSet()
		
		Static sing() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Function ObjektLeseFelderAnzahl() As Integer
		
		Static sing() As String = {}
		
		Try 
			ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public Function ObjektSchreibFelderAnzahl() As Integer
		
		Static sing() As String = {}
		
		Try 
			ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' A property with a parameter whose setter sends both sFelder and value. COM callers reach it
	''' through the separate set_RecordSet and get_RecordSet interface methods further down.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal value As Object)
			
			Static sing() As String = {"sFelder", "value"}
			
			Try 
				ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sing, sFelder, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
		Get
			
			' The getter's name array holds only sFelder, because there is no value to send on a
			' read.
			Static sing() As String = {"sFelder"}
			
			Try 
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sing, sFelder)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		
		Static sing() As String = {"sFelder"}
		
		Try 
			Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sing, sFelder)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public ReadOnly Property Liste() As Object
		Get
			
			Static sing() As String = {}
			
			Try 
				Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' Feld is ByRef, so the remote call may write a changed field name back into the caller's
	''' string.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		
		Static sing() As String = {"Feld", "Where"}
		
		Try 
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sing, Feld, Where)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' Felder is an untyped Object, so the caller may pass any shape the remote side accepts; Where
	''' goes out as a plain string.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		
		Static sing() As String = {"Felder", "Where"}
		
		Try 
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sing, Felder, Where)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		
		Static sing() As String = {"Felder", "Where"}
		
		Try 
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sing, Felder, Where)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	''' <summary>
	''' Read and write both go remote. Assigning a position and then reading it back costs two round
	''' trips.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As Integer)
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	''' <summary>
	''' BOF, EOF, LockEdits and Restartable each fetch a Boolean afresh on every read; nothing is
	''' cached between reads.
	''' </summary>
	Public ReadOnly Property BOF() As Boolean
		Get
			
			Static sing() As String = {}
			
			Try 
				BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property Count() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property EOF() As Boolean
		Get
			
			Static sing() As String = {}
			
			Try 
				EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property LockEdits() As Boolean
		Get
			
			Static sing() As String = {}
			
			Try 
				LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property NameEnvironment() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property NameConnection() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property NameRecordSet() As String
		Get
			
			Static sing() As String = {}
			
			Try 
				NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' Typed Single, so both directions use the single-precision helper calls; a Double from the
	''' caller is narrowed on assignment.
	''' </summary>
	Public Property PercentPosition() As Single
		Get
			
			Static sing() As String = {}
			
			Try 
				PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
		Set(ByVal value As Single)
			Static sing() As String = {"value"}
			Try 
				ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sing, value)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Set
	End Property
	
	
	Public ReadOnly Property Restartable() As Boolean
		Get
			
			Static sing() As String = {}
			
			Try 
				Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	Public ReadOnly Property RowCount() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' Returned as Integer, not Boolean, unlike the other cursor flags nearby.
	''' </summary>
	Public ReadOnly Property Updatable() As Integer
		Get
			
			Static sing() As String = {}
			
			Try 
				Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sing)
			Catch ex As PCSVBException 
				Throw New COMException(ex.p_description, -2146828288 + ex.number)
			End Try
			
		End Get
	End Property
	
	
	''' <summary>
	''' Returns whatever Integer the remote operation produces; nothing here records or reuses it.
	''' </summary>
	Public Function NummerZiehen() As Integer
		
		Static sing() As String = {}
		
		Try 
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Function
	
	
	Public Sub Edit()
		
		Static sing() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef(), "Edit", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' nNummer is optional and forwarded as Nothing when omitted.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		
		Static sing() As String = {"nNummer"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sing, nNummer)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub Update()
		
		Static sing() As String = {}
		
		Try 
			' Each step of an edit cycle, such as Edit, AddNew, Update and Delete, is a separate
			' remote call. This class does not check that they come in any order.
			ClntOrbHelper.prc_(CheckRef(), "Update", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub Delete()
		
		Static sing() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef(), "Delete", sing)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' nZeilen is an Integer, sent together with the optional KennungLesen.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		
		Static sing() As String = {"nZeilen", "KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sing, nZeilen, KennungLesen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional argument
	''' forwarded as Nothing when omitted.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		
		Static sing() As String = {"KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sing, KennungLesen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		
		Static sing() As String = {"KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sing, KennungLesen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		
		Static sing() As String = {"KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sing, KennungLesen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		
		Static sing() As String = {"KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sing, KennungLesen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Takes a required Integer, unlike the Move family, whose only shared argument is optional.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer)
		
		Static sing() As String = {"nZeilen"}
		
		Try 
			ClntOrbHelper.prc_vl(CheckRef(), "Requery", sing, nZeilen)
		Catch ex As PCSVBException 
			Throw New COMException(ex.p_description, -2146828288 + ex.number)
		End Try
		
	End Sub
	
	
	''' <summary>
	''' Overridden only to pass through to the base. Reads and writes behave exactly as in
	''' IXRORIOObject, and the interface forwarder for StringRef relies on this member.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property
	
	''' <summary>
	''' Like StringRef, a pure pass-through to the base class.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
#Region "Structures"
	
	''' <summary>
	''' Not visible to COM, so only .NET callers use it, through RecordLesen and RecordSchreiben.
	''' </summary>
	<Serializable(), System.Runtime.InteropServices.ComVisible(False)> Public Structure Record
		''' <summary>
		''' Filled by RecordLesen but ignored by RecordSchreiben, because GesetzesVorlageSchreiben
		''' has no number parameter.
		''' </summary>
		Dim nNummer As Integer
		Dim sKennung As String        ' (identifizierender Kurzbezeichner)
		Dim SART As String        ' (Text der Beschreibung der Einheit)
		Dim sTabellenNameDB As String        ' (für TI-Einheit spezifischer Name der Datenbank-Tabelle)
		Dim sTabellenNameAnzeige As String        ' (für TI-Einheit spezifischer Name der Anzeige)
		Dim nGesetzesVorlage As Integer        ' (zugehörige Gesetzesvorlage aus dem Gesetz-Pool)
	End Structure
#End Region
	''' <summary>
	''' Makes one remote call through GesetzesVorlageLesen and converts the six returned Objects
	''' into typed Record fields.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(False)>
	Public Function RecordLesen() As Record
		' In VB, o(5) declares indices 0 through 5, which gives the six slots GesetzesVorlageLesen
		' fills.
		Dim o(5) As Object
		' Array elements are passed ByRef here, so each slot receives the value written for the
		' matching parameter.
		GesetzesVorlageLesen(o(0), o(1), o(2), o(3), o(4), o(5))
		' Convert.ToInt32 turns Nothing into 0. A value that cannot be converted raises an
		' exception outside any Try, so it is not mapped to COMException.
		RecordLesen.nNummer = Convert.ToInt32(o(0))
		' Convert.ToString turns Nothing into an empty string, so a missing value cannot be told
		' apart from an empty one.
		RecordLesen.sKennung = Convert.ToString(o(1))
		RecordLesen.SART = Convert.ToString(o(2))
		RecordLesen.sTabellenNameDB = Convert.ToString(o(3))
		RecordLesen.sTabellenNameAnzeige = Convert.ToString(o(4))
		RecordLesen.nGesetzesVorlage = Convert.ToInt32(o(5))
	End Function
	<System.Runtime.InteropServices.ComVisible(False)>
	Public Sub RecordSchreiben(ByVal r As Record)
		' Sends five of the six Record fields; r.nNummer is left out because the remote write
		' takes no number.
		GesetzesVorlageSchreiben(r.sKennung, r.SART, r.sTabellenNameDB, r.sTabellenNameAnzeige, r.nGesetzesVorlage)
	End Sub
	
	''' <summary>
	''' From here on, every private member implements one IVersandEinheitsTyp member by calling the
	''' public member of the same name. Interface calls therefore get the same remote forwarding and
	''' exception mapping.
	''' </summary>
	Private Function IVersandEinheitsTyp_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVersandEinheitsTyp.Export
		Return Export(isStruktur)
	End Function
	
	''' <summary>
	''' Goes through the public Import, so the remote name "_Import" also applies to interface
	''' callers.
	''' </summary>
	Private Sub IVersandEinheitsTyp_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVersandEinheitsTyp.Import
		Call Import(vVorgabe, vDummy)
	End Sub
	
	Private Function IVersandEinheitsTyp_ObjektLeseFelder() As Object Implements IVersandEinheitsTyp.ObjektLeseFelder
		Return ObjektLeseFelder
	End Function
	
	Private Function IVersandEinheitsTyp_ObjektSchreibFelder() As Object Implements IVersandEinheitsTyp.ObjektSchreibFelder
		Return ObjektSchreibFelder
	End Function
	
	Private Function IVersandEinheitsTyp_ObjektIdentifikationsFelder() As Object Implements IVersandEinheitsTyp.ObjektIdentifikationsFelder
		Return ObjektIdentifikationsFelder
	End Function
	
	''' <summary>
	''' The ByRef parameters are handed on as ByRef, so values written by the remote call reach the
	''' interface caller.
	''' </summary>
	Private Sub IVersandEinheitsTyp_GesetzesVorlageLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef SART As Object = Nothing, Optional ByRef sTabellenNameDB As Object = Nothing, Optional ByRef sTabellenNameAnzeige As Object = Nothing, Optional ByRef nGesetzesVorlage As Object = Nothing) Implements IVersandEinheitsTyp.GesetzesVorlageLesen
		Call GesetzesVorlageLesen(nNummer, sKennung, SART, sTabellenNameDB, sTabellenNameAnzeige, nGesetzesVorlage)
	End Sub
	
	Private Sub IVersandEinheitsTyp_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IVersandEinheitsTyp.ModifikationsNachweisLesen
		Call ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
	End Sub
	
	Private Sub IVersandEinheitsTyp_GesetzesVorlageSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal SART As Object = Nothing, Optional ByVal sTabellenNameDB As Object = Nothing, Optional ByVal sTabellenNameAnzeige As Object = Nothing, Optional ByVal nGesetzesVorlage As Object = Nothing) Implements IVersandEinheitsTyp.GesetzesVorlageSchreiben
		Call GesetzesVorlageSchreiben(sKennung, SART, sTabellenNameDB, sTabellenNameAnzeige, nGesetzesVorlage)
	End Sub
	
	''' <summary>
	''' Reads the public property, which makes its own remote call on each access.
	''' </summary>
	Private ReadOnly Property IVersandEinheitsTyp_Nummer() As Integer Implements IVersandEinheitsTyp.Nummer
		Get
			IVersandEinheitsTyp_Nummer = Nummer
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_ZeitHinzugefügt() As String Implements IVersandEinheitsTyp.ZeitHinzugefügt
		Get
			IVersandEinheitsTyp_ZeitHinzugefügt = ZeitHinzugefügt
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_BenutzerHinzugefügt() As String Implements IVersandEinheitsTyp.BenutzerHinzugefügt
		Get
			IVersandEinheitsTyp_BenutzerHinzugefügt = BenutzerHinzugefügt
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_ZeitModifiziert() As String Implements IVersandEinheitsTyp.ZeitModifiziert
		Get
			IVersandEinheitsTyp_ZeitModifiziert = ZeitModifiziert
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_BenutzerModifiziert() As String Implements IVersandEinheitsTyp.BenutzerModifiziert
		Get
			IVersandEinheitsTyp_BenutzerModifiziert = BenutzerModifiziert
		End Get
	End Property
	
	''' <summary>
	''' Both accessors route through the public Kennung property, so a write here becomes a remote
	''' "put_Kennung" call.
	''' </summary>
	Private Property IVersandEinheitsTyp_Kennung() As String Implements IVersandEinheitsTyp.Kennung
		Get
			IVersandEinheitsTyp_Kennung = Kennung
		End Get
		Set(ByVal Value As String)
			Kennung = Value
		End Set
	End Property
	
	Private Property IVersandEinheitsTyp_Art() As String Implements IVersandEinheitsTyp.Art
		Get
			IVersandEinheitsTyp_Art = Art
		End Get
		Set(ByVal Value As String)
			Art = Value
		End Set
	End Property
	
	Private Property IVersandEinheitsTyp_TabellenNameDB() As String Implements IVersandEinheitsTyp.TabellenNameDB
		Get
			IVersandEinheitsTyp_TabellenNameDB = TabellenNameDB
		End Get
		Set(ByVal Value As String)
			TabellenNameDB = Value
		End Set
	End Property
	
	Private Property IVersandEinheitsTyp_TabellenNameAnzeige() As String Implements IVersandEinheitsTyp.TabellenNameAnzeige
		Get
			IVersandEinheitsTyp_TabellenNameAnzeige = TabellenNameAnzeige
		End Get
		Set(ByVal Value As String)
			TabellenNameAnzeige = Value
		End Set
	End Property
	
	Private Property IVersandEinheitsTyp_GesetzesVorlage() As Integer Implements IVersandEinheitsTyp.GesetzesVorlage
		Get
			IVersandEinheitsTyp_GesetzesVorlage = GesetzesVorlage
		End Get
		Set(ByVal Value As Integer)
			GesetzesVorlage = Value
		End Set
	End Property
	
	
	''' <summary>
	''' Uses the public default property with the same field name in both directions.
	''' </summary>
	Private Property IVersandEinheitsTyp_Feld(ByVal sFeldName As String) As Object Implements IVersandEinheitsTyp.Feld
		Get
			IVersandEinheitsTyp_Feld = Feld(sFeldName)
		End Get
		Set(ByVal Value As Object)
			Feld(sFeldName) = Value
		End Set
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_ObjektKennung() As Object Implements IVersandEinheitsTyp.ObjektKennung
		Get
			IVersandEinheitsTyp_ObjektKennung = ObjektKennung
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_ObjektEintrag() As String Implements IVersandEinheitsTyp.ObjektEintrag
		Get
			IVersandEinheitsTyp_ObjektEintrag = ObjektEintrag
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_ObjektKriterien() As Object Implements IVersandEinheitsTyp.ObjektKriterien
		Get
			IVersandEinheitsTyp_ObjektKriterien = ObjektKriterien
		End Get
	End Property
	
	Private Function IVersandEinheitsTyp_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVersandEinheitsTyp.RecordSetAusgabe
		Return RecordSetAusgabe(sFelder)
	End Function
	
	Private Sub IVersandEinheitsTyp_OpenObject(ByVal sSessionId As String) Implements IVersandEinheitsTyp.OpenObject
		Call OpenObject(sSessionId)
	End Sub
	
	Private Sub IVersandEinheitsTyp_CloseObject() Implements IVersandEinheitsTyp.CloseObject
		Call CloseObject()
	End Sub
	
	Private Sub IVersandEinheitsTyp_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVersandEinheitsTyp.OpenRecordSet
		Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub
	
	Private Sub IVersandEinheitsTyp_CloseRecordSet() Implements IVersandEinheitsTyp.CloseRecordSet
		Call CloseRecordSet()
	End Sub
	
	Private Function IVersandEinheitsTyp_ObjektLeseFelderAnzahl() As Integer Implements IVersandEinheitsTyp.ObjektLeseFelderAnzahl
		IVersandEinheitsTyp_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl
	End Function
	
	Private Function IVersandEinheitsTyp_ObjektSchreibFelderAnzahl() As Integer Implements IVersandEinheitsTyp.ObjektSchreibFelderAnzahl
		IVersandEinheitsTyp_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl
	End Function
	
	
	''' <summary>
	''' The interface models the parameterised RecordSet property as two methods; this one feeds the
	''' public setter.
	''' </summary>
	Private Sub IVersandEinheitsTyp_set_RecordSet(ByVal sFelder As Object, ByVal Value As Object) Implements IVersandEinheitsTyp.set_RecordSet
		RecordSet(sFelder) = Value
	End Sub
	''' <summary>
	''' The matching getter half, returning the public RecordSet for the same sFelder.
	''' </summary>
	Private Function IVersandEinheitsTyp_get_RecordSet(ByVal sFelder As Object) As Object Implements IVersandEinheitsTyp.get_RecordSet
		IVersandEinheitsTyp_get_RecordSet = RecordSet(sFelder)
	End Function
	
	Private Function IVersandEinheitsTyp_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVersandEinheitsTyp.Objekt
		Return Objekt(sFelder)
	End Function
	
	Private ReadOnly Property IVersandEinheitsTyp_Liste() As Object Implements IVersandEinheitsTyp.Liste
		Get
			IVersandEinheitsTyp_Liste = Liste
		End Get
	End Property
	
	''' <summary>
	''' Feld stays ByRef through both layers, so a changed field name travels back to the interface
	''' caller.
	''' </summary>
	Private Function IVersandEinheitsTyp_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVersandEinheitsTyp.FeldLesen
		Return FeldLesen(Feld, Where)
	End Function
	
	Private Function IVersandEinheitsTyp_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVersandEinheitsTyp.FelderLesen
		Return FelderLesen(Felder, Where)
	End Function
	
	Private Function IVersandEinheitsTyp_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVersandEinheitsTyp.RecordSetLesen
		Return RecordSetLesen(Felder, Where)
	End Function
	
	Private Property IVersandEinheitsTyp_AbsolutePosition() As Integer Implements IVersandEinheitsTyp.AbsolutePosition
		Get
			IVersandEinheitsTyp_AbsolutePosition = AbsolutePosition
		End Get
		Set(ByVal Value As Integer)
			AbsolutePosition = Value
		End Set
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_BOF() As Boolean Implements IVersandEinheitsTyp.BOF
		Get
			IVersandEinheitsTyp_BOF = BOF
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_Count() As Integer Implements IVersandEinheitsTyp.Count
		Get
			IVersandEinheitsTyp_Count = Count
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_EOF() As Boolean Implements IVersandEinheitsTyp.EOF
		Get
			IVersandEinheitsTyp_EOF = EOF
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_LockEdits() As Boolean Implements IVersandEinheitsTyp.LockEdits
		Get
			IVersandEinheitsTyp_LockEdits = LockEdits
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_NameEnvironment() As String Implements IVersandEinheitsTyp.NameEnvironment
		Get
			IVersandEinheitsTyp_NameEnvironment = NameEnvironment
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_NameConnection() As String Implements IVersandEinheitsTyp.NameConnection
		Get
			IVersandEinheitsTyp_NameConnection = NameConnection
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_NameRecordSet() As String Implements IVersandEinheitsTyp.NameRecordSet
		Get
			IVersandEinheitsTyp_NameRecordSet = NameRecordSet
		End Get
	End Property
	
	Private Property IVersandEinheitsTyp_PercentPosition() As Single Implements IVersandEinheitsTyp.PercentPosition
		Get
			IVersandEinheitsTyp_PercentPosition = PercentPosition
		End Get
		Set(ByVal Value As Single)
			PercentPosition = Value
		End Set
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_Restartable() As Boolean Implements IVersandEinheitsTyp.Restartable
		Get
			IVersandEinheitsTyp_Restartable = Restartable
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_RowCount() As Integer Implements IVersandEinheitsTyp.RowCount
		Get
			IVersandEinheitsTyp_RowCount = RowCount
		End Get
	End Property
	
	Private ReadOnly Property IVersandEinheitsTyp_Updatable() As Integer Implements IVersandEinheitsTyp.Updatable
		Get
			IVersandEinheitsTyp_Updatable = Updatable
		End Get
	End Property
	
	''' <summary>
	''' Each interface call draws through the public NummerZiehen, one remote call per invocation.
	''' </summary>
	Private Function IVersandEinheitsTyp_NummerZiehen() As Integer Implements IVersandEinheitsTyp.NummerZiehen
		Return NummerZiehen
	End Function
	
	Private Sub IVersandEinheitsTyp_Edit() Implements IVersandEinheitsTyp.Edit
		Call Edit()
	End Sub
	
	Private Sub IVersandEinheitsTyp_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVersandEinheitsTyp.AddNew
		Call AddNew(nNummer)
	End Sub
	
	Private Sub IVersandEinheitsTyp_Update() Implements IVersandEinheitsTyp.Update
		Call Update()
	End Sub
	
	Private Sub IVersandEinheitsTyp_Delete() Implements IVersandEinheitsTyp.Delete
		Call Delete()
	End Sub
	
	Private Sub IVersandEinheitsTyp_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVersandEinheitsTyp.Move
		Call Move(nZeilen, KennungLesen)
	End Sub
	
	Private Sub IVersandEinheitsTyp_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVersandEinheitsTyp.MoveFirst
		Call MoveFirst(KennungLesen)
	End Sub
	
	Private Sub IVersandEinheitsTyp_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVersandEinheitsTyp.MoveLast
		Call MoveLast(KennungLesen)
	End Sub
	
	Private Sub IVersandEinheitsTyp_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVersandEinheitsTyp.MoveNext
		Call MoveNext(KennungLesen)
	End Sub
	
	Private Sub IVersandEinheitsTyp_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVersandEinheitsTyp.MovePrevious
		Call MovePrevious(KennungLesen)
	End Sub
	
	Private Sub IVersandEinheitsTyp_Requery(ByVal nZeilen As Integer) Implements IVersandEinheitsTyp.Requery
		Call Requery(nZeilen)
	End Sub
	
	''' <summary>
	''' Routes to the overriding StringRef, which in turn uses the base implementation.
	''' </summary>
	Private Property IVersandEinheitsTyp_StringRef() As String Implements IVersandEinheitsTyp.StringRef
		Get
			IVersandEinheitsTyp_StringRef = StringRef
		End Get
		Set(ByVal Value As String)
			StringRef = Value
		End Set
	End Property
	
	''' <summary>
	''' Same routing as StringRef, ending in the base NoDestroy.
	''' </summary>
	Private Property IVersandEinheitsTyp_NoDestroy() As Boolean Implements IVersandEinheitsTyp.NoDestroy
		Get
			IVersandEinheitsTyp_NoDestroy = NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			NoDestroy = Value
		End Set
	End Property
End Class
