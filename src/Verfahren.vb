''' <summary>
''' Acts as a client-side proxy for a remote "Verfahren" object, callable both from COM, through
''' IVerfahren alone since no class interface is generated, and from .NET code. Each operation
''' member forwards to ClntOrbHelper with the reference from CheckRef(), a remote operation name and
''' a static array of parameter names that lines up with the arguments it passes. Results come back
''' as return values or through ByRef arguments, and every PCSVBException is rethrown as a
''' COMException. RecordLesen and RecordSchreiben sit on top of VerfahrenLesen and
''' VerfahrenSchreiben and move all 25 values in one typed Record structure. StringRef and NoDestroy
''' keep their state in the PCSObject base.
''' </summary>
<System.Runtime.InteropServices.ComVisibleAttribute(True),
System.Runtime.InteropServices.Guid("EB9892C1-CF5D-5C94-A474-E7745A7C8199"),
System.Runtime.InteropServices.ProgIdAttribute("PriteRia.Verfahren"),
System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None),
System.Runtime.InteropServices.ComDefaultInterfaceAttribute(GetType(IVerfahren))>
Public NotInheritable Class Verfahren
	Inherits PCSObject
	Implements IVerfahren
	''' <summary>
	''' getId returns this identifier unchanged, and no other part of the class reads it.
	''' </summary>
	Private Const sTypeId as String = "IDL:PCS/Verfahren:1.0"
	Private Const _sClassName as String = "Verfahren"
    Public Overrides Function getId() As String
		Return sTypeId
	End Function
	''' <summary>
	''' Returns the fixed name in _sClassName for the base class to use. It is the only place that
	''' constant is read.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() as String
		Get
			Return _sClassName
		End Get
	End Property
	Public Function Export( 
			Optional isStruktur As Object = Nothing
		) As Object Implements IVerfahren.Export
		' The Static array is built once per instance and then reused on later calls. Its entries
		' name the forwarded arguments in the same order they are passed. If a parameter is added
		' or reordered, this array must be changed with it or the names and values will no longer
		' match.
		Static s() as String = {"isStruktur"}
		Try
			' isStruktur is forwarded even when the caller omits it, in which case it travels as
			' Nothing.
			Return ClntOrbHelper.fnv_vv( CheckRef(), "Export", s, isStruktur)
		Catch We As PCSVBException
			' The remote error is turned into a COMException: its description becomes the message
			' and its number is added to a fixed negative base to give the error code. For
			' example, We.number 5 gives -2146828283. Every Catch block in this class uses this
			' same translation.
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Sub [Import]( vVorgabe As Object, 
			Optional vDummy As Object = Nothing
		) Implements IVerfahren.Import
		Static s() as String = {"vVorgabe", "vDummy"}
		Try
			 ' The remote operation is named "_Import", not "Import", so renaming the .NET member
			 ' must leave this string alone.
			 ClntOrbHelper.prc_vvvv( CheckRef(), "_Import", s, vVorgabe, vDummy)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Function ObjektLeseFelder() As Object Implements IVerfahren.ObjektLeseFelder
		' This operation takes no arguments, so the names array is empty; the helper still gets
		' the usual reference, name and array.
		Static s() as String = {}
		Try
			' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder share one call
			' shape and differ only in the remote operation name.
			Return ClntOrbHelper.fnv_( CheckRef(), "ObjektLeseFelder", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Function ObjektSchreibFelder() As Object Implements IVerfahren.ObjektSchreibFelder
		Static s() as String = {}
		Try
			Return ClntOrbHelper.fnv_( CheckRef(), "ObjektSchreibFelder", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Function ObjektIdentifikationsFelder() As Object Implements IVerfahren.ObjektIdentifikationsFelder
		Static s() as String = {}
		Try
			Return ClntOrbHelper.fnv_( CheckRef(), "ObjektIdentifikationsFelder", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	''' <summary>
	''' Reads all 25 values of the object through ByRef arguments. There is no Implements clause, so
	''' it is reached through the class itself, as RecordLesen does. When an optional ByRef argument
	''' is omitted, the compiler passes a temporary, so any value written to it is discarded.
	''' </summary>
	Public Sub VerfahrenLesen(
			Optional ByRef Nummer As Object = Nothing, 
			Optional ByRef Name As Object = Nothing, 
			Optional ByRef Typ As Object = Nothing, 
			Optional ByRef HeaderLänge As Object = Nothing, 
			Optional ByRef NachrTypPosZeile As Object = Nothing, 
			Optional ByRef NachrTypPosSpalte As Object = Nothing, 
			Optional ByRef NachrTypPosLänge As Object = Nothing, 
			Optional ByRef NachrTypUmschlüsselung As Object = Nothing, 
			Optional ByRef DateiaufbauErhalten As Object = Nothing, 
			Optional ByRef DirekterTransfer As Object = Nothing, 
			Optional ByRef Zeichencode As Object = Nothing, 
			Optional ByRef SatzendeKennung As Object = Nothing, 
			Optional ByRef VersandEinheitsTypNr As Object = Nothing, 
			Optional ByRef FeldDefinition As Object = Nothing, 
			Optional ByRef AuftragsdateiKommunizieren As Object = Nothing, 
			Optional ByRef RDODatasource As Object = Nothing, 
			Optional ByRef RDOUser As Object = Nothing, 
			Optional ByRef RDOPassword As Object = Nothing, 
			Optional ByRef HinweisText As Object = Nothing, 
			Optional ByRef AufhebungszeichenBeiTextfeldern As Object = Nothing, 
			Optional ByRef DefaultTrennzeichen As Object = Nothing, 
			Optional ByRef UNAAnlegen As Object = Nothing, 
			Optional ByRef DateiTypen As Object = Nothing, 
			Optional ByRef VerfahrenAufbereitung As Object = Nothing, 
			Optional ByRef MitZeilenumbruch As Object = Nothing
		)
		' There are 25 names here, and their order must match the argument order on the helper
		' call below and the o(0) to o(24) slots used by RecordLesen.
		Static s() as String = {"Nummer", "Name", "Typ", "HeaderLänge", "NachrTypPosZeile", "NachrTypPosSpalte", "NachrTypPosLänge", "NachrTypUmschlüsselung", "DateiaufbauErhalten", "DirekterTransfer", "Zeichencode", "SatzendeKennung", "VersandEinheitsTypNr", "FeldDefinition", "AuftragsdateiKommunizieren", "RDODatasource", "RDOUser", "RDOPassword", "HinweisText", "AufhebungszeichenBeiTextfeldern", "DefaultTrennzeichen", "UNAAnlegen", "DateiTypen", "VerfahrenAufbereitung", "MitZeilenumbruch"}
		Try
			' The arguments go in ByRef, so whatever the helper leaves in them ends up in the
			' caller's variables.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv( CheckRef(), "VerfahrenLesen", s, Nummer, Name, Typ, HeaderLänge, NachrTypPosZeile, NachrTypPosSpalte, NachrTypPosLänge, NachrTypUmschlüsselung, DateiaufbauErhalten, DirekterTransfer, Zeichencode, SatzendeKennung, VersandEinheitsTypNr, FeldDefinition, AuftragsdateiKommunizieren, RDODatasource, RDOUser, RDOPassword, HinweisText, AufhebungszeichenBeiTextfeldern, DefaultTrennzeichen, UNAAnlegen, DateiTypen, VerfahrenAufbereitung, MitZeilenumbruch)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub ModifikationsNachweisLesen(
			Optional ByRef ZeitHinzugefügt As Object = Nothing, 
			Optional ByRef BenutzerHinzugefügt As Object = Nothing, 
			Optional ByRef ZeitModifiziert As Object = Nothing, 
			Optional ByRef BenutzerModifiziert As Object = Nothing
		) Implements IVerfahren.ModifikationsNachweisLesen
		' Four names, matching the four ByRef outputs that carry the added and modified time and
		' user.
		Static s() as String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
		Try
			 ClntOrbHelper.prc_rvrvrvrv( CheckRef(), "ModifikationsNachweisLesen", s, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	''' <summary>
	''' Writes the same 25 values that VerfahrenLesen reads. Only Nummer is ByRef, so it is the only
	''' argument through which a value can reach the caller; the others go in ByVal.
	''' </summary>
	Public Sub VerfahrenSchreiben(
			Optional ByRef Nummer As Object = Nothing, 
			Optional Name As Object = Nothing, 
			Optional Typ As Object = Nothing, 
			Optional HeaderLänge As Object = Nothing, 
			Optional NachrTypPosZeile As Object = Nothing, 
			Optional NachrTypPosSpalte As Object = Nothing, 
			Optional NachrTypPosLänge As Object = Nothing, 
			Optional NachrTypUmschlüsselung As Object = Nothing, 
			Optional DateiaufbauErhalten As Object = Nothing, 
			Optional DirekterTransfer As Object = Nothing, 
			Optional Zeichencode As Object = Nothing, 
			Optional SatzendeKennung As Object = Nothing, 
			Optional VersandEinheitsTypNr As Object = Nothing, 
			Optional FeldDefinition As Object = Nothing, 
			Optional AuftragsdateiKommunizieren As Object = Nothing, 
			Optional RDODatasource As Object = Nothing, 
			Optional RDOUser As Object = Nothing, 
			Optional RDOPassword As Object = Nothing, 
			Optional HinweisText As Object = Nothing, 
			Optional AufhebungszeichenBeiTextfeldern As Object = Nothing, 
			Optional DefaultTrennzeichen As Object = Nothing, 
			Optional UNAAnlegen As Object = Nothing, 
			Optional DateiTypen As Object = Nothing, 
			Optional VerfahrenAufbereitung As Object = Nothing, 
			Optional MitZeilenumbruch As Object = Nothing
		)
		Static s() as String = {"Nummer", "Name", "Typ", "HeaderLänge", "NachrTypPosZeile", "NachrTypPosSpalte", "NachrTypPosLänge", "NachrTypUmschlüsselung", "DateiaufbauErhalten", "DirekterTransfer", "Zeichencode", "SatzendeKennung", "VersandEinheitsTypNr", "FeldDefinition", "AuftragsdateiKommunizieren", "RDODatasource", "RDOUser", "RDOPassword", "HinweisText", "AufhebungszeichenBeiTextfeldern", "DefaultTrennzeichen", "UNAAnlegen", "DateiTypen", "VerfahrenAufbereitung", "MitZeilenumbruch"}
		Try
			' RecordSchreiben relies on the ByRef Nummer here: whatever is left in that argument
			' after this call is what RecordSchreiben returns.
			ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv( CheckRef(), "VerfahrenSchreiben", s, Nummer, Name, Typ, HeaderLänge, NachrTypPosZeile, NachrTypPosSpalte, NachrTypPosLänge, NachrTypUmschlüsselung, DateiaufbauErhalten, DirekterTransfer, Zeichencode, SatzendeKennung, VersandEinheitsTypNr, FeldDefinition, AuftragsdateiKommunizieren, RDODatasource, RDOUser, RDOPassword, HinweisText, AufhebungszeichenBeiTextfeldern, DefaultTrennzeichen, UNAAnlegen, DateiTypen, VerfahrenAufbereitung, MitZeilenumbruch)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public ReadOnly Property Nummer() As Integer Implements IVerfahren.Nummer
		Get
			Static s() as String = {}
			Try
				' The read-only number is fetched with the remote name "get_Nummer". The get_/put_
				' prefix pattern is used by every property in this class that calls the helper.
				Return ClntOrbHelper.fnl_( CheckRef(), "get_Nummer", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public Sub VerfahrenÜbersetzen( 
			Optional Nummer As Object = Nothing
		) Implements IVerfahren.VerfahrenÜbersetzen
		Static s() as String = {"Nummer"}
		Try
			 ' The remote name spells the umlaut as "Ue", while the .NET member uses "Ü"; the two
			 ' must not be brought into line by renaming the string.
			 ClntOrbHelper.prc_vv( CheckRef(), "VerfahrenUebersetzen", s, Nummer)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub VerfahrenAlleÜbersetzen() Implements IVerfahren.VerfahrenAlleÜbersetzen
		Static s() as String = {}
		Try
			 ' This uses the same "Ue" spelling as VerfahrenUebersetzen and takes no arguments.
			 ClntOrbHelper.prc_( CheckRef(), "VerfahrenAlleUebersetzen", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	''' <summary>
	''' Because this is the default property, obj("X") in Visual Basic calls the getter and obj("X")
	''' = v calls the setter.
	''' </summary>
	Default Public Property Feld( sFeldName As string  ) As Object Implements IVerfahren.Feld
		Get
			Static s() as String = {"sFeldName"}
			Try
				Return ClntOrbHelper.fnv_vs( CheckRef(), "get_Feld", s, sFeldName)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
		Set( value As Object )
			' The setter sends both the field name and the new value, so its names array has two
			' entries where the getter's has one.
			Static s() as String = {"sFeldName", "value"}
			Try
				 ' The field name goes first and the value second, in the same order as the names
				 ' array.
				 ClntOrbHelper.prc_vsvv( CheckRef(), "put_Feld", s, sFeldName, value)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Set
	End Property
	Public ReadOnly Property ObjektKennung() As Object Implements IVerfahren.ObjektKennung
		Get
			Static s() as String = {}
			Try
				' The identifier comes back untyped as Object, while ObjektEintrag below is
				' returned as a String.
				Return ClntOrbHelper.fnv_( CheckRef(), "get_ObjektKennung", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public ReadOnly Property ObjektEintrag() As String Implements IVerfahren.ObjektEintrag
		Get
			Static s() as String = {}
			Try
				Return ClntOrbHelper.fns_( CheckRef(), "get_ObjektEintrag", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public ReadOnly Property ObjektKriterien() As Object Implements IVerfahren.ObjektKriterien
		Get
			Static s() as String = {}
			Try
				Return ClntOrbHelper.fnv_( CheckRef(), "get_ObjektKriterien", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public Function RecordSetAusgabe( 
			Optional sFelder As Object = Nothing
		) As Object Implements IVerfahren.RecordSetAusgabe
		Static s() as String = {"sFelder"}
		Try
			' sFelder is optional and is forwarded as Nothing when omitted.
			Return ClntOrbHelper.fnv_vv( CheckRef(), "RecordSetAusgabe", s, sFelder)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Sub OpenObject( sSessionId As String  ) Implements IVerfahren.OpenObject
		Static s() as String = {"sSessionId"}
		Try
			 ' The session id is the only argument, and it is passed as a String.
			 ClntOrbHelper.prc_vs( CheckRef(), "OpenObject", s, sSessionId)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub CloseObject() Implements IVerfahren.CloseObject
		Static s() as String = {}
		Try
			 ClntOrbHelper.prc_( CheckRef(), "CloseObject", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub OpenRecordSet( 
			Optional sWhere As Object = Nothing, 
			Optional sSortedBy As Object = Nothing, 
			Optional bNoReadFirst As Object = Nothing
		) Implements IVerfahren.OpenRecordSet
		' There are three names for three optional arguments. An omitted argument is still sent,
		' as Nothing.
		Static s() as String = {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			 ClntOrbHelper.prc_vvvvvv( CheckRef(), "OpenRecordSet", s, sWhere, sSortedBy, bNoReadFirst)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub CloseRecordSet() Implements IVerfahren.CloseRecordSet
		Static s() as String = {}
		Try
			 ' CloseRecordSet has the same no-argument shape as CloseObject and differs only in
			 ' the remote name.
			 ClntOrbHelper.prc_( CheckRef(), "CloseRecordSet", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	''' <summary>
	''' This property is indexed by sFelder. The Set block is written before Get, which Visual Basic
	''' allows in either order.
	''' </summary>
	Public Property RecordSet( sFelder as Object  ) As Object Implements IVerfahren.RecordSet
		Set( value As Object )
			Static s() as String = {"sFelder", "value"}
			Try
				 ' put_RecordSet receives the index and the new value, in that order.
				 ClntOrbHelper.prc_vvvv( CheckRef(), "put_RecordSet", s, sFelder, value)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Set
		Get
			Static s() as String = { "sFelder"}
			Try
				' The getter's names array has only "sFelder" because no value is sent.
				Return ClntOrbHelper.fnv_vv( CheckRef(), "get_RecordSet", s, sFelder)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public Function Objekt( 
			Optional sFelder As Object = Nothing
		) As Object Implements IVerfahren.Objekt
		Static s() as String = {"sFelder"}
		Try
			Return ClntOrbHelper.fnv_vv( CheckRef(), "Objekt", s, sFelder)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public ReadOnly Property Liste() As Object Implements IVerfahren.Liste
		Get
			Static s() as String = {}
			Try
				Return ClntOrbHelper.fnv_( CheckRef(), "get_Liste", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public Function FeldLesen( ByRef Feld as string , Where as string  ) As Object Implements IVerfahren.FeldLesen
		Static s() as String = {"Feld", "Where"}
		Try
			' Feld is passed ByRef, so a value the helper writes to it reaches the caller's
			' variable; Where goes by value.
			Return ClntOrbHelper.fnv_rsvs( CheckRef(), "FeldLesen", s, Feld, Where)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Function FelderLesen( Felder as Object , Where as string  ) As Object Implements IVerfahren.FelderLesen
		Static s() as String = {"Felder", "Where"}
		Try
			' FelderLesen and RecordSetLesen share this helper and argument list and differ only
			' in the remote operation name.
			Return ClntOrbHelper.fnv_vvvs( CheckRef(), "FelderLesen", s, Felder, Where)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Function RecordSetLesen( Felder as Object , Where as string  ) As Object Implements IVerfahren.RecordSetLesen
		Static s() as String = {"Felder", "Where"}
		Try
			Return ClntOrbHelper.fnv_vvvs( CheckRef(), "RecordSetLesen", s, Felder, Where)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Property AbsolutePosition() As Integer Implements IVerfahren.AbsolutePosition
		Get
			Static s() as String = {}
			Try
				' The position is read as an Integer with get_AbsolutePosition.
				Return ClntOrbHelper.fnl_( CheckRef(), "get_AbsolutePosition", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
		Set( value As Integer )
			Static s() as String = {"value"}
			Try
				 ' The setter sends only the new value, whose name in the names array is "value".
				 ClntOrbHelper.prc_vl( CheckRef(), "put_AbsolutePosition", s, value)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Set
	End Property
	Public ReadOnly Property EOF() As Boolean Implements IVerfahren.EOF
		Get
			Static s() as String = {}
			Try
				' EOF comes back as a Boolean from its own helper function, while RowCount and
				' AbsolutePosition come back as Integer.
				Return ClntOrbHelper.fnb_( CheckRef(), "get_EOF", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public ReadOnly Property RowCount() As Integer Implements IVerfahren.RowCount
		Get
			Static s() as String = {}
			Try
				Return ClntOrbHelper.fnl_( CheckRef(), "get_RowCount", s)
			Catch We As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
			End Try
		End Get
	End Property
	Public Function NummerZiehen() As Integer Implements IVerfahren.NummerZiehen
		Static s() as String = {}
		Try
			' The remote operation name is sent with no arguments, and the Integer result is
			' passed back unchanged.
			Return ClntOrbHelper.fnl_( CheckRef(), "NummerZiehen", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Function
	Public Sub Edit() Implements IVerfahren.Edit
		Static s() as String = {}
		Try
			 ClntOrbHelper.prc_( CheckRef(), "Edit", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub AddNew( 
			Optional Nummer As Object = Nothing
		) Implements IVerfahren.AddNew
		Static s() as String = {"Nummer"}
		Try
			 ' AddNew and Delete each send an optional Nummer, forwarded as Nothing when it is
			 ' omitted.
			 ClntOrbHelper.prc_vv( CheckRef(), "AddNew", s, Nummer)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub Update() Implements IVerfahren.Update
		Static s() as String = {}
		Try
			 ' Update, like Edit, has no arguments.
			 ClntOrbHelper.prc_( CheckRef(), "Update", s)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub Delete( 
			Optional Nummer As Object = Nothing
		) Implements IVerfahren.Delete
		Static s() as String = {"Nummer"}
		Try
			 ClntOrbHelper.prc_vv( CheckRef(), "Delete", s, Nummer)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub Move(  nZeilen as integer  , 
			Optional KennungLesen As Object = Nothing
		) Implements IVerfahren.Move
		' nZeilen is an Integer while KennungLesen is an untyped Object, so they go to a different
		' helper than MoveFirst and the other Move methods use.
		Static s() as String = {"nZeilen", "KennungLesen"}
		Try
			 ClntOrbHelper.prc_vlvv( CheckRef(), "Move", s, nZeilen, KennungLesen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub MoveFirst( 
			Optional KennungLesen As Object = Nothing
		) Implements IVerfahren.MoveFirst
		Static s() as String = {"KennungLesen"}
		Try
			 ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape, with one optional
			 ' KennungLesen argument, and differ only in the remote name.
			 ClntOrbHelper.prc_vv( CheckRef(), "MoveFirst", s, KennungLesen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub MoveLast( 
			Optional KennungLesen As Object = Nothing
		) Implements IVerfahren.MoveLast
		Static s() as String = {"KennungLesen"}
		Try
			 ClntOrbHelper.prc_vv( CheckRef(), "MoveLast", s, KennungLesen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub MoveNext( 
			Optional KennungLesen As Object = Nothing
		) Implements IVerfahren.MoveNext
		Static s() as String = {"KennungLesen"}
		Try
			 ClntOrbHelper.prc_vv( CheckRef(), "MoveNext", s, KennungLesen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub MovePrevious( 
			Optional KennungLesen As Object = Nothing
		) Implements IVerfahren.MovePrevious
		Static s() as String = {"KennungLesen"}
		Try
			 ClntOrbHelper.prc_vv( CheckRef(), "MovePrevious", s, KennungLesen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	Public Sub Requery( nZeilen as integer  ) Implements IVerfahren.Requery
		Static s() as String = {"nZeilen"}
		Try
			 ' Requery sends only the Integer nZeilen.
			 ClntOrbHelper.prc_vl( CheckRef(), "Requery", s, nZeilen)
		Catch We As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(We.p_description, (-2146828288 + We.number))
		End Try
	End Sub
	''' <summary>
	''' Overrides the base property only so it can carry the Implements clause for IVerfahren;
	''' reading and writing both go straight to the base.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IVerfahren.StringRef
		Get
			Return MyBase.StringRef
		End Get
		Set( value As String )
			MyBase.StringRef = value
		End Set
	End Property
	''' <summary>
	''' Like StringRef, this exists to map the interface member onto the base value and adds no
	''' behaviour.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements IVerfahren.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set( value As Boolean )
			MyBase.NoDestroy = value
		End Set
	End Property
	''' <summary>
	''' This member is hidden from COM because the Record structure it returns is not COM-visible
	''' either.
	''' </summary>
	<System.Runtime.InteropServices.ComVisible(False)>
	Public Function RecordLesen() As Record
        Dim r as Record
        ' Dim o(24) creates 25 slots, numbered 0 to 24, one for each ByRef argument of
        ' VerfahrenLesen.
        Dim o(24) as Object
        ' Array elements are passed by reference, so each slot receives the value for its
        ' position.
        Me.VerfahrenLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20), o(21), o(22), o(23), o(24))
        ' Each slot is converted to its Record field type. A Nothing slot becomes 0 or False. A
        ' Double such as 2.5 becomes 2 under Convert.ToInt32's round-to-even rule, and a
        ' non-numeric string throws.
        r.Nummer = Convert.ToInt32(o(0))
        r.Name = Convert.ToString(o(1))
        r.Typ = Convert.ToString(o(2))
        r.HeaderLänge = Convert.ToInt32(o(3))
        r.NachrTypPosZeile = Convert.ToInt32(o(4))
        r.NachrTypPosSpalte = Convert.ToInt32(o(5))
        r.NachrTypPosLänge = Convert.ToInt32(o(6))
        r.NachrTypUmschlüsselung = Convert.ToInt32(o(7))
        ' Convert.ToBoolean gives True for a numeric 1 but throws on the string "1"; it accepts
        ' only "True" or "False" text.
        r.DateiaufbauErhalten = Convert.ToBoolean(o(8))
        r.DirekterTransfer = Convert.ToBoolean(o(9))
        r.Zeichencode = Convert.ToInt32(o(10))
        r.SatzendeKennung = Convert.ToString(o(11))
        r.VersandEinheitsTypNr = Convert.ToInt32(o(12))
        ' FeldDefinition, RDOPassword and DateiTypen are copied as Object without any conversion,
        ' so whatever the helper returned is kept as is.
        r.FeldDefinition = o(13)
        r.AuftragsdateiKommunizieren = Convert.ToBoolean(o(14))
        r.RDODatasource = Convert.ToString(o(15))
        r.RDOUser = Convert.ToString(o(16))
        r.RDOPassword = o(17)
        r.HinweisText = Convert.ToInt32(o(18))
        r.AufhebungszeichenBeiTextfeldern = Convert.ToBoolean(o(19))
        r.DefaultTrennzeichen = Convert.ToString(o(20))
        r.UNAAnlegen = Convert.ToBoolean(o(21))
        r.DateiTypen = o(22)
        r.VerfahrenAufbereitung = Convert.ToString(o(23))
        r.MitZeilenumbruch = Convert.ToBoolean(o(24))
        Return r
	End Function
	<System.Runtime.InteropServices.ComVisible(False)>
	Public Function RecordSchreiben(r As Record) As Integer
        ' Nummer is boxed into a local Object so that it can be passed ByRef and read back after
        ' the call.
        Dim o As Object = r.Nummer
        ' Only o travels ByRef; the other Record fields are copied in by value, so the call cannot
        ' change r.
        Me.VerfahrenSchreiben(o, r.Name, r.Typ, r.HeaderLänge, r.NachrTypPosZeile, r.NachrTypPosSpalte, r.NachrTypPosLänge, r.NachrTypUmschlüsselung, r.DateiaufbauErhalten, r.DirekterTransfer, r.Zeichencode, r.SatzendeKennung, r.VersandEinheitsTypNr, r.FeldDefinition, r.AuftragsdateiKommunizieren, r.RDODatasource, r.RDOUser, r.RDOPassword, r.HinweisText, r.AufhebungszeichenBeiTextfeldern, r.DefaultTrennzeichen, r.UNAAnlegen, r.DateiTypen, r.VerfahrenAufbereitung, r.MitZeilenumbruch)
        ' If nothing was written to o, the original r.Nummer is returned. If a number was written
        ' back, for example 17 where r.Nummer was 0, that number (17) is returned.
        Return Convert.ToInt32(o)
	End Function
	''' <summary>
	''' This structure holds one set of the 25 values, in the same order as the VerfahrenLesen
	''' arguments. It is serializable and hidden from COM.
	''' </summary>
	<System.Serializable,
	System.Runtime.InteropServices.ComVisible(False)>
	Public Structure Record
		Public Nummer As Integer
		Public Name As string 
		Public Typ As string 
		Public HeaderLänge As Integer
		Public NachrTypPosZeile As Integer
		Public NachrTypPosSpalte As Integer
		Public NachrTypPosLänge As Integer
		Public NachrTypUmschlüsselung As Integer
		Public DateiaufbauErhalten As Boolean
		Public DirekterTransfer As Boolean
		Public Zeichencode As Integer
		Public SatzendeKennung As string 
		Public VersandEinheitsTypNr As Integer
		''' <summary>
		''' FeldDefinition stays an Object because RecordLesen copies it without conversion.
		''' </summary>
		Public FeldDefinition As Object
		Public AuftragsdateiKommunizieren As Boolean
		Public RDODatasource As string 
		Public RDOUser As string 
		Public RDOPassword As Object
		Public HinweisText As Integer
		Public AufhebungszeichenBeiTextfeldern As Boolean
		Public DefaultTrennzeichen As string 
		Public UNAAnlegen As Boolean
		Public DateiTypen As Object
		Public VerfahrenAufbereitung As string 
		Public MitZeilenumbruch As Boolean
	End Structure
End Class
