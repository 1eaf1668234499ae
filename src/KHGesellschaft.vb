' Exposes a COM-visible object in which every public member forwards its work to ClntOrbHelper,
' passing CheckRef from PCSObject, an operation name string, an array of formal parameter names
' and the argument values. The class keeps no field data of its own beyond two constants, so each
' read or write of a property is a separate helper call. Every member uses the same shape: a
' Static name array, one helper call, and a catch that turns PCSVBException into a COMException
' with an offset error code. Members fall into a bulk by-reference read and a bulk by-value write
' of the record, per-field properties, field metadata, record-set opening, navigation and editing,
' key and certificate calls, and object open and close. The Record structure, RecordLesen and
' RecordSchreiben give .NET callers a typed wrapper over the bulk read and write and are hidden
' from COM.
Imports System.Runtime.InteropServices

''' <summary>
''' The fixed Guid and ProgId are what COM registration and creation use, so changing either breaks
''' existing registrations and late-bound callers. ClassInterfaceType.None stops COM interop from
''' generating a class interface, which leaves IKHGesellschaft, named as the default interface, as
''' the surface COM clients bind to.
''' </summary>
<ComVisible(True)>
<Guid("09695A00-ADF8-54C3-BD6E-7A6CBD26FD03")>
<ProgId("PriteRia.KHGesellschaft")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IKHGesellschaft))>
Public NotInheritable Class KHGesellschaft
    Inherits PCSObject
    Implements IKHGesellschaft

    ''' <summary>
    ''' The type identifier that getId hands back unchanged; it is distinct from the plain class
    ''' name held in _sClassName.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/KHGesellschaft:1.0"
    Private Const _sClassName As String = "KHGesellschaft"
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function
    ''' <summary>
    ''' Overrides the base class property so that PCSObject receives the fixed name "KHGesellschaft"
    ''' rather than one it computes itself.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property


    ''' <summary>
    ''' isStruktur has no declared type, so it is Object, and it is Nothing when omitted; that
    ''' Nothing is still sent in its position rather than being dropped.
    ''' </summary>
    Public Function Export(Optional isStruktur = Nothing) As Object Implements IKHGesellschaft.Export
        ' A Static local in an instance member is created once per instance and reused on later
        ' calls, so the name array is not rebuilt each time; it is shared across calls and must
        ' therefore not be altered. Its entries must match the values passed, in number and order:
        ' here one name for one value.
        Static asFormalParameterNames() As String = New String() {"isStruktur"}
        Try
            ' The helper's result becomes the return value as is, with no conversion or check
            ' here.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", asFormalParameterNames, isStruktur)
        Catch e As PCSVBException
            ' The helper's error number is added to -2146828288, which is 0x800A0000 read as a
            ' signed 32-bit value; error number 5 therefore reaches the COM client as -2146828283
            ' (0x800A0005), with the helper's description as the message. Every member below
            ' translates errors in exactly this way.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' The operation string is "_Import", with a leading underscore, so it differs from the member
    ''' name; a search for the operation by its VB name will not find it. vVorgabe is required and
    ''' vDummy defaults to Nothing, and both are passed by value.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe, Optional vDummy = Nothing) Implements IKHGesellschaft.Import
        Static asFormalParameterNames() As String = New String() {"vVorgabe", "vDummy"}
        Try
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", asFormalParameterNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in the
    ''' operation name they send; each returns the helper's result untyped.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IKHGesellschaft.ObjektLeseFelder
        ' An upper bound of -1 declares an array with zero elements, matching the zero arguments
        ' sent; the helper still receives an array, so every call has the same shape.
        Static asFormalParameterNames(-1) As String
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Its count is not derived locally from this result: ObjektSchreibFelderAnzahl further down
    ''' asks for it through a separate operation.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IKHGesellschaft.ObjektSchreibFelder
        Static asFormalParameterNames(-1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IKHGesellschaft.ObjektIdentifikationsFelder
        Static asFormalParameterNames(-1) As String
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' All sixteen parameters are Optional ByRef, so a caller can pass only the values it wants;
    ''' whatever the helper writes back lands in the caller's variables, while writes to omitted
    ''' ones go to the default value and are lost. RecordLesen below passes all sixteen in order to
    ''' fill a whole Record with one call.
    ''' </summary>
    Public Sub KrankenhausgesellschaftLesen(Optional ByRef nNummer = Nothing, Optional ByRef sIK = Nothing, Optional ByRef sName = Nothing, Optional ByRef sStraße = Nothing, Optional ByRef sPLZ = Nothing, Optional ByRef sOrt = Nothing, Optional ByRef sTelefon = Nothing, Optional ByRef sHinweis = Nothing, Optional ByRef sAnsprechpartner = Nothing, Optional ByRef sAnsprechpartnerDirektruf = Nothing, Optional ByRef sAnsprechpartnerTelefon = Nothing, Optional ByRef sAnsprechpartnerFax = Nothing, Optional ByRef sAnsprechpartnerVertreter = Nothing, Optional ByRef vBindungen = Nothing, Optional ByRef lInhausPartner = Nothing, Optional ByRef lKommunikationsPartner = Nothing) Implements IKHGesellschaft.KrankenhausgesellschaftLesen
        ' Sixteen names in the same order as the sixteen values at the call below; adding or
        ' moving a field means changing this array, the signature, the call, Record and
        ' RecordLesen together.
        Static asFormalParameterNames() As String = New String() {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vBindungen", "lInhausPartner", "lKommunikationsPartner"}
        Try
            ' Here the parameter name string keeps the ß ("sStraße"), whereas the Straße
            ' property's operation strings spell it "Strasse".
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "KrankenhausgesellschaftLesen", asFormalParameterNames, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon,
                            sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon,
                            sAnsprechpartnerFax, sAnsprechpartnerVertreter, vBindungen, lInhausPartner,
                            lKommunikationsPartner)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the four added and modified stamps in one call through ByRef slots; the four
    ''' read-only properties further down each ask for one stamp through its own operation, so
    ''' reading all four through them costs four helper calls instead of one.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt = Nothing, Optional ByRef sBenutzerHinzugefügt = Nothing, Optional ByRef sZeitModifiziert = Nothing, Optional ByRef sBenutzerModifiziert = Nothing) Implements IKHGesellschaft.ModifikationsNachweisLesen
        ' The parameter names keep the umlaut ("sZeitHinzugefügt"), while the matching property
        ' operations send "get_ZeitHinzugefuegt" and "get_BenutzerHinzugefuegt".
        Static asFormalParameterNames() As String = New String() {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", asFormalParameterNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Takes twelve by-value optionals; nNummer, vBindungen, lInhausPartner and
    ''' lKommunikationsPartner from the bulk read have no counterpart here, so this operation never
    ''' sends them. An omitted argument is still sent as Nothing in its position.
    ''' </summary>
    Public Sub KrankenhausgesellschaftSchreiben(Optional sIK = Nothing, Optional sName = Nothing, Optional sStraße = Nothing, Optional sPLZ = Nothing, Optional sOrt = Nothing, Optional sTelefon = Nothing, Optional sHinweis = Nothing, Optional sAnsprechpartner = Nothing, Optional sAnsprechpartnerDirektruf = Nothing, Optional sAnsprechpartnerTelefon = Nothing, Optional sAnsprechpartnerFax = Nothing, Optional sAnsprechpartnerVertreter = Nothing) Implements IKHGesellschaft.KrankenhausgesellschaftSchreiben
        ' Twelve names for the twelve values, in signature order, which also matches the order in
        ' which RecordSchreiben passes Record's fields.
        Static asFormalParameterNames() As String = New String() {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter"}
        Try
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "KrankenhausgesellschaftSchreiben", asFormalParameterNames, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis,
                            sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax,
                            sAnsprechpartnerVertreter)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Has no setter, so the number cannot be changed through this property; the helper's Integer
    ''' result is returned unchanged.
    ''' </summary>
    ReadOnly Property Nummer() As Integer Implements IKHGesellschaft.Nummer
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' The operation string replaces ü with ue ("get_ZeitHinzugefuegt") while the member keeps the
    ''' umlaut, so a rename must keep the two spellings apart.
    ''' </summary>
    ReadOnly Property ZeitHinzugefügt() As String Implements IKHGesellschaft.ZeitHinzugefügt
        Get
            Static asFormalParameterNames(-1) As String
            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property


    ''' <summary>
    ''' Uses the same ue spelling in its operation string as ZeitHinzugefügt; ZeitModifiziert and
    ''' BenutzerModifiziert below need no transliteration.
    ''' </summary>
    ReadOnly Property BenutzerHinzugefügt() As String Implements IKHGesellschaft.BenutzerHinzugefügt
        Get
            Static asFormalParameterNames(-1) As String
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property ZeitModifiziert() As String Implements IKHGesellschaft.ZeitModifiziert
        Get
            Static asFormalParameterNames(-1) As String
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property BenutzerModifiziert() As String Implements IKHGesellschaft.BenutzerModifiziert
        Get
            Static asFormalParameterNames(-1) As String
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' A read-write pair: the getter sends "get_IK" with no arguments and the setter sends "put_IK"
    ''' with the new value. The two are separate calls, so reading the value back after setting it
    ''' costs a second helper call.
    ''' </summary>
    Public Property IK() As String Implements IKHGesellschaft.IK
        Get
            Static asFormalParameterNames(-1) As String
            Try
                IK = ClntOrbHelper.fns_(CheckRef, "get_IK", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            ' Setter name arrays use the lowercase string "value"; it is this string, not the VB
            ' parameter identifier, that the helper receives.
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_IK", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property Name() As String Implements IKHGesellschaft.Name
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Name = ClntOrbHelper.fns_(CheckRef, "get_Name", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Name", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The operation strings spell the ß as ss ("get_Strasse", "put_Strasse"), unlike the property
    ''' name and unlike the "sStraße" entry in the bulk read and write name arrays.
    ''' </summary>
    Public Property Straße() As String Implements IKHGesellschaft.Straße
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Straße = ClntOrbHelper.fns_(CheckRef, "get_Strasse", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Strasse", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property PLZ() As String Implements IKHGesellschaft.PLZ
        Get
            Static asFormalParameterNames(-1) As String
            Try
                PLZ = ClntOrbHelper.fns_(CheckRef, "get_PLZ", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_PLZ", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property Ort() As String Implements IKHGesellschaft.Ort
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Ort = ClntOrbHelper.fns_(CheckRef, "get_Ort", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Ort", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property Telefon() As String Implements IKHGesellschaft.Telefon
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Telefon = ClntOrbHelper.fns_(CheckRef, "get_Telefon", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Telefon", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property Hinweis() As String Implements IKHGesellschaft.Hinweis
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Hinweis = ClntOrbHelper.fns_(CheckRef, "get_Hinweis", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Hinweis", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property


    ''' <summary>
    ''' The member and its operation strings capitalise the P ("AnsprechPartner"), unlike the
    ''' sAnsprechpartner parameter of the bulk read and write. VB ignores case for the member name,
    ''' but the operation string is passed exactly as written.
    ''' </summary>
    Public Property AnsprechPartner() As String Implements IKHGesellschaft.AnsprechPartner
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AnsprechPartner = ClntOrbHelper.fns_(CheckRef, "get_AnsprechPartner", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechPartner", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property
    Public Property AnsprechpartnerDirektruf() As String Implements IKHGesellschaft.AnsprechpartnerDirektruf
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AnsprechpartnerDirektruf = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerDirektruf", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerDirektruf", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property AnsprechpartnerTelefon() As String Implements IKHGesellschaft.AnsprechpartnerTelefon
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AnsprechpartnerTelefon = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerTelefon", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerTelefon", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property AnsprechpartnerFax() As String Implements IKHGesellschaft.AnsprechpartnerFax
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AnsprechpartnerFax = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerFax", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerFax", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    Public Property AnsprechpartnerVertreter() As String Implements IKHGesellschaft.AnsprechpartnerVertreter
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AnsprechpartnerVertreter = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerVertreter", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As String)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerVertreter", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Read-only and untyped; it appears among the bulk read's outputs but is absent from
    ''' KrankenhausgesellschaftSchreiben, so no member here sends it back.
    ''' </summary>
    ReadOnly Property Bindungen() As Object Implements IKHGesellschaft.Bindungen
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Bindungen = ClntOrbHelper.fnv_(CheckRef, "get_Bindungen", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Integer that, like KommunikationsPartner below, is an output of the bulk read but
    ''' not an input to the bulk write.
    ''' </summary>
    ReadOnly Property InhausPartner() As Integer Implements IKHGesellschaft.InhausPartner
        Get
            Static asFormalParameterNames(-1) As String
            Try
                InhausPartner = ClntOrbHelper.fnl_(CheckRef, "get_InhausPartner", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property KommunikationsPartner() As Integer Implements IKHGesellschaft.KommunikationsPartner
        Get
            Static asFormalParameterNames(-1) As String
            Try
                KommunikationsPartner = ClntOrbHelper.fnl_(CheckRef, "get_KommunikationsPartner", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' As the Default property, obj("X") in VB reads or writes a field by name. The getter sends
    ''' only the name; the setter sends the name and then the value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKHGesellschaft.Feld
        Get
            Static asFormalParameterNames() As String = New String() {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", asFormalParameterNames, sFeldName)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
        Set(ByVal Value As Object)
            ' The name comes before the value both in this array and in the call, which follows
            ' the property's index-then-value shape; swapping the two would pair each value with
            ' the wrong name.
            Static asFormalParameterNames() As String = New String() {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", asFormalParameterNames, sFeldName, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
    End Property

    ''' <summary>
    ''' Returned untyped as Object, whereas ObjektEintrag below comes back as a String.
    ''' </summary>
    ReadOnly Property ObjektKennung() As Object Implements IKHGesellschaft.ObjektKennung
        Get
            Static asFormalParameterNames(-1) As String
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property ObjektEintrag() As String Implements IKHGesellschaft.ObjektEintrag
        Get
            Static asFormalParameterNames(-1) As String
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property ObjektKriterien() As Object Implements IKHGesellschaft.ObjektKriterien
        Get
            Static asFormalParameterNames(-1) As String
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' sFelder is an untyped optional passed by value; when it is omitted, Nothing is sent in its
    ''' place.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object Implements IKHGesellschaft.RecordSetAusgabe
        Static asFormalParameterNames() As String = New String() {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", asFormalParameterNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' An argument-free call whose operation string spells ü as ue ("SchluesselAbholen");
    ''' SchlüsselBeantragen below has the same shape.
    ''' </summary>
    Public Sub SchlüsselAbholen() Implements IKHGesellschaft.SchlüsselAbholen
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "SchluesselAbholen", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub SchlüsselBeantragen() Implements IKHGesellschaft.SchlüsselBeantragen
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "SchluesselBeantragen", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' The operation string replaces both umlauts, ü and Ü, with ue and Ue
    ''' ("CoCoNetSchluesselUebernehmen").
    ''' </summary>
    Public Sub CoCoNetSchlüsselÜbernehmen() Implements IKHGesellschaft.CoCoNetSchlüsselÜbernehmen
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "CoCoNetSchluesselUebernehmen", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' The file content array is required and passed ByRef, so the caller sees whatever the helper
    ''' leaves in the variable after the call.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array) Implements IKHGesellschaft.ZertifikatSchlüsselAusDateiEinlesen
        Static asFormalParameterNames() As String = New String() {"vDateiInhalt"}
        Try
            ClntOrbHelper.prc_ray(CheckRef, "ZertifikatSchluesselAusDateiEinlesen", asFormalParameterNames, vDateiInhalt)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the session id as its only argument. No local state records whether an object or
    ''' record set is open, so the order of OpenObject, CloseObject, OpenRecordSet and
    ''' CloseRecordSet is not checked here.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKHGesellschaft.OpenObject
        Static asFormalParameterNames() As String = New String() {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", asFormalParameterNames, sSessionId)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub CloseObject() Implements IKHGesellschaft.CloseObject
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' All three arguments are untyped optionals passed by value, so an omitted sWhere, sSortedBy
    ''' or bNoReadFirst is sent as Nothing in its position; three values and three names, in the
    ''' same order.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements IKHGesellschaft.OpenRecordSet
        Static asFormalParameterNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", asFormalParameterNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub CloseRecordSet() Implements IKHGesellschaft.CloseRecordSet
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Returns an Integer count from its own operation rather than counting the ObjektLeseFelder
    ''' result locally.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IKHGesellschaft.ObjektLeseFelderAnzahl
        Static asFormalParameterNames(-1) As String
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IKHGesellschaft.ObjektSchreibFelderAnzahl
        Static asFormalParameterNames(-1) As String
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' A parameterized property: the getter sends sFelder alone and the setter sends sFelder and
    ''' then the assigned value. The Set accessor is written before Get, which has no effect in VB.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object Implements IKHGesellschaft.RecordSet
        Set(ByVal Value As Object)
            Static asFormalParameterNames() As String = New String() {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", asFormalParameterNames, sFelder, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
        Get
            Static asFormalParameterNames() As String = New String() {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", asFormalParameterNames, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get

    End Property

    ''' <summary>
    ''' Takes the same single optional sFelder as RecordSetAusgabe and sends it the same way, but to
    ''' the "Objekt" operation.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder = Nothing) As Object Implements IKHGesellschaft.Objekt
        Static asFormalParameterNames() As String = New String() {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", asFormalParameterNames, sFelder)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ReadOnly Property Liste() As Object Implements IKHGesellschaft.Liste
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Feld is a ByRef String, so the call can change the caller's variable, while Where goes by
    ''' value; the helper's result is returned untyped.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKHGesellschaft.FeldLesen
        Static asFormalParameterNames() As String = New String() {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", asFormalParameterNames, Feld, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function


    ''' <summary>
    ''' Felder is an untyped by-value argument and Where a String; FelderLesen and RecordSetLesen
    ''' below send identical argument shapes and differ only in the operation name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKHGesellschaft.FelderLesen
        Static asFormalParameterNames() As String = New String() {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", asFormalParameterNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKHGesellschaft.RecordSetLesen
        Static asFormalParameterNames() As String = New String() {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", asFormalParameterNames, Felder, Where)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Read and set through separate operations; the setter sends the Integer under the name
    ''' "value", and no range is checked before it is sent.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IKHGesellschaft.AbsolutePosition
        Set(ByVal Value As Integer)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
        Get
            Static asFormalParameterNames(-1) As String
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property


    ReadOnly Property BOF() As Boolean Implements IKHGesellschaft.BOF
        Get
            Static asFormalParameterNames(-1) As String
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount below are fetched through separate operations, and nothing in this class
    ''' relates or compares the two.
    ''' </summary>
    ReadOnly Property Count() As Integer Implements IKHGesellschaft.Count
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property EOF() As Boolean Implements IKHGesellschaft.EOF
        Get
            Static asFormalParameterNames(-1) As String
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean; no member in this class sets it.
    ''' </summary>
    ReadOnly Property LockEdits() As Boolean Implements IKHGesellschaft.LockEdits
        Get
            Static asFormalParameterNames(-1) As String
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are read-only strings, and each one costs
    ''' its own helper call.
    ''' </summary>
    ReadOnly Property NameEnvironment() As String Implements IKHGesellschaft.NameEnvironment
        Get
            Static asFormalParameterNames(-1) As String
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property NameConnection() As String Implements IKHGesellschaft.NameConnection
        Get
            Static asFormalParameterNames(-1) As String
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property NameRecordSet() As String Implements IKHGesellschaft.NameRecordSet
        Get
            Static asFormalParameterNames(-1) As String
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Typed as Single, so a value such as 50.5 is sent as a Single; nothing here checks its range
    ''' before sending it.
    ''' </summary>
    Public Property PercentPosition() As Single Implements IKHGesellschaft.PercentPosition
        Set(ByVal Value As Single)
            Static asFormalParameterNames() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", asFormalParameterNames, Value)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Set
        Get
            Static asFormalParameterNames(-1) As String
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property Restartable() As Boolean Implements IKHGesellschaft.Restartable
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ReadOnly Property RowCount() As Integer Implements IKHGesellschaft.RowCount
        Get
            Static asFormalParameterNames(-1) As String
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Returned as an Integer, not a Boolean, unlike BOF, EOF, LockEdits and Restartable.
    ''' </summary>
    ReadOnly Property Updatable() As Integer Implements IKHGesellschaft.Updatable
        Get
            Static asFormalParameterNames(-1) As String
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", asFormalParameterNames)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Takes no arguments and returns an Integer; the result is not cached here, so each call sends
    ''' a fresh request.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKHGesellschaft.NummerZiehen
        Static asFormalParameterNames(-1) As String
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    Public Sub Edit() Implements IKHGesellschaft.Edit
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' nNummer is an untyped optional; when it is omitted, Nothing is sent in its place.
    ''' </summary>
    Public Sub AddNew(Optional nNummer = Nothing) Implements IKHGesellschaft.AddNew
        Static asFormalParameterNames() As String = New String() {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", asFormalParameterNames, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub Update() Implements IKHGesellschaft.Update
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub Delete() Implements IKHGesellschaft.Delete
        Static asFormalParameterNames(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", asFormalParameterNames)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer whose sign is not restricted here; KennungLesen is an untyped
    ''' optional, and it is the only argument of the four Move variants below.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IKHGesellschaft.Move
        Static asFormalParameterNames() As String = New String() {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", asFormalParameterNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveFirst(Optional KennungLesen = Nothing) Implements IKHGesellschaft.MoveFirst
        Static asFormalParameterNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", asFormalParameterNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveLast(Optional KennungLesen = Nothing) Implements IKHGesellschaft.MoveLast
        Static asFormalParameterNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", asFormalParameterNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveNext(Optional KennungLesen = Nothing) Implements IKHGesellschaft.MoveNext
        Static asFormalParameterNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", asFormalParameterNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MovePrevious(Optional KennungLesen = Nothing) Implements IKHGesellschaft.MovePrevious
        Static asFormalParameterNames() As String = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", asFormalParameterNames, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Sends an Integer under the same parameter name, "nZeilen", that Move uses.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKHGesellschaft.Requery
        Static asFormalParameterNames() As String = New String() {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", asFormalParameterNames, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Overrides only so that the interface member is routed to PCSObject: both accessors delegate
    ''' straight to MyBase, so the behaviour is entirely that of the base class.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IKHGesellschaft.StringRef
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
        Get
            StringRef = MyBase.StringRef
        End Get
    End Property
    ''' <summary>
    ''' Same pattern as StringRef: implements the interface member and delegates both accessors to
    ''' the base class.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IKHGesellschaft.NoDestroy
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
    End Property
    ''' <summary>
    ''' A .NET container for the sixteen bulk-read values, hidden from COM and marked Serializable.
    ''' Every field is Object, so the values returned by the helper are stored without conversion.
    ''' </summary>
    <Serializable()>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public nNummer As Object
        Public sIK As Object
        Public sName As Object
        Public sStraße As Object
        Public sPLZ As Object
        Public sOrt As Object
        Public sTelefon As Object
        Public sHinweis As Object
        Public sAnsprechpartner As Object
        Public sAnsprechpartnerDirektruf As Object
        Public sAnsprechpartnerTelefon As Object
        Public sAnsprechpartnerFax As Object
        Public sAnsprechpartnerVertreter As Object
        Public vBindungen As Object
        Public lInhausPartner As Object
        Public lKommunikationsPartner As Object
    End Structure
    ''' <summary>
    ''' Hidden from COM, as Record is. It fills a Record from a single KrankenhausgesellschaftLesen
    ''' call by passing array elements ByRef, so the values the helper writes back land directly in
    ''' the array.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Function RecordLesen() As Record
        ' An upper bound of 15 gives sixteen elements, indices 0 to 15, one for each ByRef
        ' parameter in signature order.
        Dim parms(15) As Object
        KrankenhausgesellschaftLesen(parms(0),
        parms(1),
        parms(2),
        parms(3),
        parms(4),
        parms(5),
        parms(6),
        parms(7),
        parms(8),
        parms(9),
        parms(10),
        parms(11),
        parms(12),
        parms(13),
        parms(14),
        parms(15))
        ' Copies the slots in parameter order: slot 0 is nNummer and slot 15 is
        ' lKommunikationsPartner. The indices must move with any change to the parameter list.
        RecordLesen.nNummer = parms(0)
        RecordLesen.sIK = parms(1)
        RecordLesen.sName = parms(2)
        RecordLesen.sStraße = parms(3)
        RecordLesen.sPLZ = parms(4)
        RecordLesen.sOrt = parms(5)
        RecordLesen.sTelefon = parms(6)
        RecordLesen.sHinweis = parms(7)
        RecordLesen.sAnsprechpartner = parms(8)
        RecordLesen.sAnsprechpartnerDirektruf = parms(9)
        RecordLesen.sAnsprechpartnerTelefon = parms(10)
        RecordLesen.sAnsprechpartnerFax = parms(11)
        RecordLesen.sAnsprechpartnerVertreter = parms(12)
        RecordLesen.vBindungen = parms(13)
        RecordLesen.lInhausPartner = parms(14)
        RecordLesen.lKommunikationsPartner = parms(15)
    End Function
    ''' <summary>
    ''' Sends twelve of Record's sixteen fields. nNummer, vBindungen, lInhausPartner and
    ''' lKommunikationsPartner are not passed, so a Record from RecordLesen can be passed back
    ''' without those four being sent.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Sub RecordSchreiben(ByVal r As Record)
        Dim o = r.sIK
        KrankenhausgesellschaftSchreiben(o,
        r.sName,
        r.sStraße,
        r.sPLZ,
        r.sOrt,
        r.sTelefon,
        r.sHinweis,
        r.sAnsprechpartner,
        r.sAnsprechpartnerDirektruf,
        r.sAnsprechpartnerTelefon,
        r.sAnsprechpartnerFax,
        r.sAnsprechpartnerVertreter)
    End Sub

End Class
