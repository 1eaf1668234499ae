' Exposes a remote PCS object of type InhausPartner to COM and .NET callers as a thin client
' proxy. Every interface member forwards its arguments to a ClntOrbHelper call aimed at
' CheckRef(), along with an operation name string and a matching array of argument names, and
' returns whatever that call yields. No member keeps data in this class: fields, the open record
' set and the cursor position all sit behind the remote reference, and no call order is checked
' here. Each member turns a PCSVBException into a COMException whose HRESULT is a fixed base plus
' the error number. The non-COM helpers RecordLesen and RecordSchreiben wrap the long
' InhausPartnerLesen and InhausPartnerSchreiben argument lists in a typed Record structure.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices
''' <summary>
''' The fixed Guid and ProgId identify the class to COM. ClassInterfaceType.None with
''' ComDefaultInterface means COM clients reach it only through IInhausPartner, so a public member
''' not declared on that interface is invisible to them. Changing the Guid or ProgId breaks existing
''' registrations and any late-bound client that creates the object by ProgId.
''' </summary>
<ComVisible(True), _
Guid("BF2D3323-3D3D-5CB9-83E0-9ED5C1A1F348"), _
ProgId("PriteRia.InhausPartner"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(IInhausPartner))>
Public NotInheritable Class InhausPartner
   Inherits PCSObject
   Implements IInhausPartner

   ''' <summary>
   ''' Overrides the PCSObject member and returns the IDL type identifier held in the constant
   ''' below, the same for every instance.
   ''' </summary>
   Public Overrides Function getId() As String
      Return sTypeId
   End Function
   Private Const sTypeId As String = "IDL:PCS/InhausPartner:1.0"

   ''' <summary>
   ''' Short class name given to PCSObject through the ClassName override; it is a separate constant
   ''' from the IDL identifier that getId returns.
   ''' </summary>
   Private Const _sClassName As String = "InhausPartner"
   Protected Overrides ReadOnly Property ClassName As String
      Get
         Return _sClassName
      End Get
   End Property

   ''' <summary>
   ''' isStruktur is an optional Object rather than a Boolean, so when a caller omits it the helper
   ''' receives Nothing instead of a False default.
   ''' </summary>
   Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IInhausPartner.Export
      ' Static builds this array once per instance on the first call and reuses it afterwards. Its
      ' entries must keep the same number and order as the values passed to the helper, because
      ' the names are handed over alongside those values.
      Static argNames() As String = {"isStruktur"}
      Try
         ' The helper variant matches the call shape. The prefix fnv, fnl, fns, fnb or prc lines
         ' up with a result of Object, Integer, String, Boolean or none. After the underscore come
         ' letter pairs, one per argument: r or v for ByRef or ByVal, then v, s or l for Object,
         ' String or Integer. Here vv stands for the single ByVal Object.
         Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", argNames, isStruktur)
      Catch ex As PCSVBException
         ' Converts the PCSVBException into a COMException so COM callers get an HRESULT:
         ' -2146828288 plus ex.number, so error number 5 becomes -2146828283, with the description
         ' carried over. Exceptions of any other type are not caught and pass through unchanged.
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' Both arguments are sent by value through prc_vvvv. An omitted vDummy travels as Nothing.
   ''' </summary>
   Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IInhausPartner.Import
      Static argNames() As String = {"vVorgabe", "vDummy"}
      Try
         ' The operation string is _Import, with a leading underscore, not the member name. This
         ' string, and not the .NET name, is what goes to the helper.
         ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", argNames, vVorgabe, vDummy)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' Takes no arguments, so the names array is empty and the fnv_ variant has no argument letters.
   ''' The result comes back as an untyped Object that this class does not inspect.
   ''' </summary>
   Public Function ObjektLeseFelder() As Object Implements IInhausPartner.ObjektLeseFelder
      Static argNames() As String = {}
      Try
         Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   Public Function ObjektSchreibFelder() As Object Implements IInhausPartner.ObjektSchreibFelder
      Static argNames() As String = {}
      Try
         Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' Same shape as ObjektLeseFelder and ObjektSchreibFelder; only the operation string differs.
   ''' </summary>
   Public Function ObjektIdentifikationsFelder() As Object Implements IInhausPartner.ObjektIdentifikationsFelder
      Static argNames() As String = {}
      Try
         Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' Passes all 30 fields in a single remote call. Every parameter is optional and ByRef, so
   ''' values written by the call land in the caller's variables, and a caller may omit the ones it
   ''' does not need. The helper name repeats rv thirty times, one ByRef Object pair per parameter.
   ''' Adding, removing or reordering a parameter needs the same change in argNames, the helper name
   ''' and the array slots in RecordLesen.
   ''' </summary>
   Public Sub InhausPartnerLesen(Optional ByRef Nummer As Object = Nothing,
                                 Optional ByRef IK As Object = Nothing,
                                 Optional ByRef Typ As Object = Nothing,
                                 Optional ByRef RechenZentrum As Object = Nothing,
                                 Optional ByRef NachrichtenFilter As Object = Nothing,
                                 Optional ByRef Daueraufträge As Object = Nothing,
                                 Optional ByRef DateiGruppen As Object = Nothing,
                                 Optional ByRef Zertifikat As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft3011 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaftL4L5 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft302 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaftPKV As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft3014 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft105 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft300 As Object = Nothing,
                                 Optional ByRef KrankenhausGesellschaft21 As Object = Nothing,
                                 Optional ByRef RechnungsNr302 As Object = Nothing,
                                 Optional ByRef RechnungsNr105 As Object = Nothing,
                                 Optional ByRef RechnungsNr300 As Object = Nothing,
                                 Optional ByRef RechnungsNr295 As Object = Nothing,
                                 Optional ByRef Verschlüsselung As Object = Nothing,
                                 Optional ByRef IsQuittung As Object = Nothing,
                                 Optional ByRef Fortschreibung3011 As Object = Nothing,
                                 Optional ByRef viaRZverschlüsseln As Object = Nothing,
                                 Optional ByRef DateiReferenzNummer As Object = Nothing,
                                 Optional ByRef PrüfungMitKVDatenWiederholen As Object = Nothing,
                                 Optional ByRef IsPositivQuittung As Object = Nothing,
                                 Optional ByRef D2DUserID As Object = Nothing,
                                 Optional ByRef UserPIN As Object = Nothing,
                                 Optional ByRef D2DÜbergabeVerzeichnis As Object = Nothing) Implements IInhausPartner.InhausPartnerLesen
      ' The 30 names follow the parameter list exactly, umlauts included. Zertifikat is the eighth
      ' entry here and has no counterpart in InhausPartnerSchreiben.
      Static argNames() As String = {"Nummer", "IK", "Typ", "RechenZentrum", "NachrichtenFilter", "Daueraufträge", "DateiGruppen", "Zertifikat", "KrankenhausGesellschaft3011", "KrankenhausGesellschaftL4L5", "KrankenhausGesellschaft302", "KrankenhausGesellschaftPKV", "KrankenhausGesellschaft3014", "KrankenhausGesellschaft105", "KrankenhausGesellschaft300", "KrankenhausGesellschaft21", "RechnungsNr302", "RechnungsNr105", "RechnungsNr300", "RechnungsNr295", "Verschlüsselung", "IsQuittung", "Fortschreibung3011", "viaRZverschlüsseln", "DateiReferenzNummer", "PrüfungMitKVDatenWiederholen", "IsPositivQuittung", "D2DUserID", "UserPIN", "D2DÜbergabeVerzeichnis"}
      Try
         ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "InhausPartnerLesen", argNames, Nummer, IK, Typ, RechenZentrum, NachrichtenFilter, Daueraufträge, DateiGruppen, Zertifikat, KrankenhausGesellschaft3011, KrankenhausGesellschaftL4L5, KrankenhausGesellschaft302, KrankenhausGesellschaftPKV, KrankenhausGesellschaft3014, KrankenhausGesellschaft105, KrankenhausGesellschaft300, KrankenhausGesellschaft21, RechnungsNr302, RechnungsNr105, RechnungsNr300, RechnungsNr295, Verschlüsselung, IsQuittung, Fortschreibung3011, viaRZverschlüsseln, DateiReferenzNummer, PrüfungMitKVDatenWiederholen, IsPositivQuittung, D2DUserID, UserPIN, D2DÜbergabeVerzeichnis)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' Counterpart of InhausPartnerLesen with 29 parameters, because Zertifikat is absent. Only
   ''' Nummer is ByRef, so only a value written back into Nummer reaches the caller; every other
   ''' field goes by value. The helper name therefore starts with rv and continues with ByVal v
   ''' pairs.
   ''' </summary>
   Public Sub InhausPartnerSchreiben(Optional ByRef Nummer As Object = Nothing,
                                     Optional ByVal IK As Object = Nothing,
                                     Optional ByVal Typ As Object = Nothing,
                                     Optional ByVal RechenZentrum As Object = Nothing,
                                     Optional ByVal NachrichtenFilter As Object = Nothing,
                                     Optional ByVal Daueraufträge As Object = Nothing,
                                     Optional ByVal DateiGruppen As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft3011 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaftL4L5 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft302 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaftPKV As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft3014 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft105 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft300 As Object = Nothing,
                                     Optional ByVal KrankenhausGesellschaft21 As Object = Nothing,
                                     Optional ByVal RechnungsNr302 As Object = Nothing,
                                     Optional ByVal RechnungsNr105 As Object = Nothing,
                                     Optional ByVal RechnungsNr300 As Object = Nothing,
                                     Optional ByVal RechnungsNr295 As Object = Nothing,
                                     Optional ByVal Verschlüsselung As Object = Nothing,
                                     Optional ByVal IsQuittung As Object = Nothing,
                                     Optional ByVal Fortschreibung3011 As Object = Nothing,
                                     Optional ByVal viaRZverschlüsseln As Object = Nothing,
                                     Optional ByVal DateiReferenzNummer As Object = Nothing,
                                     Optional ByVal PrüfungMitKVDatenWiederholen As Object = Nothing,
                                     Optional ByVal IsPositivQuittung As Object = Nothing,
                                     Optional ByVal D2DUserID As Object = Nothing,
                                     Optional ByVal UserPIN As Object = Nothing,
                                     Optional ByVal D2DÜbergabeVerzeichnis As Object = Nothing) Implements IInhausPartner.InhausPartnerSchreiben
      Static argNames() As String = {"Nummer", "IK", "Typ", "RechenZentrum", "NachrichtenFilter", "Daueraufträge", "DateiGruppen", "KrankenhausGesellschaft3011", "KrankenhausGesellschaftL4L5", "KrankenhausGesellschaft302", "KrankenhausGesellschaftPKV", "KrankenhausGesellschaft3014", "KrankenhausGesellschaft105", "KrankenhausGesellschaft300", "KrankenhausGesellschaft21", "RechnungsNr302", "RechnungsNr105", "RechnungsNr300", "RechnungsNr295", "Verschlüsselung", "IsQuittung", "Fortschreibung3011", "viaRZverschlüsseln", "DateiReferenzNummer", "PrüfungMitKVDatenWiederholen", "IsPositivQuittung", "D2DUserID", "UserPIN", "D2DÜbergabeVerzeichnis"}
      Try
         ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "InhausPartnerSchreiben", argNames, Nummer, IK, Typ, RechenZentrum, NachrichtenFilter, Daueraufträge, DateiGruppen, KrankenhausGesellschaft3011, KrankenhausGesellschaftL4L5, KrankenhausGesellschaft302, KrankenhausGesellschaftPKV, KrankenhausGesellschaft3014, KrankenhausGesellschaft105, KrankenhausGesellschaft300, KrankenhausGesellschaft21, RechnungsNr302, RechnungsNr105, RechnungsNr300, RechnungsNr295, Verschlüsselung, IsQuittung, Fortschreibung3011, viaRZverschlüsseln, DateiReferenzNummer, PrüfungMitKVDatenWiederholen, IsPositivQuittung, D2DUserID, UserPIN, D2DÜbergabeVerzeichnis)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' Read on every access through get_Nummer and never cached here, so each read is its own remote
   ''' call.
   ''' </summary>
   Public ReadOnly Property Nummer As Integer Implements IInhausPartner.Nummer
      Get
         Static argNames() As String = {}
         Try
            ' fnl_ matches the Integer result, as in RowCount, AbsolutePosition and NummerZiehen.
            Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Being the Default property lets a caller write obj("Name") for obj.Feld("Name"). The getter
   ''' sends the field name to get_Feld. The setter sends the name and the new value to put_Feld.
   ''' Getter and setter each keep their own Static names array, because their argument lists
   ''' differ.
   ''' </summary>
   Default Public Property Feld(ByVal sFeldName As String) As Object Implements IInhausPartner.Feld
      Get
         Static argNames() As String = {"sFeldName"}
         Try
            Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", argNames, sFeldName)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
      Set(ByVal value As Object)
         Static argNames() As String = {"sFeldName", "value"}
         Try
            ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", argNames, sFeldName, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only getters with no arguments,
   ''' each sent as a get_ operation.
   ''' </summary>
   Public ReadOnly Property ObjektKennung As Object Implements IInhausPartner.ObjektKennung
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   Public ReadOnly Property ObjektEintrag As String Implements IInhausPartner.ObjektEintrag
      Get
         Static argNames() As String = {}
         Try
            ' Unlike its neighbours this getter uses fns_ and is typed String rather than Object.
            Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   Public ReadOnly Property ObjektKriterien As Object Implements IInhausPartner.ObjektKriterien
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' sFelder is optional and untyped; if omitted it is sent as Nothing.
   ''' </summary>
   Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IInhausPartner.RecordSetAusgabe
      Static argNames() As String = {"sFelder"}
      Try
         Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", argNames, sFelder)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   Public Sub SchlüsselAbholen() Implements IInhausPartner.SchlüsselAbholen
      Static argNames() As String = {}
      Try
         ' The operation string spells ue where the member name has ü, unlike the umlaut argument
         ' names passed by InhausPartnerLesen.
         ClntOrbHelper.prc_(CheckRef(), "SchluesselAbholen", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub SchlüsselBeantragen() Implements IInhausPartner.SchlüsselBeantragen
      Static argNames() As String = {}
      Try
         ' Same ue spelling as in SchlüsselAbholen.
         ClntOrbHelper.prc_(CheckRef(), "SchluesselBeantragen", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' sKennung is a required String and is sent with the vs pair. The two optional Object arguments
   ''' are vv pairs and go as Nothing when omitted.
   ''' </summary>
   Public Sub DauerauftragSofortStarten(ByVal sKennung As String, Optional ByVal sService As Object = Nothing, Optional ByVal vParameter As Object = Nothing) Implements IInhausPartner.DauerauftragSofortStarten
      Static argNames() As String = {"sKennung", "sService", "vParameter"}
      Try
         ClntOrbHelper.prc_vsvvvv(CheckRef(), "DauerauftragSofortStarten", argNames, sKennung, sService, vParameter)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' OpenObject and CloseObject, like OpenRecordSet and CloseRecordSet, are plain forwards. This
   ''' class records no open or closed state, so calling them out of order is not detected here.
   ''' </summary>
   Public Sub OpenObject(ByVal sSessionId As String) Implements IInhausPartner.OpenObject
      Static argNames() As String = {"sSessionId"}
      Try
         ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", argNames, sSessionId)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub CloseObject() Implements IInhausPartner.CloseObject
      Static argNames() As String = {}
      Try
         ClntOrbHelper.prc_(CheckRef(), "CloseObject", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' All three arguments are optional Objects, bNoReadFirst included, so each omitted one is sent
   ''' as Nothing through prc_vvvvvv.
   ''' </summary>
   Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IInhausPartner.OpenRecordSet
      Static argNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
      Try
         ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", argNames, sWhere, sSortedBy, bNoReadFirst)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub CloseRecordSet() Implements IInhausPartner.CloseRecordSet
      Static argNames() As String = {}
      Try
         ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' A parameterized property. The setter sends sFelder and the value to put_RecordSet with the
   ''' same helper shape as Import, and the getter sends sFelder alone to get_RecordSet.
   ''' </summary>
   Public Property RecordSet(ByVal sFelder As Object) As Object Implements IInhausPartner.RecordSet
      Set(ByVal value As Object)
         Static argNames() As String = {"sFelder", "value"}
         Try
            ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", argNames, sFelder, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
      Get
         Static argNames() As String = {"sFelder"}
         Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", argNames, sFelder)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Same argument shape as RecordSetAusgabe and Export: a single optional Object, sent as Nothing
   ''' when omitted.
   ''' </summary>
   Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IInhausPartner.Objekt
      Static argNames() As String = {"sFelder"}
      Try
         Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", argNames, sFelder)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' No arguments; the list comes back as an untyped Object from get_Liste.
   ''' </summary>
   Public ReadOnly Property Liste As Object Implements IInhausPartner.Liste
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Feld is ByRef, matching the rs pair in fnv_rsvs, so the call may overwrite the caller's
   ''' field-name variable. Where is a ByVal String.
   ''' </summary>
   Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IInhausPartner.FeldLesen
      Static argNames() As String = {"Feld", "Where"}
      Try
         Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", argNames, Feld, Where)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' Same helper and argument shape as RecordSetLesen; only the operation string differs.
   ''' </summary>
   Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IInhausPartner.FelderLesen
      Static argNames() As String = {"Felder", "Where"}
      Try
         Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", argNames, Felder, Where)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IInhausPartner.RecordSetLesen
      Static argNames() As String = {"Felder", "Where"}
      Try
         Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", argNames, Felder, Where)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' The setter sends the Integer with the vl pair to put_AbsolutePosition, and the getter reads
   ''' it back with fnl_. The position is not stored here, so setting and then reading makes two
   ''' separate remote calls.
   ''' </summary>
   Public Property AbsolutePosition As Integer Implements IInhausPartner.AbsolutePosition
      Set(ByVal value As Integer)
         Static argNames() As String = {"value"}
         Try
            ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", argNames, value)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Set
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Queried remotely on every access through fnb_. A loop that tests EOF after each MoveNext
   ''' therefore costs two remote calls per step.
   ''' </summary>
   Public ReadOnly Property EOF As Boolean Implements IInhausPartner.EOF
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Read through get_RowCount on every access; no count is kept in this class.
   ''' </summary>
   Public ReadOnly Property RowCount As Integer Implements IInhausPartner.RowCount
      Get
         Static argNames() As String = {}
         Try
            Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", argNames)
         Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Returns the Integer from the NummerZiehen operation unchanged.
   ''' </summary>
   Public Function NummerZiehen() As Integer Implements IInhausPartner.NummerZiehen
      Static argNames() As String = {}
      Try
         Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Function

   ''' <summary>
   ''' Edit, AddNew and Update each forward one call. Nothing in this class buffers field changes
   ''' between them.
   ''' </summary>
   Public Sub Edit() Implements IInhausPartner.Edit
      Static argNames() As String = {}
      Try
         ClntOrbHelper.prc_(CheckRef(), "Edit", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' Nummer is an optional ByVal Object, so omitting it sends Nothing. Unlike
   ''' InhausPartnerSchreiben, no number is written back.
   ''' </summary>
   Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IInhausPartner.AddNew
      Static argNames() As String = {"Nummer"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "AddNew", argNames, Nummer)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub Update() Implements IInhausPartner.Update
      Static argNames() As String = {}
      Try
         ClntOrbHelper.prc_(CheckRef(), "Update", argNames)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' Same shape as AddNew: the optional Nummer is sent as Nothing when omitted.
   ''' </summary>
   Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IInhausPartner.Delete
      Static argNames() As String = {"Nummer"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "Delete", argNames, Nummer)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' nZeilen is a required Integer sent with the vl pair; KennungLesen is an optional Object.
   ''' </summary>
   Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IInhausPartner.Move
      Static argNames() As String = {"nZeilen", "KennungLesen"}
      Try
         ClntOrbHelper.prc_vlvv(CheckRef(), "Move", argNames, nZeilen, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
   ''' KennungLesen sent through prc_vv.
   ''' </summary>
   Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IInhausPartner.MoveFirst
      Static argNames() As String = {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", argNames, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IInhausPartner.MoveLast
      Static argNames() As String = {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", argNames, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IInhausPartner.MoveNext
      Static argNames() As String = {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", argNames, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IInhausPartner.MovePrevious
      Static argNames() As String = {"KennungLesen"}
      Try
         ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", argNames, KennungLesen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' The only argument is a required Integer, sent with the vl pair as in Move.
   ''' </summary>
   Public Sub Requery(ByVal nZeilen As Integer) Implements IInhausPartner.Requery
      Static argNames() As String = {"nZeilen"}
      Try
         ClntOrbHelper.prc_vl(CheckRef(), "Requery", argNames, nZeilen)
      Catch ex As PCSVBException
         Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
   End Sub

   ''' <summary>
   ''' The override only forwards to PCSObject, which lets the member be bound to
   ''' IInhausPartner.StringRef through Implements.
   ''' </summary>
   Public Overrides Property StringRef As String Implements IInhausPartner.StringRef
      Get
         Return MyBase.StringRef
      End Get
      Set(ByVal value As String)
         MyBase.StringRef = value
      End Set
   End Property

   ''' <summary>
   ''' Forwards to PCSObject like StringRef, for the same Implements binding to
   ''' IInhausPartner.NoDestroy.
   ''' </summary>
   Public Overrides Property NoDestroy As Boolean Implements IInhausPartner.NoDestroy
      Get
         Return MyBase.NoDestroy
      End Get
      Set(ByVal value As Boolean)
         MyBase.NoDestroy = value
      End Set
   End Property


   ''' <summary>
   ''' Typed snapshot of the InhausPartnerLesen output, with fields in that method's parameter
   ''' order. Numbers are Int32, flags are Boolean, IK and Typ are String, and the rest stay untyped
   ''' Objects exactly as returned. ComVisible(False) keeps the structure out of the COM view, and
   ''' Serializable allows formatters that honour the attribute to serialize it.
   ''' </summary>
   <Serializable>
  <ComVisible(False)>
   Public Structure Record
      Public Nummer As Int32

      Public IK As String

      Public Typ As String

      Public RechenZentrum As Int32

      Public NachrichtenFilter As Object

      Public Daueraufträge As Object

      Public DateiGruppen As Object

      ''' <summary>
      ''' Filled by RecordLesen but never sent by RecordSchreiben, because InhausPartnerSchreiben
      ''' has no such parameter. Changing it in a Record has no effect on a write.
      ''' </summary>
      Public Zertifikat As Object

      Public KrankenhausGesellschaft3011 As Int32

      Public KrankenhausGesellschaftL4L5 As Int32

      Public KrankenhausGesellschaft302 As Int32

      Public KrankenhausGesellschaftPKV As Int32

      Public KrankenhausGesellschaft3014 As Int32

      Public KrankenhausGesellschaft105 As Int32

      Public KrankenhausGesellschaft300 As Int32

      Public KrankenhausGesellschaft21 As Int32

      Public RechnungsNr302 As Int32

      Public RechnungsNr105 As Int32

      Public RechnungsNr300 As Int32

      Public RechnungsNr295 As Int32

      Public Verschlüsselung As Object

      Public IsQuittung As Boolean

      Public Fortschreibung3011 As Int32

      Public viaRZverschlüsseln As Boolean

      Public DateiReferenzNummer As Object

      Public PrüfungMitKVDatenWiederholen As Boolean

      Public IsPositivQuittung As Boolean

      Public D2DUserID As Object

      Public UserPIN As Object

      Public D2DÜbergabeVerzeichnis As Object
   End Structure

   'Return the method arguments corresponding to a record
   <ComVisible(False)>
  Public Function RecordLesen() As Record
      ' New Object(29) makes 30 slots, indices 0 to 29, one per InhausPartnerLesen parameter. All
      ' start as Nothing, so a slot the call does not fill stays Nothing.
      Dim I_listParams() As Object = New Object(29) {}

      ' Array elements are variables, so passing them ByRef lets the call write each value
      ' straight into its slot. The index equals the parameter position; for example, index 7
      ' receives Zertifikat.
      InhausPartnerLesen(I_listParams(0), I_listParams(1), I_listParams(2), I_listParams(3), I_listParams(4), I_listParams(5), I_listParams(6), I_listParams(7), I_listParams(8), I_listParams(9), I_listParams(10), I_listParams(11), I_listParams(12), I_listParams(13), I_listParams(14), I_listParams(15), I_listParams(16), I_listParams(17), I_listParams(18), I_listParams(19), I_listParams(20), I_listParams(21), I_listParams(22), I_listParams(23), I_listParams(24), I_listParams(25), I_listParams(26), I_listParams(27), I_listParams(28), I_listParams(29))

      ' Convert turns Nothing into 0, an empty string or False, so an unfilled slot gives 0 rather
      ' than an error. A numeric string such as "42" parses to 42, and a Double such as 2.5 rounds
      ' to the even value 2. A non-numeric string throws FormatException and DBNull throws
      ' InvalidCastException; neither is wrapped into a COMException. Object slots are copied
      ' through without conversion.
      Return New Record With {
        .Nummer = Convert.ToInt32(I_listParams(0)),
        .IK = Convert.ToString(I_listParams(1)),
        .Typ = Convert.ToString(I_listParams(2)),
        .RechenZentrum = Convert.ToInt32(I_listParams(3)),
        .NachrichtenFilter = I_listParams(4),
        .Daueraufträge = I_listParams(5),
        .DateiGruppen = I_listParams(6),
        .Zertifikat = I_listParams(7),
        .KrankenhausGesellschaft3011 = Convert.ToInt32(I_listParams(8)),
        .KrankenhausGesellschaftL4L5 = Convert.ToInt32(I_listParams(9)),
        .KrankenhausGesellschaft302 = Convert.ToInt32(I_listParams(10)),
        .KrankenhausGesellschaftPKV = Convert.ToInt32(I_listParams(11)),
        .KrankenhausGesellschaft3014 = Convert.ToInt32(I_listParams(12)),
        .KrankenhausGesellschaft105 = Convert.ToInt32(I_listParams(13)),
        .KrankenhausGesellschaft300 = Convert.ToInt32(I_listParams(14)),
        .KrankenhausGesellschaft21 = Convert.ToInt32(I_listParams(15)),
        .RechnungsNr302 = Convert.ToInt32(I_listParams(16)),
        .RechnungsNr105 = Convert.ToInt32(I_listParams(17)),
        .RechnungsNr300 = Convert.ToInt32(I_listParams(18)),
        .RechnungsNr295 = Convert.ToInt32(I_listParams(19)),
        .Verschlüsselung = I_listParams(20),
        .IsQuittung = Convert.ToBoolean(I_listParams(21)),
        .Fortschreibung3011 = Convert.ToInt32(I_listParams(22)),
        .viaRZverschlüsseln = Convert.ToBoolean(I_listParams(23)),
        .DateiReferenzNummer = I_listParams(24),
        .PrüfungMitKVDatenWiederholen = Convert.ToBoolean(I_listParams(25)),
        .IsPositivQuittung = Convert.ToBoolean(I_listParams(26)),
        .D2DUserID = I_listParams(27),
        .UserPIN = I_listParams(28),
        .D2DÜbergabeVerzeichnis = I_listParams(29)
      }
   End Function

   'Return the Nummer from generated PCS method InhausPartnerSchreiben
  <ComVisible(False)>
  Public Function RecordSchreiben(ByVal r As Record) As Integer
      ' Nummer is copied into an Object local because InhausPartnerSchreiben takes it ByRef as
      ' Object. r is a ByVal copy of the caller's structure, so the caller's Record keeps its old
      ' Nummer whatever the call writes back.
      Dim Nummer As Object = r.Nummer

      ' Zertifikat is skipped, and the other 28 fields follow the Schreiben parameter order. Int32
      ' and Boolean values are boxed into the ByVal Object parameters.
      InhausPartnerSchreiben(Nummer, r.IK, r.Typ, r.RechenZentrum, r.NachrichtenFilter, r.Daueraufträge, r.DateiGruppen, r.KrankenhausGesellschaft3011, r.KrankenhausGesellschaftL4L5, r.KrankenhausGesellschaft302, r.KrankenhausGesellschaftPKV, r.KrankenhausGesellschaft3014, r.KrankenhausGesellschaft105, r.KrankenhausGesellschaft300, r.KrankenhausGesellschaft21, r.RechnungsNr302, r.RechnungsNr105, r.RechnungsNr300, r.RechnungsNr295, r.Verschlüsselung, r.IsQuittung, r.Fortschreibung3011, r.viaRZverschlüsseln, r.DateiReferenzNummer, r.PrüfungMitKVDatenWiederholen, r.IsPositivQuittung, r.D2DUserID, r.UserPIN, r.D2DÜbergabeVerzeichnis)

      ' The result is whatever the local holds after the call. If the call leaves it unchanged, a
      ' Record with Nummer 12 returns 12.
      Return Convert.ToInt32(Nummer)
   End Function
End Class
