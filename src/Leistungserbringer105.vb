' Exposes one remote Leistungserbringer105 object to COM and .NET callers as a thin client proxy.
' Every interface member hands ClntOrbHelper four things: the reference that CheckRef() returns,
' an operation name, a fixed array of parameter names and the caller's arguments, then returns
' whatever the helper returns. Failures reach the class as PCSVBException, and each member
' rethrows them as a COMException whose HRESULT is -2146828288 plus the exception's number. Fields
' can be reached three ways: per-field get_/put_ properties, the by-name Feld indexer, and the
' bulk Leistungserbringer105Lesen/Schreiben calls, which RecordLesen and RecordSchreiben wrap into
' the .NET-only Record structure. Session, record-set, navigation and editing members are
' forwarded one to one. The class holds no record data and checks no call order of its own.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' The fixed Guid and ProgId are what COM clients bind to, so changing either breaks existing
''' registrations. ClassInterfaceType.None suppresses the generated class interface, which leaves
''' ILeistungserbringer105 as the only COM surface. A member meant for COM clients must therefore
''' also carry an Implements clause on that interface.
''' </summary>
<ComVisible(True), _
 Guid("093484E8-E944-5B29-873D-6B552C84C73E"), _
 ProgId("PriteRia.Leistungserbringer105"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(ILeistungserbringer105))>
