' A COM-visible client proxy for the remote IAuftrag object. Each remote member passes CheckRef(),
' an operation name string and its own fixed array of parameter names to a ClntOrbHelper routine,
' then returns that routine's result unchanged. Each of these members catches PCSVBException and
' rethrows it as a COMException, so COM callers get an HRESULT instead of a .NET exception type.
' The .NET-only RecordLesen and RecordSchreiben build on AuftragLesen and AuftragSchreiben. They
' move all fifteen fields at once as one typed Record structure.
Imports System.Runtime.InteropServices

Imports System.Convert
Imports System.DateTime
#If NET_OPT < 1 Then
Imports PCSVB
#End If

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients see only the
''' IAuftrag members. Public members without an Implements clause, such as AuftragLesen, are
''' reachable only from .NET. The Guid and ProgId are the registration identity, so changing either
''' breaks clients that were created against the old values.
''' </summary>
<ComVisible(True), ClassInterface(ClassInterfaceType.None), Guid("38E158E7-934A-5DC0-BD9E-6A115DD62231"), ProgId("PriteRia.Auftrag"), _
 ComDefaultInterface(GetType(IAuftrag))> _
Public NotInheritable Class Auftrag
 Inherits IXRORIOObject
 Implements IAuftrag
 
 ''' <summary>
 ''' Returned by getId. It is written in the CORBA repository-ID form "IDL:module/name:version", so
 ''' it must stay exactly this string for the type to be identified.
 ''' </summary>
 Private Const sTypeId As String = "IDL:IXRORIO/Auftrag:1.0"
 Private Const _sClassName As String = "Auftrag"

 Public Overrides Function getId() As String
  Return sTypeId
 End Function

 ''' <summary>
 ''' Overrides the base class's name hook with the constant above. The class's own code never reads
 ''' it.
 ''' </summary>
 Protected Overrides ReadOnly Property ClassName() As String
  Get
   Return _sClassName
  End Get
 End Property

 Public Function [Export](Optional ByVal isStruktur As Object = Nothing) As Object Implements IAuftrag.Export
  ' A Static local inside an instance method is initialised once per object, so this name array is
  ' built on the first call and reused afterwards. Its entries name the parameters in the same
  ' order in which they are passed to the helper.
  Static sNames() As String = New String() {"isStruktur"}
  Try
   Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", sNames, isStruktur)
  Catch ex As PCSVBException
   ' The HRESULT is -2146828288 (hex 800A0000) plus the error number. For example, PCSVBException
   ' number 5 becomes -2146828283, which is hex 800A0005. The same mapping is repeated in every
   ' remote member below.
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IAuftrag.Import
  Static sNames() As String = New String() {"vVorgabe", "vDummy"}
  Try
   ' The operation name sent is "_Import" with a leading underscore, not "Import". The string must
   ' match the remote operation exactly, so it cannot be aligned with the method name.
   ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sNames, vVorgabe, vDummy)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Function ObjektLeseFelder() As Object Implements IAuftrag.ObjektLeseFelder
  ' Parameterless operations still pass an empty name array, so every helper call has the same
  ' shape.
  Static sNames() As String = New String() {}
  Try
   Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Function ObjektSchreibFelder() As Object Implements IAuftrag.ObjektSchreibFelder
  Static sNames() As String = New String() {}
  Try
   Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Function ObjektIdentifikationsFelder() As Object Implements IAuftrag.ObjektIdentifikationsFelder
  Static sNames() As String = New String() {}
  Try
   Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 ''' <summary>
 ''' Every argument is ByRef, and RecordLesen relies on the call writing the read values back into
 ''' them. The method has no Implements clause, so it is not part of IAuftrag and is hidden from COM
 ''' clients.
 ''' </summary>
 Public Sub AuftragLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Service As Object = Nothing, Optional ByRef Priorität As Object = Nothing, Optional ByRef PlanZeitpunkt As Object = Nothing, Optional ByRef ZeitRegel As Object = Nothing, Optional ByRef ErfaßZeitpunkt As Object = Nothing, Optional ByRef TimeOutZeitpunkt As Object = Nothing, Optional ByRef TimeOut As Object = Nothing, Optional ByRef Status As Object = Nothing, Optional ByRef Parameter As Object = Nothing, Optional ByRef DauerauftragTyp As Object = Nothing, Optional ByRef DauerauftragNr As Object = Nothing, Optional ByRef DauerauftragKennung As Object = Nothing, Optional ByRef ProzeßId As Object = Nothing, Optional ByRef Drucker As Object = Nothing)
  ' Positions 0 to 14 of this array correspond to the fifteen arguments in the call below, and to
  ' vArgs indices 0 to 14 in RecordLesen. Reordering one list without the others would pair values
  ' with the wrong names.
  Static sNames() As String = New String() {"Nummer", "Service", "Priorität", "PlanZeitpunkt", "ZeitRegel", "ErfaßZeitpunkt", "TimeOutZeitpunkt", "TimeOut", "Status", "Parameter", "DauerauftragTyp", "DauerauftragNr", "DauerauftragKennung", "ProzeßId", "Drucker"}
  Try
   ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "AuftragLesen", sNames, Nummer, Service, Priorität, PlanZeitpunkt, ZeitRegel, ErfaßZeitpunkt, TimeOutZeitpunkt, TimeOut, Status, Parameter, DauerauftragTyp, DauerauftragNr, DauerauftragKennung, ProzeßId, Drucker)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 ''' <summary>
 ''' Only Nummer is ByRef here; every other field is sent by value. RecordSchreiben reads Nummer
 ''' back after the call as its return value.
 ''' </summary>
 Public Sub AuftragSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Service As Object = Nothing, Optional ByVal Priorität As Object = Nothing, Optional ByVal PlanZeitpunkt As Object = Nothing, Optional ByVal ZeitRegel As Object = Nothing, Optional ByVal ErfaßZeitpunkt As Object = Nothing, Optional ByVal TimeOutZeitpunkt As Object = Nothing, Optional ByVal TimeOut As Object = Nothing, Optional ByVal Status As Object = Nothing, Optional ByVal Parameter As Object = Nothing, Optional ByVal DauerauftragTyp As Object = Nothing, Optional ByVal DauerauftragNr As Object = Nothing, Optional ByVal DauerauftragKennung As Object = Nothing, Optional ByVal ProzeßId As Object = Nothing, Optional ByVal Drucker As Object = Nothing)
  Static sNames() As String = New String() {"Nummer", "Service", "Priorität", "PlanZeitpunkt", "ZeitRegel", "ErfaßZeitpunkt", "TimeOutZeitpunkt", "TimeOut", "Status", "Parameter", "DauerauftragTyp", "DauerauftragNr", "DauerauftragKennung", "ProzeßId", "Drucker"}
  Try
   ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "AuftragSchreiben", sNames, Nummer, Service, Priorität, PlanZeitpunkt, ZeitRegel, ErfaßZeitpunkt, TimeOutZeitpunkt, TimeOut, Status, Parameter, DauerauftragTyp, DauerauftragNr, DauerauftragKennung, ProzeßId, Drucker)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 ''' <summary>
 ''' Property reads are sent as operations named get_ plus the property name, and writes as put_
 ''' plus the name. Here the helper's result is returned as an Integer.
 ''' </summary>
 Public ReadOnly Property Nummer() As Integer Implements IAuftrag.Nummer
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 ''' <summary>
 ''' As the Default property, Feld lets callers write obj("Name") instead of obj.Feld("Name"). The
 ''' field name is always forwarded, and the value is neither checked nor converted in this class.
 ''' </summary>
 Default Public Property Feld(ByVal sFeldName As String) As Object Implements IAuftrag.Feld
  Get
   Static sNames() As String = New String() {"sFeldName"}
   Try
    Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sNames, sFeldName)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
  Set(ByVal value As Object)
   Static sNames() As String = New String() {"sFeldName", "value"}
   Try
    ' The setter sends both the field name and the new value in one put_Feld call, in the order
    ' given by its own sNames array.
    ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sNames, sFeldName, value)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Set
 End Property

 Public ReadOnly Property ObjektKennung() As Object Implements IAuftrag.ObjektKennung
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public ReadOnly Property ObjektEintrag() As String Implements IAuftrag.ObjektEintrag
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public ReadOnly Property ObjektKriterien() As Object Implements IAuftrag.ObjektKriterien
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IAuftrag.RecordSetAusgabe
  Static sNames() As String = New String() {"sFelder"}
  Try
   Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sNames, sFelder)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Sub OpenObject(ByVal sSessionId As String) Implements IAuftrag.OpenObject
  Static sNames() As String = New String() {"sSessionId"}
  Try
   ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sNames, sSessionId)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub CloseObject() Implements IAuftrag.CloseObject
  Static sNames() As String = New String() {}
  Try
   ClntOrbHelper.prc_(CheckRef(), "CloseObject", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IAuftrag.OpenRecordSet
  Static sNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
  Try
   ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub CloseRecordSet() Implements IAuftrag.CloseRecordSet
  Static sNames() As String = New String() {}
  Try
   ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 ''' <summary>
 ''' This is an indexed read/write property keyed by sFelder. The setter sends the key and the value
 ''' together as put_RecordSet, and the getter sends only the key as get_RecordSet.
 ''' </summary>
 Public Property RecordSet(ByVal sFelder As Object) As Object Implements IAuftrag.RecordSet
  Set(ByVal value As Object)
   Static sNames() As String = New String() {"sFelder", "value"}
   Try
    ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sNames, sFelder, value)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Set
  Get
   Static sNames() As String = New String() {"sFelder"}
   Try
    Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sNames, sFelder)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IAuftrag.Objekt
  Static sNames() As String = New String() {"sFelder"}
  Try
   Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sNames, sFelder)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public ReadOnly Property Liste() As Object Implements IAuftrag.Liste
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 ''' <summary>
 ''' Feld is ByRef, so whatever the helper writes back into it is visible to the caller after the
 ''' call returns.
 ''' </summary>
 Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IAuftrag.FeldLesen
  Static sNames() As String = New String() {"Feld", "Where"}
  Try
   Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sNames, Feld, Where)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 ''' <summary>
 ''' FelderLesen and RecordSetLesen forward identical arguments through the same helper and differ
 ''' only in the operation name sent.
 ''' </summary>
 Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IAuftrag.FelderLesen
  Static sNames() As String = New String() {"Felder", "Where"}
  Try
   Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sNames, Felder, Where)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IAuftrag.RecordSetLesen
  Static sNames() As String = New String() {"Felder", "Where"}
  Try
   Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sNames, Felder, Where)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 ''' <summary>
 ''' Getter and setter are independent round trips. Reading the value right after setting it costs
 ''' two remote calls and returns whatever the remote side now reports.
 ''' </summary>
 Public Property AbsolutePosition() As Integer Implements IAuftrag.AbsolutePosition
  Set(ByVal value As Integer)
   Static sNames() As String = New String() {"value"}
   Try
    ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sNames, value)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Set
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public ReadOnly Property EOF() As Boolean Implements IAuftrag.EOF
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 Public ReadOnly Property RowCount() As Integer Implements IAuftrag.RowCount
  Get
   Static sNames() As String = New String() {}
   Try
    Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sNames)
   Catch ex As PCSVBException
    Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
   End Try
  End Get
 End Property

 ''' <summary>
 ''' The number is produced by the remote operation. Nothing here caches it, so each call makes a
 ''' new round trip.
 ''' </summary>
 Public Function NummerZiehen() As Integer Implements IAuftrag.NummerZiehen
  Static sNames() As String = New String() {}
  Try
   Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Function

 Public Sub Edit() Implements IAuftrag.Edit
  Static sNames() As String = New String() {}
  Try
   ClntOrbHelper.prc_(CheckRef(), "Edit", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IAuftrag.AddNew
  Static sNames() As String = New String() {"Nummer"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sNames, Nummer)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub Update() Implements IAuftrag.Update
  Static sNames() As String = New String() {}
  Try
   ClntOrbHelper.prc_(CheckRef(), "Update", sNames)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IAuftrag.Delete
  Static sNames() As String = New String() {"Nummer"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "Delete", sNames, Nummer)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 ''' <summary>
 ''' nZeilen is a required Integer. KennungLesen is optional and, like in the MoveFirst, MoveLast,
 ''' MoveNext and MovePrevious calls below, is forwarded as Nothing when omitted.
 ''' </summary>
 Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IAuftrag.Move
  Static sNames() As String = New String() {"nZeilen", "KennungLesen"}
  Try
   ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sNames, nZeilen, KennungLesen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IAuftrag.MoveFirst
  Static sNames() As String = New String() {"KennungLesen"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sNames, KennungLesen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IAuftrag.MoveLast
  Static sNames() As String = New String() {"KennungLesen"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sNames, KennungLesen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IAuftrag.MoveNext
  Static sNames() As String = New String() {"KennungLesen"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sNames, KennungLesen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IAuftrag.MovePrevious
  Static sNames() As String = New String() {"KennungLesen"}
  Try
   ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sNames, KennungLesen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 Public Sub Requery(ByVal nZeilen As Integer) Implements IAuftrag.Requery
  Static sNames() As String = New String() {"nZeilen"}
  Try
   ClntOrbHelper.prc_vl(CheckRef(), "Requery", sNames, nZeilen)
  Catch ex As PCSVBException
   Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
  End Try
 End Sub

 ''' <summary>
 ''' This override only forwards to the base property. It exists so that it can carry the Implements
 ''' IAuftrag.StringRef clause, because the inherited member does not implement the interface.
 ''' </summary>
 Public Overrides Property StringRef() As String Implements IAuftrag.StringRef
  Get
   Return MyBase.StringRef
  End Get
  Set(ByVal value As String)
   MyBase.StringRef = value
  End Set
 End Property

 ''' <summary>
 ''' Same forwarding pattern as StringRef, here to map IAuftrag.NoDestroy onto the base property.
 ''' </summary>
 Public Overrides Property NoDestroy() As Boolean Implements IAuftrag.NoDestroy
  Get
   Return MyBase.NoDestroy
  End Get
  Set(ByVal value As Boolean)
   MyBase.NoDestroy = value
  End Set
 End Property

 ''' <summary>
 ''' Each field's type determines the Convert call that fills it in RecordLesen. If a type changes
 ''' here, the matching conversion there must change with it. ComVisible(False) keeps the structure
 ''' out of the COM type information.
 ''' </summary>
 <ComVisible(False), Serializable()> _
 Structure Record
  Public Nummer As Integer
  Public Service As Integer
  Public Priorität As Byte
  Public PlanZeitpunkt As DateTime
  Public ZeitRegel As String
  Public ErfaßZeitpunkt As DateTime
  Public TimeOutZeitpunkt As DateTime
  Public TimeOut As Int16
  Public Status As String
  Public Parameter As Object
  Public DauerauftragTyp As String
  Public DauerauftragNr As Integer
  Public DauerauftragKennung As String
  Public ProzeßId As Integer
  Public Drucker As Integer
 End Structure

 ''' <summary>
 ''' Reads the current entry in a single AuftragLesen round trip and converts each untyped result
 ''' into the strongly typed field. A conversion failure surfaces as a .NET exception from Convert,
 ''' not as a COMException.
 ''' </summary>
 <ComVisible(False)> _
 Public Function RecordLesen() As Record
  Dim rResult As Record
  With rResult
   ' 15 - 1 is the upper bound, so the array has exactly fifteen slots, indices 0 to 14, one per
   ' AuftragLesen argument.
   Dim vArgs(15 - 1) As Object
   ' Array elements are passed ByRef, so the values the call writes back land directly in vArgs.
   ' Every slot starts as Nothing.
   AuftragLesen(vArgs(0), vArgs(1), vArgs(2), vArgs(3), vArgs(4), vArgs(5), vArgs(6), vArgs(7), vArgs(8), vArgs(9), vArgs(10), vArgs(11), vArgs(12), vArgs(13), vArgs(14))
   ' If a slot comes back Nothing, the Convert calls give defaults rather than failing. Integer
   ' fields become 0, DateTime fields become DateTime.MinValue, and string fields become
   ' String.Empty.
   .Nummer = ToInt32(vArgs(0))
   .Service = ToInt32(vArgs(1))
   ' ToByte throws OverflowException for values outside 0 to 255. For example, a Priorität of 300
   ' would make the whole RecordLesen call fail.
   .Priorität = ToByte(vArgs(2))
   .PlanZeitpunkt = ToDateTime(vArgs(3))
   ' ToString is qualified here because the unqualified name would bind to the object's own
   ' ToString member instead of Convert.ToString.
   .ZeitRegel = Convert.ToString(vArgs(4))
   .ErfaßZeitpunkt = ToDateTime(vArgs(5))
   .TimeOutZeitpunkt = ToDateTime(vArgs(6))
   .TimeOut = ToInt16(vArgs(7))
   .Status = Convert.ToString(vArgs(8))
   ' Parameter is copied as returned, with no conversion, because the structure field is typed
   ' Object.
   .Parameter = vArgs(9)
   .DauerauftragTyp = Convert.ToString(vArgs(10))
   .DauerauftragNr = ToInt32(vArgs(11))
   .DauerauftragKennung = Convert.ToString(vArgs(12))
   .ProzeßId = ToInt32(vArgs(13))
   .Drucker = ToInt32(vArgs(14))
  End With
  Return rResult
 End Function

 <ComVisible(False)> _
 Public Function RecordSchreiben(ByVal r As Record) As Integer
  With r
   Dim vArgs(15 - 1) As Object
   ' Copying Nummer into an Object slot gives the ByRef Object parameter a variable it can write
   ' back to. If nothing is written back, the slot still holds the original number.
   vArgs(0) = .Nummer
   AuftragSchreiben(vArgs(0), .Service, .Priorität, .PlanZeitpunkt, .ZeitRegel, .ErfaßZeitpunkt, .TimeOutZeitpunkt, .TimeOut, .Status, .Parameter, .DauerauftragTyp, .DauerauftragNr, .DauerauftragKennung, .ProzeßId, .Drucker)
   ' Converts whatever ends up in slot 0. For example, if r.Nummer was 0 and the call wrote back
   ' 42, the method returns 42.
   Return ToInt32(vArgs(0))
  End With
 End Function

End Class
