' Exposes a COM-creatable proxy whose members do no work of their own: each member that reaches
' the remote side calls CheckRef() for the target, passes ClntOrbHelper a fixed remote operation
' name, an array naming the parameters, and the argument values, and returns whatever the helper
' returns. The helper variant changes with the member's result type and argument list; for
' example, Integer results go through fnl_, String through fns_, Boolean through fnb_ and Object
' through the fnv_ family. Any PCSVBException from the helper is rethrown as a COMException
' carrying the same description and an HRESULT built from the error number. RecordLesen and
' RecordSchreiben wrap the three-field read and write in a typed Record for .NET callers, and
' StringRef and NoDestroy only pass through to the base class.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic

''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients see only
''' IICD10MortL3Grp as the default interface. Registered clients locate the class through the fixed
''' ProgId and Guid, so changing either breaks existing registrations.
''' </summary>
<ComVisible(True)> _
<ComDefaultInterface(GetType(IICD10MortL3Grp))> _
<ClassInterface(ClassInterfaceType.None)> _
<ProgId("PriteRia.ICD10MortL3Grp")> _
<Guid("12A0D467-2341-522C-A603-F359025B2351")> _
Public NotInheritable Class ICD10MortL3Grp
   Inherits PCSObject
   Implements IICD10MortL3Grp

   ''' <summary>
   ''' Returned unchanged by getId. The string has the IDL:name:version repository-ID form.
   ''' </summary>
   Private Const sTypeId As String = "IDL:PCS/ICD10MortL3Grp:1.0"
   ''' <summary>
   ''' Returned by the ClassName override, giving PCSObject this class's name.
   ''' </summary>
   Private Const _sClassName As String = "ICD10MortL3Grp"

#Region "IClop-Portion"

   ''' <summary>
   ''' Returns the constant type id and makes no remote call, so it works even before any remote
   ''' reference exists.
   ''' </summary>
   Public Overrides Function getId() As String
      getId = sTypeId
   End Function

   Protected Overrides ReadOnly Property ClassName As String
      Get
         ClassName = _sClassName
      End Get
   End Property

#Region "Forward-Fns"

   ''' <summary>
   ''' Export stands for the pattern that every forwarding member below follows: a remote name, a
   ''' parameter-name array, one helper call, and one error translation. When isStruktur is omitted,
   ''' Nothing is forwarded and the remote side decides what that means.
   ''' </summary>
   Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10MortL3Grp.Export
      Const sFnName As String = "Export"
      ' A Static local in an instance method is created once per instance, on the first call, and
      ' is then reused. The names are listed in the same order as the values passed after it, and
      ' every member keeps that pairing.
      Static vArg As String() = New String() {"isStruktur"}
      Try
         Export = ClntOrbHelper.fnv_vv(CheckRef(), sFnName, vArg, isStruktur)
      Catch eCOM As PCSVBException
         ' The HRESULT is &H800A0000 plus the error number. For example, number 13 gives
         ' &H800A000D, so COM callers see the number in the low word. Only PCSVBException is
         ' translated, and any other exception passes through unchanged.
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL3Grp.Import
      ' The remote operation name has a leading underscore, unlike the member name. What is sent
      ' is this string, not the .NET member name.
      Const sFnName As String = "_Import"
      Static vArg As String() = New String() {"vVorgabe", "vDummy"}
      Try
         ' vDummy is forwarded even when omitted, so the remote call always receives two values
         ' after the target.
         ClntOrbHelper.prc_vvvv(CheckRef(), sFnName, vArg, vVorgabe, vDummy)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Function ObjektLeseFelder() As Object Implements IICD10MortL3Grp.ObjektLeseFelder
      Const sFnName As String = "ObjektLeseFelder"
      ' An empty name array goes with a helper call that passes no argument values. The next two
      ' members have the same shape.
      Static vArg As String() = New String() {}
      Try
         ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   Public Function ObjektSchreibFelder() As Object Implements IICD10MortL3Grp.ObjektSchreibFelder
      Const sFnName As String = "ObjektSchreibFelder"
      Static vArg As String() = New String() {}
      Try
         ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   Public Function ObjektIdentifikationsFelder() As Object Implements IICD10MortL3Grp.ObjektIdentifikationsFelder
      Const sFnName As String = "ObjektIdentifikationsFelder"
      Static vArg As String() = New String() {}
      Try
         ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   ''' <summary>
   ''' All three parameters are ByRef. RecordLesen passes array slots here and reads them
   ''' afterwards, so it depends on this call filling them.
   ''' </summary>
   Public Sub ICD10_MortalitätsListe_3_GruppenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL3GrpCode As Object = Nothing, Optional ByRef MortL3GrpTi As Object = Nothing) Implements IICD10MortL3Grp.ICD10_MortalitätsListe_3_GruppenLesen
      ' The remote name spells the umlaut as "ae", while the .NET member name keeps "ä". Renaming
      ' the member therefore leaves the remote lookup unchanged, and the two must be kept apart on
      ' purpose.
      Const sFnName As String = "ICD10_MortalitaetsListe_3_GruppenLesen"
      Static vArg As String() = New String() {"Nummer", "MortL3GrpCode", "MortL3GrpTi"}
      Try
         ClntOrbHelper.prc_rvrvrv(CheckRef(), sFnName, vArg, Nummer, MortL3GrpCode, MortL3GrpTi)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' Only Nummer is ByRef, so it is the one argument through which a value can come back to the
   ''' caller. The code and title go out by value, and the helper variant differs from the read
   ''' method's to match.
   ''' </summary>
   Public Sub ICD10_MortalitätsListe_3_GruppenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL3GrpCode As Object = Nothing, Optional ByVal MortL3GrpTi As Object = Nothing) Implements IICD10MortL3Grp.ICD10_MortalitätsListe_3_GruppenSchreiben
      Const sFnName As String = "ICD10_MortalitaetsListe_3_GruppenSchreiben"
      Static vArg As String() = New String() {"Nummer", "MortL3GrpCode", "MortL3GrpTi"}
      Try
         ClntOrbHelper.prc_rvvvvv(CheckRef(), sFnName, vArg, Nummer, MortL3GrpCode, MortL3GrpTi)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' This is a remote read on every access, not a cached field, so two reads can differ if the
   ''' remote state changes between them.
   ''' </summary>
   Public ReadOnly Property Nummer As Integer Implements IICD10MortL3Grp.Nummer
      Get
         Const sFnName As String = "get_Nummer"
         Static vArg As String() = New String() {}
         Try
            Nummer = ClntOrbHelper.fnl_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' As the Default property, this member makes obj("name") read or write one field by name. Each
   ''' access is a separate remote call.
   ''' </summary>
   Default Public Property Feld(ByVal sFeldName As String) As Object Implements IICD10MortL3Grp.Feld
      Get
         Const sFnName As String = "get_Feld"
         Static vArg As String() = New String() {"sFeldName"}
         Try
            Feld = ClntOrbHelper.fnv_vs(CheckRef(), sFnName, vArg, sFeldName)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
      Set(value As Object)
         Const sFnName As String = "put_Feld"
         Static vArg As String() = New String() {"sFeldName", "value"}
         Try
            ' The field name goes first and the new value second, matching the order in vArg.
            ClntOrbHelper.prc_vsvv(CheckRef(), sFnName, vArg, sFeldName, value)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Set
   End Property

   Public ReadOnly Property ObjektKennung As Object Implements IICD10MortL3Grp.ObjektKennung
      Get
         Const sFnName As String = "get_ObjektKennung"
         Static vArg As String() = New String() {}
         Try
            ' The result is returned as Object, with whatever shape the remote side produces.
            ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' This is the only text-typed read in the class, hence the fns_ helper.
   ''' </summary>
   Public ReadOnly Property ObjektEintrag As String Implements IICD10MortL3Grp.ObjektEintrag
      Get
         Const sFnName As String = "get_ObjektEintrag"
         Static vArg As String() = New String() {}
         Try
            ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   Public ReadOnly Property ObjektKriterien As Object Implements IICD10MortL3Grp.ObjektKriterien
      Get
         Const sFnName As String = "get_ObjektKriterien"
         Static vArg As String() = New String() {}
         Try
            ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' sFelder defaults to Nothing and is sent as an Object, so callers may pass whatever field
   ''' specification the remote accepts.
   ''' </summary>
   Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL3Grp.RecordSetAusgabe
      Const sFnName As String = "RecordSetAusgabe"
      Static vArg As String() = New String() {"sFelder"}
      Try
         RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), sFnName, vArg, sFelder)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   ''' <summary>
   ''' The session id is sent as a String. CloseObject below takes no arguments and uses the
   ''' argument-less procedure helper.
   ''' </summary>
   Public Sub OpenObject(ByVal sSessionId As String) Implements IICD10MortL3Grp.OpenObject
      Const sFnName As String = "OpenObject"
      Static vArg As String() = New String() {"sSessionId"}
      Try
         ClntOrbHelper.prc_vs(CheckRef(), sFnName, vArg, sSessionId)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub CloseObject() Implements IICD10MortL3Grp.CloseObject
      Const sFnName As String = "CloseObject"
      Static vArg As String() = New String() {}
      Try
         ClntOrbHelper.prc_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' All three options are Object and default to Nothing. bNoReadFirst is a flag passed as a
   ''' variant, not as a Boolean.
   ''' </summary>
   Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10MortL3Grp.OpenRecordSet
      Const sFnName As String = "OpenRecordSet"
      Static vArg As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
      Try
         ClntOrbHelper.prc_vvvvvv(CheckRef(), sFnName, vArg, sWhere, sSortedBy, bNoReadFirst)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub CloseRecordSet() Implements IICD10MortL3Grp.CloseRecordSet
      Const sFnName As String = "CloseRecordSet"
      Static vArg As String() = New String() {}
      Try
         ClntOrbHelper.prc_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' This indexed property takes sFelder on both sides: Set sends sFelder and then the value, and
   ''' Get sends only sFelder. Both use the same variant helpers as the other Object-returning
   ''' members.
   ''' </summary>
   Public Property RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL3Grp.RecordSet
      Set(value As Object)
         Const sFnName As String = "put_RecordSet"
         Static vArg As String() = New String() {"sFelder", "value"}
         Try
            ' This is the same four-value procedure helper that Import uses, with a different
            ' remote name.
            ClntOrbHelper.prc_vvvv(CheckRef(), sFnName, vArg, sFelder, value)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Set
      Get
         Const sFnName As String = "get_RecordSet"
         Static vArg As String() = New String() {"sFelder"}
         Try
            RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), sFnName, vArg, sFelder)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL3Grp.Objekt
      Const sFnName As String = "Objekt"
      Static vArg As String() = New String() {"sFelder"}
      Try
         Objekt = ClntOrbHelper.fnv_vv(CheckRef(), sFnName, vArg, sFelder)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   Public ReadOnly Property Liste As Object Implements IICD10MortL3Grp.Liste
      Get
         Const sFnName As String = "get_Liste"
         Static vArg As String() = New String() {}
         Try
            Liste = ClntOrbHelper.fnv_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Feld is ByRef String and goes through a different helper from FelderLesen, which takes field
   ''' names as an Object by value. Where is always sent as a String.
   ''' </summary>
   Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL3Grp.FeldLesen
      Const sFnName As String = "FeldLesen"
      Static vArg As String() = New String() {"Feld", "Where"}
      Try
         FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), sFnName, vArg, Feld, Where)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL3Grp.FelderLesen
      Const sFnName As String = "FelderLesen"
      Static vArg As String() = New String() {"Felder", "Where"}
      Try
         FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFnName, vArg, Felder, Where)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   ''' <summary>
   ''' This has the same helper and signature as FelderLesen. Only the remote name differs, so the
   ''' two must not be merged by accident.
   ''' </summary>
   Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL3Grp.RecordSetLesen
      Const sFnName As String = "RecordSetLesen"
      Static vArg As String() = New String() {"Felder", "Where"}
      Try
         RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), sFnName, vArg, Felder, Where)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   ''' <summary>
   ''' Both accessors make remote calls. The setter sends the Integer through prc_vl, the same
   ''' helper Requery uses for its row count.
   ''' </summary>
   Public Property AbsolutePosition As Integer Implements IICD10MortL3Grp.AbsolutePosition
      Get
         Const sFnName As String = "get_AbsolutePosition"
         Static vArg As String() = New String() {}
         Try
            AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
      Set(value As Integer)
         Const sFnName As String = "put_AbsolutePosition"
         Static vArg As String() = New String() {"value"}
         Try
            ClntOrbHelper.prc_vl(CheckRef(), sFnName, vArg, value)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Each read asks the remote side again. A loop such as "Do Until EOF … MoveNext" therefore
   ''' makes two remote calls per row.
   ''' </summary>
   Public ReadOnly Property EOF As Boolean Implements IICD10MortL3Grp.EOF
      Get
         Const sFnName As String = "get_EOF"
         Static vArg As String() = New String() {}
         Try
            EOF = ClntOrbHelper.fnb_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' This is an Integer read through fnl_, like Nummer, AbsolutePosition and NummerZiehen.
   ''' </summary>
   Public ReadOnly Property RowCount As Integer Implements IICD10MortL3Grp.RowCount
      Get
         Const sFnName As String = "get_RowCount"
         Static vArg As String() = New String() {}
         Try
            RowCount = ClntOrbHelper.fnl_(CheckRef(), sFnName, vArg)
         Catch eCOM As PCSVBException
            Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' This is a function, not a property, so each call is its own remote request and nothing is
   ''' stored locally.
   ''' </summary>
   Public Function NummerZiehen() As Integer Implements IICD10MortL3Grp.NummerZiehen
      Const sFnName As String = "NummerZiehen"
      Static vArg As String() = New String() {}
      Try
         NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Function

   ''' <summary>
   ''' Edit, AddNew, Update and Delete forward in the same way. Any order among them is enforced on
   ''' the remote side, not here.
   ''' </summary>
   Public Sub Edit() Implements IICD10MortL3Grp.Edit
      Const sFnName As String = "Edit"
      Static vArg As String() = New String() {}
      Try
         ClntOrbHelper.prc_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' Nummer is optional and forwarded as Nothing when left out. Delete below has the same shape.
   ''' </summary>
   Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL3Grp.AddNew
      Const sFnName As String = "AddNew"
      Static vArg As String() = New String() {"Nummer"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, Nummer)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub Update() Implements IICD10MortL3Grp.Update
      Const sFnName As String = "Update"
      Static vArg As String() = New String() {}
      Try
         ClntOrbHelper.prc_(CheckRef(), sFnName, vArg)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL3Grp.Delete
      Const sFnName As String = "Delete"
      Static vArg As String() = New String() {"Nummer"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, Nummer)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' nZeilen goes out as an Integer and KennungLesen as an optional Object. The other Move members
   ''' pass only KennungLesen.
   ''' </summary>
   Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3Grp.Move
      Const sFnName As String = "Move"
      Static vArg As String() = New String() {"nZeilen", "KennungLesen"}
      Try
         ClntOrbHelper.prc_vlvv(CheckRef(), sFnName, vArg, nZeilen, KennungLesen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3Grp.MoveFirst
      Const sFnName As String = "MoveFirst"
      Static vArg As String() = New String() {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, KennungLesen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3Grp.MoveLast
      Const sFnName As String = "MoveLast"
      Static vArg As String() = New String() {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, KennungLesen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3Grp.MoveNext
      Const sFnName As String = "MoveNext"
      Static vArg As String() = New String() {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, KennungLesen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10MortL3Grp.MovePrevious
      Const sFnName As String = "MovePrevious"
      Static vArg As String() = New String() {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), sFnName, vArg, KennungLesen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' The row count is sent as an Integer through the same helper as the AbsolutePosition setter.
   ''' </summary>
   Public Sub Requery(ByVal nZeilen As Integer) Implements IICD10MortL3Grp.Requery
      Const sFnName As String = "Requery"
      Static vArg As String() = New String() {"nZeilen"}
      Try
         ClntOrbHelper.prc_vl(CheckRef(), sFnName, vArg, nZeilen)
      Catch eCOM As PCSVBException
         Throw New COMException(eCOM.p_description, &H800A0000 + eCOM.number)
      End Try
   End Sub

   ''' <summary>
   ''' There is no remote call here. The override exists so that the base-class value can be reached
   ''' through IICD10MortL3Grp.
   ''' </summary>
   Public Overrides Property StringRef As String Implements IICD10MortL3Grp.StringRef
      Get
         StringRef = MyBase.StringRef
      End Get
      Set(value As String)
         MyBase.StringRef = value
      End Set
   End Property

   ''' <summary>
   ''' Like StringRef, this only reads and writes the base-class value, which makes it part of the
   ''' COM interface.
   ''' </summary>
   Public Overrides Property NoDestroy As Boolean Implements IICD10MortL3Grp.NoDestroy
      Get
         NoDestroy = MyBase.NoDestroy
      End Get
      Set(value As Boolean)
         MyBase.NoDestroy = value
      End Set
   End Property

   ''' <summary>
   ''' The structure is hidden from COM and serializable. Its Object fields hold whatever the remote
   ''' read returns, with no type conversion.
   ''' </summary>
   <Serializable()> _
   <ComVisible(False)> _
    Public Structure Record
      Public Nummer As Object
      Public MortL3GrpCode As Object
      Public MortL3GrpTi As Object

   End Structure

   <ComVisible(False)> _
   Public Function RecordLesen() As Record
      ' Dim v(2) gives three slots, 0 to 2, one for each ByRef argument of the read.
      Dim v(2) As Object
      ICD10_MortalitätsListe_3_GruppenLesen(v(0), v(1), v(2))
      ' The slots map in order to Nummer, MortL3GrpCode and MortL3GrpTi, the same order as the
      ' read's parameters.
      RecordLesen = New Record() With {.Nummer = v(0), .MortL3GrpCode = v(1), .MortL3GrpTi = v(2)}
   End Function

   <ComVisible(False)> _
   Public Sub RecordSchreiben(ByVal r As Record)
      ' The number is copied into a local because the write takes Nummer ByRef. Anything written
      ' back lands in v and is dropped when this Sub returns, and r is ByVal in any case.
      Dim v As Object = r.Nummer
      ICD10_MortalitätsListe_3_GruppenSchreiben(v, r.MortL3GrpCode, r.MortL3GrpTi)
   End Sub

#End Region ' Forward-Fns

#End Region ' IClop-Portion

End Class ' ICD10MortL3Grp
