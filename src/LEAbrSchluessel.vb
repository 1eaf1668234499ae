Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices
Imports vbnet


''' <summary>
''' These are the COM identity of the proxy. Registered clients and CreateObject calls bind to this
''' Guid and ProgId, so changing either breaks them. With ClassInterfaceType.None, COM callers see
''' only ILEAbrSchluessel. A public member becomes reachable from COM only once it is declared there
''' and forwarded in the interface region below.
''' </summary>
<Guid("58443633-747A-5EBF-9FE4-BADA6D3CE215"), ProgId("PriteRia.LEAbrSchluessel"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(ILEAbrSchluessel)), ComVisible(True)> _
Public NotInheritable Class LEAbrSchluessel
    Inherits PCSObject
    Implements ILEAbrSchluessel

    ''' <summary>
    ''' This is a CORBA repository ID in the standard "IDL:scoped/name:major.minor" form. Repository
    ''' IDs are compared as exact strings, so changing the module, the name or the version
    ''' identifies a different type.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/LEAbrSchluessel:1.0"
    ''' <summary>
    ''' Only the ClassName override reads this constant. It is the bare type name, while sTypeId
    ''' wraps the same name in a module prefix and a version, so the two strings differ and each
    ''' must be edited on its own.
    ''' </summary>
    Private Const _sClassName As String = "LEAbrSchluessel"

    ''' <summary>
    ''' This overrides PCSObject.getId, so code that holds this object through a PCSObject reference
    ''' gets the repository ID from here. The result comes from a constant, so no remote call is
    ''' made and no COMException can arise.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' The class is NotInheritable, so only this class and PCSObject code can read this Protected
    ''' override. It is neither public nor declared on ILEAbrSchluessel, so COM callers never see
    ''' it.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Every remote member below follows the same pattern. It passes CheckRef, the remote operation
    ''' name and the parameter-name array, then the arguments in the same order as the names.
    ''' Optional Object arguments that the caller leaves out are forwarded as Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' Static keeps one name array per instance. It is built on the first call, and VB guards
        ' that first initialization across threads, so it is not reallocated on every remote call.
        ' Entry i names argument i of the helper call. Adding, removing or reordering a parameter
        ' means changing this list and the argument list together.
        Static casNames() As String = New String() {"isStruktur"}
        ' CheckRef is evaluated as an argument inside the Try, so a PCSVBException raised while
        ' evaluating it is translated exactly like one raised by the helper. The name array is set
        ' up before the Try and is outside its reach.
        Try
            ' Export hands back whatever the helper returns, with no conversion. Export() sends
            ' one argument named isStruktur with the value Nothing. Export(True) sends the boxed
            ' Boolean True under the same name.
            Export = ClntOrbHelper.fnv_vv( _
               CheckRef, "Export", casNames, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated here; any other exception thrown inside the Try
            ' reaches the caller unchanged. The server's error number becomes an HRESULT by adding
            ' -2146828288, which is 0x800A0000 read as a signed Integer. For example, server error
            ' 5 gives -2146828283, which is 0x800A0005, and VB6 or VBScript callers see that as
            ' Err.Number 5 again. The description text becomes the exception message.
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' The remote operation is "_Import", with a leading underscore, unlike "Export" above. The
    ''' name string is independent of the member name. vDummy is forwarded exactly as given.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' Names and values pair by position. Import(x) sends vVorgabe = x and vDummy = Nothing,
        ' because the optional default is Nothing when the caller leaves the second argument out.
        Static casNames() As String = New String() {"vVorgabe", "vDummy"}
        Try
            ' _Import uses the same helper as the RecordSet setter. That setter also sends two
            ' Object values after the name array, with a different operation name and different
            ' names in its array.
            Call ClntOrbHelper.prc_vvvv( _
               CheckRef, "_Import", casNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            ' The new COMException is built from the description and the number only. The
            ' PCSVBException is not attached as an inner exception, so its stack trace and any
            ' other data it carries end here.
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' This function and the next two take no arguments and return the helper's Object result as it
    ''' is. They share one helper with the SkontoTabelle, ObjektKennung, ObjektKriterien and Liste
    ''' getters, seven members in all.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        ' New String(-1) {} is an empty array, with upper bound -1 and zero elements. It is used
        ' wherever the remote operation takes no arguments.
        Static casNames() As String = New String(-1) {}
        Try
            ' The name array is empty, so the helper call carries no argument values. It receives
            ' only CheckRef, the operation name and the array itself.
            ObjektLeseFelder = ClntOrbHelper.fnv_( _
               CheckRef, "ObjektLeseFelder", casNames)
        Catch ex As PCSVBException
            ' Only server numbers from 0 to 65535 stay in the low word under 0x800A. For example,
            ' 65536 gives -2146762752, which is 0x800B0000, and -1 gives -2146828289, which is
            ' 0x8009FFFF.
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' ObjektSchreibFelderAnzahl further down returns an Integer count through a different helper.
    ''' This function returns the Object result of its own call, and nothing on this side checks
    ''' that the two agree.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Static casNames() As String = New String(-1) {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_( _
               CheckRef, "ObjektSchreibFelder", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' The result is returned as Object. A caller that expects an array has to test the type
    ''' itself, because no conversion or shape check happens here.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Static casNames() As String = New String(-1) {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_( _
               CheckRef, "ObjektIdentifikationsFelder", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' Every parameter is ByRef so that values coming back from the remote call reach the caller's
    ''' variables. RecordLesen and the interface forwarder both depend on this. The read carries ten
    ''' fields: it starts with the number and has no validity date. The write below is the reverse,
    ''' with no number and dGültigAb at the end, so the two parameter lists are not interchangeable.
    ''' </summary>
    Public Sub LeistungserbringerAbrechnungsschlüsselLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef sUmsatzsteuernummer As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit As Object = Nothing, Optional ByRef vSkontoTabelle As Object = Nothing)
        ' Ten names pair with ten values. RecordLesen indexes aFelder from 0 to 9 in this same
        ' order, so an insertion here shifts every later Record field unless RecordLesen changes
        ' with it.
        Static casNames() As String = New String() {"nNummer", "sLeistungserbringerIK", "sKrankenkassenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "lGesetzesVorlage", "sUmsatzsteuernummer", "bUmsatzsteuerBefreit", "vSkontoTabelle"}
        Try
            ' The operation name is spelled with "ue" while the member name uses "ü". Only the
            ' string goes over the wire, so renaming the method does not change the remote call,
            ' and editing the string does not rename the method.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrv( _
               CheckRef, "LeistungserbringerAbrechnungsschluesselLesen", casNames, nNummer, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, lGesetzesVorlage, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle)
        Catch ex As PCSVBException
            ' A failed read is reported only through this exception. The Sub has no return value
            ' or status flag that a caller could test instead.
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' All ten parameters are optional and ByVal, and omitted ones are sent as Nothing. nNummer is
    ''' not among them, so this call cannot change the number.
    ''' </summary>
    Public Sub LeistungserbringerAbrechnungsschlüsselSchreiben(Optional ByVal sLeistungserbringerIK As Object = Nothing, Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal sUmsatzsteuernummer As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit As Object = Nothing, Optional ByVal vSkontoTabelle As Object = Nothing, Optional ByVal dGültigAb As Object = Nothing)
        ' This order matches the arguments below and RecordSchreiben's call, with dGültigAb tenth.
        ' For example, a call with (, , "X") sends sAbrechnungsCode as "X" and Nothing for the
        ' other nine.
        Static casNames() As String = New String() {"sLeistungserbringerIK", "sKrankenkassenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "lGesetzesVorlage", "sUmsatzsteuernummer", "bUmsatzsteuerBefreit", "vSkontoTabelle", "dGültigAb"}
        Try
            ' This helper is called only here. It receives ten ByVal values after the name array,
            ' so none of them can change in the caller's variables.
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvv( _
               CheckRef, "LeistungserbringerAbrechnungsschluesselSchreiben", casNames, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, lGesetzesVorlage, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle, dGültigAb)
        Catch ex As PCSVBException
            ' As a worked case, a server error number of 91 becomes -2146828197, which is
            ' 0x800A005B, and an error number of 1000 becomes -2146827288, which is 0x800A03E8.
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' This property is read-only. The optional nNummer of AddNew is the only typed parameter in
    ''' this class that sends a number.
    ''' </summary>
    ReadOnly Property Nummer() As Integer
        Get
            ' Assigning to the property name inside Get sets the value that Get returns. Nummer
            ' has no setter, so COM clients can only read it, through the ILEAbrSchluessel
            ' forwarder.
            Static casNames() As String = New String(-1) {}
            Try
                ' Under Option Strict On this assignment compiles only if the helper's return type
                ' widens to Integer. The same helper also serves GesetzesVorlage,
                ' ObjektLeseFelderAnzahl, ObjektSchreibFelderAnzahl, AbsolutePosition, Count,
                ' RowCount, Updatable and NummerZiehen, nine members in all.
                Nummer = ClntOrbHelper.fnl_( _
                   CheckRef, "get_Nummer", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Each typed property costs one remote round trip per get and one per set. Reading many fields
    ''' through LeistungserbringerAbrechnungsschlüsselLesen or RecordLesen takes a single call
    ''' instead of one per field.
    ''' </summary>
    Property LeistungserbringerIK() As String
        Get
            ' The getter and the setter keep separate Static arrays. The getter's array is empty,
            ' and the setter's holds the single name value. Each array is created the first time
            ' its own accessor runs.
            Static casNames() As String = New String(-1) {}
            Try
                ' The get_ or put_ prefix is part of the string, so the server receives two
                ' different operation names for one property. The .NET property name itself is
                ' never sent.
                LeistungserbringerIK = ClntOrbHelper.fns_( _
                   CheckRef, "get_LeistungserbringerIK", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            ' The name sent is the literal value, matching the setter parameter. Every setter in
            ' this class that has no index sends its new value under that same name.
            Static casNames() As String = New String() {"value"}
            Try
                ' This helper serves all six String setters and OpenObject, seven calls in all. A
                ' Nothing string from the caller is passed on as Nothing, and this side does not
                ' turn it into an empty string.
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_LeistungserbringerIK", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' KrankenkassenIK follows the LeistungserbringerIK pattern with its own operation names.
    ''' Setting the value and then reading it costs two round trips, and the read returns what the
    ''' server reports, not a value cached here.
    ''' </summary>
    Property KrankenkassenIK() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                KrankenkassenIK = ClntOrbHelper.fns_( _
                   CheckRef, "get_KrankenkassenIK", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_KrankenkassenIK", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' AbrechnungsCode also appears as sAbrechnungsCode in the Lesen and Schreiben parameter lists.
    ''' The same value can therefore be reached one field at a time here or together with the other
    ''' fields there.
    ''' </summary>
    Property AbrechnungsCode() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                AbrechnungsCode = ClntOrbHelper.fns_( _
                   CheckRef, "get_AbrechnungsCode", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_AbrechnungsCode", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The property uses a lower-case k, while the parameters and the Record field use
    ''' sTarifKennzeichen with a capital K. VB identifiers ignore case, but get_Tarifkennzeichen and
    ''' put_Tarifkennzeichen are sent exactly as written.
    ''' </summary>
    Property Tarifkennzeichen() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Tarifkennzeichen = ClntOrbHelper.fns_( _
                   CheckRef, "get_Tarifkennzeichen", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_Tarifkennzeichen", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Rechnungsart has the same kind of spelling split. It uses a lower-case a here and in its
    ''' operation names, and an upper-case A in the sRechnungsArt parameter and Record field.
    ''' </summary>
    Property Rechnungsart() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Rechnungsart = ClntOrbHelper.fns_( _
                   CheckRef, "get_Rechnungsart", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_Rechnungsart", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' GesetzesVorlage is an Integer here, while the Lesen and Schreiben lists carry it as the
    ''' Object lGesetzesVorlage. Through this property only values in the Integer range can be sent,
    ''' because the setter accepts nothing else.
    ''' </summary>
    Property GesetzesVorlage() As Integer
        Get
            Static casNames() As String = New String(-1) {}
            Try
                GesetzesVorlage = ClntOrbHelper.fnl_( _
                   CheckRef, "get_GesetzesVorlage", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static casNames() As String = New String() {"value"}
            Try
                ' The setter sends the Integer unchanged. For example, setting 3 sends
                ' put_GesetzesVorlage with value 3. The same helper carries put_AbsolutePosition
                ' and Requery, three calls in all.
                Call ClntOrbHelper.prc_vl( _
                   CheckRef, "put_GesetzesVorlage", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Umsatzsteuernummer is a String wherever it is typed in this class. The text is sent as
    ''' given, and no format check is made on this side.
    ''' </summary>
    Property Umsatzsteuernummer() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Umsatzsteuernummer = ClntOrbHelper.fns_( _
                   CheckRef, "get_Umsatzsteuernummer", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As String)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vs( _
                   CheckRef, "put_Umsatzsteuernummer", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    Property UmsatzsteuerBefreit() As Boolean
        Get
            Static casNames() As String = New String(-1) {}
            Try
                ' The Boolean getters UmsatzsteuerBefreit, BOF, EOF, LockEdits and Restartable
                ' share this helper, five members in all.
                UmsatzsteuerBefreit = ClntOrbHelper.fnb_( _
                   CheckRef, "get_UmsatzsteuerBefreit", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Boolean)
            ' This property sends the Boolean as given. In the Record and in the Schreiben list
            ' the same flag is an Object and can be left Nothing, which this property cannot
            ' express.
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vb( _
                   CheckRef, "put_UmsatzsteuerBefreit", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The discount table is passed through as Object in both directions, with no conversion or
    ''' shape check on this side.
    ''' </summary>
    Property SkontoTabelle() As Object
        Get
            Static casNames() As String = New String(-1) {}
            Try
                SkontoTabelle = ClntOrbHelper.fnv_( _
                   CheckRef, "get_SkontoTabelle", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Object)
            ' Setting SkontoTabelle to Nothing sends Nothing to put_SkontoTabelle. The same helper
            ' carries AddNew, MoveFirst, MoveLast, MoveNext and MovePrevious, six calls in all.
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vv( _
                   CheckRef, "put_SkontoTabelle", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The remote operations are get_GueltigAb and put_GueltigAb, spelled with "ue". This property
    ''' is the only member here that reads the validity date, since the Lesen call does not return
    ''' it.
    ''' </summary>
    Property GültigAb() As Date
        Get
            ' Date is a value type, so this getter never yields Nothing. Under Option Strict On
            ' the helper's result has to widen to Date for the assignment to compile.
            Static casNames() As String = New String(-1) {}
            Try
                GültigAb = ClntOrbHelper.fnd_( _
                   CheckRef, "get_GueltigAb", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Date)
            Static casNames() As String = New String() {"value"}
            Try
                ' The Date is sent as given, time part included, and this side neither strips nor
                ' rounds it. Through the Schreiben call the same date travels as the Object
                ' dGültigAb.
                Call ClntOrbHelper.prc_vd( _
                   CheckRef, "put_GueltigAb", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' This is the default property, so VB callers can write obj("Name") and obj("Name") = x. No
    ''' field name is checked on this side; the string is passed through as given.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object
        Get
            ' The getter's array holds only sFeldName. A read such as obj("X") therefore sends one
            ' named argument, "X" under sFeldName, and the setter's array adds value after it.
            Static casNames() As String = New String() {"sFeldName"}
            Try
                ' The result comes back as Object with no conversion, whatever field is named.
                Feld = ClntOrbHelper.fnv_vs( _
                   CheckRef, "get_Feld", casNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The field name goes first and the value second, matching the name array.
            Static casNames() As String = New String() {"sFeldName", "value"}
            Try
                ' obj("X") = 5 sends put_Feld with sFeldName "X" and then value 5. The name is not
                ' compared with ObjektSchreibFelder or any other list on this side.
                Call ClntOrbHelper.prc_vsvv( _
                   CheckRef, "put_Feld", casNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and take no arguments.
    ''' ObjektEintrag is the only one typed, as String, and the other two return Object unchanged.
    ''' </summary>
    ReadOnly Property ObjektKennung() As Object
        Get
            Static casNames() As String = New String(-1) {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_( _
                   CheckRef, "get_ObjektKennung", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property ObjektEintrag() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_( _
                   CheckRef, "get_ObjektEintrag", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property ObjektKriterien() As Object
        Get
            Static casNames() As String = New String(-1) {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_( _
                   CheckRef, "get_ObjektKriterien", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static casNames() As String = New String() {"sFelder"}
        Try
            ' RecordSetAusgabe() sends sFelder as Nothing. Export, Objekt and the RecordSet getter
            ' use this same helper with one Object argument, four calls in all.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv( _
               CheckRef, "RecordSetAusgabe", casNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' sSessionId is required and is the only argument this call carries. The class keeps no field
    ''' for the session ID, so it is sent once and not stored here.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static casNames() As String = New String() {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs( _
               CheckRef, "OpenObject", casNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' CloseObject, CloseRecordSet, Edit, Update and Delete send no arguments and share one helper,
    ''' five calls in all. Nothing on this side records whether OpenObject or OpenRecordSet ran
    ''' first.
    ''' </summary>
    Public Sub CloseObject()
        Static casNames() As String = New String(-1) {}
        Try
            Call ClntOrbHelper.prc_( _
               CheckRef, "CloseObject", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' All three arguments are optional Objects. OpenRecordSet(, "Name") sends sWhere Nothing,
    ''' sSortedBy "Name" and bNoReadFirst Nothing. Text in sWhere and sSortedBy is passed on
    ''' unchanged, with no quoting or escaping here.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Static casNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv( _
               CheckRef, "OpenRecordSet", casNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    Public Sub CloseRecordSet()
        Static casNames() As String = New String(-1) {}
        Try
            Call ClntOrbHelper.prc_( _
               CheckRef, "CloseRecordSet", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' This count and ObjektSchreibFelderAnzahl return Integer through the typed helper, unlike the
    ''' Object results of ObjektLeseFelder and ObjektSchreibFelder. Nothing here checks a count
    ''' against the length of the list that is returned.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Static casNames() As String = New String(-1) {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_( _
               CheckRef, "ObjektLeseFelderAnzahl", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Static casNames() As String = New String(-1) {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_( _
               CheckRef, "ObjektSchreibFelderAnzahl", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' In this parameterized property, both accessors send sFelder first and the setter adds value
    ''' after it. Set is declared before Get; VB allows either order and it has no effect.
    ''' </summary>
    Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal value As Object)
            Static casNames() As String = New String() {"sFelder", "value"}
            Try
                ' RecordSet("A") = v sends put_RecordSet with sFelder "A" first and v second. The
                ' index is Object, so a string or an array passes through without conversion.
                Call ClntOrbHelper.prc_vvvv( _
                   CheckRef, "put_RecordSet", casNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
        Get
            Static casNames() As String = New String() {"sFelder"}
            Try
                ' The getter sends the index alone, under the single name sFelder, and returns the
                ' helper's Object result unchanged.
                RecordSet = ClntOrbHelper.fnv_vv( _
                   CheckRef, "get_RecordSet", casNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Objekt() and Objekt(Nothing) send the same thing, because an omitted optional argument takes
    ''' the default Nothing.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static casNames() As String = New String() {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv( _
               CheckRef, "Objekt", casNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' Liste is read-only and takes no index. Each access is a separate get_Liste round trip, and
    ''' the returned Object is not kept here.
    ''' </summary>
    ReadOnly Property Liste() As Object
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Liste = ClntOrbHelper.fnv_( _
                   CheckRef, "get_Liste", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef, the only such parameter outside the Lesen method. The interface forwarder
    ''' passes it on ByRef too, so a change to either signature must be mirrored in the other.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        ' The array pairs Feld with Where, in that order. After the call the caller's Feld
        ' variable holds whatever the helper left in it. Where is ByVal and cannot change.
        Static casNames() As String = New String() {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs( _
               CheckRef, "FeldLesen", casNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' FelderLesen and RecordSetLesen take the same arguments and use the same helper. They differ
    ''' only in the operation name sent.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        ' FelderLesen(Felder, "Nummer = 1") sends Felder first and the condition text second. The
        ' text is passed on as written, with no parsing on this side.
        Static casNames() As String = New String() {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs( _
               CheckRef, "FelderLesen", casNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static casNames() As String = New String() {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs( _
               CheckRef, "RecordSetLesen", casNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' AbsolutePosition accepts any Integer. A value such as -5 is sent as given, because no range
    ''' check happens on this side.
    ''' </summary>
    Property AbsolutePosition() As Integer
        Get
            Static casNames() As String = New String(-1) {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_( _
                   CheckRef, "get_AbsolutePosition", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vl( _
                   CheckRef, "put_AbsolutePosition", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' BOF and EOF are separate remote reads. A loop that tests Not EOF before each MoveNext
    ''' therefore pays one extra round trip per row.
    ''' </summary>
    ReadOnly Property BOF() As Boolean
        Get
            Static casNames() As String = New String(-1) {}
            Try
                BOF = ClntOrbHelper.fnb_( _
                   CheckRef, "get_BOF", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Count and RowCount are two separate operations, get_Count and get_RowCount, and each returns
    ''' an Integer. Nothing here relates one value to the other.
    ''' </summary>
    ReadOnly Property Count() As Integer
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Count = ClntOrbHelper.fnl_( _
                   CheckRef, "get_Count", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property EOF() As Boolean
        Get
            Static casNames() As String = New String(-1) {}
            Try
                EOF = ClntOrbHelper.fnb_( _
                   CheckRef, "get_EOF", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property LockEdits() As Boolean
        Get
            Static casNames() As String = New String(-1) {}
            Try
                LockEdits = ClntOrbHelper.fnb_( _
                   CheckRef, "get_LockEdits", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are read-only Strings. They share the
    ''' String getter helper with the field properties and ObjektEintrag.
    ''' </summary>
    ReadOnly Property NameEnvironment() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                NameEnvironment = ClntOrbHelper.fns_( _
                   CheckRef, "get_NameEnvironment", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property NameConnection() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                NameConnection = ClntOrbHelper.fns_( _
                   CheckRef, "get_NameConnection", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property NameRecordSet() As String
        Get
            Static casNames() As String = New String(-1) {}
            Try
                NameRecordSet = ClntOrbHelper.fns_( _
                   CheckRef, "get_NameRecordSet", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' PercentPosition is a Single in both directions. Setting 50 sends 50.0 as it is, with no
    ''' clamp to a range on this side.
    ''' </summary>
    Property PercentPosition() As Single
        Get
            Static casNames() As String = New String(-1) {}
            Try
                PercentPosition = ClntOrbHelper.fnf_( _
                   CheckRef, "get_PercentPosition", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
        Set(ByVal value As Single)
            Static casNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vf( _
                   CheckRef, "put_PercentPosition", casNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Set
    End Property
    ReadOnly Property Restartable() As Boolean
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Restartable = ClntOrbHelper.fnb_( _
                   CheckRef, "get_Restartable", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ReadOnly Property RowCount() As Integer
        Get
            Static casNames() As String = New String(-1) {}
            Try
                RowCount = ClntOrbHelper.fnl_( _
                   CheckRef, "get_RowCount", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Updatable is an Integer, unlike the Boolean flags LockEdits and Restartable, so callers must
    ''' treat it as a number.
    ''' </summary>
    ReadOnly Property Updatable() As Integer
        Get
            Static casNames() As String = New String(-1) {}
            Try
                Updatable = ClntOrbHelper.fnl_( _
                   CheckRef, "get_Updatable", casNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, _
                    ex.number - 2146828288)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Each call is its own round trip. Nothing here stores the returned Integer or hands it to
    ''' AddNew, so the caller has to keep it.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static casNames() As String = New String(-1) {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_( _
               CheckRef, "NummerZiehen", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Function
    ''' <summary>
    ''' Edit, AddNew, Update and Delete are each a single remote call. This class keeps no state of
    ''' its own between them, so nothing on this side tracks whether an edit is pending.
    ''' </summary>
    Public Sub Edit()
        Static casNames() As String = New String(-1) {}
        Try
            Call ClntOrbHelper.prc_( _
               CheckRef, "Edit", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' AddNew() sends nNummer as Nothing. AddNew(42) sends the boxed Integer 42 under the name
    ''' nNummer.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static casNames() As String = New String() {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv( _
               CheckRef, "AddNew", casNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    Public Sub Update()
        Static casNames() As String = New String(-1) {}
        Try
            Call ClntOrbHelper.prc_( _
               CheckRef, "Update", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' Delete is sent at once, with no confirmation step and no check on this side for a current
    ''' record.
    ''' </summary>
    Public Sub Delete()
        Static casNames() As String = New String(-1) {}
        Try
            Call ClntOrbHelper.prc_( _
               CheckRef, "Delete", casNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is a required Integer. KennungLesen is optional and is sent as Nothing when left
    ''' out, the same as in MoveFirst, MoveLast, MoveNext and MovePrevious.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static casNames() As String = New String() {"nZeilen", "KennungLesen"}
        Try
            ' Move(-3) sends nZeilen -3 and KennungLesen Nothing. Negative counts pass through,
            ' because nothing here checks the sign.
            Call ClntOrbHelper.prc_vlvv( _
               CheckRef, "Move", casNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious each send only KennungLesen, so each one's
    ''' name array has one entry, where Move's has two.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static casNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv( _
               CheckRef, "MoveFirst", casNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static casNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv( _
               CheckRef, "MoveLast", casNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static casNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv( _
               CheckRef, "MoveNext", casNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static casNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv( _
               CheckRef, "MovePrevious", casNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub
    ''' <summary>
    ''' Requery has a required Integer nZeilen and no optional second argument, unlike Move. It
    ''' sends the count through the same helper as the Integer setters.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static casNames() As String = New String() {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl( _
               CheckRef, "Requery", casNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, _
                ex.number - 2146828288)
        End Try
    End Sub

    ''' <summary>
    ''' StringRef and NoDestroy only delegate to PCSObject. They make no remote call and do no error
    ''' translation.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            ' The getter returns PCSObject's value directly. Unlike the remote members it has no
            ' Try, so any exception from the base property reaches the caller unchanged.
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property
    ''' <summary>
    ''' NoDestroy is stored in PCSObject. No code in this class reads it.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' This is a plain .NET container for one record and is hidden from COM. The fields are Object
    ''' so they hold whatever the remote read hands back, including Nothing.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' nNummer is filled by RecordLesen but never sent by RecordSchreiben. dGültigAb is the
        ''' reverse: it is sent but never filled.
        ''' </summary>
        Public nNummer As Object
        ''' <summary>
        ''' Each field name matches a Lesen or Schreiben parameter of the same name, but RecordLesen
        ''' and RecordSchreiben copy between them by position, not by name.
        ''' </summary>
        Public sLeistungserbringerIK As Object
        Public sKrankenkassenIK As Object
        Public sAbrechnungsCode As Object
        Public sTarifKennzeichen As Object
        Public sRechnungsArt As Object
        Public lGesetzesVorlage As Object
        Public sUmsatzsteuernummer As Object
        Public bUmsatzsteuerBefreit As Object
        Public vSkontoTabelle As Object
        Public dGültigAb As Object
    End Structure
    ''' <summary>
    ''' One remote call fills every field except dGültigAb. That field stays Nothing because the
    ''' read does not return a validity date; use GültigAb for it. A server error surfaces as the
    ''' COMException raised by the Lesen call, and no partial Record is returned.
    ''' </summary>
    <ComVisible(False)> Public Function RecordLesen() As Record
        ' There are ten slots, 0 to 9, one per ByRef parameter in call order. The index-to-field
        ' mapping in the next line must follow the parameter order of
        ' LeistungserbringerAbrechnungsschlüsselLesen.
        Dim aFelder(9) As Object
        ' Array elements passed to ByRef parameters are passed by reference, not copied, so values
        ' written during the call land in aFelder. For example, if the first argument comes back
        ' as 12, aFelder(0) holds 12 and nNummer becomes 12.
        LeistungserbringerAbrechnungsschlüsselLesen(aFelder(0), aFelder(1), aFelder(2), aFelder(3), aFelder(4), aFelder(5), aFelder(6), aFelder(7), aFelder(8), aFelder(9))
        ' The initializer leaves out dGültigAb, so that field keeps the structure default,
        ' Nothing. Record is a value type, so the caller receives its own copy.
        RecordLesen = New Record With {.nNummer = aFelder(0), .sLeistungserbringerIK = aFelder(1), .sKrankenkassenIK = aFelder(2), .sAbrechnungsCode = aFelder(3), .sTarifKennzeichen = aFelder(4), .sRechnungsArt = aFelder(5), .lGesetzesVorlage = aFelder(6), .sUmsatzsteuernummer = aFelder(7), .bUmsatzsteuerBefreit = aFelder(8), .vSkontoTabelle = aFelder(9)}
    End Function
    ''' <summary>
    ''' This sends every field except nNummer in one remote call. Fields left Nothing in the Record
    ''' are passed on as Nothing, the same as omitted optional arguments.
    ''' </summary>
    <ComVisible(False)> Public Sub RecordSchreiben(r As Record)
        Dim sLeistungserbringerIK As Object = r.sLeistungserbringerIK
        ' r is a ByVal copy of the caller's Record and every argument is ByVal, so the caller's
        ' Record never changes. r.dGültigAb goes in the tenth position, matching dGültigAb in the
        ' Schreiben list.
        LeistungserbringerAbrechnungsschlüsselSchreiben(sLeistungserbringerIK, r.sKrankenkassenIK, r.sAbrechnungsCode, r.sTarifKennzeichen, r.sRechnungsArt, r.lGesetzesVorlage, r.sUmsatzsteuernummer, r.bUmsatzsteuerBefreit, r.vSkontoTabelle, r.dGültigAb)
    End Sub

#Region " Interface Funktionen/ Subs "

    ''' <summary>
    ''' These are the explicit COM entry points. Each one only forwards to the public member, so the
    ''' error translation lives in one place and the forwarders add no handling of their own.
    ''' </summary>
    Private Function ILEAbrSchluessel_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ILEAbrSchluessel.Export
        ' Export(isStruktur) resolves to this instance's public Export. An isStruktur that the COM
        ' caller left out arrives there as Nothing and is sent that way.
        ILEAbrSchluessel_Export = Export(isStruktur)
    End Function

    Private Sub ILEAbrSchluessel_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ILEAbrSchluessel.Import
        ' Both levels default vDummy to Nothing, so a COM call that leaves it out sends Nothing.
        Call Import(vVorgabe, vDummy)
    End Sub
    Private Function ILEAbrSchluessel_ObjektLeseFelder() As Object Implements ILEAbrSchluessel.ObjektLeseFelder
        ' The forwarders are Private, so .NET code reaches them only after a cast to
        ' ILEAbrSchluessel. The public members are the direct path.
        ILEAbrSchluessel_ObjektLeseFelder = ObjektLeseFelder()
    End Function
    Private Function ILEAbrSchluessel_ObjektSchreibFelder() As Object Implements ILEAbrSchluessel.ObjektSchreibFelder
        ILEAbrSchluessel_ObjektSchreibFelder = ObjektSchreibFelder()
    End Function
    Private Function ILEAbrSchluessel_ObjektIdentifikationsFelder() As Object Implements ILEAbrSchluessel.ObjektIdentifikationsFelder
        ILEAbrSchluessel_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
    End Function
    ''' <summary>
    ''' Parameters stay ByRef here as well. If they were ByVal, the values written by the inner call
    ''' would land in local copies and never reach the COM caller.
    ''' </summary>
    Private Sub ILEAbrSchluessel_LeistungserbringerAbrechnungsschlüsselLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing, Optional ByRef sUmsatzsteuernummer As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit As Object = Nothing, Optional ByRef vSkontoTabelle As Object = Nothing) Implements ILEAbrSchluessel.LeistungserbringerAbrechnungsschlüsselLesen
        ' The arguments are passed on one to one in the same order. Swapping two here would swap
        ' two fields for COM callers without any error.
        Call LeistungserbringerAbrechnungsschlüsselLesen(nNummer, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, lGesetzesVorlage, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle)
    End Sub
    Private Sub ILEAbrSchluessel_LeistungserbringerAbrechnungsschlüsselSchreiben(Optional ByVal sLeistungserbringerIK As Object = Nothing, Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing, Optional ByVal sUmsatzsteuernummer As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit As Object = Nothing, Optional ByVal vSkontoTabelle As Object = Nothing, Optional ByVal dGültigAb As Object = Nothing) Implements ILEAbrSchluessel.LeistungserbringerAbrechnungsschlüsselSchreiben
        ' The ten ByVal values go on in order with dGültigAb last. A COM caller that leaves out
        ' trailing arguments sends Nothing for them.
        Call LeistungserbringerAbrechnungsschlüsselSchreiben(sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, lGesetzesVorlage, sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle, dGültigAb)
    End Sub
    Private ReadOnly Property ILEAbrSchluessel_Nummer() As Integer Implements ILEAbrSchluessel.Nummer
        Get
            ' Each COM read of Nummer runs the public getter and so makes a fresh get_Nummer call.
            ' The forwarder caches nothing.
            ILEAbrSchluessel_Nummer = Nummer
        End Get
    End Property
    Private Property ILEAbrSchluessel_LeistungserbringerIK() As String Implements ILEAbrSchluessel.LeistungserbringerIK
        Get
            ILEAbrSchluessel_LeistungserbringerIK = LeistungserbringerIK
        End Get
        Set(value As String)
            ' The assignment runs the public setter, which makes the put_LeistungserbringerIK call
            ' and applies its error translation.
            LeistungserbringerIK = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_KrankenkassenIK() As String Implements ILEAbrSchluessel.KrankenkassenIK
        Get
            ILEAbrSchluessel_KrankenkassenIK = KrankenkassenIK
        End Get
        Set(value As String)
            KrankenkassenIK = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_AbrechnungsCode() As String Implements ILEAbrSchluessel.AbrechnungsCode
        Get
            ILEAbrSchluessel_AbrechnungsCode = AbrechnungsCode
        End Get
        Set(value As String)
            AbrechnungsCode = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_Tarifkennzeichen() As String Implements ILEAbrSchluessel.Tarifkennzeichen
        Get
            ILEAbrSchluessel_Tarifkennzeichen = Tarifkennzeichen
        End Get
        Set(value As String)
            Tarifkennzeichen = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_Rechnungsart() As String Implements ILEAbrSchluessel.Rechnungsart
        Get
            ILEAbrSchluessel_Rechnungsart = Rechnungsart
        End Get
        Set(value As String)
            Rechnungsart = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_GesetzesVorlage() As Integer Implements ILEAbrSchluessel.GesetzesVorlage
        Get
            ' The value stays an Integer through the interface, so COM callers exchange a 32-bit
            ' integer and the forwarder does no conversion.
            ILEAbrSchluessel_GesetzesVorlage = GesetzesVorlage
        End Get
        Set(value As Integer)
            GesetzesVorlage = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_Umsatzsteuernummer() As String Implements ILEAbrSchluessel.Umsatzsteuernummer
        Get
            ILEAbrSchluessel_Umsatzsteuernummer = Umsatzsteuernummer
        End Get
        Set(value As String)
            Umsatzsteuernummer = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_UmsatzsteuerBefreit() As Boolean Implements ILEAbrSchluessel.UmsatzsteuerBefreit
        Get
            ILEAbrSchluessel_UmsatzsteuerBefreit = UmsatzsteuerBefreit
        End Get
        Set(value As Boolean)
            UmsatzsteuerBefreit = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_SkontoTabelle() As Object Implements ILEAbrSchluessel.SkontoTabelle
        Get
            ILEAbrSchluessel_SkontoTabelle = SkontoTabelle
        End Get
        Set(value As Object)
            SkontoTabelle = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_GültigAb() As Date Implements ILEAbrSchluessel.GültigAb
        Get
            ' System.DateTime is marshalled to COM as DATE at the interface. The forwarder itself
            ' only reads or sets the public property.
            ILEAbrSchluessel_GültigAb = GültigAb
        End Get
        Set(value As Date)
            GültigAb = value
        End Set
    End Property
    Private Property ILEAbrSchluessel_Feld(ByVal sFeldName As String) As Object Implements ILEAbrSchluessel.Feld
        Get
            ' Feld(sFeldName) here calls the public default property, so the index reaches
            ' get_Feld unchanged.
            ILEAbrSchluessel_Feld = Feld(sFeldName)
        End Get
        Set(value As Object)
            ' The index from this property and the new value both go to the public setter, which
            ' sends them to put_Feld in that order.
            Feld(sFeldName) = value
        End Set
    End Property
    Private ReadOnly Property ILEAbrSchluessel_ObjektKennung() As Object Implements ILEAbrSchluessel.ObjektKennung
        Get
            ILEAbrSchluessel_ObjektKennung = ObjektKennung
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_ObjektEintrag() As String Implements ILEAbrSchluessel.ObjektEintrag
        Get
            ILEAbrSchluessel_ObjektEintrag = ObjektEintrag
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_ObjektKriterien() As Object Implements ILEAbrSchluessel.ObjektKriterien
        Get
            ILEAbrSchluessel_ObjektKriterien = ObjektKriterien
        End Get
    End Property
    Private Function ILEAbrSchluessel_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ILEAbrSchluessel.RecordSetAusgabe
        ILEAbrSchluessel_RecordSetAusgabe = RecordSetAusgabe(sFelder)
    End Function
    Private Sub ILEAbrSchluessel_OpenObject(ByVal sSessionId As String) Implements ILEAbrSchluessel.OpenObject
        Call OpenObject(sSessionId)
    End Sub
    Private Sub ILEAbrSchluessel_CloseObject() Implements ILEAbrSchluessel.CloseObject
        Call CloseObject()
    End Sub
    Private Sub ILEAbrSchluessel_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements ILEAbrSchluessel.OpenRecordSet
        Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub
    Private Sub ILEAbrSchluessel_CloseRecordSet() Implements ILEAbrSchluessel.CloseRecordSet
        Call CloseRecordSet()
    End Sub
    Private Function ILEAbrSchluessel_ObjektLeseFelderAnzahl() As Integer Implements ILEAbrSchluessel.ObjektLeseFelderAnzahl
        ILEAbrSchluessel_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()
    End Function
    Private Function ILEAbrSchluessel_ObjektSchreibFelderAnzahl() As Integer Implements ILEAbrSchluessel.ObjektSchreibFelderAnzahl
        ILEAbrSchluessel_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()
    End Function
    Private Property ILEAbrSchluessel_RecordSet(ByVal sFelder As Object) As Object Implements ILEAbrSchluessel.RecordSet
        Set(value As Object)
            ' sFelder from the interface becomes the index of the public RecordSet property, which
            ' sends it ahead of value.
            RecordSet(sFelder) = value
        End Set
        Get
            ILEAbrSchluessel_RecordSet = RecordSet(sFelder)
        End Get
    End Property
    Private Function ILEAbrSchluessel_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ILEAbrSchluessel.Objekt
        ILEAbrSchluessel_Objekt = Objekt(sFelder)
    End Function
    Private ReadOnly Property ILEAbrSchluessel_Liste() As Object Implements ILEAbrSchluessel.Liste
        Get
            ILEAbrSchluessel_Liste = Liste
        End Get
    End Property
    Private Function ILEAbrSchluessel_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ILEAbrSchluessel.FeldLesen
        ' Only Feld can come back changed, because Where is ByVal at both levels.
        ILEAbrSchluessel_FeldLesen = FeldLesen(Feld, Where)
    End Function
    Private Function ILEAbrSchluessel_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ILEAbrSchluessel.FelderLesen
        ILEAbrSchluessel_FelderLesen = FelderLesen(Felder, Where)
    End Function
    Private Function ILEAbrSchluessel_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ILEAbrSchluessel.RecordSetLesen
        ILEAbrSchluessel_RecordSetLesen = RecordSetLesen(Felder, Where)
    End Function
    Private Property ILEAbrSchluessel_AbsolutePosition() As Integer Implements ILEAbrSchluessel.AbsolutePosition
        Get
            ILEAbrSchluessel_AbsolutePosition = AbsolutePosition
        End Get
        Set(value As Integer)
            AbsolutePosition = value
        End Set
    End Property
    Private ReadOnly Property ILEAbrSchluessel_BOF() As Boolean Implements ILEAbrSchluessel.BOF
        Get
            ILEAbrSchluessel_BOF = BOF
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_Count() As Integer Implements ILEAbrSchluessel.Count
        Get
            ILEAbrSchluessel_Count = Count
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_EOF() As Boolean Implements ILEAbrSchluessel.EOF
        Get
            ILEAbrSchluessel_EOF = EOF
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_LockEdits() As Boolean Implements ILEAbrSchluessel.LockEdits
        Get
            ILEAbrSchluessel_LockEdits = LockEdits
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_NameEnvironment() As String Implements ILEAbrSchluessel.NameEnvironment
        Get
            ILEAbrSchluessel_NameEnvironment = NameEnvironment
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_NameConnection() As String Implements ILEAbrSchluessel.NameConnection
        Get
            ILEAbrSchluessel_NameConnection = NameConnection
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_NameRecordSet() As String Implements ILEAbrSchluessel.NameRecordSet
        Get
            ILEAbrSchluessel_NameRecordSet = NameRecordSet
        End Get
    End Property
    Private Property ILEAbrSchluessel_PercentPosition() As Single Implements ILEAbrSchluessel.PercentPosition
        Get
            ILEAbrSchluessel_PercentPosition = PercentPosition
        End Get
        Set(value As Single)
            ' The Single passes through unchanged. Any range rule for PercentPosition is not
            ' applied on this side.
            PercentPosition = value
        End Set
    End Property
    Private ReadOnly Property ILEAbrSchluessel_Restartable() As Boolean Implements ILEAbrSchluessel.Restartable
        Get
            ILEAbrSchluessel_Restartable = Restartable
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_RowCount() As Integer Implements ILEAbrSchluessel.RowCount
        Get
            ILEAbrSchluessel_RowCount = RowCount
        End Get
    End Property
    Private ReadOnly Property ILEAbrSchluessel_Updatable() As Integer Implements ILEAbrSchluessel.Updatable
        Get
            ILEAbrSchluessel_Updatable = Updatable
        End Get
    End Property
    Private Function ILEAbrSchluessel_NummerZiehen() As Integer Implements ILEAbrSchluessel.NummerZiehen
        ' Each COM call reaches the public NummerZiehen and so makes one remote NummerZiehen call.
        ILEAbrSchluessel_NummerZiehen = NummerZiehen()
    End Function
    Private Sub ILEAbrSchluessel_Edit() Implements ILEAbrSchluessel.Edit
        Call Edit()
    End Sub
    Private Sub ILEAbrSchluessel_AddNew(Optional ByVal nNummer As Object = Nothing) Implements ILEAbrSchluessel.AddNew
        ' nNummer defaults to Nothing here and in the public member, so leaving it out through COM
        ' and through .NET sends the same value.
        Call AddNew(nNummer)
    End Sub
    Private Sub ILEAbrSchluessel_Update() Implements ILEAbrSchluessel.Update
        Call Update()
    End Sub
    Private Sub ILEAbrSchluessel_Delete() Implements ILEAbrSchluessel.Delete
        Call Delete()
    End Sub
    Private Sub ILEAbrSchluessel_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ILEAbrSchluessel.Move
        ' nZeilen is required at both levels. Only KennungLesen can be left out, and then it is
        ' sent as Nothing.
        Call Move(nZeilen, KennungLesen)
    End Sub
    Private Sub ILEAbrSchluessel_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ILEAbrSchluessel.MoveFirst
        Call MoveFirst(KennungLesen)
    End Sub
    Private Sub ILEAbrSchluessel_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ILEAbrSchluessel.MoveLast
        Call MoveLast(KennungLesen)
    End Sub
    Private Sub ILEAbrSchluessel_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ILEAbrSchluessel.MoveNext
        Call MoveNext(KennungLesen)
    End Sub
    Private Sub ILEAbrSchluessel_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ILEAbrSchluessel.MovePrevious
        Call MovePrevious(KennungLesen)
    End Sub
    Private Sub ILEAbrSchluessel_Requery(ByVal nZeilen As Integer) Implements ILEAbrSchluessel.Requery
        Call Requery(nZeilen)
    End Sub
    Private Overloads Property ILEAbrSchluessel_StringRef() As String Implements ILEAbrSchluessel.StringRef
        Get
            ' StringRef resolves to the public override, which returns PCSObject's value, so this
            ' forwarder makes no remote call.
            ILEAbrSchluessel_StringRef = StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property
    Private Overloads Property ILEAbrSchluessel_NoDestroy() As Boolean Implements ILEAbrSchluessel.NoDestroy
        Get
            ILEAbrSchluessel_NoDestroy = NoDestroy
        End Get
        Set(value As Boolean)
            ' Setting NoDestroy through COM goes to the public override and on into PCSObject,
            ' with no remote call and no error translation.
            NoDestroy = value
        End Set
    End Property
#End Region

End Class
