Imports System.Runtime.InteropServices

Imports vbRpcDotNet

''' <summary>
''' COM-visible proxy for one remote service object. With ClassInterfaceType.None, COM clients see
''' only IService, so the public members below reach COM only through the private IService_
''' forwarders at the end of the class. Registered clients bind to the Guid and ProgId, so changing
''' either breaks existing registrations. Every member is Shadows: if PCSObject declares a member of
''' the same name, a call through a PCSObject-typed reference reaches the base member, not the one
''' here.
''' </summary>
<ComVisible(True), _
Guid("565A6790-67BA-59CE-ADFF-3FAA43E7E621"), _
ProgId("PriteRia.Service"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(IService))> _
Public NotInheritable Class Service
    Inherits PCSObject
    Implements IService

    ''' <summary>
    ''' The type id returned by getId, written in the IDL: repository-id form with the version after
    ''' the last colon.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Service:1.0"
    ''' <summary>
    ''' Only the ClassName override below reads this. It is a literal rather than something taken
    ''' from the type, so renaming the .NET class leaves what the base class sees unchanged, and
    ''' editing this text changes it without touching the type name.
    ''' </summary>
    Private Const _sClassName As String = "Service"
    ''' <summary>
    ''' Overrides PCSObject.getId and always returns the fixed type id above.
    ''' </summary>
    Public Overrides Function getId() As String
        ' There is no helper call and no Me.CheckRef here, so the id comes from the constant alone
        ' and never reaches the remote object. It is the same for every instance.
        getId = sTypeId
    End Function
    ''' <summary>
    ''' Gives the base class this proxy's class name, taken from the constant above.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' This is a plain constant read with no remote call. Assigning to the property name
            ' sets the Get result, just as assigning to a function name does.
            ClassName = _sClassName
        End Get
    End Property
    ''' <summary>
    ''' isStruktur is optional and goes out as Nothing when omitted. The server's reply is returned
    ''' as an untyped Object.
    ''' </summary>
    Public Shadows Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' Static here means the array is built once per instance and reused on later calls. The
        ' names run parallel to the value arguments, with the same count and the same order, so
        ' reordering parameters means reordering this list too.
        Static aryPara() As String = {"isStruktur"}
        ' Only the helper call sits inside Try, so the Static names array above is set up outside
        ' the PCSVBException translation.
        Try
            ' In the helper names used in this class, the letters after "fn" give the return type.
            ' Each pair after the underscore describes one argument: first r or v for the passing
            ' mode, then its type. The letters match the declared types: s String, l Integer, i
            ' Short, y Byte, b Boolean, f Single, v Object. Example: prc_vs takes one String, and
            ' fnv_rsvs returns Object and takes a ByRef String and a ByVal String. Adding or
            ' removing a parameter means choosing the helper whose suffix matches the new list.
            Export = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", aryPara, isStruktur)
        Catch s As PCSVBException
            ' -2146828288 is &H800A0000, so the server's error number lands in the low 16 bits of
            ' the COM error. For example, number 5 becomes &H800A0005, which VB clients read back
            ' as Err.Number 5. This mapping holds only for numbers 0 to 65535; outside that range
            ' the sum reaches into the facility bits. Every wrapper in this class repeats this
            ' translation. Only PCSVBException is translated, and any other exception passes
            ' through unchanged.
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' Both arguments are Object. vDummy is optional and is sent as Nothing when omitted, with the
    ''' names list keeping its slot.
    ''' </summary>
    Public Shadows Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' There are two names for two values, matching prc_vvvv: no return value, then two ByVal
        ' Object arguments, one pair of letters each. vDummy keeps its slot even when omitted, so
        ' the helper always receives two values for two names.
        Static aryPara() As String = {"vVorgabe", "vDummy"}
        Try
            ' The remote operation is "_Import" with a leading underscore, unlike the public name
            ' Import and unlike Export, which uses its own name. Keep that spelling when editing
            ' this call.
            Call ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", aryPara, vVorgabe, vDummy)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' It takes no arguments and returns the server's reply as Object without conversion. fnv_ has
    ''' nothing after the underscore, so only the reference, the operation name and the empty names
    ''' list are passed.
    ''' </summary>
    Public Shadows Function ObjektLeseFelder() As Object
        ' An empty names list for a call without arguments, which keeps the names count equal to
        ' the value count.
        Static aryPara() As String = {}
        Try
            ' Nothing checks the operation string at compile time. A misspelt name still compiles
            ' and is passed on to the helper exactly as written.
            ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' The shape is the same as ObjektLeseFelder, and only the operation string differs.
    ''' ObjektSchreibFelderAnzahl, further down, uses the same empty-list pattern with the l-typed
    ''' helper, so it returns an Integer rather than an Object.
    ''' </summary>
    Public Shadows Function ObjektSchreibFelder() As Object
        Static aryPara() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' This is the third no-argument Object read of the same kind. The returned value passes
    ''' through untouched, so its shape is whatever the server sends.
    ''' </summary>
    Public Shadows Function ObjektIdentifikationsFelder() As Object
        Static aryPara() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' Every parameter is Object, so this method does no narrowing and each slot holds whatever
    ''' type the call writes back. RecordLesen converts those values to fixed types, and it reads
    ''' the result of exactly this call.
    ''' </summary>
    Public Shadows Sub ServiceLesen(Optional ByRef nNummer As Object = Nothing, _
                                    Optional ByRef sKennung As Object = Nothing, _
                                    Optional ByRef sTyp As Object = Nothing, _
                                    Optional ByRef sBezeichnung As Object = Nothing, _
                                    Optional ByRef sVerzeichnis As Object = Nothing, _
                                    Optional ByRef sProgramm As Object = Nothing, _
                                    Optional ByRef nPriorität As Object = Nothing, _
                                    Optional ByRef sZeitBerechnung As Object = Nothing, _
                                    Optional ByRef sZeitregel As Object = Nothing, _
                                    Optional ByRef nTimeOut As Object = Nothing, _
                                    Optional ByRef nServiceOk As Object = Nothing, _
                                    Optional ByRef nServiceFehler As Object = Nothing, _
                                    Optional ByRef nAuftragRestarten As Object = Nothing, _
                                    Optional ByRef bParallelProcessing As Object = Nothing, _
                                    Optional ByRef bMultipleProcessing As Object = Nothing, _
                                    Optional ByRef lSystemInfo As Object = Nothing, _
                                    Optional ByRef lDruckerVorgabe As Object = Nothing, _
                                    Optional ByRef vParameterVorgabe As Object = Nothing, _
                                    Optional ByRef sExklusiv As Object = Nothing)
        ' Nineteen names, in the same order as the parameters. RecordLesen relies on this order,
        ' taking index 0 as nNummer through index 18 as sExklusiv.
        Static aryPara() As String = {"nNummer", "sKennung", "sTyp", "sBezeichnung", "sVerzeichnis", "sProgramm", "nPriorität", "sZeitBerechnung", "sZeitregel", "nTimeOut", "nServiceOk", "nServiceFehler", "nAuftragRestarten", "bParallelProcessing", "bMultipleProcessing", "lSystemInfo", "lDruckerVorgabe", "vParameterVorgabe", "sExklusiv"}
        Try
            ' Every value is passed ByRef, so whatever is written back reaches the caller's
            ' variables. An omitted optional ByRef argument is given a temporary by the compiler,
            ' and the value for that field is discarded.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, "ServiceLesen", aryPara, nNummer, sKennung, sTyp, sBezeichnung, sVerzeichnis, sProgramm, nPriorität, sZeitBerechnung, sZeitregel, nTimeOut, nServiceOk, nServiceFehler, nAuftragRestarten, bParallelProcessing, bMultipleProcessing, lSystemInfo, lDruckerVorgabe, vParameterVorgabe, sExklusiv)
        Catch s As PCSVBException
            ' As an example for this wrapper, a server error number of 1000 gives -2146828288 +
            ' 1000 = -2146827288, which is &H800A03E8. Only p_description and number cross into
            ' the COMException. The PCSVBException is not passed as an inner exception, so any
            ' further detail it holds stays on the .NET side.
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' Four ByRef Object slots are read in one call, through prc_rvrvrvrv. The read-only properties
    ''' with the same names make one call each, so reading all four that way takes four helper calls
    ''' instead of one.
    ''' </summary>
    Public Shadows Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, _
                                               Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
                                               Optional ByRef sZeitModifiziert As Object = Nothing, _
                                               Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' These parameter names keep ü, while the get_ operation names for the same words spell it
        ' as ue. The names list follows the parameter spelling, not the operation spelling.
        Static aryPara() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", aryPara, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' The parameters are ByVal, so nothing the call writes can reach the caller. The list mirrors
    ''' ServiceLesen from sKennung onward.
    ''' </summary>
    Public Shadows Sub ServiceSchreiben(Optional ByVal sKennung As Object = Nothing, _
                                        Optional ByVal sTyp As Object = Nothing, _
                                        Optional ByVal sBezeichnung As Object = Nothing, _
                                        Optional ByVal sVerzeichnis As Object = Nothing, _
                                        Optional ByVal sProgramm As Object = Nothing, _
                                        Optional ByVal nPriorität As Object = Nothing, _
                                        Optional ByVal sZeitBerechnung As Object = Nothing, _
                                        Optional ByVal sZeitregel As Object = Nothing, _
                                        Optional ByVal nTimeOut As Object = Nothing, _
                                        Optional ByVal nServiceOk As Object = Nothing, _
                                        Optional ByVal nServiceFehler As Object = Nothing, _
                                        Optional ByVal nAuftragRestarten As Object = Nothing, _
                                        Optional ByVal bParallelProcessing As Object = Nothing, _
                                        Optional ByVal bMultipleProcessing As Object = Nothing, _
                                        Optional ByVal lSystemInfo As Object = Nothing, _
                                        Optional ByVal lDruckerVorgabe As Object = Nothing, _
                                        Optional ByVal vParameterVorgabe As Object = Nothing, _
                                        Optional ByVal sExklusiv As Object = Nothing)
        ' Same list as ServiceLesen without nNummer, so this call never sends the number. Omitted
        ' arguments arrive here as Nothing and are passed on as Nothing.
        Static aryPara() As String = {"sKennung", "sTyp", "sBezeichnung", "sVerzeichnis", "sProgramm", "nPriorität", "sZeitBerechnung", "sZeitregel", "nTimeOut", "nServiceOk", "nServiceFehler", "nAuftragRestarten", "bParallelProcessing", "bMultipleProcessing", "lSystemInfo", "lDruckerVorgabe", "vParameterVorgabe", "sExklusiv"}
        Try
            ' The helper suffix has 36 letters, which is 18 vv pairs, one ByVal Object for each
            ' name in aryPara. Adding a field means adding a parameter, a name in the same
            ' position and two letters here, and RecordSchreiben and IService_ServiceSchreiben
            ' must follow.
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, "ServiceSchreiben", aryPara, sKennung, sTyp, sBezeichnung, sVerzeichnis, sProgramm, nPriorität, sZeitBerechnung, sZeitregel, nTimeOut, nServiceOk, nServiceFehler, nAuftragRestarten, bParallelProcessing, bMultipleProcessing, lSystemInfo, lDruckerVorgabe, vParameterVorgabe, sExklusiv)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' Read-only: there is no put_Nummer, and ServiceSchreiben carries no number, so this proxy
    ''' cannot change the number of an existing entry.
    ''' </summary>
    Public Shadows ReadOnly Property Nummer() As Int32
        Get
            Static aryPara() As String = {}
            Try
                ' fnl_ returns the l type, Integer, and takes no arguments. Nothing is cached in
                ' this class, so every read of Nummer makes a fresh helper call and can see a
                ' different value from the last one.
                Nummer = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' This is one of four read-only String properties, each calling its own get_ operation. None
    ''' of them has a setter or a put_ operation in this class.
    ''' </summary>
    Public Shadows ReadOnly Property ZeitHinzugefügt() As String
        Get
            Static aryPara() As String = {}
            Try
                ' Remote operation names spell ü as "ue" (get_ZeitHinzugefuegt), while the .NET
                ' and COM member names keep the umlaut. The two spellings are independent, so
                ' don't align one with the other.
                ZeitHinzugefügt = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitHinzugefuegt", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property BenutzerHinzugefügt() As String
        Get
            Static aryPara() As String = {}
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerHinzugefuegt", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' This name has no umlaut, so the .NET, COM and remote spellings are identical.
    ''' </summary>
    Public Shadows ReadOnly Property ZeitModifiziert() As String
        Get
            Static aryPara() As String = {}
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitModifiziert", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property BenutzerModifiziert() As String
        Get
            Static aryPara() As String = {}
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(Me.CheckRef, "get_BenutzerModifiziert", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Reading and writing go to separate operations, get_Kennung and put_Kennung. A set followed
    ''' by a get therefore makes two calls and returns whatever the server reports at that point,
    ''' since nothing is kept locally.
    ''' </summary>
    Public Shadows Property Kennung() As String
        Get
            Static aryPara() As String = {}
            Try
                Kennung = ClntOrbHelper.fns_(Me.CheckRef, "get_Kennung", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            ' The names list holds the single name value, in lower case. Every one-argument setter
            ' in this class sends its new value under that name.
            Static aryPara() As String = {"value"}
            Try
                ' prc_vs means no return and one ByVal String. A Nothing String is passed on as
                ' Nothing, with no substitution by an empty string here, unlike Convert.ToString
                ' in RecordLesen.
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_Kennung", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Typ uses the same get_/put_ pair shape as Kennung, so edits to one pattern apply equally to
    ''' the other.
    ''' </summary>
    Public Shadows Property Typ() As String
        Get
            Static aryPara() As String = {}
            Try
                Typ = ClntOrbHelper.fns_(Me.CheckRef, "get_Typ", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_Typ", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Bezeichnung is read with fns_ and written with prc_vs, so it accepts and returns any String,
    ''' including Nothing.
    ''' </summary>
    Public Shadows Property Bezeichnung() As String
        Get
            Static aryPara() As String = {}
            Try
                Bezeichnung = ClntOrbHelper.fns_(Me.CheckRef, "get_Bezeichnung", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_Bezeichnung", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Verzeichnis goes to its own pair of operations. A value set here and one sent through
    ''' ServiceSchreiben use different remote entry points.
    ''' </summary>
    Public Shadows Property Verzeichnis() As String
        Get
            Static aryPara() As String = {}
            Try
                Verzeichnis = ClntOrbHelper.fns_(Me.CheckRef, "get_Verzeichnis", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_Verzeichnis", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Programm follows the same String get and set pattern. A set makes one call and changes
    ''' nothing else in this object.
    ''' </summary>
    Public Shadows Property Programm() As String
        Get
            Static aryPara() As String = {}
            Try
                Programm = ClntOrbHelper.fns_(Me.CheckRef, "get_Programm", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_Programm", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Byte, so only 0 to 255 can be read or set through this property.
    ''' </summary>
    Public Shadows Property Priorität() As Byte
        Get
            Static aryPara() As String = {}
            Try
                ' As above, the remote names use "ae" for ä (get_Prioritaet and put_Prioritaet),
                ' while the property stays Priorität.
                Priorität = ClntOrbHelper.fny_(Me.CheckRef, "get_Prioritaet", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Byte)
            Static aryPara() As String = {"value"}
            Try
                ' A .NET caller converting 256 or -1 to Byte gets an OverflowException before this
                ' setter runs, so out-of-range values never reach the helper through this path.
                Call ClntOrbHelper.prc_vy(Me.CheckRef, "put_Prioritaet", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property ZeitBerechnung() As String
        Get
            Static aryPara() As String = {}
            Try
                ' ZeitBerechnung is read and written as String. Any format rules for its text are
                ' not checked in this class.
                ZeitBerechnung = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitBerechnung", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_ZeitBerechnung", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The property and its operations say ZeitRegel, while the ServiceLesen parameter and the
    ''' Record field say sZeitregel. Each spelling is used only where it stands.
    ''' </summary>
    Public Shadows Property ZeitRegel() As String
        Get
            Static aryPara() As String = {}
            Try
                ZeitRegel = ClntOrbHelper.fns_(Me.CheckRef, "get_ZeitRegel", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, "put_ZeitRegel", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Short, so only -32768 to 32767. It is read with the i-typed getter and written with prc_vi.
    ''' </summary>
    Public Shadows Property TimeOut() As Short
        Get
            Static aryPara() As String = {}
            Try
                ' fni_ returns the i type, Short. On the way in, 32767 is the largest value prc_vi
                ' can be given, and the Record field nTimeOut has the same Int16 limit.
                TimeOut = ClntOrbHelper.fni_(Me.CheckRef, "get_TimeOut", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Short)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vi(Me.CheckRef, "put_TimeOut", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property ServiceOk() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' ServiceOk, ServiceFehler and AuftragRestarten all use the l helpers, fnl_ and
                ' prc_vl, so each covers the full Int32 range, -2147483648 to 2147483647.
                ServiceOk = ClntOrbHelper.fnl_(Me.CheckRef, "get_ServiceOk", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_ServiceOk", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property ServiceFehler() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' The shape is the same as ServiceOk, with only the operation names
                ' get_ServiceFehler and put_ServiceFehler differing.
                ServiceFehler = ClntOrbHelper.fnl_(Me.CheckRef, "get_ServiceFehler", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_ServiceFehler", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property AuftragRestarten() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' AuftragRestarten is an Integer read and write. Nothing here limits the range
                ' beyond Int32.
                AuftragRestarten = ClntOrbHelper.fnl_(Me.CheckRef, "get_AuftragRestarten", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_AuftragRestarten", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property ParallelProcessing() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' fnb_ returns a Boolean directly, so this path does not use Convert.ToBoolean and
                ' is not subject to the string rule RecordLesen applies to the same field.
                ParallelProcessing = ClntOrbHelper.fnb_(Me.CheckRef, "get_ParallelProcessing", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vb(Me.CheckRef, "put_ParallelProcessing", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property MultipleProcessing() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' MultipleProcessing is a Boolean read through fnb_ and written through prc_vb,
                ' with the same shape as ParallelProcessing.
                MultipleProcessing = ClntOrbHelper.fnb_(Me.CheckRef, "get_MultipleProcessing", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vb(Me.CheckRef, "put_MultipleProcessing", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property SystemInfo() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' SystemInfo and DruckerVorgabe are Integer here and Int32 in Record. In VB these
                ' are the same type, so values move between them without conversion.
                SystemInfo = ClntOrbHelper.fnl_(Me.CheckRef, "get_SystemInfo", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_SystemInfo", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property DruckerVorgabe() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' DruckerVorgabe is read as Integer through fnl_. The matching write is prc_vl
                ' with one ByVal Integer.
                DruckerVorgabe = ClntOrbHelper.fnl_(Me.CheckRef, "get_DruckerVorgabe", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_DruckerVorgabe", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Property ParameterVorgabe() As Object
        Get
            Static aryPara() As String = {}
            Try
                ' It is Object in both directions. fnv_ returns the server's value without
                ' conversion, and the setter passes Value through prc_vv unchanged, so an array or
                ' Nothing travels as given.
                ParameterVorgabe = ClntOrbHelper.fnv_(Me.CheckRef, "get_ParameterVorgabe", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vv(Me.CheckRef, "put_ParameterVorgabe", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' This is the class's default property, so VB callers can write svc("Name") for
    ''' svc.Feld("Name"). The getter sends only the name. The setter sends the name and then the
    ''' value, in the order given at 498.
    ''' </summary>
    Default Public Shadows Property Feld(ByVal sFeldName As String) As Object
        Get
            Static aryPara() As String = {"sFeldName"}
            Try
                ' fnv_vs means an Object result and one ByVal String argument, the field name.
                ' Because Feld is the default property, VB code such as svc!Name also routes here,
                ' since the bang operator calls the default property with the name as a String.
                Feld = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", aryPara, sFeldName)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The name comes first, then the value. The Set block's Value follows the property's
            ' own parameter, and both the names and the values keep that order.
            Static aryPara() As String = {"sFeldName", "value"}
            Try
                ' prc_vsvv sends a String and then an Object, matching sFeldName and Value.
                Call ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", aryPara, sFeldName, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows ReadOnly Property ObjektKennung() As Object
        Get
            Static aryPara() As String = {}
            Try
                ' ObjektKennung and ObjektKriterien come back as Object, ObjektEintrag as String.
                ' Each is read-only and makes one call per access.
                ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property ObjektEintrag() As String
        Get
            Static aryPara() As String = {}
            Try
                ' fns_ returns a String for ObjektEintrag, so unlike the two Object reads beside
                ' it, its result is already typed.
                ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property ObjektKriterien() As Object
        Get
            Static aryPara() As String = {}
            Try
                ' The Object result is returned as it arrives, so callers must check its runtime
                ' type themselves.
                ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' sFelder is optional and goes out as Nothing when omitted, and the Object reply is returned
    ''' unconverted. Objekt, further down, passes the same single argument through the same fnv_vv
    ''' helper and differs only in the operation name.
    ''' </summary>
    Public Shadows Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static aryPara() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", aryPara, sFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' The session id is a required String, unlike most arguments in this class. Even so, a Nothing
    ''' String still passes straight to the helper, because no check happens here.
    ''' </summary>
    Public Shadows Sub OpenObject(ByVal sSessionId As String)
        Static aryPara() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", aryPara, sSessionId)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub CloseObject()
        Static aryPara() As String = {}
        Try
            ' prc_ with an empty suffix means no return and no arguments. CloseObject,
            ' CloseRecordSet, Edit, Update and Delete all use this same shape.
            Call ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' All three arguments are optional. Any that are omitted reach the server as Nothing, because
    ''' this layer adds no defaults of its own.
    ''' </summary>
    Public Shadows Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Static aryPara() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' prc_vvvvvv is three ByVal Object pairs, one per name. bNoReadFirst is Object, not
            ' Boolean, so Nothing or any other value reaches the helper as given.
            Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", aryPara, sWhere, sSortedBy, bNoReadFirst)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub CloseRecordSet()
        Static aryPara() As String = {}
        Try
            Call ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Function ObjektLeseFelderAnzahl() As Integer
        Static aryPara() As String = {}
        Try
            ' This returns Integer through fnl_, while ObjektLeseFelder returns Object through
            ' fnv_. The two are separate calls, and no link between their results is kept here.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektLeseFelderAnzahl", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    Public Shadows Function ObjektSchreibFelderAnzahl() As Integer
        Static aryPara() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, "ObjektSchreibFelderAnzahl", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' A parameterised property: both get and set carry sFelder. The setter sends sFelder before
    ''' the value, matching its names list.
    ''' </summary>
    Public Shadows Property RecordSet(ByVal sFelder As Object) As Object
        Get
            ' The getter sends one value under the name sFelder. The setter below sends two, under
            ' sFelder and value.
            Static aryPara() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", aryPara, sFelder)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static aryPara() As String = {"sFelder", "value"}
            Try
                ' prc_vvvv means two ByVal Object arguments. A VB caller writes svc.RecordSet(x) =
                ' v, which arrives here with sFelder = x and Value = v.
                Call ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", aryPara, sFelder, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static aryPara() As String = {"sFelder"}
        Try
            ' Objekt passes sFelder through fnv_vv, so an omitted argument is sent as Nothing and
            ' the reply comes back as Object.
            Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", aryPara, sFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    Public Shadows ReadOnly Property Liste() As Object
        Get
            Static aryPara() As String = {}
            Try
                ' This is a read-only Object with no arguments. Each access makes a new call, so
                ' two reads can return different objects.
                Liste = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef, so any value written back to it reaches the caller's variable. The IService
    ''' forwarder also takes it ByRef, so COM callers see the change too.
    ''' </summary>
    Public Shadows Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static aryPara() As String = {"Feld", "Where"}
        Try
            ' fnv_rsvs decodes as an Object result, then rs for Feld as a ByRef String and vs for
            ' Where as a ByVal String. The r is what lets a changed Feld flow back to the caller.
            FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", aryPara, Feld, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    ''' <summary>
    ''' Same arguments and helper as RecordSetLesen; the two differ only in the remote operation
    ''' they name.
    ''' </summary>
    Public Shadows Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static aryPara() As String = {"Felder", "Where"}
        Try
            ' fnv_vvvs means an Object result, Felder as a ByVal Object and Where as a ByVal
            ' String.
            FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", aryPara, Felder, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    Public Shadows Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static aryPara() As String = {"Felder", "Where"}
        Try
            ' This is the same helper and argument order as FelderLesen. Swapping the operation
            ' string between the two would compile without complaint.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", aryPara, Felder, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    Public Shadows Property AbsolutePosition() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' AbsolutePosition is read and written as Integer through fnl_ and prc_vl. Setting
                ' it makes one call and does not refresh BOF, EOF or any other property, since
                ' none of them is stored here.
                AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows ReadOnly Property BOF() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' BOF and EOF each cost one call, so a loop that tests EOF before every MoveNext
                ' makes two calls per step.
                BOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_BOF", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property Count() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' Count and RowCount both return Integer through fnl_, but they call the separate
                ' operations get_Count and get_RowCount.
                Count = ClntOrbHelper.fnl_(Me.CheckRef, "get_Count", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property EOF() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' EOF is read fresh on each access through fnb_. There is no local flag that Move
                ' calls could update.
                EOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property LockEdits() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' LockEdits is read-only here. There is no put_LockEdits, so it cannot be changed
                ' through this class.
                LockEdits = ClntOrbHelper.fnb_(Me.CheckRef, "get_LockEdits", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property NameEnvironment() As String
        Get
            Static aryPara() As String = {}
            Try
                ' NameEnvironment, NameConnection and NameRecordSet are String reads with no
                ' arguments and no setter.
                NameEnvironment = ClntOrbHelper.fns_(Me.CheckRef, "get_NameEnvironment", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property NameConnection() As String
        Get
            Static aryPara() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(Me.CheckRef, "get_NameConnection", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property NameRecordSet() As String
        Get
            Static aryPara() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(Me.CheckRef, "get_NameRecordSet", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows Property PercentPosition() As Single
        Get
            Static aryPara() As String = {}
            Try
                ' fnf_ returns the f type, Single, and the setter pairs it with prc_vf. Single
                ' holds about seven significant digits, so a value such as 33.333333333 is kept as
                ' roughly 33.33333.
                PercentPosition = ClntOrbHelper.fnf_(Me.CheckRef, "get_PercentPosition", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Static aryPara() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vf(Me.CheckRef, "put_PercentPosition", aryPara, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Set
    End Property
    Public Shadows ReadOnly Property Restartable() As Boolean
        Get
            Static aryPara() As String = {}
            Try
                ' Restartable is a Boolean read through fnb_, with no setter.
                Restartable = ClntOrbHelper.fnb_(Me.CheckRef, "get_Restartable", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property RowCount() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' RowCount uses the l-typed helper and so returns a full Int32.
                RowCount = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows ReadOnly Property Updatable() As Integer
        Get
            Static aryPara() As String = {}
            Try
                ' Updatable is read as Integer through fnl_, not as Boolean like LockEdits or
                ' Restartable, so callers compare it as a number.
                Updatable = ClntOrbHelper.fnl_(Me.CheckRef, "get_Updatable", aryPara)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try
        End Get
    End Property
    Public Shadows Function NummerZiehen() As Integer
        Static aryPara() As String = {}
        Try
            ' NummerZiehen is a function, not a property, and returns an Integer. Each call is a
            ' new request with nothing cached.
            NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Function
    Public Shadows Sub Edit()
        Static aryPara() As String = {}
        Try
            ' This class keeps no flag between Edit or AddNew and Update, so it enforces no order
            ' among them. Each is a separate helper call.
            Call ClntOrbHelper.prc_(Me.CheckRef, "Edit", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' nNummer is optional and is sent as Nothing when omitted.
    ''' </summary>
    Public Shadows Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static aryPara() As String = {"nNummer"}
        Try
            ' prc_vv takes one ByVal Object. An omitted nNummer reaches the helper as Nothing,
            ' while AddNew(0) sends a boxed 0, so the two calls are not the same.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", aryPara, nNummer)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub Update()
        Static aryPara() As String = {}
        Try
            ' This takes no arguments. Any failure arrives as a PCSVBException and leaves as a
            ' COMException.
            Call ClntOrbHelper.prc_(Me.CheckRef, "Update", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub Delete()
        Static aryPara() As String = {}
        Try
            ' Delete has the same no-argument shape as Update and Edit, differing only in the
            ' operation name.
            Call ClntOrbHelper.prc_(Me.CheckRef, "Delete", aryPara)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is an Integer sent with the l-typed helper. KennungLesen is optional and goes out as
    ''' Nothing when omitted.
    ''' </summary>
    Public Shadows Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static aryPara() As String = {"nZeilen", "KennungLesen"}
        Try
            ' prc_vlvv passes nZeilen as a ByVal Integer, then KennungLesen as a ByVal Object. A
            ' negative nZeilen such as -3 is passed as is, because no range check happens here.
            Call ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", aryPara, nZeilen, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static aryPara() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional Object
            ' through prc_vv, sent as Nothing when omitted.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", aryPara, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static aryPara() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", aryPara, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static aryPara() As String = {"KennungLesen"}
        Try
            ' Only the operation name separates MoveNext from its three siblings, so the string is
            ' the only thing that chooses the direction.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", aryPara, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static aryPara() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", aryPara, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub
    Public Shadows Sub Requery(ByVal nZeilen As Integer)
        Static aryPara() As String = {"nZeilen"}
        Try
            ' Requery takes nZeilen as a required Integer through prc_vl and, unlike Move, has no
            ' optional second argument.
            Call ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", aryPara, nZeilen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try
    End Sub

    ' Umsetzungs-Funktionen ====================================================
#Region "Umsetzungs-Funktionen"

    ''' <summary>
    ''' Pure pass-through to PCSObject.StringRef with no added behaviour; IService_StringRef
    ''' forwards here.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String
        Get
            ' MyBase reaches PCSObject's implementation directly, so this getter cannot call
            ' itself. Reading Me.StringRef here would recurse.
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Pure pass-through to PCSObject.NoDestroy with no added behaviour; IService_NoDestroy
    ''' forwards here.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean
        Get
            ' This uses the same MyBase pattern as StringRef, for a Boolean, and for the same
            ' reason.
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    '+++ VB-Umsetzung
    ' Umsetzungsfunktionen für Sturktur-Rückgabewerte
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Reads all fields in one ServiceLesen round trip and converts them to the Record field
        ' types. It is hidden from COM by ComVisible(False), so only .NET callers use it. Bound 18
        ' gives 19 slots, one per ServiceLesen parameter in order.
        Dim aryField(18) As Object
        ' Array elements are passed ByRef directly, so each value written back lands in its own
        ' slot. A slot that nothing writes to stays Nothing.
        ServiceLesen(aryField(0), aryField(1), aryField(2), aryField(3), aryField(4), aryField(5), aryField(6), aryField(7), aryField(8), aryField(9), aryField(10), aryField(11), aryField(12), aryField(13), aryField(14), aryField(15), aryField(16), aryField(17), aryField(18))
        ' Record is a Structure, so Result starts with 0, False and Nothing in every field. Each
        ' field is assigned below before it is returned.
        Dim Result As Record
        ' A Nothing slot gives 0. Convert.ToInt32 rounds a Double half to even, so 2.5 gives 2 and
        ' 3.5 gives 4. DBNull or a non-numeric string throws, and the partly filled Record is
        ' lost.
        Result.nNummer = Convert.ToInt32(aryField(0))
        ' Convert.ToString turns Nothing into String.Empty, so a field that was never filled reads
        ' the same as one sent as an empty string.
        Result.sKennung = Convert.ToString(aryField(1))
        ' Each string slot follows the same Convert.ToString rule as sKennung, so none of the
        ' String fields in the result can be Nothing.
        Result.sTyp = Convert.ToString(aryField(2))
        Result.sBezeichnung = Convert.ToString(aryField(3))
        Result.sVerzeichnis = Convert.ToString(aryField(4))
        Result.sProgramm = Convert.ToString(aryField(5))
        ' Convert.ToByte throws OverflowException outside 0 to 255; for example, 256 or -1 fails
        ' here.
        Result.nPriorität = Convert.ToByte(aryField(6))
        Result.sZeitBerechnung = Convert.ToString(aryField(7))
        Result.sZeitregel = Convert.ToString(aryField(8))
        ' Convert.ToInt16 accepts -32768 to 32767; a value of 40000 throws OverflowException.
        Result.nTimeOut = Convert.ToInt16(aryField(9))
        ' Convert.ToInt32 on a Double of 2147483648.0 throws OverflowException. On a string, "12"
        ' parses to 12, but "12.0" throws FormatException.
        Result.nServiceOk = Convert.ToInt32(aryField(10))
        Result.nServiceFehler = Convert.ToInt32(aryField(11))
        Result.nAuftragRestarten = Convert.ToInt32(aryField(12))
        ' Any nonzero number gives True. A string must read "True" or "False" in any case, so "1"
        ' as a string throws FormatException.
        Result.bParallelProcessing = Convert.ToBoolean(aryField(13))
        Result.bMultipleProcessing = Convert.ToBoolean(aryField(14))
        ' lSystemInfo and lDruckerVorgabe follow the same Int32 rules as nNummer.
        Result.lSystemInfo = Convert.ToInt32(aryField(15))
        Result.lDruckerVorgabe = Convert.ToInt32(aryField(16))
        ' Stored unconverted, so the caller gets whatever object the call wrote into this slot.
        Result.vParameterVorgabe = aryField(17)
        ' Slot 18, the last of the nineteen, maps to sExklusiv.
        Result.sExklusiv = Convert.ToString(aryField(18))
        ' Return gives the caller a copy of the structure, so changing the returned Record changes
        ' nothing remotely until it is passed to RecordSchreiben.
        Return Result
    End Function
    ''' <summary>
    ''' Writes a whole Record in one ServiceSchreiben call and is hidden from COM. r.nNummer is
    ''' never sent, because ServiceSchreiben has no number parameter.
    ''' </summary>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        ' A Nothing sKennung stays Nothing inside the Object, so an unset Record sends Nothing for
        ' Kennung, not an empty string.
        Dim vKennung As Object = r.sKennung
        ' The arguments follow ServiceSchreiben's parameter order. All 18 fields are always sent,
        ' and value-type fields box as 0 or False, never Nothing. So unlike a direct call with
        ' omitted arguments, this cannot leave a numeric or Boolean field out: a default Record
        ' sends 0, False and Nothing strings.
        ServiceSchreiben(vKennung, r.sTyp, r.sBezeichnung, r.sVerzeichnis, r.sProgramm, r.nPriorität, r.sZeitBerechnung, r.sZeitregel, r.nTimeOut, r.nServiceOk, r.nServiceFehler, r.nAuftragRestarten, r.bParallelProcessing, r.bMultipleProcessing, r.lSystemInfo, r.lDruckerVorgabe, r.vParameterVorgabe, r.sExklusiv)
    End Sub
    '+++ VB-Umsetzung
#End Region

#Region "Explizite Implementation, um als Bridge zu agieren"
    ''' <summary>
    ''' Each private member forwards to the public member of the same name, and these are the only
    ''' COM entry points. A signature change on a public member therefore needs the matching
    ''' IService member and its forwarder changed as well. COMExceptions raised by the public member
    ''' pass through the forwarder unchanged.
    ''' </summary>
    Private Function IService_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IService.Export
        ' Me is typed as Service, so this call binds to the Shadows Export declared here, not to
        ' any PCSObject member of the same name.
        Return Me.Export(isStruktur)
    End Function
    Private Sub IService_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IService.Import
        ' When a COM caller omits vDummy, the forwarder's own default of Nothing is passed on
        ' explicitly, so the public Import's default is never used on this path.
        Call Me.Import(vVorgabe, vDummy)
    End Sub
    Private Function IService_ObjektLeseFelder() As Object Implements IService.ObjektLeseFelder
        ' This returns the public member's Object unchanged. Any COMException from it passes
        ' straight out.
        Return Me.ObjektLeseFelder()
    End Function
    Private Function IService_ObjektSchreibFelder() As Object Implements IService.ObjektSchreibFelder
        Return Me.ObjektSchreibFelder()
    End Function
    Private Function IService_ObjektIdentifikationsFelder() As Object Implements IService.ObjektIdentifikationsFelder
        Return Me.ObjektIdentifikationsFelder()
    End Function
    ''' <summary>
    ''' ByRef at both levels keeps the write-back path open to the COM caller. Making either layer
    ''' ByVal would drop every value ServiceLesen returns.
    ''' </summary>
    Private Sub IService_ServiceLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef sVerzeichnis As Object = Nothing, Optional ByRef sProgramm As Object = Nothing, Optional ByRef nPriorität As Object = Nothing, Optional ByRef sZeitBerechnung As Object = Nothing, Optional ByRef sZeitregel As Object = Nothing, Optional ByRef nTimeOut As Object = Nothing, Optional ByRef nServiceOk As Object = Nothing, Optional ByRef nServiceFehler As Object = Nothing, Optional ByRef nAuftragRestarten As Object = Nothing, Optional ByRef bParallelProcessing As Object = Nothing, Optional ByRef bMultipleProcessing As Object = Nothing, Optional ByRef lSystemInfo As Object = Nothing, Optional ByRef lDruckerVorgabe As Object = Nothing, Optional ByRef vParameterVorgabe As Object = Nothing, Optional ByRef sExklusiv As Object = Nothing) Implements IService.ServiceLesen
        Call Me.ServiceLesen(nNummer, sKennung, sTyp, sBezeichnung, sVerzeichnis, sProgramm, nPriorität, sZeitBerechnung, sZeitregel, nTimeOut, nServiceOk, nServiceFehler, nAuftragRestarten, bParallelProcessing, bMultipleProcessing, lSystemInfo, lDruckerVorgabe, vParameterVorgabe, sExklusiv)
    End Sub
    Private Sub IService_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IService.ModifikationsNachweisLesen
        ' This is the same ByRef chain as IService_ServiceLesen, here for four slots.
        Call Me.ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub
    Private Sub IService_ServiceSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTyp As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal sVerzeichnis As Object = Nothing, Optional ByVal sProgramm As Object = Nothing, Optional ByVal nPriorität As Object = Nothing, Optional ByVal sZeitBerechnung As Object = Nothing, Optional ByVal sZeitregel As Object = Nothing, Optional ByVal nTimeOut As Object = Nothing, Optional ByVal nServiceOk As Object = Nothing, Optional ByVal nServiceFehler As Object = Nothing, Optional ByVal nAuftragRestarten As Object = Nothing, Optional ByVal bParallelProcessing As Object = Nothing, Optional ByVal bMultipleProcessing As Object = Nothing, Optional ByVal lSystemInfo As Object = Nothing, Optional ByVal lDruckerVorgabe As Object = Nothing, Optional ByVal vParameterVorgabe As Object = Nothing, Optional ByVal sExklusiv As Object = Nothing) Implements IService.ServiceSchreiben
        ' All 18 values are handed on by position. No names are used in the call, so the
        ' forwarder's parameter order must stay identical to the public method's.
        Call Me.ServiceSchreiben(sKennung, sTyp, sBezeichnung, sVerzeichnis, sProgramm, nPriorität, sZeitBerechnung, sZeitregel, nTimeOut, nServiceOk, nServiceFehler, nAuftragRestarten, bParallelProcessing, bMultipleProcessing, lSystemInfo, lDruckerVorgabe, vParameterVorgabe, sExklusiv)
    End Sub
    Private ReadOnly Property IService_Nummer() As Integer Implements IService.Nummer
        Get
            ' Nummer is declared Int32 and this forwarder Integer. In VB these are the same type,
            ' so no conversion happens.
            Return Me.Nummer
        End Get
    End Property
    Private ReadOnly Property IService_ZeitHinzugefügt() As String Implements IService.ZeitHinzugefügt
        Get
            ' This forwards to the read-only String property. It is one helper call per COM read.
            Return Me.ZeitHinzugefügt
        End Get
    End Property
    Private ReadOnly Property IService_BenutzerHinzugefügt() As String Implements IService.BenutzerHinzugefügt
        Get
            Return Me.BenutzerHinzugefügt
        End Get
    End Property
    Private ReadOnly Property IService_ZeitModifiziert() As String Implements IService.ZeitModifiziert
        Get
            Return Me.ZeitModifiziert
        End Get
    End Property
    Private ReadOnly Property IService_BenutzerModifiziert() As String Implements IService.BenutzerModifiziert
        Get
            Return Me.BenutzerModifiziert
        End Get
    End Property
    Private Property IService_Kennung() As String Implements IService.Kennung
        Get
            ' Each forwarded get or set is one call to the public property, and so one helper
            ' call. The forwarder adds no caching.
            Return Me.Kennung
        End Get
        Set(ByVal Value As String)
            Me.Kennung = Value
        End Set
    End Property
    Private Property IService_Typ() As String Implements IService.Typ
        Get
            Return Me.Typ
        End Get
        Set(ByVal Value As String)
            Me.Typ = Value
        End Set
    End Property
    Private Property IService_Bezeichnung() As String Implements IService.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(ByVal Value As String)
            Me.Bezeichnung = Value
        End Set
    End Property
    Private Property IService_Verzeichnis() As String Implements IService.Verzeichnis
        Get
            Return Me.Verzeichnis
        End Get
        Set(ByVal Value As String)
            Me.Verzeichnis = Value
        End Set
    End Property
    Private Property IService_Programm() As String Implements IService.Programm
        Get
            Return Me.Programm
        End Get
        Set(ByVal Value As String)
            Me.Programm = Value
        End Set
    End Property
    Private Property IService_Priorität() As Byte Implements IService.Priorität
        Get
            ' The Byte passes through unchanged in both directions. The range limit comes from the
            ' Byte type, not from this forwarder.
            Return Me.Priorität
        End Get
        Set(ByVal Value As Byte)
            Me.Priorität = Value
        End Set
    End Property
    Private Property IService_ZeitBerechnung() As String Implements IService.ZeitBerechnung
        Get
            Return Me.ZeitBerechnung
        End Get
        Set(ByVal Value As String)
            Me.ZeitBerechnung = Value
        End Set
    End Property
    Private Property IService_ZeitRegel() As String Implements IService.ZeitRegel
        Get
            Return Me.ZeitRegel
        End Get
        Set(ByVal Value As String)
            Me.ZeitRegel = Value
        End Set
    End Property
    Private Property IService_TimeOut() As Short Implements IService.TimeOut
        Get
            ' A Short passes through in both directions, keeping the -32768 to 32767 range of
            ' TimeOut.
            Return Me.TimeOut
        End Get
        Set(ByVal Value As Short)
            Me.TimeOut = Value
        End Set
    End Property
    Private Property IService_ServiceOk() As Integer Implements IService.ServiceOk
        Get
            Return Me.ServiceOk
        End Get
        Set(ByVal Value As Integer)
            Me.ServiceOk = Value
        End Set
    End Property
    Private Property IService_ServiceFehler() As Integer Implements IService.ServiceFehler
        Get
            Return Me.ServiceFehler
        End Get
        Set(ByVal Value As Integer)
            Me.ServiceFehler = Value
        End Set
    End Property
    Private Property IService_AuftragRestarten() As Integer Implements IService.AuftragRestarten
        Get
            Return Me.AuftragRestarten
        End Get
        Set(ByVal Value As Integer)
            Me.AuftragRestarten = Value
        End Set
    End Property
    Private Property IService_ParallelProcessing() As Boolean Implements IService.ParallelProcessing
        Get
            ' The Boolean passes through as is. The public property supplies the fnb_ and prc_vb
            ' calls.
            Return Me.ParallelProcessing
        End Get
        Set(ByVal Value As Boolean)
            Me.ParallelProcessing = Value
        End Set
    End Property
    Private Property IService_MultipleProcessing() As Boolean Implements IService.MultipleProcessing
        Get
            Return Me.MultipleProcessing
        End Get
        Set(ByVal Value As Boolean)
            Me.MultipleProcessing = Value
        End Set
    End Property
    Private Property IService_SystemInfo() As Integer Implements IService.SystemInfo
        Get
            Return Me.SystemInfo
        End Get
        Set(ByVal Value As Integer)
            Me.SystemInfo = Value
        End Set
    End Property
    Private Property IService_DruckerVorgabe() As Integer Implements IService.DruckerVorgabe
        Get
            Return Me.DruckerVorgabe
        End Get
        Set(ByVal Value As Integer)
            Me.DruckerVorgabe = Value
        End Set
    End Property
    Private Property IService_ParameterVorgabe() As Object Implements IService.ParameterVorgabe
        Get
            ' The Object passes through without conversion, so a COM caller receives exactly what
            ' fnv_ returned.
            Return Me.ParameterVorgabe
        End Get
        Set(ByVal Value As Object)
            Me.ParameterVorgabe = Value
        End Set
    End Property
    ''' <summary>
    ''' This forwards to the class's default property. COM clients reach it only as IService.Feld.
    ''' </summary>
    Private Property IService_Feld(ByVal sFeldName As String) As Object Implements IService.Feld
        Get
            Return Me.Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            ' Assigning through Me.Feld(sFeldName) runs the public setter, which sends the name
            ' and then the value.
            Me.Feld(sFeldName) = Value
        End Set
    End Property
    Private ReadOnly Property IService_ObjektKennung() As Object Implements IService.ObjektKennung
        Get
            Return Me.ObjektKennung
        End Get
    End Property
    Private ReadOnly Property IService_ObjektEintrag() As String Implements IService.ObjektEintrag
        Get
            Return Me.ObjektEintrag
        End Get
    End Property
    Private ReadOnly Property IService_ObjektKriterien() As Object Implements IService.ObjektKriterien
        Get
            Return Me.ObjektKriterien
        End Get
    End Property
    Private Function IService_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IService.RecordSetAusgabe
        ' An omitted sFelder arrives as the forwarder's Nothing default and is passed on
        ' explicitly.
        Return Me.RecordSetAusgabe(sFelder)
    End Function
    Private Sub IService_OpenObject(ByVal sSessionId As String) Implements IService.OpenObject
        ' The String is forwarded as given, so a COM caller passing an empty BSTR reaches the
        ' helper the same way.
        Call Me.OpenObject(sSessionId)
    End Sub
    Private Sub IService_CloseObject() Implements IService.CloseObject
        Call Me.CloseObject()
    End Sub
    Private Sub IService_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IService.OpenRecordSet
        ' All three optionals are forwarded by position, so their order here must match
        ' OpenRecordSet.
        Call Me.OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub
    Private Sub IService_CloseRecordSet() Implements IService.CloseRecordSet
        Call Me.CloseRecordSet()
    End Sub
    Private Function IService_ObjektLeseFelderAnzahl() As Integer Implements IService.ObjektLeseFelderAnzahl
        Return Me.ObjektLeseFelderAnzahl()
    End Function
    Private Function IService_ObjektSchreibFelderAnzahl() As Integer Implements IService.ObjektSchreibFelderAnzahl
        Return Me.ObjektSchreibFelderAnzahl()
    End Function
    Private Property IService_RecordSet(ByVal sFelder As Object) As Object Implements IService.RecordSet
        Get
            ' The single sFelder index serves both blocks: the getter passes it to get_RecordSet,
            ' and the setter passes it with Value to put_RecordSet.
            Return Me.RecordSet(sFelder)
        End Get
        Set(ByVal Value As Object)
            Me.RecordSet(sFelder) = Value
        End Set
    End Property
    Private Function IService_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IService.Objekt
        Return Me.Objekt(sFelder)
    End Function
    Private ReadOnly Property IService_Liste() As Object Implements IService.Liste
        Get
            Return Me.Liste
        End Get
    End Property
    Private Function IService_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IService.FeldLesen
        ' Feld is ByRef here and in FeldLesen, so a value written back by the helper reaches the
        ' COM caller through two ByRef hops.
        Return Me.FeldLesen(Feld, Where)
    End Function
    Private Function IService_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IService.FelderLesen
        Return Me.FelderLesen(Felder, Where)
    End Function
    Private Function IService_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IService.RecordSetLesen
        ' This has the same argument shape as IService_FelderLesen but forwards to RecordSetLesen,
        ' so the two forwarders must not be cross-wired.
        Return Me.RecordSetLesen(Felder, Where)
    End Function
    Private Property IService_AbsolutePosition() As Integer Implements IService.AbsolutePosition
        Get
            ' Each get or set reaches one helper call through the public AbsolutePosition.
            Return Me.AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            Me.AbsolutePosition = Value
        End Set
    End Property
    Private ReadOnly Property IService_BOF() As Boolean Implements IService.BOF
        Get
            Return Me.BOF
        End Get
    End Property
    Private ReadOnly Property IService_Count() As Integer Implements IService.Count
        Get
            Return Me.Count
        End Get
    End Property
    Private ReadOnly Property IService_EOF() As Boolean Implements IService.EOF
        Get
            Return Me.EOF
        End Get
    End Property
    Private ReadOnly Property IService_LockEdits() As Boolean Implements IService.LockEdits
        Get
            Return Me.LockEdits
        End Get
    End Property
    Private ReadOnly Property IService_NameEnvironment() As String Implements IService.NameEnvironment
        Get
            Return Me.NameEnvironment
        End Get
    End Property
    Private ReadOnly Property IService_NameConnection() As String Implements IService.NameConnection
        Get
            Return Me.NameConnection
        End Get
    End Property
    Private ReadOnly Property IService_NameRecordSet() As String Implements IService.NameRecordSet
        Get
            Return Me.NameRecordSet
        End Get
    End Property
    Private Property IService_PercentPosition() As Single Implements IService.PercentPosition
        Get
            ' The Single passes through in both directions, with the same precision limit as
            ' PercentPosition.
            Return Me.PercentPosition
        End Get
        Set(ByVal Value As Single)
            Me.PercentPosition = Value
        End Set
    End Property
    Private ReadOnly Property IService_Restartable() As Boolean Implements IService.Restartable
        Get
            Return Me.Restartable
        End Get
    End Property
    Private ReadOnly Property IService_RowCount() As Integer Implements IService.RowCount
        Get
            Return Me.RowCount
        End Get
    End Property
    Private ReadOnly Property IService_Updatable() As Integer Implements IService.Updatable
        Get
            Return Me.Updatable
        End Get
    End Property
    Private Function IService_NummerZiehen() As Integer Implements IService.NummerZiehen
        ' No state is kept between calls, so each COM call to NummerZiehen makes one new helper
        ' call.
        Return Me.NummerZiehen()
    End Function
    Private Sub IService_Edit() Implements IService.Edit
        Call Me.Edit()
    End Sub
    Private Sub IService_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IService.AddNew
        ' An omitted nNummer becomes Nothing here and is sent as Nothing, unlike an explicit 0.
        Call Me.AddNew(nNummer)
    End Sub
    Private Sub IService_Update() Implements IService.Update
        Call Me.Update()
    End Sub
    Private Sub IService_Delete() Implements IService.Delete
        Call Me.Delete()
    End Sub
    Private Sub IService_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IService.Move
        ' nZeilen is required and KennungLesen optional, as on the public Move, so the two
        ' signatures stay in step.
        Call Me.Move(nZeilen, KennungLesen)
    End Sub
    Private Sub IService_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IService.MoveFirst
        Call Me.MoveFirst(KennungLesen)
    End Sub
    Private Sub IService_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IService.MoveLast
        Call Me.MoveLast(KennungLesen)
    End Sub
    Private Sub IService_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IService.MoveNext
        Call Me.MoveNext(KennungLesen)
    End Sub
    Private Sub IService_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IService.MovePrevious
        Call Me.MovePrevious(KennungLesen)
    End Sub
    Private Sub IService_Requery(ByVal nZeilen As Integer) Implements IService.Requery
        ' The Integer is forwarded unchanged to Requery, which sends it through prc_vl.
        Call Me.Requery(nZeilen)
    End Sub
    Private Property IService_StringRef() As String Implements IService.StringRef
        Get
            ' Me.StringRef is the override above, which reads MyBase.StringRef. The forwarder
            ' therefore reaches the base value in two local steps, with no remote call.
            Return Me.StringRef
        End Get
        Set(ByVal Value As String)
            Me.StringRef = Value
        End Set
    End Property
    Private Property IService_NoDestroy() As Boolean Implements IService.NoDestroy
        Get
            ' As with IService_StringRef, this takes two local steps to MyBase.NoDestroy, with no
            ' helper call.
            Return Me.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            Me.NoDestroy = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Field order and types mirror ServiceLesen: nPriorität is a Byte like Priorität, and nTimeOut
    ''' an Int16 like TimeOut. For binary serialization, whatever object sits in vParameterVorgabe
    ''' must be serializable as well, or serializing the Record fails. It is hidden from COM.
    ''' </summary>
    <Serializable(), _
    ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' RecordLesen fills this from ServiceLesen slot 0 with Convert.ToInt32.
        ''' </summary>
        Public nNummer As Int32
        Public sKennung As String
        Public sTyp As String
        Public sBezeichnung As String
        Public sVerzeichnis As String
        Public sProgramm As String
        Public nPriorität As Byte
        Public sZeitBerechnung As String
        Public sZeitregel As String
        ''' <summary>
        ''' RecordLesen fills this with Convert.ToInt16 from slot 9, and RecordSchreiben sends it
        ''' boxed as a Short.
        ''' </summary>
        Public nTimeOut As Int16
        Public nServiceOk As Int32
        Public nServiceFehler As Int32
        Public nAuftragRestarten As Int32
        Public bParallelProcessing As Boolean
        Public bMultipleProcessing As Boolean
        Public lSystemInfo As Int32
        Public lDruckerVorgabe As Int32
        ''' <summary>
        ''' This is the only field RecordLesen stores without conversion. As an Object reference it
        ''' is shared, not duplicated, when a Record is copied.
        ''' </summary>
        Public vParameterVorgabe As Object
        ''' <summary>
        ''' Slot 18 of ServiceLesen and the last argument of ServiceSchreiben.
        ''' </summary>
        Public sExklusiv As String
    End Structure

End Class