Public NotInheritable Class Leistungserbringer105
  Inherits IXRORIOObject
  Implements ILeistungserbringer105


  ''' <summary>
  ''' Returned unchanged by getId as this type's id, in the IDL:name:version form. The :1.0 suffix
  ''' is part of the string, so any edit changes the id that every caller of getId sees.
  ''' </summary>
  Private Const sTypeId As String = "IDL:IXRORIO/Leistungserbringer105:1.0"
  ''' <summary>
  ''' Reported to the base class through the ClassName override and kept equal to the VB class name.
  ''' </summary>
  Private Const _sClassName As String = "Leistungserbringer105"


  ''' <summary>
  ''' Overrides the base implementation and only returns the constant type id; no remote call is
  ''' made.
  ''' </summary>
  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  ''' <summary>
  ''' Supplies IXRORIOObject with this type's name from the constant above, without any remote call.
  ''' </summary>
  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property


  ''' <summary>
  ''' Value-type snapshot of one record, with fields in the same order as the arguments of
  ''' Leistungserbringer105Lesen. ComVisible(False) keeps it off the COM surface, and Serializable
  ''' lets .NET formatters serialize it. As a Structure it is copied on assignment and when passed
  ''' ByVal, so changing a copy never touches the caller's record.
  ''' </summary>
  <Serializable()>
  <ComVisible(False)>
  Public Structure Record
    ''' <summary>
    ''' Filled by RecordLesen but never sent by RecordSchreiben, because
    ''' Leistungserbringer105Schreiben has no number parameter.
    ''' </summary>
    Dim nNummer As Int32
    ''' <summary>
    ''' The string fields receive Convert.ToString results in RecordLesen, so none of them is
    ''' Nothing after a read, even when the remote value was absent.
    ''' </summary>
    Dim sIK As String
    Dim sName As String
    Dim sStraße As String
    Dim sPLZ As String
    Dim sOrt As String
    Dim sTelefon As String
    Dim sHinweis As String
    Dim sAnsprechpartner As String
    Dim sAnsprechpartnerDirektruf As String
    Dim sAnsprechpartnerTelefon As String
    Dim sAnsprechpartnerFax As String
    Dim sAnsprechpartnerVertreter As String
    ''' <summary>
    ''' The second Int32 field. RecordLesen converts it with Convert.ToInt32, so a missing remote
    ''' value becomes 0, which cannot be told apart from a real 0.
    ''' </summary>
    Dim lKrankenhausNr As Int32
    Dim sAbrechnungsCode As String
    Dim sTarifKennzeichen As String
    Dim sRechnungsArt As String
    ''' <summary>
    ''' Kept as Object and passed through untouched in both directions, with no conversion.
    ''' </summary>
    Dim vNachrichten As Object
  End Structure


  ''' <summary>
  ''' Reads all eighteen values in a single remote call and converts them into a typed Record. It is
  ''' hidden from COM because Record itself is not COM-visible.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordLesen() As Record
    Dim r As Record
    ' o(17) declares eighteen slots, indexes 0 through 17, one for each ByRef parameter of
    ' Leistungserbringer105Lesen.
    Dim o(17) As Object

    ' Array elements are passed ByRef, so the values written into the parameters land directly in
    ' o. Each index must match the parameter position: a swap would silently put, for example, the
    ' street into sName.
    Leistungserbringer105Lesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17))

    ' Convert.ToInt32 yields 0 for Nothing and rounds a Double to the nearest even integer, so 2.5
    ' gives 2 and 3.5 gives 4. A non-numeric string raises a .NET FormatException here, outside
    ' the COMException wrapping used elsewhere in the class.
    r.nNummer = Convert.ToInt32(o(0))
    ' Convert.ToString turns Nothing into an empty string, so an unset remote field and an empty
    ' one look the same in the Record.
    r.sIK = Convert.ToString(o(1))
    r.sName = Convert.ToString(o(2))
    r.sStraße = Convert.ToString(o(3))
    r.sPLZ = Convert.ToString(o(4))
    r.sOrt = Convert.ToString(o(5))
    r.sTelefon = Convert.ToString(o(6))
    r.sHinweis = Convert.ToString(o(7))
    r.sAnsprechpartner = Convert.ToString(o(8))
    r.sAnsprechpartnerDirektruf = Convert.ToString(o(9))
    r.sAnsprechpartnerTelefon = Convert.ToString(o(10))
    r.sAnsprechpartnerFax = Convert.ToString(o(11))
    r.sAnsprechpartnerVertreter = Convert.ToString(o(12))
    ' Same Int32 conversion as nNummer: Nothing becomes 0, and a non-numeric value throws.
    r.lKrankenhausNr = Convert.ToInt32(o(13))
    r.sAbrechnungsCode = Convert.ToString(o(14))
    r.sTarifKennzeichen = Convert.ToString(o(15))
    r.sRechnungsArt = Convert.ToString(o(16))
    ' Copied as the raw Object the helper produced, so whatever type came back is preserved.
    r.vNachrichten = o(17)

    Return r
  End Function


  ''' <summary>
  ''' Sends every writable Record field in one remote call. nNummer is left out because the write
  ''' call takes no number, so a record's number cannot be changed through this method.
  ''' </summary>
  <ComVisible(False)>
  Public Sub RecordSchreiben(ByVal r As Record)

    Dim o As Object

    ' sIK goes through an Object local, while the other fields are passed directly and widen to
    ' Object at the call. All seventeen arguments must stay in the exact parameter order of
    ' Leistungserbringer105Schreiben; one shifted argument would move every later value into the
    ' wrong field.
    o = r.sIK
    Leistungserbringer105Schreiben(o, r.sName, r.sStraße, r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, _
      r.sAnsprechpartner, r.sAnsprechpartnerDirektruf, r.sAnsprechpartnerTelefon, _
      r.sAnsprechpartnerFax, r.sAnsprechpartnerVertreter, r.lKrankenhausNr, r.sAbrechnungsCode, _
      r.sTarifKennzeichen, r.sRechnungsArt, r.vNachrichten)
  End Sub


  ''' <summary>
  ''' Forwards to the remote Export operation. When isStruktur is omitted, Nothing is sent, and the
  ''' helper's Object result is returned unconverted.
  ''' </summary>
  Public Function Export( _
    Optional isStruktur As Object = Nothing) As Object Implements ILeistungserbringer105.Export
    ' As a Static local, the array is built once per instance on the first call and reused
    ' afterwards. Its entries name the arguments in the order they are passed to the helper, so a
    ' new parameter needs a matching name at the same position. The same pattern recurs in every
    ' member below.
    Static sParameter As String() = {"isStruktur"}
    Try
      ' CheckRef() is evaluated as an argument on every call before the helper runs, so each
      ' member uses whatever reference the base class supplies at that moment.
      Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParameter, isStruktur)
    Catch ex As PCSVBException
      ' -2146828288 is 0x800A0000 read as a signed 32-bit value, and adding ex.number puts the
      ' error number in the low bits. For example, number 13 gives -2146828275, which is
      ' 0x800A000D. Every member repeats this mapping, so any change must be made in all of them.
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Forwards both arguments to the remote operation. vDummy is optional and reaches the helper as
  ''' Nothing when omitted.
  ''' </summary>
  Public Sub Import( _
    ByVal vVorgabe As Object, _
    Optional ByVal vDummy As Object = Nothing) Implements ILeistungserbringer105.Import
    Static sParameter As String() = {"vVorgabe", "vDummy"}
    Try
      ' The leading underscore is part of the operation name sent, so renaming the string to match
      ' the .NET method would send a different operation name.
      ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParameter, vVorgabe, vDummy)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' No arguments are sent, which is why the name array is empty; the result comes back as an
  ''' untyped Object.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements ILeistungserbringer105.ObjektLeseFelder
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Same shape as ObjektLeseFelder under its own operation name: no arguments, and an untyped
  ''' result.
  ''' </summary>
  Public Function ObjektSchreibFelder() As Object Implements ILeistungserbringer105.ObjektSchreibFelder
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Same shape again, forwarding to the ObjektIdentifikationsFelder operation and returning its
  ''' Object unchanged.
  ''' </summary>
  Public Function ObjektIdentifikationsFelder() As Object Implements ILeistungserbringer105.ObjektIdentifikationsFelder
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Reads the current record's fields into whichever of the eighteen ByRef arguments the caller
  ''' supplies. All of them are Optional, so a caller can pass only the variables it needs; an
  ''' omitted one is a hidden slot whose result is discarded. RecordLesen is the typed wrapper
  ''' around this call.
  ''' </summary>
  Public Sub Leistungserbringer105Lesen( _
    Optional ByRef nNummer As Object = Nothing, _
    Optional ByRef sIK As Object = Nothing, _
    Optional ByRef sName As Object = Nothing, _
    Optional ByRef sStraße As Object = Nothing, _
    Optional ByRef sPLZ As Object = Nothing, _
    Optional ByRef sOrt As Object = Nothing, _
    Optional ByRef sTelefon As Object = Nothing, _
    Optional ByRef sHinweis As Object = Nothing, _
    Optional ByRef sAnsprechpartner As Object = Nothing, _
    Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, _
    Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, _
    Optional ByRef sAnsprechpartnerFax As Object = Nothing, _
    Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, _
    Optional ByRef lKrankenhausNr As Object = Nothing, _
    Optional ByRef sAbrechnungsCode As Object = Nothing, _
    Optional ByRef sTarifKennzeichen As Object = Nothing, _
    Optional ByRef sRechnungsArt As Object = Nothing, _
    Optional ByRef vNachrichten As Object = Nothing)
    ' Eighteen names in declaration order. This list must stay in step with the parameter list,
    ' the helper call below and RecordLesen's o(0) to o(17) mapping. The names keep the ß in
    ' sStraße, unlike the get_Strasse and put_Strasse operation strings used by the Straße
    ' property.
    Static sParameter As String() = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "lKrankenhausNr", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "vNachrichten"}
    Try
      ' The helper used here takes eighteen ByRef Object arguments after the name array, and that
      ' is how the values it sets reach the caller's variables.
      ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "Leistungserbringer105Lesen", sParameter, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, lKrankenhausNr, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, vNachrichten)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Fills up to four ByRef arguments in one remote call, and a value is returned only for a
  ''' parameter the caller supplies. The ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert and
  ''' BenutzerModifiziert properties instead make one remote call each.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen( _
    Optional ByRef sZeitHinzugefügt As Object = Nothing, _
    Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
    Optional ByRef sZeitModifiziert As Object = Nothing, _
    Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ' The parameter names keep the ü, while the property getters below send get_ZeitHinzugefuegt
    ' and get_BenutzerHinzugefuegt spelled with ue.
    Static sParameter As String() = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParameter, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Writes up to seventeen field values in one call. There is no number parameter, so the record's
  ''' number is never written here. The parameters are ByVal and Optional, so an omitted argument
  ''' reaches the helper as Nothing.
  ''' </summary>
  Public Sub Leistungserbringer105Schreiben( _
    Optional ByVal sIK As Object = Nothing, _
    Optional ByVal sName As Object = Nothing, _
    Optional ByVal sStraße As Object = Nothing, _
    Optional ByVal sPLZ As Object = Nothing, _
    Optional ByVal sOrt As Object = Nothing, _
    Optional ByVal sTelefon As Object = Nothing, _
    Optional ByVal sHinweis As Object = Nothing, _
    Optional ByVal sAnsprechpartner As Object = Nothing, _
    Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, _
    Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, _
    Optional ByVal sAnsprechpartnerFax As Object = Nothing, _
    Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, _
    Optional ByVal lKrankenhausNr As Object = Nothing, _
    Optional ByVal sAbrechnungsCode As Object = Nothing, _
    Optional ByVal sTarifKennzeichen As Object = Nothing, _
    Optional ByVal sRechnungsArt As Object = Nothing, _
    Optional ByVal vNachrichten As Object = Nothing)
    ' Seventeen names starting at sIK, one fewer than the read call because nNummer is absent. The
    ' order must match the parameters one for one.
    Static sParameter As String() = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "lKrankenhausNr", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "vNachrichten"}
    Try
      ' All seventeen values travel by value; unlike the read call, nothing is copied back into
      ' the caller's variables.
      ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "Leistungserbringer105Schreiben", sParameter, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, lKrankenhausNr, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, vNachrichten)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Read-only, since no put_Nummer is offered. Among the members shown, only AddNew sends a
  ''' number, through its optional nNummer.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements ILeistungserbringer105.Nummer
    Get
      Static sParameter As String() = {}
      Try
        ' Option Strict On requires the helper's return value to convert to Integer without
        ' narrowing. The same helper serves every Integer-returning member in this class.
        Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' The operation string is spelled with ue where the property name has ü, so renaming the
  ''' property must leave this string as it is.
  ''' </summary>
  Public ReadOnly Property ZeitHinzugefügt() As String Implements ILeistungserbringer105.ZeitHinzugefügt
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Uses the same ue spelling in its operation name as ZeitHinzugefügt.
  ''' </summary>
  Public ReadOnly Property BenutzerHinzugefügt() As String Implements ILeistungserbringer105.BenutzerHinzugefügt
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only like the other three values from ModifikationsNachweisLesen; none of the four has a
  ''' put_ operation.
  ''' </summary>
  Public ReadOnly Property ZeitModifiziert() As String Implements ILeistungserbringer105.ZeitModifiziert
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only String forwarded to get_BenutzerModifiziert, spelled the same as the property.
  ''' </summary>
  Public ReadOnly Property BenutzerModifiziert() As String Implements ILeistungserbringer105.BenutzerModifiziert
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Each writable field is a pair of remote calls: Get sends get_IK with no arguments, and Set
  ''' sends put_IK with the new value. Reading the field back after a Set therefore costs a second
  ''' round trip, since no value is cached here.
  ''' </summary>
  Public Property IK() As String Implements ILeistungserbringer105.IK
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_IK", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      ' The setter has its own Static array holding the single name value, separate from the
      ' getter's empty array.
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_IK", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Same get_/put_ pair as IK. An assignment is forwarded at once; this class does not hold it
  ''' back until Update.
  ''' </summary>
  Public Property Name() As String Implements ILeistungserbringer105.Name
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Name", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Name", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The operation strings are spelled Strasse with ss, while the property name and the
  ''' Lesen/Schreiben parameter names use ß.
  ''' </summary>
  Public Property Straße() As String Implements ILeistungserbringer105.Straße
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Strasse", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Strasse", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String in both directions. No format or length check happens here, so any string the caller
  ''' assigns reaches put_PLZ.
  ''' </summary>
  Public Property PLZ() As String Implements ILeistungserbringer105.PLZ
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_PLZ", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_PLZ", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Plain String get_/put_ pair, forwarded without checks.
  ''' </summary>
  Public Property Ort() As String Implements ILeistungserbringer105.Ort
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Ort", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Ort", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Plain String get_/put_ pair. Compare AnsprechpartnerTelefon, which forwards to separate
  ''' operations.
  ''' </summary>
  Public Property Telefon() As String Implements ILeistungserbringer105.Telefon
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Telefon", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Telefon", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Plain String get_/put_ pair, with no length limit applied on this side.
  ''' </summary>
  Public Property Hinweis() As String Implements ILeistungserbringer105.Hinweis
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Hinweis", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Hinweis", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The property and its operation strings use a capital P, unlike the other Ansprechpartner
  ''' members and the Record field sAnsprechpartner.
  ''' </summary>
  Public Property AnsprechPartner() As String Implements ILeistungserbringer105.AnsprechPartner
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String get_/put_ pair whose operation names match the property spelling exactly.
  ''' </summary>
  Public Property AnsprechpartnerDirektruf() As String Implements ILeistungserbringer105.AnsprechpartnerDirektruf
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerDirektruf", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String get_/put_ pair, independent of the Telefon property's operations.
  ''' </summary>
  Public Property AnsprechpartnerTelefon() As String Implements ILeistungserbringer105.AnsprechpartnerTelefon
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerTelefon", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String get_/put_ pair, forwarded without checks.
  ''' </summary>
  Public Property AnsprechpartnerFax() As String Implements ILeistungserbringer105.AnsprechpartnerFax
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String get_/put_ pair. This is the last of the Ansprechpartner fields, matching
  ''' Record.sAnsprechpartnerVertreter.
  ''' </summary>
  Public Property AnsprechpartnerVertreter() As String Implements ILeistungserbringer105.AnsprechpartnerVertreter
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerVertreter", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerVertreter", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The only writable Integer field. Its setter uses prc_vl where the String setters use prc_vs,
  ''' so the helper must change along with the property type.
  ''' </summary>
  Public Property KrankenhausNr() As Integer Implements ILeistungserbringer105.KrankenhausNr
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnl_(CheckRef(), "get_KrankenhausNr", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Integer)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vl(CheckRef(), "put_KrankenhausNr", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' String get_/put_ pair, matching Record.sAbrechnungsCode.
  ''' </summary>
  Public Property AbrechnungsCode() As String Implements ILeistungserbringer105.AbrechnungsCode
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_AbrechnungsCode", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_AbrechnungsCode", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The property and its operations spell Tarifkennzeichen with a lower-case k, while the Record
  ''' field is sTarifKennzeichen.
  ''' </summary>
  Public Property Tarifkennzeichen() As String Implements ILeistungserbringer105.Tarifkennzeichen
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Tarifkennzeichen", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Tarifkennzeichen", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The property and its operations use Rechnungsart, while the Record field and the
  ''' Lesen/Schreiben parameter use sRechnungsArt.
  ''' </summary>
  Public Property Rechnungsart() As String Implements ILeistungserbringer105.Rechnungsart
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_Rechnungsart", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As String)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef(), "put_Rechnungsart", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Object-typed field passed through the Object getter and setter without conversion, matching
  ''' Record.vNachrichten.
  ''' </summary>
  Public Property Nachrichten() As Object Implements ILeistungserbringer105.Nachrichten
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnv_(CheckRef(), "get_Nachrichten", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Object)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vv(CheckRef(), "put_Nachrichten", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Default property, so obj(sFeldName) in VB reads or writes a field by name. The name is
  ''' forwarded unchecked, and any failure returns as a COMException.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements ILeistungserbringer105.Feld
    Get
      Static sParameter As String() = {"sFeldName"}
      Try
        Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParameter, sFeldName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Object)
      ' The setter sends the field name first and the value second, the same order as its name
      ' array.
      Static sParameter As String() = {"sFeldName", "value"}
      Try
        ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParameter, sFeldName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Read-only Object forwarded from get_ObjektKennung with no conversion.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements ILeistungserbringer105.ObjektKennung
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only String, unlike the Object-typed ObjektKennung and ObjektKriterien.
  ''' </summary>
  Public ReadOnly Property ObjektEintrag() As String Implements ILeistungserbringer105.ObjektEintrag
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only Object forwarded from get_ObjektKriterien.
  ''' </summary>
  Public ReadOnly Property ObjektKriterien() As Object Implements ILeistungserbringer105.ObjektKriterien
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' When sFelder is omitted, Nothing is sent, and the Object result is returned unconverted.
  ''' </summary>
  Public Function RecordSetAusgabe( _
    Optional ByVal sFelder As Object = Nothing) As Object Implements ILeistungserbringer105.RecordSetAusgabe
    Static sParameter As String() = {"sFelder"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParameter, sFelder)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Sends the session id string to the remote OpenObject. This class records no opened state, so
  ''' calling other members first, or calling this twice, is not blocked here.
  ''' </summary>
  Public Sub OpenObject( _
    ByVal sSessionId As String) Implements ILeistungserbringer105.OpenObject
    Static sParameter As String() = {"sSessionId"}
    Try
      ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParameter, sSessionId)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Counterpart of OpenObject. It is only forwarded, and no local state is cleared.
  ''' </summary>
  Public Sub CloseObject() Implements ILeistungserbringer105.CloseObject
    Static sParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' All three arguments are sent in the order sWhere, sSortedBy, bNoReadFirst, and omitted ones
  ''' arrive as Nothing. bNoReadFirst is typed Object rather than Boolean, so an omitted flag stays
  ''' distinguishable from False.
  ''' </summary>
  Public Sub OpenRecordSet( _
    Optional ByVal sWhere As Object = Nothing, _
    Optional ByVal sSortedBy As Object = Nothing, _
    Optional ByVal bNoReadFirst As Object = Nothing) Implements ILeistungserbringer105.OpenRecordSet
    Static sParameter As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParameter, sWhere, sSortedBy, bNoReadFirst)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Forwarded with no arguments; nothing local changes.
  ''' </summary>
  Public Sub CloseRecordSet() Implements ILeistungserbringer105.CloseRecordSet
    Static sParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Integer count from the remote ObjektLeseFelderAnzahl, fetched on every call.
  ''' </summary>
  Public Function ObjektLeseFelderAnzahl() As Integer Implements ILeistungserbringer105.ObjektLeseFelderAnzahl
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Integer count from the remote ObjektSchreibFelderAnzahl, fetched on every call.
  ''' </summary>
  Public Function ObjektSchreibFelderAnzahl() As Integer Implements ILeistungserbringer105.ObjektSchreibFelderAnzahl
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Parameterized property: both Get and Set take the field selection sFelder, and Set sends
  ''' sFelder before value.
  ''' </summary>
  Public Property RecordSet(ByVal sFelder As Object) As Object Implements ILeistungserbringer105.RecordSet
    Get
      Static sParameter As String() = {"sFelder"}
      Try
        Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParameter, sFelder)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Object)
      Static sParameter As String() = {"sFelder", "value"}
      Try
        ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParameter, sFelder, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' With sFelder omitted, Nothing is sent; the result comes back as an untyped Object.
  ''' </summary>
  Public Function Objekt( _
    Optional ByVal sFelder As Object = Nothing) As Object Implements ILeistungserbringer105.Objekt
    Static sParameter As String() = {"sFelder"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParameter, sFelder)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Read-only Object from get_Liste, fetched anew on each access.
  ''' </summary>
  Public ReadOnly Property Liste() As Object Implements ILeistungserbringer105.Liste
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is ByRef, so any value the helper assigns to it comes back to the caller; Where is sent
  ''' by value. Passing a literal or an expression makes VB use a temporary, and the returned value
  ''' is then lost.
  ''' </summary>
  Public Function FeldLesen( _
    ByRef Feld As String, _
    ByVal Where As String) As Object Implements ILeistungserbringer105.FeldLesen
    Static sParameter As String() = {"Feld", "Where"}
    Try
      Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParameter, Feld, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Same signature as RecordSetLesen, but a different operation name. Felder is sent as Object and
  ''' Where as String.
  ''' </summary>
  Public Function FelderLesen( _
    ByVal Felder As Object, _
    ByVal Where As String) As Object Implements ILeistungserbringer105.FelderLesen
    Static sParameter As String() = {"Felder", "Where"}
    Try
      Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParameter, Felder, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Same argument shape as FelderLesen, forwarded to the RecordSetLesen operation.
  ''' </summary>
  Public Function RecordSetLesen( _
    ByVal Felder As Object, _
    ByVal Where As String) As Object Implements ILeistungserbringer105.RecordSetLesen
    Static sParameter As String() = {"Felder", "Where"}
    Try
      Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParameter, Felder, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Integer position in both directions. No range check happens here, so negative or too-large
  ''' values are forwarded as given.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements ILeistungserbringer105.AbsolutePosition
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Integer)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Each read is a separate remote call, so the value is never stale but costs a round trip.
  ''' </summary>
  Public ReadOnly Property BOF() As Boolean Implements ILeistungserbringer105.BOF
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Count and RowCount come from different operations, get_Count and get_RowCount, and are fetched
  ''' independently.
  ''' </summary>
  Public ReadOnly Property Count() As Integer Implements ILeistungserbringer105.Count
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnl_(CheckRef(), "get_Count", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Each read of EOF is its own remote round trip, so a loop that tests it after every MoveNext
  ''' makes two calls per row.
  ''' </summary>
  Public ReadOnly Property EOF() As Boolean Implements ILeistungserbringer105.EOF
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only Boolean forwarded from get_LockEdits.
  ''' </summary>
  Public ReadOnly Property LockEdits() As Boolean Implements ILeistungserbringer105.LockEdits
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only String, fetched anew on each access.
  ''' </summary>
  Public ReadOnly Property NameEnvironment() As String Implements ILeistungserbringer105.NameEnvironment
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only String from get_NameConnection.
  ''' </summary>
  Public ReadOnly Property NameConnection() As String Implements ILeistungserbringer105.NameConnection
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Read-only String from get_NameRecordSet.
  ''' </summary>
  Public ReadOnly Property NameRecordSet() As String Implements ILeistungserbringer105.NameRecordSet
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Single in both directions, using the Single variants of the helper. There is no range check
  ''' here, so any value, including one outside 0 to 100, is forwarded.
  ''' </summary>
  Public Property PercentPosition() As Single Implements ILeistungserbringer105.PercentPosition
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(ByVal value As Single)
      Static sParameter As String() = {"value"}
      Try
        ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sParameter, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Read-only Boolean from get_Restartable.
  ''' </summary>
  Public ReadOnly Property Restartable() As Boolean Implements ILeistungserbringer105.Restartable
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Fetched separately from Count, as noted there.
  ''' </summary>
  Public ReadOnly Property RowCount() As Integer Implements ILeistungserbringer105.RowCount
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Typed Integer rather than Boolean, unlike LockEdits, and returned exactly as the helper gives
  ''' it.
  ''' </summary>
  Public ReadOnly Property Updatable() As Integer Implements ILeistungserbringer105.Updatable
    Get
      Static sParameter As String() = {}
      Try
        Return ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sParameter)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Each call is a fresh remote call returning an Integer, and nothing is cached here.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements ILeistungserbringer105.NummerZiehen
    Static sParameter As String() = {}
    Try
      Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function

  ''' <summary>
  ''' Edit, AddNew, Update and Delete check no order on this side. The property setters forward
  ''' their values immediately, whether or not Edit or AddNew was called first.
  ''' </summary>
  Public Sub Edit() Implements ILeistungserbringer105.Edit
    Static sParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "Edit", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' nNummer is optional and sent as Nothing when omitted. This is the only member shown that
  ''' passes a number to the remote side.
  ''' </summary>
  Public Sub AddNew( _
    Optional ByVal nNummer As Object = Nothing) Implements ILeistungserbringer105.AddNew
    Static sParameter As String() = {"nNummer"}
    Try
      ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParameter, nNummer)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Forwarded with no arguments; no pending values are held here to send with it.
  ''' </summary>
  Public Sub Update() Implements ILeistungserbringer105.Update
    Static sParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "Update", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Forwarded with no arguments, and no confirmation is asked here.
  ''' </summary>
  Public Sub Delete() Implements ILeistungserbringer105.Delete
    Static sParameter As String() = {}
    Try
      ClntOrbHelper.prc_(CheckRef(), "Delete", sParameter)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen is a typed Integer, while KennungLesen is an optional Object that is sent as Nothing
  ''' when omitted.
  ''' </summary>
  Public Sub Move( _
    ByVal nZeilen As Integer, _
    Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer105.Move
    Static sParameter As String() = {"nZeilen", "KennungLesen"}
    Try
      ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParameter, nZeilen, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Like the other Move members, it takes only the optional KennungLesen and forwards it as given.
  ''' </summary>
  Public Sub MoveFirst( _
    Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer105.MoveFirst
    Static sParameter As String() = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParameter, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Same shape as MoveFirst, forwarded to MoveLast.
  ''' </summary>
  Public Sub MoveLast( _
    Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer105.MoveLast
    Static sParameter As String() = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParameter, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Same shape as MoveFirst; it does not check EOF before moving.
  ''' </summary>
  Public Sub MoveNext( _
    Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer105.MoveNext
    Static sParameter As String() = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParameter, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Same shape as MoveFirst; it does not check BOF before moving.
  ''' </summary>
  Public Sub MovePrevious( _
    Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer105.MovePrevious
    Static sParameter As String() = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParameter, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen is required here and sent as an Integer.
  ''' </summary>
  Public Sub Requery( _
    ByVal nZeilen As Integer) Implements ILeistungserbringer105.Requery
    Static sParameter As String() = {"nZeilen"}
    Try
      ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParameter, nZeilen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub

  ''' <summary>
  ''' Overridden only to delegate to IXRORIOObject. The base behaviour is kept, while the Implements
  ''' clause exposes the property through ILeistungserbringer105 to COM clients.
  ''' </summary>
  Public Overrides Property StringRef() As String Implements ILeistungserbringer105.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(ByVal value As String)
      MyBase.StringRef = value
    End Set
  End Property

  ''' <summary>
  ''' Delegates to the base class in the same way as StringRef, so that the flag is reachable
  ''' through the COM interface.
  ''' </summary>
  Public Overrides Property NoDestroy() As Boolean Implements ILeistungserbringer105.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(ByVal value As Boolean)
      MyBase.NoDestroy = value
    End Set
  End Property

End Class 'Leistungserbringer105
