' Wraps a remote object type behind a COM-visible class. Nearly every public member forwards to a
' helper inherited from PCSObject, passing CheckRef, the remote operation name as a string, an
' array of argument names and then the arguments themselves. The helper's result is handed back to
' the caller. Any PCSVBException it raises is rethrown as a COMException whose HRESULT is
' -2146828288 plus the exception's number. The class interface is suppressed, so COM clients reach
' these members only through IObjektTyp, whose private implementations at the end call the public
' members. No state is kept here beyond the per-instance argument-name arrays, so nothing in this
' class ties one call, such as OpenRecordSet, to a later one, such as MoveNext.
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM sees no generated interface
''' for the public members; IObjektTyp is the default interface. A member added to this class
''' therefore stays invisible to COM until it is also declared on IObjektTyp and forwarded in the
''' interface region below. The Guid and ProgId fix the COM registration identity, so changing
''' either one breaks clients that are bound to the registered values.
''' </summary>
<ComVisible(True), _
 Guid("9BB451F3-9051-5DE5-A5F4-532A2E29641F"), _
 ProgId("PriteRia.ObjektTyp"), _
 ComDefaultInterface(GetType(IObjektTyp)), _
 ClassInterface(ClassInterfaceType.None)> _
Public NotInheritable Class ObjektTyp
    Inherits PCSObject
    Implements IObjektTyp

    ''' <summary>
    ''' Constant returned by getId, so every instance reports the same type identifier.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/ObjektTyp:1.0"
    ''' <summary>
    ''' Constant returned by the ClassName override; it is unrelated to the remote KlassenName value
    ''' further down.
    ''' </summary>
    Const _sClassName As String = "ObjektTyp"

    ''' <summary>
    ''' Returns sTypeId unchanged. Because this is an override, base-class code that calls getId
    ''' receives this constant for every ObjektTyp instance.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Returns the local constant _sClassName with no remote call. Because it is Protected, only
    ''' PCSObject and this class can read it.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Has no As clause, so it is typed Object. The getter yields whatever fnv_ returns for the
    ''' remote getter "get_ExportListe", which is called with no arguments.
    ''' </summary>
    Public ReadOnly Property ExportListe()
        Get
            ' A Static local in an instance member is created once per ObjektTyp instance and
            ' reused on later calls, so the name list is not rebuilt on each access. It is empty
            ' because the remote getter takes no arguments.
            Static vArgNames() As String = {}
            Try
                ExportListe = fnv_(CheckRef, "get_ExportListe", vArgNames)
                ' Exit Property returns the value just assigned to the property name. The success
                ' path always leaves here, before the Catch block.
                Exit Property
            Catch ex As PCSVBException
                ' Error numbers are offset by a fixed base, so a PCSVBException with number 5
                ' becomes a COMException with HRESULT -2146828283, and p_description becomes its
                ' message. Only PCSVBException is caught; any other exception type reaches the
                ' caller unchanged.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same read-only shape as ExportListe but addresses "get_ImportListe". The result is untyped,
    ''' so callers must inspect what comes back themselves.
    ''' </summary>
    Public ReadOnly Property ImportListe()
        Get
            Static vArgNames() As String = {}
            Try
                ImportListe = fnv_(CheckRef, "get_ImportListe", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Untyped read of "get_DruckListe". Whether such a list exists is reported separately by
    ''' DruckListeExistiert, which is its own remote call.
    ''' </summary>
    Public ReadOnly Property DruckListe()
        Get
            Static vArgNames() As String = {}
            Try
                DruckListe = fnv_(CheckRef, "get_DruckListe", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' isStruktur is optional and untyped. When it is omitted, Nothing is still forwarded as the
    ''' single argument, next to the single name "isStruktur" in vArgNames.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        Static vArgNames() As String = {"isStruktur"}
        Try
            Export = fnv_vv(CheckRef, "Export", vArgNames, isStruktur)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Forwards to the remote operation named "_Import", not "Import". That string, not the method
    ''' name, addresses the remote side, so renaming this method must leave it alone. vDummy is
    ''' always sent, as Nothing when the caller omits it.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        Static vArgNames() As String = {"vVorgabe", "vDummy"}
        Try
            prc_vvvv(CheckRef, "_Import", vArgNames, vVorgabe, vDummy)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' A Function with no As clause returns Object. This one reads the remote "ObjektLeseFelder"
    ''' with no arguments. ObjektLeseFelderAnzahl further down is a separate remote call, so the
    ''' count is not derived from this result.
    ''' </summary>
    Public Function ObjektLeseFelder()
        Static vArgNames() As String = {}
        Try
            ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Nothing is cached on this instance, so every call reaches the remote "ObjektSchreibFelder"
    ''' again and returns whatever comes back at that moment.
    ''' </summary>
    Public Function ObjektSchreibFelder()
        Static vArgNames() As String = {}
        Try
            ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Untyped read of "ObjektIdentifikationsFelder" with no arguments, following the same
    ''' forwarding and error-mapping pattern as its two neighbours.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder()
        Static vArgNames() As String = {}
        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All seven parameters are Optional and ByRef, so a caller passes only the variables it wants
    ''' filled. They are handed to prc_rvrvrvrvrvrvrv by reference, which is the path by which
    ''' values from the remote read can reach the caller's variables. RecordLesen below relies on
    ''' this: it passes array slots and reads them after the call.
    ''' </summary>
    Public Sub ObjektTypLesen( _
     Optional ByRef nNummer As Object = Nothing, _
     Optional ByRef sKennung As Object = Nothing, _
     Optional ByRef sBezeichnung As Object = Nothing, _
     Optional ByRef sKlassenName As Object = Nothing, _
     Optional ByRef bImportExistiert As Object = Nothing, _
     Optional ByRef bExportExistiert As Object = Nothing, _
     Optional ByRef bDruckListeExistiert As Object = Nothing _
     )
        ' Keep this list in the same order as the arguments passed to the helper below, because
        ' the names and the values are handed over side by side.
        Static vArgNames() As String = { _
         "nNummer", _
         "sKennung", _
         "sBezeichnung", _
         "sKlassenName", _
         "bImportExistiert", _
         "bExportExistiert", _
         "bDruckListeExistiert" _
         }
        Try
            ' The remote operation name matches the method name here. Omitted parameters are
            ' forwarded as their Nothing defaults.
            prc_rvrvrvrvrvrvrv(CheckRef, "ObjektTypLesen", vArgNames, _
             nNummer, _
             sKennung, _
             sBezeichnung, _
             sKlassenName, _
             bImportExistiert, _
             bExportExistiert, _
             bDruckListeExistiert _
             )
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches all four audit values in one remote call. The read-only properties ZeitHinzugefügt,
    ''' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert each query their own getter, so
    ''' reading all four that way costs four round trips.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen( _
     Optional ByRef sZeitHinzugefügt As Object = Nothing, _
     Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
     Optional ByRef sZeitModifiziert As Object = Nothing, _
     Optional ByRef sBenutzerModifiziert As Object = Nothing _
     )
        ' These argument names keep the umlaut, while the single-value getters below address names
        ' spelled with "ue". The two spellings are separate strings and must each match what the
        ' remote side expects.
        Static vArgNames() As String = { _
         "sZeitHinzugefügt", _
         "sBenutzerHinzugefügt", _
         "sZeitModifiziert", _
         "sBenutzerModifiziert" _
         }
        Try
            prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", vArgNames, _
             sZeitHinzugefügt, _
             sBenutzerHinzugefügt, _
             sZeitModifiziert, _
             sBenutzerModifiziert _
             )
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart to ObjektTypLesen without nNummer, so the number cannot be set through this
    ''' call. The parameters are ByVal, so nothing flows back to the caller, and any omitted
    ''' parameter reaches the helper as Nothing.
    ''' </summary>
    Public Sub ObjektTypSchreiben( _
     Optional ByVal sKennung As Object = Nothing, _
     Optional ByVal sBezeichnung As Object = Nothing, _
     Optional ByVal sKlassenName As Object = Nothing, _
     Optional ByVal bImportExistiert As Object = Nothing, _
     Optional ByVal bExportExistiert As Object = Nothing, _
     Optional ByVal bDruckListeExistiert As Object = Nothing _
     )
        ' Six names for the six writable attributes, in the same order as the arguments passed to
        ' prc_vvvvvvvvvvvv below.
        Static vArgNames() As String = { _
         "sKennung", _
         "sBezeichnung", _
         "sKlassenName", _
         "bImportExistiert", _
         "bExportExistiert", _
         "bDruckListeExistiert" _
         }
        Try
            ' The remote operation name equals the method name. RecordSchreiben at the end of the
            ' class funnels its writes through here as well.
            prc_vvvvvvvvvvvv(CheckRef, "ObjektTypSchreiben", vArgNames, _
             sKennung, _
             sBezeichnung, _
             sKlassenName, _
             bImportExistiert, _
             bExportExistiert, _
             bDruckListeExistiert _
             )
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only; no put_Nummer exists in this class. Apart from ObjektTypLesen, AddNew is the only
    ''' member that takes an nNummer argument.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static vArgNames() As String = {}
            Try
                Nummer = fnl_(CheckRef, "get_Nummer", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The property name contains an umlaut, but the remote getter is spelled
    ''' "get_ZeitHinzugefuegt". Keep that string as it is when renaming or moving this property.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt() As String
        Get
            Static vArgNames() As String = {}
            Try
                ZeitHinzugefügt = fns_(CheckRef, "get_ZeitHinzugefuegt", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same spelling split as ZeitHinzugefügt: the remote getter is "get_BenutzerHinzugefuegt".
    ''' </summary>
    Public ReadOnly Property BenutzerHinzugefügt() As String
        Get
            Static vArgNames() As String = {}
            Try
                BenutzerHinzugefügt = fns_(CheckRef, "get_BenutzerHinzugefuegt", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Plain ASCII name on both sides, read through fns_ with no arguments.
    ''' </summary>
    Public ReadOnly Property ZeitModifiziert() As String
        Get
            Static vArgNames() As String = {}
            Try
                ZeitModifiziert = fns_(CheckRef, "get_ZeitModifiziert", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string with no setter here; the value can be written neither directly nor through
    ''' ObjektTypSchreiben.
    ''' </summary>
    Public ReadOnly Property BenutzerModifiziert() As String
        Get
            Static vArgNames() As String = {}
            Try
                BenutzerModifiziert = fns_(CheckRef, "get_BenutzerModifiziert", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-write property. Get calls "get_Kennung" through fns_; Set calls "put_Kennung" through
    ''' prc_vs under the single argument name "value". Get and Set each own a separate Static array,
    ''' so the empty list and the one-name list never share storage.
    ''' </summary>
    Public Property Kennung() As String
        Get
            Static vArgNames() As String = {}
            Try
                Kennung = fns_(CheckRef, "get_Kennung", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static vArgNames() As String = {"value"}
            Try
                prc_vs(CheckRef, "put_Kennung", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same getter/setter pairing as Kennung, using "get_Bezeichnung" and "put_Bezeichnung". It can
    ''' also be written as the sBezeichnung argument of ObjektTypSchreiben.
    ''' </summary>
    Public Property Bezeichnung() As String
        Get
            Static vArgNames() As String = {}
            Try
                Bezeichnung = fns_(CheckRef, "get_Bezeichnung", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static vArgNames() As String = {"value"}
            Try
                prc_vs(CheckRef, "put_Bezeichnung", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Distinct from the protected ClassName above: ClassName returns a local constant, whereas
    ''' this property reads and writes a remote value.
    ''' </summary>
    Public Property KlassenName() As String
        Get
            Static vArgNames() As String = {}
            Try
                KlassenName = fns_(CheckRef, "get_KlassenName", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static vArgNames() As String = {"value"}
            Try
                prc_vs(CheckRef, "put_KlassenName", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean flag with its own remote getter and setter. It can also be set in bulk through the
    ''' bImportExistiert argument of ObjektTypSchreiben.
    ''' </summary>
    Public Property ImportExistiert() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                ImportExistiert = fnb_(CheckRef, "get_ImportExistiert", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static vArgNames() As String = {"value"}
            Try
                ' The setter passes a typed Boolean to prc_vb, whereas ObjektTypSchreiben passes
                ' the same flag boxed as Object.
                prc_vb(CheckRef, "put_ImportExistiert", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ImportExistiert, using "get_ExportExistiert" and "put_ExportExistiert".
    ''' </summary>
    Public Property ExportExistiert() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                ExportExistiert = fnb_(CheckRef, "get_ExportExistiert", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static vArgNames() As String = {"value"}
            Try
                prc_vb(CheckRef, "put_ExportExistiert", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same pattern again, using "get_DruckListeExistiert" and "put_DruckListeExistiert".
    ''' </summary>
    Public Property DruckListeExistiert() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                DruckListeExistiert = fnb_(CheckRef, "get_DruckListeExistiert", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static vArgNames() As String = {"value"}
            Try
                prc_vb(CheckRef, "put_DruckListeExistiert", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so obj("Name") in VB reads or writes a field by name, and both accessors
    ''' are untyped. The getter sends sFeldName alone. The setter sends sFeldName followed by value,
    ''' matching its two-entry name list.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String)
        Get
            Static vArgNames() As String = {"sFeldName"}
            Try
                Feld = fnv_vs(CheckRef, "get_Feld", vArgNames, sFeldName)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value)
            Static vArgNames() As String = {"sFeldName", "value"}
            Try
                ' The field name travels first and the new value second, in the order of the names
                ' in vArgNames.
                prc_vsvv(CheckRef, "put_Feld", vArgNames, sFeldName, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Untyped, unlike ObjektEintrag below, which is declared String. The value is returned as fnv_
    ''' delivers it.
    ''' </summary>
    Public ReadOnly Property ObjektKennung()
        Get
            Static vArgNames() As String = {}
            Try
                ObjektKennung = fnv_(CheckRef, "get_ObjektKennung", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed String read of "get_ObjektEintrag".
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static vArgNames() As String = {}
            Try
                ObjektEintrag = fns_(CheckRef, "get_ObjektEintrag", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Untyped read of "get_ObjektKriterien" with no arguments.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien()
        Get
            Static vArgNames() As String = {}
            Try
                ObjektKriterien = fnv_(CheckRef, "get_ObjektKriterien", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and untyped, so a caller may pass any value or omit it; an omitted value
    ''' is forwarded as Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static vArgNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = fnv_vv(CheckRef, "RecordSetAusgabe", vArgNames, sFelder)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is the only argument, and nothing here stores it. CloseObject below sends no
    ''' arguments, so whatever links the two calls is kept outside this class.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static vArgNames() As String = {"sSessionId"}
        Try
            prc_vs(CheckRef, "OpenObject", vArgNames, sSessionId)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments and no local cleanup. The instance stays usable as far as this class is
    ''' concerned.
    ''' </summary>
    Public Sub CloseObject()
        Static vArgNames() As String = {}
        Try
            prc_(CheckRef, "CloseObject", vArgNames)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and untyped. Omitted ones are forwarded as Nothing in their
    ''' fixed positions: sWhere, then sSortedBy, then bNoReadFirst.
    ''' </summary>
    Public Sub OpenRecordSet( _
     Optional ByVal sWhere As Object = Nothing, _
     Optional ByVal sSortedBy As Object = Nothing, _
     Optional ByVal bNoReadFirst As Object = Nothing _
     )
        Static vArgNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            prc_vvvvvv(CheckRef, "OpenRecordSet", vArgNames, sWhere, sSortedBy, bNoReadFirst)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the operation name. No local record-set state is cleared, because none is held
    ''' here.
    ''' </summary>
    Public Sub CloseRecordSet()
        Static vArgNames() As String = {}
        Try
            prc_(CheckRef, "CloseRecordSet", vArgNames)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Typed Integer count from the remote "ObjektLeseFelderAnzahl", which is a separate call from
    ''' ObjektLeseFelder.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer
        Static vArgNames() As String = {}
        Try
            ObjektLeseFelderAnzahl = fnl_(CheckRef, "ObjektLeseFelderAnzahl", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Counterpart for the writable fields, read through fnl_ like the other Integer members.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer
        Static vArgNames() As String = {}
        Try
            ObjektSchreibFelderAnzahl = fnl_(CheckRef, "ObjektSchreibFelderAnzahl", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterized property whose sFelder has no type, so it is Object. Set is declared before
    ''' Get, which VB permits. Set sends sFelder then value under "put_RecordSet", while Get sends
    ''' only sFelder under "get_RecordSet".
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object
        Set(ByVal value As Object)
            Static vArgNames() As String = {"sFelder", "value"}
            Try
                prc_vvvv(CheckRef, "put_RecordSet", vArgNames, sFelder, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static vArgNames() As String = {"sFelder"}
            Try
                RecordSet = fnv_vv(CheckRef, "get_RecordSet", vArgNames, sFelder)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Optional sFelder is forwarded to the remote "Objekt", and the untyped result is returned to
    ''' the caller.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static vArgNames() As String = {"sFelder"}
        Try
            Objekt = fnv_vv(CheckRef, "Objekt", vArgNames, sFelder)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Untyped read of "get_Liste" with no arguments.
    ''' </summary>
    Public ReadOnly Property Liste()
        Get
            Static vArgNames() As String = {}
            Try
                Liste = fnv_(CheckRef, "get_Liste", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is declared ByRef and Where ByVal. Feld is handed straight to fnv_rsvs, so whether the
    ''' caller's variable can change depends on that helper's parameter.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static vArgNames() As String = {"Feld", "Where"}
        Try
            FeldLesen = fnv_rsvs(CheckRef, "FeldLesen", vArgNames, Feld, Where)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is untyped and Where is a String. Both are forwarded in that order to the remote
    ''' "FelderLesen".
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static vArgNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = fnv_vvvs(CheckRef, "FelderLesen", vArgNames, Felder, Where)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same argument shape as FelderLesen but addresses the distinct remote operation
    ''' "RecordSetLesen".
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static vArgNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = fnv_vvvs(CheckRef, "RecordSetLesen", vArgNames, Felder, Where)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Integer position. Get uses fnl_ and Set uses prc_vl with the name "value".
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static vArgNames() As String = {}
            Try
                AbsolutePosition = fnl_(CheckRef, "get_AbsolutePosition", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static vArgNames() As String = {"value"}
            Try
                prc_vl(CheckRef, "put_AbsolutePosition", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean read of "get_BOF". Like every property here it is fetched afresh on each access.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                BOF = fnb_(CheckRef, "get_BOF", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount further down are separate remote getters ("get_Count" and
    ''' "get_RowCount"), so neither is computed from the other here.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static vArgNames() As String = {}
            Try
                Count = fnl_(CheckRef, "get_Count", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean read of "get_EOF", fetched on each access; a loop that tests it calls the remote
    ''' side on every test.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                EOF = fnb_(CheckRef, "get_EOF", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only here; this class has no put_LockEdits.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                LockEdits = fnb_(CheckRef, "get_LockEdits", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three independent string getters with
    ''' no arguments.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static vArgNames() As String = {}
            Try
                NameEnvironment = fns_(CheckRef, "get_NameEnvironment", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String
        Get
            Static vArgNames() As String = {}
            Try
                NameConnection = fns_(CheckRef, "get_NameConnection", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String
        Get
            Static vArgNames() As String = {}
            Try
                NameRecordSet = fns_(CheckRef, "get_NameRecordSet", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single-precision position. Get goes through fnf_ and Set through prc_vf, the only
    ''' Single-typed pair in this class.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Static vArgNames() As String = {}
            Try
                PercentPosition = fnf_(CheckRef, "get_PercentPosition", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static vArgNames() As String = {"value"}
            Try
                prc_vf(CheckRef, "put_PercentPosition", vArgNames, value)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean read of "get_Restartable" with no arguments.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean
        Get
            Static vArgNames() As String = {}
            Try
                Restartable = fnb_(CheckRef, "get_Restartable", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer read of "get_RowCount", independent of Count above.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static vArgNames() As String = {}
            Try
                RowCount = fnl_(CheckRef, "get_RowCount", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared Integer rather than Boolean and read through fnl_, so callers get a number, not
    ''' True/False.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Static vArgNames() As String = {}
            Try
                Updatable = fnl_(CheckRef, "get_Updatable", vArgNames)
                Exit Property
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each call is a new remote request, and the returned Integer is not stored on this instance.
    ''' AddNew does not read it, so a caller that wants this number in a new record must pass it to
    ''' AddNew's nNummer.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static vArgNames() As String = {}
        Try
            NummerZiehen = fnl_(CheckRef, "NummerZiehen", vArgNames)
            Exit Function
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete forward without local checks. Calling Update without a prior
    ''' Edit or AddNew is therefore not prevented by this class.
    ''' </summary>
    Public Sub Edit()
        Static vArgNames() As String = {}
        Try
            prc_(CheckRef, "Edit", vArgNames)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and untyped. When it is omitted, Nothing is forwarded.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static vArgNames() As String = {"nNummer"}
        Try
            prc_vv(CheckRef, "AddNew", vArgNames, nNummer)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the operation name "Update", with no arguments.
    ''' </summary>
    Public Sub Update()
        Static vArgNames() As String = {}
        Try
            prc_(CheckRef, "Update", vArgNames)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the operation name "Delete". No local state is touched.
    ''' </summary>
    Public Sub Delete()
        Static vArgNames() As String = {}
        Try
            prc_(CheckRef, "Delete", vArgNames)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer and KennungLesen is optional and untyped. Both are forwarded
    ''' through prc_vlvv in that order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static vArgNames() As String = {"nZeilen", "KennungLesen"}
        Try
            prc_vlvv(CheckRef, "Move", vArgNames, nZeilen, KennungLesen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
    ''' KennungLesen argument forwarded through prc_vv.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static vArgNames() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, "MoveFirst", vArgNames, KennungLesen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst, addressing "MoveLast".
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static vArgNames() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, "MoveLast", vArgNames, KennungLesen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape, addressing "MoveNext". The EOF property must be read separately after the move.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static vArgNames() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, "MoveNext", vArgNames, KennungLesen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape, addressing "MovePrevious". The BOF property must be read separately after the
    ''' move.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static vArgNames() As String = {"KennungLesen"}
        Try
            prc_vv(CheckRef, "MovePrevious", vArgNames, KennungLesen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The only argument is a required Integer, forwarded through prc_vl, the same helper
    ''' AbsolutePosition's setter uses.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static vArgNames() As String = {"nZeilen"}
        Try
            prc_vl(CheckRef, "Requery", vArgNames, nZeilen)
            Exit Sub
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' This override only delegates to MyBase. IObjektTyp_StringRef forwards here, so the behavior
    ''' COM clients see is the base class's.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Also delegates to MyBase in both directions and backs IObjektTyp_NoDestroy.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#Region "Compatibility"
    ''' <summary>
    ''' Marked ComVisible(False), so it is usable only from .NET. Its seven fields mirror the
    ''' parameters of ObjektTypLesen, in the same order.
    ''' </summary>
    <Serializable()> _
    <ComVisible(False)> _
    Structure Record
        Public nNummer As Integer
        Public sKennung As String
        Public sBezeichnung As String
        Public sKlassenName As String
        Public bImportExistiert As Boolean
        Public bExportExistiert As Boolean
        Public bDruckListeExistiert As Boolean
    End Structure

    ''' <summary>
    ''' Hidden from COM. It builds a Record from one ObjektTypLesen call instead of seven property
    ''' reads.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' The declared upper bound is 6, so the array has seven slots, one per ByRef parameter,
        ' and each slot starts as Nothing.
        Dim vavObjektTyp(6) As Object
        ' Array elements passed to ByRef parameters are passed by reference in VB, so whatever
        ' ObjektTypLesen stores lands in these slots. A COMException from that call propagates out
        ' of RecordLesen.
        ObjektTypLesen(vavObjektTyp(0), vavObjektTyp(1), vavObjektTyp(2), vavObjektTyp(3), _
            vavObjektTyp(4), vavObjektTyp(5), vavObjektTyp(6))
        ' Convert.ToInt32 turns Nothing into 0 and a numeric string such as "12" into 12, and
        ' rounds a Double 2.5 to 2 (to even). It throws OverflowException beyond the Int32 range,
        ' and that exception is not mapped to a COMException.
        RecordLesen.nNummer = Convert.ToInt32(vavObjektTyp(0))
        ' Convert.ToString yields an empty string for a slot left as Nothing, never a null
        ' reference.
        RecordLesen.sKennung = Convert.ToString(vavObjektTyp(1))
        RecordLesen.sBezeichnung = Convert.ToString(vavObjektTyp(2))
        RecordLesen.sKlassenName = Convert.ToString(vavObjektTyp(3))
        ' Convert.ToBoolean yields False for Nothing, False for a numeric 0 and True for any other
        ' number. It throws FormatException for a string other than "True" or "False", ignoring
        ' case.
        RecordLesen.bImportExistiert = Convert.ToBoolean(vavObjektTyp(4))
        RecordLesen.bExportExistiert = Convert.ToBoolean(vavObjektTyp(5))
        RecordLesen.bDruckListeExistiert = Convert.ToBoolean(vavObjektTyp(6))
    End Function

    ''' <summary>
    ''' r.nNummer is ignored because ObjektTypSchreiben takes no number. The six other fields are
    ''' always supplied, so none reaches the remote side as an omitted Nothing, and the Booleans
    ''' arrive as boxed True or False.
    ''' </summary>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        ObjektTypSchreiben(r.sKennung, r.sBezeichnung, r.sKlassenName, r.bImportExistiert, r.bExportExistiert, r.bDruckListeExistiert)
    End Sub
#End Region

#Region "IObjektTyp interface"

    ''' <summary>
    ''' Explicit private implementations for IObjektTyp. COM calls arrive here and are forwarded to
    ''' the public members, so behavior changes belong in the public member only. The Object return
    ''' type matches the untyped public property.
    ''' </summary>
    Private ReadOnly Property IObjektTyp_ExportListe() As Object Implements IObjektTyp.ExportListe
        Get
            Return Me.ExportListe
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_ImportListe() As Object Implements IObjektTyp.ImportListe
        Get
            Return Me.ImportListe
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_DruckListe() As Object Implements IObjektTyp.DruckListe
        Get
            Return Me.DruckListe
        End Get
    End Property

    ''' <summary>
    ''' The optional argument is passed on as received, so an omitted isStruktur reaches Export as
    ''' Nothing.
    ''' </summary>
    Private Function IObjektTyp_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IObjektTyp.Export
        Return Me.Export(isStruktur)
    End Function

    ''' <summary>
    ''' Forwards both arguments. The remote name "_Import" is applied inside the public Import.
    ''' </summary>
    Private Sub IObjektTyp_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IObjektTyp.Import
        Me.Import(vVorgabe, vDummy)
    End Sub

    Private Function IObjektTyp_ObjektLeseFelder() As Object Implements IObjektTyp.ObjektLeseFelder
        Return Me.ObjektLeseFelder()
    End Function

    Private Function IObjektTyp_ObjektSchreibFelder() As Object Implements IObjektTyp.ObjektSchreibFelder
        Return Me.ObjektSchreibFelder()
    End Function

    Private Function IObjektTyp_ObjektIdentifikationsFelder() As Object Implements IObjektTyp.ObjektIdentifikationsFelder
        Return Me.ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The ByRef arguments are passed on by reference, so values written through the public
    ''' ObjektTypLesen reach the COM caller's variables.
    ''' </summary>
    Private Sub IObjektTyp_ObjektTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef sKlassenName As Object = Nothing, Optional ByRef bImportExistiert As Object = Nothing, Optional ByRef bExportExistiert As Object = Nothing, Optional ByRef bDruckListeExistiert As Object = Nothing) Implements IObjektTyp.ObjektTypLesen
        Me.ObjektTypLesen(nNummer, sKennung, sBezeichnung, sKlassenName, bImportExistiert, bExportExistiert, bDruckListeExistiert)
    End Sub

    Private Sub IObjektTyp_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IObjektTyp.ModifikationsNachweisLesen
        Me.ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' ByVal arguments are forwarded in the same order. Omitted ones arrive as Nothing at
    ''' ObjektTypSchreiben.
    ''' </summary>
    Private Sub IObjektTyp_ObjektTypSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal sKlassenName As Object = Nothing, Optional ByVal bImportExistiert As Object = Nothing, Optional ByVal bExportExistiert As Object = Nothing, Optional ByVal bDruckListeExistiert As Object = Nothing) Implements IObjektTyp.ObjektTypSchreiben
        Me.ObjektTypSchreiben(sKennung, sBezeichnung, sKlassenName, bImportExistiert, bExportExistiert, bDruckListeExistiert)
    End Sub

    ''' <summary>
    ''' Read-only on the interface as well; there is no setter to forward.
    ''' </summary>
    Private ReadOnly Property IObjektTyp_Nummer() As Integer Implements IObjektTyp.Nummer
        Get
            Return Me.Nummer
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the umlaut-named public property, whose remote getter uses the "ue" spelling.
    ''' </summary>
    Private ReadOnly Property IObjektTyp_ZeitHinzugefügt() As String Implements IObjektTyp.ZeitHinzugefügt
        Get
            Return Me.ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_BenutzerHinzugefügt() As String Implements IObjektTyp.BenutzerHinzugefügt
        Get
            Return Me.BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_ZeitModifiziert() As String Implements IObjektTyp.ZeitModifiziert
        Get
            Return Me.ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_BenutzerModifiziert() As String Implements IObjektTyp.BenutzerModifiziert
        Get
            Return Me.BenutzerModifiziert
        End Get
    End Property

    ''' <summary>
    ''' Get and Set both go through the public Kennung property, so each direction maps to its own
    ''' remote getter or setter.
    ''' </summary>
    Private Property IObjektTyp_Kennung() As String Implements IObjektTyp.Kennung
        Get
            Return Me.Kennung
        End Get
        Set(ByVal value As String)
            Me.Kennung = value
        End Set
    End Property

    Private Property IObjektTyp_Bezeichnung() As String Implements IObjektTyp.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(ByVal value As String)
            Me.Bezeichnung = value
        End Set
    End Property

    Private Property IObjektTyp_KlassenName() As String Implements IObjektTyp.KlassenName
        Get
            Return Me.KlassenName
        End Get
        Set(ByVal value As String)
            Me.KlassenName = value
        End Set
    End Property

    Private Property IObjektTyp_ImportExistiert() As Boolean Implements IObjektTyp.ImportExistiert
        Get
            Return Me.ImportExistiert
        End Get
        Set(ByVal value As Boolean)
            Me.ImportExistiert = value
        End Set
    End Property

    Private Property IObjektTyp_ExportExistiert() As Boolean Implements IObjektTyp.ExportExistiert
        Get
            Return Me.ExportExistiert
        End Get
        Set(ByVal value As Boolean)
            Me.ExportExistiert = value
        End Set
    End Property

    Private Property IObjektTyp_DruckListeExistiert() As Boolean Implements IObjektTyp.DruckListeExistiert
        Get
            Return Me.DruckListeExistiert
        End Get
        Set(ByVal value As Boolean)
            Me.DruckListeExistiert = value
        End Set
    End Property

    ''' <summary>
    ''' The indexer argument is passed through unchanged for both reading and writing. A COM
    ''' client's default-member access lands here and then reaches the public Default property Feld.
    ''' </summary>
    Private Property IObjektTyp_Feld(ByVal sFeldName As String) As Object Implements IObjektTyp.Feld
        Get
            Return Me.Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            Me.Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IObjektTyp_ObjektKennung() As Object Implements IObjektTyp.ObjektKennung
        Get
            Return Me.ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_ObjektEintrag() As String Implements IObjektTyp.ObjektEintrag
        Get
            Return Me.ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_ObjektKriterien() As Object Implements IObjektTyp.ObjektKriterien
        Get
            Return Me.ObjektKriterien
        End Get
    End Property

    Private Function IObjektTyp_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IObjektTyp.RecordSetAusgabe
        Return Me.RecordSetAusgabe(sFelder)
    End Function

    Private Sub IObjektTyp_OpenObject(ByVal sSessionId As String) Implements IObjektTyp.OpenObject
        Me.OpenObject(sSessionId)
    End Sub

    Private Sub IObjektTyp_CloseObject() Implements IObjektTyp.CloseObject
        Me.CloseObject()
    End Sub

    Private Sub IObjektTyp_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IObjektTyp.OpenRecordSet
        Me.OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IObjektTyp_CloseRecordSet() Implements IObjektTyp.CloseRecordSet
        Me.CloseRecordSet()
    End Sub

    Private Function IObjektTyp_ObjektLeseFelderAnzahl() As Integer Implements IObjektTyp.ObjektLeseFelderAnzahl
        Return Me.ObjektLeseFelderAnzahl()
    End Function

    Private Function IObjektTyp_ObjektSchreibFelderAnzahl() As Integer Implements IObjektTyp.ObjektSchreibFelderAnzahl
        Return Me.ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' Both accessors forward sFelder unchanged. Set passes the new value into the public
    ''' parameterized RecordSet.
    ''' </summary>
    Private Property IObjektTyp_RecordSet(ByVal sFelder As Object) As Object Implements IObjektTyp.RecordSet
        Set(ByVal value As Object)
            Me.RecordSet(sFelder) = value
        End Set
        Get
            Return Me.RecordSet(sFelder)
        End Get
    End Property

    Private Function IObjektTyp_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IObjektTyp.Objekt
        Return Me.Objekt(sFelder)
    End Function

    Private ReadOnly Property IObjektTyp_Liste() As Object Implements IObjektTyp.Liste
        Get
            Return Me.Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef here too, and the public FeldLesen receives this parameter by reference.
    ''' </summary>
    Private Function IObjektTyp_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IObjektTyp.FeldLesen
        Return Me.FeldLesen(Feld, Where)
    End Function

    Private Function IObjektTyp_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IObjektTyp.FelderLesen
        Return Me.FelderLesen(Felder, Where)
    End Function

    Private Function IObjektTyp_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IObjektTyp.RecordSetLesen
        Return Me.RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' The Integer value is forwarded in both directions without change.
    ''' </summary>
    Private Property IObjektTyp_AbsolutePosition() As Integer Implements IObjektTyp.AbsolutePosition
        Get
            Return Me.AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            Me.AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IObjektTyp_BOF() As Boolean Implements IObjektTyp.BOF
        Get
            Return Me.BOF
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_Count() As Integer Implements IObjektTyp.Count
        Get
            Return Me.Count
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_EOF() As Boolean Implements IObjektTyp.EOF
        Get
            Return Me.EOF
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_LockEdits() As Boolean Implements IObjektTyp.LockEdits
        Get
            Return Me.LockEdits
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_NameEnvironment() As String Implements IObjektTyp.NameEnvironment
        Get
            Return Me.NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_NameConnection() As String Implements IObjektTyp.NameConnection
        Get
            Return Me.NameConnection
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_NameRecordSet() As String Implements IObjektTyp.NameRecordSet
        Get
            Return Me.NameRecordSet
        End Get
    End Property

    ''' <summary>
    ''' Forwards a Single in both directions, with no conversion at this layer.
    ''' </summary>
    Private Property IObjektTyp_PercentPosition() As Single Implements IObjektTyp.PercentPosition
        Get
            Return Me.PercentPosition
        End Get
        Set(ByVal value As Single)
            Me.PercentPosition = value
        End Set
    End Property

    Private ReadOnly Property IObjektTyp_Restartable() As Boolean Implements IObjektTyp.Restartable
        Get
            Return Me.Restartable
        End Get
    End Property

    Private ReadOnly Property IObjektTyp_RowCount() As Integer Implements IObjektTyp.RowCount
        Get
            Return Me.RowCount
        End Get
    End Property

    ''' <summary>
    ''' Returns the public Updatable's Integer, not a Boolean.
    ''' </summary>
    Private ReadOnly Property IObjektTyp_Updatable() As Integer Implements IObjektTyp.Updatable
        Get
            Return Me.Updatable
        End Get
    End Property

    ''' <summary>
    ''' Each call through the interface also triggers a fresh remote number request.
    ''' </summary>
    Private Function IObjektTyp_NummerZiehen() As Integer Implements IObjektTyp.NummerZiehen
        Return Me.NummerZiehen()
    End Function

    Private Sub IObjektTyp_Edit() Implements IObjektTyp.Edit
        Me.Edit()
    End Sub

    ''' <summary>
    ''' An omitted nNummer is forwarded as Nothing, the same as a direct call.
    ''' </summary>
    Private Sub IObjektTyp_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IObjektTyp.AddNew
        Me.AddNew(nNummer)
    End Sub

    Private Sub IObjektTyp_Update() Implements IObjektTyp.Update
        Me.Update()
    End Sub

    Private Sub IObjektTyp_Delete() Implements IObjektTyp.Delete
        Me.Delete()
    End Sub

    ''' <summary>
    ''' Forwards the required row count and the optional KennungLesen unchanged.
    ''' </summary>
    Private Sub IObjektTyp_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IObjektTyp.Move
        Me.Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IObjektTyp_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektTyp.MoveFirst
        Me.MoveFirst(KennungLesen)
    End Sub

    Private Sub IObjektTyp_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektTyp.MoveLast
        Me.MoveLast(KennungLesen)
    End Sub

    Private Sub IObjektTyp_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektTyp.MoveNext
        Me.MoveNext(KennungLesen)
    End Sub

    Private Sub IObjektTyp_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IObjektTyp.MovePrevious
        Me.MovePrevious(KennungLesen)
    End Sub

    ''' <summary>
    ''' Forwards the required Integer nZeilen unchanged to the public Requery.
    ''' </summary>
    Private Sub IObjektTyp_Requery(ByVal nZeilen As Integer) Implements IObjektTyp.Requery
        Me.Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Reaches the base-class StringRef through the public override, with no remote call.
    ''' </summary>
    Private Property IObjektTyp_StringRef() As String Implements IObjektTyp.StringRef
        Get
            Return Me.StringRef
        End Get
        Set(ByVal value As String)
            Me.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Reaches the base-class NoDestroy through the public override, with no remote call.
    ''' </summary>
    Private Property IObjektTyp_NoDestroy() As Boolean Implements IObjektTyp.NoDestroy
        Get
            Return Me.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            Me.NoDestroy = value
        End Set
    End Property

#End Region

End Class
