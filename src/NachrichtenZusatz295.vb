Option Strict Off

Imports System.Runtime.InteropServices

''' <summary>
''' COM clients bind to this Guid and ProgId, so changing either breaks clients that are already
''' registered. ClassInterfaceType.None means COM sees only the members declared on
''' INachrichtenZusatz295. Public members not on that interface, such as Record, RecordLesen and
''' RecordSchreiben, can be reached from .NET only.
''' </summary>
<ComVisible(True), Guid("572A4DAF-7845-5AD9-BA87-BC866CED0FD7"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(INachrichtenZusatz295)), ProgId("PriteRia.NachrichtenZusatz295")> _
Public NotInheritable Class NachrichtenZusatz295
    Inherits PCSObject
    Implements PriteRia.INachrichtenZusatz295

    ''' <summary>
    ''' This is a CORBA-style repository id in the form "IDL:module/interface:version". getId hands
    ''' it to the base class unchanged, so it must stay in step with the server-side interface name.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/NachrichtenZusatz295:1.0"
    ''' <summary>
    ''' The bare class name that ClassName returns. It is kept apart from sTypeId: getId hands out
    ''' the full repository id, while ClassName hands out only this short name. The word appears in
    ''' both constants, so each one has to be edited on its own.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenZusatz295"
    ''' <summary>
    ''' This override returns the constant above and has no other logic. Changing the text changes
    ''' the id the base class sees.
    ''' </summary>
    Public Overrides Function getId() As String
        ' The value is a Const, so every instance returns the same id and nothing on the instance
        ' can change it. Assigning to the function name sets the return value, and the function
        ' then ends.
        getId = sTypeId
    End Function

    ''' <summary>
    ''' ClassName returns a fixed string. It is independent of the type name, so renaming the class
    ''' does not change it.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ' Nested record structure (COM-incompatible field types)
    <Serializable(), ComVisible(False)> _
    Structure Record
        ''' <summary>
        ''' The fields are declared in the same order as the parameters of
        ''' NachrichtenZusatz295Lesen. RecordLesen fills them by buffer index 0 to 22, so inserting
        ''' or reordering a field here shifts every later value into the wrong member.
        ''' </summary>
        Dim nNummer As Integer
        ''' <summary>
        ''' RecordSchreiben sends this field first, and after the write it returns this field's
        ''' value converted to Integer. RecordLesen fills it from buffer slot 1.
        ''' </summary>
        Dim lNachrichtNr As Integer
        ''' <summary>
        ''' This field and the five String fields after it are filled from buffer slots 2 to 7
        ''' through Convert.ToString. After RecordLesen they hold String.Empty rather than Nothing
        ''' when a slot came back unset.
        ''' </summary>
        Dim sLeistungserbringerIK As String
        Dim sKrankenkassenIK As String
        Dim sKartenIK As String
        Dim sArztIK As String
        Dim sRechnungsNrIntern As String
        Dim sRechnungsNrExtern As String
        ''' <summary>
        ''' This field is the only Date in the record. RecordLesen converts it with
        ''' Convert.ToDateTime, not Convert.ToInt32 or Convert.ToString.
        ''' </summary>
        Dim dAbrechnungsDatum As Date
        ''' <summary>
        ''' The seven Integer amount fields run from slot 9 to slot 15 and pass through
        ''' Convert.ToInt32. An unset slot becomes 0, so a zero amount and a missing one look the
        ''' same after RecordLesen.
        ''' </summary>
        Dim lGesamtbetragBrutto As Integer
        Dim lGesamtbetragDialysesachkosten As Integer
        Dim lGesamtbetragSachkosten As Integer
        Dim lGesamtbetragGesetzlicheZuzahlung As Integer
        Dim lGesamtbetragVertraglicheZuzahlung As Integer
        Dim lGesamtbetragMinderung As Integer
        Dim lGesamtbetragGebührennummern As Integer
        ''' <summary>
        ''' The four String fields from here to sIKKrankenkassenGruppe occupy slots 16 to 19.
        ''' sWährung keeps its umlaut here, although the remote property operations for the same
        ''' field use the spelling "Waehrung".
        ''' </summary>
        Dim sVerarbeitungskennzeichen As String
        Dim sWährung As String
        Dim sIKKHG As String
        Dim sIKKrankenkassenGruppe As String
        ''' <summary>
        ''' This is the only Integer field after the second block of strings. It sits in slot 20,
        ''' between slot 19 (sIKKrankenkassenGruppe) and slot 21 (sVertragskennzeichen).
        ''' </summary>
        Dim lAnzahlUrbelege As Integer
        ''' <summary>
        ''' The last two fields fill slots 21 and 22. Slot 22 is the top bound of the buffer that
        ''' RecordLesen allocates, so a field added after this one would need a larger ReDim as
        ''' well.
        ''' </summary>
        Dim sVertragskennzeichen As String
        Dim sVersichertenstatus As String
    End Structure


    ''' <summary>
    ''' This is a pass-through to the remote "Export" operation. When isStruktur is omitted, Nothing
    ''' is forwarded rather than the argument being dropped, so the remote side always receives one
    ''' argument.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' This string, not the .NET method name, picks the remote operation. Renaming Export in
        ' .NET leaves the remote call unchanged, and changing this text changes which operation
        ' the server runs.
        Const sFuncId As String = "Export"
        ' Static keeps one argument-name array per instance instead of building a new one on every
        ' call. The names must stay in the same order as the values passed to the helper below.
        Static asArgs() As String = {"isStruktur"}
        ' Me.CheckRef is evaluated inside the Try. A PCSVBException raised while it is obtained is
        ' therefore mapped the same way as one raised by the remote operation itself.
        Try
            ' Adding, removing or reordering a parameter means changing asArgs, the value list and
            ' the helper that is called, all together.
            Export = ClntOrbHelper.fnv_vv(Me.CheckRef, sFuncId, asArgs, isStruktur)
        Catch objException As PCSVBException
            ' The server error number goes into the low word of an HRESULT with facility &H0A and
            ' the failure bit set. For example, number 424 becomes &H800A01A8, which a VB6 or VBA
            ' client reads back as Err.Number 424. Only PCSVBException is translated; any other
            ' exception leaves this method unchanged.
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    ''' <summary>
    ''' Each private interface member delegates to the public member of the same name. COM and .NET
    ''' callers therefore share one remote call and one error mapping, and a change only needs to be
    ''' made in the public member.
    ''' </summary>
    Private Function INachrichtenZusatz295_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements PriteRia.INachrichtenZusatz295.Export

        ' The interface member also defaults isStruktur to Nothing. A COM caller that leaves the
        ' argument out therefore reaches the remote side with Nothing, exactly as a .NET caller of
        ' Export would.
        INachrichtenZusatz295_Export = Export(isStruktur)

    End Function
    ''' <summary>
    ''' Import is a Sub and returns nothing. A caller can tell that it succeeded only because no
    ''' COMException was raised.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' The remote operation name is "_Import", with a leading underscore, unlike the method
        ' name. The call is routed by this string, so it must be kept exactly.
        Const sFuncId As String = "_Import"
        ' prc_vvvv takes the two values that follow asArgs, in the same order as these names.
        ' vVorgabe is paired with the first name and vDummy with the second.
        Static asArgs() As String = {"vVorgabe", "vDummy"}
        Try
            ' vDummy is forwarded even when it is omitted, so the remote call always receives two
            ' values in the order given by asArgs.
            Call ClntOrbHelper.prc_vvvv(Me.CheckRef, sFuncId, asArgs, vVorgabe, vDummy)
        Catch objException As PCSVBException
            ' The mapping matches the one in Export. For example, a server error number 5 becomes
            ' &H800A0005. The sum is plain Integer addition, so only numbers from 0 to &HFFFF stay
            ' inside the low word, and 65536 would give &H800B0000.
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.Import

        ' Import forwards both arguments, and an omitted vDummy arrives here as Nothing from the
        ' interface default. The remote call therefore receives two values on the COM path as
        ' well.
        Call Import(vVorgabe, vDummy)

    End Sub
    ''' <summary>
    ''' The result is typed Object, and this side passes it back without looking at it.
    ''' ObjektLeseFelderAnzahl is a separate remote call, so a count and a field list come from two
    ''' independent requests.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        Const sFuncId As String = "ObjektLeseFelder"
        ' An upper bound of -1 declares an array with zero elements. It is the argument-name list
        ' for a call that takes no parameters, and it is not Nothing.
        Static asArgs(-1) As String
        Try
            ' ObjektLeseFelder and ObjektSchreibFelder use the same helper. They differ only in
            ' the remote operation name in sFuncId.
            ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_ObjektLeseFelder() As Object Implements PriteRia.INachrichtenZusatz295.ObjektLeseFelder

        INachrichtenZusatz295_ObjektLeseFelder = ObjektLeseFelder()

    End Function
    ''' <summary>
    ''' ObjektSchreibFelder mirrors ObjektLeseFelder: the same empty argument list and the same
    ''' helper. Its companion count comes from ObjektSchreibFelderAnzahl, which is again a separate
    ''' remote call.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Const sFuncId As String = "ObjektSchreibFelder"
        Static asArgs(-1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_ObjektSchreibFelder() As Object Implements PriteRia.INachrichtenZusatz295.ObjektSchreibFelder

        INachrichtenZusatz295_ObjektSchreibFelder = ObjektSchreibFelder()

    End Function
    ''' <summary>
    ''' This method reads all 23 values of the current record through ByRef parameters in a single
    ''' helper call. Reading each property one by one would take 23 calls. Omitted parameters are
    ''' optional, so a caller can ask for only the slots it needs.
    ''' </summary>
    Public Sub NachrichtenZusatz295Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef lNachrichtNr As Object = Nothing, Optional ByRef sLeistungserbringerIK As Object = Nothing, Optional ByRef sKrankenkassenIK As Object = Nothing, Optional ByRef sKartenIK As Object = Nothing, Optional ByRef sArztIK As Object = Nothing, Optional ByRef sRechnungsNrIntern As Object = Nothing, Optional ByRef sRechnungsNrExtern As Object = Nothing, Optional ByRef dAbrechnungsDatum As Object = Nothing, Optional ByRef lGesamtbetragBrutto As Object = Nothing, Optional ByRef lGesamtbetragDialysesachkosten As Object = Nothing, Optional ByRef lGesamtbetragSachkosten As Object = Nothing, Optional ByRef lGesamtbetragGesetzlicheZuzahlung As Object = Nothing, Optional ByRef lGesamtbetragVertraglicheZuzahlung As Object = Nothing, Optional ByRef lGesamtbetragMinderung As Object = Nothing, Optional ByRef lGesamtbetragGebührennummern As Object = Nothing, Optional ByRef sVerarbeitungskennzeichen As Object = Nothing, Optional ByRef sWährung As Object = Nothing, Optional ByRef sIKKHG As Object = Nothing, Optional ByRef sIKKrankenkassenGruppe As Object = Nothing, Optional ByRef lAnzahlUrbelege As Object = Nothing, Optional ByRef sVertragskennzeichen As Object = Nothing, Optional ByRef sVersichertenstatus As Object = Nothing)
        ' This remote operation name matches the .NET method name exactly. Some other members do
        ' not: Import maps to "_Import", and the umlaut properties use ASCII spellings.
        Const sFuncId As String = "NachrichtenZusatz295Lesen"
        ' The order here, starting with nNummer, must match both the parameter list and the buffer
        ' indices used in RecordLesen.
        Static asArgs() As String = {"nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKartenIK", "sArztIK", "sRechnungsNrIntern", "sRechnungsNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragDialysesachkosten", "lGesamtbetragSachkosten", "lGesamtbetragGesetzlicheZuzahlung", "lGesamtbetragVertraglicheZuzahlung", "lGesamtbetragMinderung", "lGesamtbetragGebührennummern", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKrankenkassenGruppe", "lAnzahlUrbelege", "sVertragskennzeichen", "sVersichertenstatus"}
        ' The helper call inside this Try carries 23 ByRef values. The method has no local state,
        ' so a repeated call sends the request again rather than reusing earlier results.
        Try
            ' Every argument is passed on ByRef, so the values written by the helper reach the
            ' caller's variables.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, sFuncId, asArgs, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKartenIK, sArztIK, sRechnungsNrIntern, sRechnungsNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragDialysesachkosten, lGesamtbetragSachkosten, lGesamtbetragGesetzlicheZuzahlung, lGesamtbetragVertraglicheZuzahlung, lGesamtbetragMinderung, lGesamtbetragGebührennummern, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKrankenkassenGruppe, lAnzahlUrbelege, sVertragskennzeichen, sVersichertenstatus)
        Catch objException As PCSVBException
            ' RecordLesen depends on this mapping. A failed read reaches it as COMException, so
            ' the exception leaves RecordLesen before any buffer slot is converted.
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    ''' <summary>
    ''' The write takes 22 values and has no nNummer slot, unlike the read, which has 23. The first
    ''' value here is lNachrichtNr, so a Record cannot be handed over by position without skipping
    ''' its first field.
    ''' </summary>
    Public Sub NachrichtenZusatz295Schreiben(Optional ByVal lNachrichtNr As Object = Nothing, Optional ByVal sLeistungserbringerIK As Object = Nothing, Optional ByVal sKrankenkassenIK As Object = Nothing, Optional ByVal sKartenIK As Object = Nothing, Optional ByVal sArztIK As Object = Nothing, Optional ByVal sRechnungsNrIntern As Object = Nothing, Optional ByVal sRechnungsNrExtern As Object = Nothing, Optional ByVal dAbrechnungsDatum As Object = Nothing, Optional ByVal lGesamtbetragBrutto As Object = Nothing, Optional ByVal lGesamtbetragDialysesachkosten As Object = Nothing, Optional ByVal lGesamtbetragSachkosten As Object = Nothing, Optional ByVal lGesamtbetragGesetzlicheZuzahlung As Object = Nothing, Optional ByVal lGesamtbetragVertraglicheZuzahlung As Object = Nothing, Optional ByVal lGesamtbetragMinderung As Object = Nothing, Optional ByVal lGesamtbetragGebührennummern As Object = Nothing, Optional ByVal sVerarbeitungskennzeichen As Object = Nothing, Optional ByVal sWährung As Object = Nothing, Optional ByVal sIKKHG As Object = Nothing, Optional ByVal sIKKrankenkassenGruppe As Object = Nothing, Optional ByVal lAnzahlUrbelege As Object = Nothing, Optional ByVal sVertragskennzeichen As Object = Nothing, Optional ByVal sVersichertenstatus As Object = Nothing)
        ' This is the write-side operation name. It pairs with NachrichtenZusatz295Lesen, but the
        ' server resolves each name separately.
        Const sFuncId As String = "NachrichtenZusatz295Schreiben"
        ' This list is one entry shorter than the list in NachrichtenZusatz295Lesen because
        ' nNummer is absent. Keep the two lists aligned on every other name.
        Static asArgs() As String = {"lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKartenIK", "sArztIK", "sRechnungsNrIntern", "sRechnungsNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragDialysesachkosten", "lGesamtbetragSachkosten", "lGesamtbetragGesetzlicheZuzahlung", "lGesamtbetragVertraglicheZuzahlung", "lGesamtbetragMinderung", "lGesamtbetragGebührennummern", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKrankenkassenGruppe", "lAnzahlUrbelege", "sVertragskennzeichen", "sVersichertenstatus"}
        ' All 22 parameters are optional. A caller that names only some of them still sends all 22
        ' slots, and the omitted ones carry Nothing.
        Try
            ' All values are passed ByVal. Nothing the helper does to them is seen by the caller.
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, sFuncId, asArgs, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKartenIK, sArztIK, sRechnungsNrIntern, sRechnungsNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragDialysesachkosten, lGesamtbetragSachkosten, lGesamtbetragGesetzlicheZuzahlung, lGesamtbetragVertraglicheZuzahlung, lGesamtbetragMinderung, lGesamtbetragGebührennummern, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKrankenkassenGruppe, lAnzahlUrbelege, sVertragskennzeichen, sVersichertenstatus)
        Catch objException As PCSVBException
            ' A COM caller sees a failed write in the same form as a failed read: an HRESULT with
            ' facility &H0A and the server number in the low word.
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    ''' <summary>
    ''' Every Get and Set on the field properties is a separate helper call, and no value is cached
    ''' on this side. A read right after a write returns whatever the remote side reports.
    ''' </summary>
    Public Property Nummer() As Integer
        Get
            ' Remote operation names for property access are "get_" or "put_" followed by the
            ' field name. Renaming the .NET property must not change this string.
            Const sFuncId As String = "get_Nummer"
            ' The getter and the setter each declare their own Static array. The getter's array is
            ' empty because a get sends no arguments, while the setter's array names the one value
            ' being written.
            Static asArgs(-1) As String
            Try
                ' With Option Strict Off, the helper result is converted to the property type
                ' implicitly. A result of an unexpected type therefore fails at run time, not at
                ' compile time.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                ' Only the description and the computed HRESULT go into the new COMException. No
                ' inner exception is attached, so the PCSVBException and its stack trace do not
                ' travel on to the caller.
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            ' The put_ operation for this property sends one Integer. Nummer also appears as the
            ' first ByRef slot of NachrichtenZusatz295Lesen, but this setter is a separate remote
            ' call.
            Const sFuncId As String = "put_Nummer"
            Static asArgs() As String = {"value"}
            Try
                ' The helper differs by value type: Integer values go through prc_vl, strings
                ' through prc_vs, dates through prc_vd, and Single values through prc_vf.
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                ' A failed write raises COMException, and this side keeps no copy of the value.
                ' After an error, only a fresh get shows what the remote side holds.
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    ''' <summary>
    ''' The interface property reads and writes the public property, so both paths end in the same
    ''' get_/put_ call.
    ''' </summary>
    Private Property INachrichtenZusatz295_Nummer() As Integer Implements PriteRia.INachrichtenZusatz295.Nummer
        Get

            ' Reading Nummer here runs the public getter. Each interface read therefore costs
            ' exactly one get_Nummer call.
            INachrichtenZusatz295_Nummer = Nummer

        End Get
        Set(ByVal value As Integer)

            ' Assigning to Nummer runs the public setter. A COM write and a .NET write produce the
            ' same put_Nummer call and the same error mapping.
            Nummer = value

        End Set
    End Property
    ''' <summary>
    ''' This follows the same get_/put_ pattern as Nummer. RecordSchreiben also returns a
    ''' NachrichtNr, but it takes that value from the record passed in and not from this property.
    ''' </summary>
    Public Property NachrichtNr() As Integer
        Get
            Const sFuncId As String = "get_NachrichtNr"
            Static asArgs(-1) As String
            Try
                ' fnl_ is the getter helper shared by every Integer property in this class. Only
                ' sFuncId tells the remote side which field is wanted.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_NachrichtNr"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_NachrichtNr() As Integer Implements PriteRia.INachrichtenZusatz295.NachrichtNr
        Get

            INachrichtenZusatz295_NachrichtNr = NachrichtNr

        End Get
        Set(ByVal value As Integer)

            NachrichtNr = value

        End Set
    End Property
    ''' <summary>
    ''' This is the first String property, and it uses fns_ for reads and prc_vs for writes. A
    ''' Nothing assigned here is passed on to prc_vs as Nothing, because this side does not turn it
    ''' into an empty string.
    ''' </summary>
    Public Property LeistungserbringerIK() As String
        Get
            Const sFuncId As String = "get_LeistungserbringerIK"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_LeistungserbringerIK"
            Static asArgs() As String = {"value"}
            Try
                ' The value is passed ByVal, so the helper cannot replace the caller's string
                ' reference.
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_LeistungserbringerIK() As String Implements PriteRia.INachrichtenZusatz295.LeistungserbringerIK
        Get

            INachrichtenZusatz295_LeistungserbringerIK = LeistungserbringerIK

        End Get
        Set(ByVal value As String)

            LeistungserbringerIK = value

        End Set
    End Property
    ''' <summary>
    ''' This property differs from LeistungserbringerIK only in its get_ and put_ operation names.
    ''' The same String helpers carry the value.
    ''' </summary>
    Public Property KrankenkassenIK() As String
        Get
            Const sFuncId As String = "get_KrankenkassenIK"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_KrankenkassenIK"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_KrankenkassenIK() As String Implements PriteRia.INachrichtenZusatz295.KrankenkassenIK
        Get

            INachrichtenZusatz295_KrankenkassenIK = KrankenkassenIK

        End Get
        Set(ByVal value As String)

            KrankenkassenIK = value

        End Set
    End Property
    ''' <summary>
    ''' KartenIK is a separate remote field from KrankenkassenIK. Writing one does nothing to the
    ''' value this side reads back for the other, unless the server links them.
    ''' </summary>
    Public Property KartenIK() As String
        Get
            Const sFuncId As String = "get_KartenIK"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_KartenIK"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_KartenIK() As String Implements PriteRia.INachrichtenZusatz295.KartenIK
        Get

            INachrichtenZusatz295_KartenIK = KartenIK

        End Get
        Set(ByVal value As String)

            KartenIK = value

        End Set
    End Property
    ''' <summary>
    ''' ArztIK follows the same String pattern. Its value travels in slot 5 of the bulk read and as
    ''' the fifth argument of the bulk write.
    ''' </summary>
    Public Property ArztIK() As String
        Get
            Const sFuncId As String = "get_ArztIK"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_ArztIK"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_ArztIK() As String Implements PriteRia.INachrichtenZusatz295.ArztIK
        Get

            INachrichtenZusatz295_ArztIK = ArztIK

        End Get
        Set(ByVal value As String)

            ArztIK = value

        End Set
    End Property
    ''' <summary>
    ''' RechnungsNrIntern and RechnungsNrExtern are separate remote fields, each with its own get_
    ''' and put_ pair.
    ''' </summary>
    Public Property RechnungsNrIntern() As String
        Get
            Const sFuncId As String = "get_RechnungsNrIntern"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_RechnungsNrIntern"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_RechnungsNrIntern() As String Implements PriteRia.INachrichtenZusatz295.RechnungsNrIntern
        Get

            INachrichtenZusatz295_RechnungsNrIntern = RechnungsNrIntern

        End Get
        Set(ByVal value As String)

            RechnungsNrIntern = value

        End Set
    End Property
    ''' <summary>
    ''' RechnungsNrExtern is the last of the six String fields in the first block. In the bulk read
    ''' it is slot 7, just before the date in slot 8.
    ''' </summary>
    Public Property RechnungsNrExtern() As String
        Get
            Const sFuncId As String = "get_RechnungsNrExtern"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_RechnungsNrExtern"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_RechnungsNrExtern() As String Implements PriteRia.INachrichtenZusatz295.RechnungsNrExtern
        Get

            INachrichtenZusatz295_RechnungsNrExtern = RechnungsNrExtern

        End Get
        Set(ByVal value As String)

            RechnungsNrExtern = value

        End Set
    End Property
    ''' <summary>
    ''' Date is a value type, so this setter can never send Nothing. An unset Date variable is sent
    ''' as DateTime.MinValue (1 January of year 1, midnight).
    ''' </summary>
    Public Property AbrechnungsDatum() As Date
        Get
            Const sFuncId As String = "get_AbrechnungsDatum"
            Static asArgs(-1) As String
            Try
                ' fnd_ is used only by this date property. The Option Strict Off conversion
                ' comment at the Nummer getter applies here to a Date result.
                Return ClntOrbHelper.fnd_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Date)
            Const sFuncId As String = "put_AbrechnungsDatum"
            Static asArgs() As String = {"value"}
            Try
                ' prc_vd carries the Date value. The bulk write, by contrast, sends the date boxed
                ' in an Object parameter.
                Call ClntOrbHelper.prc_vd(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_AbrechnungsDatum() As Date Implements PriteRia.INachrichtenZusatz295.AbrechnungsDatum
        Get

            INachrichtenZusatz295_AbrechnungsDatum = AbrechnungsDatum

        End Get
        Set(ByVal value As Date)

            AbrechnungsDatum = value

        End Set
    End Property
    ''' <summary>
    ''' GesamtbetragBrutto holds a 32-bit Integer, so it accepts values from -2147483648 to
    ''' 2147483647. A larger amount fails in the caller's own conversion, before any remote call is
    ''' made.
    ''' </summary>
    Public Property GesamtbetragBrutto() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragBrutto"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragBrutto"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragBrutto() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragBrutto
        Get

            INachrichtenZusatz295_GesamtbetragBrutto = GesamtbetragBrutto

        End Get
        Set(ByVal value As Integer)

            GesamtbetragBrutto = value

        End Set
    End Property
    ''' <summary>
    ''' Like every Gesamtbetrag property, this one sends and receives Integer through fnl_ and
    ''' prc_vl.
    ''' </summary>
    Public Property GesamtbetragDialysesachkosten() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragDialysesachkosten"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragDialysesachkosten"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragDialysesachkosten() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragDialysesachkosten
        Get

            INachrichtenZusatz295_GesamtbetragDialysesachkosten = GesamtbetragDialysesachkosten

        End Get
        Set(ByVal value As Integer)

            GesamtbetragDialysesachkosten = value

        End Set
    End Property
    ''' <summary>
    ''' GesamtbetragSachkosten and GesamtbetragDialysesachkosten are separate remote fields, and
    ''' neither getter adds up the other.
    ''' </summary>
    Public Property GesamtbetragSachkosten() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragSachkosten"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragSachkosten"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragSachkosten() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragSachkosten
        Get

            INachrichtenZusatz295_GesamtbetragSachkosten = GesamtbetragSachkosten

        End Get
        Set(ByVal value As Integer)

            GesamtbetragSachkosten = value

        End Set
    End Property
    ''' <summary>
    ''' The two Zuzahlung amounts, GesetzlicheZuzahlung and VertraglicheZuzahlung, each have their
    ''' own get_/put_ pair. This side links them in no way.
    ''' </summary>
    Public Property GesamtbetragGesetzlicheZuzahlung() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragGesetzlicheZuzahlung"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragGesetzlicheZuzahlung"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragGesetzlicheZuzahlung() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragGesetzlicheZuzahlung
        Get

            INachrichtenZusatz295_GesamtbetragGesetzlicheZuzahlung = GesamtbetragGesetzlicheZuzahlung

        End Get
        Set(ByVal value As Integer)

            GesamtbetragGesetzlicheZuzahlung = value

        End Set
    End Property
    Public Property GesamtbetragVertraglicheZuzahlung() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragVertraglicheZuzahlung"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragVertraglicheZuzahlung"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragVertraglicheZuzahlung() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragVertraglicheZuzahlung
        Get

            INachrichtenZusatz295_GesamtbetragVertraglicheZuzahlung = GesamtbetragVertraglicheZuzahlung

        End Get
        Set(ByVal value As Integer)

            GesamtbetragVertraglicheZuzahlung = value

        End Set
    End Property
    ''' <summary>
    ''' GesamtbetragMinderung is an Integer like the other amounts. Any sign it carries passes
    ''' through unchanged, because this side checks no range.
    ''' </summary>
    Public Property GesamtbetragMinderung() As Integer
        Get
            Const sFuncId As String = "get_GesamtbetragMinderung"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_GesamtbetragMinderung"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_GesamtbetragMinderung() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragMinderung
        Get

            INachrichtenZusatz295_GesamtbetragMinderung = GesamtbetragMinderung

        End Get
        Set(ByVal value As Integer)

            GesamtbetragMinderung = value

        End Set
    End Property
    Public Property GesamtbetragGebührennummern() As Integer
        Get
            ' The remote name spells the umlaut as "ue" ("Gebuehrennummern"), while the .NET and
            ' COM member keeps "ü". The server resolves this string, so the two spellings must not
            ' be aligned.
            Const sFuncId As String = "get_GesamtbetragGebuehrennummern"
            Static asArgs(-1) As String
            Try
                ' The getter uses fnl_ like the other amounts. Only its operation string has the
                ' ASCII spelling.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            ' This is the same "ue" spelling as in the getter. Both strings must change together
            ' or not at all.
            Const sFuncId As String = "put_GesamtbetragGebuehrennummern"
            Static asArgs() As String = {"value"}
            Try
                ' The setter sends the value through prc_vl, under the "ue" operation name
                ' declared just above.
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    ''' <summary>
    ''' The interface member keeps the "ü" spelling. Only the remote operation strings use the ASCII
    ''' form.
    ''' </summary>
    Private Property INachrichtenZusatz295_GesamtbetragGebührennummern() As Integer Implements PriteRia.INachrichtenZusatz295.GesamtbetragGebührennummern
        Get

            ' The interface member reads the public property. The ASCII remote name therefore
            ' stays in one place, inside the public accessors.
            INachrichtenZusatz295_GesamtbetragGebührennummern = GesamtbetragGebührennummern

        End Get
        Set(ByVal value As Integer)

            GesamtbetragGebührennummern = value

        End Set
    End Property
    ''' <summary>
    ''' Verarbeitungskennzeichen is a String field sent through fns_ and prc_vs. This side checks
    ''' neither its content nor its length.
    ''' </summary>
    Public Property Verarbeitungskennzeichen() As String
        Get
            Const sFuncId As String = "get_Verarbeitungskennzeichen"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_Verarbeitungskennzeichen"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_Verarbeitungskennzeichen() As String Implements PriteRia.INachrichtenZusatz295.Verarbeitungskennzeichen
        Get

            INachrichtenZusatz295_Verarbeitungskennzeichen = Verarbeitungskennzeichen

        End Get
        Set(ByVal value As String)

            Verarbeitungskennzeichen = value

        End Set
    End Property
    Public Property Währung() As String
        Get
            ' The remote name spells "ä" as "ae" ("Waehrung"). Keep this string as it is, even
            ' though the property is named Währung.
            Const sFuncId As String = "get_Waehrung"
            Static asArgs(-1) As String
            Try
                ' Apart from the "ae" name, this getter is identical to the other String getters.
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            ' This is the same "ae" spelling as in the getter.
            Const sFuncId As String = "put_Waehrung"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_Währung() As String Implements PriteRia.INachrichtenZusatz295.Währung
        Get

            ' COM callers use the name Währung. The interface and the public property keep the
            ' umlaut, while only the remote strings differ.
            INachrichtenZusatz295_Währung = Währung

        End Get
        Set(ByVal value As String)

            Währung = value

        End Set
    End Property
    ''' <summary>
    ''' IKKHG and IKKrankenkassenGruppe sit side by side in slots 18 and 19 of the bulk read, and
    ''' each also has its own property pair.
    ''' </summary>
    Public Property IKKHG() As String
        Get
            Const sFuncId As String = "get_IKKHG"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_IKKHG"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_IKKHG() As String Implements PriteRia.INachrichtenZusatz295.IKKHG
        Get

            INachrichtenZusatz295_IKKHG = IKKHG

        End Get
        Set(ByVal value As String)

            IKKHG = value

        End Set
    End Property
    Public Property IKKrankenkassenGruppe() As String
        Get
            Const sFuncId As String = "get_IKKrankenkassenGruppe"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_IKKrankenkassenGruppe"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_IKKrankenkassenGruppe() As String Implements PriteRia.INachrichtenZusatz295.IKKrankenkassenGruppe
        Get

            INachrichtenZusatz295_IKKrankenkassenGruppe = IKKrankenkassenGruppe

        End Get
        Set(ByVal value As String)

            IKKrankenkassenGruppe = value

        End Set
    End Property
    ''' <summary>
    ''' AnzahlUrbelege is the only Integer among the last five fields. It comes from slot 20 in the
    ''' bulk read and goes out as the twentieth argument of the bulk write.
    ''' </summary>
    Public Property AnzahlUrbelege() As Integer
        Get
            Const sFuncId As String = "get_AnzahlUrbelege"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_AnzahlUrbelege"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_AnzahlUrbelege() As Integer Implements PriteRia.INachrichtenZusatz295.AnzahlUrbelege
        Get

            INachrichtenZusatz295_AnzahlUrbelege = AnzahlUrbelege

        End Get
        Set(ByVal value As Integer)

            AnzahlUrbelege = value

        End Set
    End Property
    ''' <summary>
    ''' Vertragskennzeichen and Versichertenstatus are the final two String fields, so they are also
    ''' the last two arguments of both bulk operations.
    ''' </summary>
    Public Property Vertragskennzeichen() As String
        Get
            Const sFuncId As String = "get_Vertragskennzeichen"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_Vertragskennzeichen"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_Vertragskennzeichen() As String Implements PriteRia.INachrichtenZusatz295.Vertragskennzeichen
        Get

            INachrichtenZusatz295_Vertragskennzeichen = Vertragskennzeichen

        End Get
        Set(ByVal value As String)

            Vertragskennzeichen = value

        End Set
    End Property
    Public Property Versichertenstatus() As String
        Get
            Const sFuncId As String = "get_Versichertenstatus"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As String)
            Const sFuncId As String = "put_Versichertenstatus"
            Static asArgs() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_Versichertenstatus() As String Implements PriteRia.INachrichtenZusatz295.Versichertenstatus
        Get

            INachrichtenZusatz295_Versichertenstatus = Versichertenstatus

        End Get
        Set(ByVal value As String)

            Versichertenstatus = value

        End Set
    End Property
    ''' <summary>
    ''' This is the default property, so a caller can write obj("name") for reads and writes. The
    ''' field name is passed through as given, without any check on this side.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            ' Unlike the named field properties, this getter sends the field name as an argument.
            ' One remote operation serves every field, selected by sFeldName.
            Const sFuncId As String = "get_Feld"
            Static asArgs() As String = {"sFeldName"}
            Try
                ' The value comes back as Object, so its type depends on the field the server
                ' resolves.
                Return ClntOrbHelper.fnv_vs(Me.CheckRef, sFuncId, asArgs, sFeldName)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Object)
            Const sFuncId As String = "put_Feld"
            ' The name is sent before the value, matching the order of the helper arguments.
            Static asArgs() As String = {"sFeldName", "value"}
            Try
                ' prc_vsvv takes the name as a String and the value as Object. The value keeps
                ' whatever type the caller assigned.
                Call ClntOrbHelper.prc_vsvv(Me.CheckRef, sFuncId, asArgs, sFeldName, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_Feld(ByVal sFeldName As String) As Object Implements PriteRia.INachrichtenZusatz295.Feld
        Get

            ' The name is passed straight to the public default property. A COM read and a .NET
            ' obj("name") read therefore send the same get_Feld request.
            INachrichtenZusatz295_Feld = Feld(sFeldName)

        End Get
        Set(ByVal value As Object)

            ' An interface write calls the public setter with the same name, which sends put_Feld.
            ' No get is issued first.
            Feld(sFeldName) = value

        End Set
    End Property
    ''' <summary>
    ''' ObjektKennung is typed as Object, unlike ObjektEintrag, which is a String. Callers must not
    ''' assume a scalar.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            ' ObjektKennung is read only. It has no put_ counterpart, so neither COM nor .NET can
            ' assign it.
            Const sFuncId As String = "get_ObjektKennung"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnv_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_ObjektKennung() As Object Implements PriteRia.INachrichtenZusatz295.ObjektKennung
        Get

            INachrichtenZusatz295_ObjektKennung = ObjektKennung

        End Get
    End Property
    Public ReadOnly Property ObjektEintrag() As String
        Get
            ' ObjektEintrag uses fns_, so the result is converted to String on this side.
            ' ObjektKennung and ObjektKriterien stay Object.
            Const sFuncId As String = "get_ObjektEintrag"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_ObjektEintrag() As String Implements PriteRia.INachrichtenZusatz295.ObjektEintrag
        Get

            INachrichtenZusatz295_ObjektEintrag = ObjektEintrag

        End Get
    End Property
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            ' ObjektKriterien returns Object through fnv_. Whatever structure the server sends is
            ' handed on without inspection.
            Const sFuncId As String = "get_ObjektKriterien"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fnv_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_ObjektKriterien() As Object Implements PriteRia.INachrichtenZusatz295.ObjektKriterien
        Get

            INachrichtenZusatz295_ObjektKriterien = ObjektKriterien

        End Get
    End Property
    ''' <summary>
    ''' When sFelder is omitted, Nothing is forwarded. This method uses the same helper shape as
    ''' Objekt and the RecordSet getter.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        ' The operation name matches the method name. The single optional argument is forwarded
        ' even when omitted, so the remote side always receives one value.
        Const sFuncId As String = "RecordSetAusgabe"
        Static asArgs() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, sFuncId, asArgs, sFelder)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements PriteRia.INachrichtenZusatz295.RecordSetAusgabe

        INachrichtenZusatz295_RecordSetAusgabe = RecordSetAusgabe(sFelder)

    End Function
    ''' <summary>
    ''' The session id is forwarded as a plain string, and this side neither checks nor stores it.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        ' OpenObject passes the session id through prc_vs, the same helper the String property
        ' setters use. Only the operation name differs.
        Const sFuncId As String = "OpenObject"
        Static asArgs() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(Me.CheckRef, sFuncId, asArgs, sSessionId)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_OpenObject(ByVal sSessionId As String) Implements PriteRia.INachrichtenZusatz295.OpenObject

        Call OpenObject(sSessionId)

    End Sub
    Public Sub CloseObject()
        Const sFuncId As String = "CloseObject"
        Static asArgs(-1) As String
        Try
            ' prc_ sends no values, and the empty asArgs matches that. CloseObject,
            ' CloseRecordSet, Edit, Update and Delete all share this shape.
            Call ClntOrbHelper.prc_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_CloseObject() Implements PriteRia.INachrichtenZusatz295.CloseObject

        Call CloseObject()

    End Sub
    ''' <summary>
    ''' All three parameters are optional. Omitted ones reach the helper as Nothing, which is why
    ''' each is typed Object rather than String or Boolean.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Const sFuncId As String = "OpenRecordSet"
        Static asArgs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' prc_vvvvvv takes three values after asArgs. Their order has to stay sWhere,
            ' sSortedBy, bNoReadFirst to match the names in asArgs.
            Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef, sFuncId, asArgs, sWhere, sSortedBy, bNoReadFirst)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.OpenRecordSet

        Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)

    End Sub
    Public Sub CloseRecordSet()
        Const sFuncId As String = "CloseRecordSet"
        Static asArgs(-1) As String
        Try
            ' CloseRecordSet takes no arguments. Any record set state lives on the remote side,
            ' and this class releases nothing locally.
            Call ClntOrbHelper.prc_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_CloseRecordSet() Implements PriteRia.INachrichtenZusatz295.CloseRecordSet

        Call CloseRecordSet()

    End Sub
    Public Function ObjektLeseFelderAnzahl() As Integer
        Const sFuncId As String = "ObjektLeseFelderAnzahl"
        Static asArgs(-1) As String
        Try
            ' The count arrives through fnl_ as an Integer. It is read separately from the field
            ' list that ObjektLeseFelder returns.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_ObjektLeseFelderAnzahl() As Integer Implements PriteRia.INachrichtenZusatz295.ObjektLeseFelderAnzahl

        INachrichtenZusatz295_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()

    End Function
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Const sFuncId As String = "ObjektSchreibFelderAnzahl"
        Static asArgs(-1) As String
        Try
            ' ObjektSchreibFelderAnzahl mirrors ObjektLeseFelderAnzahl and differs only in the
            ' operation name.
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_ObjektSchreibFelderAnzahl() As Integer Implements PriteRia.INachrichtenZusatz295.ObjektSchreibFelderAnzahl

        INachrichtenZusatz295_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()

    End Function
    ''' <summary>
    ''' RecordSet is a property with a parameter, and sFelder is sent with both the get and the set.
    ''' On a write, the field list is sent before the value.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            Const sFuncId As String = "get_RecordSet"
            Static asArgs() As String = {"sFelder"}
            Try
                ' The getter sends sFelder through fnv_vv, the same helper that Objekt and
                ' RecordSetAusgabe use, so all three send one Object and get one Object back.
                Return ClntOrbHelper.fnv_vv(Me.CheckRef, sFuncId, asArgs, sFelder)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Object)
            Const sFuncId As String = "put_RecordSet"
            Static asArgs() As String = {"sFelder", "value"}
            Try
                ' prc_vvvv sends the field list first and the value second. This is the same
                ' helper and ordering that Import uses for its two values.
                Call ClntOrbHelper.prc_vvvv(Me.CheckRef, sFuncId, asArgs, sFelder, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The interface declares the RecordSet accessors as two methods, set_RecordSet and
    ''' get_RecordSet, not as a property. This method and the next one map those onto the single
    ''' property above.
    ''' </summary>
    Private Sub INachrichtenZusatz295_set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements PriteRia.INachrichtenZusatz295.set_RecordSet

        ' Assigning through the public property runs its setter, which sends put_RecordSet with
        ' sFelder first and value second.
        RecordSet(sFelder) = value

    End Sub
    Private Function INachrichtenZusatz295_get_RecordSet(ByVal sFelder As Object) As Object Implements PriteRia.INachrichtenZusatz295.get_RecordSet

        ' Reading the parameterized property runs its getter, so a COM get_RecordSet call becomes
        ' exactly one remote get_RecordSet.
        INachrichtenZusatz295_get_RecordSet = RecordSet(sFelder)

    End Function
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Const sFuncId As String = "Objekt"
        Static asArgs() As String = {"sFelder"}
        Try
            ' Objekt takes an optional field list and returns Object. An omitted list reaches the
            ' remote side as Nothing.
            Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, sFuncId, asArgs, sFelder)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements PriteRia.INachrichtenZusatz295.Objekt

        INachrichtenZusatz295_Objekt = Objekt(sFelder)

    End Function
    Public ReadOnly Property Liste() As Object
        Get
            Const sFuncId As String = "get_Liste"
            Static asArgs(-1) As String
            Try
                ' Liste is a read-only Object property with no argument, so each read sends
                ' get_Liste with an empty argument list.
                Return ClntOrbHelper.fnv_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_Liste() As Object Implements PriteRia.INachrichtenZusatz295.Liste
        Get

            INachrichtenZusatz295_Liste = Liste

        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef, and the helper receives it ByRef, so the caller's string can come back
    ''' changed.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Const sFuncId As String = "FeldLesen"
        Static asArgs() As String = {"Feld", "Where"}
        Try
            ' fnv_rsvs receives Feld ByRef and Where ByVal. Only Feld can come back changed to the
            ' caller, while Where is sent as a copy of the reference.
            FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, sFuncId, asArgs, Feld, Where)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements PriteRia.INachrichtenZusatz295.FeldLesen

        ' Feld is passed on ByRef here as well, so any change reaches the COM caller too.
        INachrichtenZusatz295_FeldLesen = FeldLesen(Feld, Where)

    End Function
    ''' <summary>
    ''' FelderLesen and RecordSetLesen have the same signature and use the same helper. They differ
    ''' only in the remote operation name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const sFuncId As String = "FelderLesen"
        Static asArgs() As String = {"Felder", "Where"}
        Try
            ' fnv_vvvs sends Felder as Object and Where as String. Felder can therefore be a
            ' single name or any other value the server accepts.
            FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, sFuncId, asArgs, Felder, Where)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.INachrichtenZusatz295.FelderLesen

        INachrichtenZusatz295_FelderLesen = FelderLesen(Felder, Where)

    End Function
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Const sFuncId As String = "RecordSetLesen"
        Static asArgs() As String = {"Felder", "Where"}
        Try
            ' RecordSetLesen sends the same two values as FelderLesen, through the same helper.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, sFuncId, asArgs, Felder, Where)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements PriteRia.INachrichtenZusatz295.RecordSetLesen

        INachrichtenZusatz295_RecordSetLesen = RecordSetLesen(Felder, Where)

    End Function
    ''' <summary>
    ''' AbsolutePosition is an Integer both ways, and the value is forwarded without a range check
    ''' on this side.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Const sFuncId As String = "get_AbsolutePosition"
            Static asArgs(-1) As String
            Try
                ' The position is read through fnl_ as an Integer, and each read asks the remote
                ' side again.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Integer)
            Const sFuncId As String = "put_AbsolutePosition"
            Static asArgs() As String = {"value"}
            Try
                ' prc_vl is the same setter helper the Integer field properties use. Only the
                ' operation name marks this as a position change.
                Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_AbsolutePosition() As Integer Implements PriteRia.INachrichtenZusatz295.AbsolutePosition
        Get

            INachrichtenZusatz295_AbsolutePosition = AbsolutePosition

        End Get
        Set(ByVal value As Integer)

            AbsolutePosition = value

        End Set
    End Property
    Public ReadOnly Property BOF() As Boolean
        Get
            Const sFuncId As String = "get_BOF"
            Static asArgs(-1) As String
            Try
                ' BOF is a Boolean read through fnb_. Because it is fetched remotely on each
                ' access, reading it in a loop makes one call per test.
                Return ClntOrbHelper.fnb_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_BOF() As Boolean Implements PriteRia.INachrichtenZusatz295.BOF
        Get

            INachrichtenZusatz295_BOF = BOF

        End Get
    End Property
    Public ReadOnly Property Count() As Integer
        Get
            Const sFuncId As String = "get_Count"
            Static asArgs(-1) As String
            Try
                ' Count and RowCount are separate remote operations. Both return Integer, but this
                ' side compares them nowhere.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_Count() As Integer Implements PriteRia.INachrichtenZusatz295.Count
        Get

            INachrichtenZusatz295_Count = Count

        End Get
    End Property
    Public ReadOnly Property EOF() As Boolean
        Get
            Const sFuncId As String = "get_EOF"
            Static asArgs(-1) As String
            Try
                ' EOF uses the same fnb_ helper as BOF, LockEdits and Restartable. A loop that
                ' tests EOF after each MoveNext makes two remote calls per row.
                Return ClntOrbHelper.fnb_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_EOF() As Boolean Implements PriteRia.INachrichtenZusatz295.EOF
        Get

            INachrichtenZusatz295_EOF = EOF

        End Get
    End Property
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Const sFuncId As String = "get_LockEdits"
            Static asArgs(-1) As String
            Try
                ' LockEdits is read only here, with no put_ operation.
                Return ClntOrbHelper.fnb_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_LockEdits() As Boolean Implements PriteRia.INachrichtenZusatz295.LockEdits
        Get

            INachrichtenZusatz295_LockEdits = LockEdits

        End Get
    End Property
    Public ReadOnly Property NameEnvironment() As String
        Get
            Const sFuncId As String = "get_NameEnvironment"
            Static asArgs(-1) As String
            Try
                ' NameEnvironment, NameConnection and NameRecordSet are three separate read-only
                ' String operations. Each read is its own fns_ call.
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_NameEnvironment() As String Implements PriteRia.INachrichtenZusatz295.NameEnvironment
        Get

            INachrichtenZusatz295_NameEnvironment = NameEnvironment

        End Get
    End Property
    Public ReadOnly Property NameConnection() As String
        Get
            Const sFuncId As String = "get_NameConnection"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_NameConnection() As String Implements PriteRia.INachrichtenZusatz295.NameConnection
        Get

            INachrichtenZusatz295_NameConnection = NameConnection

        End Get
    End Property
    Public ReadOnly Property NameRecordSet() As String
        Get
            Const sFuncId As String = "get_NameRecordSet"
            Static asArgs(-1) As String
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_NameRecordSet() As String Implements PriteRia.INachrichtenZusatz295.NameRecordSet
        Get

            INachrichtenZusatz295_NameRecordSet = NameRecordSet

        End Get
    End Property
    ''' <summary>
    ''' PercentPosition is the only Single member, and it uses the float helpers fnf_ and prc_vf.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Const sFuncId As String = "get_PercentPosition"
            Static asArgs(-1) As String
            Try
                ' Single is a 32-bit float, so a value such as 0.1 is held as its nearest binary
                ' value. A read-back compared with a Double 0.1 need not be equal.
                Return ClntOrbHelper.fnf_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
        Set(ByVal value As Single)
            Const sFuncId As String = "put_PercentPosition"
            Static asArgs() As String = {"value"}
            Try
                ' prc_vf is used only by this setter. No other property writes a Single.
                Call ClntOrbHelper.prc_vf(Me.CheckRef, sFuncId, asArgs, value)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Set
    End Property
    Private Property INachrichtenZusatz295_PercentPosition() As Single Implements PriteRia.INachrichtenZusatz295.PercentPosition
        Get

            INachrichtenZusatz295_PercentPosition = PercentPosition

        End Get
        Set(ByVal value As Single)

            PercentPosition = value

        End Set
    End Property
    Public ReadOnly Property Restartable() As Boolean
        Get
            Const sFuncId As String = "get_Restartable"
            Static asArgs(-1) As String
            Try
                ' Restartable follows the same Boolean read-only pattern as LockEdits.
                Return ClntOrbHelper.fnb_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_Restartable() As Boolean Implements PriteRia.INachrichtenZusatz295.Restartable
        Get

            INachrichtenZusatz295_Restartable = Restartable

        End Get
    End Property
    Public ReadOnly Property RowCount() As Integer
        Get
            Const sFuncId As String = "get_RowCount"
            Static asArgs(-1) As String
            Try
                ' RowCount is read through fnl_ as an Integer, independently of Count.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_RowCount() As Integer Implements PriteRia.INachrichtenZusatz295.RowCount
        Get

            INachrichtenZusatz295_RowCount = RowCount

        End Get
    End Property
    ''' <summary>
    ''' Updatable is an Integer, not a Boolean like LockEdits or Restartable. The Implements
    ''' signature must match the interface, so changing the type here breaks the build.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Const sFuncId As String = "get_Updatable"
            Static asArgs(-1) As String
            Try
                ' The result goes through fnl_ like the other Integer reads, so any value the
                ' server sends in range is returned unchanged.
                Return ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
            Catch objException As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
            End Try

        End Get
    End Property
    Private ReadOnly Property INachrichtenZusatz295_Updatable() As Integer Implements PriteRia.INachrichtenZusatz295.Updatable
        Get

            INachrichtenZusatz295_Updatable = Updatable

        End Get
    End Property
    ''' <summary>
    ''' This method returns an Integer from the remote "NummerZiehen" operation. Each call is a
    ''' fresh helper call, with nothing held on this side.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Const sFuncId As String = "NummerZiehen"
        Static asArgs(-1) As String
        Try
            ' Each call sends NummerZiehen anew and returns the Integer the server gives back. Two
            ' calls in a row can return different numbers.
            NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Function
    Private Function INachrichtenZusatz295_NummerZiehen() As Integer Implements PriteRia.INachrichtenZusatz295.NummerZiehen

        INachrichtenZusatz295_NummerZiehen = NummerZiehen()

    End Function
    Public Sub Edit()
        Const sFuncId As String = "Edit"
        Static asArgs(-1) As String
        Try
            ' Edit sends no arguments. Nothing is recorded on this side to show that an edit is in
            ' progress.
            Call ClntOrbHelper.prc_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Edit() Implements PriteRia.INachrichtenZusatz295.Edit

        Call Edit()

    End Sub
    ''' <summary>
    ''' nNummer is optional, and when omitted it is forwarded as Nothing.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Const sFuncId As String = "AddNew"
        Static asArgs() As String = {"nNummer"}
        Try
            ' prc_vv sends one Object value. The same helper carries KennungLesen for MoveFirst,
            ' MoveLast, MoveNext and MovePrevious.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, sFuncId, asArgs, nNummer)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_AddNew(Optional ByVal nNummer As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.AddNew

        Call AddNew(nNummer)

    End Sub
    Public Sub Update()
        Const sFuncId As String = "Update"
        Static asArgs(-1) As String
        Try
            ' Update takes no arguments. Field values set through the properties or the bulk write
            ' have already been sent by their own calls.
            Call ClntOrbHelper.prc_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Update() Implements PriteRia.INachrichtenZusatz295.Update

        Call Update()

    End Sub
    Public Sub Delete()
        Const sFuncId As String = "Delete"
        Static asArgs(-1) As String
        Try
            ' Delete sends no arguments. Whichever row it affects is decided on the remote side.
            Call ClntOrbHelper.prc_(Me.CheckRef, sFuncId, asArgs)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Delete() Implements PriteRia.INachrichtenZusatz295.Delete

        Call Delete()

    End Sub
    ''' <summary>
    ''' nZeilen is a required Integer, while KennungLesen is optional and forwarded as Nothing when
    ''' omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Const sFuncId As String = "Move"
        Static asArgs() As String = {"nZeilen", "KennungLesen"}
        Try
            ' prc_vlvv sends nZeilen as an Integer and KennungLesen as an Object, in the order
            ' given by asArgs.
            Call ClntOrbHelper.prc_vlvv(Me.CheckRef, sFuncId, asArgs, nZeilen, KennungLesen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.Move

        Call Move(nZeilen, KennungLesen)

    End Sub
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Const sFuncId As String = "MoveFirst"
        Static asArgs() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in sFuncId. Each forwards
            ' one optional KennungLesen, or Nothing when it is omitted.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, sFuncId, asArgs, KennungLesen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.MoveFirst

        Call MoveFirst(KennungLesen)

    End Sub
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Const sFuncId As String = "MoveLast"
        Static asArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, sFuncId, asArgs, KennungLesen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.MoveLast

        Call MoveLast(KennungLesen)

    End Sub
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Const sFuncId As String = "MoveNext"
        Static asArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, sFuncId, asArgs, KennungLesen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.MoveNext

        Call MoveNext(KennungLesen)

    End Sub
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Const sFuncId As String = "MovePrevious"
        Static asArgs() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, sFuncId, asArgs, KennungLesen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements PriteRia.INachrichtenZusatz295.MovePrevious

        Call MovePrevious(KennungLesen)

    End Sub
    ''' <summary>
    ''' Requery takes only a row count. Unlike the Move methods, it has no KennungLesen argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Const sFuncId As String = "Requery"
        Static asArgs() As String = {"nZeilen"}
        Try
            ' Requery sends its row count through prc_vl, the same helper the Integer property
            ' setters use.
            Call ClntOrbHelper.prc_vl(Me.CheckRef, sFuncId, asArgs, nZeilen)
        Catch objException As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(objException.p_description, &H800A0000 + objException.number)
        End Try
    End Sub
    Private Sub INachrichtenZusatz295_Requery(ByVal nZeilen As Integer) Implements PriteRia.INachrichtenZusatz295.Requery

        Call Requery(nZeilen)

    End Sub

    ' Accessors for PCSObject members (which cannot be accessed through the COM interface)
    Public Overrides Property StringRef() As String
        Get

            ' This override only passes through to PCSObject. It exists so the private interface
            ' member below has an overridable public property to call.
            StringRef = MyBase.StringRef

        End Get
        Set(ByVal Value As String)

            ' The setter writes straight to the base property and makes no remote call.
            MyBase.StringRef = Value

        End Set
    End Property
    Private Property INachrichtenZusatz295_StringRef() As String Implements PriteRia.INachrichtenZusatz295.StringRef
        Get

            ' The interface get reads the public override, so a COM caller gets whatever PCSObject
            ' holds for StringRef.
            INachrichtenZusatz295_StringRef = StringRef

        End Get
        Set(ByVal value As String)

            StringRef = value

        End Set
    End Property

    Public Overrides Property NoDestroy() As Boolean
        Get

            ' Like StringRef, this only passes the base value through, and it adds no remote call.
            NoDestroy = MyBase.NoDestroy

        End Get
        Set(ByVal Value As Boolean)

            ' As with StringRef, the set goes straight to PCSObject.
            MyBase.NoDestroy = Value

        End Set
    End Property
    Private Property INachrichtenZusatz295_NoDestroy() As Boolean Implements PriteRia.INachrichtenZusatz295.NoDestroy
        Get

            ' A COM read of NoDestroy returns the base value through the public override.
            INachrichtenZusatz295_NoDestroy = NoDestroy

        End Get
        Set(ByVal value As Boolean)

            NoDestroy = value

        End Set
    End Property

    ' Support for versions of methods, which return COM-incompatible values (nested structures)
    <ComVisible(False)> _
    Public Function RecordLesen() As Record

        ' The buffer is typed Object so that each slot can receive whatever type the helper writes
        ' back through ByRef.
        Dim buf As Object()
        ' An upper bound of 22 gives 23 slots, indices 0 to 22, which is one slot for each ByRef
        ' parameter of NachrichtenZusatz295Lesen.
        ReDim buf(22)
        ' Array elements are variables, so passing buf(i) ByRef lets the call write each slot
        ' directly. Any error from the remote side arrives here already converted to COMException.
        Call NachrichtenZusatz295Lesen(buf(0), buf(1), buf(2), buf(3), buf(4), buf(5), buf(6), buf(7), buf(8), buf(9), buf(10), buf(11), buf(12), buf(13), buf(14), buf(15), buf(16), buf(17), buf(18), buf(19), buf(20), buf(21), buf(22))
        ' The conversions below run outside any Try, so their exceptions escape as they are.
        ' Convert.ToInt32 turns Nothing into 0, rounds a Double to the nearest even value (2.5
        ' becomes 2, 3.5 becomes 4), throws OverflowException beyond the Integer range, and throws
        ' InvalidCastException for DBNull.
        RecordLesen.nNummer = Convert.ToInt32(buf(0))
        ' Convert.ToInt32 on a numeric string works ("12" becomes 12). A string such as "12.5"
        ' throws FormatException, because strings are parsed as whole numbers and not rounded.
        RecordLesen.lNachrichtNr = Convert.ToInt32(buf(1))
        ' Convert.ToString turns Nothing into String.Empty, so an unset slot cannot be told apart
        ' from an empty value.
        RecordLesen.sLeistungserbringerIK = Convert.ToString(buf(2))
        ' The remaining String fields use the same Convert.ToString rule, so a slot holding a
        ' number comes out as that number's text, for example 7 becomes "7".
        RecordLesen.sKrankenkassenIK = Convert.ToString(buf(3))
        RecordLesen.sKartenIK = Convert.ToString(buf(4))
        RecordLesen.sArztIK = Convert.ToString(buf(5))
        RecordLesen.sRechnungsNrIntern = Convert.ToString(buf(6))
        RecordLesen.sRechnungsNrExtern = Convert.ToString(buf(7))
        ' Convert.ToDateTime turns Nothing into DateTime.MinValue and throws InvalidCastException
        ' for DBNull.
        RecordLesen.dAbrechnungsDatum = Convert.ToDateTime(buf(8))
        ' The Integer amounts use the same Convert.ToInt32 rules as nNummer. A Double 1234.5 from
        ' the server becomes 1234, by rounding half to even.
        RecordLesen.lGesamtbetragBrutto = Convert.ToInt32(buf(9))
        RecordLesen.lGesamtbetragDialysesachkosten = Convert.ToInt32(buf(10))
        RecordLesen.lGesamtbetragSachkosten = Convert.ToInt32(buf(11))
        RecordLesen.lGesamtbetragGesetzlicheZuzahlung = Convert.ToInt32(buf(12))
        RecordLesen.lGesamtbetragVertraglicheZuzahlung = Convert.ToInt32(buf(13))
        RecordLesen.lGesamtbetragMinderung = Convert.ToInt32(buf(14))
        ' Slot 15 feeds the umlaut field, while the remote property for the same field uses the
        ' ASCII name. The bulk read does not depend on that name.
        RecordLesen.lGesamtbetragGebührennummern = Convert.ToInt32(buf(15))
        RecordLesen.sVerarbeitungskennzeichen = Convert.ToString(buf(16))
        RecordLesen.sWährung = Convert.ToString(buf(17))
        RecordLesen.sIKKHG = Convert.ToString(buf(18))
        RecordLesen.sIKKrankenkassenGruppe = Convert.ToString(buf(19))
        ' Slot 20 is the last Integer conversion. Slots 21 and 22 that follow are both strings.
        RecordLesen.lAnzahlUrbelege = Convert.ToInt32(buf(20))
        RecordLesen.sVertragskennzeichen = Convert.ToString(buf(21))
        RecordLesen.sVersichertenstatus = Convert.ToString(buf(22))

    End Function

    ''' <summary>
    ''' This method is hidden from COM because Record is not COM-visible. It is a .NET-only way to
    ''' write every field in one call.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Declaring the local as Object boxes the Integer before the call.
        ' NachrichtenZusatz295Schreiben takes this argument ByVal.
        Dim lNachrichtNr As Object
        ' The record's lNachrichtNr is copied into the local before the write. For example,
        ' r.lNachrichtNr = 42 is boxed as 42.
        lNachrichtNr = r.lNachrichtNr
        ' The arguments are positional, so their order must follow the parameter list of
        ' NachrichtenZusatz295Schreiben. r.nNummer is not sent, because the write has no slot for
        ' it.
        Call NachrichtenZusatz295Schreiben(lNachrichtNr, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sKartenIK, r.sArztIK, r.sRechnungsNrIntern, r.sRechnungsNrExtern, r.dAbrechnungsDatum, r.lGesamtbetragBrutto, r.lGesamtbetragDialysesachkosten, r.lGesamtbetragSachkosten, r.lGesamtbetragGesetzlicheZuzahlung, r.lGesamtbetragVertraglicheZuzahlung, r.lGesamtbetragMinderung, r.lGesamtbetragGebührennummern, r.sVerarbeitungskennzeichen, r.sWährung, r.sIKKHG, r.sIKKrankenkassenGruppe, r.lAnzahlUrbelege, r.sVertragskennzeichen, r.sVersichertenstatus)
        ' The call received the local ByVal, so it cannot change the local. The function returns
        ' the record's own lNachrichtNr: 42 in, 42 out.
        RecordSchreiben = Convert.ToInt32(lNachrichtNr)
    End Function

End Class
