' Exposes a COM class whose data and record-navigation members hand their work to helpers
' inherited from IXRORIOObject. Each such member passes CheckRef, an operation-name string such as
' "get_IK" or "OpenRecordSet", a Static array of parameter names and its arguments, and returns
' the helper's result unchanged. Every helper call catches PCSVBException and rethrows it as a
' COMException, so COM clients see an HRESULT instead of a .NET exception type. The private
' IKrankenhausGruppe302_ members forward to the public ones, so COM calls and direct .NET calls
' run the same code and the same error translation. The Record structure, with RecordLesen and
' RecordSchreiben, gives .NET callers typed access built on the Object-based Lesen and Schreiben
' calls.
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None means COM gets no generated class interface, and IKrankenhausGruppe302
''' is the default interface. A public member added here stays invisible to COM until it is declared
''' on that interface and given a private forwarder below. The fixed Guid and ProgId identify the
''' class to COM, so changing either one breaks clients registered or created under the old values.
''' </summary>
<ComVisible(True)> _
<Guid("ECCFF384-365F-5873-B137-7954B019C662")> _
<ProgId("PriteRia.KrankenhausGruppe302")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IKrankenhausGruppe302))> _
Public NotInheritable Class KrankenhausGruppe302
  Inherits IXRORIOObject
  Implements IKrankenhausGruppe302
  ''' <summary>
  ''' getId returns this string unchanged. Being a Const, it is the same for every instance of the
  ''' class.
  ''' </summary>
  Private Const sTypeId As String = "IDL:IXRORIO/KrankenhausGruppe302:1.0"
  ''' <summary>
  ''' Backs the ClassName override. It is a separate literal, so renaming the class does not change
  ''' it.
  ''' </summary>
  Private Const _sClassName As String = "KrankenhausGruppe302"

  Public Overrides Function getId() As String
    getId = sTypeId
  End Function
  Protected Overrides ReadOnly Property ClassName As String
    Get
      Return _sClassName
    End Get
  End Property

  ''' <summary>
  ''' isStruktur is an Optional Object, so an omitted argument reaches the helper as Nothing. The
  ''' returned Object is passed back as the helper produced it, with no conversion in this class.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
    ' A Static local is initialised once per instance on its first use and then reused, so the
    ' name array is not rebuilt on each call. Its entries must stay in the same order as the
    ' arguments passed after it.
    Static cParameter() As String = {"isStruktur"}
    Try
      Export = fnv_vv(CheckRef, "Export", cParameter, isStruktur)
    Catch PCSe As PCSVBException
      ' Only PCSVBException is caught, so any other exception passes through untouched.
      ' vbObjectError is &H80040000 (-2147221504), so error number 5 becomes HRESULT &H80040005
      ' (-2147221499), and p_description becomes the message. Every helper-backed member in this
      ' class repeats this translation, so a change to the error mapping has to be made in each of
      ' them.
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' The operation string passed below is "_Import", with a leading underscore, not the member's
  ''' own name. Keep that exact string when editing, because it, and not the VB name, is what the
  ''' helper receives. vDummy is forwarded as well and is listed in the name array.
  ''' </summary>
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
    Static cParameter() As String = {"vVorgabe", "vDummy"}
    Try
      prc_vvvv(CheckRef, "_Import", cParameter, vVorgabe, vDummy)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Function ObjektLeseFelder() As Object
    ' An upper bound of -1 declares a real, empty array with zero elements rather than Nothing.
    ' Members that take no arguments therefore still hand the helper an array.
    Static cParameter(-1) As String
    Try
      ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' Like ObjektLeseFelder, this returns the helper's Object as it is. The matching counts come
  ''' separately from ObjektSchreibFelderAnzahl and ObjektLeseFelderAnzahl, and nothing in this
  ''' class checks that a count agrees with its list.
  ''' </summary>
  Public Function ObjektSchreibFelder() As Object
    Static cParameter(-1) As String
    Try
      ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' Uses the same no-argument shape as the two field-list functions above, with its own operation
  ''' string.
  ''' </summary>
  Public Function ObjektIdentifikationsFelder() As Object
    Static cParameter(-1) As String
    Try
      ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' All fourteen parameters are Optional ByRef Objects, and results reach the caller by being
  ''' written into them. A caller passes variables for the fields it wants and may omit the rest; an
  ''' omitted one becomes a temporary that is thrown away. RecordLesen relies on this order, nNummer
  ''' first and vNachrichten last, when it passes vRecord(0) through vRecord(13).
  ''' </summary>
  Public Sub KrankenhausGruppe302Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing,
Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichten As Object = Nothing)
    ' Fourteen names in the same order as the arguments on the call below. Adding or reordering a
    ' parameter means changing the signature, this array, the call, the interface declaration and
    ' the forwarder together.
    Static cParameter() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
    Try
      prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "KrankenhausGruppe302Lesen", cParameter, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Returns four values in a single helper call through ByRef Objects. Properties with the same
  ''' names (ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert) can also be
  ''' read one at a time, but each of those makes its own helper call.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    Static cParameter() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
    Try
      prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", cParameter, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Takes thirteen ByVal values, one fewer than KrankenhausGruppe302Lesen, because there is no
  ''' nNummer. Nummer cannot be set through this call. Omitted arguments reach the helper as
  ''' Nothing, not as empty strings.
  ''' </summary>
  Public Sub KrankenhausGruppe302Schreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing,
Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, Optional ByVal sAnsprechpartnerFax As Object = Nothing, Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, Optional ByVal vNachrichten As Object = Nothing)
    Static cParameter() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
    Try
      prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "KrankenhausGruppe302Schreiben", cParameter, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Has no setter, and no put_Nummer call appears anywhere in this class. The Integer comes
  ''' straight from the helper for "get_Nummer".
  ''' </summary>
  Public ReadOnly Property Nummer As Integer
    Get
      Static cParameter(-1) As String
      Try
        Nummer = fnl_(CheckRef, "get_Nummer", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' The operation string spells the umlaut as "ue" (get_ZeitHinzugefuegt), while the property name
  ''' keeps "ü". If the property is renamed, keep the string exactly as spelled.
  ''' </summary>
  Public ReadOnly Property ZeitHinzugefügt As String
    Get
      Static cParameter(-1) As String
      Try
        ZeitHinzugefügt = fns_(CheckRef, "get_ZeitHinzugefuegt", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Follows the same spelling rule as ZeitHinzugefügt: the string is "get_BenutzerHinzugefuegt"
  ''' while the VB name keeps "ü".
  ''' </summary>
  Public ReadOnly Property BenutzerHinzugefügt As String
    Get
      Static cParameter(-1) As String
      Try
        BenutzerHinzugefügt = fns_(CheckRef, "get_BenutzerHinzugefuegt", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ZeitModifiziert As String
    Get
      Static cParameter(-1) As String
      Try
        ZeitModifiziert = fns_(CheckRef, "get_ZeitModifiziert", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' This and the other timestamp and user values come back as String, not Date. Any parsing or
  ''' formatting is left to the caller.
  ''' </summary>
  Public ReadOnly Property BenutzerModifiziert As String
    Get
      Static cParameter(-1) As String
      Try
        BenutzerModifiziert = fns_(CheckRef, "get_BenutzerModifiziert", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Reads and writes use two separate operations, "get_IK" and "put_IK". This class keeps no copy
  ''' of the value, so reading straight after a write makes a fresh helper call.
  ''' </summary>
  Public Property IK As String
    Get
      Static cParameter(-1) As String
      Try
        IK = fns_(CheckRef, "get_IK", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      ' The getter and setter each have their own Static cParameter, because a Static local
      ' belongs to the accessor that declares it. The setter sends its argument under the name
      ' "value".
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_IK", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Same get_/put_ pattern as IK. The string properties from IK through AnsprechpartnerVertreter,
  ''' and then Nachrichten, are declared in the same order as the parameters of
  ''' KrankenhausGruppe302Schreiben.
  ''' </summary>
  Public Property Name As String
    Get
      Static cParameter(-1) As String
      Try
        Name = fns_(CheckRef, "get_Name", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_Name", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The operation strings spell ß as "ss" ("get_Strasse", "put_Strasse"), unlike the property
  ''' name, so keep them as written.
  ''' </summary>
  Public Property Straße As String
    Get
      Static cParameter(-1) As String
      Try
        Straße = fns_(CheckRef, "get_Strasse", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_Strasse", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' PLZ is a String and this class applies no numeric conversion. A value like "01234" therefore
  ''' keeps its leading zero in both directions.
  ''' </summary>
  Public Property PLZ As String
    Get
      Static cParameter(-1) As String
      Try
        PLZ = fns_(CheckRef, "get_PLZ", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_PLZ", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Property Ort As String
    Get
      Static cParameter(-1) As String
      Try
        Ort = fns_(CheckRef, "get_Ort", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_Ort", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Plain get_/put_ pass-through. Nothing here checks the format of the value before it is sent.
  ''' </summary>
  Public Property Telefon As String
    Get
      Static cParameter(-1) As String
      Try
        Telefon = fns_(CheckRef, "get_Telefon", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_Telefon", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Property Hinweis As String
    Get
      Static cParameter(-1) As String
      Try
        Hinweis = fns_(CheckRef, "get_Hinweis", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_Hinweis", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The property and its strings ("get_AnsprechPartner", "put_AnsprechPartner") use a capital P,
  ''' while the Lesen/Schreiben parameters and the Record field use sAnsprechpartner. VB treats the
  ''' identifiers as the same, but the strings keep the casing exactly as written.
  ''' </summary>
  Public Property AnsprechPartner As String
    Get
      Static cParameter(-1) As String
      Try
        AnsprechPartner = fns_(CheckRef, "get_AnsprechPartner", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_AnsprechPartner", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Property AnsprechpartnerDirektruf As String
    Get
      Static cParameter(-1) As String
      Try
        AnsprechpartnerDirektruf = fns_(CheckRef, "get_AnsprechpartnerDirektruf", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_AnsprechpartnerDirektruf", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Same string-property pattern. AnsprechpartnerTelefon, AnsprechpartnerFax and
  ''' AnsprechpartnerVertreter each make one helper call per read or write.
  ''' </summary>
  Public Property AnsprechpartnerTelefon As String
    Get
      Static cParameter(-1) As String
      Try
        AnsprechpartnerTelefon = fns_(CheckRef, "get_AnsprechpartnerTelefon", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_AnsprechpartnerTelefon", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Property AnsprechpartnerFax As String
    Get
      Static cParameter(-1) As String
      Try
        AnsprechpartnerFax = fns_(CheckRef, "get_AnsprechpartnerFax", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_AnsprechpartnerFax", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Property AnsprechpartnerVertreter As String
    Get
      Static cParameter(-1) As String
      Try
        AnsprechpartnerVertreter = fns_(CheckRef, "get_AnsprechpartnerVertreter", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As String)
      Static cParameter() As String = {"value"}
      Try
        prc_vs(CheckRef, "put_AnsprechpartnerVertreter", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The only field exposed as Object rather than String. It uses fnv_ and prc_vv, like the other
  ''' Object-typed members, instead of fns_ and prc_vs, so whatever the helper returns is passed
  ''' through uncoerced.
  ''' </summary>
  Public Property Nachrichten As Object
    Get
      Static cParameter(-1) As String
      Try
        Nachrichten = fnv_(CheckRef, "get_Nachrichten", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As Object)
      Static cParameter() As String = {"value"}
      Try
        prc_vv(CheckRef, "put_Nachrichten", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' As the Default property, obj(sFeldName) and obj.Feld(sFeldName) both land here, letting a
  ''' caller pick a field by a name chosen at run time. The name is sent unchecked to "get_Feld" or
  ''' "put_Feld", so only the helper, through the usual PCSVBException translation, can report an
  ''' unknown name.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object
    Get
      Static cParameter() As String = {"sFeldName"}
      Try
        Feld = fnv_vs(CheckRef, "get_Feld", cParameter, sFeldName)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As Object)
      ' The setter sends the field name first and the value second, in the order this array lists
      ' them.
      Static cParameter() As String = {"sFeldName", "value"}
      Try
        prc_vsvv(CheckRef, "put_Feld", cParameter, sFeldName, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Read-only. Like ObjektKriterien it returns an Object, whereas ObjektEintrag comes back as
  ''' String.
  ''' </summary>
  Public ReadOnly Property ObjektKennung As Object
    Get
      Static cParameter(-1) As String
      Try
        ObjektKennung = fnv_(CheckRef, "get_ObjektKennung", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektEintrag As String
    Get
      Static cParameter(-1) As String
      Try
        ObjektEintrag = fns_(CheckRef, "get_ObjektEintrag", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien As Object
    Get
      Static cParameter(-1) As String
      Try
        ObjektKriterien = fnv_(CheckRef, "get_ObjektKriterien", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' sFelder is an Optional Object, so it can be omitted and then reaches "RecordSetAusgabe" as
  ''' Nothing. The same optional pattern applies to Objekt.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
    Static cParameter() As String = {"sFelder"}
    Try
      RecordSetAusgabe = fnv_vv(CheckRef, "RecordSetAusgabe", cParameter, sFelder)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' This class stores neither the session id nor any open or closed state. Pairing OpenObject with
  ''' CloseObject is therefore the caller's job, and nothing here blocks other calls made before
  ''' OpenObject.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String)
    Static cParameter() As String = {"sSessionId"}
    Try
      prc_vs(CheckRef, "OpenObject", cParameter, sSessionId)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub CloseObject()
    Static cParameter(-1) As String
    Try
      prc_(CheckRef, "CloseObject", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' All three arguments are Optional Objects, so an omitted sWhere, sSortedBy or bNoReadFirst
  ''' reaches the helper as Nothing, not as an empty string or False. The navigation members below
  ''' keep no cursor state in this class; each one is a single helper call.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
    Static cParameter() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      prc_vvvvvv(CheckRef, "OpenRecordSet", cParameter, sWhere, sSortedBy, bNoReadFirst)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Takes no arguments. Like CloseObject, it changes nothing in this class itself.
  ''' </summary>
  Public Sub CloseRecordSet()
    Static cParameter(-1) As String
    Try
      prc_(CheckRef, "CloseRecordSet", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Returned as Integer through fnl_. The field list it counts is fetched separately through
  ''' ObjektLeseFelder.
  ''' </summary>
  Public Function ObjektLeseFelderAnzahl() As Integer
    Static cParameter(-1) As String
    Try
      ObjektLeseFelderAnzahl = fnl_(CheckRef, "ObjektLeseFelderAnzahl", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  Public Function ObjektSchreibFelderAnzahl() As Integer
    Static cParameter(-1) As String
    Try
      ObjektSchreibFelderAnzahl = fnl_(CheckRef, "ObjektSchreibFelderAnzahl", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' A parameterised read-write property: sFelder goes to both "get_RecordSet" and "put_RecordSet",
  ''' and the setter sends value after sFelder. It is not the Default property; Feld is.
  ''' </summary>
  Public Property RecordSet(ByVal sFelder As Object) As Object
    Get
      Static cParameter() As String = {"sFelder"}
      Try
        RecordSet = fnv_vv(CheckRef, "get_RecordSet", cParameter, sFelder)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As Object)
      Static cParameter() As String = {"sFelder", "value"}
      Try
        prc_vvvv(CheckRef, "put_RecordSet", cParameter, sFelder, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
    Static cParameter() As String = {"sFelder"}
    Try
      Objekt = fnv_vv(CheckRef, "Objekt", cParameter, sFelder)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' Read-only, with no arguments. Each read is a new helper call, so keep the result instead of
  ''' reading it repeatedly inside a loop.
  ''' </summary>
  Public ReadOnly Property Liste As Object
    Get
      Static cParameter(-1) As String
      Try
        Liste = fnv_(CheckRef, "get_Liste", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is passed ByRef, so if the call writes to it, the change reaches the caller's variable.
  ''' Where is a plain String that is sent as it is.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
    Static cParameter() As String = {"Feld", "Where"}
    Try
      FeldLesen = fnv_rsvs(CheckRef, "FeldLesen", cParameter, Feld, Where)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' FelderLesen and RecordSetLesen have the same shape, with Felder as Object and Where as String,
  ''' and differ only in the operation string sent.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
    Static cParameter() As String = {"Felder", "Where"}
    Try
      FelderLesen = fnv_vvvs(CheckRef, "FelderLesen", cParameter, Felder, Where)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
    Static cParameter() As String = {"Felder", "Where"}
    Try
      RecordSetLesen = fnv_vvvs(CheckRef, "RecordSetLesen", cParameter, Felder, Where)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  ''' <summary>
  ''' A read-write Integer. The setter sends the Integer without any range check, so an out-of-range
  ''' position is for the helper to reject.
  ''' </summary>
  Public Property AbsolutePosition As Integer
    Get
      Static cParameter(-1) As String
      Try
        AbsolutePosition = fnl_(CheckRef, "get_AbsolutePosition", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As Integer)
      Static cParameter() As String = {"value"}
      Try
        prc_vl(CheckRef, "put_AbsolutePosition", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Each read of BOF or EOF is a fresh helper call. A loop such as Do Until EOF with MoveNext
  ''' inside, run over 3 rows, reads EOF 4 times and calls MoveNext 3 times, which is 7 helper
  ''' calls.
  ''' </summary>
  Public ReadOnly Property BOF As Boolean
    Get
      Static cParameter(-1) As String
      Try
        BOF = fnb_(CheckRef, "get_BOF", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Count and RowCount are both Integers read through different operation strings. This class does
  ''' not relate one to the other.
  ''' </summary>
  Public ReadOnly Property Count As Integer
    Get
      Static cParameter(-1) As String
      Try
        Count = fnl_(CheckRef, "get_Count", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property EOF As Boolean
    Get
      Static cParameter(-1) As String
      Try
        EOF = fnb_(CheckRef, "get_EOF", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property LockEdits As Boolean
    Get
      Static cParameter(-1) As String
      Try
        LockEdits = fnb_(CheckRef, "get_LockEdits", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameEnvironment As String
    Get
      Static cParameter(-1) As String
      Try
        NameEnvironment = fns_(CheckRef, "get_NameEnvironment", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameConnection As String
    Get
      Static cParameter(-1) As String
      Try
        NameConnection = fns_(CheckRef, "get_NameConnection", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameRecordSet As String
    Get
      Static cParameter(-1) As String
      Try
        NameRecordSet = fns_(CheckRef, "get_NameRecordSet", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' A Single in both directions: the getter uses fnf_ and the setter prc_vf. A value such as 50.5
  ''' is passed as it is, with no clamping here.
  ''' </summary>
  Public Property PercentPosition As Single
    Get
      Static cParameter(-1) As String
      Try
        PercentPosition = fnf_(CheckRef, "get_PercentPosition", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
    Set(value As Single)
      Static cParameter() As String = {"value"}
      Try
        prc_vf(CheckRef, "put_PercentPosition", cParameter, value)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Set
  End Property

  Public ReadOnly Property Restartable As Boolean
    Get
      Static cParameter(-1) As String
      Try
        Restartable = fnb_(CheckRef, "get_Restartable", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property RowCount As Integer
    Get
      Static cParameter(-1) As String
      Try
        RowCount = fnl_(CheckRef, "get_RowCount", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Returned as Integer, not Boolean like LockEdits and Restartable, so callers get the helper's
  ''' number unchanged.
  ''' </summary>
  Public ReadOnly Property Updatable As Integer
    Get
      Static cParameter(-1) As String
      Try
        Updatable = fnl_(CheckRef, "get_Updatable", cParameter)
      Catch PCSe As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Takes no arguments and returns the helper's Integer. Whether two calls give different values
  ''' depends on the helper, not on this class.
  ''' </summary>
  Public Function NummerZiehen() As Integer
    Static cParameter(-1) As String
    Try
      NummerZiehen = fnl_(CheckRef, "NummerZiehen", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Function

  Public Sub Edit()
    Static cParameter(-1) As String
    Try
      prc_(CheckRef, "Edit", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' nNummer is an Optional Object, so an omitted number reaches "AddNew" as Nothing rather than 0.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
    Static cParameter() As String = {"nNummer"}
    Try
      prc_vv(CheckRef, "AddNew", cParameter, nNummer)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Edit, Update and Delete take no arguments. Each sends only its operation string, so any
  ''' required order between them is enforced, if at all, by the helper.
  ''' </summary>
  Public Sub Update()
    Static cParameter(-1) As String
    Try
      prc_(CheckRef, "Update", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub Delete()
    Static cParameter(-1) As String
    Try
      prc_(CheckRef, "Delete", cParameter)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen is a required Integer. KennungLesen is an Optional Object, shared in shape with
  ''' MoveFirst, MoveLast, MoveNext and MovePrevious, and is Nothing when omitted.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
    Static cParameter() As String = {"nZeilen", "KennungLesen"}
    Try
      prc_vlvv(CheckRef, "Move", cParameter, nZeilen, KennungLesen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
    Static cParameter() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveFirst", cParameter, KennungLesen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
    Static cParameter() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveLast", cParameter, KennungLesen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
    Static cParameter() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveNext", cParameter, KennungLesen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
    Static cParameter() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MovePrevious", cParameter, KennungLesen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub

  ''' <summary>
  ''' Unlike Move, it has no optional argument; nZeilen must always be supplied.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer)
    Static cParameter() As String = {"nZeilen"}
    Try
      prc_vl(CheckRef, "Requery", cParameter, nZeilen)
    Catch PCSe As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(PCSe.p_description, vbObjectError + PCSe.number)
    End Try
  End Sub
  ''' <summary>
  ''' Passes straight through to the base property. It gives the class its own public member, which
  ''' the IKrankenhausGruppe302_StringRef forwarder uses to reach the base value.
  ''' </summary>
  Public Overrides Property StringRef As String
    Get
      Return MyBase.StringRef
    End Get
    Set(value As String)
      MyBase.StringRef = value
    End Set
  End Property
  ''' <summary>
  ''' Same pass-through as StringRef, for the base NoDestroy flag.
  ''' </summary>
  Public Overrides Property NoDestroy As Boolean
    Get
      Return MyBase.NoDestroy
    End Get
    Set(value As Boolean)
      MyBase.NoDestroy = value
    End Set
  End Property

  ''' <summary>
  ''' A serializable value type hidden from COM that holds one row as typed fields, in the same
  ''' order as KrankenhausGruppe302Lesen's parameters. Being a Structure, it is copied on assignment
  ''' and when passed ByVal, as RecordSchreiben receives it.
  ''' </summary>
  <Serializable>
  <ComVisible(False)>
  Public Structure Record
    ''' <summary>
    ''' RecordLesen fills this field, but RecordSchreiben ignores it, because the write call has no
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
    ''' Kept as Object. RecordLesen copies it without conversion, and RecordSchreiben passes it back
    ''' as it is.
    ''' </summary>
    Public vNachrichten As Object
  End Structure

  ''' <summary>
  ''' Hidden from COM, so only .NET callers use it. It has no Try, so a conversion failure surfaces
  ''' as the .NET exception rather than as a COMException.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordLesen() As Record
    ' An upper bound of 13 gives 14 slots, one for each ByRef parameter. Passing array elements
    ' ByRef lets the call write straight into the array.
    Dim vRecord(13) As Object

    KrankenhausGruppe302Lesen(vRecord(0), vRecord(1), vRecord(2),
      vRecord(3), vRecord(4), vRecord(5), vRecord(6), vRecord(7), vRecord(8),
      vRecord(9), vRecord(10), vRecord(11), vRecord(12), vRecord(13))

    ' Convert.ToString(Nothing) gives "" and Convert.ToInt32(Nothing) gives 0, so a value the call
    ' leaves unset reads as "" or 0 rather than Nothing. Convert.ToInt32 throws FormatException
    ' for a string like "abc" and rounds a Double half to even, so 2.5 becomes 2.
    Return New Record() With {
        .nNummer = Convert.ToInt32(vRecord(0)),
        .sIK = Convert.ToString(vRecord(1)),
        .sName = Convert.ToString(vRecord(2)),
        .sStraße = Convert.ToString(vRecord(3)),
        .sPLZ = Convert.ToString(vRecord(4)),
        .sOrt = Convert.ToString(vRecord(5)),
        .sTelefon = Convert.ToString(vRecord(6)),
        .sHinweis = Convert.ToString(vRecord(7)),
        .sAnsprechpartner = Convert.ToString(vRecord(8)),
        .sAnsprechpartnerDirektruf = Convert.ToString(vRecord(9)),
        .sAnsprechpartnerTelefon = Convert.ToString(vRecord(10)),
        .sAnsprechpartnerFax = Convert.ToString(vRecord(11)),
        .sAnsprechpartnerVertreter = Convert.ToString(vRecord(12)),
        .vNachrichten = vRecord(13)
          }
  End Function

  ''' <summary>
  ''' Writes the fields in KrankenhausGruppe302Schreiben's order and skips r.nNummer. Errors from
  ''' that call already arrive as COMException, since this method adds no handling of its own.
  ''' </summary>
  <ComVisible(False)>
  Public Sub RecordSchreiben(r As KrankenhausGruppe302.Record)

    KrankenhausGruppe302Schreiben(r.sIK, r.sName, r.sStraße,
      r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, r.sAnsprechpartner,
      r.sAnsprechpartnerDirektruf, r.sAnsprechpartnerTelefon, r.sAnsprechpartnerFax,
      r.sAnsprechpartnerVertreter, r.vNachrichten)

  End Sub

  ''' <summary>
  ''' Each private IKrankenhausGruppe302_ member only calls the public member of the same name, so
  ''' behaviour lives in one place. Changing a public signature means changing its forwarder and the
  ''' interface declaration to match.
  ''' </summary>
  Private Function IKrankenhausGruppe302_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKrankenhausGruppe302.Export
    IKrankenhausGruppe302_Export = Export(isStruktur)
  End Function

  Private Sub IKrankenhausGruppe302_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKrankenhausGruppe302.Import
    Import(vVorgabe, vDummy)
  End Sub

  Private Function IKrankenhausGruppe302_ObjektLeseFelder() As Object Implements IKrankenhausGruppe302.ObjektLeseFelder
    IKrankenhausGruppe302_ObjektLeseFelder = ObjektLeseFelder()
  End Function

  Private Function IKrankenhausGruppe302_ObjektSchreibFelder() As Object Implements IKrankenhausGruppe302.ObjektSchreibFelder
    IKrankenhausGruppe302_ObjektSchreibFelder = ObjektSchreibFelder()
  End Function

  Private Function IKrankenhausGruppe302_ObjektIdentifikationsFelder() As Object Implements IKrankenhausGruppe302.ObjektIdentifikationsFelder
    IKrankenhausGruppe302_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
  End Function

  ''' <summary>
  ''' The arguments are passed on ByRef, so values the public method writes reach the COM caller's
  ''' variables through this extra hop.
  ''' </summary>
  Private Sub IKrankenhausGruppe302_KrankenhausGruppe302Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichten As Object = Nothing) Implements IKrankenhausGruppe302.KrankenhausGruppe302Lesen
    KrankenhausGruppe302Lesen(nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
  End Sub

  Private Sub IKrankenhausGruppe302_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IKrankenhausGruppe302.ModifikationsNachweisLesen
    ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
  End Sub

  Private Sub IKrankenhausGruppe302_KrankenhausGruppe302Schreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, Optional ByVal sAnsprechpartnerFax As Object = Nothing, Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, Optional ByVal vNachrichten As Object = Nothing) Implements IKrankenhausGruppe302.KrankenhausGruppe302Schreiben
    KrankenhausGruppe302Schreiben(sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
  End Sub

  ''' <summary>
  ''' Read-only on the interface as well, so COM clients also have no way to set Nummer.
  ''' </summary>
  Private ReadOnly Property IKrankenhausGruppe302_Nummer As Integer Implements IKrankenhausGruppe302.Nummer
    Get
      IKrankenhausGruppe302_Nummer = Nummer
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_ZeitHinzugefügt As String Implements IKrankenhausGruppe302.ZeitHinzugefügt
    Get
      IKrankenhausGruppe302_ZeitHinzugefügt = ZeitHinzugefügt
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_BenutzerHinzugefügt As String Implements IKrankenhausGruppe302.BenutzerHinzugefügt
    Get
      IKrankenhausGruppe302_BenutzerHinzugefügt = BenutzerHinzugefügt
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_ZeitModifiziert As String Implements IKrankenhausGruppe302.ZeitModifiziert
    Get
      IKrankenhausGruppe302_ZeitModifiziert = ZeitModifiziert
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_BenutzerModifiziert As String Implements IKrankenhausGruppe302.BenutzerModifiziert
    Get
      IKrankenhausGruppe302_BenutzerModifiziert = BenutzerModifiziert
    End Get
  End Property

  Private Property IKrankenhausGruppe302_IK As String Implements IKrankenhausGruppe302.IK
    Get
      IKrankenhausGruppe302_IK = IK
    End Get
    Set(value As String)
      IK = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Name As String Implements IKrankenhausGruppe302.Name
    Get
      IKrankenhausGruppe302_Name = Name
    End Get
    Set(value As String)
      Name = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Straße As String Implements IKrankenhausGruppe302.Straße
    Get
      IKrankenhausGruppe302_Straße = Straße
    End Get
    Set(value As String)
      Straße = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_PLZ As String Implements IKrankenhausGruppe302.PLZ
    Get
      IKrankenhausGruppe302_PLZ = PLZ
    End Get
    Set(value As String)
      PLZ = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Ort As String Implements IKrankenhausGruppe302.Ort
    Get
      IKrankenhausGruppe302_Ort = Ort
    End Get
    Set(value As String)
      Ort = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Telefon As String Implements IKrankenhausGruppe302.Telefon
    Get
      IKrankenhausGruppe302_Telefon = Telefon
    End Get
    Set(value As String)
      Telefon = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Hinweis As String Implements IKrankenhausGruppe302.Hinweis
    Get
      IKrankenhausGruppe302_Hinweis = Hinweis
    End Get
    Set(value As String)
      Hinweis = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_AnsprechPartner As String Implements IKrankenhausGruppe302.AnsprechPartner
    Get
      IKrankenhausGruppe302_AnsprechPartner = AnsprechPartner
    End Get
    Set(value As String)
      AnsprechPartner = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_AnsprechpartnerDirektruf As String Implements IKrankenhausGruppe302.AnsprechpartnerDirektruf
    Get
      IKrankenhausGruppe302_AnsprechpartnerDirektruf = AnsprechpartnerDirektruf
    End Get
    Set(value As String)
      AnsprechpartnerDirektruf = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_AnsprechpartnerTelefon As String Implements IKrankenhausGruppe302.AnsprechpartnerTelefon
    Get
      IKrankenhausGruppe302_AnsprechpartnerTelefon = AnsprechpartnerTelefon
    End Get
    Set(value As String)
      AnsprechpartnerTelefon = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_AnsprechpartnerFax As String Implements IKrankenhausGruppe302.AnsprechpartnerFax
    Get
      IKrankenhausGruppe302_AnsprechpartnerFax = AnsprechpartnerFax
    End Get
    Set(value As String)
      AnsprechpartnerFax = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_AnsprechpartnerVertreter As String Implements IKrankenhausGruppe302.AnsprechpartnerVertreter
    Get
      IKrankenhausGruppe302_AnsprechpartnerVertreter = AnsprechpartnerVertreter
    End Get
    Set(value As String)
      AnsprechpartnerVertreter = value
    End Set
  End Property

  Private Property IKrankenhausGruppe302_Nachrichten As Object Implements IKrankenhausGruppe302.Nachrichten
    Get
      IKrankenhausGruppe302_Nachrichten = Nachrichten
    End Get
    Set(value As Object)
      Nachrichten = value
    End Set
  End Property

  ''' <summary>
  ''' Forwards both the field name and the value. The getter and setter reach the public Default
  ''' property Feld by explicit name.
  ''' </summary>
  Private Property IKrankenhausGruppe302_Feld(ByVal sFeldName As String) As Object Implements IKrankenhausGruppe302.Feld
    Get
      IKrankenhausGruppe302_Feld = Feld(sFeldName)
    End Get
    Set(value As Object)
      Feld(sFeldName) = value
    End Set
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_ObjektKennung As Object Implements IKrankenhausGruppe302.ObjektKennung
    Get
      IKrankenhausGruppe302_ObjektKennung = ObjektKennung
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_ObjektEintrag As String Implements IKrankenhausGruppe302.ObjektEintrag
    Get
      IKrankenhausGruppe302_ObjektEintrag = ObjektEintrag
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_ObjektKriterien As Object Implements IKrankenhausGruppe302.ObjektKriterien
    Get
      IKrankenhausGruppe302_ObjektKriterien = ObjektKriterien
    End Get
  End Property

  Private Function IKrankenhausGruppe302_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe302.RecordSetAusgabe
    IKrankenhausGruppe302_RecordSetAusgabe = RecordSetAusgabe(sFelder)
  End Function

  Private Sub IKrankenhausGruppe302_OpenObject(ByVal sSessionId As String) Implements IKrankenhausGruppe302.OpenObject
    OpenObject(sSessionId)
  End Sub

  Private Sub IKrankenhausGruppe302_CloseObject() Implements IKrankenhausGruppe302.CloseObject
    CloseObject()
  End Sub

  Private Sub IKrankenhausGruppe302_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKrankenhausGruppe302.OpenRecordSet
    OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
  End Sub

  Private Sub IKrankenhausGruppe302_CloseRecordSet() Implements IKrankenhausGruppe302.CloseRecordSet
    CloseRecordSet()
  End Sub

  Private Function IKrankenhausGruppe302_ObjektLeseFelderAnzahl() As Integer Implements IKrankenhausGruppe302.ObjektLeseFelderAnzahl
    IKrankenhausGruppe302_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()
  End Function

  Private Function IKrankenhausGruppe302_ObjektSchreibFelderAnzahl() As Integer Implements IKrankenhausGruppe302.ObjektSchreibFelderAnzahl
    IKrankenhausGruppe302_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()
  End Function

  ''' <summary>
  ''' sFelder is forwarded to both accessors, and for writes the value follows it, matching the
  ''' public RecordSet property.
  ''' </summary>
  Private Property IKrankenhausGruppe302_RecordSet(ByVal sFelder As Object) As Object Implements IKrankenhausGruppe302.RecordSet
    Get
      IKrankenhausGruppe302_RecordSet = RecordSet(sFelder)
    End Get
    Set(value As Object)
      RecordSet(sFelder) = value
    End Set
  End Property

  Private Function IKrankenhausGruppe302_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe302.Objekt
    IKrankenhausGruppe302_Objekt = Objekt(sFelder)
  End Function

  Private ReadOnly Property IKrankenhausGruppe302_Liste As Object Implements IKrankenhausGruppe302.Liste
    Get
      IKrankenhausGruppe302_Liste = Liste
    End Get
  End Property

  ''' <summary>
  ''' Feld is forwarded ByRef, so anything FeldLesen writes into it flows back to the COM caller.
  ''' </summary>
  Private Function IKrankenhausGruppe302_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenhausGruppe302.FeldLesen
    IKrankenhausGruppe302_FeldLesen = FeldLesen(Feld, Where)
  End Function

  Private Function IKrankenhausGruppe302_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe302.FelderLesen
    IKrankenhausGruppe302_FelderLesen = FelderLesen(Felder, Where)
  End Function

  Private Function IKrankenhausGruppe302_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe302.RecordSetLesen
    IKrankenhausGruppe302_RecordSetLesen = RecordSetLesen(Felder, Where)
  End Function

  Private Property IKrankenhausGruppe302_AbsolutePosition As Integer Implements IKrankenhausGruppe302.AbsolutePosition
    Get
      IKrankenhausGruppe302_AbsolutePosition = AbsolutePosition
    End Get
    Set(value As Integer)
      AbsolutePosition = value
    End Set
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_BOF As Boolean Implements IKrankenhausGruppe302.BOF
    Get
      IKrankenhausGruppe302_BOF = BOF
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_Count As Integer Implements IKrankenhausGruppe302.Count
    Get
      IKrankenhausGruppe302_Count = Count
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_EOF As Boolean Implements IKrankenhausGruppe302.EOF
    Get
      IKrankenhausGruppe302_EOF = EOF
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_LockEdits As Boolean Implements IKrankenhausGruppe302.LockEdits
    Get
      IKrankenhausGruppe302_LockEdits = LockEdits
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_NameEnvironment As String Implements IKrankenhausGruppe302.NameEnvironment
    Get
      IKrankenhausGruppe302_NameEnvironment = NameEnvironment
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_NameConnection As String Implements IKrankenhausGruppe302.NameConnection
    Get
      IKrankenhausGruppe302_NameConnection = NameConnection
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_NameRecordSet As String Implements IKrankenhausGruppe302.NameRecordSet
    Get
      IKrankenhausGruppe302_NameRecordSet = NameRecordSet
    End Get
  End Property

  Private Property IKrankenhausGruppe302_PercentPosition As Single Implements IKrankenhausGruppe302.PercentPosition
    Get
      IKrankenhausGruppe302_PercentPosition = PercentPosition
    End Get
    Set(value As Single)
      PercentPosition = value
    End Set
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_Restartable As Boolean Implements IKrankenhausGruppe302.Restartable
    Get
      IKrankenhausGruppe302_Restartable = Restartable
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_RowCount As Integer Implements IKrankenhausGruppe302.RowCount
    Get
      IKrankenhausGruppe302_RowCount = RowCount
    End Get
  End Property

  Private ReadOnly Property IKrankenhausGruppe302_Updatable As Integer Implements IKrankenhausGruppe302.Updatable
    Get
      IKrankenhausGruppe302_Updatable = Updatable
    End Get
  End Property

  Private Function IKrankenhausGruppe302_NummerZiehen() As Integer Implements IKrankenhausGruppe302.NummerZiehen
    IKrankenhausGruppe302_NummerZiehen = NummerZiehen()
  End Function

  Private Sub IKrankenhausGruppe302_Edit() Implements IKrankenhausGruppe302.Edit
    Edit()
  End Sub

  ''' <summary>
  ''' Nothing is the default on both this member and the public AddNew, so an omitted number stays
  ''' Nothing across the forwarding call.
  ''' </summary>
  Private Sub IKrankenhausGruppe302_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IKrankenhausGruppe302.AddNew
    AddNew(nNummer)
  End Sub

  Private Sub IKrankenhausGruppe302_Update() Implements IKrankenhausGruppe302.Update
    Update()
  End Sub

  Private Sub IKrankenhausGruppe302_Delete() Implements IKrankenhausGruppe302.Delete
    Delete()
  End Sub

  Private Sub IKrankenhausGruppe302_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe302.Move
    Move(nZeilen, KennungLesen)
  End Sub

  Private Sub IKrankenhausGruppe302_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe302.MoveFirst
    MoveFirst(KennungLesen)
  End Sub

  Private Sub IKrankenhausGruppe302_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe302.MoveLast
    MoveLast(KennungLesen)
  End Sub

  Private Sub IKrankenhausGruppe302_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe302.MoveNext
    MoveNext(KennungLesen)
  End Sub

  Private Sub IKrankenhausGruppe302_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe302.MovePrevious
    MovePrevious(KennungLesen)
  End Sub

  Private Sub IKrankenhausGruppe302_Requery(ByVal nZeilen As Integer) Implements IKrankenhausGruppe302.Requery
    Requery(nZeilen)
  End Sub
  ''' <summary>
  ''' Forwards to the Overrides property above, which forwards to the base. A COM client's reads and
  ''' writes of StringRef therefore land on the base class's value.
  ''' </summary>
  Private Property IKrankenhausGruppe302_StringRef As String Implements IKrankenhausGruppe302.StringRef
    Get
      Return StringRef
    End Get
    Set(value As String)
      StringRef = value
    End Set
  End Property
  ''' <summary>
  ''' Same two-step forwarding as StringRef: the interface property, then the override, then
  ''' MyBase.NoDestroy.
  ''' </summary>
  Private Property IKrankenhausGruppe302_NoDestroy As Boolean Implements IKrankenhausGruppe302.NoDestroy
    Get
      Return NoDestroy
    End Get
    Set(value As Boolean)
      NoDestroy = value
    End Set
  End Property

End Class
