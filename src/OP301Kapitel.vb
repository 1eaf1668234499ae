' Exposes a COM-visible object whose members, apart from StringRef and NoDestroy, pass each call
' on through ClntOrbHelper. Each call hands the helper the result of CheckRef(), an operation
' name, an array of parameter names and the matching values. The class keeps no data of its own
' beyond constants and the per-method name arrays, so every property read is a fresh call and
' nothing is cached between calls. Each forwarding member catches PCSVBException and rethrows it
' as a COMException carrying an HRESULT, so COM clients see a normal error. The Record helpers are
' hidden from COM and bundle the values that OP301_KapitelLesen fills and OP301_KapitelSchreiben
' takes. The record-set members (OpenRecordSet, Move*, BOF/EOF, Edit/AddNew/Update/Delete) also
' only forward, so any call order they need is enforced only by the object the calls reach.
Imports System.Runtime.InteropServices

<ComVisible(True),
Guid("C7D0065D-E766-5DD9-9730-503CCF11DB4D"),
ProgId("PriteRia.OP301Kapitel"),
ClassInterface(ClassInterfaceType.None),
ComDefaultInterface(GetType(IOP301Kapitel))>
Public NotInheritable Class OP301Kapitel
Inherits PCSObject
Implements IOP301Kapitel

  ''' <summary>
  ''' The type identifier that getId returns. It is kept apart from _sClassName, which only feeds
  ''' the ClassName override.
  ''' </summary>
  Private Const sTypeId = "IDL:PCS/OP301Kapitel:1.0"
  Private Const _sClassName As String = "OP301Kapitel"

  ''' <summary>
  ''' Overrides the PCSObject member and returns the constant unchanged, with no remote call.
  ''' </summary>
  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  Protected Overrides ReadOnly Property ClassName As String
    Get
      Return _sClassName
    End Get
  End Property

#Region "Hilfsdeklarationen"
  ''' <summary>
  ''' Holds one set of OP301_KapitelLesen results as untyped Objects, so values pass through exactly
  ''' as the helper returned them. ComVisible(False) keeps it off the COM surface, so only .NET
  ''' callers use it.
  ''' </summary>
  <ComVisible(False)>
  <Serializable()>
  Public Structure Record
    Public nNummer As Object
    Public sKennung As Object
    Public sBezeichnung As Object
  End Structure

  ''' <summary>
  ''' Reads the three values in one remote call and packs them into a Record, instead of making
  ''' three separate property reads.
  ''' </summary>
  <ComVisible(False)>
  Public Function RecordLesen() As Record
    ' o(2) declares indices 0 through 2, which gives three slots, one for each ByRef parameter of
    ' OP301_KapitelLesen.
    Dim o(2) As Object
    ' Array elements passed ByRef are written in place, so after the call o holds whatever the
    ' helper wrote back for nNummer, sKennung and sBezeichnung in that order.
    OP301_KapitelLesen(o(0), o(1), o(2))
    Return New Record With {.nNummer = o(0), .sKennung = o(1), .sBezeichnung = o(2)}
  End Function

  <ComVisible(False)>
  Public Sub RecordSchreiben(ByVal r As Record)
    ' r.nNummer is not passed on, because the write call takes only the two text values and Nummer
    ' has no setter in this class. Changing nNummer in a Record therefore has no effect here.
    OP301_KapitelSchreiben(r.sKennung, r.sBezeichnung)
  End Sub

#End Region

#Region "Membervariablen"

#End Region

