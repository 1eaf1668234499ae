' Exposes a COM-visible client object in which every operation and property accessor forwards to a
' remote operation, named by a string, through ClntOrbHelper. Each call passes CheckRef first,
' then an array of parameter names for that member, then the argument values in the same order.
' The object keeps no field values of its own, so each property read or write is a separate remote
' call. Any PCSVBException from the helper is rethrown as a COMException whose HRESULT is
' &H800A0000 plus the helper's error number. A nested Record structure and two non-COM helpers
' pack the fourteen-value read and the thirteen-value write into one typed value for .NET callers.
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients reach
''' members only through IKrankenhausGruppe105, which is named here as the default interface. The
''' Guid and ProgId are the registration identity, so changing either breaks clients that create or
''' bind by them.
''' </summary>
<ComVisible(True), Guid("6A2161B9-C748-5E12-B726-91030340F77E"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKrankenhausGruppe105)), ProgId("PriteRia.KrankenhausGruppe105")>
Public NotInheritable Class KrankenhausGruppe105
  Inherits PriteRia.PCSObject
  Implements PriteRia.IKrankenhausGruppe105
  ''' <summary>
  ''' getId reports this as the type identity. It uses the CORBA repository-ID form
  ''' IDL:&lt;module&gt;/&lt;interface&gt;:&lt;version&gt;.
  ''' </summary>
  Private Const sTypeId As String = "IDL:PCS/KrankenhausGruppe105:1.0"
  ''' <summary>
  ''' Reported through the ClassName override. It repeats the class name as a separate literal, so
  ''' renaming the class does not change it.
  ''' </summary>
  Private Const _sClassName As String = "KrankenhausGruppe105"

  ''' <summary>
  ''' Answers from the constant above without any remote call, unlike nearly every other member
  ''' here.
  ''' </summary>
  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property

  ''' <summary>
  ''' Sends isStruktur as the only argument to the remote "Export" operation and returns the
  ''' produced object untyped. When the caller omits it, Nothing is sent, and no default is chosen
  ''' on this side.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKrankenhausGruppe105.Export
    ' A Static local is built once per instance and reused on later calls. Its entries name the
    ' arguments that follow in the helper call, in the same order, so adding a parameter means
    ' adding its name at the matching position.
    Static sMember() As String = {"isStruktur"}
    Try
      ' The helper's suffix carries one letter pair per argument after sMember, here "vv" for one
      ' by-value Object. Across this class, "r"/"v" match ByRef/ByVal and "v", "s", "l", "f" match
      ' Object, String, Integer and Single, while the letter after "fn" matches the return type.
      Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sMember, isStruktur)
    Catch ex As PCSVBException
      ' Adding the helper's number to &H800A0000 puts it in the low word of a failure HRESULT, so
      ' number 5 becomes &H800A0005. Only PCSVBException is mapped; any other exception passes
      ' through unchanged.
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Forwards vVorgabe and the optional vDummy to the remote operation named "_Import". That name
  ''' differs from this method's name, and the two are independent, so renaming one does not rename
  ''' the other.
  ''' </summary>
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKrankenhausGruppe105.Import
    ' Two names for two by-value Objects, which is why the helper is "prc_vvvv".
    Static sMember() As String = {"vVorgabe", "vDummy"}
    Try
      ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sMember, vVorgabe, vDummy)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Returns the remote result untyped. The matching count, ObjektLeseFelderAnzahl, is a separate
  ''' call, so the list and the count are fetched at different moments.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements IKrankenhausGruppe105.ObjektLeseFelder
    ' An upper bound of -1 gives a zero-length array. This is how every argument-free member here
    ' passes "no parameter names" to the helper.
    Static sMember(-1) As String
    Try
      ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Same argument-free shape as ObjektLeseFelder. ObjektSchreibFelderAnzahl is its separately
  ''' fetched count.
  ''' </summary>
  Public Function ObjektSchreibFelder() As Object Implements IKrankenhausGruppe105.ObjektSchreibFelder
    Static sMember(-1) As String
    Try
      ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Argument-free call returning an untyped Object. Nothing here interprets or caches the result.
  ''' </summary>
  Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenhausGruppe105.ObjektIdentifikationsFelder
    Static sMember(-1) As String
    Try
      ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Reads fourteen values in one remote call. Every parameter is ByRef so results can come back
  ''' through the caller's variables, and sMember lists the names in the same order as the
  ''' arguments. An omitted Optional ByRef argument still gets a temporary slot holding Nothing, so
  ''' a caller may pass only the variables it wants filled.
  ''' </summary>
  Public Sub KrankenhausGruppe105Lesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichten As Object = Nothing)
    Static sMember() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
    Try
      ' "rv" repeated fourteen times, one by-reference Object per ByRef parameter above. The count
      ' of pairs must equal the number of arguments passed.
      ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "KrankenhausGruppe105Lesen", sMember, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Uses the same by-reference pattern as KrankenhausGruppe105Lesen for four values. The same data
  ''' can also be read one value at a time through the four read-only properties below, each of
  ''' which is its own remote call.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ' These parameter names keep the umlaut, while the property getters below send ASCII operation
    ' names such as get_ZeitHinzugefuegt. The two spellings are independent and must each stay as
    ' written.
    Static sMember() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", sMember, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Writes thirteen values by value. There is no nNummer parameter, so the number read by
  ''' KrankenhausGruppe105Lesen is never sent back through this call. The argument order must match
  ''' sMember and the Record fields from sIK onward.
  ''' </summary>
  Public Sub KrankenhausGruppe105Schreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, Optional ByVal sAnsprechpartnerFax As Object = Nothing, Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, Optional ByVal vNachrichten As Object = Nothing)
    Static sMember() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichten"}
    Try
      ' Twenty-six "v" letters make thirteen by-value Object pairs. sMember correspondingly has
      ' thirteen names, one fewer than the read call.
      ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "KrankenhausGruppe105Schreiben", sMember, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichten)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' This class offers no setter here. A number travels only as an argument, for example the
  ''' optional nNummer of AddNew.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements IKrankenhausGruppe105.Nummer
    Get
      Static sMember(-1) As String
      Try
        ' "fnl_" with no pairs: no arguments, and an Integer result.
        Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' The operation name spells the umlaut as "ue", while the .NET property keeps it. Look up the
  ''' remote side by the ASCII form.
  ''' </summary>
  Public ReadOnly Property ZeitHinzugefügt() As String Implements IKrankenhausGruppe105.ZeitHinzugefügt
    Get
      Static sMember(-1) As String
      Try
        ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Same ASCII spelling rule as ZeitHinzugefügt: the remote name is get_BenutzerHinzugefuegt.
  ''' </summary>
  Public ReadOnly Property BenutzerHinzugefügt() As String Implements IKrankenhausGruppe105.BenutzerHinzugefügt
    Get
      Static sMember(-1) As String
      Try
        BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' A plain string read. The four modification properties mirror, one by one, the outputs of
  ''' ModifikationsNachweisLesen.
  ''' </summary>
  Public ReadOnly Property ZeitModifiziert() As String Implements IKrankenhausGruppe105.ZeitModifiziert
    Get
      Static sMember(-1) As String
      Try
        ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property BenutzerModifiziert() As String Implements IKrankenhausGruppe105.BenutzerModifiziert
    Get
      Static sMember(-1) As String
      Try
        BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Read and write go to separate remote operations, get_IK and put_IK. A write followed by a read
  ''' is two round trips, and the read returns whatever the remote side then reports, not a locally
  ''' remembered value.
  ''' </summary>
  Public Property IK() As String Implements IKrankenhausGruppe105.IK
    Get
      Static sMember(-1) As String
      Try
        IK = ClntOrbHelper.fns_(CheckRef, "get_IK", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      ' Setters send one argument named "value" with "prc_vs", a single by-value String. The same
      ' setter pattern repeats for each string property below.
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_IK", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Same get_/put_ pair pattern as IK. Nothing is validated or trimmed on this side.
  ''' </summary>
  Public Property Name() As String Implements IKrankenhausGruppe105.Name
    Get
      Static sMember(-1) As String
      Try
        Name = ClntOrbHelper.fns_(CheckRef, "get_Name", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_Name", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' The remote names use "Strasse" with ss, while the .NET property and the Lesen/Schreiben
  ''' parameter names use ß.
  ''' </summary>
  Public Property Straße() As String Implements IKrankenhausGruppe105.Straße
    Get
      Static sMember(-1) As String
      Try
        Straße = ClntOrbHelper.fns_(CheckRef, "get_Strasse", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_Strasse", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' String read/write pair. No format check is applied here, so any string is forwarded unchanged.
  ''' </summary>
  Public Property PLZ() As String Implements IKrankenhausGruppe105.PLZ
    Get
      Static sMember(-1) As String
      Try
        PLZ = ClntOrbHelper.fns_(CheckRef, "get_PLZ", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_PLZ", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Same get_/put_ pattern as the other string properties.
  ''' </summary>
  Public Property Ort() As String Implements IKrankenhausGruppe105.Ort
    Get
      Static sMember(-1) As String
      Try
        Ort = ClntOrbHelper.fns_(CheckRef, "get_Ort", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_Ort", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Same get_/put_ pattern. Each access is a fresh remote call.
  ''' </summary>
  Public Property Telefon() As String Implements IKrankenhausGruppe105.Telefon
    Get
      Static sMember(-1) As String
      Try
        Telefon = ClntOrbHelper.fns_(CheckRef, "get_Telefon", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_Telefon", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Same get_/put_ pattern, with the remote names get_Hinweis and put_Hinweis.
  ''' </summary>
  Public Property Hinweis() As String Implements IKrankenhausGruppe105.Hinweis
    Get
      Static sMember(-1) As String
      Try
        Hinweis = ClntOrbHelper.fns_(CheckRef, "get_Hinweis", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_Hinweis", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' The property and its operation names use a capital P, unlike the Lesen/Schreiben parameter
  ''' sAnsprechpartner. Each spelling must be kept as written in its own place.
  ''' </summary>
  Public Property AnsprechPartner() As String Implements IKrankenhausGruppe105.AnsprechPartner
    Get
      Static sMember(-1) As String
      Try
        AnsprechPartner = ClntOrbHelper.fns_(CheckRef, "get_AnsprechPartner", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechPartner", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' The Ansprechpartner... properties from here on use a lowercase p in both the .NET and the
  ''' remote names.
  ''' </summary>
  Public Property AnsprechpartnerDirektruf() As String Implements IKrankenhausGruppe105.AnsprechpartnerDirektruf
    Get
      Static sMember(-1) As String
      Try
        AnsprechpartnerDirektruf = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerDirektruf", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerDirektruf", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  Public Property AnsprechpartnerTelefon() As String Implements IKrankenhausGruppe105.AnsprechpartnerTelefon
    Get
      Static sMember(-1) As String
      Try
        AnsprechpartnerTelefon = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerTelefon", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerTelefon", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  Public Property AnsprechpartnerFax() As String Implements IKrankenhausGruppe105.AnsprechpartnerFax
    Get
      Static sMember(-1) As String
      Try
        AnsprechpartnerFax = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerFax", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerFax", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  Public Property AnsprechpartnerVertreter() As String Implements IKrankenhausGruppe105.AnsprechpartnerVertreter
    Get
      Static sMember(-1) As String
      Try
        AnsprechpartnerVertreter = ClntOrbHelper.fns_(CheckRef, "get_AnsprechpartnerVertreter", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, "put_AnsprechpartnerVertreter", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Unlike the string properties, this one is Object in both directions, so the getter uses "fnv_"
  ''' and the setter "prc_vv" and no conversion happens here. vNachrichten in Record stays an Object
  ''' for the same reason.
  ''' </summary>
  Public Property Nachrichten() As Object Implements IKrankenhausGruppe105.Nachrichten
    Get
      Static sMember(-1) As String
      Try
        Nachrichten = ClntOrbHelper.fnv_(CheckRef, "get_Nachrichten", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As Object)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vv(CheckRef, "put_Nachrichten", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' As the Default property, it lets VB callers write obj("IK") instead of obj.Feld("IK"). The
  ''' field name travels with each read and write and is not checked against any list on this side.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IKrankenhausGruppe105.Feld
    Get
      Static sMember() As String = {"sFeldName"}
      Try
        Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sMember, sFeldName)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As Object)
      ' Sends the name first and the value second, matching "prc_vsvv": a String, then an Object.
      Static sMember() As String = {"sFeldName", "value"}
      Try
        ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sMember, sFeldName, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' The three read-only accessors that follow are each a single argument-free remote call with no
  ''' caching. Two return Object and ObjektEintrag returns String.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements IKrankenhausGruppe105.ObjektKennung
    Get
      Static sMember(-1) As String
      Try
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property ObjektEintrag() As String Implements IKrankenhausGruppe105.ObjektEintrag
    Get
      Static sMember(-1) As String
      Try
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property ObjektKriterien() As Object Implements IKrankenhausGruppe105.ObjektKriterien
    Get
      Static sMember(-1) As String
      Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' sFelder is an optional Object, so a caller may send Nothing, a single value or an array. This
  ''' code does not inspect it.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe105.RecordSetAusgabe
    Static sMember() As String = {"sFelder"}
    Try
      RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sMember, sFelder)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Sends the session id string to the remote "OpenObject". This instance does not store the id,
  ''' and CloseObject below sends no arguments.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IKrankenhausGruppe105.OpenObject
    Static sMember() As String = {"sSessionId"}
    Try
      ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sMember, sSessionId)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Argument-free call. It does not reset anything held locally, since this class holds no record
  ''' state.
  ''' </summary>
  Public Sub CloseObject() Implements IKrankenhausGruppe105.CloseObject
    Static sMember(-1) As String
    Try
      ClntOrbHelper.prc_(CheckRef, "CloseObject", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' All three arguments are optional Objects sent unchanged, so bNoReadFirst is not coerced to
  ''' Boolean here. Three "vv" pairs give "prc_vvvvvv".
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKrankenhausGruppe105.OpenRecordSet
    Static sMember() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sMember, sWhere, sSortedBy, bNoReadFirst)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Argument-free companion of OpenRecordSet, forwarded without any local bookkeeping.
  ''' </summary>
  Public Sub CloseRecordSet() Implements IKrankenhausGruppe105.CloseRecordSet
    Static sMember(-1) As String
    Try
      ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Integer count fetched in its own call, separate from ObjektLeseFelder.
  ''' </summary>
  Public Function ObjektLeseFelderAnzahl() As Integer Implements IKrankenhausGruppe105.ObjektLeseFelderAnzahl
    Static sMember(-1) As String
    Try
      ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Integer count fetched separately from ObjektSchreibFelder.
  ''' </summary>
  Public Function ObjektSchreibFelderAnzahl() As Integer Implements IKrankenhausGruppe105.ObjektSchreibFelderAnzahl
    Static sMember(-1) As String
    Try
      ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' A parameterized property with both accessors. The getter sends sFelder alone to get_RecordSet,
  ''' and the setter sends sFelder then Value to put_RecordSet. The Set block appearing before Get
  ''' has no effect on behaviour.
  ''' </summary>
  Public Property RecordSet(ByVal sFelder As Object) As Object Implements IKrankenhausGruppe105.RecordSet
    Set(ByVal Value As Object)
      Static sMember() As String = {"sFelder", "value"}
      Try
        ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sMember, sFelder, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
    Get
      Static sMember() As String = {"sFelder"}
      Try
        RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sMember, sFelder)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Same shape as RecordSetAusgabe: one optional Object argument and an untyped result.
  ''' </summary>
  Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenhausGruppe105.Objekt
    Static sMember() As String = {"sFelder"}
    Try
      Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sMember, sFelder)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Read-only Object fetched afresh on every access.
  ''' </summary>
  Public ReadOnly Property Liste() As Object Implements IKrankenhausGruppe105.Liste
    Get
      Static sMember(-1) As String
      Try
        Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Feld is ByRef and sent as "rs", so the caller's string reaches the helper in writable form,
  ''' while Where goes by value as "vs". The result is an untyped Object.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenhausGruppe105.FeldLesen
    Static sMember() As String = {"Feld", "Where"}
    Try
      FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sMember, Feld, Where)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' FelderLesen and RecordSetLesen share the same shape, Felder as Object and Where as String, and
  ''' differ only in the remote operation name.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe105.FelderLesen
    Static sMember() As String = {"Felder", "Where"}
    Try
      FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sMember, Felder, Where)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenhausGruppe105.RecordSetLesen
    Static sMember() As String = {"Felder", "Where"}
    Try
      RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sMember, Felder, Where)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' An Integer read with "fnl_" and written with "prc_vl". No range check is made here, so an
  ''' out-of-range position reaches the remote side unchanged.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements IKrankenhausGruppe105.AbsolutePosition
    Get
      Static sMember(-1) As String
      Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As Integer)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Boolean read via "fnb_". BOF and EOF are fetched independently, so two reads can reflect
  ''' different moments.
  ''' </summary>
  Public ReadOnly Property BOF() As Boolean Implements IKrankenhausGruppe105.BOF
    Get
      Static sMember(-1) As String
      Try
        BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Count and RowCount further down are separate remote properties. This code does not relate or
  ''' compare them.
  ''' </summary>
  Public ReadOnly Property Count() As Integer Implements IKrankenhausGruppe105.Count
    Get
      Static sMember(-1) As String
      Try
        Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property EOF() As Boolean Implements IKrankenhausGruppe105.EOF
    Get
      Static sMember(-1) As String
      Try
        EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Boolean read only. This class has no way to set it.
  ''' </summary>
  Public ReadOnly Property LockEdits() As Boolean Implements IKrankenhausGruppe105.LockEdits
    Get
      Static sMember(-1) As String
      Try
        LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' The three Name... properties each return a String in an argument-free call.
  ''' </summary>
  Public ReadOnly Property NameEnvironment() As String Implements IKrankenhausGruppe105.NameEnvironment
    Get
      Static sMember(-1) As String
      Try
        NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property NameConnection() As String Implements IKrankenhausGruppe105.NameConnection
    Get
      Static sMember(-1) As String
      Try
        NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property NameRecordSet() As String Implements IKrankenhausGruppe105.NameRecordSet
    Get
      Static sMember(-1) As String
      Try
        NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' A Single read with "fnf_" and written with "prc_vf". A value such as 50.0 is passed as given,
  ''' with no clamping to any range.
  ''' </summary>
  Public Property PercentPosition() As Single Implements IKrankenhausGruppe105.PercentPosition
    Get
      Static sMember(-1) As String
      Try
        PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
    Set(ByVal Value As Single)
      Static sMember() As String = {"value"}
      Try
        ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", sMember, Value)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Set
  End Property


  ''' <summary>
  ''' Boolean read via "fnb_", with no caching.
  ''' </summary>
  Public ReadOnly Property Restartable() As Boolean Implements IKrankenhausGruppe105.Restartable
    Get
      Static sMember(-1) As String
      Try
        Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  Public ReadOnly Property RowCount() As Integer Implements IKrankenhausGruppe105.RowCount
    Get
      Static sMember(-1) As String
      Try
        RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Returned as Integer via "fnl_", not as Boolean, so callers receive the number itself.
  ''' </summary>
  Public ReadOnly Property Updatable() As Integer Implements IKrankenhausGruppe105.Updatable
    Get
      Static sMember(-1) As String
      Try
        Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", sMember)
      Catch ex As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
      End Try
    End Get
  End Property


  ''' <summary>
  ''' Returns an Integer from the remote side. Nothing here stores it, so the caller holds the only
  ''' copy.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements IKrankenhausGruppe105.NummerZiehen
    Static sMember(-1) As String
    Try
      NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Function


  ''' <summary>
  ''' Edit, AddNew, Update and Delete each forward one remote call and keep no local edit state.
  ''' This class therefore enforces no call order among them.
  ''' </summary>
  Public Sub Edit() Implements IKrankenhausGruppe105.Edit
    Static sMember(-1) As String
    Try
      ClntOrbHelper.prc_(CheckRef, "Edit", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' nNummer is optional. When omitted, Nothing is sent rather than 0.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IKrankenhausGruppe105.AddNew
    Static sMember() As String = {"nNummer"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "AddNew", sMember, nNummer)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  Public Sub Update() Implements IKrankenhausGruppe105.Update
    Static sMember(-1) As String
    Try
      ClntOrbHelper.prc_(CheckRef, "Update", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  Public Sub Delete() Implements IKrankenhausGruppe105.Delete
    Static sMember(-1) As String
    Try
      ClntOrbHelper.prc_(CheckRef, "Delete", sMember)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' nZeilen goes as an Integer ("vl") and KennungLesen as an optional Object ("vv"). Negative or
  ''' zero counts are sent as given, since no sign check is made here.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe105.Move
    Static sMember() As String = {"nZeilen", "KennungLesen"}
    Try
      ClntOrbHelper.prc_vlvv(CheckRef, "Move", sMember, nZeilen, KennungLesen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape. Only the optional KennungLesen
  ''' is sent, as Nothing when omitted.
  ''' </summary>
  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe105.MoveFirst
    Static sMember() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sMember, KennungLesen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe105.MoveLast
    Static sMember() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sMember, KennungLesen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe105.MoveNext
    Static sMember() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sMember, KennungLesen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenhausGruppe105.MovePrevious
    Static sMember() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sMember, KennungLesen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Sends nZeilen as a by-value Integer through "prc_vl", unchecked.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer) Implements IKrankenhausGruppe105.Requery
    Static sMember() As String = {"nZeilen"}
    Try
      ClntOrbHelper.prc_vl(CheckRef, "Requery", sMember, nZeilen)
    Catch ex As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
    End Try
  End Sub


  ''' <summary>
  ''' Overrides only to bind the base class's value to the COM interface member. Both accessors
  ''' delegate to MyBase and make no remote call.
  ''' </summary>
  Public Overrides Property StringRef() As String Implements IKrankenhausGruppe105.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(ByVal nstringRef As String)
      MyBase.StringRef = nstringRef
    End Set
  End Property


  ''' <summary>
  ''' Same delegation as StringRef: exposed through the interface, stored by the base class.
  ''' </summary>
  Public Overrides Property NoDestroy() As Boolean Implements IKrankenhausGruppe105.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(ByVal nnoDestroy As Boolean)
      MyBase.NoDestroy = nnoDestroy
    End Set
  End Property


  ''' <summary>
  ''' Hidden from COM and marked serializable. Its field order mirrors KrankenhausGruppe105Lesen's
  ''' parameters, and RecordLesen and RecordSchreiben rely on that order.
  ''' </summary>
  <Serializable(), ComVisible(False)>
  Public Structure Record
    ''' <summary>
    ''' Filled by RecordLesen but not sent by RecordSchreiben, because the write call has no number
    ''' parameter.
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
    ''' Kept as Object so that whatever the read returns is stored without conversion.
    ''' </summary>
    Public vNachrichten As Object
  End Structure

  ''' <summary>
  ''' Hidden from COM because it returns a .NET structure.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordLesen() As Record
    ' Upper bound 13 gives the fourteen slots the read call needs. Array elements passed to ByRef
    ' parameters are passed by reference, so the results land back in p.
    Dim p(13) As Object
    KrankenhausGruppe105Lesen(p(0), p(1), p(2), p(3), p(4), p(5), p(6), p(7), p(8), p(9), p(10), p(11), p(12), p(13))
    ' Convert.ToInt32 turns Nothing into 0 and Convert.ToString turns Nothing into an empty
    ' string, so missing values do not throw. A non-numeric value in p(0) raises Convert's
    ' FormatException rather than a COMException.
    RecordLesen.nNummer = Convert.ToInt32(p(0))
    RecordLesen.sIK = Convert.ToString(p(1))
    RecordLesen.sName = Convert.ToString(p(2))
    RecordLesen.sStraße = Convert.ToString(p(3))
    RecordLesen.sPLZ = Convert.ToString(p(4))
    RecordLesen.sOrt = Convert.ToString(p(5))
    RecordLesen.sTelefon = Convert.ToString(p(6))
    RecordLesen.sHinweis = Convert.ToString(p(7))
    RecordLesen.sAnsprechpartner = Convert.ToString(p(8))
    RecordLesen.sAnsprechpartnerDirektruf = Convert.ToString(p(9))
    RecordLesen.sAnsprechpartnerTelefon = Convert.ToString(p(10))
    RecordLesen.sAnsprechpartnerFax = Convert.ToString(p(11))
    RecordLesen.sAnsprechpartnerVertreter = Convert.ToString(p(12))
    ' Copied unchanged, matching the Object type of vNachrichten.
    RecordLesen.vNachrichten = p(13)
  End Function

  ''' <summary>
  ''' Hidden from COM. It sends fields sIK through vNachrichten of r in Schreiben's parameter order,
  ''' and r.nNummer is not sent.
  ''' </summary>
  <ComVisible(False)>
  Public Sub RecordSchreiben(ByVal r As Record)
    ' sIK is placed in the Object local p before the call; the remaining fields widen to Object at
    ' the call itself.
    Dim p As Object = r.sIK
    KrankenhausGruppe105Schreiben(p, r.sName, r.sStraße, r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, r.sAnsprechpartner, r.sAnsprechpartnerDirektruf, r.sAnsprechpartnerTelefon, r.sAnsprechpartnerFax, r.sAnsprechpartnerVertreter, r.vNachrichten)
  End Sub

End Class
