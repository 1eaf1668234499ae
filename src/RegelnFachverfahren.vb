Imports System.Runtime.InteropServices

''' <summary>
''' COM clients bind to this CLSID and ProgId, for example through
''' CreateObject("PriteRia.RegelnFachverfahren"). Changing either one breaks clients that are
''' already registered until the class is registered again.
''' </summary>
<Guid("D13BFFDB-E768-5DBA-A6C5-4FA3A12A386E")>
<ProgId("PriteRia.RegelnFachverfahren")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IRegelnFachverfahren))>
<ComVisible(True)>
Public NotInheritable Class RegelnFachverfahren
       Inherits IXRORIOObject
       Implements IRegelnFachverfahren

	''' <summary>
	''' This is a .NET-side snapshot of one record. ComVisible(False) keeps it off the COM
	''' surface, so COM clients use the parameter lists of RegelnFachverfahrenLesen and
	''' RegelnFachverfahrenSchreiben. The field order follows those parameter lists.
	''' </summary>
	<Serializable()>
	<ComVisible(False)>
	Public Structure Record
		''' <summary>
		''' Filled from o(0) by RecordLesen through Convert.ToInt32, so a Nothing from the server
		''' arrives here as 0. RecordSchreiben does not read this field.
		''' </summary>
		Public nNummer As Integer
		''' <summary>
		''' Filled through Convert.ToString, so a Nothing from the server arrives here as an empty
		''' string rather than as Nothing.
		''' </summary>
		Public sKennung As String
		''' <summary>
		''' Converted with Convert.ToInt32. A Double 7.5 becomes 8 and a string "12" becomes 12. A
		''' string "abc" throws before the Record is built.
		''' </summary>
		Public lGesetzesVorlage As Integer
		''' <summary>
		''' This is the fourth ByRef slot, o(3), and it is converted in the same way as
		''' lGesetzesVorlage.
		''' </summary>
		Public lZuordnung As Integer
		''' <summary>
		''' Kept as Object because the Erläuterung property and both parameter lists carry this
		''' value untyped, and it can be Nothing.
		''' </summary>
		Public vErläuterung As Object
		''' <summary>
		''' This is the sixth slot, o(5), and it is converted in the same way as sKennung.
		''' </summary>
		Public sBezeichnung As String
		''' <summary>
		''' This is the seventh slot, o(6). Convert.ToBoolean maps any non-zero number to True and 0
		''' to False. A string must read "True" or "False", so a string "1" throws FormatException.
		''' </summary>
		Public bInaktiv As Boolean
		''' <summary>
		''' This is the eighth slot, o(7), and it is converted in the same way as sKennung.
		''' </summary>
		Public sInhausPartner As String
		''' <summary>
		''' This is the ninth and last slot, o(8). Index 8 is also the upper bound of the array in
		''' RecordLesen, so a tenth field would need a larger array there.
		''' </summary>
		Public lVorsystem As Integer
	End Structure

