' Wraps a remote object of type IDL:PCS/FallKH:1.0 as a COM-visible class. Each interface member
' hands a remote operation name, a static array of parameter names and its own arguments to an
' inherited PCSObject helper, with CheckRef() as the first argument. Failures raised as
' PCSVBException are rethrown as COMException, whose HRESULT is -2146828288 plus the error number.
' FallKHLesen reads a whole case row and FallKHSchreiben writes one, through 34 or 35 positional
' arguments, and the nested Record structure with RecordLesen and RecordSchreiben packs and
' unpacks them for .NET callers. The remaining members cover field access, record-set navigation
' and editing, using the same operation name or a get_ or put_ prefix for properties.
Imports PCSComProxy
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so clients reach members
''' only through IFallKH, which ComDefaultInterface names as the default. COM registration and
''' late-bound creation use the ProgId and Guid, so changing either breaks clients already built
''' against them.
''' </summary>
<ComVisible(True)> _
<ProgId("PriteRia.FallKH")> _
<GuidAttribute("B4267179-B133-5324-B83C-0645F7454C8B")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IFallKH))> _
Public NotInheritable Class FallKH
  Inherits PCSObject
  Implements IFallKH

  ''' <summary>
  ''' Returned by getId as the identifier of the wrapped type, while ClassName returns the plain
  ''' class name below.
  ''' </summary>
  Private Const sTypeId As String = "IDL:PCS/FallKH:1.0"
  Private Const _sClassName As String = "FallKH"

  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property

  ''' <summary>
  ''' Forwards isStruktur under the name held in sParams, sending Nothing when the caller omits it,
  ''' and returns the helper's result as an unconverted Object.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur = Nothing) As Object Implements IFallKH.Export
    ' A Static local is created once per instance and reused across calls, so reassigning the
    ' element each time is harmless. The names must stay in the same order as the arguments handed
    ' to the helper.
    Static sParams(0) As String : sParams(0) = "isStruktur"
    Try
      Export = fnv_vv(CheckRef(), "Export", sParams, isStruktur)
    Catch e As PCSVBException
      ' The error number is offset by -2146828288 to form the HRESULT, so error number 5 reaches
      ' the client as -2146828283. The PCSVBException is not kept as inner exception, so only its
      ' description and number survive.
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  Public Sub Import(ByVal vVorgabe, Optional ByVal vDummy = Nothing) Implements IFallKH.Import
    Static sParams(1) As String : sParams(0) = "vVorgabe" : sParams(1) = "vDummy"
    Try
      ' The remote operation name here is _Import with a leading underscore, unlike the .NET
      ' member name, so renaming the member must leave this string as it is.
      prc_vvvv(CheckRef(), "_Import", sParams, vVorgabe, vDummy)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub


  ''' <summary>
  ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder are identical apart from
  ''' the remote name, and each returns the helper result as Object.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements IFallKH.ObjektLeseFelder
    ' An upper bound of -1 gives a zero-length array, which is how parameterless operations pass
    ' an empty name list.
    Static sParams(-1) As String
    Try
      ObjektLeseFelder = fnv_(CheckRef(), "ObjektLeseFelder", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  Public Function ObjektSchreibFelder() As Object Implements IFallKH.ObjektSchreibFelder
    Static sParams(-1) As String
    Try
      ObjektSchreibFelder = fnv_(CheckRef(), "ObjektSchreibFelder", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  Public Function ObjektIdentifikationsFelder() As Object Implements IFallKH.ObjektIdentifikationsFelder
    Static sParams(-1) As String
    Try
      ObjektIdentifikationsFelder = fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

    ''' <summary>
    ''' Every parameter is Optional and ByRef, so a caller passes variables only for the fields it
    ''' wants, and values the call leaves in them are written back. RecordLesen passes all 34 slots
    ''' at once.
    ''' </summary>
    Public Sub FallKHLesen(Optional ByRef Nummer=Nothing, Optional ByRef IKKH=Nothing, Optional ByRef KHNr=Nothing, Optional ByRef FallNrKH=Nothing, Optional ByRef Name=Nothing, Optional ByRef Vorname=Nothing, Optional ByRef Geburtsdatum=Nothing, Optional ByRef Strasse=Nothing, Optional ByRef Postleitzahl=Nothing, Optional ByRef Wohnort=Nothing, Optional ByRef Titel=Nothing, Optional ByRef Länderkennzeichen=Nothing, Optional ByRef AufnahmeDatum=Nothing, Optional ByRef EntlaßDatum=Nothing, Optional ByRef ArchivierungsKennzeichen=Nothing, Optional ByRef VKZ_Reha=Nothing, Optional ByRef VorläufugeID=Nothing, Optional ByRef Anrede=Nothing, Optional ByRef NamensZusatz=Nothing, Optional ByRef GeburtsName=Nothing, Optional ByRef AdressenZusatz=Nothing, Optional ByRef GeburtsOrt=Nothing, Optional ByRef Geschlecht=Nothing, Optional ByRef SachbearbeiterLE=Nothing, Optional ByRef Fachabteilung=Nothing, Optional ByRef KHVersichertenKennz=Nothing, Optional ByRef Vorsystem=Nothing, Optional ByRef ADT=Nothing, Optional ByRef QSModule=Nothing, Optional ByRef HinweisText=Nothing, Optional ByRef Status=Nothing, Optional ByRef Antragsdatum=Nothing, Optional ByRef PatID=Nothing, Optional ByRef Vorsatzwort=Nothing)  Implements IFallKH.FallKHLesen
    ' Thirty-four names, index 0 to 33, in exactly the parameter order. Inserting or reordering a
    ' field here without doing the same in the call and in RecordLesen would pair values with the
    ' wrong names.
    Static sParams(33) As String : sParams(0) = "Nummer" : sParams(1) = "IKKH" : sParams(2) = "KHNr" : sParams(3) = "FallNrKH" : sParams(4) = "Name" : sParams(5) = "Vorname" : sParams(6) = "Geburtsdatum" : sParams(7) = "Strasse" : sParams(8) = "Postleitzahl" : sParams(9) = "Wohnort" : sParams(10) = "Titel" : sParams(11) = "Länderkennzeichen" : sParams(12) = "AufnahmeDatum" : sParams(13) = "EntlaßDatum" : sParams(14) = "ArchivierungsKennzeichen" : sParams(15) = "VKZ_Reha" : sParams(16) = "VorläufugeID" : sParams(17) = "Anrede" : sParams(18) = "NamensZusatz" : sParams(19) = "GeburtsName" : sParams(20) = "AdressenZusatz" : sParams(21) = "GeburtsOrt" : sParams(22) = "Geschlecht" : sParams(23) = "SachbearbeiterLE" : sParams(24) = "Fachabteilung" : sParams(25) = "KHVersichertenKennz" : sParams(26) = "Vorsystem" : sParams(27) = "ADT" : sParams(28) = "QSModule" : sParams(29) = "HinweisText" : sParams(30) = "Status" : sParams(31) = "Antragsdatum" : sParams(32) = "PatID" : sParams(33) = "Vorsatzwort"
    Try
      ' In the shown calls the helper name grows by one letter pair per argument, here rv for each
      ' of the 34 ByRef arguments, so it has to match the length of the argument list.
      prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "FallKHLesen", sParams, Nummer, IKKH, KHNr, FallNrKH, Name, Vorname, Geburtsdatum, Strasse, Postleitzahl, Wohnort, Titel, Länderkennzeichen, AufnahmeDatum, EntlaßDatum, ArchivierungsKennzeichen, VKZ_Reha, VorläufugeID, Anrede, NamensZusatz, GeburtsName, AdressenZusatz, GeburtsOrt, Geschlecht, SachbearbeiterLE, Fachabteilung, KHVersichertenKennz, Vorsystem, ADT, QSModule, HinweisText, Status, Antragsdatum, PatID, Vorsatzwort)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub


    ''' <summary>
    ''' Fills up to four ByRef variables with the added and modified times and users, using the same
    ''' write-back pattern as FallKHLesen.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt=Nothing, Optional ByRef BenutzerHinzugefügt=Nothing, Optional ByRef ZeitModifiziert=Nothing, Optional ByRef BenutzerModifiziert=Nothing)  Implements IFallKH.ModifikationsNachweisLesen
    Static sParams(3) As String : sParams(0) = "ZeitHinzugefügt" : sParams(1) = "BenutzerHinzugefügt" : sParams(2) = "ZeitModifiziert" : sParams(3) = "BenutzerModifiziert"
    Try
      prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParams, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub


    ''' <summary>
    ''' Only Nummer is ByRef, so a value the call leaves in it reaches the caller, while every other
    ''' field is sent by value. Compared with FallKHLesen, ModifikationsDatumErhalten is an extra
    ''' parameter placed before Vorsatzwort, so the two lists differ from index 33 on.
    ''' </summary>
    Public Sub FallKHSchreiben(Optional ByRef Nummer=Nothing, Optional ByVal IKKH = Nothing, Optional ByVal KHNr = Nothing, Optional ByVal FallNrKH = Nothing, Optional ByVal Name = Nothing, Optional ByVal Vorname = Nothing, Optional ByVal Geburtsdatum = Nothing, Optional ByVal Strasse = Nothing, Optional ByVal Postleitzahl = Nothing, Optional ByVal Wohnort = Nothing, Optional ByVal Titel = Nothing, Optional ByVal Länderkennzeichen = Nothing, Optional ByVal AufnahmeDatum = Nothing, Optional ByVal EntlaßDatum = Nothing, Optional ByVal ArchivierungsKennzeichen = Nothing, Optional ByVal VKZ_Reha = Nothing, Optional ByVal VorläufugeID = Nothing, Optional ByVal Anrede = Nothing, Optional ByVal NamensZusatz = Nothing, Optional ByVal GeburtsName = Nothing, Optional ByVal AdressenZusatz = Nothing, Optional ByVal GeburtsOrt = Nothing, Optional ByVal Geschlecht = Nothing, Optional ByVal SachbearbeiterLE = Nothing, Optional ByVal Fachabteilung = Nothing, Optional ByVal KHVersichertenKennz = Nothing, Optional ByVal Vorsystem = Nothing, Optional ByVal ADT = Nothing, Optional ByVal QSModule = Nothing, Optional ByVal HinweisText = Nothing, Optional ByVal Status = Nothing, Optional ByVal Antragsdatum = Nothing, Optional ByVal PatID = Nothing, Optional ByVal ModifikationsDatumErhalten = Nothing, Optional ByVal Vorsatzwort = Nothing)  Implements IFallKH.FallKHSchreiben
    ' Thirty-five names, index 0 to 34: ModifikationsDatumErhalten sits at 33 and Vorsatzwort
    ' moves to 34.
    Static sParams(34) As String : sParams(0) = "Nummer" : sParams(1) = "IKKH" : sParams(2) = "KHNr" : sParams(3) = "FallNrKH" : sParams(4) = "Name" : sParams(5) = "Vorname" : sParams(6) = "Geburtsdatum" : sParams(7) = "Strasse" : sParams(8) = "Postleitzahl" : sParams(9) = "Wohnort" : sParams(10) = "Titel" : sParams(11) = "Länderkennzeichen" : sParams(12) = "AufnahmeDatum" : sParams(13) = "EntlaßDatum" : sParams(14) = "ArchivierungsKennzeichen" : sParams(15) = "VKZ_Reha" : sParams(16) = "VorläufugeID" : sParams(17) = "Anrede" : sParams(18) = "NamensZusatz" : sParams(19) = "GeburtsName" : sParams(20) = "AdressenZusatz" : sParams(21) = "GeburtsOrt" : sParams(22) = "Geschlecht" : sParams(23) = "SachbearbeiterLE" : sParams(24) = "Fachabteilung" : sParams(25) = "KHVersichertenKennz" : sParams(26) = "Vorsystem" : sParams(27) = "ADT" : sParams(28) = "QSModule" : sParams(29) = "HinweisText" : sParams(30) = "Status" : sParams(31) = "Antragsdatum" : sParams(32) = "PatID" : sParams(33) = "ModifikationsDatumErhalten" : sParams(34) = "Vorsatzwort"
    Try
      ' The helper name starts with the rv pair used in FallKHLesen's all-ByRef call and continues
      ' with v pairs, matching Nummer as the only ByRef parameter.
      prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "FallKHSchreiben", sParams, Nummer, IKKH, KHNr, FallNrKH, Name, Vorname, Geburtsdatum, Strasse, Postleitzahl, Wohnort, Titel, Länderkennzeichen, AufnahmeDatum, EntlaßDatum, ArchivierungsKennzeichen, VKZ_Reha, VorläufugeID, Anrede, NamensZusatz, GeburtsName, AdressenZusatz, GeburtsOrt, Geschlecht, SachbearbeiterLE, Fachabteilung, KHVersichertenKennz, Vorsystem, ADT, QSModule, HinweisText, Status, Antragsdatum, PatID, ModifikationsDatumErhalten, Vorsatzwort)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub


  ''' <summary>
  ''' Reads come from the remote get_Nummer as Int32 through fnl_. Property reads in this class use
  ''' a get_ prefix on the remote name and writes a put_ prefix.
  ''' </summary>
  Public ReadOnly Property Nummer() As Int32 Implements IFallKH.Nummer
    Get
      Static sParams(-1) As String
      Try
        Nummer = fnl_(CheckRef(), "get_Nummer", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Default indexed property, so a caller can write obj("Name") to read or assign one field by
  ''' name. Get and set go to get_Feld and put_Feld with the field name as the first argument.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IFallKH.Feld
    Get
      Static sParams(0) As String : sParams(0) = "sFeldName"
      Try
        Feld = fnv_vs(CheckRef(), "get_Feld", sParams, sFeldName)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
    Set(ByVal value As Object)
      ' The setter's name list has the field name first and the assigned value second, matching
      ' the argument order of the call.
      Static sParams(1) As String : sParams(0) = "sFeldName" : sParams(1) = "value"
      Try
        prc_vsvv(CheckRef(), "put_Feld", sParams, sFeldName, value)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Returned unconverted as Object, like ObjektKriterien below.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements IFallKH.ObjektKennung
    Get
      Static sParams(-1) As String
      Try
        ObjektKennung = fnv_(CheckRef(), "get_ObjektKennung", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Unlike its Object-typed neighbours, this property is declared String and goes through fns_.
  ''' </summary>
  Public ReadOnly Property ObjektEintrag() As String Implements IFallKH.ObjektEintrag
    Get
      Static sParams(-1) As String
      Try
        ObjektEintrag = fns_(CheckRef(), "get_ObjektEintrag", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien() As Object Implements IFallKH.ObjektKriterien
    Get
      Static sParams(-1) As String
      Try
        ObjektKriterien = fnv_(CheckRef(), "get_ObjektKriterien", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' sFelder is optional and is sent as Nothing when omitted.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object Implements IFallKH.RecordSetAusgabe
    Static sParams(0) As String : sParams(0) = "sFelder"
    Try
      RecordSetAusgabe = fnv_vv(CheckRef(), "RecordSetAusgabe", sParams, sFelder)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' The session id is sent as a String under the name sSessionId.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IFallKH.OpenObject
    Static sParams(0) As String : sParams(0) = "sSessionId"
    Try
      prc_vs(CheckRef(), "OpenObject", sParams, sSessionId)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Takes no arguments and is paired by name with OpenObject, though nothing in this class records
  ''' whether an object is open.
  ''' </summary>
  Public Sub CloseObject() Implements IFallKH.CloseObject
    Static sParams(-1) As String
    Try
      prc_(CheckRef(), "CloseObject", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' All three arguments are optional and go out as Nothing when not given, in the order sWhere,
  ''' sSortedBy, bNoReadFirst that sParams lists.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements IFallKH.OpenRecordSet
    Static sParams(2) As String : sParams(0) = "sWhere" : sParams(1) = "sSortedBy" : sParams(2) = "bNoReadFirst"
    Try
      prc_vvvvvv(CheckRef(), "OpenRecordSet", sParams, sWhere, sSortedBy, bNoReadFirst)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Like CloseObject, this only forwards, and no local flag tracks whether OpenRecordSet ran
  ''' first.
  ''' </summary>
  Public Sub CloseRecordSet() Implements IFallKH.CloseRecordSet
    Static sParams(-1) As String
    Try
      prc_(CheckRef(), "CloseRecordSet", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Indexed by sFelder for both get and set. The setter sends sFelder then value, mirroring Feld
  ''' but with an Object key instead of a String.
  ''' </summary>
  Public Property RecordSet(ByVal sFelder As Object) As Object Implements IFallKH.RecordSet
    Get
      Static sParams(0) As String : sParams(0) = "sFelder"
      Try
        RecordSet = fnv_vv(CheckRef(), "get_RecordSet", sParams, sFelder)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
    Set(ByVal value As Object)
      Static sParams(1) As String : sParams(0) = "sFelder" : sParams(1) = "value"
      Try
        prc_vvvv(CheckRef(), "put_RecordSet", sParams, sFelder, value)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Set
  End Property

  Public Function Objekt(Optional ByVal sFelder = Nothing) As Object Implements IFallKH.Objekt
    Static sParams(0) As String : sParams(0) = "sFelder"
    Try
      Objekt = fnv_vv(CheckRef(), "Objekt", sParams, sFelder)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  Public ReadOnly Property Liste() As Object Implements IFallKH.Liste
    Get
      Static sParams(-1) As String
      Try
        Liste = fnv_(CheckRef(), "get_Liste", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is ByRef, so any change the call makes to the field-name string is visible to the caller
  ''' afterwards.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IFallKH.FeldLesen
    Static sParams(1) As String : sParams(0) = "Feld" : sParams(1) = "Where"
    Try
      FeldLesen = fnv_rsvs(CheckRef(), "FeldLesen", sParams, Feld, Where)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' FelderLesen and RecordSetLesen share argument shape and helper and differ only in the remote
  ''' operation they name.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFallKH.FelderLesen
    Static sParams(1) As String : sParams(0) = "Felder" : sParams(1) = "Where"
    Try
      FelderLesen = fnv_vvvs(CheckRef(), "FelderLesen", sParams, Felder, Where)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFallKH.RecordSetLesen
    Static sParams(1) As String : sParams(0) = "Felder" : sParams(1) = "Where"
    Try
      RecordSetLesen = fnv_vvvs(CheckRef(), "RecordSetLesen", sParams, Felder, Where)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' Reads through get_AbsolutePosition and writes the Int32 value through put_AbsolutePosition.
  ''' </summary>
  Public Property AbsolutePosition() As Int32 Implements IFallKH.AbsolutePosition
    Get
      Static sParams(-1) As String
      Try
        AbsolutePosition = fnl_(CheckRef(), "get_AbsolutePosition", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
    Set(ByVal value As Int32)
      Static sParams(0) As String : sParams(0) = "value"
      Try
        prc_vl(CheckRef(), "put_AbsolutePosition", sParams, value)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' EOF, RowCount and AbsolutePosition are fetched from the remote object on every access, since
  ''' nothing is cached here.
  ''' </summary>
  Public ReadOnly Property EOF() As Boolean Implements IFallKH.EOF
    Get
      Static sParams(-1) As String
      Try
        EOF = fnb_(CheckRef(), "get_EOF", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property RowCount() As Int32 Implements IFallKH.RowCount
    Get
      Static sParams(-1) As String
      Try
        RowCount = fnl_(CheckRef(), "get_RowCount", sParams)
      Catch e As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Returns an Int32 from the remote NummerZiehen, which takes no arguments.
  ''' </summary>
  Public Function NummerZiehen() As Int32 Implements IFallKH.NummerZiehen
    Static sParams(-1) As String
    Try
      NummerZiehen = fnl_(CheckRef(), "NummerZiehen", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' Edit, AddNew, Update and Delete only forward. No local state records which of them ran, so
  ''' this class enforces no order between them.
  ''' </summary>
  Public Sub Edit() Implements IFallKH.Edit
    Static sParams(-1) As String
    Try
      prc_(CheckRef(), "Edit", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' The brackets only escape the identifier and do not change the member name. nNummer is optional
  ''' and is sent as Nothing when omitted.
  ''' </summary>
  Public Sub [AddNew](Optional ByVal nNummer = Nothing) Implements IFallKH.AddNew
    Static sParams(0) As String : sParams(0) = "nNummer"
    Try
      prc_vv(CheckRef(), "AddNew", sParams, nNummer)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  Public Sub Update() Implements IFallKH.Update
    Static sParams(-1) As String
    Try
      prc_(CheckRef(), "Update", sParams)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Nummer is optional, and Nothing is passed on when it is omitted.
  ''' </summary>
  Public Sub Delete(Optional ByVal Nummer = Nothing) Implements IFallKH.Delete
    Static sParams(0) As String : sParams(0) = "Nummer"
    Try
      prc_vv(CheckRef(), "Delete", sParams, Nummer)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen is a typed Int32 while KennungLesen is an untyped Object. The MoveFirst, MoveLast,
  ''' MoveNext and MovePrevious wrappers below take only KennungLesen.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Int32, Optional ByVal KennungLesen As Object = Nothing) Implements IFallKH.Move
    Static sParams(1) As String : sParams(0) = "nZeilen" : sParams(1) = "KennungLesen"
    Try
      prc_vlvv(CheckRef(), "Move", sParams, nZeilen, KennungLesen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements IFallKH.MoveFirst
    Static sParams(0) As String : sParams(0) = "KennungLesen"
    Try
      prc_vv(CheckRef(), "MoveFirst", sParams, KennungLesen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements IFallKH.MoveLast
    Static sParams(0) As String : sParams(0) = "KennungLesen"
    Try
      prc_vv(CheckRef(), "MoveLast", sParams, KennungLesen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements IFallKH.MoveNext
    Static sParams(0) As String : sParams(0) = "KennungLesen"
    Try
      prc_vv(CheckRef(), "MoveNext", sParams, KennungLesen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements IFallKH.MovePrevious
    Static sParams(0) As String : sParams(0) = "KennungLesen"
    Try
      prc_vv(CheckRef(), "MovePrevious", sParams, KennungLesen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Requery takes nZeilen as its single Int32 argument.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Int32) Implements IFallKH.Requery
    Static sParams(0) As String : sParams(0) = "nZeilen"
    Try
      prc_vl(CheckRef(), "Requery", sParams, nZeilen)
    Catch e As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' These overrides only delegate to PCSObject, which lets their Implements clauses map
  ''' IFallKH.StringRef and IFallKH.NoDestroy onto this class.
  ''' </summary>
  Public Overrides Property StringRef() As String Implements IFallKH.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(ByVal value As String)
      MyBase.StringRef = value
    End Set
  End Property

  Public Overrides Property NoDestroy() As Boolean Implements IFallKH.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(ByVal value As Boolean)
      MyBase.NoDestroy = value
    End Set
  End Property


  ''' <summary>
  ''' A plain .NET view of one row, hidden from COM, with fields in FallKHSchreiben parameter order.
  ''' That is why it holds ModifikationsDatumErhalten, which FallKHLesen has no slot for.
  ''' </summary>
  <Serializable()> _
  <ComVisible(False)> _
  Public Structure Record
    Public Nummer As Int32
    Public IKKH As String
    Public KHNr As Int32
    Public FallNrKH As String
    Public Name As String
    Public Vorname As String
    Public Geburtsdatum As String
    Public Strasse As String
    Public Postleitzahl As String
    Public Wohnort As String
    Public Titel As String
    Public Länderkennzeichen As String
    ''' <summary>
    ''' Date fields that are never set keep Date.MinValue, and RecordSchreiben sends that value as
    ''' it is.
    ''' </summary>
    Public AufnahmeDatum As Date
    Public EntlaßDatum As Date
    Public ArchivierungsKennzeichen As String
    Public VKZ_Reha As String
    Public VorläufugeID As Boolean
    Public Anrede As String
    Public NamensZusatz As String
    Public GeburtsName As String
    Public AdressenZusatz As String
    Public GeburtsOrt As String
    Public Geschlecht As String
    Public SachbearbeiterLE As String
    Public Fachabteilung As String
    Public KHVersichertenKennz As String
    Public Vorsystem As Int32
    ''' <summary>
    ''' ADT and QSModule stay Object because RecordLesen copies them without conversion.
    ''' </summary>
    Public ADT As Object
    Public QSModule As Object
    Public HinweisText As Int32
    Public Status As String
    Public Antragsdatum As Date
    Public PatID As String
    ''' <summary>
    ''' The brackets are only an identifier escape. RecordLesen never sets this field, so a Record
    ''' read back carries False here until the caller sets it.
    ''' </summary>
    Public [ModifikationsDatumErhalten] As Boolean
    Public Vorsatzwort As String
  End Structure


  <ComVisible(False)> _
  Public Function RecordLesen() As Record
    ' ret starts with every field at its default.
    Dim ret As New Record
    ' Thirty-four slots, index 0 to 33, one per FallKHLesen parameter, each starting as Nothing.
    Dim args(33) As Object
    ' Passing array elements ByRef lets FallKHLesen write each returned value into its slot. A
    ' remote failure surfaces here as the COMException thrown by FallKHLesen.
    FallKHLesen(args(0), args(1), args(2), args(3), args(4), args(5), args(6), args(7), args(8), args(9), args(10), args(11), args(12), args(13), args(14), args(15), args(16), args(17), args(18), args(19), args(20), args(21), args(22), args(23), args(24), args(25), args(26), args(27), args(28), args(29), args(30), args(31), args(32), args(33))
    ' Convert maps a slot still Nothing to 0, an empty String, False or Date.MinValue, depending
    ' on the target type. A value that cannot be converted, such as non-numeric text for an Int32
    ' field, throws here as a plain .NET exception rather than a COMException.
    ret.Nummer = Convert.ToInt32(args(0))
    ret.IKKH = Convert.ToString(args(1))
    ret.KHNr = Convert.ToInt32(args(2))
    ret.FallNrKH = Convert.ToString(args(3))
    ret.Name = Convert.ToString(args(4))
    ret.Vorname = Convert.ToString(args(5))
    ret.Geburtsdatum = Convert.ToString(args(6))
    ret.Strasse = Convert.ToString(args(7))
    ret.Postleitzahl = Convert.ToString(args(8))
    ret.Wohnort = Convert.ToString(args(9))
    ret.Titel = Convert.ToString(args(10))
    ret.Länderkennzeichen = Convert.ToString(args(11))
    ' Convert.ToDateTime also accepts strings and parses them with the current culture.
    ret.AufnahmeDatum = Convert.ToDateTime(args(12))
    ret.EntlaßDatum = Convert.ToDateTime(args(13))
    ret.ArchivierungsKennzeichen = Convert.ToString(args(14))
    ret.VKZ_Reha = Convert.ToString(args(15))
    ret.VorläufugeID = Convert.ToBoolean(args(16))
    ret.Anrede = Convert.ToString(args(17))
    ret.NamensZusatz = Convert.ToString(args(18))
    ret.GeburtsName = Convert.ToString(args(19))
    ret.AdressenZusatz = Convert.ToString(args(20))
    ret.GeburtsOrt = Convert.ToString(args(21))
    ret.Geschlecht = Convert.ToString(args(22))
    ret.SachbearbeiterLE = Convert.ToString(args(23))
    ret.Fachabteilung = Convert.ToString(args(24))
    ret.KHVersichertenKennz = Convert.ToString(args(25))
    ret.Vorsystem = Convert.ToInt32(args(26))
    ' Copied raw, so whatever object the call returned is kept without a type check.
    ret.ADT = args(27)
    ret.QSModule = args(28)
    ' HinweisText is converted to Int32 to follow the Record field type.
    ret.HinweisText = Convert.ToInt32(args(29))
    ret.Status = Convert.ToString(args(30))
    ret.Antragsdatum = Convert.ToDateTime(args(31))
    ret.PatID = Convert.ToString(args(32))
    ret.Vorsatzwort = Convert.ToString(args(33))
    Return ret
  End Function

  <ComVisible(False)> _
  Public Function RecordSchreiben(ByVal r As Record) As Int32
    ' Nummer is boxed into an Object first, so the ByRef Nummer parameter of FallKHSchreiben
    ' writes back into nr, a variable this method can read afterwards.
    Dim nr As Object = r.Nummer
    ' All other fields go by value in FallKHSchreiben order, with ModifikationsDatumErhalten
    ' second to last before Vorsatzwort.
    FallKHSchreiben(nr, _
      r.IKKH, r.KHNr, r.FallNrKH, r.Name, r.Vorname, r.Geburtsdatum, r.Strasse, r.Postleitzahl, r.Wohnort, r.Titel, r.Länderkennzeichen, r.AufnahmeDatum, r.EntlaßDatum, r.ArchivierungsKennzeichen, r.VKZ_Reha, r.VorläufugeID, r.Anrede, r.NamensZusatz, r.GeburtsName, r.AdressenZusatz, r.GeburtsOrt, r.Geschlecht, r.SachbearbeiterLE, r.Fachabteilung, r.KHVersichertenKennz, r.Vorsystem, r.ADT, r.QSModule, r.HinweisText, r.Status, r.Antragsdatum, r.PatID, r.[ModifikationsDatumErhalten], r.Vorsatzwort)
    ' Returns Nummer as it stands after the call. If the call left nr unchanged, r.Nummer comes
    ' back, so 42 in gives 42 out. The caller's Record was passed ByVal and is not updated.
    Return Convert.ToInt32(nr)
  End Function

End Class 
