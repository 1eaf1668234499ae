' Wraps a remote object behind a COM-visible class. Almost every member sends its work to
' ClntOrbHelper, passing the base class's CheckRef, a remote operation name and a names array that
' matches the arguments, and returns whatever comes back. The class keeps no data of its own
' beyond its constants and those name arrays, so every read, write and cursor move happens on the
' remote side. Each forwarded call turns a PCSVBException into a COMException with a numeric
' HRESULT, so COM clients get an error code instead of a .NET exception type. RecordLesen and
' RecordSchreiben are hidden from COM and bundle the twelve partner-file fields into one Record
' structure.
Imports BusinessPCS.Win32.PCS.Interfaces
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients see only
''' IDateiAnIP. The fixed Guid keeps the CLSID the same across builds, and the ProgId is the name
''' used for late-bound creation.
''' </summary>
<ClassInterface(ClassInterfaceType.None), _
	System.Runtime.InteropServices.Guid("839768AD-BBD3-55BB-A93A-850B3C0661C2"), _
ComVisible(True), _
ComDefaultInterface(GetType(IDateiAnIP)), _
ProgId("PriteRia.DateiAnIP")> _
Public NotInheritable Class DateiAnIP
	Inherits PCSObject
	Implements IDateiAnIP
	''' <summary>
	''' Repository-style type id returned by getId; keep it unchanged while callers still identify
	''' the object by this string.
	''' </summary>
	Const sTypeId As String = "IDL:PCS/DateiAnIP:1.0"
	
	Const _sClassName As String = "DateiAnIP"
	
	''' <summary>
	''' Returns the constant type id rather than anything fetched remotely, so it works before any
	''' remote call is made.
	''' </summary>
	Public Overrides Function getId() As String
		Return sTypeId
		
	End Function
	
	''' <summary>
	''' Supplies the class name to PCSObject through an override, from a constant.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			Return _sClassName
		End Get
	End Property
	
	''' <summary>
	''' An omitted isStruktur arrives as Nothing and is forwarded as Nothing, so the remote side
	''' must handle the missing case itself.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiAnIP.Export
		' A Static local is built once per instance and reused on later calls. Its entries must
		' list the parameter names in the same order as the arguments passed to the helper.
		Static sNames() As String = {"isStruktur"}
		Try 
			Return ClntOrbHelper.fnv_vv(CheckRef, "Export", sNames, isStruktur)
		Catch e As PCSVBException
			' -2146828288 is hex 800A0000, and the exception number is added into its low bits.
			' For example, e.number 5 gives -2146828283 (hex 800A0005), and that value is the
			' HRESULT the COM client sees.
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' vDummy is only forwarded and never inspected here.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IDateiAnIP.Import
		Static sNames() As String = {"vVorgabe", "vDummy"}
		Try 
			' The remote operation name is "_Import" with a leading underscore, not the method
			' name. Renaming it here changes which remote operation is called.
			ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sNames, vVorgabe, vDummy)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Function ObjektLeseFelder() As Object Implements IDateiAnIP.ObjektLeseFelder
		' An empty array matches an operation that takes no arguments; the helper still receives
		' one.
		Static sNames() As String = {}
		
		Try 
			Return ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	Public Function ObjektSchreibFelder() As Object Implements IDateiAnIP.ObjektSchreibFelder
		Static sNames() As String = {}
		
		Try 
			Return ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Every parameter is ByRef. When RecordLesen passes the fields of its local Record, whatever
	''' the helper leaves in these arguments lands in those fields.
	''' </summary>
	Public Sub DateiAnInhausPartnerLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef DateiNummer As Object = Nothing, Optional ByRef IKKH As Object = Nothing, Optional ByRef NameDV As Object = Nothing, Optional ByRef NameKHV As Object = Nothing, Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef StatusVerarbeitung As Object = Nothing, Optional ByRef FehlerKennung As Object = Nothing, Optional ByRef Erstellung As Object = Nothing, Optional ByRef Bereitstellung As Object = Nothing, Optional ByRef Abholung As Object = Nothing)
		' These twelve names follow the same order as the arguments on the next call and as the
		' Record fields. Adding a field means changing all three together.
		Static sNames() As String = {"Nummer", "Typ", "DateiNummer", "IKKH", "NameDV", "NameKHV", "Verzeichnis", "StatusVerarbeitung", "FehlerKennung", "Erstellung", "Bereitstellung", "Abholung"}
		
		Try 
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "DateiAnInhausPartnerLesen", sNames, Nummer, Typ, DateiNummer, IKKH, NameDV, NameKHV, Verzeichnis, StatusVerarbeitung, FehlerKennung, Erstellung, Bereitstellung, Abholung)
			
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub
	
	''' <summary>
	''' Only Nummer is ByRef here; the other eleven values are passed by value and cannot reach the
	''' caller.
	''' </summary>
	Public Sub DateiAnInhausPartnerSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal DateiNummer As Object = Nothing, Optional ByVal IKKH As Object = Nothing, Optional ByVal NameDV As Object = Nothing, Optional ByVal NameKHV As Object = Nothing, Optional ByVal Verzeichnis As Object = Nothing, Optional ByVal StatusVerarbeitung As Object = Nothing, Optional ByVal FehlerKennung As Object = Nothing, Optional ByVal Erstellung As Object = Nothing, Optional ByVal Bereitstellung As Object = Nothing, Optional ByVal Abholung As Object = Nothing)
		Static sNames() As String = {"Nummer", "Typ", "DateiNummer", "IKKH", "NameDV", "NameKHV", "Verzeichnis", "StatusVerarbeitung", "FehlerKennung", "Erstellung", "Bereitstellung", "Abholung"}
		
		Try 
			ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "DateiAnInhausPartnerSchreiben", sNames, Nummer, Typ, DateiNummer, IKKH, NameDV, NameKHV, Verzeichnis, StatusVerarbeitung, FehlerKennung, Erstellung, Bereitstellung, Abholung)
			
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
	End Sub
	
	
	''' <summary>
	''' Property getters forward as "get_" plus the property name, and setters as "put_". The remote
	''' side is addressed by these strings, not by the .NET member name.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IDateiAnIP.Nummer
		Get
			Static sNames() As String = {}
			
			Try 
				Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' As the Default property, Feld allows obj("Name") syntax from VB and COM clients. Both
	''' accessors forward the field name unchanged.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiAnIP.Feld
		Get
			Static sNames() As String = {"sFeldName"}
			
			Try 
				Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sNames, sFeldName)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
		Set(ByVal Value As Object)
			' The setter's array ends with "value", matching the extra argument that put_Feld
			' receives after sFeldName.
			Static sNames() As String = {"sFeldName", "value"}
			
			Try 
				ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sNames, sFeldName, Value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Set
	End Property
	
	Public ReadOnly Property ObjektKennung() As Object Implements IDateiAnIP.ObjektKennung
		Get
			Static sNames() As String = {}
			
			Try
				Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property ObjektEintrag() As String Implements IDateiAnIP.ObjektEintrag
		Get
			Static sNames() As String = {}
			
			Try
				Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sNames)
				
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property ObjektKriterien() As Object Implements IDateiAnIP.ObjektKriterien
		Get
			Static sNames() As String = {}
			
			Try
				Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' sFelder is typed Object so that a caller can omit it, in which case Nothing is forwarded.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiAnIP.RecordSetAusgabe
		Static sNames() As String = {"sFelder"}
		
		Try 
			Return ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sNames, sFelder)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' The session id goes through unchanged; nothing here checks that it is non-empty.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiAnIP.OpenObject
		Static sNames() As String = {"sSessionId"}
		
		Try 
			ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sNames, sSessionId)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub CloseObject() Implements IDateiAnIP.CloseObject
		Static sNames() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef, "CloseObject", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Each of the three optional values can be omitted independently, and every omitted one is
	''' forwarded as Nothing.
	''' </summary>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiAnIP.OpenRecordSet
		Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		
		Try 
			ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub CloseRecordSet() Implements IDateiAnIP.CloseRecordSet
		Static sNames() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Parameterized property: both accessors send sFelder first, and the setter appends Value
	''' after it.
	''' </summary>
	Public Property RecordSet(ByVal sFelder As Object) As Object Implements IDateiAnIP.RecordSet
		Set(ByVal Value As Object)
			Static sNames() As String = {"sFelder", "value"}
			
			Try 
				ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sNames, sFelder, Value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Set
		Get
			Static sNames() As String = {"sFelder"}
			
			Try 
				Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sNames, sFelder)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiAnIP.Objekt
		Static sNames() As String = {"sFelder"}
		
		Try 
			Return ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sNames, sFelder)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	Public ReadOnly Property Liste() As Object Implements IDateiAnIP.Liste
		Get
			Static sNames() As String = {}
			
			Try 
				Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Feld is ByRef, so the caller's variable is handed on by reference to the helper together
	''' with the Where text.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiAnIP.FeldLesen
		Static sNames() As String = {"Feld", "Where"}
		
		Try 
			Return ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sNames, Feld, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Same arguments as RecordSetLesen; only the remote operation name differs.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiAnIP.FelderLesen
		Static sNames() As String = {"Felder", "Where"}
		
		Try 
			Return ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sNames, Felder, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiAnIP.RecordSetLesen
		Static sNames() As String = {"Felder", "Where"}
		
		Try 
			Return ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sNames, Felder, Where)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	''' <summary>
	''' The remote position is read and written by separate get_ and put_ calls, with no local
	''' caching. Two reads can therefore differ if the remote cursor moves in between.
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IDateiAnIP.AbsolutePosition
		Get
			Static sNames() As String = {}
			
			Try 
				Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
		Set(ByVal Value As Integer)
			Static sNames() As String = {"value"}
			
			Try 
				ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sNames, Value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' Each read makes a fresh remote call. A loop testing EOF after every MoveNext costs one round
	''' trip per check.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IDateiAnIP.EOF
		Get
			Static sNames() As String = {}
			
			Try 
				Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	Public ReadOnly Property RowCount() As Integer Implements IDateiAnIP.RowCount
		Get
			Static sNames() As String = {}
			
			Try 
				Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sNames)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Returns whatever Integer the remote NummerZiehen produces; no local counter is involved.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IDateiAnIP.NummerZiehen
		Static sNames() As String = {}
		
		Try 
			Return ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Function
	
	Public Sub Edit() Implements IDateiAnIP.Edit
		Static sNames() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef, "Edit", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' nNummer is optional, and omitting it forwards Nothing instead of a number.
	''' </summary>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDateiAnIP.AddNew
		Static sNames() As String = {"nNummer"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef, "AddNew", sNames, nNummer)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub Update() Implements IDateiAnIP.Update
		Static sNames() As String = {}
		
		Try 
			ClntOrbHelper.prc_(CheckRef, "Update", sNames)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Same shape as AddNew: an omitted Nummer is forwarded as Nothing.
	''' </summary>
	Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiAnIP.Delete
		Static sNames() As String = {"Nummer"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef, "Delete", sNames, Nummer)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' nZeilen is a required Integer, while KennungLesen may be left out.
	''' </summary>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnIP.Move
		Static sNames() As String = {"nZeilen", "KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vlvv(CheckRef, "Move", sNames, nZeilen, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnIP.MoveFirst
		Static sNames() As String = {"KennungLesen"}
		
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnIP.MoveLast
		Static sNames() As String = {"KennungLesen"}
		
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnIP.MoveNext
		Static sNames() As String = {"KennungLesen"}
		
		Try 
			ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiAnIP.MovePrevious
		Static sNames() As String = {"KennungLesen"}
		
		Try
			ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sNames, KennungLesen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' nZeilen is passed as the only argument to the remote Requery.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiAnIP.Requery
		Static sNames() As String = {"nZeilen"}
		
		Try
			ClntOrbHelper.prc_vl(CheckRef, "Requery", sNames, nZeilen)
		Catch e As PCSVBException
			Throw New COMException(e.p_description, -2146828288 + e.number)
		End Try
		
	End Sub
	''' <summary>
	''' Overrides only to map the base implementation onto the interface member; get and set simply
	''' defer to PCSObject.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IDateiAnIP.StringRef
		Get
			Return MyBase.StringRef
		End Get
		Set
			MyBase.StringRef = Value
		End Set
	End Property
	''' <summary>
	''' Same pattern as StringRef: the base value is exposed through IDateiAnIP without changing its
	''' behaviour.
	''' </summary>
	Public Overrides Property NoDestroy As Boolean Implements IDateiAnIP.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set
			MyBase.NoDestroy = Value
		End Set
	End Property
	
	''' <summary>
	''' Hidden from COM because it returns a .NET structure. It starts from a Record whose twelve
	''' Object fields are all Nothing and lets DateiAnInhausPartnerLesen fill them through its ByRef
	''' parameters.
	''' </summary>
	<ComVisible(False)>
	Public Function RecordLesen() As Record
		Dim r As New Record
		Call DateiAnInhausPartnerLesen(r.Nummer, r.Typ, r.DateiNummer, r.IKKH, r.NameDV, r.NameKHV, r.Verzeichnis, r.StatusVerarbeitung, r.FehlerKennung, r.Erstellung, r.Bereitstellung, r.Abholung)
		Return r
	End Function
	
	''' <summary>
	''' Holds one partner-file row as twelve Object fields in the same order as the Lesen and
	''' Schreiben parameters. Serializable lets instances be serialized as a whole.
	''' </summary>
	<Serializable(), ComVisible(False)>
	Public Structure Record
		Dim Nummer As Object
		Dim Typ As Object
		Dim DateiNummer As Object
		Dim IKKH As Object
		Dim NameDV As Object
		Dim NameKHV As Object
		Dim Verzeichnis As Object
		Dim StatusVerarbeitung As Object
		Dim FehlerKennung As Object
		Dim Erstellung As Object
		Dim Bereitstellung As Object
		Dim Abholung As Object
	End Structure
	
	''' <summary>
	''' Because r is passed ByVal, a Nummer written back by DateiAnInhausPartnerSchreiben lands in
	''' this local copy only. The caller's Record keeps its old Nummer; to get the new value, call
	''' DateiAnInhausPartnerSchreiben directly.
	''' </summary>
	<ComVisible(False)>
	Public Sub RecordSchreiben(ByVal r As Record)
		With r
			Call DateiAnInhausPartnerSchreiben(.Nummer, .Typ, .DateiNummer, .IKKH, .NameDV, .NameKHV, .Verzeichnis, .StatusVerarbeitung, .FehlerKennung, .Erstellung, .Bereitstellung, .Abholung)
		End With
	End Sub
End Class
