''' <summary>
''' Exposes a certificate record to COM clients as a thin forwarder: each method and property pairs
''' a fixed array of argument names with a procedure-name string, then hands both, together with the
''' reference from CheckRef(), to a ClntOrbHelper routine whose name matches the return and argument
''' types. The class keeps no field of its own, so every property read or write is a separate helper
''' call and nothing is cached between calls. Any PCSVBException raised by a helper is rethrown as a
''' COMException whose HRESULT is 0x800A0000 plus the helper's error number. For .NET callers,
''' RecordLesen and RecordSchreiben bundle the two wide read and write calls into a Record
''' structure.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("6A4D5CE5-22CC-522B-A7DE-35C044EAC093")> _
<System.Runtime.InteropServices.ProgId("PriteRia.Zertifikat")> _
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IZertifikat))> _
Public NotInheritable Class Zertifikat
    Inherits IXRORIOObject
    Implements IZertifikat

    ''' <summary>
    ''' Returned unchanged by getId. The value follows the CORBA repository ID layout: an IDL
    ''' prefix, then a module/interface path, then a major.minor version.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/Zertifikat:1.0"
    ''' <summary>
    ''' Reported through the ClassName override. It is a separate constant that only happens to
    ''' equal the .NET class name, so renaming the class does not change what ClassName returns.
    ''' </summary>
    Const _sClassName As String = "Zertifikat"

    ''' <summary>
    ''' COM activation through the ProgId or CLSID needs a public parameterless constructor. Nothing
    ''' is set up here, because every member fetches its value through a helper call when it is
    ''' used.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Returns the constant type id and never calls CheckRef() or a helper, so its result does not
    ''' depend on the state of the underlying reference.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Supplies the base class with this type's name. Like getId, it returns a constant and makes
    ''' no helper call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Forwards the optional isStruktur value as one by-value variant and returns the helper's
    ''' Object result untouched. An omitted argument is passed on as Nothing, because this class
    ''' applies no default of its own.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IZertifikat.Export
        ' Static, so the name array is built once per instance and then reused on every call. Its
        ' entries are listed in the same order as the arguments that follow it in the helper call,
        ' and that order has to be kept if parameters change.
        Static asArgs() As String = {"isStruktur"}
        ' Procedure name handed to the helper. Here it equals the method name, but several members
        ' below use a different string, so the helper receives this constant and never the .NET
        ' member name.
        Const sProcName As String = "Export"

        Try
            ' In this file the letter after fn matches the return type: v for Object, s for
            ' String, l for Integer, d for DateTime, b for Boolean and f for Single. Each letter
            ' pair after the underscore matches one argument, with r for ByRef or v for ByVal
            ' first and the argument type second. Subs use prc_ instead.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), sProcName, asArgs, isStruktur)
        Catch ex As PCSVBException
            ' -2146828288 is 0x800A0000, so helper error number n reaches COM clients as HRESULT
            ' 0x800A0000 + n. For example, number 5 becomes -2146828283, which is 0x800A0005, and
            ' p_description becomes the error text. Exceptions other than PCSVBException are not
            ' caught and pass through unchanged.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends vVorgabe and the optional vDummy, both by value. An omitted vDummy goes out as
    ''' Nothing, and the Sub discards any result.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IZertifikat.Import
        Static asArgs() As String = {"vVorgabe", "vDummy"}
        ' This name carries a leading underscore that the member name lacks. Renaming the .NET
        ' method must leave this string as it is.
        Const sProcName As String = "_Import"

        Try
            ' prc_vvvv is two by-value variant pairs, one for each name in asArgs.
            ClntOrbHelper.prc_vvvv(CheckRef(), sProcName, asArgs, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and returns the helper's Object result as it comes.
    ''' ObjektLeseFelderAnzahl uses its own procedure name and the Integer helper, so the two are
    ''' independent calls.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IZertifikat.ObjektLeseFelder
        ' An upper bound of -1 declares a zero-length array. Argument-free calls therefore pass an
        ' empty name list rather than Nothing.
        Static asArgs(-1) As String
        Const sProcName As String = "ObjektLeseFelder"

        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder, under the procedure name ObjektSchreibFelder.
    ''' ObjektSchreibFelderAnzahl is a separate Integer call.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IZertifikat.ObjektSchreibFelder
        Static asArgs(-1) As String
        Const sProcName As String = "ObjektSchreibFelder"

        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Argument-free Object call, like the two field-list functions above, under its own procedure
    ''' name.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IZertifikat.ObjektIdentifikationsFelder
        Static asArgs(-1) As String
        Const sProcName As String = "ObjektIdentifikationsFelder"

        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All 21 parameters are Optional ByRef Object, so a caller passes only the variables it wants
    ''' filled, and values the helper assigns flow back into them. For an omitted argument VB passes
    ''' a temporary holding Nothing, so its result is dropped. RecordLesen depends on this
    ''' positional order.
    ''' </summary>
    Public Sub ZertifikatLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sDateiKennung As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef dGültigAb As Object = Nothing, Optional ByRef dGültigBis As Object = Nothing, Optional ByRef sSerienNummer As Object = Nothing, Optional ByRef lTrustCenter As Object = Nothing, Optional ByRef lZertifiziererZertifikat As Object = Nothing, Optional ByRef vZertifikatsRequest As Object = Nothing, Optional ByRef vZertifikat As Object = Nothing, Optional ByRef vPrivateKey As Object = Nothing, Optional ByRef vPublicKey As Object = Nothing, Optional ByRef dSchlüsselGenerierung As Object = Nothing, Optional ByRef dDruckZertifikatsRequest As Object = Nothing, Optional ByRef dÜbermittlungZertifikatsRequest As Object = Nothing, Optional ByRef dAbholungZertifikat As Object = Nothing, Optional ByRef dAufgehobenZum As Object = Nothing, Optional ByRef sPrüfsumme As Object = Nothing, Optional ByRef SecurityTyp As Object = Nothing) Implements IZertifikat.ZertifikatLesen
        ' Names appear in the same order as the parameters. RecordLesen maps its out0 to out20
        ' locals onto these positions, so reordering here without reordering there shifts every
        ' field.
        Static asArgs() As String = {"nNummer", "sKennung", "sName", "sDateiKennung", "sAnsprechpartner", "dGültigAb", "dGültigBis", "sSerienNummer", "lTrustCenter", "lZertifiziererZertifikat", "vZertifikatsRequest", "vZertifikat", "vPrivateKey", "vPublicKey", "dSchlüsselGenerierung", "dDruckZertifikatsRequest", "dÜbermittlungZertifikatsRequest", "dAbholungZertifikat", "dAufgehobenZum", "sPrüfsumme", "SecurityTyp"}
        Const sProcName As String = "ZertifikatLesen"

        Try
            ' The helper name holds 21 rv pairs, one per ByRef variant argument. Adding or
            ' removing a field means changing this helper name, asArgs, the parameter list, Record
            ' and RecordLesen together.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), sProcName, asArgs, nNummer, sKennung, sName, sDateiKennung, sAnsprechpartner, dGültigAb, dGültigBis, sSerienNummer, lTrustCenter, lZertifiziererZertifikat, vZertifikatsRequest, vZertifikat, vPrivateKey, vPublicKey, dSchlüsselGenerierung, dDruckZertifikatsRequest, dÜbermittlungZertifikatsRequest, dAbholungZertifikat, dAufgehobenZum, sPrüfsumme, SecurityTyp)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches four values in one call through ByRef variants. Properties with matching names fetch
    ''' each value on its own, at one helper call apiece.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IZertifikat.ModifikationsNachweisLesen
        Static asArgs() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Const sProcName As String = "ModifikationsNachweisLesen"

        Try
            ' prc_rvrvrvrv is four by-reference variant pairs, so results are written back into
            ' the caller's variables. Omitted arguments lose their results.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), sProcName, asArgs, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes 20 values, all ByVal. This is the ZertifikatLesen list without nNummer, so the number
    ''' cannot be set through this call. This class does not tell an omitted argument from an
    ''' explicit Nothing; both are forwarded as Nothing.
    ''' </summary>
    Public Sub ZertifikatSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sDateiKennung As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal dGültigAb As Object = Nothing, Optional ByVal dGültigBis As Object = Nothing, Optional ByVal sSerienNummer As Object = Nothing, Optional ByVal lTrustCenter As Object = Nothing, Optional ByVal lZertifiziererZertifikat As Object = Nothing, Optional ByVal vZertifikatsRequest As Object = Nothing, Optional ByVal vZertifikat As Object = Nothing, Optional ByVal vPrivateKey As Object = Nothing, Optional ByVal vPublicKey As Object = Nothing, Optional ByVal dSchlüsselGenerierung As Object = Nothing, Optional ByVal dDruckZertifikatsRequest As Object = Nothing, Optional ByVal dÜbermittlungZertifikatsRequest As Object = Nothing, Optional ByVal dAbholungZertifikat As Object = Nothing, Optional ByVal dAufgehobenZum As Object = Nothing, Optional ByVal sPrüfsumme As Object = Nothing, Optional ByVal SecurityTyp As Object = Nothing) Implements IZertifikat.ZertifikatSchreiben
        ' Twenty names in parameter order, which is also the order RecordSchreiben passes its
        ' Record fields in.
        Static asArgs() As String = {"sKennung", "sName", "sDateiKennung", "sAnsprechpartner", "dGültigAb", "dGültigBis", "sSerienNummer", "lTrustCenter", "lZertifiziererZertifikat", "vZertifikatsRequest", "vZertifikat", "vPrivateKey", "vPublicKey", "dSchlüsselGenerierung", "dDruckZertifikatsRequest", "dÜbermittlungZertifikatsRequest", "dAbholungZertifikat", "dAufgehobenZum", "sPrüfsumme", "SecurityTyp"}
        Const sProcName As String = "ZertifikatSchreiben"

        Try
            ' The 40 v letters form 20 vv pairs, one by-value variant per argument. DateTime,
            ' Integer and String values coming from RecordSchreiben are boxed into Object on the
            ' way in.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), sProcName, asArgs, sKennung, sName, sDateiKennung, sAnsprechpartner, dGültigAb, dGültigBis, sSerienNummer, lTrustCenter, lZertifiziererZertifikat, vZertifikatsRequest, vZertifikat, vPrivateKey, vPublicKey, dSchlüsselGenerierung, dDruckZertifikatsRequest, dÜbermittlungZertifikatsRequest, dAbholungZertifikat, dAufgehobenZum, sPrüfsumme, SecurityTyp)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only here. In this class a number travels outward only through AddNew's optional
    ''' nNummer. The Integer is returned by fnl_.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IZertifikat.Nummer
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Nummer"

            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returned as a String rather than a DateTime, unlike the date properties further down, which
    ''' use fnd_.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IZertifikat.ZeitHinzugefügt
        Get
            Static asArgs(-1) As String
            ' The procedure name spells ü as ue, while the .NET member keeps the umlaut. The same
            ' holds for every umlaut member below, so the two spellings cannot be derived from
            ' each other mechanically.
            Const sProcName As String = "get_ZeitHinzugefuegt"

            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String via fns_. The procedure name again writes ü as ue.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IZertifikat.BenutzerHinzugefügt
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_BenutzerHinzugefuegt"

            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String via fns_. No umlaut is involved, so the procedure name equals get_ plus the member
    ''' name.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IZertifikat.ZeitModifiziert
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ZeitModifiziert"

            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' String via fns_, under get_BenutzerModifiziert.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements IZertifikat.BenutzerModifiziert
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_BenutzerModifiziert"

            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Get and Set are each their own helper call, with no local copy. Writing and then reading
    ''' returns whatever the helper reports, not the value just assigned.
    ''' </summary>
    Public Property Kennung() As String Implements IZertifikat.Kennung
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Kennung"

            Try
                Kennung = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            ' Setters name their single argument value, matching the Set parameter, and every
            ' other put_ setter in this class follows the same convention.
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_Kennung"

            Try
                ' prc_vs sends one by-value String. Nothing assigned to this String property is
                ' forwarded as Nothing, without replacement on this side.
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get/put forwarding as Kennung, through get_Name and put_Name with String helpers.
    ''' </summary>
    Public Property Name() As String Implements IZertifikat.Name
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Name"

            Try
                Name = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_Name"

            Try
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String property forwarded through get_DateiKennung and put_DateiKennung.
    ''' </summary>
    Public Property DateiKennung() As String Implements IZertifikat.DateiKennung
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_DateiKennung"

            Try
                DateiKennung = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_DateiKennung"

            Try
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Member and procedure names use a capital P, whereas the ZertifikatLesen parameter is
    ''' sAnsprechpartner. The procedure strings are kept exactly as written.
    ''' </summary>
    Public Property AnsprechPartner() As String Implements IZertifikat.AnsprechPartner
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_AnsprechPartner"

            Try
                AnsprechPartner = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_AnsprechPartner"

            Try
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' DateTime property: reads use fnd_ and writes use prc_vd. The procedure names spell ü as ue.
    ''' </summary>
    Public Property GültigAb() As DateTime Implements IZertifikat.GültigAb
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_GueltigAb"

            Try
                GültigAb = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_GueltigAb"

            Try
                ' DateTime is a value type, so assigning Nothing in VB yields DateTime.MinValue,
                ' which is sent as an ordinary date.
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same DateTime forwarding as GültigAb, under get_GueltigBis and put_GueltigBis.
    ''' </summary>
    Public Property GültigBis() As DateTime Implements IZertifikat.GültigBis
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_GueltigBis"

            Try
                GültigBis = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_GueltigBis"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String through fns_ and prc_vs, so no numeric conversion of the serial number
    ''' happens on this side.
    ''' </summary>
    Public Property SerienNummer() As String Implements IZertifikat.SerienNummer
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_SerienNummer"

            Try
                SerienNummer = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_SerienNummer"

            Try
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer via fnl_ and prc_vl. The matching ZertifikatLesen parameter is lTrustCenter.
    ''' </summary>
    Public Property TrustCenter() As Integer Implements IZertifikat.TrustCenter
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_TrustCenter"

            Try
                TrustCenter = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_TrustCenter"

            Try
                ClntOrbHelper.prc_vl(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer via fnl_ and prc_vl, matching lZertifiziererZertifikat in the wide read and write
    ''' calls.
    ''' </summary>
    Public Property ZertifiziererZertifikat() As Integer Implements IZertifikat.ZertifiziererZertifikat
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ZertifiziererZertifikat"

            Try
                ZertifiziererZertifikat = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_ZertifiziererZertifikat"

            Try
                ClntOrbHelper.prc_vl(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Object-typed in both directions and passed as a variant, so this class does no conversion.
    ''' The caller receives exactly the object the helper returns.
    ''' </summary>
    Public Property ZertifikatsRequest() As Object Implements IZertifikat.ZertifikatsRequest
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ZertifikatsRequest"

            Try
                ZertifikatsRequest = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_ZertifikatsRequest"

            Try
                ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A member named like its class is legal in VB. Its procedure names, get_doZertifikat and
    ''' put_doZertifikat, carry a do prefix that no other property here uses.
    ''' </summary>
    Public Property Zertifikat() As Object Implements IZertifikat.Zertifikat
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_doZertifikat"

            Try
                Zertifikat = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_doZertifikat"

            Try
                ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Untyped variant in both directions. This class does no conversion, leaving the value's form
    ''' to the helper and the caller.
    ''' </summary>
    Public Property PrivateKey() As Object Implements IZertifikat.PrivateKey
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_PrivateKey"

            Try
                PrivateKey = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_PrivateKey"

            Try
                ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same untyped variant forwarding as PrivateKey, under get_PublicKey and put_PublicKey.
    ''' </summary>
    Public Property PublicKey() As Object Implements IZertifikat.PublicKey
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_PublicKey"

            Try
                PublicKey = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_PublicKey"

            Try
                ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' DateTime via fnd_ and prc_vd. The procedure names spell ü as ue.
    ''' </summary>
    Public Property SchlüsselGenerierung() As DateTime Implements IZertifikat.SchlüsselGenerierung
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_SchluesselGenerierung"

            Try
                SchlüsselGenerierung = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_SchluesselGenerierung"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' DateTime via fnd_ and prc_vd under get_ and put_DruckZertifikatsRequest.
    ''' </summary>
    Public Property DruckZertifikatsRequest() As DateTime Implements IZertifikat.DruckZertifikatsRequest
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_DruckZertifikatsRequest"

            Try
                DruckZertifikatsRequest = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_DruckZertifikatsRequest"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The leading Ü becomes Ue in both procedure names.
    ''' </summary>
    Public Property ÜbermittlungZertifikatsRequest() As DateTime Implements IZertifikat.ÜbermittlungZertifikatsRequest
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_UebermittlungZertifikatsRequest"

            Try
                ÜbermittlungZertifikatsRequest = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_UebermittlungZertifikatsRequest"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' DateTime via fnd_ and prc_vd under get_ and put_AbholungZertifikat.
    ''' </summary>
    Public Property AbholungZertifikat() As DateTime Implements IZertifikat.AbholungZertifikat
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_AbholungZertifikat"

            Try
                AbholungZertifikat = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_AbholungZertifikat"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed DateTime here, while Record keeps dAufgehobenZum as Object. This getter always yields
    ''' a DateTime, whereas RecordLesen passes the raw value through.
    ''' </summary>
    Public Property AufgehobenZum() As DateTime Implements IZertifikat.AufgehobenZum
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_AufgehobenZum"

            Try
                AufgehobenZum = ClntOrbHelper.fnd_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As DateTime)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_AufgehobenZum"

            Try
                ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The member capitalises Summe, the wide-call parameter is sPrüfsumme, and the procedure name
    ''' spells ü as ue.
    ''' </summary>
    Public Property PrüfSumme() As String Implements IZertifikat.PrüfSumme
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_PruefSumme"

            Try
                PrüfSumme = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_PruefSumme"

            Try
                ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so a caller can write obj("Name") to read and obj("Name") = x to write.
    ''' The field name travels as a String and the value as a variant, which reaches any field
    ''' without a dedicated property.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IZertifikat.Feld
        Get
            Static asArgs() As String = {"sFeldName"}
            Const sProcName As String = "get_Feld"

            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), sProcName, asArgs, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter sends the field name first and the value second, in the order of this
            ' list. prc_vsvv is one String pair followed by one variant pair.
            Static asArgs() As String = {"sFeldName", "value"}
            Const sProcName As String = "put_Feld"

            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), sProcName, asArgs, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Object returned by fnv_ without conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IZertifikat.ObjektKennung
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ObjektKennung"

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String via fns_.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IZertifikat.ObjektEintrag
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ObjektEintrag"

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Object returned by fnv_ without conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IZertifikat.ObjektKriterien
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_ObjektKriterien"

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The optional sFelder goes out as a variant, and Nothing when omitted. The Object result is
    ''' returned unchanged.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IZertifikat.RecordSetAusgabe
        Static asArgs() As String = {"sFelder"}
        Const sProcName As String = "RecordSetAusgabe"

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), sProcName, asArgs, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends one date by value through prc_vd. Nothing is stored locally, so any property read
    ''' afterwards is a fresh helper call.
    ''' </summary>
    Public Sub ZertifikatAufheben(ByVal dAufhebenZum As DateTime) Implements IZertifikat.ZertifikatAufheben
        Static asArgs() As String = {"dAufhebenZum"}
        Const sProcName As String = "ZertifikatAufheben"

        Try
            ClntOrbHelper.prc_vd(CheckRef(), sProcName, asArgs, dAufhebenZum)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Format is a required String (vs) and Password an optional variant (vv) that is forwarded as
    ''' Nothing when omitted. The result comes back as an untyped Object.
    ''' </summary>
    Public Function KeyExportieren(ByVal Format As String, Optional ByVal Password As Object = Nothing) As Object Implements IZertifikat.KeyExportieren
        Static asArgs() As String = {"Format", "Password"}
        Const sProcName As String = "KeyExportieren"

        Try
            KeyExportieren = ClntOrbHelper.fnv_vsvv(CheckRef(), sProcName, asArgs, Format, Password)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Passes the session id as one by-value String. This class does not keep it, so nothing here
    ''' ties later calls to this session id.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IZertifikat.OpenObject
        Static asArgs() As String = {"sSessionId"}
        Const sProcName As String = "OpenObject"

        Try
            ClntOrbHelper.prc_vs(CheckRef(), sProcName, asArgs, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-free prc_ call with an empty name list.
    ''' </summary>
    Public Sub CloseObject() Implements IZertifikat.CloseObject
        Static asArgs(-1) As String
        Const sProcName As String = "CloseObject"

        Try
            ClntOrbHelper.prc_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Three optional variants, which is why the helper is prc_vvvvvv (three vv pairs). Omitted
    ''' ones go out as Nothing, so bNoReadFirst has no Boolean default of False on this side.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IZertifikat.OpenRecordSet
        Static asArgs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Const sProcName As String = "OpenRecordSet"

        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), sProcName, asArgs, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The Felder variant and the Where String are sent in that order via fnv_vvvs. FelderLesen
    ''' below has the same signature and helper, differing only in its procedure name.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IZertifikat.RecordSetLesen
        Static asArgs() As String = {"Felder", "Where"}
        Const sProcName As String = "RecordSetLesen"

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sProcName, asArgs, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Identical in shape to RecordSetLesen. Only the procedure string differs, so the two are told
    ''' apart solely by that name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IZertifikat.FelderLesen
        Static asArgs() As String = {"Felder", "Where"}
        Const sProcName As String = "FelderLesen"

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sProcName, asArgs, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Argument-free prc_ call, paired by name with OpenRecordSet. This class does not track
    ''' whether a record set is open.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IZertifikat.CloseRecordSet
        Static asArgs(-1) As String
        Const sProcName As String = "CloseRecordSet"

        Try
            ClntOrbHelper.prc_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Integer count via fnl_. It is a separate call from ObjektLeseFelder, so the count and the
    ''' list are fetched at different moments.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IZertifikat.ObjektLeseFelderAnzahl
        Static asArgs(-1) As String
        Const sProcName As String = "ObjektLeseFelderAnzahl"

        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Integer count via fnl_, separate from ObjektSchreibFelder.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IZertifikat.ObjektSchreibFelderAnzahl
        Static asArgs(-1) As String
        Const sProcName As String = "ObjektSchreibFelderAnzahl"

        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterised property. Get passes sFelder, and Set passes sFelder then value through
    ''' prc_vvvv, two variant pairs.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IZertifikat.RecordSet
        Get
            Static asArgs() As String = {"sFelder"}
            Const sProcName As String = "get_RecordSet"

            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), sProcName, asArgs, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asArgs() As String = {"sFelder", "value"}
            Const sProcName As String = "put_RecordSet"

            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), sProcName, asArgs, sFelder, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The optional sFelder goes out as a variant. Same helper as RecordSetAusgabe, under a
    ''' different procedure name.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IZertifikat.Objekt
        Static asArgs() As String = {"sFelder"}
        Const sProcName As String = "Objekt"

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), sProcName, asArgs, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object from get_Liste, returned as the helper produced it.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IZertifikat.Liste
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Liste"

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer via fnl_ and prc_vl. Setting and then reading are two calls, with no local position
    ''' kept.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IZertifikat.AbsolutePosition
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_AbsolutePosition"

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_AbsolutePosition"

            Try
                ClntOrbHelper.prc_vl(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean via fnb_. Each read is a new call, so checking BOF in a loop costs one call per
    ''' test.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements IZertifikat.BOF
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_BOF"

            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer via fnl_ under get_Count. RowCount below uses a different procedure name, so the two
    ''' are separate calls.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements IZertifikat.Count
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Count"

            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean via fnb_. Like BOF, it is not cached, so each loop test is a helper call.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IZertifikat.EOF
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_EOF"

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean via fnb_.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IZertifikat.LockEdits
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_LockEdits"

            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String via fns_.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements IZertifikat.NameEnvironment
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_NameEnvironment"

            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String via fns_.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements IZertifikat.NameConnection
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_NameConnection"

            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only String via fns_.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements IZertifikat.NameRecordSet
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_NameRecordSet"

            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single via fnf_ and prc_vf. It is the only Single-typed member in the class.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IZertifikat.PercentPosition
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_PercentPosition"

            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Static asArgs() As String = {"value"}
            Const sProcName As String = "put_PercentPosition"

            Try
                ClntOrbHelper.prc_vf(CheckRef(), sProcName, asArgs, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean via fnb_.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IZertifikat.Restartable
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Restartable"

            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer via fnl_ under get_RowCount, independent of Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IZertifikat.RowCount
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_RowCount"

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reported as an Integer through fnl_, not as a Boolean like the other flags above.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IZertifikat.Updatable
        Get
            Static asArgs(-1) As String
            Const sProcName As String = "get_Updatable"

            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Argument-free call returning an Integer via fnl_.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IZertifikat.NummerZiehen
        Static asArgs(-1) As String
        Const sProcName As String = "NummerZiehen"

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Argument-free prc_ call. Any required order among Edit, AddNew, Update and Delete is not
    ''' checked in this class.
    ''' </summary>
    Public Sub Edit() Implements IZertifikat.Edit
        Static asArgs(-1) As String
        Const sProcName As String = "Edit"

        Try
            ClntOrbHelper.prc_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and sent as a variant, so omitting it sends Nothing rather than 0.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IZertifikat.AddNew
        Static asArgs() As String = {"nNummer"}
        Const sProcName As String = "AddNew"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-free prc_ call under the procedure name Update.
    ''' </summary>
    Public Sub Update() Implements IZertifikat.Update
        Static asArgs(-1) As String
        Const sProcName As String = "Update"

        Try
            ClntOrbHelper.prc_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Argument-free prc_ call under the procedure name Delete.
    ''' </summary>
    Public Sub Delete() Implements IZertifikat.Delete
        Static asArgs(-1) As String
        Const sProcName As String = "Delete"

        Try
            ClntOrbHelper.prc_(CheckRef(), sProcName, asArgs)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer (vl) and KennungLesen an optional variant (vv). The helper
    ''' name prc_vlvv lists them in that order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IZertifikat.Move
        Static asArgs() As String = {"nZeilen", "KennungLesen"}
        Const sProcName As String = "Move"

        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), sProcName, asArgs, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as Move without a row count: one optional variant forwarded as Nothing when
    ''' omitted.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IZertifikat.MoveFirst
        Static asArgs() As String = {"KennungLesen"}
        Const sProcName As String = "MoveFirst"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' One optional variant through prc_vv, like MoveFirst.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IZertifikat.MoveLast
        Static asArgs() As String = {"KennungLesen"}
        Const sProcName As String = "MoveLast"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' One optional variant through prc_vv, like MoveFirst.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IZertifikat.MoveNext
        Static asArgs() As String = {"KennungLesen"}
        Const sProcName As String = "MoveNext"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' One optional variant through prc_vv, like MoveFirst.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IZertifikat.MovePrevious
        Static asArgs() As String = {"KennungLesen"}
        Const sProcName As String = "MovePrevious"

        Try
            ClntOrbHelper.prc_vv(CheckRef(), sProcName, asArgs, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A required Integer row count sent through prc_vl. Unlike the Move methods, it has no
    ''' optional second argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IZertifikat.Requery
        Static asArgs() As String = {"nZeilen"}
        Const sProcName As String = "Requery"

        Try
            ClntOrbHelper.prc_vl(CheckRef(), sProcName, asArgs, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overrides only to attach Implements IZertifikat.StringRef. Get and Set go straight to the
    ''' base, so the behaviour is the base class's.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IZertifikat.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Overrides only to attach Implements IZertifikat.NoDestroy. Both accessors delegate to the
    ''' base unchanged.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IZertifikat.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Plain .NET container hidden from COM. Its 21 fields follow the parameter order of
    ''' ZertifikatLesen. Fields are typed where RecordLesen converts and left as Object where it
    ''' passes values through.
    ''' </summary>
    <System.Serializable()> _
    <System.Runtime.InteropServices.ComVisible(False)> _
    Structure Record
        ''' <summary>
        ''' Filled by RecordLesen but not sent by RecordSchreiben, because ZertifikatSchreiben has
        ''' no number parameter.
        ''' </summary>
        Public nNummer As Integer
        Public sKennung As String
        Public sName As String
        Public sDateiKennung As String
        Public sAnsprechpartner As String
        Public dGültigAb As System.DateTime
        Public dGültigBis As System.DateTime
        Public sSerienNummer As String
        Public lTrustCenter As Integer
        Public lZertifiziererZertifikat As Integer
        ''' <summary>
        ''' This field and the next three stay Object. RecordLesen copies them without conversion,
        ''' and RecordSchreiben sends them back as they are.
        ''' </summary>
        Public vZertifikatsRequest As Object
        Public vZertifikat As Object
        Public vPrivateKey As Object
        Public vPublicKey As Object
        Public dSchlüsselGenerierung As System.DateTime
        Public dDruckZertifikatsRequest As System.DateTime
        Public dÜbermittlungZertifikatsRequest As System.DateTime
        Public dAbholungZertifikat As System.DateTime
        ''' <summary>
        ''' Object, unlike the other date fields, so Nothing or any non-date value survives
        ''' RecordLesen unconverted.
        ''' </summary>
        Public dAufgehobenZum As Object
        Public sPrüfsumme As String
        Public SecurityTyp As String
    End Structure

    ''' <summary>
    ''' Calls ZertifikatLesen once and converts each result by position into a Record.
    ''' Convert.ToInt32, ToString and ToDateTime turn Nothing into 0, an empty string and
    ''' DateTime.MinValue. ToString maps DBNull.Value to an empty string, but ToInt32 and ToDateTime
    ''' throw InvalidCastException on it.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' The out0 to out20 locals start as Nothing. Declaring them as Object lets each bind
        ' directly to one Optional ByRef Object parameter and receive what the helper writes back.
        Dim out0 As Object
        Dim out1 As Object
        Dim out2 As Object
        Dim out3 As Object
        Dim out4 As Object
        Dim out5 As Object
        Dim out6 As Object
        Dim out7 As Object
        Dim out8 As Object
        Dim out9 As Object
        Dim out10 As Object
        Dim out11 As Object
        Dim out12 As Object
        Dim out13 As Object
        Dim out14 As Object
        Dim out15 As Object
        Dim out16 As Object
        Dim out17 As Object
        Dim out18 As Object
        Dim out19 As Object
        Dim out20 As Object
        ' Positional call: outN receives the Nth ZertifikatLesen parameter. For example, out5 is
        ' dGültigAb and out18 is dAufgehobenZum.
        ZertifikatLesen(out0, out1, out2, out3, out4, out5, out6, out7, out8, out9, out10, out11, out12, out13, out14, out15, out16, out17, out18, out19, out20)
        ' For a Double, Convert.ToInt32 rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ' It throws on a String that is not a number.
        RecordLesen.nNummer = Convert.ToInt32(out0)
        RecordLesen.sKennung = Convert.ToString(out1)
        RecordLesen.sName = Convert.ToString(out2)
        RecordLesen.sDateiKennung = Convert.ToString(out3)
        RecordLesen.sAnsprechpartner = Convert.ToString(out4)
        ' A value that is already a Date passes through unchanged. A String is parsed with the
        ' current culture, so the same text can yield different dates on differently configured
        ' machines.
        RecordLesen.dGültigAb = Convert.ToDateTime(out5)
        RecordLesen.dGültigBis = Convert.ToDateTime(out6)
        RecordLesen.sSerienNummer = Convert.ToString(out7)
        RecordLesen.lTrustCenter = Convert.ToInt32(out8)
        RecordLesen.lZertifiziererZertifikat = Convert.ToInt32(out9)
        ' Copied without conversion, so the Record holds whatever object the helper returned.
        RecordLesen.vZertifikatsRequest = out10
        RecordLesen.vZertifikat = out11
        RecordLesen.vPrivateKey = out12
        RecordLesen.vPublicKey = out13
        RecordLesen.dSchlüsselGenerierung = Convert.ToDateTime(out14)
        RecordLesen.dDruckZertifikatsRequest = Convert.ToDateTime(out15)
        RecordLesen.dÜbermittlungZertifikatsRequest = Convert.ToDateTime(out16)
        RecordLesen.dAbholungZertifikat = Convert.ToDateTime(out17)
        ' Passed through as Object, keeping Nothing or a non-date value intact, unlike the
        ' DateTime fields above.
        RecordLesen.dAufgehobenZum = out18
        RecordLesen.sPrüfsumme = Convert.ToString(out19)
        RecordLesen.SecurityTyp = Convert.ToString(out20)
    End Function

    ''' <summary>
    ''' Writes every Record field except nNummer through one ZertifikatSchreiben call, passing them
    ''' positionally in Record's field order. Value-type fields are boxed, so a DateTime left at its
    ''' default goes out as DateTime.MinValue rather than Nothing.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        Dim sKennung As Object = r.sKennung
        ZertifikatSchreiben(sKennung, r.sName, r.sDateiKennung, r.sAnsprechpartner, r.dGültigAb, r.dGültigBis, r.sSerienNummer, r.lTrustCenter, r.lZertifiziererZertifikat, r.vZertifikatsRequest, r.vZertifikat, r.vPrivateKey, r.vPublicKey, r.dSchlüsselGenerierung, r.dDruckZertifikatsRequest, r.dÜbermittlungZertifikatsRequest, r.dAbholungZertifikat, r.dAufgehobenZum, r.sPrüfsumme, r.SecurityTyp)
    End Sub

End Class
