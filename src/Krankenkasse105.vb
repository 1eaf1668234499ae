Imports System.Runtime.InteropServices

''' <summary>
''' Clients find the class by this Guid and ProgId, so both must stay unchanged once the class
''' is registered. ClassInterfaceType.None generates no class interface. COM callers reach
''' members only through IKrankenkasse105, whose private implementations at the end of the class
''' forward to the public members.
''' </summary>
<ComVisible(True)> <Guid("D1BE2988-4C61-509A-ADCA-D3AECC496728")> <ProgId("PriteRia.Krankenkasse105")>
<ClassInterface(ClassInterfaceType.None)> <ComDefaultInterface(GetType(IKrankenkasse105))>
Public NotInheritable Class Krankenkasse105
    Inherits IXRORIOObject
    Implements IKrankenkasse105

    ''' <summary>
    ''' Repository id in the CORBA "IDL:module/interface:version" form. getId reports it, so it
    ''' must name the interface the server offers for this object.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/Krankenkasse105:1.0"
    ''' <summary>
    ''' The ClassName override below returns this text. It holds only the bare class name, while
    ''' sTypeId adds the module prefix and the version suffix, so the two constants must be kept
    ''' apart when either is changed.
    ''' </summary>
    Private Const _sClassName As String = "Krankenkasse105"

    ''' <summary>
    ''' Returns the repository id held in sTypeId.
    ''' </summary>
    Public Overrides Function getId() As String
        ' The value comes from a constant alone. No CheckRef() call and no remote request happen
        ' here, so getId returns the same text for every instance, whether or not the object is
        ' connected.
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Overrides a protected member of IXRORIOObject, so only that base class and code derived from
    ''' it can read the value. Outside code cannot. It returns _sClassName without any remote call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            ' Assigning to the property name sets the Get result, the same as Return. Nothing else
            ' runs in this accessor.
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Sends isStruktur under the parameter name isStruktur to the remote Export operation and
    ''' hands back whatever Object the helper returns, with no conversion. When the caller leaves
    ''' isStruktur out, it is still sent as Nothing, because the argument list always has exactly
    ''' one entry.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object
        ' A Static local is built once per instance and reused on later calls. The strings are
        ' the parameter names sent with the values, in the same order as the values given to
        ' the helper. Keep this list and the helper arguments in step when a parameter is
        ' added, removed or reordered.
        Static vArgs() As String = {"isStruktur"}
        ' CheckRef() is evaluated inside the Try as an argument of the helper call. If it raises a
        ' PCSVBException, that exception is converted to a COMException in the same way as a
        ' failure of the remote call itself.
        Try
            ' The operation is chosen by the string, not by the local member name. The letters
            ' after the helper's underscore come in pairs, one pair per argument (one argument
            ' here, two letters), so a changed argument list needs a helper with matching
            ' pairs.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", vArgs, isStruktur)
        Catch s As PCSVBException
            ' &H800A0000 is a negative Integer literal with the failure bit set and facility
            ' 0x0A. Adding the server number puts that number in the low word: number 5
            ' becomes HRESULT &H800A0005, which Visual Basic clients read back as Err.Number
            ' 5. Server numbers must stay within 0 to 65535, or they spill into the facility
            ' bits. The server description becomes the message. Only PCSVBException is
            ' converted, and any other exception leaves the member unchanged. The same mapping
            ' repeats in every member below.
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' No value is returned. Both vVorgabe and vDummy are always sent, so the server receives two
    ''' named parameters even when vDummy is omitted and arrives as Nothing.
    ''' </summary>
    Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing)
        ' vVorgabe comes first and vDummy second, the same order as the two values after vArgs in
        ' the call below. Swapping only one of the two lists would send each value under the
        ' other's name.
        Static vArgs() As String = {"vVorgabe", "vDummy"}
        Try
            ' The remote operation is named "_Import", with a leading underscore, unlike the
            ' local method. Copying the local name here would send a different operation name.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", vArgs, vVorgabe, vDummy)
        Catch s As PCSVBException
            ' Only the description and the number of the caught exception reach the COMException.
            ' No inner exception is passed to the constructor, so the PCSVBException object itself
            ' does not travel on to the COM caller.
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Object that the remote ObjektLeseFelder operation yields, exactly as the helper
    ''' delivers it. ObjektLeseFelderAnzahl fetches a count through its own round trip, and nothing
    ''' here checks the two results against each other.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        ' An upper bound of -1 declares an empty array, which is used for calls that send no
        ' parameters.
        Static vArgs(-1) As String
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Write-side counterpart of ObjektLeseFelder. Its count comes from ObjektSchreibFelderAnzahl,
    ''' which is a separate remote call. The returned Object is passed through unchanged.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Static vArgs(-1) As String
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Unlike the read and write field lists, this one has no matching Anzahl member in this class.
    ''' The result is returned exactly as fnv_ yields it.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Static vArgs(-1) As String
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Fetches all fields of the current record in one remote call. Every parameter is Optional
    ''' ByRef, and RecordLesen relies on the values coming back in the variables it passes. An
    ''' omitted argument gets a temporary, so that field's result is discarded. nNummer is first
    ''' here but has no counterpart in Krankenkasse105Schreiben.
    ''' </summary>
    Public Sub Krankenkasse105Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichten As Object = Nothing)
        ' Fourteen names with nNummer first and vNachrichten last. This list, the parameter list
        ' and the vntVorgabe slots in RecordLesen must stay in one order. If a name is moved only
        ' here, one field's value would travel under another field's name.
        Static vArgs() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
        Try
            ' Every pair here starts with r, as the ByRef Feld does in FeldLesen, while the ByVal
            ' arguments of Krankenkasse105Schreiben use v. The first letter of each pair follows
            ' how the local parameter is passed.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "Krankenkasse105Lesen", vArgs, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches all four audit values with a single remote call. The properties of the same names
    ''' each make a separate get_ call, so reading them one by one takes four round trips. Omitted
    ''' arguments go to temporaries, and their values are lost.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' Four names, in the same order as the four arguments after vArgs in the call below.
        Static vArgs() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", vArgs, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Write counterpart of Krankenkasse105Lesen, without nNummer. All parameters are optional
    ''' Object values passed ByVal, so passing Nothing cannot be told apart from leaving a
    ''' parameter out.
    ''' </summary>
    Public Sub Krankenkasse105Schreiben(Optional sIK As Object = Nothing, Optional sName As Object = Nothing, Optional sStraße As Object = Nothing, Optional sPLZ As Object = Nothing, Optional sOrt As Object = Nothing, Optional sTelefon As Object = Nothing, Optional sHinweis As Object = Nothing, Optional sAnsprechpartner As Object = Nothing, Optional sAnsprechpartnerDirektruf As Object = Nothing, Optional sAnsprechpartnerTelefon As Object = Nothing, Optional sAnsprechpartnerFax As Object = Nothing, Optional sAnsprechpartnerVertreter As Object = Nothing, Optional vNachrichten As Object = Nothing)
        ' Thirteen names starting at sIK. Because there is no nNummer, each field sits one place
        ' earlier than in the Lesen list. For example, sName is at index 2 in
        ' Krankenkasse105Lesen's list and at index 1 here.
        Static vArgs() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
        Try
            ' Every pair starts with v because every parameter is ByVal. Unlike
            ' Krankenkasse105Lesen, this call cannot reassign the caller's variables, whatever the
            ' helper does with its own copies.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "Krankenkasse105Schreiben", vArgs, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Each property maps to a remote operation named "get_" plus the name for reads and "put_"
    ''' plus the name for writes. Every access is a separate round trip, because nothing is
    ''' cached in this class.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static vArgs(-1) As String
            Try
                ' The letter after fn follows the result type throughout this class: fnl_ for
                ' Integer, fns_ for String, fnb_ for Boolean, fnf_ for Single and fnv_ for Object.
                ' Nummer has no setter. AddNew and NummerZiehen take or return numbers through
                ' their own operations.
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' One of four read-only audit values. ModifikationsNachweisLesen returns all four in one call,
    ''' instead of four separate get_ operations.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String
        Get
            Static vArgs(-1) As String
            Try
                ' Remote operation names spell ü as "ue" and ß as "ss" (get_ZeitHinzugefuegt,
                ' get_Strasse). The local names and the vArgs parameter names keep the
                ' umlauts. Use the remote spelling when adding members.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String
        Get
            Static vArgs(-1) As String
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' This name has no umlaut, so the local and remote spellings are identical and need no ue
    ''' substitution.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String
        Get
            Static vArgs(-1) As String
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerModifiziert() As String
        Get
            Static vArgs(-1) As String
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The getter and the setter are separate round trips. A value just put is not remembered here,
    ''' so reading IK afterwards asks the server again and returns whatever it now holds.
    ''' </summary>
    Public Property IK() As String
        Get
            Static vArgs(-1) As String
            Try
                IK = ClntOrbHelper.fns_(CheckRef(), "get_IK", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            ' Every setter in this class sends its value under the name value, which is the
            ' parameter name the Set accessor declares.
            Static vArgs() As String = {"value"}
            Try
                ' prc_vs sends one ByVal String. The value goes out even when it is Nothing or
                ' empty, because no check is made before the call.
                ClntOrbHelper.prc_vs(CheckRef(), "put_IK", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same get_ and put_ pattern as IK. Name is an ordinary property here and has no link to the
    ''' ClassName override or to getId.
    ''' </summary>
    Public Property Name() As String
        Get
            Static vArgs(-1) As String
            Try
                Name = ClntOrbHelper.fns_(CheckRef(), "get_Name", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Name", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Both accessors must change together. The getter uses get_Strasse and the setter put_Strasse,
    ''' while the property itself, sStraße in the Lesen parameters and the Record field keep the ß.
    ''' </summary>
    Public Property Straße() As String
        Get
            Static vArgs(-1) As String
            Try
                Straße = ClntOrbHelper.fns_(CheckRef(), "get_Strasse", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Strasse", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Held as a String, so a value such as "0123" keeps its leading zero, which a numeric type
    ''' would drop. Both directions pass it as text.
    ''' </summary>
    Public Property PLZ() As String
        Get
            Static vArgs(-1) As String
            Try
                PLZ = ClntOrbHelper.fns_(CheckRef(), "get_PLZ", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_PLZ", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property Ort() As String
        Get
            Static vArgs(-1) As String
            Try
                Ort = ClntOrbHelper.fns_(CheckRef(), "get_Ort", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Ort", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property Telefon() As String
        Get
            Static vArgs(-1) As String
            Try
                Telefon = ClntOrbHelper.fns_(CheckRef(), "get_Telefon", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Telefon", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property Hinweis() As String
        Get
            Static vArgs(-1) As String
            Try
                Hinweis = ClntOrbHelper.fns_(CheckRef(), "get_Hinweis", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Hinweis", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The capital P differs from sAnsprechpartner in Krankenkasse105Lesen and in Record. Visual
    ''' Basic ignores case in identifiers, but get_AnsprechPartner and put_AnsprechPartner are plain
    ''' strings and keep exactly this spelling.
    ''' </summary>
    Public Property AnsprechPartner() As String
        Get
            Static vArgs(-1) As String
            Try
                AnsprechPartner = ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property AnsprechpartnerDirektruf() As String
        Get
            Static vArgs(-1) As String
            Try
                AnsprechpartnerDirektruf = ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerDirektruf", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property AnsprechpartnerTelefon() As String
        Get
            Static vArgs(-1) As String
            Try
                AnsprechpartnerTelefon = ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerTelefon", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property AnsprechpartnerFax() As String
        Get
            Static vArgs(-1) As String
            Try
                AnsprechpartnerFax = ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public Property AnsprechpartnerVertreter() As String
        Get
            Static vArgs(-1) As String
            Try
                AnsprechpartnerVertreter = ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerVertreter", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As String)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerVertreter", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This is an Object, not a String, so the getter uses fnv_ and the setter prc_vv. Whatever the
    ''' caller assigns is sent without conversion. RecordLesen likewise keeps vNachrichten as a raw
    ''' Object.
    ''' </summary>
    Public Property Nachrichten() As Object
        Get
            Static vArgs(-1) As String
            Try
                Nachrichten = ClntOrbHelper.fnv_(CheckRef(), "get_Nachrichten", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As Object)
            Static vArgs() As String = {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_Nachrichten", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so obj("IK") reads the same field as obj.Feld("IK"), through get_Feld.
    ''' Visual Basic accepts a default property only with a parameter, which sFeldName provides.
    ''' </summary>
    Default Public Property Feld(sFeldName As String) As Object
        Get
            ' sFeldName is typed String, so a numeric argument is converted to text or rejected by
            ' the compiler, depending on Option Strict, before the remote call. It never reaches
            ' the server as a number.
            Static vArgs() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", vArgs, sFeldName)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As Object)
            ' The field name comes first and the value second, in the same order as the
            ' arguments after vArgs.
            Static vArgs() As String = {"sFeldName", "value"}
            Try
                ' prc_vsvv sends the name as a String and the value as an Object. Reading and
                ' writing the same field therefore use different operation names with the same
                ' sFeldName.
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", vArgs, sFeldName, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returned as an Object with no conversion. ObjektEintrag, by contrast, is fetched with fns_
    ''' and comes back typed as a String.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static vArgs(-1) As String
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static vArgs(-1) As String
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static vArgs(-1) As String
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and is sent as Nothing when left out. Objekt and the RecordSet getter
    ''' use the same one-argument shape, fnv_vv under the name sFelder, and differ only in the
    ''' operation name.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object
        Static vArgs() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", vArgs, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is forwarded unchanged, with no check here for Nothing or an empty value.
    ''' </summary>
    Public Sub OpenObject(sSessionId As String)
        Static vArgs() As String = {"sSessionId"}
        Try
            ' Same prc_vs shape as the property setters, but sent under the operation name
            ' OpenObject with the parameter name sSessionId.
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", vArgs, sSessionId)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments. Nothing in this class records whether OpenObject was called before, so
    ''' the order of opening and closing is left to the caller and the server.
    ''' </summary>
    Public Sub CloseObject()
        Static vArgs(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three values are sent on every call. An omitted argument arrives at the server as
    ''' Nothing.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)
        ' Three names for three values. bNoReadFirst is an Object, not a Boolean, so an omitted
        ' argument reaches the server as Nothing while an explicit False arrives as a boxed
        ' Boolean.
        Static vArgs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", vArgs, sWhere, sSortedBy, bNoReadFirst)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like CloseObject, this keeps no local flag, so calling it twice sends two requests and
    ''' leaves any handling of the repeat to the server.
    ''' </summary>
    Public Sub CloseRecordSet()
        Static vArgs(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' The Integer comes from fnl_ in its own round trip. If ObjektLeseFelder and this count are
    ''' read one after the other, each is a separate request.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Static vArgs(-1) As String
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer
        Static vArgs(-1) As String
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' The setter sends sFelder first and value second, matching vArgs. The getter sends
    ''' sFelder alone.
    ''' </summary>
    Public Property RecordSet(sFelder As Object) As Object
        Set(value As Object)
            Static vArgs() As String = {"sFelder", "value"}
            Try
                ' prc_vvvv sends two ByVal Objects, sFelder and then value. Import uses the same
                ' helper, with its own names and operation.
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", vArgs, sFelder, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
        Get
            ' Visual Basic accepts the Set accessor before the Get. The order of the two has no
            ' effect on behaviour.
            Static vArgs() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", vArgs, sFelder)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Sends sFelder under that name and returns the helper's Object unchanged. An omitted argument
    ''' is sent as Nothing.
    ''' </summary>
    Public Function Objekt(Optional sFelder As Object = Nothing) As Object
        Static vArgs() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", vArgs, sFelder)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only and parameterless. Each read is a new remote call, so code that reads Liste
    ''' several times fetches it each time.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static vArgs(-1) As String
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Both Feld and Where are sent as given. Nothing here checks them for Nothing or an empty
    ''' value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, Where As String) As Object
        Static vArgs() As String = {"Feld", "Where"}
        Try
            ' Feld stays ByRef all the way to the helper through its rs pair, so any value written
            ' back lands in the caller's variable. A literal or an expression passed as Feld goes
            ' to a temporary, and that value is lost.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", vArgs, Feld, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is an Object, so whatever the caller passes is forwarded unchanged. Where is sent
    ''' as given, with no change made here.
    ''' </summary>
    Public Function FelderLesen(Felder As Object, Where As String) As Object
        Static vArgs() As String = {"Felder", "Where"}
        Try
            ' fnv_vvvs sends Felder as an Object and Where as a String. Any array or other object
            ' the caller passes is handed on as it is.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", vArgs, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Same argument shape and same helper as FelderLesen. Only the operation name differs, so any
    ''' difference between their results comes from the server.
    ''' </summary>
    Public Function RecordSetLesen(Felder As Object, Where As String) As Object
        Static vArgs() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", vArgs, Felder, Where)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Navigation, counts and edit state live on the server. This object keeps no
    ''' current-record state, so every read or write of these members is a round trip.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static vArgs(-1) As String
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As Integer)
            Static vArgs() As String = {"value"}
            Try
                ' prc_vl sends the Integer as given. It is not checked here against Count or
                ' RowCount, so out-of-range positions reach the server.
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF and EOF are read by separate calls, so checking both costs two round trips.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static vArgs(-1) As String
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote operations, and nothing in this class ties their
    ''' values together.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static vArgs(-1) As String
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A loop of the form Do Until EOF, then MoveNext, Loop makes two round trips per record: one
    ''' here and one in MoveNext.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static vArgs(-1) As String
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only here, and nothing in this class sets it. Its value comes only from get_LockEdits.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static vArgs(-1) As String
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three read-only strings. Each is
    ''' fetched by its own call, and none has a setter.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static vArgs(-1) As String
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String
        Get
            Static vArgs(-1) As String
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String
        Get
            Static vArgs(-1) As String
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The value is sent and received as a Single, with no range check here.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Static vArgs(-1) As String
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
        Set(value As Single)
            Static vArgs() As String = {"value"}
            Try
                ' prc_vf sends value as a Single. A Double from the caller is narrowed first, so
                ' 33.333333333 arrives as about 33.33333.
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", vArgs, value)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable() As Boolean
        Get
            Static vArgs(-1) As String
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer
        Get
            Static vArgs(-1) As String
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returned as an Integer rather than a Boolean, exactly as the remote call delivers it.
    ''' Callers must not assume only 0 and -1.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            ' fnl_ delivers an Integer here, as for Count and RowCount, even though the name
            ' sounds like a yes or no value.
            Static vArgs(-1) As String
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", vArgs)
            Catch s As PCSVBException
                Throw New COMException(s.p_description, &H800A0000 + s.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The number is produced by the server. This class keeps no counter of its own.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        ' Each call is a fresh request, so calling it twice asks the server twice. Any link
        ' between the returned number and AddNew is not made in this class.
        Static vArgs(-1) As String
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends no arguments. Edit, AddNew, Update and Delete keep no local edit state, so pairing
    ''' Edit or AddNew with a later Update is left to the caller.
    ''' </summary>
    Public Sub Edit()
        Static vArgs(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "Edit", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional. When it is omitted, Nothing is sent.
    ''' </summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing)
        Static vArgs() As String = {"nNummer"}
        Try
            ' Sent as an Object, so an omitted nNummer and an explicit Nothing look the same to
            ' the server, while 0 is sent as a boxed Integer.
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", vArgs, nNummer)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    Public Sub Update()
        Static vArgs(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the operation name with no record identifier. Which record is affected is decided
    ''' by the server, not by anything held here.
    ''' </summary>
    Public Sub Delete()
        Static vArgs(-1) As String
        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", vArgs)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is passed as given. Zero and negative values are not filtered here.
    ''' </summary>
    Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing)
        Static vArgs() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen goes out as an Integer (vl) and KennungLesen as an Object (vv). For example,
            ' Move(-2) sends nZeilen = -2 together with KennungLesen = Nothing.
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", vArgs, nZeilen, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' KennungLesen is forwarded as given. When it is omitted, Nothing is sent, as in the other
    ''' Move members.
    ''' </summary>
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing)
        Static vArgs() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", vArgs, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same one-argument call as MoveFirst. Only the operation name differs.
    ''' </summary>
    Public Sub MoveLast(Optional KennungLesen As Object = Nothing)
        Static vArgs() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", vArgs, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional KennungLesen As Object = Nothing)
        Static vArgs() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", vArgs, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing)
        Static vArgs() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", vArgs, KennungLesen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    Public Sub Requery(nZeilen As Integer)
        Static vArgs() As String = {"nZeilen"}
        Try
            ' Unlike Move, Requery has no optional second argument and sends exactly one value,
            ' the Integer nZeilen.
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", vArgs, nZeilen)
        Catch s As PCSVBException
            Throw New COMException(s.p_description, &H800A0000 + s.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only forwards to IXRORIOObject. IKrankenkasse105_StringRef reaches the base value
    ''' through this override.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            ' No remote call. The value lives in the base class, not on the server.
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pure forwarding as StringRef, with no CheckRef() and no helper call.
    ''' IKrankenkasse105_NoDestroy reads and writes the base value through this override.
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
    ''' Hidden from COM because Record is ComVisible(False). This member is meant for .NET
    ''' callers only.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record

        ' An upper bound of 13 gives 14 slots, one per Krankenkasse105Lesen parameter in the
        ' same order. Slot 0 is nNummer and slot 13 is vNachrichten.
        Dim vntVorgabe(13) As Object

        ' Array elements given to ByRef parameters are passed by reference, so the values
        ' written back by the call land in vntVorgabe.
        Call Krankenkasse105Lesen(vntVorgabe(0), vntVorgabe(1), vntVorgabe(2), vntVorgabe(3), vntVorgabe(4), vntVorgabe(5), vntVorgabe(6), vntVorgabe(7), vntVorgabe(8), vntVorgabe(9), vntVorgabe(10), vntVorgabe(11), vntVorgabe(12), vntVorgabe(13))

        ' Convert.ToInt32 turns Nothing into 0 and Convert.ToString turns Nothing into an
        ' empty string. Fields that come back as Nothing therefore end up as 0 or "". A DBNull
        ' or a non-numeric value in slot 0 throws instead. vNachrichten is kept as the raw
        ' Object, without conversion.
        Return New Record With {
            .nNummer = Convert.ToInt32(vntVorgabe(0)),
            .sIK = Convert.ToString(vntVorgabe(1)),
            .sName = Convert.ToString(vntVorgabe(2)),
            .sStraße = Convert.ToString(vntVorgabe(3)),
            .sPLZ = Convert.ToString(vntVorgabe(4)),
            .sOrt = Convert.ToString(vntVorgabe(5)),
            .sTelefon = Convert.ToString(vntVorgabe(6)),
            .sHinweis = Convert.ToString(vntVorgabe(7)),
            .sAnsprechpartner = Convert.ToString(vntVorgabe(8)),
            .sAnsprechpartnerDirektruf = Convert.ToString(vntVorgabe(9)),
            .sAnsprechpartnerTelefon = Convert.ToString(vntVorgabe(10)),
            .sAnsprechpartnerFax = Convert.ToString(vntVorgabe(11)),
            .sAnsprechpartnerVertreter = Convert.ToString(vntVorgabe(12)),
            .vNachrichten = vntVorgabe(13)
        }

    End Function

    ''' <summary>
    ''' A Record from RecordLesen comes back with "" wherever the server returned Nothing. Passing
    ''' it here sends "" for those fields rather than Nothing, and nNummer is dropped.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(r As Record)

        ' r.nNummer is not sent, because Krankenkasse105Schreiben has no number parameter.
        ' String fields that are Nothing in r are passed as Nothing, which is the same as
        ' omitting them.
        Call Krankenkasse105Schreiben(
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

    ''' <summary>
    ''' The private members below implement IKrankenkasse105 and only forward to the public
    ''' members. As a result, the remote call and the error conversion exist in one place. Being
    ''' private, they are reachable only through the interface.
    ''' </summary>
    Private Function IKrankenkasse105_Export(Optional isStruktur As Object = Nothing) As Object Implements IKrankenkasse105.Export
        ' isStruktur is passed on even when the interface caller omitted it. The public Export
        ' then receives Nothing, the same default it declares itself.
        Return Export(isStruktur)
    End Function

    Private Sub IKrankenkasse105_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IKrankenkasse105.Import
        ' vDummy is handed over explicitly, so an interface caller that omits it reaches the
        ' server with Nothing, as a direct caller would.
        Import(vVorgabe, vDummy)
    End Sub

    Private Function IKrankenkasse105_ObjektLeseFelder() As Object Implements IKrankenkasse105.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IKrankenkasse105_ObjektSchreibFelder() As Object Implements IKrankenkasse105.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IKrankenkasse105_ObjektIdentifikationsFelder() As Object Implements IKrankenkasse105.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    Private ReadOnly Property IKrankenkasse105_Nummer() As Integer Implements IKrankenkasse105.Nummer
        Get
            ' Reads the public property, which makes the remote get_Nummer call each time.
            Return Nummer
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_ZeitHinzugefügt() As String Implements IKrankenkasse105.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_BenutzerHinzugefügt() As String Implements IKrankenkasse105.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_ZeitModifiziert() As String Implements IKrankenkasse105.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_BenutzerModifiziert() As String Implements IKrankenkasse105.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property

    Private Property IKrankenkasse105_IK() As String Implements IKrankenkasse105.IK
        Get
            Return IK
        End Get
        Set(value As String)
            ' Assigning here runs the public IK setter, so the value reaches put_IK.
            IK = value
        End Set
    End Property

    Private Property IKrankenkasse105_Name() As String Implements IKrankenkasse105.Name
        Get
            Return Name
        End Get
        Set(value As String)
            Name = value
        End Set
    End Property

    Private Property IKrankenkasse105_Straße() As String Implements IKrankenkasse105.Straße
        Get
            Return Straße
        End Get
        Set(value As String)
            Straße = value
        End Set
    End Property

    Private Property IKrankenkasse105_PLZ() As String Implements IKrankenkasse105.PLZ
        Get
            Return PLZ
        End Get
        Set(value As String)
            PLZ = value
        End Set
    End Property

    Private Property IKrankenkasse105_Ort() As String Implements IKrankenkasse105.Ort
        Get
            Return Ort
        End Get
        Set(value As String)
            Ort = value
        End Set
    End Property

    Private Property IKrankenkasse105_Telefon() As String Implements IKrankenkasse105.Telefon
        Get
            Return Telefon
        End Get
        Set(value As String)
            Telefon = value
        End Set
    End Property

    Private Property IKrankenkasse105_Hinweis() As String Implements IKrankenkasse105.Hinweis
        Get
            Return Hinweis
        End Get
        Set(value As String)
            Hinweis = value
        End Set
    End Property

    Private Property IKrankenkasse105_AnsprechPartner() As String Implements IKrankenkasse105.AnsprechPartner
        Get
            ' Me is optional here. The name still resolves to the public AnsprechPartner, because
            ' this private member has a different name.
            Return Me.AnsprechPartner
        End Get
        Set(value As String)
            Me.AnsprechPartner = value
        End Set
    End Property

    Private Property IKrankenkasse105_AnsprechpartnerDirektruf() As String Implements IKrankenkasse105.AnsprechpartnerDirektruf
        Get
            Return AnsprechpartnerDirektruf
        End Get
        Set(value As String)
            AnsprechpartnerDirektruf = value
        End Set
    End Property

    Private Property IKrankenkasse105_AnsprechpartnerTelefon() As String Implements IKrankenkasse105.AnsprechpartnerTelefon
        Get
            Return AnsprechpartnerTelefon
        End Get
        Set(value As String)
            AnsprechpartnerTelefon = value
        End Set
    End Property

    Private Property IKrankenkasse105_AnsprechpartnerFax() As String Implements IKrankenkasse105.AnsprechpartnerFax
        Get
            Return AnsprechpartnerFax
        End Get
        Set(value As String)
            AnsprechpartnerFax = value
        End Set
    End Property

    Private Property IKrankenkasse105_AnsprechpartnerVertreter() As String Implements IKrankenkasse105.AnsprechpartnerVertreter
        Get
            Return AnsprechpartnerVertreter
        End Get
        Set(value As String)
            AnsprechpartnerVertreter = value
        End Set
    End Property

    Private Property IKrankenkasse105_Nachrichten() As Object Implements IKrankenkasse105.Nachrichten
        Get
            Return Nachrichten
        End Get
        Set(value As Object)
            Nachrichten = value
        End Set
    End Property

    Private Property IKrankenkasse105_Feld(sFeldName As String) As Object Implements IKrankenkasse105.Feld
        Get
            ' Uses the public default property. obj(sFeldName) on the class itself reaches the
            ' same getter and the same get_Feld call.
            Return Me.Feld(sFeldName)
        End Get
        Set(value As Object)
            Me.Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IKrankenkasse105_ObjektKennung() As Object Implements IKrankenkasse105.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_ObjektEintrag() As String Implements IKrankenkasse105.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_ObjektKriterien() As Object Implements IKrankenkasse105.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IKrankenkasse105_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IKrankenkasse105.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IKrankenkasse105_OpenObject(sSessionId As String) Implements IKrankenkasse105.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IKrankenkasse105_CloseObject() Implements IKrankenkasse105.CloseObject
        CloseObject()
    End Sub

    Private Sub IKrankenkasse105_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IKrankenkasse105.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IKrankenkasse105_CloseRecordSet() Implements IKrankenkasse105.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Function IKrankenkasse105_ObjektLeseFelderAnzahl() As Integer Implements IKrankenkasse105.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function IKrankenkasse105_ObjektSchreibFelderAnzahl() As Integer Implements IKrankenkasse105.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    Private Property IKrankenkasse105_RecordSet(sFelder As Object) As Object Implements IKrankenkasse105.RecordSet
        Set(value As Object)
            ' Runs the public RecordSet setter, which sends sFelder and then value to
            ' put_RecordSet.
            RecordSet(sFelder) = value
        End Set
        Get
            Return RecordSet(sFelder)
        End Get
    End Property

    Private Function IKrankenkasse105_Objekt(Optional sFelder As Object = Nothing) As Object Implements IKrankenkasse105.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IKrankenkasse105_Liste() As Object Implements IKrankenkasse105.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld stays ByRef because IKrankenkasse105.FeldLesen declares it so. An implementing
    ''' member must match ByRef and ByVal exactly.
    ''' </summary>
    Private Function IKrankenkasse105_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IKrankenkasse105.FeldLesen
        ' Feld is passed on ByRef, so a value the public FeldLesen writes back reaches the
        ' interface caller's variable as well.
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IKrankenkasse105_FelderLesen(Felder As Object, Where As String) As Object Implements IKrankenkasse105.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IKrankenkasse105_RecordSetLesen(Felder As Object, Where As String) As Object Implements IKrankenkasse105.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property IKrankenkasse105_AbsolutePosition() As Integer Implements IKrankenkasse105.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(value As Integer)
            AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IKrankenkasse105_BOF() As Boolean Implements IKrankenkasse105.BOF
        Get
            Return BOF
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_Count() As Integer Implements IKrankenkasse105.Count
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_EOF() As Boolean Implements IKrankenkasse105.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_LockEdits() As Boolean Implements IKrankenkasse105.LockEdits
        Get
            Return LockEdits
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_NameEnvironment() As String Implements IKrankenkasse105.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_NameConnection() As String Implements IKrankenkasse105.NameConnection
        Get
            Return NameConnection
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_NameRecordSet() As String Implements IKrankenkasse105.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property

    Private Property IKrankenkasse105_PercentPosition() As Single Implements IKrankenkasse105.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set(value As Single)
            PercentPosition = value
        End Set
    End Property

    Private ReadOnly Property IKrankenkasse105_Restartable() As Boolean Implements IKrankenkasse105.Restartable
        Get
            Return Restartable
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_RowCount() As Integer Implements IKrankenkasse105.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private ReadOnly Property IKrankenkasse105_Updatable() As Integer Implements IKrankenkasse105.Updatable
        Get
            Return Updatable
        End Get
    End Property

    Private Function IKrankenkasse105_NummerZiehen() As Integer Implements IKrankenkasse105.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IKrankenkasse105_Edit() Implements IKrankenkasse105.Edit
        Edit()
    End Sub

    Private Sub IKrankenkasse105_AddNew(Optional nNummer As Object = Nothing) Implements IKrankenkasse105.AddNew
        ' nNummer is handed on as received, so an omitted argument arrives at the public AddNew as
        ' Nothing.
        AddNew(nNummer)
    End Sub

    Private Sub IKrankenkasse105_Update() Implements IKrankenkasse105.Update
        Update()
    End Sub

    Private Sub IKrankenkasse105_Delete() Implements IKrankenkasse105.Delete
        Delete()
    End Sub

    Private Sub IKrankenkasse105_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IKrankenkasse105.Move
        ' Both arguments are forwarded in order. An omitted KennungLesen travels on as Nothing.
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IKrankenkasse105_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IKrankenkasse105.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IKrankenkasse105_MoveLast(Optional KennungLesen As Object = Nothing) Implements IKrankenkasse105.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IKrankenkasse105_MoveNext(Optional KennungLesen As Object = Nothing) Implements IKrankenkasse105.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IKrankenkasse105_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IKrankenkasse105.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IKrankenkasse105_Requery(nZeilen As Integer) Implements IKrankenkasse105.Requery
        Requery(nZeilen)
    End Sub

    Private Property IKrankenkasse105_StringRef() As String Implements IKrankenkasse105.StringRef
        Get
            ' Resolves to the public StringRef override, which returns MyBase.StringRef.
            Return StringRef
        End Get
        Set(value As String)
            ' Writes through the public override into MyBase.StringRef, with no remote call.
            StringRef = value
        End Set
    End Property

    Private Property IKrankenkasse105_NoDestroy() As Boolean Implements IKrankenkasse105.NoDestroy
        Get
            ' Reads the public NoDestroy override, so the base class value is returned without a
            ' server request.
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Typed copy of one record for .NET callers. Field order and types follow
    ''' Krankenkasse105Lesen. Serializable covers the structure itself, so vNachrichten must
    ''' hold a serializable value for the whole record to serialize.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Integer, so a number that came back as Nothing becomes 0 in RecordLesen and cannot be
        ''' told apart from a real 0.
        ''' </summary>
        Public nNummer As Integer
        ''' <summary>
        ''' After RecordLesen, the String fields hold "" rather than Nothing, because
        ''' Convert.ToString maps Nothing to an empty string.
        ''' </summary>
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
        ''' Kept as an Object and not converted, because Nachrichten is an Object in both
        ''' Krankenkasse105Lesen and Krankenkasse105Schreiben.
        ''' </summary>
        Public vNachrichten As Object
    End Structure

End Class
