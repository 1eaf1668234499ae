' Client-side proxy for one remote object: each member forwards its call by operation name through
' ClntOrbHelper, passing CheckRef, a parameter-name array and the arguments. Any PCSVBException
' from that call is rethrown as a COMException, so COM and .NET callers see one error type. The
' class is registered for COM with IObjektGruppe as its default interface. RecordLesen and
' RecordSchreiben give .NET callers a typed Record view over ObjektTypLesen and
' ObjektTypSchreiben. Apart from what the base class keeps, the only per-instance state here is
' the static parameter-name arrays.
Option Strict Off
Option Explicit On

Imports vborb

''' <summary>
''' The fixed Guid and ProgId are how COM clients find this class, so changing either breaks
''' existing registrations. ClassInterfaceType.None means no class interface is generated: COM sees
''' only IObjektGruppe, and public members without an Implements clause stay reachable only from
''' .NET.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("3E78B207-33E8-5519-8B7A-4DDC0D55E315")> _
<System.Runtime.InteropServices.ProgId("PriteRia.ObjektGruppe")> _
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IObjektGruppe))> _
Public NotInheritable Class ObjektGruppe
  Inherits IXRORIOObject
  Implements IObjektGruppe

  ''' <summary>
  ''' Has the form of a CORBA repository ID ("IDL:module/interface:version") and is handed out by
  ''' getId, so it must match the type the remote side expects.
  ''' </summary>
  Private Const sTypeId As String = "IDL:IXRORIO/ObjektGruppe:1.0"
  Private Const _sClassName As String = "ObjektGruppe"

  ''' <summary>
  ''' Overrides the base class so it reports this proxy's interface type ID rather than a generic
  ''' one.
  ''' </summary>
  Public Overrides Function getId() As String
    getId = sTypeId
  End Function

  ''' <summary>
  ''' Overrides the base class's name hook with the fixed class name.
  ''' </summary>
  Protected Overrides ReadOnly Property ClassName() As String
    Get
      ClassName = _sClassName
    End Get
  End Property

  ''' <summary>
  ''' Returns whatever the remote "Export" operation yields; an omitted isStruktur is sent as
  ''' Nothing rather than left out.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IObjektGruppe.Export
    ' A Static local is created once per instance on the first call and then reused; its names
    ' must stay in the same order as the arguments passed to the helper.
    Static s_sParameter() As String = {"isStruktur"}
    Try
      ' The helper's suffix follows the shape of the call: one value-in argument returning a
      ' value. The same pattern repeats in every member below, so changing an argument list means
      ' choosing the matching ClntOrbHelper overload.
      Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", s_sParameter, isStruktur)
    Catch ovb_Exp As PCSVBException
      ' Maps the helper's error number into a COM HRESULT by subtracting 2146828288, so error 5
      ' becomes 5 − 2146828288 = −2146828283. Each distinct error number maps to a distinct
      ' HRESULT, and the description is kept unchanged. Every catch block below uses the same
      ' mapping.
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' The optional vDummy is still sent as a second argument, so the remote operation always
  ''' receives two values.
  ''' </summary>
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IObjektGruppe.Import
    Static s_sParameter() As String = {"vVorgabe", "vDummy"}
    Try
      ' The remote operation is named "_Import", not "Import", so the string must be kept as is if
      ' the method is renamed.
      ClntOrbHelper.prc_vvvv(CheckRef, "_Import", s_sParameter, vVorgabe, vDummy)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' The three field-list functions below differ only in the remote operation they call; each takes
  ''' no arguments and returns the remote result untyped.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements IObjektGruppe.ObjektLeseFelder
    Static s_sParameter() As String = {}
    Try
      ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public Function ObjektSchreibFelder() As Object Implements IObjektGruppe.ObjektSchreibFelder
    Static s_sParameter() As String = {}
    Try
      ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public Function ObjektIdentifikationsFelder() As Object Implements IObjektGruppe.ObjektIdentifikationsFelder
    Static s_sParameter() As String = {}
    Try
      ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' All five arguments are ByRef so that the helper can fill them from the remote call;
  ''' RecordLesen relies on this. This method has no Implements clause, so it is not part of
  ''' IObjektGruppe.
  ''' </summary>
  Public Sub ObjektTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef ObjektTyp As Object = Nothing, Optional ByRef ObjektNr As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Elemente As Object = Nothing)
    Static s_sParameter() As String = {"Nummer", "ObjektTyp", "ObjektNr", "Kennung", "Elemente"}
    Try
      ' The "rv" pattern repeated five times matches five by-reference arguments, in the order of
      ' s_sParameter.
      ClntOrbHelper.prc_rvrvrvrvrv(CheckRef, "ObjektTypLesen", s_sParameter, Nummer, ObjektTyp, ObjektNr, Kennung, Elemente)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' Reads four modification-history values back through ByRef arguments, in the same way as
  ''' ObjektTypLesen; this method is also not part of IObjektGruppe.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    Static s_sParameter() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", s_sParameter, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' Only Nummer is ByRef, so it is the one value that can come back from the remote call;
  ''' RecordSchreiben reads it after the call as its result.
  ''' </summary>
  Public Sub ObjektTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal ObjektTyp As Object = Nothing, Optional ByVal ObjektNr As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Elemente As Object = Nothing)
    Static s_sParameter() As String = {"Nummer", "ObjektTyp", "ObjektNr", "Kennung", "Elemente"}
    Try
      ' The helper overload takes one by-reference argument followed by value arguments, matching
      ' Nummer being ByRef and the rest ByVal.
      ClntOrbHelper.prc_rvvvvvvvvv(CheckRef, "ObjektTypSchreiben", s_sParameter, Nummer, ObjektTyp, ObjektNr, Kennung, Elemente)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' Hidden from COM because Record is a .NET structure that COM clients cannot use; it exists for
  ''' typed access from .NET.
  ''' </summary>
  <System.Runtime.InteropServices.ComVisible(False)> _
  Public Function RecordLesen() As Record
    ' Dim v(4) gives five slots, indices 0 to 4, one per ObjektTypLesen parameter in order.
    Dim v(4) As Object
    ' Passing the array elements ByRef lets ObjektTypLesen write the remote values straight into
    ' v.
    Me.ObjektTypLesen(v(0), v(1), v(2), v(3), v(4))
    With RecordLesen
      ' Convert.ToInt32 turns Nothing into 0 and parses numeric strings, so "12" gives 12. A
      ' Double is rounded to even, so 2.5 gives 2 and 3.5 gives 4. Non-numeric text throws a
      ' FormatException that is not turned into a COMException.
      .Nummer = Convert.ToInt32(v(0))
      .ObjektTyp = Convert.ToInt32(v(1))
      .ObjektNr = Convert.ToInt32(v(2))
      ' Kennung is converted to a String, so a value of any type becomes text.
      .Kennung = Convert.ToString(v(3))
      ' Elemente is kept as the raw Object, so its shape is whatever the remote side sent.
      .Elemente = v(4)
    End With
  End Function
  ''' <summary>
  ''' Writes a Record through ObjektTypSchreiben and returns the Nummer value as it stands after the
  ''' call.
  ''' </summary>
  <System.Runtime.InteropServices.ComVisible(False)> _
  Public Function RecordSchreiben(ByVal r As Record) As Integer
    Dim v(4) As Object
    ' The fields are copied into an Object array so that v(0) can serve as the ByRef Nummer
    ' argument and receive the remote result.
    v(0) = r.Nummer
    v(1) = r.ObjektTyp
    v(2) = r.ObjektNr
    v(3) = r.Kennung
    v(4) = r.Elemente
    ' Only v(0) can change here; v(1) to v(4) go in by value.
    Me.ObjektTypSchreiben(v(0), v(1), v(2), v(3), v(4))
    ' If the remote side leaves Nummer unchanged, the input r.Nummer is returned, because v(0)
    ' still holds it.
    RecordSchreiben = Convert.ToInt32(v(0))
  End Function
  ''' <summary>
  ''' Read-only; the remote "get_Nummer" result is assigned to Integer, relying on Option Strict Off
  ''' for any implicit conversion.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements IObjektGruppe.Nummer
    Get
      Static s_sParameter() As String = {}
      Try
        Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' As the Default property, it lets callers write obj("Name") for both reading and writing a
  ''' single field by name.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IObjektGruppe.Feld
    Get
      Static s_sParameter() As String = {"sFeldName"}
      Try
        ' The field name travels as a string argument to "get_Feld"; the result comes back
        ' untyped.
        Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", s_sParameter, sFeldName)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
    Set(ByVal Value As Object)
      ' The setter's name list puts "sFeldName" before "value", matching the argument order in the
      ' call below.
      Static s_sParameter() As String = {"sFeldName", "value"}
      Try
        ' Sends both the field name and the new value to "put_Feld" in one call; nothing is cached
        ' locally, so every read goes back to the remote side.
        ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", s_sParameter, sFeldName, Value)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The three read-only properties below each map to a remote "get_" operation with no arguments;
  ''' only ObjektEintrag is typed as String.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements IObjektGruppe.ObjektKennung
    Get
      Static s_sParameter() As String = {}
      Try
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektEintrag() As String Implements IObjektGruppe.ObjektEintrag
    Get
      Static s_sParameter() As String = {}
      Try
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien() As Object Implements IObjektGruppe.ObjektKriterien
    Get
      Static s_sParameter() As String = {}
      Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Forwards the optional field selection sFelder unchanged; when it is omitted, Nothing is sent.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IObjektGruppe.RecordSetAusgabe
    Static s_sParameter() As String = {"sFelder"}
    Try
      RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", s_sParameter, sFelder)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' Passes the session ID as a string to the remote "OpenObject"; CloseObject is its counterpart
  ''' and sends no arguments.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IObjektGruppe.OpenObject
    Static s_sParameter() As String = {"sSessionId"}
    Try
      ClntOrbHelper.prc_vs(CheckRef, "OpenObject", s_sParameter, sSessionId)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub CloseObject() Implements IObjektGruppe.CloseObject
    Static s_sParameter() As String = {}
    Try
      ClntOrbHelper.prc_(CheckRef, "CloseObject", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' All three arguments are optional Objects, so omitted ones reach the remote side as Nothing
  ''' instead of being left out of the call.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IObjektGruppe.OpenRecordSet
    Static s_sParameter() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      ' Three value arguments match the helper's three "vv" pairs, in the order of s_sParameter.
      ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", s_sParameter, sWhere, sSortedBy, bNoReadFirst)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub CloseRecordSet() Implements IObjektGruppe.CloseRecordSet
    Static s_sParameter() As String = {}
    Try
      ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Function ObjektLeseFelderAnzahl() As Integer Implements IObjektGruppe.ObjektLeseFelderAnzahl
    Static s_sParameter() As String = {}
    Try
      ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public Function ObjektSchreibFelderAnzahl() As Integer Implements IObjektGruppe.ObjektSchreibFelderAnzahl
    Static s_sParameter() As String = {}
    Try
      ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' A parameterised property: both the getter and the setter send sFelder, so the remote side
  ''' receives the field selection along with the value.
  ''' </summary>
  Public Property RecordSet(ByVal sFelder As Object) As Object Implements IObjektGruppe.RecordSet
    Get
      Static s_sParameter() As String = {"sFelder"}
      Try
        RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", s_sParameter, sFelder)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
    Set(ByVal Value As Object)
      Static s_sParameter() As String = {"sFelder", "value"}
      Try
        ' The setter reuses the two-argument helper with sFelder first and Value second, matching
        ' the name array above.
        ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", s_sParameter, sFelder, Value)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Set
  End Property

  Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IObjektGruppe.Objekt
    Static s_sParameter() As String = {"sFelder"}
    Try
      Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", s_sParameter, sFelder)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public ReadOnly Property Liste() As Object Implements IObjektGruppe.Liste
    Get
      Static s_sParameter() As String = {}
      Try
        Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is ByRef and is passed by reference to the helper, so the remote call can change the
  ''' caller's variable; Where is passed by value.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IObjektGruppe.FeldLesen
    Static s_sParameter() As String = {"Feld", "Where"}
    Try
      ' The helper overload takes a by-reference string followed by a value string, matching Feld
      ' and Where.
      FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", s_sParameter, Feld, Where)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' FelderLesen and RecordSetLesen share one signature and helper overload; they differ only in
  ''' the remote operation name.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IObjektGruppe.FelderLesen
    Static s_sParameter() As String = {"Felder", "Where"}
    Try
      FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", s_sParameter, Felder, Where)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IObjektGruppe.RecordSetLesen
    Static s_sParameter() As String = {"Felder", "Where"}
    Try
      RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", s_sParameter, Felder, Where)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  ''' <summary>
  ''' Reads and writes the remote cursor position as an Integer; the setter sends the new value as
  ''' its only argument.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements IObjektGruppe.AbsolutePosition
    Get
      Static s_sParameter() As String = {}
      Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
    Set(ByVal Value As Integer)
      Static s_sParameter() As String = {"value"}
      Try
        ' The overload for an Integer value argument is used, so changing the property's type
        ' means switching the helper call as well.
        ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", s_sParameter, Value)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' The cursor-state properties below, BOF, Count, EOF and the others, are read live from the
  ''' remote side on every access, with no local caching.
  ''' </summary>
  Public ReadOnly Property BOF() As Boolean Implements IObjektGruppe.BOF
    Get
      Static s_sParameter() As String = {}
      Try
        BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property Count() As Integer Implements IObjektGruppe.Count
    Get
      Static s_sParameter() As String = {}
      Try
        Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property EOF() As Boolean Implements IObjektGruppe.EOF
    Get
      Static s_sParameter() As String = {}
      Try
        EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property LockEdits() As Boolean Implements IObjektGruppe.LockEdits
    Get
      Static s_sParameter() As String = {}
      Try
        LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameEnvironment() As String Implements IObjektGruppe.NameEnvironment
    Get
      Static s_sParameter() As String = {}
      Try
        NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameConnection() As String Implements IObjektGruppe.NameConnection
    Get
      Static s_sParameter() As String = {}
      Try
        NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameRecordSet() As String Implements IObjektGruppe.NameRecordSet
    Get
      Static s_sParameter() As String = {}
      Try
        NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Uses the Single-typed helper overloads for both get and put, unlike the Integer-typed
  ''' AbsolutePosition.
  ''' </summary>
  Public Property PercentPosition() As Single Implements IObjektGruppe.PercentPosition
    Get
      Static s_sParameter() As String = {}
      Try
        PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
    Set(ByVal Value As Single)
      Static s_sParameter() As String = {"value"}
      Try
        ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", s_sParameter, Value)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Set
  End Property

  Public ReadOnly Property Restartable() As Boolean Implements IObjektGruppe.Restartable
    Get
      Static s_sParameter() As String = {}
      Try
        Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property RowCount() As Integer Implements IObjektGruppe.RowCount
    Get
      Static s_sParameter() As String = {}
      Try
        RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  Public ReadOnly Property Updatable() As Integer Implements IObjektGruppe.Updatable
    Get
      Static s_sParameter() As String = {}
      Try
        Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", s_sParameter)
      Catch ovb_Exp As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Returns the remote "NummerZiehen" result as an Integer.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements IObjektGruppe.NummerZiehen
    Static s_sParameter() As String = {}
    Try
      NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Function

  Public Sub Edit() Implements IObjektGruppe.Edit
    Static s_sParameter() As String = {}
    Try
      ClntOrbHelper.prc_(CheckRef, "Edit", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' When nNummer is omitted, Nothing is sent rather than no argument.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IObjektGruppe.AddNew
    Static s_sParameter() As String = {"nNummer"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "AddNew", s_sParameter, nNummer)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub Update() Implements IObjektGruppe.Update
    Static s_sParameter() As String = {}
    Try
      ClntOrbHelper.prc_(CheckRef, "Update", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub Delete() Implements IObjektGruppe.Delete
    Static s_sParameter() As String = {}
    Try
      ClntOrbHelper.prc_(CheckRef, "Delete", s_sParameter)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen goes through the Integer argument overload, while KennungLesen stays an optional
  ''' Object; the four Move variants below take only KennungLesen.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IObjektGruppe.Move
    Static s_sParameter() As String = {"nZeilen", "KennungLesen"}
    Try
      ClntOrbHelper.prc_vlvv(CheckRef, "Move", s_sParameter, nZeilen, KennungLesen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektGruppe.MoveFirst
    Static s_sParameter() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", s_sParameter, KennungLesen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektGruppe.MoveLast
    Static s_sParameter() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveLast", s_sParameter, KennungLesen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektGruppe.MoveNext
    Static s_sParameter() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MoveNext", s_sParameter, KennungLesen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektGruppe.MovePrevious
    Static s_sParameter() As String = {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", s_sParameter, KennungLesen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' Requery passes only the row count, through the same Integer overload used by the
  ''' AbsolutePosition setter.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer) Implements IObjektGruppe.Requery
    Static s_sParameter() As String = {"nZeilen"}
    Try
      ClntOrbHelper.prc_vl(CheckRef, "Requery", s_sParameter, nZeilen)
    Catch ovb_Exp As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(ovb_Exp.p_description, ovb_Exp.number - 2146828288)
    End Try
  End Sub

  ''' <summary>
  ''' Only forwards to the base implementation; the override exists so that StringRef is exposed
  ''' through IObjektGruppe.
  ''' </summary>
  Public Overrides Property StringRef() As String Implements IObjektGruppe.StringRef
    Get
      StringRef = MyBase.StringRef
    End Get
    Set(ByVal Value As String)
      MyBase.StringRef = Value
    End Set
  End Property

  ''' <summary>
  ''' Like StringRef, this just forwards to MyBase so that NoDestroy becomes part of IObjektGruppe.
  ''' </summary>
  Public Overrides Property NoDestroy() As Boolean Implements IObjektGruppe.NoDestroy
    Get
      NoDestroy = MyBase.NoDestroy
    End Get
    Set(ByVal Value As Boolean)
      MyBase.NoDestroy = Value
    End Set
  End Property

  ''' <summary>
  ''' Serializable and hidden from COM; used only by RecordLesen and RecordSchreiben.
  ''' </summary>
  <System.Serializable()> _
  <System.Runtime.InteropServices.ComVisible(False)> _
  Public Structure Record
    ''' <summary>
    ''' The fields mirror the five ObjektTypLesen and ObjektTypSchreiben parameters, in the same
    ''' order as the v array slots 0 to 4.
    ''' </summary>
    Public Nummer As Integer
    Public ObjektTyp As Integer
    Public ObjektNr As Integer
    Public Kennung As String
    Public Elemente As Object
  End Structure

End Class