#Region "Property Declarations"
       
       ''' <summary>
       ''' This is a CORBA repository ID in the "IDL:module/interface:version" form, and getId
       ''' returns it unchanged.
       ''' </summary>
       Const sTypeId As String = "IDL:IXRORIO/RegelnFachverfahren:1.0"
       ''' <summary>
       ''' Only the ClassName property below reads this. Unlike sTypeId, it has no module or version
       ''' part, only the bare class name.
       ''' </summary>
       Const _sClassName As String = "RegelnFachverfahren"

       ''' <summary>
       ''' This answers from the constant alone. It makes no remote call, so it cannot raise the
       ''' COMException that the remote members below raise.
       ''' </summary>
       Public Overrides Function getId() As String
           Return sTypeId
       End Function

       ''' <summary>
       ''' The property is Protected on a NotInheritable class, so only this class and the code of
       ''' IXRORIOObject can read it. The value is assigned through the property name, which in VB
       ''' sets the return value.
       ''' </summary>
       Protected Overrides ReadOnly Property ClassName() As String
           Get
               ClassName = _sClassName
           End Get
       End Property
#End Region

       ''' <summary>
       ''' Every remote member below follows the same pattern. It names its arguments in aVar,
       ''' makes one call through ClntOrbHelper against CheckRef, and turns a PCSVBException into a
       ''' COMException. An Optional argument the caller leaves out is forwarded as Nothing.
       ''' </summary>
       Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
           ' In an instance method a Static local belongs to the instance, so each object builds
           ' this array once, on the first call. The names are listed in the same order as the
           ' arguments that follow aVar. Any added parameter must be added to both lists at the
           ' same position.
           Static aVar() As String = {"isStruktur"}

           Try
               ' CheckRef is evaluated again on every call, and every call is a separate remote
               ' round trip.
               Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", aVar, isStruktur)
           Catch be As PCSVBException
               ' -2146828288 is 0x800A0000, the base for VB-style error HRESULTs, and be.number
               ' is added to it. For example, number 5 gives -2146828283 (0x800A0005). Only
               ' PCSVBException is translated here; any other exception leaves the method
               ' unchanged.
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ''' <summary>
       ''' The operation string is "_Import", with a leading underscore, although the method is
       ''' called Import. Renaming the .NET method must not change this string. vDummy is always
       ''' forwarded, as Nothing when it is left out.
       ''' </summary>
       Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
           ' vVorgabe comes first and vDummy second, which is also the order in which the next
           ' line passes both values to the helper.
           Static aVar() As String = {"vVorgabe", "vDummy"}

           Try
               ' Among the members that call ClntOrbHelper, every Sub and every setter goes
               ' through a helper starting with prc_, and every Function and every getter goes
               ' through one starting with fn. Import is a Sub, so no value comes back.
               Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", aVar, vVorgabe, vDummy)
           Catch be As PCSVBException
               ' The new COMException is built from the message and the code only, with no inner
               ' exception, so be itself does not travel on with it.
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' This member, ObjektSchreibFelder and ObjektIdentifikationsFelder each return an untyped
       ''' Object straight from the server. This class neither inspects nor converts the result.
       ''' </summary>
       Function ObjektLeseFelder() As Object
           ' An upper bound of -1 declares a zero-length array, so this operation is called with
           ' no named arguments.
           Static aVar(-1) As String

           Try
               ' The empty aVar is still handed over, so the helper always receives a name list,
               ' even when there are no arguments.
               ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Function ObjektSchreibFelder() As Object
           Static aVar(-1) As String

           Try
               ' Only the operation string sets this apart from ObjektLeseFelder.
               ' ObjektSchreibFelderAnzahl returns an Integer through a separate call, and nothing
               ' here compares the two results.
               ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Function ObjektIdentifikationsFelder() As Object
           Static aVar(-1) As String

           Try
               ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ''' <summary>
       ''' All nine parameters are ByRef so the call can hand values back in the caller's
       ''' variables; RecordLesen relies on this. Their order must stay in step with aVar, the
       ''' helper call and the Record fields.
       ''' </summary>
       Public Sub RegelnFachverfahrenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef lZuordnung As Object = Nothing, Optional ByRef vErläuterung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bInaktiv As Object = Nothing, Optional ByRef sInhausPartner As Object = Nothing, Optional ByRef lVorsystem As Object = Nothing)
           ' This list has nine names, including nNummer. The aVar of RegelnFachverfahrenSchreiben
           ' has eight and leaves nNummer out, and the remaining names follow the same order in
           ' both.
           Static aVar() As String = {"nNummer", "sKennung", "lGesetzesVorlage", "lZuordnung", "vErläuterung", "sBezeichnung", "bInaktiv", "sInhausPartner", "lVorsystem"}

           Try
               ' The caller's own variables go straight into the helper, so any values it writes
               ' back reach the caller. An Optional argument the caller leaves out is only a local
               ' Nothing here, so anything written into it is lost.
               Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrv(CheckRef, "RegelnFachverfahrenLesen", aVar, nNummer, sKennung, lGesetzesVorlage, lZuordnung, vErläuterung, sBezeichnung, bInaktiv, sInhausPartner, lVorsystem)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' This returns the four audit values in one call. Reading the four matching properties
       ''' would cost four round trips instead.
       ''' </summary>
       Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
           ' These argument names keep the umlaut, unlike the "ue" spelling in the operation
           ' strings of the matching read-only properties below.
           Static aVar() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

           Try
               ' All four parameters are ByRef Object, so a COM caller gets the values as
               ' variants, even though the matching properties are typed String.
               Call ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", aVar, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
           Catch be As PCSVBException
               ' With be.number 91, the code is -2146828288 + 91 = -2146828197, which is
               ' 0x800A005B.
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' No number is passed in this call, so Nummer cannot be changed through it. A parameter
       ''' the caller leaves out goes to the server as Nothing.
       ''' </summary>
       Public Sub RegelnFachverfahrenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal lZuordnung As Object = Nothing, Optional ByVal vErläuterung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal bInaktiv As Object = Nothing, Optional ByVal sInhausPartner As Object = Nothing, Optional ByVal lVorsystem As Object = Nothing)
           Static aVar() As String = {"sKennung", "lGesetzesVorlage", "lZuordnung", "vErläuterung", "sBezeichnung", "bInaktiv", "sInhausPartner", "lVorsystem"}

           Try
               ' Every argument here is ByVal, unlike the ByRef list of RegelnFachverfahrenLesen,
               ' so this call does not rebind the caller's variables.
               Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvv(CheckRef, "RegelnFachverfahrenSchreiben", aVar, sKennung, lGesetzesVorlage, lZuordnung, vErläuterung, sBezeichnung, bInaktiv, sInhausPartner, lVorsystem)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' This property is read-only because no put_Nummer operation is used anywhere in this
       ''' class.
       ''' </summary>
       ReadOnly Property Nummer() As Integer
           Get
               ' A Static local in a property accessor is also kept per instance. The Get and the
               ' Set of one property each keep their own aVar.
               Static aVar(-1) As String

               Try
                   ' In this class, helpers starting with fnl_ serve every Integer getter or
                   ' function, fns_ serves String, fnb_ serves Boolean, fnf_ serves Single and
                   ' fnv_ serves Object. If a member's type changes, the helper has to change with
                   ' it.
                   Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' The operation string spells ü as "ue", while the .NET member keeps the umlaut. The
       ''' string passed to the helper, not the member name, is the operation name, so keep this
       ''' spelling when adding members.
       ''' </summary>
       ReadOnly Property ZeitHinzugefügt() As String
           Get
               Static aVar(-1) As String

               Try
                   ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property BenutzerHinzugefügt() As String
           Get
               Static aVar(-1) As String

               Try
                   BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property ZeitModifiziert() As String
           Get
               Static aVar(-1) As String

               Try
                   ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property BenutzerModifiziert() As String
           Get
               Static aVar(-1) As String

               Try
                   BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' Each get and each set is its own remote call and nothing is cached here, so two reads
       ''' cost two round trips.
       ''' </summary>
       Property Kennung() As String
           Get
               Static aVar(-1) As String

               Try
                   ' Kennung is also the second value of RegelnFachverfahrenLesen. Reading it here
                   ' is a separate call that does not depend on that one.
                   Kennung = ClntOrbHelper.fns_(CheckRef, "get_Kennung", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As String)
               ' Every setter names its single argument "value", in lower case.
               Static aVar() As String = {"value"}

               Try
                   ' Among the single-value setters, prc_vs serves String, prc_vl serves Integer,
                   ' prc_vb serves Boolean, prc_vf serves Single and prc_vv serves Object, in line
                   ' with the property type.
                   Call ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' GesetzesVorlage is also the third value of RegelnFachverfahrenLesen and the second
       ''' argument of RegelnFachverfahrenSchreiben. Each of the three paths is its own remote call.
       ''' </summary>
       Property GesetzesVorlage() As Integer
           Get
               Static aVar(-1) As String

               Try
                   GesetzesVorlage = ClntOrbHelper.fnl_(CheckRef, "get_GesetzesVorlage", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Integer)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vl(CheckRef, "put_GesetzesVorlage", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       Property Zuordnung() As Integer
           Get
               Static aVar(-1) As String

               Try
                   Zuordnung = ClntOrbHelper.fnl_(CheckRef, "get_Zuordnung", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Integer)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vl(CheckRef, "put_Zuordnung", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' Bezeichnung is also the sixth value of RegelnFachverfahrenLesen and the fifth argument of
       ''' RegelnFachverfahrenSchreiben.
       ''' </summary>
       Property Bezeichnung() As String
           Get
               Static aVar(-1) As String

               Try
                   Bezeichnung = ClntOrbHelper.fns_(CheckRef, "get_Bezeichnung", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As String)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vs(CheckRef, "put_Bezeichnung", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' The operation strings spell ä as "ae", while the property and the aVar entries elsewhere
       ''' keep "Erläuterung".
       ''' </summary>
       Property Erläuterung() As Object
           Get
               Static aVar(-1) As String

               Try
                   ' The value is fetched with fnv_ and returned without conversion, so the caller
                   ' gets exactly the variant the server sent, Nothing included.
                   Erläuterung = ClntOrbHelper.fnv_(CheckRef, "get_Erlaeuterung", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Object)
               Static aVar() As String = {"value"}

               Try
                   ' The Object value goes through prc_vv without conversion, so an Integer, a
                   ' String or Nothing is each sent as given.
                   Call ClntOrbHelper.prc_vv(CheckRef, "put_Erlaeuterung", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' This property is typed Boolean, but the same value travels as an Object variant in
       ''' RegelnFachverfahrenLesen and RegelnFachverfahrenSchreiben.
       ''' </summary>
       Property Inaktiv() As Boolean
           Get
               Static aVar(-1) As String

               Try
                   Inaktiv = ClntOrbHelper.fnb_(CheckRef, "get_Inaktiv", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Boolean)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vb(CheckRef, "put_Inaktiv", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       Property InhausPartner() As String
           Get
               Static aVar(-1) As String

               Try
                   InhausPartner = ClntOrbHelper.fns_(CheckRef, "get_InhausPartner", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As String)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vs(CheckRef, "put_InhausPartner", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' Vorsystem is also the ninth value of RegelnFachverfahrenLesen and the eighth argument of
       ''' RegelnFachverfahrenSchreiben.
       ''' </summary>
       Property Vorsystem() As Integer
           Get
               Static aVar(-1) As String

               Try
                   Vorsystem = ClntOrbHelper.fnl_(CheckRef, "get_Vorsystem", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Integer)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vl(CheckRef, "put_Vorsystem", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' As the Default property, this lets callers write obj("Name") and obj("Name") = x. The
       ''' field name goes to the server as given, without any check here.
       ''' </summary>
       Default Property Feld(ByVal sFeldName As String) As Object
           Get
               Static aVar() As String = {"sFeldName"}

               Try
                   ' VB.NET allows a property to be Default only if it takes a parameter, which is
                   ' why Feld carries sFeldName. Feld is the only Default member in this class.
                   Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", aVar, sFeldName)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Object)
               ' The name is sent first and the value second, in the same order as aVar.
               Static aVar() As String = {"sFeldName", "value"}

               Try
                   Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", aVar, sFeldName, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only here, and this class calls
       ''' no put_ operation for any of them.
       ''' </summary>
       ReadOnly Property ObjektKennung() As Object
           Get
               Static aVar(-1) As String

               Try
                   ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' Of the three Objekt properties, this is the only one typed String, so it is read with
       ''' fns_ instead of fnv_.
       ''' </summary>
       ReadOnly Property ObjektEintrag() As String
           Get
               Static aVar(-1) As String

               Try
                   ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property ObjektKriterien() As Object
           Get
               Static aVar(-1) As String

               Try
                   ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' When sFelder is left out, Nothing is sent.
       ''' </summary>
       Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
           Static aVar() As String = {"sFelder"}

           Try
               RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", aVar, sFelder)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ''' <summary>
       ''' No member of this class calls OpenObject or CloseObject, so pairing the two is left to
       ''' the caller. The session id string is passed on as given.
       ''' </summary>
       Sub OpenObject(ByVal sSessionId As String)
           Static aVar() As String = {"sSessionId"}

           Try
               Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", aVar, sSessionId)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub CloseObject()
           Static aVar(-1) As String

           Try
               ' This takes no arguments and sends only the empty aVar.
               Call ClntOrbHelper.prc_(CheckRef, "CloseObject", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' Any of the three arguments left out is sent as Nothing.
       ''' </summary>
       Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
           Static aVar() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

           Try
               ' The three values follow the aVar order: sWhere, then sSortedBy, then
               ' bNoReadFirst. They are typed Object, so one that is left out goes as Nothing, not
               ' as an empty string.
               Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", aVar, sWhere, sSortedBy, bNoReadFirst)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub CloseRecordSet()
           Static aVar(-1) As String

           Try
               ' As with CloseObject, no member here calls this, and this class ties no cleanup to
               ' disposal or finalisation.
               Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Function ObjektLeseFelderAnzahl() As Integer
           Static aVar(-1) As String

           Try
               ' This count comes from a call of its own, and nothing here checks it against the
               ' Object that ObjektLeseFelder returns.
               ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Function ObjektSchreibFelderAnzahl() As Integer
           Static aVar(-1) As String

           Try
               ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ''' <summary>
       ''' This is a parameterised property. The setter sends sFelder first and then the value, in
       ''' the same order as aVar.
       ''' </summary>
       Property RecordSet(ByVal sFelder As Object) As Object
           Get
               Static aVar() As String = {"sFelder"}

               Try
                   ' Like RecordSetAusgabe and Objekt, the getter calls fnv_vv with sFelder as its
                   ' only named argument. Only the operation string tells the three apart.
                   RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", aVar, sFelder)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Object)
               Static aVar() As String = {"sFelder", "value"}

               Try
                   Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", aVar, sFelder, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ''' <summary>
       ''' Objekt is a Function with an Optional argument, while RecordSet is a property whose
       ''' argument is required. Both send sFelder under the same name.
       ''' </summary>
       Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
           Static aVar() As String = {"sFelder"}

           Try
               Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", aVar, sFelder)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ReadOnly Property Liste() As Object
           Get
               Static aVar(-1) As String

               Try
                   ' Unlike Objekt and RecordSet, Liste takes no argument, and it returns the
                   ' server's Object unchanged.
                   Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' Feld is passed ByRef, so the call can change the caller's variable. Where is sent
       ''' unaltered, with no quoting or escaping in this class.
       ''' </summary>
       Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
           Static aVar() As String = {"Feld", "Where"}

           Try
               ' Inside this method, Feld is the ByRef String parameter, not the Default property
               ' Feld, so this line passes the caller's variable to the helper.
               FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", aVar, Feld, Where)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       ''' <summary>
       ''' Where is sent unaltered, with no quoting or escaping in this class.
       ''' </summary>
       Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
           Static aVar() As String = {"Felder", "Where"}

           Try
               ' FelderLesen and RecordSetLesen use the same call shape, fnv_vvvs with Felder and
               ' Where. Only the operation string tells them apart.
               FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", aVar, Felder, Where)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
           Static aVar() As String = {"Felder", "Where"}

           Try
               RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", aVar, Felder, Where)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Property AbsolutePosition() As Integer
           Get
               Static aVar(-1) As String

               Try
                   ' AbsolutePosition and PercentPosition are the only recordset properties here
                   ' that have setters. Nothing in this class keeps the two in step with each
                   ' other or with the Move methods.
                   AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Integer)
               Static aVar() As String = {"value"}

               Try
                   Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ReadOnly Property BOF() As Boolean
           Get
               Static aVar(-1) As String

               Try
                   ' BOF and EOF are separate calls, so reading both costs two round trips, and
                   ' each value reflects the moment of its own call.
                   BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' Count and RowCount are read by two separate operations, and this class does not relate
       ''' them to each other.
       ''' </summary>
       ReadOnly Property Count() As Integer
           Get
               Static aVar(-1) As String

               Try
                   Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property EOF() As Boolean
           Get
               Static aVar(-1) As String

               Try
                   EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property LockEdits() As Boolean
           Get
               Static aVar(-1) As String

               Try
                   ' This class calls no put_LockEdits operation, so LockEdits can only be read.
                   LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property NameEnvironment() As String
           Get
               Static aVar(-1) As String

               Try
                   ' NameEnvironment, NameConnection and NameRecordSet are three separate String
                   ' reads of the same shape, and none of them is cached.
                   NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property NameConnection() As String
           Get
               Static aVar(-1) As String

               Try
                   NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property NameRecordSet() As String
           Get
               Static aVar(-1) As String

               Try
                   NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       Property PercentPosition() As Single
           Get
               Static aVar(-1) As String

               Try
                   PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
           Set(ByVal Value As Single)
               Static aVar() As String = {"value"}

               Try
                   ' Value is a Single, so it holds only about seven significant decimal digits
                   ' before it is sent.
                   Call ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", aVar, Value)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Set
       End Property

       ReadOnly Property Restartable() As Boolean
           Get
               Static aVar(-1) As String

               Try
                   Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ReadOnly Property RowCount() As Integer
           Get
               Static aVar(-1) As String

               Try
                   RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       ''' <summary>
       ''' The value is an Integer, not a Boolean, and is passed through exactly as the server
       ''' returns it.
       ''' </summary>
       ReadOnly Property Updatable() As Integer
           Get
               Static aVar(-1) As String

               Try
                   Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", aVar)
               Catch be As PCSVBException
                   Throw New COMException(be.p_description, -2146828288 + be.number)
               End Try
           End Get
       End Property

       Function NummerZiehen() As Integer
           Static aVar(-1) As String

           Try
               ' Apart from its interface wrapper, no member here uses this result. AddNew takes
               ' its nNummer as a separate Optional Object argument.
               NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Function

       Sub Edit()
           Static aVar(-1) As String

           Try
               ' Edit, Update and Delete each send only the empty aVar. This class checks no order
               ' among Edit, AddNew, Update and Delete.
               Call ClntOrbHelper.prc_(CheckRef, "Edit", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' When nNummer is left out, Nothing is sent.
       ''' </summary>
       Sub AddNew(Optional ByVal nNummer As Object = Nothing)
           Static aVar() As String = {"nNummer"}

           Try
               ' An Integer such as 42 arrives boxed in nNummer and is forwarded without
               ' conversion.
               Call ClntOrbHelper.prc_vv(CheckRef, "AddNew", aVar, nNummer)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub Update()
           Static aVar(-1) As String

           Try
               Call ClntOrbHelper.prc_(CheckRef, "Update", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub Delete()
           Static aVar(-1) As String

           Try
               Call ClntOrbHelper.prc_(CheckRef, "Delete", aVar)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' nZeilen is passed through without any range check. KennungLesen is sent as Nothing when
       ''' it is left out.
       ''' </summary>
       Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
           Static aVar() As String = {"nZeilen", "KennungLesen"}

           Try
               ' prc_vlvv sends nZeilen as an Integer and KennungLesen as an Object, in the aVar
               ' order.
               Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", aVar, nZeilen, KennungLesen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       ''' <summary>
       ''' Like the other Move methods, this sends KennungLesen as Nothing when it is left out.
       ''' </summary>
       Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
           Static aVar() As String = {"KennungLesen"}

           Try
               ' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in their operation
               ' string. Move is the only one that also takes a row count.
               Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", aVar, KennungLesen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
           Static aVar() As String = {"KennungLesen"}

           Try
               Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast", aVar, KennungLesen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
           Static aVar() As String = {"KennungLesen"}

           Try
               Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext", aVar, KennungLesen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
           Static aVar() As String = {"KennungLesen"}

           Try
               Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", aVar, KennungLesen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

       Sub Requery(ByVal nZeilen As Integer)
           Static aVar() As String = {"nZeilen"}

           Try
               ' Like Move, Requery sends nZeilen as an Integer without any check, but it takes no
               ' KennungLesen.
               Call ClntOrbHelper.prc_vl(CheckRef, "Requery", aVar, nZeilen)
           Catch be As PCSVBException
               Throw New COMException(be.p_description, -2146828288 + be.number)
           End Try
       End Sub

#Region "Property Definitions"
	''' <summary>
	''' Both overrides forward to IXRORIOObject without any change.
	''' </summary>
	Public Overrides Property StringRef() As String
		Get
			' The explicit MyBase makes the base implementation run. Writing StringRef without it
			' would call this override again.
			StringRef = MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property

	''' <summary>
	''' This has the same pass-through shape as StringRef, with both accessors going to MyBase.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
#End Region

       ''' <summary>
       ''' One remote call fills all nine values. Convert turns Nothing into 0, "" or False, so a
       ''' missing value looks the same as a real zero, empty string or False. A non-numeric string
       ''' throws FormatException and a value outside the Int32 range throws OverflowException, and
       ''' neither is mapped to COMException. Convert.ToInt32 rounds a Double to the nearest even
       ''' number, so 2.5 becomes 2 and 3.5 becomes 4.
       ''' </summary>
       <ComVisible(False)>
       Public Function RecordLesen() As Record
           ' An upper bound of 8 gives indexes 0 to 8, which is nine slots, one for each ByRef
           ' parameter in the same order.
           Dim o(8) As Object
           ' Each array element is passed to a ByRef parameter, and VB passes it by reference, so
           ' the values written by the call land in o. If the call throws, the Record below is
           ' never built.
           RegelnFachverfahrenLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8))
           ' vErläuterung takes o(4) as it is, with no Convert call, so it is the only field that
           ' can still hold Nothing after this assignment.
           RecordLesen = New Record With {
               .nNummer = Convert.ToInt32(o(0)),
               .sKennung = Convert.ToString(o(1)),
               .lGesetzesVorlage = Convert.ToInt32(o(2)),
               .lZuordnung = Convert.ToInt32(o(3)),
               .vErläuterung = o(4),
               .sBezeichnung = Convert.ToString(o(5)),
               .bInaktiv = Convert.ToBoolean(o(6)),
               .sInhausPartner = Convert.ToString(o(7)),
               .lVorsystem = Convert.ToInt32(o(8))}
       End Function

       ''' <summary>
       ''' r.nNummer is never sent. The Integer and Boolean fields are boxed values, so 0 and False
       ''' are always sent explicitly and are never treated as left out. Only string fields that
       ''' were never set, and vErläuterung, can arrive at the server as Nothing.
       ''' </summary>
       <ComVisible(False)>
       Public Sub RecordSchreiben(ByVal r As Record)
           ' The argument order must match the parameter order of RegelnFachverfahrenSchreiben,
           ' which is the same as the Record field order without nNummer.
           RegelnFachverfahrenSchreiben(r.sKennung, r.lGesetzesVorlage, r.lZuordnung, r.vErläuterung, r.sBezeichnung, r.bInaktiv, r.sInhausPartner, r.lVorsystem)
       End Sub

#Region "Interface Wrapper Definitions"

       ''' <summary>
       ''' These Private members implement the COM interface. Each one forwards to the public
       ''' member of the same name, so COM calls and .NET calls go through the same error
       ''' translation.
       ''' </summary>
       Private Function IRegelnFachverfahren_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IRegelnFachverfahren.Export
           ' isStruktur is passed on as received, so when a COM caller leaves it out, Nothing
           ' takes the same path it would for a .NET caller.
           IRegelnFachverfahren_Export = Export(isStruktur)
       End Function
       
       Private Sub IRegelnFachverfahren_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IRegelnFachverfahren.Import
           ' vDummy is forwarded even when the COM caller left it out, and in that case the public
           ' Import sends it as Nothing.
           Import(vVorgabe, vDummy)
       End Sub
       
       Private Function IRegelnFachverfahren_ObjektLeseFelder() As Object Implements IRegelnFachverfahren.ObjektLeseFelder
           IRegelnFachverfahren_ObjektLeseFelder = ObjektLeseFelder()
       End Function
       
       Private Function IRegelnFachverfahren_ObjektSchreibFelder() As Object Implements IRegelnFachverfahren.ObjektSchreibFelder
           IRegelnFachverfahren_ObjektSchreibFelder = ObjektSchreibFelder()
       End Function
       
       Private Function IRegelnFachverfahren_ObjektIdentifikationsFelder() As Object Implements IRegelnFachverfahren.ObjektIdentifikationsFelder
           IRegelnFachverfahren_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
       End Function
       
       Private Sub IRegelnFachverfahren_RegelnFachverfahrenLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef lZuordnung As Object = Nothing, Optional ByRef vErläuterung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bInaktiv As Object = Nothing, Optional ByRef sInhausPartner As Object = Nothing, Optional ByRef lVorsystem As Object = Nothing) Implements IRegelnFachverfahren.RegelnFachverfahrenLesen
           ' The wrapper and the public method both take these parameters ByRef, so values the
           ' helper writes travel back through both to the COM caller's variables.
           RegelnFachverfahrenLesen(nNummer, sKennung, lGesetzesVorlage, lZuordnung, vErläuterung, sBezeichnung, bInaktiv, sInhausPartner, lVorsystem)
       End Sub
       
       Private Sub IRegelnFachverfahren_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IRegelnFachverfahren.ModifikationsNachweisLesen
           ' The four audit values travel back along the same ByRef chain as in the wrapper above.
           ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
       End Sub
       
       Private Sub IRegelnFachverfahren_RegelnFachverfahrenSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal lZuordnung As Object = Nothing, Optional ByVal vErläuterung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal bInaktiv As Object = Nothing, Optional ByVal sInhausPartner As Object = Nothing, Optional ByVal lVorsystem As Object = Nothing) Implements IRegelnFachverfahren.RegelnFachverfahrenSchreiben
           RegelnFachverfahrenSchreiben(sKennung, lGesetzesVorlage, lZuordnung, vErläuterung, sBezeichnung, bInaktiv, sInhausPartner, lVorsystem)
       End Sub
       
       Private ReadOnly Property IRegelnFachverfahren_Nummer() As Integer Implements IRegelnFachverfahren.Nummer
           Get
               ' Nummer is read-only on the interface as well, so a COM caller cannot set it
               ' through this class.
               IRegelnFachverfahren_Nummer = Nummer
           End Get
       End Property
       
       ''' <summary>
       ''' The String passes straight through; the "ue" operation string appears only in the public
       ''' property.
       ''' </summary>
       Private ReadOnly Property IRegelnFachverfahren_ZeitHinzugefügt() As String Implements IRegelnFachverfahren.ZeitHinzugefügt
           Get
               IRegelnFachverfahren_ZeitHinzugefügt = ZeitHinzugefügt
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_BenutzerHinzugefügt() As String Implements IRegelnFachverfahren.BenutzerHinzugefügt
           Get
               IRegelnFachverfahren_BenutzerHinzugefügt = BenutzerHinzugefügt
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_ZeitModifiziert() As String Implements IRegelnFachverfahren.ZeitModifiziert
           Get
               IRegelnFachverfahren_ZeitModifiziert = ZeitModifiziert
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_BenutzerModifiziert() As String Implements IRegelnFachverfahren.BenutzerModifiziert
           Get
               IRegelnFachverfahren_BenutzerModifiziert = BenutzerModifiziert
           End Get
       End Property
       
       Private Property IRegelnFachverfahren_Kennung() As String Implements IRegelnFachverfahren.Kennung
           Get
               IRegelnFachverfahren_Kennung = Kennung
           End Get
           Set(ByVal Value As String)
               ' A COM write runs the public setter, so it turns into exactly one put_Kennung
               ' call.
               Kennung = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_GesetzesVorlage() As Integer Implements IRegelnFachverfahren.GesetzesVorlage
           Get
               IRegelnFachverfahren_GesetzesVorlage = GesetzesVorlage
           End Get
           Set(ByVal Value As Integer)
               GesetzesVorlage = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_Zuordnung() As Integer Implements IRegelnFachverfahren.Zuordnung
           Get
               IRegelnFachverfahren_Zuordnung = Zuordnung
           End Get
           Set(ByVal Value As Integer)
               Zuordnung = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_Bezeichnung() As String Implements IRegelnFachverfahren.Bezeichnung
           Get
               IRegelnFachverfahren_Bezeichnung = Bezeichnung
           End Get
           Set(ByVal Value As String)
               Bezeichnung = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_Erläuterung() As Object Implements IRegelnFachverfahren.Erläuterung
           Get
               ' The variant passes through in both directions without conversion.
               IRegelnFachverfahren_Erläuterung = Erläuterung
           End Get
           Set(ByVal Value As Object)
               Erläuterung = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_Inaktiv() As Boolean Implements IRegelnFachverfahren.Inaktiv
           Get
               IRegelnFachverfahren_Inaktiv = Inaktiv
           End Get
           Set(ByVal Value As Boolean)
               Inaktiv = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_InhausPartner() As String Implements IRegelnFachverfahren.InhausPartner
           Get
               IRegelnFachverfahren_InhausPartner = InhausPartner
           End Get
           Set(ByVal Value As String)
               InhausPartner = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_Vorsystem() As Integer Implements IRegelnFachverfahren.Vorsystem
           Get
               IRegelnFachverfahren_Vorsystem = Vorsystem
           End Get
           Set(ByVal Value As Integer)
               Vorsystem = Value
           End Set
       End Property
       
       ''' <summary>
       ''' The field name is forwarded unchanged in both directions.
       ''' </summary>
       Private Property IRegelnFachverfahren_Feld(ByVal sFeldName As String) As Object Implements IRegelnFachverfahren.Feld
           Get
               IRegelnFachverfahren_Feld = Feld(sFeldName)
           End Get
           Set(ByVal Value As Object)
               Feld(sFeldName) = Value
           End Set
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_ObjektKennung() As Object Implements IRegelnFachverfahren.ObjektKennung
           Get
               IRegelnFachverfahren_ObjektKennung = ObjektKennung
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_ObjektEintrag() As String Implements IRegelnFachverfahren.ObjektEintrag
           Get
               IRegelnFachverfahren_ObjektEintrag = ObjektEintrag
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_ObjektKriterien() As Object Implements IRegelnFachverfahren.ObjektKriterien
           Get
               IRegelnFachverfahren_ObjektKriterien = ObjektKriterien
           End Get
       End Property
       
       Private Function IRegelnFachverfahren_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IRegelnFachverfahren.RecordSetAusgabe
           IRegelnFachverfahren_RecordSetAusgabe = RecordSetAusgabe(sFelder)
       End Function
       
       Private Sub IRegelnFachverfahren_OpenObject(ByVal sSessionId As String) Implements IRegelnFachverfahren.OpenObject
           OpenObject(sSessionId)
       End Sub
       
       Private Sub IRegelnFachverfahren_CloseObject() Implements IRegelnFachverfahren.CloseObject
           CloseObject()
       End Sub
       
       Private Sub IRegelnFachverfahren_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IRegelnFachverfahren.OpenRecordSet
           ' The three Optional values are passed by position, so their order here must match the
           ' parameter order of the public OpenRecordSet.
           OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
       End Sub
       
       Private Sub IRegelnFachverfahren_CloseRecordSet() Implements IRegelnFachverfahren.CloseRecordSet
           CloseRecordSet()
       End Sub
       
       Private Function IRegelnFachverfahren_ObjektLeseFelderAnzahl() As Integer Implements IRegelnFachverfahren.ObjektLeseFelderAnzahl
           IRegelnFachverfahren_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()
       End Function
       
       Private Function IRegelnFachverfahren_ObjektSchreibFelderAnzahl() As Integer Implements IRegelnFachverfahren.ObjektSchreibFelderAnzahl
           IRegelnFachverfahren_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()
       End Function
       
       ''' <summary>
       ''' The interface splits the parameterised RecordSet into a get_ method and a set_ method, so
       ''' the wrapper is a Function here and a Sub below.
       ''' </summary>
       Private Function IRegelnFachverfahren_get_RecordSet(ByVal sFelder As Object) As Object Implements IRegelnFachverfahren.get_RecordSet
           IRegelnFachverfahren_get_RecordSet = RecordSet(sFelder)
       End Function
       Private Sub IRegelnFachverfahren_set_RecordSet(ByVal sFelder As Object, ByVal Value As Object) Implements IRegelnFachverfahren.set_RecordSet
           ' Assigning to RecordSet(sFelder) runs the public setter, which sends sFelder first and
           ' then Value.
           RecordSet(sFelder) = Value
       End Sub
       
       Private Function IRegelnFachverfahren_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IRegelnFachverfahren.Objekt
           IRegelnFachverfahren_Objekt = Objekt(sFelder)
       End Function
       
       Private ReadOnly Property IRegelnFachverfahren_Liste() As Object Implements IRegelnFachverfahren.Liste
           Get
               IRegelnFachverfahren_Liste = Liste
           End Get
       End Property
       
       Private Function IRegelnFachverfahren_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IRegelnFachverfahren.FeldLesen
           ' Feld is ByRef both in this wrapper and in FeldLesen, so any change the helper makes
           ' to it reaches the COM caller.
           IRegelnFachverfahren_FeldLesen = FeldLesen(Feld, Where)
       End Function
       
       Private Function IRegelnFachverfahren_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IRegelnFachverfahren.FelderLesen
           IRegelnFachverfahren_FelderLesen = FelderLesen(Felder, Where)
       End Function
       
       Private Function IRegelnFachverfahren_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IRegelnFachverfahren.RecordSetLesen
           IRegelnFachverfahren_RecordSetLesen = RecordSetLesen(Felder, Where)
       End Function
       
       Private Property IRegelnFachverfahren_AbsolutePosition() As Integer Implements IRegelnFachverfahren.AbsolutePosition
           Get
               IRegelnFachverfahren_AbsolutePosition = AbsolutePosition
           End Get
           Set(ByVal Value As Integer)
               AbsolutePosition = Value
           End Set
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_BOF() As Boolean Implements IRegelnFachverfahren.BOF
           Get
               IRegelnFachverfahren_BOF = BOF
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_Count() As Integer Implements IRegelnFachverfahren.Count
           Get
               IRegelnFachverfahren_Count = Count
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_EOF() As Boolean Implements IRegelnFachverfahren.EOF
           Get
               IRegelnFachverfahren_EOF = EOF
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_LockEdits() As Boolean Implements IRegelnFachverfahren.LockEdits
           Get
               IRegelnFachverfahren_LockEdits = LockEdits
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_NameEnvironment() As String Implements IRegelnFachverfahren.NameEnvironment
           Get
               IRegelnFachverfahren_NameEnvironment = NameEnvironment
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_NameConnection() As String Implements IRegelnFachverfahren.NameConnection
           Get
               IRegelnFachverfahren_NameConnection = NameConnection
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_NameRecordSet() As String Implements IRegelnFachverfahren.NameRecordSet
           Get
               IRegelnFachverfahren_NameRecordSet = NameRecordSet
           End Get
       End Property
       
       Private Property IRegelnFachverfahren_PercentPosition() As Single Implements IRegelnFachverfahren.PercentPosition
           Get
               IRegelnFachverfahren_PercentPosition = PercentPosition
           End Get
           Set(ByVal Value As Single)
               PercentPosition = Value
           End Set
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_Restartable() As Boolean Implements IRegelnFachverfahren.Restartable
           Get
               IRegelnFachverfahren_Restartable = Restartable
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_RowCount() As Integer Implements IRegelnFachverfahren.RowCount
           Get
               IRegelnFachverfahren_RowCount = RowCount
           End Get
       End Property
       
       Private ReadOnly Property IRegelnFachverfahren_Updatable() As Integer Implements IRegelnFachverfahren.Updatable
           Get
               ' The Integer passes straight through, and this wrapper does not turn it into a
               ' Boolean either.
               IRegelnFachverfahren_Updatable = Updatable
           End Get
       End Property
       
       Private Function IRegelnFachverfahren_NummerZiehen() As Integer Implements IRegelnFachverfahren.NummerZiehen
           IRegelnFachverfahren_NummerZiehen = NummerZiehen()
       End Function
       
       Private Sub IRegelnFachverfahren_Edit() Implements IRegelnFachverfahren.Edit
           Edit()
       End Sub
       
       Private Sub IRegelnFachverfahren_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IRegelnFachverfahren.AddNew
           AddNew(nNummer)
       End Sub
       
       Private Sub IRegelnFachverfahren_Update() Implements IRegelnFachverfahren.Update
           Update()
       End Sub
       
       Private Sub IRegelnFachverfahren_Delete() Implements IRegelnFachverfahren.Delete
           Delete()
       End Sub
       
       Private Sub IRegelnFachverfahren_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IRegelnFachverfahren.Move
           ' nZeilen is ByVal Integer at both levels, so the COM caller's value is copied and is
           ' never changed by the call.
           Move(nZeilen, KennungLesen)
       End Sub
       
       Private Sub IRegelnFachverfahren_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IRegelnFachverfahren.MoveFirst
           MoveFirst(KennungLesen)
       End Sub
       
       Private Sub IRegelnFachverfahren_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IRegelnFachverfahren.MoveLast
           MoveLast(KennungLesen)
       End Sub
       
       Private Sub IRegelnFachverfahren_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IRegelnFachverfahren.MoveNext
           MoveNext(KennungLesen)
       End Sub
       
       Private Sub IRegelnFachverfahren_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IRegelnFachverfahren.MovePrevious
           MovePrevious(KennungLesen)
       End Sub
       
       Private Sub IRegelnFachverfahren_Requery(ByVal nZeilen As Integer) Implements IRegelnFachverfahren.Requery
           Requery(nZeilen)
       End Sub
       
       ''' <summary>
       ''' This goes through the override above, which forwards to IXRORIOObject.
       ''' </summary>
       Private Property IRegelnFachverfahren_StringRef() As String Implements IRegelnFachverfahren.StringRef
           Get
               IRegelnFachverfahren_StringRef = StringRef
           End Get
           Set(ByVal Value As String)
               StringRef = Value
           End Set
       End Property
       
       Private Property IRegelnFachverfahren_NoDestroy() As Boolean Implements IRegelnFachverfahren.NoDestroy
           Get
               ' Like StringRef, this goes to the override, which forwards to MyBase. Neither
               ' accessor goes through ClntOrbHelper in this class.
               IRegelnFachverfahren_NoDestroy = NoDestroy
           End Get
           Set(ByVal Value As Boolean)
               NoDestroy = Value
           End Set
       End Property
#End Region
       
   End Class
