' Wraps one object reference, obtained through CheckRef(), behind the COM-visible IKrankenkasse302
' interface. Each member except StringRef and NoDestroy hands three things to a ClntOrbHelper
' call: that reference, a fixed operation name, and an array of parameter names followed by the
' arguments. It then returns whatever the call returns. The class holds no fields besides
' constants and per-member name arrays, so every value comes from a fresh call, and later calls
' reach the same reference that earlier ones did. A PCSVBException is rethrown as a COMException
' whose HRESULT is a fixed base plus the exception's number. The .NET-only RecordLesen and
' RecordSchreiben move the fourteen read values and thirteen written values through the Record
' structure.
Imports VBClient
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the
''' IKrankenkasse302 members. The ProgId lets late-bound callers create the class by name. Members
''' marked ComVisible(False) further down stay reachable from .NET code only. Changing the Guid or
''' ProgId breaks existing COM registrations of the class.
''' </summary>
<ComVisible(True), System.Runtime.InteropServices.Guid("32A9F26D-3FB8-5EC6-B963-EF2A6242A093"), ProgId("PriteRia.Krankenkasse302"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKrankenkasse302))>
Public NotInheritable Class Krankenkasse302
    Inherits IXRORIOObject
    Implements IKrankenkasse302

    ''' <summary>
    ''' Fixed identifier in IDL repository-id form, reported by getId. It is the same for every
    ''' instance and does not depend on anything behind the reference.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/Krankenkasse302:1.0"

    ''' <summary>
    ''' Returns the constant directly, with no CheckRef() or helper call, so this member works even
    ''' when the other members would fail.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Private Const _sClassName As String = "Krankenkasse302"

    ''' <summary>
    ''' Hands the literal class name to the base type; the constant is a plain string, so renaming
    ''' the class does not update it.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' The optional isStruktur is forwarded even when omitted, then as Nothing. The result is an
    ''' untyped Object, so callers must check its runtime type themselves.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKrankenkasse302.Export
        ' Static, so this name array is built once per instance on first use and reused after
        ' that. Its entries name the arguments in the order they are passed below. A parameter
        ' that is added, removed or renamed must be changed in both places.
        Static asParams() As String = {"isStruktur"}
        Try
            ' CheckRef() is evaluated before the helper runs, on every call. The helper's name
            ' changes with the count and kind of arguments passed, as prc_, prc_vv and prc_vvvv
            ' show for zero, one and two. A signature change must therefore switch to the helper
            ' that fits the new argument list.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", asParams, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated; any other exception passes through unchanged. The
            ' HRESULT is the fixed base plus ex.number, so number 5 gives -2146828288 + 5 =
            ' -2146828283, and the description text is carried over. Every member below repeats
            ' this mapping.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The operation name sent is "_Import", not "Import", while the parameter names stay vVorgabe
    ''' and vDummy. Only the string literal decides what is requested, so the .NET and COM member
    ''' name can differ from it. vDummy is sent as Nothing when left out.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKrankenkasse302.Import
        Static asParams() As String = {"vVorgabe", "vDummy"}
        Try
            Call ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", asParams, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments and passes an empty name array, so the helper gets zero names for zero
    ''' arguments. The result is an untyped Object.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IKrankenkasse302.ObjektLeseFelder
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IKrankenkasse302.ObjektSchreibFelder
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape again, sending the ObjektIdentifikationsFelder operation name.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenkasse302.ObjektIdentifikationsFelder
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All fourteen parameters are ByRef Object, so values produced by the call are written back
    ''' into the caller's variables. A caller that wants only a few fields can name those and leave
    ''' the rest out. VB then passes temporaries for the omitted ones and discards whatever lands in
    ''' them. RecordLesen depends on this exact order, nNummer first and vNachrichten last.
    ''' </summary>
    Public Sub Krankenkasse302Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichten As Object = Nothing)
        ' sStraße keeps the ß here, unlike the "Strasse" spelling in the Straße property's
        ' operation names.
        Static asParams() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "Krankenkasse302Lesen", asParams, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same ByRef write-back as Krankenkasse302Lesen, for four values in one helper call.
    ''' The four read-only properties with matching names below fetch values one operation at a time
    ''' instead.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Static asParams() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", asParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes thirteen ByVal values and has no number parameter, so no number is sent by this call.
    ''' An omitted argument arrives as Nothing, just as an explicit Nothing would, so the two cases
    ''' look identical once sent.
    ''' </summary>
    Public Sub Krankenkasse302Schreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, Optional ByVal sAnsprechpartnerFax As Object = Nothing, Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, Optional ByVal vNachrichten As Object = Nothing)
        Static asParams() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
        Try
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "Krankenkasse302Schreiben", asParams, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only: no put_Nummer operation is ever sent. Krankenkasse302Schreiben has no number
    ''' parameter either. The Integer comes straight from fnl_.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements IKrankenkasse302.Nummer
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The operation string spells the umlaut as "ue" while the property name keeps ü. Only the
    ''' string is sent, so renaming the property does not change what is requested.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt As String Implements IKrankenkasse302.ZeitHinzugefügt
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same read-only pattern as ZeitHinzugefügt, again with "ue" in the operation name.
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt As String Implements IKrankenkasse302.BenutzerHinzugefügt
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string from a separate operation; each read is its own round trip.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert As String Implements IKrankenkasse302.ZeitModifiziert
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Last of the four values that ModifikationsNachweisLesen can also return together.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert As String Implements IKrankenkasse302.BenutzerModifiziert
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Get and Set are separate round trips. The getter sends get_IK with no arguments, and the
    ''' setter sends put_IK with one string named "value". Reading right after setting makes a new
    ''' call rather than returning a kept copy, because the class stores nothing.
    ''' </summary>
    Public Property IK As String Implements IKrankenkasse302.IK
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IK", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                ' The setter has its own Static name array, separate from the getter's, and each
                ' is built once per instance.
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_IK", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get/put pair as IK, with the Name operation names; it is unrelated to any .NET object
    ''' name.
    ''' </summary>
    Public Property Name As String Implements IKrankenkasse302.Name
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Name", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_Name", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The operation names use "Strasse" with ss, while the property, the parameter name arrays and
    ''' the Record field keep ß.
    ''' </summary>
    Public Property Straße As String Implements IKrankenkasse302.Straße
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Strasse", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_Strasse", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed String rather than a number, and this wrapper applies no format check before sending
    ''' it.
    ''' </summary>
    Public Property PLZ As String Implements IKrankenkasse302.PLZ
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_PLZ", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_PLZ", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Like IK, each field here is fetched or stored by its own operation. Filling several fields
    ''' through properties costs one call each, while Krankenkasse302Schreiben sends all thirteen in
    ''' one call.
    ''' </summary>
    Public Property Ort As String Implements IKrankenkasse302.Ort
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Ort", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_Ort", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Plain string field; no validation happens in this wrapper.
    ''' </summary>
    Public Property Telefon As String Implements IKrankenkasse302.Telefon
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Telefon", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_Telefon", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Plain string field following the IK pattern.
    ''' </summary>
    Public Property Hinweis As String Implements IKrankenkasse302.Hinweis
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_Hinweis", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_Hinweis", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The property and its operation strings write AnsprechPartner with a capital P, while the
    ''' Lesen and Schreiben parameters write sAnsprechpartner. Only the operation string affects
    ''' what is requested.
    ''' </summary>
    Public Property AnsprechPartner As String Implements IKrankenkasse302.AnsprechPartner
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String field with get and put operations of its own.
    ''' </summary>
    Public Property AnsprechpartnerDirektruf As String Implements IKrankenkasse302.AnsprechpartnerDirektruf
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerDirektruf", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String field with get and put operations of its own.
    ''' </summary>
    Public Property AnsprechpartnerTelefon As String Implements IKrankenkasse302.AnsprechpartnerTelefon
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerTelefon", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String field with get and put operations of its own.
    ''' </summary>
    Public Property AnsprechpartnerFax As String Implements IKrankenkasse302.AnsprechpartnerFax
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Last of the contact-person fields, sent with the same get/put pattern.
    ''' </summary>
    Public Property AnsprechpartnerVertreter As String Implements IKrankenkasse302.AnsprechpartnerVertreter
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerVertreter", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerVertreter", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The only field typed Object. The getter uses fnv_ and the setter uses prc_vv rather than
    ''' fns_ and prc_vs, so arrays or other non-string values pass through this wrapper unconverted.
    ''' </summary>
    Public Property Nachrichten As Object Implements IKrankenkasse302.Nachrichten
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Nachrichten", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vv(CheckRef(), "put_Nachrichten", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property exposed to COM as Item, so callers can write obj("Name"). The getter sends
    ''' only the field name. The setter sends the name and then the value, matching its two-entry
    ''' name array. This wrapper does not check that sFeldName names a known field.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKrankenkasse302.Item
        Get
            Static asParams() As String = {"sFeldName"}
            Try
                ' The field name goes through fnv_vs, so the result comes back as an untyped
                ' Object whatever the field's type.
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", asParams, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asParams() As String = {"sFeldName", "value"}
            Try
                ' sFeldName must come first here, because the name array lists it before "value".
                Call ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", asParams, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' ObjektKennung and ObjektKriterien return untyped Objects and ObjektEintrag returns a String.
    ''' Each comes from a read-only get operation with no arguments.
    ''' </summary>
    Public ReadOnly Property ObjektKennung As Object Implements IKrankenkasse302.ObjektKennung
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string; no put operation exists for it.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag As String Implements IKrankenkasse302.ObjektEintrag
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only untyped Object; callers must inspect its runtime type.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien As Object Implements IKrankenkasse302.ObjektKriterien
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and sent as Nothing when left out. What that choice selects is decided
    ''' behind the reference, not here.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenkasse302.RecordSetAusgabe
        Static asParams() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", asParams, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends the session id as a string. Every later call on this instance reaches the same
    ''' CheckRef() reference.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IKrankenkasse302.OpenObject
        Static asParams() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", asParams, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments. This wrapper does not track whether anything is open, so calling it
    ''' twice sends two requests.
    ''' </summary>
    Public Sub CloseObject() Implements IKrankenkasse302.CloseObject
        Static asParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "CloseObject", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects and are forwarded even when omitted, then as
    ''' Nothing. bNoReadFirst is not converted to Boolean here, so whatever type the caller passes
    ''' is sent as it is.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKrankenkasse302.OpenRecordSet
        Static asParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", asParams, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, mirroring CloseObject; no local state records that a set was opened.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IKrankenkasse302.CloseRecordSet
        Static asParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Both Anzahl functions return Integers through fnl_, the same helper the Integer properties
    ''' use.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IKrankenkasse302.ObjektLeseFelderAnzahl
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelderAnzahl, sending the ObjektSchreibFelderAnzahl operation name.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IKrankenkasse302.ObjektSchreibFelderAnzahl
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterised property. The setter sends sFelder and then value, and the getter sends only
    ''' sFelder. Set appearing before Get in the source has no effect on behaviour.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IKrankenkasse302.RecordSet
        Set(ByVal Value As Object)
            Static asParams() As String = {"sFelder", "value"}
            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", asParams, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static asParams() As String = {"sFelder"}
            Try
                Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", asParams, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and forwarded as Nothing when omitted; the result is untyped.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenkasse302.Objekt
        Static asParams() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", asParams, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only untyped Object from a get operation with no arguments.
    ''' </summary>
    Public ReadOnly Property Liste As Object Implements IKrankenkasse302.Liste
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the operation can write a new string back into the caller's
    ''' variable; Where is sent by value. Unlike FelderLesen, Feld here must be a String.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenkasse302.FeldLesen
        Static asParams() As String = {"Feld", "Where"}
        Try
            Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", asParams, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen share one argument shape and helper and differ only in the
    ''' operation name. Felder is an Object, so a list of names can be passed.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse302.FelderLesen
        Static asParams() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", asParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same helper and arguments as FelderLesen, with the RecordSetLesen operation name.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse302.RecordSetLesen
        Static asParams() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", asParams, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The position is read with fnl_ and written with prc_vl. This wrapper does no range check, so
    ''' any value reaches the other side unchanged, and a rejection comes back only as the
    ''' translated exception.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements IKrankenkasse302.AbsolutePosition
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each read is a fresh call, so a loop that tests EOF before every MoveNext makes two round
    ''' trips per step.
    ''' </summary>
    Public ReadOnly Property BOF As Boolean Implements IKrankenkasse302.BOF
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount come from different operations, and nothing here ties their values
    ''' together.
    ''' </summary>
    Public ReadOnly Property Count As Integer Implements IKrankenkasse302.Count
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean fetched through fnb_ on every access.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements IKrankenkasse302.EOF
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean; this wrapper gives no way to set it.
    ''' </summary>
    Public ReadOnly Property LockEdits As Boolean Implements IKrankenkasse302.LockEdits
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The three Name properties are read-only strings, each fetched by its own operation.
    ''' </summary>
    Public ReadOnly Property NameEnvironment As String Implements IKrankenkasse302.NameEnvironment
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string from get_NameConnection.
    ''' </summary>
    Public ReadOnly Property NameConnection As String Implements IKrankenkasse302.NameConnection
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string from get_NameRecordSet.
    ''' </summary>
    Public ReadOnly Property NameRecordSet As String Implements IKrankenkasse302.NameRecordSet
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A Single, read with fnf_ and written with prc_vf. As with AbsolutePosition, there is no
    ''' local range check, and the value is passed as it is.
    ''' </summary>
    Public Property PercentPosition As Single Implements IKrankenkasse302.PercentPosition
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Static asParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", asParams, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean fetched through fnb_.
    ''' </summary>
    Public ReadOnly Property Restartable As Boolean Implements IKrankenkasse302.Restartable
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer from get_RowCount, independent of the Count property's operation.
    ''' </summary>
    Public ReadOnly Property RowCount As Integer Implements IKrankenkasse302.RowCount
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed Integer, not Boolean, unlike BOF, EOF, LockEdits and Restartable, so callers must
    ''' compare the number rather than test it as a flag.
    ''' </summary>
    Public ReadOnly Property Updatable As Integer Implements IKrankenkasse302.Updatable
        Get
            Static asParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", asParams)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an Integer from an operation with no arguments. Nothing is kept locally, so each
    ''' call sends a new request.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKrankenkasse302.NummerZiehen
        Static asParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' No arguments and no return value; a failure shows only as the translated COMException.
    ''' </summary>
    Public Sub Edit() Implements IKrankenkasse302.Edit
        Static asParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "Edit", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and sent as Nothing when omitted. Its type is Object, so no Integer
    ''' conversion happens here.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IKrankenkasse302.AddNew
        Static asParams() As String = {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "AddNew", asParams, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments; any rejection surfaces as a COMException built from the helper's
    ''' PCSVBException.
    ''' </summary>
    Public Sub Update() Implements IKrankenkasse302.Update
        Static asParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "Update", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments and no local effect; everything happens behind the reference.
    ''' </summary>
    Public Sub Delete() Implements IKrankenkasse302.Delete
        Static asParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "Delete", asParams)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer, sent through prc_vlvv together with the optional
    ''' KennungLesen. A negative or zero count is passed through untouched.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse302.Move
        Static asParams() As String = {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef(), "Move", asParams, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: only the optional
    ''' KennungLesen, sent as Nothing when omitted.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse302.MoveFirst
        Static asParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", asParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst, with the MoveLast operation name.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse302.MoveLast
        Static asParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", asParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst, with the MoveNext operation name.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse302.MoveNext
        Static asParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", asParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst, with the MovePrevious operation name.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse302.MovePrevious
        Static asParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", asParams, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes only an Integer nZeilen, with no KennungLesen argument, unlike the Move family.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IKrankenkasse302.Requery
        Static asParams() As String = {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef(), "Requery", asParams, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Overridden only to map the base member onto IKrankenkasse302.StringRef. Both accessors
    ''' delegate to MyBase and make no helper call, so the exception translation does not apply.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IKrankenkasse302.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same delegation as StringRef, exposing the base NoDestroy through the interface.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IKrankenkasse302.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Value container for one row, with fields in the same order as the Krankenkasse302Lesen
    ''' parameters. ComVisible(False) keeps it out of the COM surface. As a Structure it is copied
    ''' on assignment and when passed ByVal to RecordSchreiben.
    ''' </summary>
    <Serializable, StructLayout(LayoutKind.Sequential), ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Filled by RecordLesen but not used by RecordSchreiben, since the write operation has no
        ''' number parameter.
        ''' </summary>
        Public nNummer As Integer
        Public sIK As String
        Public sName As String
        Public sStraße As String
        Public sPLZ As String
        Public sOrt As String
        Public sTelefon As String
        Public sHinweis As String
        Public sAnsprechpartner As String
        Public sAnsprechpartnerDirektruf As String
        Public sAnsprechpartnerTelefon As String
        Public sAnsprechpartnerFax As String
        Public sAnsprechpartnerVertreter As String
        ''' <summary>
        ''' Kept as Object because the Nachrichten value is untyped; RecordLesen stores it without
        ''' conversion.
        ''' </summary>
        Public vNachrichten As Object
    End Structure

    ''' <summary>
    ''' Reads every field in a single Krankenkasse302Lesen call rather than fourteen property calls,
    ''' then converts the slots into typed Record fields.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Dim v(13) gives fourteen slots, indexes 0 to 13, one per ByRef parameter, and each
        ' starts as Nothing.
        Dim v(13) As Object
        ' Array elements are passed ByRef directly, so the values written back by the call land in
        ' v itself.
        Krankenkasse302Lesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13))
        ' A slot still holding Nothing becomes 0 or an empty string rather than failing. A numeric
        ' string such as "42" in v(0) becomes 42, while a non-numeric one throws FormatException,
        ' which is not turned into a COMException.
        Return New Record With {
            .nNummer = Convert.ToInt32(v(0)),
            .sIK = Convert.ToString(v(1)),
            .sName = Convert.ToString(v(2)),
            .sStraße = Convert.ToString(v(3)),
            .sPLZ = Convert.ToString(v(4)),
            .sOrt = Convert.ToString(v(5)),
            .sTelefon = Convert.ToString(v(6)),
            .sHinweis = Convert.ToString(v(7)),
            .sAnsprechpartner = Convert.ToString(v(8)),
            .sAnsprechpartnerDirektruf = Convert.ToString(v(9)),
            .sAnsprechpartnerTelefon = Convert.ToString(v(10)),
            .sAnsprechpartnerFax = Convert.ToString(v(11)),
            .sAnsprechpartnerVertreter = Convert.ToString(v(12)),
            .vNachrichten = v(13)
        }
    End Function

    ''' <summary>
    ''' Named arguments keep each field tied to its parameter whatever their order, and r.nNummer is
    ''' not sent. A field left as Nothing in r is sent exactly as an omitted argument would be.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        Call Krankenkasse302Schreiben(
            sIK:=r.sIK,
            sName:=r.sName,
            sStraße:=r.sStraße,
            sPLZ:=r.sPLZ,
            sOrt:=r.sOrt,
            sTelefon:=r.sTelefon,
            sHinweis:=r.sHinweis,
            sAnsprechpartner:=r.sAnsprechpartner,
            sAnsprechpartnerDirektruf:=r.sAnsprechpartnerDirektruf,
            sAnsprechpartnerTelefon:=r.sAnsprechpartnerTelefon,
            sAnsprechpartnerFax:=r.sAnsprechpartnerFax,
            sAnsprechpartnerVertreter:=r.sAnsprechpartnerVertreter,
            vNachrichten:=r.vNachrichten
        )
    End Sub

End Class
