' Exposes a COM-visible proxy whose members each forward one call through ClntOrbHelper, passing
' the reference from CheckRef(), an operation name, a fixed array of parameter names and the
' arguments in that same order. Results come back either as the helper's return value or through
' ByRef arguments. Any PCSVBException raised along the way is rethrown as a COMException, so COM
' callers see an HRESULT. Nothing in this class keeps row or cursor state, so any ordering among
' the cursor-style members (OpenRecordSet, Move*, Edit, AddNew, Update, Delete) is left to the
' remote side. The nested Record structure and its two helpers give .NET callers a typed view of
' the VerbindungLesen and VerbindungSchreiben argument lists.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None and IVerbindung as the default interface, COM clients bind through
''' IVerbindung. Members without an Implements clause (VerbindungLesen, ModifikationsNachweisLesen,
''' VerbindungSchreiben, RecordLesen, RecordSchreiben) are therefore not reached that way.
''' </summary>
<ComVisible(True)> _
<Guid("1FB954EC-EA1F-563C-A103-066EB06146B1")> _
<ProgId("PriteRia.Verbindung")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IVerbindung))> _
Public NotInheritable Class Verbindung
  Inherits PCSObject
  Implements IVerbindung

  ''' <summary>
  ''' Type identifier that getId returns unchanged for every instance.
  ''' </summary>
  Private Const sTypeId As String = "IDL:PCS/Verbindung:1.0"
  ''' <summary>
  ''' Name reported through the ClassName override, matching the class name.
  ''' </summary>
  Private Const _sClassName As String = "Verbindung"

  ' Override für Element ClassName
  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property

  ''' <summary>
  ''' Assigning to the function name returns the constant just as Return would; no remote call is
  ''' made here.
  ''' </summary>
  Public Overrides Function getId() As String
    getId = sTypeId
  End Function

#Region "Operations"


  ''' <summary>
  ''' When isStruktur is omitted, Nothing is forwarded under its name, so the proxy applies no
  ''' default of its own.
  ''' </summary>
  Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IVerbindung.Export
    ' A Static local is built on the first call to this member and reused afterwards. Its entries
    ' must stay in the same order as the arguments passed to the helper.
    Static saPCSVBParamNames() As String = {"isStruktur"}

    Try
      Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", saPCSVBParamNames, isStruktur)
    Catch e As PCSVBException
      ' The helper's error number is added to &H800A0000, the form Visual Basic runtime errors
      ' take as HRESULTs; for example, number 13 becomes &H800A000D. The description is carried
      ' over as the message.
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' The operation name sent is "_Import", with a leading underscore, not the member name; renaming
  ''' the member must not change this string. vDummy is forwarded as given.
  ''' </summary>
  Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IVerbindung.Import
    Static saPCSVBParamNames() As String = {"vVorgabe", "vDummy"}

    Try
      ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", saPCSVBParamNames, vVorgabe, vDummy)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Function ObjektLeseFelder() As Object Implements IVerbindung.ObjektLeseFelder
    ' An upper bound of -1 declares a zero-length array, used for operations that take no
    ' parameters.
    Static saPCSVBParamNames(-1) As String

    Try
      ' Whatever the remote call yields is returned as an untyped Object, with no conversion or
      ' checking.
      ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Function ObjektSchreibFelder() As Object Implements IVerbindung.ObjektSchreibFelder
    Static saPCSVBParamNames(-1) As String

    Try
      ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Function ObjektIdentifikationsFelder() As Object Implements IVerbindung.ObjektIdentifikationsFelder
    Static saPCSVBParamNames(-1) As String

    Try
      ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  ''' <summary>
  ''' All seven parameters are ByRef so the helper can write results back into the caller's
  ''' variables; RecordLesen relies on this.
  ''' </summary>
  Sub VerbindungLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Öffnen As Object = Nothing, Optional ByRef Prüfen As Object = Nothing, Optional ByRef Schliessen As Object = Nothing, Optional ByRef Exklusiv As Object = Nothing, Optional ByRef Parameter As Object = Nothing)
    Static saPCSVBParamNames() As String = {"Nummer", "Kennung", "Öffnen", "Prüfen", "Schliessen", "Exklusiv", "Parameter"}

    Try
      ' The argument order must match saPCSVBParamNames exactly; keep both lists in step when
      ' adding or reordering a field.
      ClntOrbHelper.prc_rvrvrvrvrvrvrv(CheckRef(), "VerbindungLesen", saPCSVBParamNames, Nummer, Kennung, Öffnen, Prüfen, Schliessen, Exklusiv, Parameter)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' All four values come back only through the ByRef arguments; the Sub itself returns nothing.
  ''' </summary>
  Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
    Static saPCSVBParamNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", saPCSVBParamNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' Only Nummer is ByRef, so it is the one value a caller can get back; the other six are sent
  ''' ByVal. RecordSchreiben depends on this asymmetry.
  ''' </summary>
  Sub VerbindungSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Öffnen As Object = Nothing, Optional ByVal Prüfen As Object = Nothing, Optional ByVal Schliessen As Object = Nothing, Optional ByVal Exklusiv As Object = Nothing, Optional ByVal Parameter As Object = Nothing)
    Static saPCSVBParamNames() As String = {"Nummer", "Kennung", "Öffnen", "Prüfen", "Schliessen", "Exklusiv", "Parameter"}

    Try
      ClntOrbHelper.prc_rvvvvvvvvvvvvv(CheckRef(), "VerbindungSchreiben", saPCSVBParamNames, Nummer, Kennung, Öffnen, Prüfen, Schliessen, Exklusiv, Parameter)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub


  Public ReadOnly Property Nummer() As Integer Implements IVerbindung.Nummer
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ' The helper used here is the one the other Integer members also use. With Option Strict
        ' Off, its result is converted implicitly to Integer on assignment.
        Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

