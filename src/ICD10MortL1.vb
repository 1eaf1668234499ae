' Wraps a remote object as a COM class: most public members pair a fixed remote method name with a
' static array of parameter names and pass them, with CheckRef() and the caller's arguments, to
' one ClntOrbHelper call whose result they return. A PCSVBException from that call is rethrown as
' a COMException whose HRESULT is &H800A0000 plus the error number, while any other exception type
' passes through unchanged. COM clients reach the class only through IICD10MortL1, whose private
' implementations forward to the public members. .NET callers can use the Record structure with
' RecordLesen and RecordSchreiben to move the four fields in one step. The class keeps no instance
' fields of its own, so open record sets, cursor position and edit state are not tracked here and
' nothing in this class checks the order of calls such as OpenRecordSet, Move, Edit, Update and
' CloseRecordSet.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None no automatic class interface is generated, so COM clients see only
''' the members of IICD10MortL1, which is also marked as the default interface; a public member
''' added to the class without adding it to that interface stays invisible to COM.
''' </summary>
<ComVisible(True)> _
<ClassInterface(ClassInterfaceType.None)> _
<Guid("4E599F56-435E-537F-8939-616AEB984B58")> _
<ProgId("PriteRia.ICD10MortL1")> _
<ComDefaultInterface(GetType(IICD10MortL1))> _
Public NotInheritable Class ICD10MortL1
	Inherits PCSObject
	Implements IICD10MortL1
	
	
	
	''' <summary>
	''' Returned unchanged by getId.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/ICD10MortL1:1.0"
	''' <summary>
	''' Returned by the ClassName override, which PCSObject can read without knowing the concrete
	''' type.
	''' </summary>
	Private Const _sClassName As String = "ICD10MortL1"

	
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	
	''' <summary>
	''' Shows the pattern shared by the forwarding members: aParamNames holds one name per forwarded
	''' argument in the same order as in the helper call, so adding a parameter means extending both
	''' the array and the call, and switching to the matching helper variant.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		Const cFnName As String = "Export"
		' A Static local in an instance method is initialized once per object, so the name array
		' is built on the first call and then reused instead of being allocated on every call.
		Static aParamNames() As String = {"isStruktur"}
		
		Try
			
			' When the caller omits isStruktur it arrives as Nothing and is forwarded as Nothing;
			' CheckRef() is evaluated anew on every call rather than cached.
			Export = ClntOrbHelper.fnv_vv(CheckRef(), cFnName, aParamNames, isStruktur)
			
		Catch e As PCSVBException
			
			' The error number is added to the &H800A0000 base, so e.number = 13 gives the HRESULT
			' &H800A000D; this base is the range Visual Basic uses for its runtime errors, so COM
			' callers see the original number in the low word.
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
		' The name sent is this constant, not the member name, so this call goes out as "_Import"
		' with a leading underscore; renaming the .NET member changes nothing on the wire, but
		' editing the string changes which remote method is called.
		Const cFnName As String = "_Import"
		Static aParamNames() As String = {"vVorgabe", "vDummy"}
		
		Try
			
			ClntOrbHelper.prc_vvvv(CheckRef(), cFnName, aParamNames, vVorgabe, vDummy)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder use the same helper
	''' with no arguments and differ only in the name they send.
	''' </summary>
	Public Function ObjektLeseFelder() As Object
		Const cFnName As String = "ObjektLeseFelder"
		Static aParamNames() As String = {}
		
		Try
			
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	Public Function ObjektSchreibFelder() As Object
		Const cFnName As String = "ObjektSchreibFelder"
		Static aParamNames() As String = {}
		
		Try
			
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	Public Function ObjektIdentifikationsFelder() As Object
		Const cFnName As String = "ObjektIdentifikationsFelder"
		Static aParamNames() As String = {}
		
		Try
			
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' All four parameters are ByRef, so whatever the helper stores into them reaches the caller's
	''' variables; an omitted argument is a temporary Nothing whose result is dropped.
	''' </summary>
	Public Sub ICD10_MortalitätsListe_1Lesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL1Code As Object = Nothing, Optional ByRef MortL1GrpCode As Object = Nothing, Optional ByRef MortL1Ti As Object = Nothing)
		' The sent name spells the word with "ae" while the member name uses "ä", so the two must
		' not be brought into line by editing this constant.
		Const cFnName As String = "ICD10_MortalitaetsListe_1Lesen"
		Static aParamNames() As String = {"Nummer", "MortL1Code", "MortL1GrpCode", "MortL1Ti"}
		
		Try
			
			' Each of the four variables is passed on by reference, which is what lets values
			' filled in by the helper come back through this sub and the interface wrapper.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef(), cFnName, aParamNames, Nummer, MortL1Code, MortL1GrpCode, MortL1Ti)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Only Nummer is ByRef here, so a value the helper assigns to it can flow back to the caller,
	''' while MortL1Code, MortL1GrpCode and MortL1Ti are ByVal and the caller's variables stay
	''' untouched.
	''' </summary>
	Public Sub ICD10_MortalitätsListe_1Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL1Code As Object = Nothing, Optional ByVal MortL1GrpCode As Object = Nothing, Optional ByVal MortL1Ti As Object = Nothing)
		Const cFnName As String = "ICD10_MortalitaetsListe_1Schreiben"
		Static aParamNames() As String = {"Nummer", "MortL1Code", "MortL1GrpCode", "MortL1Ti"}
		
		Try
			
			' Uses a different helper variant from the read call, matching the mix of one
			' by-reference argument and three by-value ones.
			ClntOrbHelper.prc_rvvvvvvv(CheckRef(), cFnName, aParamNames, Nummer, MortL1Code, MortL1GrpCode, MortL1Ti)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' The getter forwards as "get_Nummer"; every property accessor in the class sends its name
	''' with a get_ or put_ prefix rather than the bare property name.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			Const cFnName As String = "get_Nummer"
			Static aParamNames() As String = {}
			
			Try
				
				Nummer = ClntOrbHelper.fnl_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' As the Default property, Feld lets callers write obj("Name") for reads and writes; each
	''' access is a separate remote call, so reading one field twice costs two round trips.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			Const cFnName As String = "get_Feld"
			Static aParamNames() As String = {"sFeldName"}
			
			Try
				
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), cFnName, aParamNames, sFeldName)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
		Set(ByVal value As Object)
			Const cFnName As String = "put_Feld"
			Static aParamNames() As String = {"sFeldName", "value"}
			
			Try
				
				' The setter sends the field name first and the new value second, in the order
				' listed in aParamNames.
				ClntOrbHelper.prc_vsvv(CheckRef(), cFnName, aParamNames, sFeldName, value)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and differ only in the name
	''' sent and the declared result type; ObjektEintrag is typed String, so its result is converted
	''' to String on return.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object
		Get
			Const cFnName As String = "get_ObjektKennung"
			Static aParamNames() As String = {}
			
			Try
				
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property ObjektEintrag() As String
		Get
			Const cFnName As String = "get_ObjektEintrag"
			Static aParamNames() As String = {}
			
			Try
				
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property ObjektKriterien() As Object
		Get
			Const cFnName As String = "get_ObjektKriterien"
			Static aParamNames() As String = {}
			
			Try
				
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' An omitted sFelder is forwarded as Nothing, leaving any default field selection to the
	''' receiving side.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		Const cFnName As String = "RecordSetAusgabe"
		Static aParamNames() As String = {"sFelder"}
		
		Try
			
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), cFnName, aParamNames, sFelder)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' The session id is the only argument; nothing here keeps it, so it is not re-sent by later
	''' calls.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String)
		Const cFnName As String = "OpenObject"
		Static aParamNames() As String = {"sSessionId"}
		
		Try
			
			ClntOrbHelper.prc_vs(CheckRef(), cFnName, aParamNames, sSessionId)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub CloseObject()
		Const cFnName As String = "CloseObject"
		Static aParamNames() As String = {}
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Any of the three optional arguments the caller leaves out is forwarded as Nothing, so the
	''' helper always receives three values in the order where clause, sort order, flag.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
		Const cFnName As String = "OpenRecordSet"
		Static aParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try
			
			ClntOrbHelper.prc_vvvvvv(CheckRef(), cFnName, aParamNames, sWhere, sSortedBy, bNoReadFirst)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub CloseRecordSet()
		Const cFnName As String = "CloseRecordSet"
		Static aParamNames() As String = {}
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' A parameterized property: both accessors send sFelder, and the setter also sends the new
	''' value after it; listing Set before Get has no effect on behaviour.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object
		Set(ByVal value As Object)
			Const cFnName As String = "put_RecordSet"
			Static aParamNames() As String = {"sFelder", "value"}
			
			Try
				
				ClntOrbHelper.prc_vvvv(CheckRef(), cFnName, aParamNames, sFelder, value)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Set
		Get
			Const cFnName As String = "get_RecordSet"
			Static aParamNames() As String = {"sFelder"}
			
			Try
				
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), cFnName, aParamNames, sFelder)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Same shape as RecordSetAusgabe and the RecordSet getter: one optional sFelder argument,
	''' result passed back as Object.
	''' </summary>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
		Const cFnName As String = "Objekt"
		Static aParamNames() As String = {"sFelder"}
		
		Try
			
			Objekt = ClntOrbHelper.fnv_vv(CheckRef(), cFnName, aParamNames, sFelder)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Takes no arguments and returns the helper's result as Object.
	''' </summary>
	Public ReadOnly Property Liste() As Object
		Get
			Const cFnName As String = "get_Liste"
			Static aParamNames() As String = {}
			
			Try
				
				Liste = ClntOrbHelper.fnv_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef, so any change the helper makes to the field name string is visible in the
	''' caller's variable after the call.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
		Const cFnName As String = "FeldLesen"
		Static aParamNames() As String = {"Feld", "Where"}
		
		Try
			
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), cFnName, aParamNames, Feld, Where)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' FelderLesen and RecordSetLesen take the same arguments and use the same helper, differing
	''' only in the remote name they send.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Const cFnName As String = "FelderLesen"
		Static aParamNames() As String = {"Felder", "Where"}
		
		Try
			
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), cFnName, aParamNames, Felder, Where)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
		Const cFnName As String = "RecordSetLesen"
		Static aParamNames() As String = {"Felder", "Where"}
		
		Try
			
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), cFnName, aParamNames, Felder, Where)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' The only Integer property with both accessors; the setter sends the new position as its
	''' single argument.
	''' </summary>
	Public Property AbsolutePosition() As Integer
		Get
			Const cFnName As String = "get_AbsolutePosition"
			Static aParamNames() As String = {}
			
			Try
				
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
		Set(ByVal value As Integer)
			Const cFnName As String = "put_AbsolutePosition"
			Static aParamNames() As String = {"value"}
			
			Try
				
				ClntOrbHelper.prc_vl(CheckRef(), cFnName, aParamNames, value)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' EOF, RowCount and Nummer are fetched remotely on every read, so their values are not cached
	''' between calls and can change after Move or Requery calls.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean
		Get
			Const cFnName As String = "get_EOF"
			Static aParamNames() As String = {}
			
			Try
				
				EOF = ClntOrbHelper.fnb_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property RowCount() As Integer
		Get
			Const cFnName As String = "get_RowCount"
			Static aParamNames() As String = {}
			
			Try
				
				RowCount = ClntOrbHelper.fnl_(CheckRef(), cFnName, aParamNames)
				
			Catch e As PCSVBException
				
				Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' A function rather than a property, so each call is a fresh remote request returning an
	''' Integer.
	''' </summary>
	Public Function NummerZiehen() As Integer
		Const cFnName As String = "NummerZiehen"
		Static aParamNames() As String = {}
		
		Try
			
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Function
	
	Public Sub Edit()
		Const cFnName As String = "Edit"
		Static aParamNames() As String = {}
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' An omitted nNummer is forwarded as Nothing.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
		Const cFnName As String = "AddNew"
		Static aParamNames() As String = {"nNummer"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, nNummer)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub Update()
		Const cFnName As String = "Update"
		Static aParamNames() As String = {}
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), cFnName, aParamNames)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' An omitted Nummer is forwarded as Nothing.
	''' </summary>
	Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
		Const cFnName As String = "Delete"
		Static aParamNames() As String = {"Nummer"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, Nummer)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' nZeilen is a required Integer, so the count is always sent; KennungLesen is optional and
	''' forwarded as Nothing when left out.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
		Const cFnName As String = "Move"
		Static aParamNames() As String = {"nZeilen", "KennungLesen"}
		
		Try
			
			ClntOrbHelper.prc_vlvv(CheckRef(), cFnName, aParamNames, nZeilen, KennungLesen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape, a single optional
	''' KennungLesen sent with the step's own name.
	''' </summary>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
		Const cFnName As String = "MoveFirst"
		Static aParamNames() As String = {"KennungLesen"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, KennungLesen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
		Const cFnName As String = "MoveLast"
		Static aParamNames() As String = {"KennungLesen"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, KennungLesen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
		Const cFnName As String = "MoveNext"
		Static aParamNames() As String = {"KennungLesen"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, KennungLesen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
		Const cFnName As String = "MovePrevious"
		Static aParamNames() As String = {"KennungLesen"}
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), cFnName, aParamNames, KennungLesen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' nZeilen is required, so Requery always sends a count.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer)
		Const cFnName As String = "Requery"
		Static aParamNames() As String = {"nZeilen"}
		
		Try
			
			ClntOrbHelper.prc_vl(CheckRef(), cFnName, aParamNames, nZeilen)
			
		Catch e As PCSVBException
			
			Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Both accessors delegate to PCSObject, so the value is stored in the base class; the
	''' interface implementation below reaches it through this override.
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
	''' Delegates to PCSObject the same way as StringRef, so the value is held only in the base
	''' class.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
	
	''' <summary>
	''' Hidden from COM and marked Serializable; its four Object fields mirror the parameters of the
	''' read and write calls in the same order.
	''' </summary>
	<Serializable(), _
	ComVisible(False)> Public Structure Record
		Public Nummer As Object
		Public MortL1Code As Object
		Public MortL1GrpCode As Object
		Public MortL1Ti As Object
	End Structure
	
	''' <summary>
	''' Bundles one read call into a Record for .NET callers; hidden from COM like the structure it
	''' returns.
	''' </summary>
	<ComVisible(False)> Public Function RecordLesen() As ICD10MortL1.Record
		Dim rec As ICD10MortL1.Record = New ICD10MortL1.Record()
		' Upper bound 3 gives four slots, indexes 0 to 3, one per field.
		Dim oData(3) As Object
		' Array elements can be passed ByRef, so each slot receives the value written into the
		' matching parameter.
		ICD10_MortalitätsListe_1Lesen(oData(0), oData(1), oData(2), oData(3))
		rec.Nummer = oData(0)
		rec.MortL1Code = oData(1)
		rec.MortL1GrpCode = oData(2)
		rec.MortL1Ti = oData(3)
		RecordLesen = rec
	End Function
	
	''' <summary>
	''' Sends the four Record fields through the write call in the same order as the structure
	''' declares them.
	''' </summary>
	<ComVisible(False)> Public Sub RecordSchreiben(ByVal r As ICD10MortL1.Record)
		' Nummer goes through the local v0 because the write call takes it ByRef; whatever ends up
		' in v0 is discarded on return, and since r is passed ByVal the caller's Record is never
		' updated.
		Dim v0 As Object = r.Nummer
		ICD10_MortalitätsListe_1Schreiben(v0, r.MortL1Code, r.MortL1GrpCode, r.MortL1Ti)
	End Sub
	
	''' <summary>
	''' The private interface members from here on forward to the public members, so a COM call
	''' through IICD10MortL1 and a direct .NET call take the same path and raise the same
	''' COMException.
	''' </summary>
	Private Function IICD10MortL1_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10MortL1.Export
		IICD10MortL1_Export = Export(isStruktur)
	End Function
	
	Private Sub IICD10MortL1_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL1.Import
		Import(vVorgabe, vDummy)
	End Sub
	
	Private Function IICD10MortL1_ObjektLeseFelder() As Object Implements IICD10MortL1.ObjektLeseFelder
		IICD10MortL1_ObjektLeseFelder = ObjektLeseFelder
	End Function
	
	Private Function IICD10MortL1_ObjektSchreibFelder() As Object Implements IICD10MortL1.ObjektSchreibFelder
		IICD10MortL1_ObjektSchreibFelder = ObjektSchreibFelder
	End Function
	
	Private Function IICD10MortL1_ObjektIdentifikationsFelder() As Object Implements IICD10MortL1.ObjektIdentifikationsFelder
		IICD10MortL1_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder
	End Function
	
	''' <summary>
	''' The parameters are ByRef on the interface as well, so values filled in by the read call
	''' reach the COM caller.
	''' </summary>
	Private Sub IICD10MortL1_ICD10_MortalitätsListe_1Lesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL1Code As Object = Nothing, Optional ByRef MortL1GrpCode As Object = Nothing, Optional ByRef MortL1Ti As Object = Nothing) Implements IICD10MortL1.ICD10_MortalitätsListe_1Lesen
	ICD10_MortalitätsListe_1Lesen(Nummer, MortL1Code, MortL1GrpCode, MortL1Ti)
	End Sub
	
	''' <summary>
	''' Keeps Nummer ByRef and the other three ByVal, matching the public write call it forwards to.
	''' </summary>
	Private Sub IICD10MortL1_ICD10_MortalitätsListe_1Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL1Code As Object = Nothing, Optional ByVal MortL1GrpCode As Object = Nothing, Optional ByVal MortL1Ti As Object = Nothing) Implements IICD10MortL1.ICD10_MortalitätsListe_1Schreiben
	ICD10_MortalitätsListe_1Schreiben(Nummer, MortL1Code, MortL1GrpCode, MortL1Ti)
	End Sub
	
	Private ReadOnly Property IICD10MortL1_Nummer() As Integer Implements IICD10MortL1.Nummer
		Get
			IICD10MortL1_Nummer = Nummer
		End Get
	End Property
	
	''' <summary>
	''' Both accessors go through the Default property Feld, so reads and writes from COM send the
	''' same get_Feld and put_Feld names.
	''' </summary>
	Private Property IICD10MortL1_Feld(ByVal sFeldName As String) As Object Implements IICD10MortL1.Feld
		Get
			IICD10MortL1_Feld = Feld(sFeldName)
		End Get
		Set(ByVal value As Object)
			Feld(sFeldName) = value
		End Set
	End Property
	
	Private ReadOnly Property IICD10MortL1_ObjektKennung() As Object Implements IICD10MortL1.ObjektKennung
		Get
			IICD10MortL1_ObjektKennung = ObjektKennung
		End Get
	End Property
	
	Private ReadOnly Property IICD10MortL1_ObjektEintrag() As String Implements IICD10MortL1.ObjektEintrag
		Get
			IICD10MortL1_ObjektEintrag = ObjektEintrag
		End Get
	End Property
	
	Private ReadOnly Property IICD10MortL1_ObjektKriterien() As Object Implements IICD10MortL1.ObjektKriterien
		Get
			IICD10MortL1_ObjektKriterien = ObjektKriterien
		End Get
	End Property
	
	Private Function IICD10MortL1_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL1.RecordSetAusgabe
		IICD10MortL1_RecordSetAusgabe = RecordSetAusgabe(sFelder)
	End Function
	
	Private Sub IICD10MortL1_OpenObject(ByVal sSessionId As String) Implements IICD10MortL1.OpenObject
	OpenObject(sSessionId)
	End Sub
	
	Private Sub IICD10MortL1_CloseObject() Implements IICD10MortL1.CloseObject
	CloseObject()
	End Sub
	
	Private Sub IICD10MortL1_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10MortL1.OpenRecordSet
	OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
	End Sub
	
	Private Sub IICD10MortL1_CloseRecordSet() Implements IICD10MortL1.CloseRecordSet
	CloseRecordSet()
	End Sub
	
	''' <summary>
	''' Forwards both accessors, with the same sFelder argument, to the public RecordSet property.
	''' </summary>
	Private Property IICD10MortL1_RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL1.RecordSet
		Set(ByVal value As Object)
			RecordSet(sFelder) = value
		End Set
		Get
			IICD10MortL1_RecordSet = RecordSet(sFelder)
		End Get
	End Property
	
	Private Function IICD10MortL1_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL1.Objekt
		IICD10MortL1_Objekt = Objekt(sFelder)
	End Function
	
	Private ReadOnly Property IICD10MortL1_Liste() As Object Implements IICD10MortL1.Liste
		Get
			IICD10MortL1_Liste = Liste
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef in the interface too, so a change to the field name string reaches the COM
	''' caller.
	''' </summary>
	Private Function IICD10MortL1_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL1.FeldLesen
		IICD10MortL1_FeldLesen = FeldLesen(Feld, Where)
	End Function
	
	Private Function IICD10MortL1_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL1.FelderLesen
		IICD10MortL1_FelderLesen = FelderLesen(Felder, Where)
	End Function
	
	Private Function IICD10MortL1_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL1.RecordSetLesen
		IICD10MortL1_RecordSetLesen = RecordSetLesen(Felder, Where)
	End Function
	
	''' <summary>
	''' Both accessors forward, so a COM assignment sends put_AbsolutePosition just like a .NET one.
	''' </summary>
	Private Property IICD10MortL1_AbsolutePosition() As Integer Implements IICD10MortL1.AbsolutePosition
		Get
			IICD10MortL1_AbsolutePosition = AbsolutePosition
		End Get
		Set(ByVal value As Integer)
			AbsolutePosition = value
		End Set
	End Property
	
	Private ReadOnly Property IICD10MortL1_EOF() As Boolean Implements IICD10MortL1.EOF
		Get
			IICD10MortL1_EOF = EOF
		End Get
	End Property
	
	Private ReadOnly Property IICD10MortL1_RowCount() As Integer Implements IICD10MortL1.RowCount
		Get
			IICD10MortL1_RowCount = RowCount
		End Get
	End Property
	
	Private Function IICD10MortL1_NummerZiehen() As Integer Implements IICD10MortL1.NummerZiehen
		IICD10MortL1_NummerZiehen = NummerZiehen
	End Function
	
	Private Sub IICD10MortL1_Edit() Implements IICD10MortL1.Edit
	Edit()
	End Sub
	
	Private Sub IICD10MortL1_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IICD10MortL1.AddNew
	AddNew(nNummer)
	End Sub
	
	Private Sub IICD10MortL1_Update() Implements IICD10MortL1.Update
	Update()
	End Sub
	
	Private Sub IICD10MortL1_Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL1.Delete
	Delete(Nummer)
	End Sub
	
	Private Sub IICD10MortL1_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1.Move
	Move(nZeilen, KennungLesen)
	End Sub
	
	Private Sub IICD10MortL1_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1.MoveFirst
	MoveFirst(KennungLesen)
	End Sub
	
	Private Sub IICD10MortL1_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1.MoveLast
	MoveLast(KennungLesen)
	End Sub
	
	Private Sub IICD10MortL1_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1.MoveNext
	MoveNext(KennungLesen)
	End Sub
	
	Private Sub IICD10MortL1_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL1.MovePrevious
	MovePrevious(KennungLesen)
	End Sub
	
	Private Sub IICD10MortL1_Requery(ByVal nZeilen As Integer) Implements IICD10MortL1.Requery
	Requery(nZeilen)
	End Sub
	
	''' <summary>
	''' Forwards to the overriding StringRef property, which in turn uses the PCSObject value.
	''' </summary>
	Private Property IICD10MortL1_StringRef() As String Implements IICD10MortL1.StringRef
		Get
			IICD10MortL1_StringRef = StringRef
		End Get
		Set(ByVal Value As String)
			StringRef = Value
		End Set
	End Property
	
	''' <summary>
	''' Forwards to the NoDestroy override, so the value set through COM is the one held by
	''' PCSObject.
	''' </summary>
	Private Property IICD10MortL1_NoDestroy() As Boolean Implements IICD10MortL1.NoDestroy
		Get
			IICD10MortL1_NoDestroy = NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			NoDestroy = Value
		End Set
	End Property
	
End Class