#Region "Methoden"
  ''' <summary>
  ''' Forwards isStruktur as an Object. When the caller omits it, Nothing is sent, and the returned
  ''' Object is handed back unchanged.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IOP301Kapitel.Export
    ' Static means the name array is built once per instance and reused on every call. Its entries
    ' line up position by position with the values passed after it, so keep both in step when
    ' adding a parameter.
    Static s_as() As String = {"isStruktur"}
    Try
      ' Assigning to the function name sets the return value. If the helper throws, the Catch
      ' below runs and nothing is returned.
      Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", s_as, isStruktur)
    Catch erpc As PCSVBException
      ' Only PCSVBException is translated, and other exceptions propagate unchanged. The HRESULT
      ' is a fixed base plus the error number: for number 13 it is -2146828288 + 13 = -2146828275,
      ' and number 0 yields the base itself. Only the description and number are carried over.
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' Sends both arguments even when vDummy is omitted, in which case Nothing goes out for it.
  ''' </summary>
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IOP301Kapitel.Import
    Static s_as() As String = {"vVorgabe", "vDummy"}
    Try

      ' The operation name sent is "_Import" with a leading underscore, unlike the member name.
      ' Keep that spelling when editing, since it is what reaches the other side.
      ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", s_as, vVorgabe, vDummy)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Returns whatever Object the helper produces, with no arguments. Its counterparts
  ''' ObjektSchreibFelder and ObjektIdentifikationsFelder follow the same shape.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements IOP301Kapitel.ObjektLeseFelder
    Static s_as() As String = {}

    Try
      ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  Public Function ObjektSchreibFelder() As Object Implements IOP301Kapitel.ObjektSchreibFelder
    Static s_as() As String = {}

    Try
      ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' Same pattern as the two Felder functions above, with its own operation name.
  ''' </summary>
  Public Function ObjektIdentifikationsFelder() As Object Implements IOP301Kapitel.ObjektIdentifikationsFelder
    Static s_as() As String = {}

    Try
      ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' All three parameters are Optional ByRef. A caller can omit any of them, in which case the
  ''' value written back for that slot is simply dropped. RecordLesen relies on this method filling
  ''' all three.
  ''' </summary>
  Public Sub OP301_KapitelLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing) Implements IOP301Kapitel.OP301_KapitelLesen
    Static s_as() As String = {"nNummer", "sKennung", "sBezeichnung"}

    Try
      ' The helper is given the variables by reference, so results reach the caller only through
      ' these parameters and not as a return value.
      Call ClntOrbHelper.prc_rvrvrv(CheckRef(), "OP301_KapitelLesen", s_as, nNummer, sKennung, sBezeichnung)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Has no Implements clause. With ClassInterfaceType.None, COM clients reaching the object
  ''' through IOP301Kapitel do not see it, although the four single-value properties below are
  ''' exposed individually.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ' The parameter names keep the umlaut here, while the matching property getters send operation
    ' names spelled with "ue".
    Static s_as() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

    Try
      Call ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", s_as, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Both values are optional and sent as Nothing when omitted. No number is written, which matches
  ''' the read-only Nummer property.
  ''' </summary>
  Public Sub OP301_KapitelSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing) Implements IOP301Kapitel.OP301_KapitelSchreiben
    Static s_as() As String = {"sKennung", "sBezeichnung"}

    Try
      Call ClntOrbHelper.prc_vvvv(CheckRef(), "OP301_KapitelSchreiben", s_as, sKennung, sBezeichnung)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

#End Region

#Region "Properties"
  ''' <summary>
  ''' Read-only, and read through fnl_, the helper variant this class uses for all of its Integer
  ''' results.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements IOP301Kapitel.Nummer
    Get
      Static s_as() As String = {}

      Try
        Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ZeitHinzugefügt() As String Implements IOP301Kapitel.ZeitHinzugefügt
    Get
      Static s_as() As String = {}

      Try
        ' The operation name is spelled "Hinzugefuegt" with "ue", not the umlaut of the property
        ' name. A rename must keep the string as it is.
        ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property BenutzerHinzugefügt() As String Implements IOP301Kapitel.BenutzerHinzugefügt
    Get
      Static s_as() As String = {}

      Try
        ' Same "ue" spelling in the operation name as ZeitHinzugefügt.
        BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ZeitModifiziert() As String Implements IOP301Kapitel.ZeitModifiziert
    Get
      Static s_as() As String = {}

      Try
        ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property BenutzerModifiziert() As String Implements IOP301Kapitel.BenutzerModifiziert
    Get
      Static s_as() As String = {}

      Try
        BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' The getter and setter map to separate get_/put_ operations. Reading right after writing makes
  ''' a second remote call and returns whatever the other side now reports.
  ''' </summary>
  Public Property Kennung() As String Implements IOP301Kapitel.Kennung
    Get
      Static s_as() As String = {}

      Try
        Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(ByVal Value As String)
      ' Setters label their argument "value" in lowercase, and prc_vs is the variant used here for
      ' a String argument.
      Static s_as() As String = {"value"}

      Try

        ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", s_as, Value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  Public Property Bezeichnung() As String Implements IOP301Kapitel.Bezeichnung
    Get
      Static s_as() As String = {}

      Try
        Bezeichnung = ClntOrbHelper.fns_(CheckRef(), "get_Bezeichnung", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(ByVal Value As String)
      Static s_as() As String = {"value"}

      Try

        ClntOrbHelper.prc_vs(CheckRef(), "put_Bezeichnung", s_as, Value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Marked Default, so obj("Name") reads or writes a field by name. The name is forwarded as
  ''' given, with no local check.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IOP301Kapitel.Feld
    Get
      Static s_as() As String = {"sFeldName"}

      Try
        Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", s_as, sFeldName)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(ByVal Value As Object)
      Static s_as() As String = {"sFeldName", "value"}

      Try

        ' The field name goes first and the value second, in the same order as the s_as entries.
        ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", s_as, sFeldName, Value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Returned as Object rather than String, so the type of the identifier is decided by the
  ''' helper's result.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements IOP301Kapitel.ObjektKennung
    Get
      Static s_as() As String = {}

      Try
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektEintrag() As String Implements IOP301Kapitel.ObjektEintrag
    Get
      Static s_as() As String = {}

      Try
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien() As Object Implements IOP301Kapitel.ObjektKriterien
    Get
      Static s_as() As String = {}

      Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' When sFelder is omitted, Nothing is forwarded, and how that is treated is left to the
  ''' receiving side.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IOP301Kapitel.RecordSetAusgabe
    Static s_as() As String = {"sFelder"}
    Try
      RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", s_as, sFelder)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' Passes the session id as a String. This class does not record that an object is open, so it
  ''' does not stop other calls being made before OpenObject.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IOP301Kapitel.OpenObject
    Static s_as() As String = {"sSessionId"}
    Try
      Call ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", s_as, sSessionId)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Takes no arguments and keeps no local state to reset. It only forwards the call.
  ''' </summary>
  Public Sub CloseObject() Implements IOP301Kapitel.CloseObject
    Static s_as() As String = {}

    Try
      Call ClntOrbHelper.prc_(CheckRef(), "CloseObject", s_as)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' All three arguments are Object and optional, so an omitted filter, sort or flag goes out as
  ''' Nothing.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IOP301Kapitel.OpenRecordSet
    Static s_as() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

    Try
      ' Three parameters produce six type letters in the helper name, in the same order as s_as.
      Call ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", s_as, sWhere, sSortedBy, bNoReadFirst)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Forwarded with no arguments, as CloseObject is.
  ''' </summary>
  Public Sub CloseRecordSet() Implements IOP301Kapitel.CloseRecordSet
    Static s_as() As String = {}

    Try
      Call ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Returns an Integer through fnl_. ObjektSchreibFelderAnzahl below has the same shape.
  ''' </summary>
  Public Function ObjektLeseFelderAnzahl() As Integer Implements IOP301Kapitel.ObjektLeseFelderAnzahl
    Static s_as() As String = {}

    Try
      ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  Public Function ObjektSchreibFelderAnzahl() As Integer Implements IOP301Kapitel.ObjektSchreibFelderAnzahl
    Static s_as() As String = {}

    Try
      ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' A parameterized property: sFelder is sent with both get_RecordSet and put_RecordSet. In the
  ''' setter, the s_as order is the field list first, then the value.
  ''' </summary>
  Public Property RecordSet(sFelder As Object) As Object Implements IOP301Kapitel.RecordSet
    Get
      Static s_as() As String = {"sFelder"}

      Try
        RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", s_as, sFelder)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(value As Object)
      Static s_as() As String = {"sFelder", "value"}

      Try

        ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", s_as, sFelder, value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' Has the same shape as RecordSetAusgabe, one optional Object argument and an Object result,
  ''' with its own operation name.
  ''' </summary>
  Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IOP301Kapitel.Objekt
    Static s_as() As String = {"sFelder"}

    Try
      Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", s_as, sFelder)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' A plain getter with no argument, returning an Object.
  ''' </summary>
  Public ReadOnly Property Liste() As Object Implements IOP301Kapitel.Liste
    Get
      Static s_as() As String = {}

      Try
        Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is ByRef and handed on by reference, so a value the helper writes back replaces the
  ''' caller's variable. Where is passed by value.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IOP301Kapitel.FeldLesen
    Static s_as() As String = {"Feld", "Where"}
    Try
      FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", s_as, Feld, Where)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' FelderLesen and RecordSetLesen use the same helper variant and argument order (an Object list,
  ''' then a String filter), and differ only in the operation name.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IOP301Kapitel.FelderLesen
    Static s_as() As String = {"Felder", "Where"}
    Try
      FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", s_as, Felder, Where)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IOP301Kapitel.RecordSetLesen
    Static s_as() As String = {"Felder", "Where"}
    Try
      RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", s_as, Felder, Where)
    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' The setter sends the Integer through prc_vl and does no range check here, so out-of-range
  ''' positions are handled only by the receiving side.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements IOP301Kapitel.AbsolutePosition
    Get
      Static s_as() As String = {}

      Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(ByVal Value As Integer)
      Static s_as() As String = {"value"}

      Try

        ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", s_as, Value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  ''' <summary>
  ''' BOF, EOF, LockEdits and Restartable all read Booleans through fnb_.
  ''' </summary>
  Public ReadOnly Property BOF() As Boolean Implements IOP301Kapitel.BOF
    Get
      Static s_as() As String = {}

      Try
        BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property Count() As Integer Implements IOP301Kapitel.Count
    Get
      Static s_as() As String = {}

      Try
        Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' The brackets escape the identifier EOF, and callers still use it as EOF.
  ''' </summary>
  Public ReadOnly Property [EOF]() As Boolean Implements IOP301Kapitel.EOF
    Get
      Static s_as() As String = {}

      Try
        [EOF] = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property LockEdits() As Boolean Implements IOP301Kapitel.LockEdits
    Get
      Static s_as() As String = {}

      Try
        LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' NameEnvironment, NameConnection and NameRecordSet are String getters with the same shape.
  ''' </summary>
  Public ReadOnly Property NameEnvironment() As String Implements IOP301Kapitel.NameEnvironment
    Get
      Static s_as() As String = {}

      Try
        NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameConnection() As String Implements IOP301Kapitel.NameConnection
    Get
      Static s_as() As String = {}

      Try
        NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property NameRecordSet() As String Implements IOP301Kapitel.NameRecordSet
    Get
      Static s_as() As String = {}

      Try
        NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' A Single is read through fnf_ and written through prc_vf, the only members here that move a
  ''' floating-point value.
  ''' </summary>
  Public Property PercentPosition() As Single Implements IOP301Kapitel.PercentPosition
    Get
      Static s_as() As String = {}

      Try
        PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
    Set(ByVal Value As Single)
      Static s_as() As String = {"value"}

      Try

        ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", s_as, Value)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Set
  End Property

  Public ReadOnly Property Restartable() As Boolean Implements IOP301Kapitel.Restartable
    Get
      Static s_as() As String = {}

      Try
        Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' An Integer read through fnl_, like Count, with a separate operation name.
  ''' </summary>
  Public ReadOnly Property RowCount() As Integer Implements IOP301Kapitel.RowCount
    Get
      Static s_as() As String = {}

      Try
        RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Declared as Integer and read through fnl_, unlike the Boolean flags above, so callers get a
  ''' number rather than True or False.
  ''' </summary>
  Public ReadOnly Property Updatable() As Integer Implements IOP301Kapitel.Updatable
    Get
      Static s_as() As String = {}

      Try
        Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", s_as)

      Catch erpc As PCSVBException
        Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Takes no arguments and returns the Integer the helper produces.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements IOP301Kapitel.NummerZiehen
    Static s_as() As String = {}

    Try
      NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Function

  ''' <summary>
  ''' Edit, AddNew, Update and Delete keep no local state between calls, so any required order, such
  ''' as starting an edit before Update, is enforced only by the object the calls reach.
  ''' </summary>
  Public Sub Edit() Implements IOP301Kapitel.Edit
    Static s_as() As String = {}

    Try

      Call ClntOrbHelper.prc_(CheckRef(), "Edit", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' nNummer is optional, and Nothing is sent when it is omitted.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IOP301Kapitel.AddNew
    Static s_as() As String = {"nNummer"}

    Try

      Call ClntOrbHelper.prc_vv(CheckRef(), "AddNew", s_as, nNummer)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  Public Sub Update() Implements IOP301Kapitel.Update
    Static s_as() As String = {}

    Try

      Call ClntOrbHelper.prc_(CheckRef(), "Update", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  Public Sub Delete() Implements IOP301Kapitel.Delete
    Static s_as() As String = {}

    Try

      Call ClntOrbHelper.prc_(CheckRef(), "Delete", s_as)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' nZeilen is an Integer sent through the "vl" variant, and KennungLesen is an optional Object.
  ''' Sign and range are not checked here.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IOP301Kapitel.Move
    Static s_as() As String = {"nZeilen", "KennungLesen"}

    Try

      Call ClntOrbHelper.prc_vlvv(CheckRef(), "Move", s_as, nZeilen, KennungLesen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' MoveFirst, MoveLast, MoveNext and MovePrevious all forward one optional KennungLesen value
  ''' through prc_vv, differing only in the operation name.
  ''' </summary>
  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IOP301Kapitel.MoveFirst
    Static s_as() As String = {"KennungLesen"}

    Try

      Call ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", s_as, KennungLesen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IOP301Kapitel.MoveLast
    Static s_as() As String = {"KennungLesen"}

    Try

      Call ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", s_as, KennungLesen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IOP301Kapitel.MoveNext
    Static s_as() As String = {"KennungLesen"}

    Try

      Call ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", s_as, KennungLesen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IOP301Kapitel.MovePrevious
    Static s_as() As String = {"KennungLesen"}

    Try

      Call ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", s_as, KennungLesen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' Forwards an Integer row count with no local validation.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer) Implements IOP301Kapitel.Requery
    Static s_as() As String = {"nZeilen"}

    Try

      Call ClntOrbHelper.prc_vl(CheckRef(), "Requery", s_as, nZeilen)

    Catch erpc As PCSVBException
      Throw New System.Runtime.InteropServices.COMException(erpc.p_description, -2146828288 + erpc.number)
    End Try
  End Sub

  ''' <summary>
  ''' The override exists to carry the Implements clause. Both accessors defer to PCSObject without
  ''' a remote call.
  ''' </summary>
  Public Overrides Property StringRef As String Implements IOP301Kapitel.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(value As String)
      MyBase.StringRef = value
    End Set
  End Property

#End Region
  ''' <summary>
  ''' Like StringRef, it only maps the interface member onto the PCSObject property.
  ''' </summary>
  Public Overrides Property NoDestroy As Boolean Implements IOP301Kapitel.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(value As Boolean)
      MyBase.NoDestroy = value
    End Set
  End Property
End Class