#End Region

#Region "Properties"

  ''' <summary>
  ''' As the Default property, obj("Name") reads or writes a field. Each access is one remote round
  ''' trip, using get_Feld or put_Feld with the field name.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IVerbindung.Feld
    Get
      Static saPCSVBParamNames() As String = {"sFeldName"}

      Try
        Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", saPCSVBParamNames, sFeldName)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
    Set(ByVal value As Object)
      ' The setter sends the index name first and the new value second, matching the argument
      ' order in the call below.
      Static saPCSVBParamNames() As String = {"sFeldName", "value"}

      Try
        ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", saPCSVBParamNames, sFeldName, value)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Set
  End Property

  Public ReadOnly Property ObjektKennung() As Object Implements IVerbindung.ObjektKennung
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektEintrag() As String Implements IVerbindung.ObjektEintrag
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ' This is the only Object-less getter in the region. It goes through the String-returning
        ' helper, so the caller receives a String.
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property ObjektKriterien() As Object Implements IVerbindung.ObjektKriterien
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  ' Methoden, die zur Klasse gehören

  Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerbindung.RecordSetAusgabe
    ' sFelder is optional and typed Object, so an omitted field selection travels as Nothing.
    Static saPCSVBParamNames() As String = {"sFelder"}

    Try
      RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", saPCSVBParamNames, sFelder)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Sub OpenObject(ByVal sSessionId As String) Implements IVerbindung.OpenObject
    Static saPCSVBParamNames() As String = {"sSessionId"}

    Try
      ' Only the session id string is forwarded; CloseObject is the matching call that takes no
      ' arguments.
      ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", saPCSVBParamNames, sSessionId)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub CloseObject() Implements IVerbindung.CloseObject
    Static saPCSVBParamNames(-1) As String

    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseObject", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IVerbindung.OpenRecordSet
    Static saPCSVBParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

    Try
      ' Each of the three optional arguments is sent as Nothing when omitted. bNoReadFirst is
      ' typed Object rather than Boolean, so whatever value is passed reaches the helper
      ' unconverted.
      ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", saPCSVBParamNames, sWhere, sSortedBy, bNoReadFirst)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub CloseRecordSet() Implements IVerbindung.CloseRecordSet
    Static saPCSVBParamNames(-1) As String

    Try
      ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  ''' <summary>
  ''' The property is parameterized by sFelder. The getter sends get_RecordSet with it, and the
  ''' setter sends put_RecordSet with sFelder followed by the value.
  ''' </summary>
  Property RecordSet(ByVal sFelder As Object) As Object Implements IVerbindung.RecordSet
    Get
      Static saPCSVBParamNames() As String = {"sFelder"}

      Try
        RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", saPCSVBParamNames, sFelder)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
    Set(ByVal value As Object)
      Static saPCSVBParamNames() As String = {"sFelder", "value"}

      Try
        ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", saPCSVBParamNames, sFelder, value)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Set
  End Property

  Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IVerbindung.Objekt
    Static saPCSVBParamNames() As String = {"sFelder"}

    Try
      Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", saPCSVBParamNames, sFelder)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Public ReadOnly Property Liste() As Object Implements IVerbindung.Liste
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  ''' <summary>
  ''' Feld is passed ByRef, so the caller's string variable may be replaced by the helper; Where is
  ''' sent ByVal.
  ''' </summary>
  Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVerbindung.FeldLesen
    Static saPCSVBParamNames() As String = {"Feld", "Where"}

    Try
      FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", saPCSVBParamNames, Feld, Where)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerbindung.FelderLesen
    Static saPCSVBParamNames() As String = {"Felder", "Where"}

    Try
      ' This has the same argument shape as RecordSetLesen; the two differ only in the operation
      ' name sent.
      FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", saPCSVBParamNames, Felder, Where)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerbindung.RecordSetLesen
    Static saPCSVBParamNames() As String = {"Felder", "Where"}

    Try
      RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", saPCSVBParamNames, Felder, Where)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Public Property AbsolutePosition() As Integer Implements IVerbindung.AbsolutePosition
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
    Set(ByVal value As Integer)
      Static saPCSVBParamNames() As String = {"value"}

      Try
        ' The setter forwards the Integer directly; the getter reads the position back through a
        ' separate remote call, so no value is cached locally.
        ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", saPCSVBParamNames, value)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Set
  End Property

  Public ReadOnly Property EOF() As Boolean Implements IVerbindung.EOF
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ' Every read is a separate remote call with no caching. Two reads can differ if another
        ' call, such as MoveNext, ran in between.
        EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  Public ReadOnly Property RowCount() As Integer Implements IVerbindung.RowCount
    Get
      Static saPCSVBParamNames(-1) As String

      Try
        ' The row count is fetched afresh on each read, like the other getters.
        RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", saPCSVBParamNames)
      Catch e As PCSVBException
        Throw New COMException(e.p_description, &H800A0000 + e.number)
      End Try
    End Get
  End Property

  Function NummerZiehen() As Integer Implements IVerbindung.NummerZiehen
    Static saPCSVBParamNames(-1) As String

    Try
      ' Returns the Integer produced by the remote operation; no local counter is involved.
      NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Function

  Sub Edit() Implements IVerbindung.Edit
    Static saPCSVBParamNames(-1) As String

    Try
      ClntOrbHelper.prc_(CheckRef(), "Edit", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IVerbindung.AddNew
    Static saPCSVBParamNames() As String = {"nNummer"}

    Try
      ' An omitted nNummer is forwarded as Nothing, leaving the remote side to handle the absence.
      ClntOrbHelper.prc_vv(CheckRef(), "AddNew", saPCSVBParamNames, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub Update() Implements IVerbindung.Update
    Static saPCSVBParamNames(-1) As String

    Try
      ClntOrbHelper.prc_(CheckRef(), "Update", saPCSVBParamNames)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IVerbindung.Delete
    Static saPCSVBParamNames() As String = {"Nummer"}

    Try
      ' Delete takes an optional Nummer, forwarded as Nothing when absent.
      ClntOrbHelper.prc_vv(CheckRef(), "Delete", saPCSVBParamNames, Nummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IVerbindung.Move
    Static saPCSVBParamNames() As String = {"nZeilen", "KennungLesen"}

    Try
      ' nZeilen is a required Integer row offset, while KennungLesen stays optional, like the
      ' other Move members.
      ClntOrbHelper.prc_vlvv(CheckRef(), "Move", saPCSVBParamNames, nZeilen, KennungLesen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IVerbindung.MoveFirst
    Static saPCSVBParamNames() As String = {"KennungLesen"}

    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", saPCSVBParamNames, KennungLesen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IVerbindung.MoveLast
    Static saPCSVBParamNames() As String = {"KennungLesen"}

    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", saPCSVBParamNames, KennungLesen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IVerbindung.MoveNext
    Static saPCSVBParamNames() As String = {"KennungLesen"}

    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", saPCSVBParamNames, KennungLesen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IVerbindung.MovePrevious
    Static saPCSVBParamNames() As String = {"KennungLesen"}

    Try
      ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", saPCSVBParamNames, KennungLesen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub

  Sub Requery(ByVal nZeilen As Integer) Implements IVerbindung.Requery
    Static saPCSVBParamNames() As String = {"nZeilen"}

    Try
      ' Only the Integer nZeilen is forwarded; there is no optional KennungLesen here.
      ClntOrbHelper.prc_vl(CheckRef(), "Requery", saPCSVBParamNames, nZeilen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, &H800A0000 + e.number)
    End Try
  End Sub


#End Region

  ' Methoden, die nicht dem Standard entsprechenden müssen.
  Public Overrides Property StringRef() As String Implements IVerbindung.StringRef
    Set(ByVal Value As String)
      ' Forwards to PCSObject so the base storage is exposed through IVerbindung; no remote call
      ' is made.
      MyBase.StringRef = Value
    End Set
    Get
      Return MyBase.StringRef
    End Get
  End Property

  Public Overrides Property NoDestroy() As Boolean Implements IVerbindung.NoDestroy
    Set(ByVal Value As Boolean)
      ' Like StringRef, this only passes through to the base class implementation.
      MyBase.NoDestroy = Value
    End Set
    Get
      Return MyBase.NoDestroy
    End Get
  End Property

  ''' <summary>
  ''' Fields follow the parameter order of VerbindungLesen and VerbindungSchreiben.
  ''' ComVisible(False) keeps the structure out of the COM surface.
  ''' </summary>
  <Serializable()> _
  <ComVisible(False)> _
  Public Structure Record
    Public Nummer As Int32
    Public Kennung As String
    Public Öffnen As String
    Public Prüfen As String
    Public Schliessen As String
    Public Exklusiv As Boolean
    ''' <summary>
    ''' Left as Object, so whatever the remote side returns is stored without conversion.
    ''' </summary>
    Public Parameter As Object
  End Structure

  <System.Runtime.InteropServices.ComVisible(False)> _
  Public Function RecordLesen() As Record
    ' Declaring bound 6 gives seven slots, 0 through 6, one per VerbindungLesen parameter, each
    ' starting as Nothing.
    Dim _Params(6) As Object
    ' Array elements passed to ByRef parameters are passed by reference, so values written back by
    ' the helper land directly in _Params.
    VerbindungLesen(_Params(0), _Params(1), _Params(2), _Params(3), _Params(4), _Params(5), _Params(6))

    RecordLesen = New Record
    ' On Nothing, Convert yields 0 for ToInt32, an empty string for ToString and False for
    ' ToBoolean, so unset outputs become defaults. A value that cannot be converted, such as the
    ' string "abc", throws here outside any Try, so it is not turned into a COMException.
    RecordLesen.Nummer = Convert.ToInt32(_Params(0))
    RecordLesen.Kennung = Convert.ToString(_Params(1))
    RecordLesen.Öffnen = Convert.ToString(_Params(2))
    RecordLesen.Prüfen = Convert.ToString(_Params(3))
    RecordLesen.Schliessen = Convert.ToString(_Params(4))
    ' A numeric 0 converts to False and any other number to True; the strings "True" and "False"
    ' convert by name.
    RecordLesen.Exklusiv = Convert.ToBoolean(_Params(5))
    RecordLesen.Parameter = _Params(6)
  End Function

  <System.Runtime.InteropServices.ComVisible(False)> _
  Public Function RecordSchreiben(ByVal r As Record) As Int32
    ' Boxing Nummer into a local Object gives the ByRef parameter a variable to write back into.
    Dim _Nummer As Object = r.Nummer
    ' The remaining fields are passed ByVal, so changes made on the remote side do not reach r.
    VerbindungSchreiben(_Nummer, r.Kennung, r.Öffnen, r.Prüfen, r.Schliessen, r.Exklusiv, r.Parameter)
    ' If the call leaves 42 in _Nummer, 42 is returned; if the value is untouched, r.Nummer comes
    ' back unchanged.
    RecordSchreiben = Convert.ToInt32(_Nummer)
  End Function

End Class
