' Wraps one remote reference-object-type record as a COM-visible .NET object that holds no field
' values of its own. Each public member packs its arguments and hands them to an inherited
' PCSObject helper, together with CheckRef, the name of the remote operation and an array of
' parameter names. The helper's result comes back as the member's value. Every wrapper turns a
' PCSVBException into a COMException whose HRESULT is -2146828288 plus the exception's number, so
' COM clients see a single error range. RecordLesen and RecordSchreiben put the field-wise read
' and write calls into one Record structure for .NET callers. Option Strict Off permits the
' implicit conversions from helper results to the typed return values.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports vbPCS
Imports vbPCS.ClntOrbHelper
Imports vbBibTM

''' <summary>
''' With ClassInterfaceType.None, COM clients reach this class only through IReferenzObjektTyp, the
''' default interface named here. Public members that lack an Implements clause can be called from
''' .NET but are not part of that COM surface. The Guid and ProgId are the registration identity, so
''' changing either breaks existing COM clients that bind to them.
''' </summary>
<ComVisible(True)> _
<Guid("B67A14A5-6AB1-57D4-B874-480054F3D270")> _
<ProgId("PriteRia.ReferenzObjektTyp")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IReferenzObjektTyp))> _
Public NotInheritable Class ReferenzObjektTyp
    Inherits PCSObject
    Implements IReferenzObjektTyp

    ''' <summary>
    ''' Repository identifier in the CORBA "IDL:module/name:version" form, returned by getId. It
    ''' must match what the remote side expects for this type, so it cannot be edited on one side
    ''' only.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/ReferenzObjektTyp:1.0"
    ''' <summary>
    ''' Returned through the ClassName override so that the base class can name this type,
    ''' independent of the .NET type name.
    ''' </summary>
    Const _sClassName As String = "ReferenzObjektTyp"

    ''' <summary>
    ''' Returns the fixed repository identifier rather than a per-instance value, so every instance
    ''' reports the same id.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Plain value snapshot of the twelve record fields, used only by RecordLesen and
    ''' RecordSchreiben. The field order matches the parameter order of ReferenzObjektTypLesen,
    ''' which RecordLesen relies on when it maps oParams indexes 0 to 11.
    ''' </summary>
    <Serializable()> _
    <ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' Filled by RecordLesen, but RecordSchreiben never sends it, because
        ''' ReferenzObjektTypSchreiben has no parameter for it.
        ''' </summary>
        Public nNummer As Integer
        Public sKennung As String
        Public lNachrichtenTypVariantenNr As Integer
        Public lSequenzNr As Integer
        Public sTabellenNameDB As String
        Public sTabellenNameAnzeige As String
        Public sFeldInNachricht As String
        Public lObjektID As Integer
        Public sVerarbeitungsArt As String
        Public bKonfliktManagement As Boolean
        Public lFehlerNr As Integer
        Public lAnzahlIdFelder As Integer
    End Structure

    ''' <summary>
    ''' isStruktur is passed through untouched as Object. When it is omitted, Nothing reaches the
    ''' helper, and the helper decides what that means.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IReferenzObjektTyp.Export
        Const sMethodName As String = "Export"
        ' Static locals in an instance method live once per instance, so the array is allocated on
        ' the first call and reused afterwards. The element is reassigned on every call, always to
        ' the same text, so its content never changes between calls.
        Static sParamNames(0) As String
        sParamNames(0) = "isStruktur"
        Try
            ' The name strings must stay in the same order as the arguments that follow, because
            ' sParamNames(i) is listed for the i-th argument.
            Export = fnv_vv(CheckRef, sMethodName, sParamNames, isStruktur)
        Catch s As PCSVBException
            ' Worked example: a PCSVBException with number 5 becomes a COMException with HRESULT
            ' -2146828288 + 5 = -2146828283, and its description is kept as the message. Only
            ' PCSVBException is converted; any other exception type propagates unchanged.
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Sends the remote operation "_Import", not "Import". The .NET name and the remote name are
    ''' separate strings, so renaming one does not rename the other.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IReferenzObjektTyp.Import
        Const sMethodName As String = "_Import"
        Static sParamNames(1) As String
        sParamNames(0) = "vVorgabe"
        sParamNames(1) = "vDummy"
        Try
            ' Both arguments are forwarded even when vDummy is left out, in which case Nothing is
            ' sent in its place.
            prc_vvvv(CheckRef, sMethodName, sParamNames, vVorgabe, vDummy)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Takes no arguments, so sParamNames is declared with upper bound -1. In VB that makes a
    ''' zero-length array rather than Nothing, so the helper always receives an array.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IReferenzObjektTyp.ObjektLeseFelder
        Const sMethodName As String = "ObjektLeseFelder"
        Static sParamNames(-1) As String
        Try
            ObjektLeseFelder = fnv_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder and differs only in the remote operation name. The Object
    ''' result is whatever the helper returns, with no conversion here.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IReferenzObjektTyp.ObjektSchreibFelder
        Const sMethodName As String = "ObjektSchreibFelder"
        Static sParamNames(-1) As String
        Try
            ObjektSchreibFelder = fnv_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Result type is Object, so callers must cast or late-bind it. With Option Strict Off, VB
    ''' callers can use it late-bound.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IReferenzObjektTyp.ObjektIdentifikationsFelder
        Const sMethodName As String = "ObjektIdentifikationsFelder"
        Static sParamNames(-1) As String
        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' All twelve parameters are ByRef Object, so values the helper assigns come back into the
    ''' caller's variables. RecordLesen depends on this to fill its oParams array. The method
    ''' carries no Implements clause, so COM clients using the default interface do not reach it.
    ''' </summary>
    Public Sub ReferenzObjektTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef lNachrichtenTypVariantenNr As Object = Nothing, Optional ByRef lSequenzNr As Object = Nothing, Optional ByRef sTabellenNameDB As Object = Nothing, Optional ByRef sTabellenNameAnzeige As Object = Nothing, Optional ByRef sFeldInNachricht As Object = Nothing, Optional ByRef lObjektID As Object = Nothing, Optional ByRef sVerarbeitungsArt As Object = Nothing, Optional ByRef bKonfliktManagement As Object = Nothing, Optional ByRef lFehlerNr As Object = Nothing, Optional ByRef lAnzahlIdFelder As Object = Nothing)
        Const sMethodName As String = "ReferenzObjektTypLesen"
        ' Upper bound 11 gives twelve names, one per ByRef argument, in the same order as the
        ' Record fields.
        Static sParamNames(11) As String
        sParamNames(0) = "nNummer"
        sParamNames(1) = "sKennung"
        sParamNames(2) = "lNachrichtenTypVariantenNr"
        sParamNames(3) = "lSequenzNr"
        sParamNames(4) = "sTabellenNameDB"
        sParamNames(5) = "sTabellenNameAnzeige"
        sParamNames(6) = "sFeldInNachricht"
        sParamNames(7) = "lObjektID"
        sParamNames(8) = "sVerarbeitungsArt"
        sParamNames(9) = "bKonfliktManagement"
        sParamNames(10) = "lFehlerNr"
        sParamNames(11) = "lAnzahlIdFelder"
        Try
            ' The argument order here must stay in step with sParamNames and with the oParams
            ' indexes used in RecordLesen. Swapping two arguments would silently swap the values
            ' returned for them.
            prc_rvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, sMethodName, sParamNames, nNummer, sKennung, lNachrichtenTypVariantenNr, lSequenzNr, sTabellenNameDB, sTabellenNameAnzeige, sFeldInNachricht, lObjektID, sVerarbeitungsArt, bKonfliktManagement, lFehlerNr, lAnzahlIdFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Reads four audit values into ByRef Object parameters in one call. The same values are also
    ''' available one at a time through the four read-only properties that follow.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Const sMethodName As String = "ModifikationsNachweisLesen"
        Static sParamNames(3) As String
        ' Here the parameter name keeps the character ü, while the matching property getter sends
        ' "get_ZeitHinzugefuegt" spelled with "ue". Each string must stay exactly as the remote
        ' side expects.
        sParamNames(0) = "sZeitHinzugefügt"
        sParamNames(1) = "sBenutzerHinzugefügt"
        sParamNames(2) = "sZeitModifiziert"
        sParamNames(3) = "sBenutzerModifiziert"
        Try
            ' Omitted arguments arrive as Nothing and are still forwarded ByRef, so a caller may
            ' request only some of the four values.
            prc_rvrvrvrv(CheckRef, sMethodName, sParamNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Write counterpart of ReferenzObjektTypLesen that takes the same fields except nNummer, so
    ''' the number cannot be changed through this path. Parameters are ByVal, and any argument that
    ''' is left out is sent as Nothing.
    ''' </summary>
    Public Sub ReferenzObjektTypSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal lNachrichtenTypVariantenNr As Object = Nothing, Optional ByVal lSequenzNr As Object = Nothing, Optional ByVal sTabellenNameDB As Object = Nothing, Optional ByVal sTabellenNameAnzeige As Object = Nothing, Optional ByVal sFeldInNachricht As Object = Nothing, Optional ByVal lObjektID As Object = Nothing, Optional ByVal sVerarbeitungsArt As Object = Nothing, Optional ByVal bKonfliktManagement As Object = Nothing, Optional ByVal lFehlerNr As Object = Nothing, Optional ByVal lAnzahlIdFelder As Object = Nothing)
        Const sMethodName As String = "ReferenzObjektTypSchreiben"
        ' Upper bound 10 gives eleven names matching the eleven forwarded arguments. This is one
        ' fewer than the read method because nNummer is absent.
        Static sParamNames(10) As String
        sParamNames(0) = "sKennung"
        sParamNames(1) = "lNachrichtenTypVariantenNr"
        sParamNames(2) = "lSequenzNr"
        sParamNames(3) = "sTabellenNameDB"
        sParamNames(4) = "sTabellenNameAnzeige"
        sParamNames(5) = "sFeldInNachricht"
        sParamNames(6) = "lObjektID"
        sParamNames(7) = "sVerarbeitungsArt"
        sParamNames(8) = "bKonfliktManagement"
        sParamNames(9) = "lFehlerNr"
        sParamNames(10) = "lAnzahlIdFelder"
        Try
            ' The order must match sParamNames above and the positional call in RecordSchreiben,
            ' which relies on the same sequence.
            prc_vvvvvvvvvvvvvvvvvvvvvv(CheckRef, sMethodName, sParamNames, sKennung, lNachrichtenTypVariantenNr, lSequenzNr, sTabellenNameDB, sTabellenNameAnzeige, sFeldInNachricht, lObjektID, sVerarbeitungsArt, bKonfliktManagement, lFehlerNr, lAnzahlIdFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Read-only, and there is no put_Nummer in this class. Across the members shown, the number is
    ''' read here and through ReferenzObjektTypLesen and is supplied only as an AddNew argument.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IReferenzObjektTyp.Nummer
        Get
            Const sMethodName As String = "get_Nummer"
            Static sParamNames(-1) As String
            Try
                Nummer = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' The .NET property name contains ü, while the remote getter name uses "ue". Both spellings
    ''' must stay as they are for the COM interface and the remote call to keep resolving.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements IReferenzObjektTyp.ZeitHinzugefügt
        Get
            ' Remote operation names follow the pattern get_ or put_ plus the property name. This
            ' one is the exception in spelling, as noted above.
            Const sMethodName As String = "get_ZeitHinzugefuegt"
            Static sParamNames(-1) As String
            Try
                ZeitHinzugefügt = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Same umlaut-to-"ue" mapping as ZeitHinzugefügt. The value comes back through the string
    ''' helper and is assigned to a String result.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements IReferenzObjektTyp.BenutzerHinzugefügt
        Get
            Const sMethodName As String = "get_BenutzerHinzugefuegt"
            Static sParamNames(-1) As String
            Try
                BenutzerHinzugefügt = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only audit value, mirrored by the third ByRef parameter of ModifikationsNachweisLesen.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String Implements IReferenzObjektTyp.ZeitModifiziert
        Get
            Const sMethodName As String = "get_ZeitModifiziert"
            Static sParamNames(-1) As String
            Try
                ZeitModifiziert = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only audit value, mirrored by the fourth ByRef parameter of ModifikationsNachweisLesen.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String Implements IReferenzObjektTyp.BenutzerModifiziert
        Get
            Const sMethodName As String = "get_BenutzerModifiziert"
            Static sParamNames(-1) As String
            Try
                BenutzerModifiziert = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-write pattern shared by all scalar fields: Get calls get_&lt;Name&gt; with no
    ''' parameters, and Set calls put_&lt;Name&gt; with one parameter whose name is always "value".
    ''' </summary>
    Public Property Kennung() As String Implements IReferenzObjektTyp.Kennung
        Get
            Const sMethodName As String = "get_Kennung"
            Static sParamNames(-1) As String
            Try
                Kennung = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As String)
            ' The Set block declares its own sMethodName and Static sParamNames. These are
            ' independent of the Get block's locals, because each accessor is a separate
            ' procedure.
            Const sMethodName As String = "put_Kennung"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                ' Value is forwarded as a String through the string-typed setter helper. Integer,
                ' Boolean and Single properties each use their own typed helper instead.
                prc_vs(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Integer field that uses the long-typed helpers: fnl_ for reading and prc_vl for writing.
    ''' Every Integer property in this class follows the same pairing.
    ''' </summary>
    Public Property NachrichtenTypVariantenNr() As Integer Implements IReferenzObjektTyp.NachrichtenTypVariantenNr
        Get
            Const sMethodName As String = "get_NachrichtenTypVariantenNr"
            Static sParamNames(-1) As String
            Try
                NachrichtenTypVariantenNr = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_NachrichtenTypVariantenNr"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                ' Value is a 32-bit VB Integer. Because no conversion happens here, any range
                ' limit is the helper's concern.
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Same Integer get/put pairing as NachrichtenTypVariantenNr; only the remote operation names
    ''' differ.
    ''' </summary>
    Public Property SequenzNr() As Integer Implements IReferenzObjektTyp.SequenzNr
        Get
            Const sMethodName As String = "get_SequenzNr"
            Static sParamNames(-1) As String
            Try
                SequenzNr = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_SequenzNr"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' String field using fns_ for reading and prc_vs for writing, the same pairing as Kennung.
    ''' </summary>
    Public Property TabellenNameDB() As String Implements IReferenzObjektTyp.TabellenNameDB
        Get
            Const sMethodName As String = "get_TabellenNameDB"
            Static sParamNames(-1) As String
            Try
                TabellenNameDB = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Const sMethodName As String = "put_TabellenNameDB"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vs(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' String field that shares the exact structure of TabellenNameDB apart from the remote
    ''' operation names.
    ''' </summary>
    Public Property TabellenNameAnzeige() As String Implements IReferenzObjektTyp.TabellenNameAnzeige
        Get
            Const sMethodName As String = "get_TabellenNameAnzeige"
            Static sParamNames(-1) As String
            Try
                TabellenNameAnzeige = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Const sMethodName As String = "put_TabellenNameAnzeige"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vs(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' String field. The same value also appears as sFeldInNachricht in the Lesen and Schreiben
    ''' methods and in Record.
    ''' </summary>
    Public Property FeldInNachricht() As String Implements IReferenzObjektTyp.FeldInNachricht
        Get
            Const sMethodName As String = "get_FeldInNachricht"
            Static sParamNames(-1) As String
            Try
                FeldInNachricht = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Const sMethodName As String = "put_FeldInNachricht"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vs(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Integer field mirrored by Record.lObjektID. RecordLesen converts it with Convert.ToInt32, so
    ''' a value that arrives as a numeric string such as "42" still becomes 42.
    ''' </summary>
    Public Property ObjektID() As Integer Implements IReferenzObjektTyp.ObjektID
        Get
            Const sMethodName As String = "get_ObjektID"
            Static sParamNames(-1) As String
            Try
                ObjektID = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_ObjektID"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' String field mirrored by Record.sVerarbeitungsArt.
    ''' </summary>
    Public Property VerarbeitungsArt() As String Implements IReferenzObjektTyp.VerarbeitungsArt
        Get
            Const sMethodName As String = "get_VerarbeitungsArt"
            Static sParamNames(-1) As String
            Try
                VerarbeitungsArt = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Const sMethodName As String = "put_VerarbeitungsArt"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vs(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Boolean field using fnb_ for reading and prc_vb for writing, the only boolean get/put pair
    ''' among the record fields.
    ''' </summary>
    Public Property KonfliktManagement() As Boolean Implements IReferenzObjektTyp.KonfliktManagement
        Get
            Const sMethodName As String = "get_KonfliktManagement"
            Static sParamNames(-1) As String
            Try
                KonfliktManagement = fnb_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Boolean)
            Const sMethodName As String = "put_KonfliktManagement"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vb(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Integer field mirrored by Record.lFehlerNr. It is stored and forwarded like the other
    ''' Integer fields, with no check on its value.
    ''' </summary>
    Public Property FehlerNr() As Integer Implements IReferenzObjektTyp.FehlerNr
        Get
            Const sMethodName As String = "get_FehlerNr"
            Static sParamNames(-1) As String
            Try
                FehlerNr = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_FehlerNr"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Integer field mirrored by Record.lAnzahlIdFelder.
    ''' </summary>
    Public Property AnzahlIdFelder() As Integer Implements IReferenzObjektTyp.AnzahlIdFelder
        Get
            Const sMethodName As String = "get_AnzahlIdFelder"
            Static sParamNames(-1) As String
            Try
                AnzahlIdFelder = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_AnzahlIdFelder"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' As the Default property, VB callers can write obj("Name") instead of obj.Feld("Name"). The
    ''' field name is passed as a string, so a wrong name surfaces only as the remote error
    ''' converted to a COMException.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IReferenzObjektTyp.Feld
        Get
            Const sMethodName As String = "get_Feld"
            Static sParamNames(0) As String
            sParamNames(0) = "sFeldName"
            Try
                ' The getter sends one named parameter, sFeldName. The setter sends two names,
                ' sFeldName then value, in the order the arguments follow.
                Feld = fnv_vs(CheckRef, sMethodName, sParamNames, sFeldName)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Object)
            ' The parameter-name array of this setter has two entries, because the indexer key
            ' travels alongside the new value.
            Const sMethodName As String = "put_Feld"
            Static sParamNames(1) As String
            sParamNames(0) = "sFeldName"
            sParamNames(1) = "value"
            Try
                ' Both the key and the value are forwarded. The value stays Object, so any type
                ' the caller supplies is passed through unchanged.
                prc_vsvv(CheckRef, sMethodName, sParamNames, sFeldName, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Read-only, and returned as Object with no conversion. The property takes no arguments, so
    ''' its result depends only on the instance's remote state.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IReferenzObjektTyp.ObjektKennung
        Get
            Const sMethodName As String = "get_ObjektKennung"
            Static sParamNames(-1) As String
            Try
                ObjektKennung = fnv_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only String through fns_. Unlike ObjektKennung, it is converted to a String result.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IReferenzObjektTyp.ObjektEintrag
        Get
            Const sMethodName As String = "get_ObjektEintrag"
            Static sParamNames(-1) As String
            Try
                ObjektEintrag = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Object result with no parameters, the same shape as ObjektKennung.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IReferenzObjektTyp.ObjektKriterien
        Get
            Const sMethodName As String = "get_ObjektKriterien"
            Static sParamNames(-1) As String
            Try
                ObjektKriterien = fnv_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional. When it is omitted, Nothing is forwarded instead of an empty list.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IReferenzObjektTyp.RecordSetAusgabe
        Const sMethodName As String = "RecordSetAusgabe"
        Static sParamNames(0) As String
        sParamNames(0) = "sFelder"
        Try
            RecordSetAusgabe = fnv_vv(CheckRef, sMethodName, sParamNames, sFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' The session id is forwarded as a String through the string setter helper prc_vs, which is
    ''' the same helper the String property setters use.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IReferenzObjektTyp.OpenObject
        Const sMethodName As String = "OpenObject"
        Static sParamNames(0) As String
        sParamNames(0) = "sSessionId"
        Try
            prc_vs(CheckRef, sMethodName, sParamNames, sSessionId)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Takes no arguments and calls the parameterless procedure helper. The same call shape is used
    ''' by CloseRecordSet, Edit, Update and Delete, which differ only in their operation names.
    ''' </summary>
    Public Sub CloseObject() Implements IReferenzObjektTyp.CloseObject
        Const sMethodName As String = "CloseObject"
        Static sParamNames(-1) As String
        Try
            prc_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' All three parameters are optional Objects, so a caller can leave out any of them. Each
    ''' omitted one is forwarded as Nothing, and bNoReadFirst is not converted to Boolean here.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IReferenzObjektTyp.OpenRecordSet
        Const sMethodName As String = "OpenRecordSet"
        Static sParamNames(2) As String
        sParamNames(0) = "sWhere"
        sParamNames(1) = "sSortedBy"
        sParamNames(2) = "bNoReadFirst"
        Try
            ' Three arguments are sent, matching the three names in sParamNames in order: sWhere,
            ' sSortedBy, bNoReadFirst.
            prc_vvvvvv(CheckRef, sMethodName, sParamNames, sWhere, sSortedBy, bNoReadFirst)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Parameterless forwarder. Its name pairs it with OpenRecordSet, but nothing in this class
    ''' enforces that pairing.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IReferenzObjektTyp.CloseRecordSet
        Const sMethodName As String = "CloseRecordSet"
        Static sParamNames(-1) As String
        Try
            prc_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Returns an Integer through fnl_. It is the count-returning sibling of ObjektLeseFelder,
    ''' which returns Object.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IReferenzObjektTyp.ObjektLeseFelderAnzahl
        Const sMethodName As String = "ObjektLeseFelderAnzahl"
        Static sParamNames(-1) As String
        Try
            ObjektLeseFelderAnzahl = fnl_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Integer sibling of ObjektSchreibFelder, using the same fnl_ helper as
    ''' ObjektLeseFelderAnzahl.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IReferenzObjektTyp.ObjektSchreibFelderAnzahl
        Const sMethodName As String = "ObjektSchreibFelderAnzahl"
        Static sParamNames(-1) As String
        Try
            ObjektSchreibFelderAnzahl = fnl_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Parameterized property whose Set block is written before its Get block. Both take sFelder,
    ''' so reading and writing are keyed by the same argument.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IReferenzObjektTyp.RecordSet
        Set(ByVal Value As Object)
            ' The setter sends two names, sFelder then value, and forwards both as Objects.
            Const sMethodName As String = "put_RecordSet"
            Static sParamNames(1) As String
            sParamNames(0) = "sFelder"
            sParamNames(1) = "value"
            Try
                prc_vvvv(CheckRef, sMethodName, sParamNames, sFelder, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
        Get
            ' The getter sends only sFelder. The array upper bound differs from the setter's
            ' because the value travels only on writes.
            Const sMethodName As String = "get_RecordSet"
            Static sParamNames(0) As String
            sParamNames(0) = "sFelder"
            Try
                RecordSet = fnv_vv(CheckRef, sMethodName, sParamNames, sFelder)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe and the RecordSet getter: one optional Object is
    ''' forwarded, and an Object comes back.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IReferenzObjektTyp.Objekt
        Const sMethodName As String = "Objekt"
        Static sParamNames(0) As String
        sParamNames(0) = "sFelder"
        Try
            Objekt = fnv_vv(CheckRef, sMethodName, sParamNames, sFelder)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Read-only Object with no parameters. Any shape or type checking of the result is left to the
    ''' caller.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IReferenzObjektTyp.Liste
        Get
            Const sMethodName As String = "get_Liste"
            Static sParamNames(-1) As String
            Try
                Liste = fnv_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String. If the helper assigns to it, the caller's variable changes, so callers
    ''' should not pass a value they expect to stay the same.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IReferenzObjektTyp.FeldLesen
        Const sMethodName As String = "FeldLesen"
        Static sParamNames(1) As String
        sParamNames(0) = "Feld"
        sParamNames(1) = "Where"
        Try
            ' Where is passed as a String. This wrapper builds no part of it, so its content is
            ' taken exactly as the caller wrote it.
            FeldLesen = fnv_rsvs(CheckRef, sMethodName, sParamNames, Feld, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Felder stays Object, so it may be any list shape the helper accepts. Where is forwarded as a
    ''' String.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IReferenzObjektTyp.FelderLesen
        Const sMethodName As String = "FelderLesen"
        Static sParamNames(1) As String
        sParamNames(0) = "Felder"
        sParamNames(1) = "Where"
        Try
            FelderLesen = fnv_vvvs(CheckRef, sMethodName, sParamNames, Felder, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Identical call shape to FelderLesen, using the same fnv_vvvs helper with only the operation
    ''' name changed.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IReferenzObjektTyp.RecordSetLesen
        Const sMethodName As String = "RecordSetLesen"
        Static sParamNames(1) As String
        sParamNames(0) = "Felder"
        sParamNames(1) = "Where"
        Try
            RecordSetLesen = fnv_vvvs(CheckRef, sMethodName, sParamNames, Felder, Where)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Integer get/put pair sent as get_AbsolutePosition and put_AbsolutePosition. There is no
    ''' range check here, so an out-of-range position fails remotely, if anywhere.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IReferenzObjektTyp.AbsolutePosition
        Get
            Const sMethodName As String = "get_AbsolutePosition"
            Static sParamNames(-1) As String
            Try
                AbsolutePosition = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Integer)
            Const sMethodName As String = "put_AbsolutePosition"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                prc_vl(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean through fnb_. It is read fresh on each access and never cached.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements IReferenzObjektTyp.BOF
        Get
            Const sMethodName As String = "get_BOF"
            Static sParamNames(-1) As String
            Try
                BOF = fnb_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Integer read through fnl_ each time. Calling it in a loop condition repeats the remote call
    ''' on every iteration.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements IReferenzObjektTyp.Count
        Get
            Const sMethodName As String = "get_Count"
            Static sParamNames(-1) As String
            Try
                Count = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean read fresh through fnb_, the same helper BOF uses.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IReferenzObjektTyp.EOF
        Get
            Const sMethodName As String = "get_EOF"
            Static sParamNames(-1) As String
            Try
                EOF = fnb_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean with no setter in this class.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IReferenzObjektTyp.LockEdits
        Get
            Const sMethodName As String = "get_LockEdits"
            Static sParamNames(-1) As String
            Try
                LockEdits = fnb_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only String through fns_. NameConnection and NameRecordSet share this shape.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements IReferenzObjektTyp.NameEnvironment
        Get
            Const sMethodName As String = "get_NameEnvironment"
            Static sParamNames(-1) As String
            Try
                NameEnvironment = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    Public ReadOnly Property NameConnection() As String Implements IReferenzObjektTyp.NameConnection
        Get
            Const sMethodName As String = "get_NameConnection"
            Static sParamNames(-1) As String
            Try
                NameConnection = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String Implements IReferenzObjektTyp.NameRecordSet
        Get
            Const sMethodName As String = "get_NameRecordSet"
            Static sParamNames(-1) As String
            Try
                NameRecordSet = fns_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' The only Single-typed property. It uses fnf_ for reading and prc_vf for writing, so it must
    ''' not be switched to the Integer helpers without also changing its type.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IReferenzObjektTyp.PercentPosition
        Get
            Const sMethodName As String = "get_PercentPosition"
            Static sParamNames(-1) As String
            Try
                ' The helper's result is assigned to a Single. Under Option Strict Off, a
                ' narrowing conversion happens implicitly if the helper returns a wider type.
                PercentPosition = fnf_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
        Set(ByVal Value As Single)
            Const sMethodName As String = "put_PercentPosition"
            Static sParamNames(0) As String
            sParamNames(0) = "value"
            Try
                ' Value stays a Single on the way out. A fraction such as 37.5 is sent as it is
                ' and is not rounded here.
                prc_vf(CheckRef, sMethodName, sParamNames, Value)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean through fnb_.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IReferenzObjektTyp.Restartable
        Get
            Const sMethodName As String = "get_Restartable"
            Static sParamNames(-1) As String
            Try
                Restartable = fnb_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Integer read through fnl_. It is separate from Count and uses its own remote operation name.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IReferenzObjektTyp.RowCount
        Get
            Const sMethodName As String = "get_RowCount"
            Static sParamNames(-1) As String
            Try
                RowCount = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Declared Integer, not Boolean, unlike the other flag-like properties. It reads through fnl_,
    ''' so callers receive a number rather than True or False.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IReferenzObjektTyp.Updatable
        Get
            Const sMethodName As String = "get_Updatable"
            Static sParamNames(-1) As String
            Try
                Updatable = fnl_(CheckRef, sMethodName, sParamNames)
            Catch s As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Function with no parameters that returns an Integer through fnl_. Each call is a new remote
    ''' call, so two calls may return different values.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IReferenzObjektTyp.NummerZiehen
        Const sMethodName As String = "NummerZiehen"
        Static sParamNames(-1) As String
        Try
            NummerZiehen = fnl_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Function

    ''' <summary>
    ''' Parameterless forwarder to the remote "Edit" operation.
    ''' </summary>
    Public Sub Edit() Implements IReferenzObjektTyp.Edit
        Const sMethodName As String = "Edit"
        Static sParamNames(-1) As String
        Try
            prc_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' nNummer is optional Object and forwarded as-is, so Nothing is sent when it is omitted. This
    ''' is the only member here that passes a number value outward.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IReferenzObjektTyp.AddNew
        Const sMethodName As String = "AddNew"
        Static sParamNames(0) As String
        sParamNames(0) = "nNummer"
        Try
            prc_vv(CheckRef, sMethodName, sParamNames, nNummer)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Parameterless forwarder to the remote "Update" operation.
    ''' </summary>
    Public Sub Update() Implements IReferenzObjektTyp.Update
        Const sMethodName As String = "Update"
        Static sParamNames(-1) As String
        Try
            prc_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Parameterless forwarder to the remote "Delete" operation. This wrapper asks for no
    ''' confirmation and takes no key.
    ''' </summary>
    Public Sub Delete() Implements IReferenzObjektTyp.Delete
        Const sMethodName As String = "Delete"
        Static sParamNames(-1) As String
        Try
            prc_(CheckRef, sMethodName, sParamNames)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer, while KennungLesen stays an optional Object that becomes Nothing
    ''' when omitted. Negative and zero counts are passed through unchecked.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IReferenzObjektTyp.Move
        Const sMethodName As String = "Move"
        Static sParamNames(1) As String
        sParamNames(0) = "nZeilen"
        sParamNames(1) = "KennungLesen"
        Try
            prc_vlvv(CheckRef, sMethodName, sParamNames, nZeilen, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
    ''' Object, forwarded through prc_vv under their own operation names.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IReferenzObjektTyp.MoveFirst
        Const sMethodName As String = "MoveFirst"
        Static sParamNames(0) As String
        sParamNames(0) = "KennungLesen"
        Try
            prc_vv(CheckRef, sMethodName, sParamNames, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IReferenzObjektTyp.MoveLast
        Const sMethodName As String = "MoveLast"
        Static sParamNames(0) As String
        sParamNames(0) = "KennungLesen"
        Try
            prc_vv(CheckRef, sMethodName, sParamNames, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Same single-argument shape as MoveFirst. KennungLesen is not converted to Boolean before it
    ''' is sent.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IReferenzObjektTyp.MoveNext
        Const sMethodName As String = "MoveNext"
        Static sParamNames(0) As String
        sParamNames(0) = "KennungLesen"
        Try
            prc_vv(CheckRef, sMethodName, sParamNames, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IReferenzObjektTyp.MovePrevious
        Const sMethodName As String = "MovePrevious"
        Static sParamNames(0) As String
        sParamNames(0) = "KennungLesen"
        Try
            prc_vv(CheckRef, sMethodName, sParamNames, KennungLesen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' nZeilen is required here, unlike KennungLesen in the Move methods, and goes through the
    ''' Integer setter helper prc_vl.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IReferenzObjektTyp.Requery
        Const sMethodName As String = "Requery"
        Static sParamNames(0) As String
        sParamNames(0) = "nZeilen"
        Try
            prc_vl(CheckRef, sMethodName, sParamNames, nZeilen)
        Catch s As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(s.p_description, -2146828288 + s.number)
        End Try

    End Sub

    ''' <summary>
    ''' Overrides only so that the Implements clause can bind the interface member. Both accessors
    ''' delegate straight to PCSObject and add no error conversion.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IReferenzObjektTyp.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef: it exposes the base NoDestroy through IReferenzObjektTyp
    ''' without changing its behaviour.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IReferenzObjektTyp.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM because its Record return type is not COM-visible. .NET callers use it to
    ''' get all twelve fields in one remote call instead of twelve property reads.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Upper bound 11 gives twelve slots, all starting as Nothing. A slot the remote call
        ' leaves unset therefore stays Nothing and is converted as such below.
        Dim oParams(11) As Object

        ' Array elements passed to ByRef parameters are written back in place, so after this call
        ' each oParams(i) holds the value returned for the i-th name in ReferenzObjektTypLesen.
        ReferenzObjektTypLesen(oParams(0), oParams(1), oParams(2), oParams(3), oParams(4), oParams(5), oParams(6), oParams(7), oParams(8), oParams(9), oParams(10), oParams(11))

        ' Assigning through the function name fills the implicit return value, which is a fresh
        ' Record, field by field.
        With RecordLesen
            ' Convert.ToInt32 turns Nothing into 0 and parses a numeric string such as "7" into 7.
            ' A non-numeric string throws FormatException, which is not converted to a
            ' COMException here.
            .nNummer = Convert.ToInt32(oParams(0))
            ' Convert.ToString turns Nothing into an empty string, so string fields of the Record
            ' are never Nothing after this method.
            .sKennung = Convert.ToString(oParams(1))
            .lNachrichtenTypVariantenNr = Convert.ToInt32(oParams(2))
            .lSequenzNr = Convert.ToInt32(oParams(3))
            .sTabellenNameDB = Convert.ToString(oParams(4))
            .sTabellenNameAnzeige = Convert.ToString(oParams(5))
            .sFeldInNachricht = Convert.ToString(oParams(6))
            .lObjektID = Convert.ToInt32(oParams(7))
            .sVerarbeitungsArt = Convert.ToString(oParams(8))
            ' Convert.ToBoolean turns Nothing into False and a numeric value of 0 into False. It
            ' accepts the strings "True" and "False" but throws FormatException on other text.
            .bKonfliktManagement = Convert.ToBoolean(oParams(9))
            .lFehlerNr = Convert.ToInt32(oParams(10))
            .lAnzahlIdFelder = Convert.ToInt32(oParams(11))
        End With

    End Function

    ''' <summary>
    ''' Hidden from COM because it takes a Record. It writes every Record field except nNummer,
    ''' which ReferenzObjektTypSchreiben has no slot for.
    ''' </summary>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        Dim o As Object

        ' The string field is boxed into a separate variable first, but it is passed in the same
        ' position it would otherwise take. The value sent does not change because of this step.
        o = CObj(r.sKennung)

        ' Value-type fields are boxed with CObj, while the string fields widen to Object
        ' implicitly. The positional order must match ReferenzObjektTypSchreiben, because every
        ' parameter there is Object and a misplaced argument would still compile.
        ReferenzObjektTypSchreiben(o, CObj(r.lNachrichtenTypVariantenNr), CObj(r.lSequenzNr), r.sTabellenNameDB, r.sTabellenNameAnzeige, r.sFeldInNachricht, CObj(r.lObjektID), r.sVerarbeitungsArt, CObj(r.bKonfliktManagement), CObj(r.lFehlerNr), CObj(r.lAnzahlIdFelder))

    End Sub
End Class
