' A COM-visible client proxy that forwards every call to a remote object and returns its result.
' Each method or property accessor passes the value of CheckRef(), an operation name, an array of
' argument names and the caller's arguments to a ClntOrbHelper function. The helper chosen matches
' the parameter and return shape. Apart from the argument-name arrays cached per method and
' whatever the base class holds, the class keeps no state and enforces no call order. Any
' PCSVBException from the helper is rethrown as a COMException, so COM clients receive an HRESULT.
Option Strict Off
Option Explicit On

''' <summary>
''' ClassInterfaceType.None hides the class's own members from COM, so COM clients reach it only
''' through IAdressenPapier. IAdressenPapier is the default interface, and the ProgId and Guid
''' identify the class for late-bound and early-bound COM clients.
''' </summary>
<Runtime.InteropServices.ProgId("PriteRia.AdressenPapier"), Runtime.InteropServices.ClassInterface(Runtime.InteropServices.ClassInterfaceType.None), Runtime.InteropServices.Guid("24D7FFFB-94C6-57C8-B452-316F8EA536C1"), Runtime.InteropServices.ComDefaultInterface(GetType(IAdressenPapier)), Runtime.InteropServices.ComVisible(True)>
Public NotInheritable Class AdressenPapier
    Inherits PCSObject
    Implements IAdressenPapier

    ''' <summary>
    ''' Type identifier returned by getId. It is kept apart from the plain class name in
    ''' _sClassName.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/AdressenPapier:1.0"
    Const _sClassName As String = "AdressenPapier"
	''' <summary>
	''' Returns the constant type identifier, not the class name, so the same value comes back for
	''' every instance.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	
	''' <summary>
	''' Supplies the base class with the bare name "AdressenPapier". It is separate from the
	''' IDL-style identifier returned by getId.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	
	''' <summary>
	''' Forwards to the remote "Export" operation with the optional isStruktur. When the caller
	''' omits it, Nothing is sent and the remote side receives no structure argument.
	''' </summary>
	Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IAdressenPapier.Export
		Const sFunctionName As String = "Export"
		' Static locals in an instance method live as long as the object. The name array is
		' therefore built on the first call and reused on every later call to Export on this
		' instance.
		Static s_asArgNames As String()
		
		' Lazy initialisation: the array is created only while still Nothing, so each call after
		' the first skips the allocation.
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"isStruktur"}
		End If
		
		Try
			
			' The array's names line up by position with the values that follow. Here,
			' "isStruktur" labels the isStruktur argument.
			Export = ClntOrbHelper.fnv_vv(CheckRef(), sFunctionName, s_asArgNames, isStruktur)
			
		Catch ex As PCSVBException
			' Maps the proxy error into the VB error range of HRESULTs. For example, ex.number 91
			' gives &H800A0000 + &H5B = &H800A005B, carrying ex.p_description as the message. Only
			' PCSVBException is translated; any other exception propagates unchanged.
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Sends the default values and the optional dummy argument to the remote side. Both are passed
	''' even when vDummy is omitted, in which case it travels as Nothing.
	''' </summary>
	Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IAdressenPapier.Import
		' The operation name sent is "_Import" with a leading underscore, unlike the public method
		' name Import. The remote side is addressed by this string, not by the .NET member name.
		Const sFunctionName As String = "_Import"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"vVorgabe", "vDummy"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vvvv(CheckRef(), sFunctionName, s_asArgNames, vVorgabe, vDummy)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Asks the remote object for a value under "ObjektLeseFelder" with no arguments. The array of
	''' argument names is therefore empty.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IAdressenPapier.ObjektLeseFelder
		Const sFunctionName As String = "ObjektLeseFelder"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			' An empty array, not Nothing, is cached, so the Is Nothing check is true only on the
			' first call.
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Same shape as ObjektLeseFelder, but requests "ObjektSchreibFelder"; only the operation name
	''' differs.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IAdressenPapier.ObjektSchreibFelder
		Const sFunctionName As String = "ObjektSchreibFelder"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Same shape again, forwarding "ObjektIdentifikationsFelder" with no arguments and returning
	''' whatever object the helper yields.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IAdressenPapier.ObjektIdentifikationsFelder
		Const sFunctionName As String = "ObjektIdentifikationsFelder"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Read-only Integer property fetched remotely on every read; nothing is cached locally, so two
	''' reads may differ.
	''' </summary>
	ReadOnly Property Nummer() As Integer Implements IAdressenPapier.Nummer
		Get
			Const sPropertyName As String = "Nummer"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				' Property getters prefix the name with "get_", so this sends "get_Nummer".
				' Setters elsewhere in the class use "put_".
				Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' As the Default property, obj("X") in VB reads or writes field X. Both accessors hit the
	''' remote object on each access.
	''' </summary>
	Default Property Feld(sFeldName As String) As Object Implements IAdressenPapier.Feld
		Get
			Const sPropertyName As String = "Feld"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){"sFeldName"}
			End If
			
			Try
				
				' Sends "get_Feld" with the field name as its single argument; the returned value
				' is an untyped Object.
				Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_" & sPropertyName, s_asArgNames, sFeldName)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
		Set(value As Object)
			' The setter uses its own Static array, separate from the getter's, because it sends
			' two arguments.
			Const sPropertyName As String = "Feld"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				' The order here must match the order of sFeldName and value in the helper call
				' below, since names and values are paired by position.
				s_asArgNames = New String(){"sFeldName", "value"}
			End If
			
			Try
				
				' Sends "put_Feld". For obj("Name") = v, the remote side receives "Name" and then
				' v.
				ClntOrbHelper.prc_vsvv(CheckRef(), "put_" & sPropertyName, s_asArgNames, sFeldName, value)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' Read-only property forwarded as "get_ObjektKennung"; the result is returned as an Object
	''' without conversion here.
	''' </summary>
	ReadOnly Property ObjektKennung() As Object Implements IAdressenPapier.ObjektKennung
		Get
			Const sPropertyName As String = "ObjektKennung"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' The only property in the class typed String. Its getter uses fns_, where the Object-typed
	''' getters use fnv_.
	''' </summary>
	ReadOnly Property ObjektEintrag() As String Implements IAdressenPapier.ObjektEintrag
		Get
			Const sPropertyName As String = "ObjektEintrag"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Forwarded as "get_ObjektKriterien" with no arguments.
	''' </summary>
	ReadOnly Property ObjektKriterien() As Object Implements IAdressenPapier.ObjektKriterien
		Get
			Const sPropertyName As String = "ObjektKriterien"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' The optional sFelder goes through unchanged. When omitted, Nothing is sent, and the remote
	''' side decides which fields to return.
	''' </summary>
	Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IAdressenPapier.RecordSetAusgabe
		Const sFunctionName As String = "RecordSetAusgabe"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"sFelder"}
		End If
		
		Try
			
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), sFunctionName, s_asArgNames, sFelder)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Passes the session identifier string to the remote "OpenObject". The class does not check
	''' that this happens before the other calls.
	''' </summary>
	Public Sub OpenObject(sSessionId As String) Implements IAdressenPapier.OpenObject
		Const sFunctionName As String = "OpenObject"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"sSessionId"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vs(CheckRef(), sFunctionName, s_asArgNames, sSessionId)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Forwards "CloseObject" with no arguments. The local proxy object stays usable as a .NET
	''' object afterwards.
	''' </summary>
	Public Sub CloseObject() Implements IAdressenPapier.CloseObject
		Const sFunctionName As String = "CloseObject"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' All three parameters are optional Objects. Any that are omitted are sent as Nothing, leaving
	''' filter, sort order and initial read behaviour to the remote side.
	''' </summary>
	Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IAdressenPapier.OpenRecordSet
		Const sFunctionName As String = "OpenRecordSet"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"sWhere", "sSortedBy", "bNoReadFirst"}
		End If
		
		Try
			
			' Three values go out with three names, paired in order: sWhere, sSortedBy,
			' bNoReadFirst.
			ClntOrbHelper.prc_vvvvvv(CheckRef(), sFunctionName, s_asArgNames, sWhere, sSortedBy, bNoReadFirst)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Forwards "CloseRecordSet" with no arguments. It is a separate remote operation from
	''' CloseObject.
	''' </summary>
	Public Sub CloseRecordSet() Implements IAdressenPapier.CloseRecordSet
		Const sFunctionName As String = "CloseRecordSet"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' A parameterised read-write property; both accessors take the field selection sFelder as an
	''' index argument.
	''' </summary>
	Property RecordSet(sFelder As Object) As Object Implements IAdressenPapier.RecordSet
		Get
			Const sPropertyName As String = "RecordSet"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){"sFelder"}
			End If
			
			Try
				
				' Sends "get_RecordSet" with sFelder. This getter uses the same helper as Export,
				' Objekt and RecordSetAusgabe.
				RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_" & sPropertyName, s_asArgNames, sFelder)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
		Set(value As Object)
			Const sPropertyName As String = "RecordSet"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				' The setter's names list the index argument first and the assigned value second,
				' matching the call below.
				s_asArgNames = New String(){"sFelder", "value"}
			End If
			
			Try
				
				' Sends "put_RecordSet". For obj.RecordSet(f) = rs, the remote side receives f and
				' then rs.
				ClntOrbHelper.prc_vvvv(CheckRef(), "put_" & sPropertyName, s_asArgNames, sFelder, value)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' Forwards "Objekt" with the optional field selection, using the same helper and argument
	''' shape as RecordSetAusgabe.
	''' </summary>
	Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IAdressenPapier.Objekt
		Const sFunctionName As String = "Objekt"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"sFelder"}
		End If
		
		Try
			
			Objekt = ClntOrbHelper.fnv_vv(CheckRef(), sFunctionName, s_asArgNames, sFelder)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Read-only property fetched as "get_Liste" on each access.
	''' </summary>
	ReadOnly Property Liste() As Object Implements IAdressenPapier.Liste
		Get
			Const sPropertyName As String = "Liste"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				Liste = ClntOrbHelper.fnv_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Feld is declared ByRef and is handed straight to the helper together with the Where string.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements IAdressenPapier.FeldLesen
		Const sFunctionName As String = "FeldLesen"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"Feld", "Where"}
		End If
		
		Try
			
			' This call uses fnv_rsvs, whereas FelderLesen and RecordSetLesen use fnv_vvvs. Feld
			' is typed String here, while their field argument is an Object.
			FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), sFunctionName, s_asArgNames, Feld, Where)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Takes an Object for the field list and a String condition, and returns the remote result as
	''' an Object.
	''' </summary>
	Public Function FelderLesen(Felder As Object, Where As String) As Object Implements IAdressenPapier.FelderLesen
		Const sFunctionName As String = "FelderLesen"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"Felder", "Where"}
		End If
		
		Try
			
			FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFunctionName, s_asArgNames, Felder, Where)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Argument names and helper are the same as in FelderLesen; the two differ only in the
	''' operation name sent.
	''' </summary>
	Public Function RecordSetLesen(Felder As Object, Where As String) As Object Implements IAdressenPapier.RecordSetLesen
		Const sFunctionName As String = "RecordSetLesen"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"Felder", "Where"}
		End If
		
		Try
			
			RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFunctionName, s_asArgNames, Felder, Where)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' A read-write Integer property; reads and writes each make a separate remote call.
	''' </summary>
	Property AbsolutePosition() As Integer Implements IAdressenPapier.AbsolutePosition
		Get
			Const sPropertyName As String = "AbsolutePosition"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
		Set(value As Integer)
			' The setter sends "put_AbsolutePosition" with the new position as its only argument.
			Const sPropertyName As String = "AbsolutePosition"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){"value"}
			End If
			
			Try
				
				' The Integer value is passed to prc_vl. The getter reads through fnl_, the same
				' helper used for the other Integer results.
				ClntOrbHelper.prc_vl(CheckRef(), "put_" & sPropertyName, s_asArgNames, value)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Set
	End Property
	
	''' <summary>
	''' Boolean property read remotely each time. A loop testing EOF makes one remote call per
	''' check.
	''' </summary>
	ReadOnly Property EOF() As Boolean Implements IAdressenPapier.EOF
		Get
			Const sPropertyName As String = "EOF"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				EOF = ClntOrbHelper.fnb_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' Integer row count, fetched remotely on every read through the same helper as Nummer and
	''' AbsolutePosition.
	''' </summary>
	ReadOnly Property RowCount() As Integer Implements IAdressenPapier.RowCount
		Get
			Const sPropertyName As String = "RowCount"
			Static s_asArgNames As String()
			
			If s_asArgNames Is Nothing Then
				s_asArgNames = New String(){}
			End If
			
			Try
				
				RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_" & sPropertyName, s_asArgNames)
				
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
			
		End Get
	End Property
	
	''' <summary>
	''' A function rather than a property, sent as "NummerZiehen" without the "get_" prefix, and
	''' returning an Integer.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IAdressenPapier.NummerZiehen
		Const sFunctionName As String = "NummerZiehen"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Function
	
	''' <summary>
	''' Forwards "Edit" with no arguments; no local state changes.
	''' </summary>
	Public Sub Edit() Implements IAdressenPapier.Edit
		Const sFunctionName As String = "Edit"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' The optional nNummer is passed as Nothing when omitted, so the remote side chooses the
	''' number in that case.
	''' </summary>
	Public Sub AddNew(Optional nNummer As Object = Nothing) Implements IAdressenPapier.AddNew
		Const sFunctionName As String = "AddNew"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"nNummer"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, nNummer)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Forwards "Update" with no arguments; any failure reaches the caller as a COMException.
	''' </summary>
	Public Sub Update() Implements IAdressenPapier.Update
		Const sFunctionName As String = "Update"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){}
		End If
		
		Try
			
			ClntOrbHelper.prc_(CheckRef(), sFunctionName, s_asArgNames)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' The optional Nummer travels as Nothing when omitted; what is deleted then is decided
	''' remotely.
	''' </summary>
	Public Sub Delete(Optional Nummer As Object = Nothing) Implements IAdressenPapier.Delete
		Const sFunctionName As String = "Delete"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"Nummer"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, Nummer)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Moves by nZeilen rows, an Integer that may be any value the remote side accepts, plus an
	''' optional KennungLesen.
	''' </summary>
	Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IAdressenPapier.Move
		Const sFunctionName As String = "Move"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"nZeilen", "KennungLesen"}
		End If
		
		Try
			
			' Two values with two names: the Integer nZeilen first, then KennungLesen.
			ClntOrbHelper.prc_vlvv(CheckRef(), sFunctionName, s_asArgNames, nZeilen, KennungLesen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' MoveFirst, MoveLast, MoveNext and MovePrevious share the same shape. Each differs only in
	''' the operation name it sends with the optional KennungLesen.
	''' </summary>
	Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IAdressenPapier.MoveFirst
		Const sFunctionName As String = "MoveFirst"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"KennungLesen"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, KennungLesen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Forwards "MoveLast" with the optional KennungLesen, sent as Nothing when omitted.
	''' </summary>
	Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IAdressenPapier.MoveLast
		Const sFunctionName As String = "MoveLast"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"KennungLesen"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, KennungLesen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IAdressenPapier.MoveNext
		Const sFunctionName As String = "MoveNext"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"KennungLesen"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, KennungLesen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Forwards "MovePrevious" with the optional KennungLesen, sent as Nothing when omitted.
	''' </summary>
	Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IAdressenPapier.MovePrevious
		Const sFunctionName As String = "MovePrevious"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"KennungLesen"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vv(CheckRef(), sFunctionName, s_asArgNames, KennungLesen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Unlike Move, nZeilen is the only argument here, and it is required.
	''' </summary>
	Public Sub Requery(nZeilen As Integer) Implements IAdressenPapier.Requery
		Const sFunctionName As String = "Requery"
		Static s_asArgNames As String()
		
		If s_asArgNames Is Nothing Then
			s_asArgNames = New String(){"nZeilen"}
		End If
		
		Try
			
			ClntOrbHelper.prc_vl(CheckRef(), sFunctionName, s_asArgNames, nZeilen)
			
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
		
	End Sub
	
	''' <summary>
	''' Overridden only so that it can be listed in the Implements clause and reach COM through
	''' IAdressenPapier. Both accessors delegate straight to the base class.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IAdressenPapier.StringRef
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(value As String)
			MyBase.StringRef = value
		End Set
	End Property
	
	''' <summary>
	''' Like StringRef, this exposes the inherited NoDestroy through IAdressenPapier without adding
	''' any behaviour.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements IAdressenPapier.NoDestroy
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(value As Boolean)
			MyBase.NoDestroy = value
		End Set
	End Property
End Class
