' Acts as a COM-visible client proxy in which every member forwards its call to a remote object
' through ClntOrbHelper, passing the target from CheckRef(), an operation name string and a list
' of parameter names paired with the argument values. No data is held locally: each getter, setter
' and method makes its own round trip, and any PCSVBException is rethrown as a COMException whose
' code is offset from a fixed base. Most members carry Implements clauses, so COM clients reach
' them through IDauerauftrag. The Record structure and the RecordLesen and RecordSchreiben helpers
' give .NET callers a typed view over the untyped 16-value read call and the 15-value write call.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' The fixed Guid and ProgId keep COM registration stable across builds. ClassInterfaceType.None
''' stops COM from generating a class interface, so COM clients see only implemented interfaces,
''' with IDauerauftrag as the default; members without an Implements clause can be reached only from
''' .NET code.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> <System.Runtime.InteropServices.Guid("C820829E-46D8-568F-BCEA-DF26945DC599"), System.Runtime.InteropServices.ProgId("PriteRia.Dauerauftrag"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(IDauerauftrag))> Public NotInheritable Class Dauerauftrag
	Inherits IXRORIOObject
    Implements IDauerauftrag

	''' <summary>
	''' getId returns this type identifier unchanged.
	''' </summary>
	Const sTypeId As String = "IDL:IXRORIO/Dauerauftrag:1.0"
	''' <summary>
	''' The ClassName override returns this name.
	''' </summary>
	Const _sClassName As String = "Dauerauftrag"

    ''' <summary>
    ''' The fields are declared in the same order as the parameters of DauerauftragLesen, so
    ''' RecordLesen can map pv(i) to the i-th field. ComVisible(False) keeps the structure out of
    ''' COM type information, which is why the two helpers that use it are hidden from COM as well.
    ''' </summary>
    <Serializable(), ComVisible(False)> Public Structure Record
        Dim Nummer As Integer
        Dim Typ As String
        Dim Kennung As String
        Dim ObjektNr As Integer
        Dim Bezeichnung As String
        Dim SperrKennzeichen As Boolean
        Dim StartZeitpunkt As Date
        Dim LetzterZeitpunkt As Date
        Dim ZeitBerechnung As String
        Dim Service As Integer
        Dim Parameter As Object
        ''' <summary>
        ''' Eingeplant is filled only when reading; DauerauftragSchreiben has no such parameter, so
        ''' RecordSchreiben ignores this field.
        ''' </summary>
        Dim Eingeplant As Boolean
        Dim TatsächlicherLetzterZeitpunkt As Date
        Dim ParameterInfo As Object
        Dim DauerauftragInfo As Object
        Dim Passwort As Integer
    End Structure

    ''' <summary>
    ''' Nothing remote is set up here; each member gets its target through CheckRef() only at the
    ''' time it is called.
    ''' </summary>
    Public Sub New()
		MyBase.New()
	End Sub

    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName As String
		Get
			Return _sClassName
		End Get
	End Property


    ''' <summary>
    ''' Every forwarding member follows this pattern. A Static local in an instance method is
    ''' initialised once per instance and reused on later calls. Each entry in sNames must match the
    ''' argument passed in the same position, in both order and count; adding a parameter therefore
    ''' means extending this array as well as the argument list.
    ''' </summary>
    Overloads Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDauerauftrag.Export
        Static sNames() As String = {"isStruktur"}

        Try
            Return ClntOrbHelper.fnv_vv(
                CheckRef(),
                "Export",
                sNames,
                isStruktur)

        Catch e As PCSVBException
            ' The error code is the base value plus the remote error number. For example, e.number
            ' = 13 gives -2146828288 + 13 = -2146828275. The description is passed through
            ' unchanged.
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The remote operation name is "_Import", not "Import", so renaming either the method or this
    ''' string breaks the pairing. An omitted vDummy is sent as Nothing.
    ''' </summary>
    Overloads Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IDauerauftrag.Import
        Static sNames() As String = {"vVorgabe", "vDummy"}

        Try
            ClntOrbHelper.prc_vvvv(
                CheckRef(),
                "_Import",
                sNames,
                vVorgabe,
                vDummy)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' This function and the two after it take no arguments, so their name arrays are empty and
    ''' only the operation name tells the calls apart.
    ''' </summary>
    Function ObjektLeseFelder() As Object Implements IDauerauftrag.ObjektLeseFelder
        Static sNames() As String = {}

        Try
            Return ClntOrbHelper.fnv_(
                CheckRef(),
                "ObjektLeseFelder",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Function ObjektSchreibFelder() As Object Implements IDauerauftrag.ObjektSchreibFelder
        Static sNames() As String = {}

        Try
            Return ClntOrbHelper.fnv_(
                CheckRef(),
                "ObjektSchreibFelder",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Function ObjektIdentifikationsFelder() As Object Implements IDauerauftrag.ObjektIdentifikationsFelder
        Static sNames() As String = {}

        Try
            Return ClntOrbHelper.fnv_(
                CheckRef(),
                "ObjektIdentifikationsFelder",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' All sixteen parameters are ByRef so the helper can write results back into the caller's
    ''' variables, and RecordLesen depends on that. There is no Implements clause, so COM clients
    ''' using IDauerauftrag cannot call this method.
    ''' </summary>
    Sub DauerauftragLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef ObjektNr As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef SperrKennzeichen As Object = Nothing, Optional ByRef StartZeitpunkt As Object = Nothing, Optional ByRef LetzterZeitpunkt As Object = Nothing, Optional ByRef ZeitBerechnung As Object = Nothing, Optional ByRef Service As Object = Nothing, Optional ByRef Parameter As Object = Nothing, Optional ByRef Eingeplant As Object = Nothing, Optional ByRef TatsächlicherLetzterZeitpunkt As Object = Nothing, Optional ByRef ParameterInfo As Object = Nothing, Optional ByRef DauerauftragInfo As Object = Nothing, Optional ByRef Passwort As Object = Nothing)
        ' There are sixteen names, one per ByRef argument below, in the same order as the fields
        ' of Record.
        Static sNames() As String = {"Nummer", "Typ", "Kennung", "ObjektNr", "Bezeichnung", "SperrKennzeichen", "StartZeitpunkt", "LetzterZeitpunkt", "ZeitBerechnung", "Service", "Parameter", "Eingeplant", "TatsächlicherLetzterZeitpunkt", "ParameterInfo", "DauerauftragInfo", "Passwort"}

        Try
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(
                CheckRef(),
                "DauerauftragLesen",
                sNames,
                Nummer,
                Typ,
                Kennung,
                ObjektNr,
                Bezeichnung,
                SperrKennzeichen,
                StartZeitpunkt,
                LetzterZeitpunkt,
                ZeitBerechnung,
                Service,
                Parameter,
                Eingeplant,
                TatsächlicherLetzterZeitpunkt,
                ParameterInfo,
                DauerauftragInfo,
                Passwort)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All four parameters are ByRef outputs. A caller that omits one still gets a default Nothing
    ''' slot passed to the helper.
    ''' </summary>
    Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IDauerauftrag.ModifikationsNachweisLesen
        Static sNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            ClntOrbHelper.prc_rvrvrvrv(
                CheckRef(),
                "ModifikationsNachweisLesen",
                sNames,
                ZeitHinzugefügt,
                BenutzerHinzugefügt,
                ZeitModifiziert,
                BenutzerModifiziert)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef, so it is the one value the call can hand back; every other value is
    ''' sent by value. Eingeplant is absent here, which leaves fifteen names against sixteen in
    ''' DauerauftragLesen.
    ''' </summary>
    Sub DauerauftragSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal ObjektNr As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal SperrKennzeichen As Object = Nothing, Optional ByVal StartZeitpunkt As Object = Nothing, Optional ByVal LetzterZeitpunkt As Object = Nothing, Optional ByVal ZeitBerechnung As Object = Nothing, Optional ByVal Service As Object = Nothing, Optional ByVal Parameter As Object = Nothing, Optional ByVal TatsächlicherLetzterZeitpunkt As Object = Nothing, Optional ByVal ParameterInfo As Object = Nothing, Optional ByVal DauerauftragInfo As Object = Nothing, Optional ByVal Passwort As Object = Nothing)
        Static sNames() As String = {"Nummer", "Typ", "Kennung", "ObjektNr", "Bezeichnung", "SperrKennzeichen", "StartZeitpunkt", "LetzterZeitpunkt", "ZeitBerechnung", "Service", "Parameter", "TatsächlicherLetzterZeitpunkt", "ParameterInfo", "DauerauftragInfo", "Passwort"}

        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(
                CheckRef(),
                "DauerauftragSchreiben",
                sNames,
                Nummer,
                Typ,
                Kennung,
                ObjektNr,
                Bezeichnung,
                SperrKennzeichen,
                StartZeitpunkt,
                LetzterZeitpunkt,
                ZeitBerechnung,
                Service,
                Parameter,
                TatsächlicherLetzterZeitpunkt,
                ParameterInfo,
                DauerauftragInfo,
                Passwort)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Property accessors send "get_" plus the property name for reads and "put_" plus the name for
    ''' writes. That convention has to be kept when adding properties.
    ''' </summary>
    ReadOnly Property Nummer() As Integer Implements IDauerauftrag.Nummer
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnl_(
                    CheckRef(),
                    "get_Nummer",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' As the Default property, it allows indexer syntax such as obj("Name"). Both accessors send
    ''' the field name first, and the setter sends the new value second.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object Implements IDauerauftrag.Feld
        Get
            Static sNames() As String = {"sFeldName"}

            Try
                Return ClntOrbHelper.fnv_vs(
                    CheckRef(),
                    "get_Feld",
                    sNames,
                    sFeldName)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sNames() As String = {"sFeldName", "value"}

            Try
                ClntOrbHelper.prc_vsvv(
                    CheckRef(),
                    "put_Feld",
                    sNames,
                    sFeldName,
                    value)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ReadOnly Property ObjektKennung() As Object Implements IDauerauftrag.ObjektKennung
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnv_(
                    CheckRef(),
                    "get_ObjektKennung",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Unlike the Object-typed members around it, this one is read through fns_, which yields its
    ''' String result.
    ''' </summary>
    ReadOnly Property ObjektEintrag() As String Implements IDauerauftrag.ObjektEintrag
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fns_(
                    CheckRef(),
                    "get_ObjektEintrag",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property ObjektKriterien() As Object Implements IDauerauftrag.ObjektKriterien
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnv_(
                    CheckRef(),
                    "get_ObjektKriterien",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder is forwarded as Nothing, so the remote side receives no field selection.
    ''' </summary>
    Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDauerauftrag.RecordSetAusgabe
        Static sNames() As String = {"sFelder"}

        Try
            Return ClntOrbHelper.fnv_vv(
                CheckRef(),
                "RecordSetAusgabe",
                sNames,
                sFelder)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' All four values are optional and forwarded unchanged. Any that are omitted arrive as Nothing
    ''' and cannot be told apart from an explicit Nothing.
    ''' </summary>
    Sub JetztStarten(Optional ByVal vParameter As Object = Nothing, Optional ByVal dStartZeitpunkt As Object = Nothing, Optional ByVal dLetzterZeitpunkt As Object = Nothing, Optional ByVal dTatsächlicherLetzterZeitpunkt As Object = Nothing) Implements IDauerauftrag.JetztStarten
        Static sNames() As String = {"vParameter", "dStartZeitpunkt", "dLetzterZeitpunkt", "dTatsächlicherLetzterZeitpunkt"}

        Try
            ClntOrbHelper.prc_vvvvvvvv(
                CheckRef(),
                "JetztStarten",
                sNames,
                vParameter,
                dStartZeitpunkt,
                dLetzterZeitpunkt,
                dTatsächlicherLetzterZeitpunkt)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The session id string is the only argument and is sent as it is.
    ''' </summary>
    Sub OpenObject(ByVal sSessionId As String) Implements IDauerauftrag.OpenObject
        Static sNames() As String = {"sSessionId"}

        Try
            ClntOrbHelper.prc_vs(
                CheckRef(),
                "OpenObject",
                sNames,
                sSessionId)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub CloseObject() Implements IDauerauftrag.CloseObject
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(
                CheckRef(),
                "CloseObject",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The three parameters are typed Object and default to Nothing, so leaving one out and passing
    ''' Nothing produce the same call.
    ''' </summary>
    Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDauerauftrag.OpenRecordSet
        Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ClntOrbHelper.prc_vvvvvv(
                CheckRef(),
                "OpenRecordSet",
                sNames,
                sWhere,
                sSortedBy,
                bNoReadFirst)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub CloseRecordSet() Implements IDauerauftrag.CloseRecordSet
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(
                CheckRef(),
                "CloseRecordSet",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' This is an indexed property. The setter sends sFelder and then value to "put_RecordSet",
    ''' while the getter sends only sFelder to "get_RecordSet".
    ''' </summary>
    Property RecordSet(ByVal sFelder As Object) As Object Implements IDauerauftrag.RecordSet
        Set(ByVal value As Object)
            Static sNames() As String = {"sFelder", "value"}

            Try
                ClntOrbHelper.prc_vvvv(
                    CheckRef(),
                    "put_RecordSet",
                    sNames,
                    sFelder,
                    value)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
        Get
            Static sNames() As String = {"sFelder"}

            Try
                Return ClntOrbHelper.fnv_vv(
                    CheckRef(),
                    "get_RecordSet",
                    sNames,
                    sFelder)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDauerauftrag.Objekt
        Static sNames() As String = {"sFelder"}

        Try
            Return ClntOrbHelper.fnv_vv(
                CheckRef(),
                "Objekt",
                sNames,
                sFelder)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ReadOnly Property Liste() As Object Implements IDauerauftrag.Liste
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnv_(
                    CheckRef(),
                    "get_Liste",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is passed ByRef, so the helper may write a value back into the caller's string; Where
    ''' is sent by value.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDauerauftrag.FeldLesen
        Static sNames() As String = {"Feld", "Where"}

        Try
            Return ClntOrbHelper.fnv_rsvs(
                CheckRef(),
                "FeldLesen",
                sNames,
                Feld,
                Where)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen take the same two arguments through the same helper and
    ''' differ only in the remote operation name.
    ''' </summary>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDauerauftrag.FelderLesen
        Static sNames() As String = {"Felder", "Where"}

        Try
            Return ClntOrbHelper.fnv_vvvs(
                CheckRef(),
                "FelderLesen",
                sNames,
                Felder,
                Where)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDauerauftrag.RecordSetLesen
        Static sNames() As String = {"Felder", "Where"}

        Try
            Return ClntOrbHelper.fnv_vvvs(
                CheckRef(),
                "RecordSetLesen",
                sNames,
                Felder,
                Where)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The position is read through "get_AbsolutePosition" and written through
    ''' "put_AbsolutePosition" as an Integer. Nothing in this class checks the range.
    ''' </summary>
    Property AbsolutePosition() As Integer Implements IDauerauftrag.AbsolutePosition
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnl_(
                    CheckRef(),
                    "get_AbsolutePosition",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}

            Try
                ClntOrbHelper.prc_vl(
                    CheckRef(),
                    "put_AbsolutePosition",
                    sNames,
                    value)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each read makes a fresh remote call, so a loop that tests EOF on every step pays one round
    ''' trip per test.
    ''' </summary>
    ReadOnly Property EOF() As Boolean Implements IDauerauftrag.EOF
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnb_(
                    CheckRef(),
                    "get_EOF",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ReadOnly Property RowCount() As Integer Implements IDauerauftrag.RowCount
        Get
            Static sNames() As String = {}

            Try
                Return ClntOrbHelper.fnl_(
                    CheckRef(),
                    "get_RowCount",
                    sNames)

            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The Integer comes from the remote "NummerZiehen" operation; nothing here caches or reuses
    ''' it.
    ''' </summary>
    Function NummerZiehen() As Integer Implements IDauerauftrag.NummerZiehen
        Static sNames() As String = {}

        Try
            Return ClntOrbHelper.fnl_(
                CheckRef(),
                "NummerZiehen",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew and Update are forwarded independently. This class does not check that they are
    ''' called in any particular order.
    ''' </summary>
    Sub Edit() Implements IDauerauftrag.Edit
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(
                CheckRef(),
                "Edit",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IDauerauftrag.AddNew
        Static sNames() As String = {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "AddNew",
                sNames,
                nNummer)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub Update() Implements IDauerauftrag.Update
        Static sNames() As String = {}

        Try
            ClntOrbHelper.prc_(
                CheckRef(),
                "Update",
                sNames)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' An omitted Nummer is sent as Nothing rather than being replaced with the current record's
    ''' number.
    ''' </summary>
    Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDauerauftrag.Delete
        Static sNames() As String = {"Nummer"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "Delete",
                sNames,
                Nummer)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required and typed Integer, while KennungLesen is optional and forwarded as
    ''' Nothing when left out.
    ''' </summary>
    Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDauerauftrag.Move
        Static sNames() As String = {"nZeilen", "KennungLesen"}

        Try
            ClntOrbHelper.prc_vlvv(
                CheckRef(),
                "Move",
                sNames,
                nZeilen,
                KennungLesen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDauerauftrag.MoveFirst
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "MoveFirst",
                sNames,
                KennungLesen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDauerauftrag.MoveLast
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "MoveLast",
                sNames,
                KennungLesen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDauerauftrag.MoveNext
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "MoveNext",
                sNames,
                KennungLesen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDauerauftrag.MovePrevious
        Static sNames() As String = {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(
                CheckRef(),
                "MovePrevious",
                sNames,
                KennungLesen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' The row count is the only argument and is sent as an Integer.
    ''' </summary>
    Sub Requery(ByVal nZeilen As Integer) Implements IDauerauftrag.Requery
        Static sNames() As String = {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(
                CheckRef(),
                "Requery",
                sNames,
                nZeilen)

        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try
    End Sub


    ''' <summary>
    ''' This override only delegates to the base property. It exists so the Implements clause can
    ''' expose StringRef through IDauerauftrag.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IDauerauftrag.StringRef
        Get
                Return MyBase.StringRef
        End Get
        Set(value As String)
                MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' This delegates to the base class in the same way as StringRef, so that NoDestroy appears on
    ''' IDauerauftrag.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IDauerauftrag.NoDestroy
        Get
                Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
                MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Reads all sixteen values in one remote call into an Object array and copies them into a
    ''' Record. If the remote read fails, the COMException propagates and no Record is returned.
    ''' </summary>
    <ComVisible(False)> Function RecordLesen() As Record
		' An upper bound of 15 gives sixteen slots, indices 0 to 15, one for each ByRef parameter
		' of DauerauftragLesen.
		Dim pv(15) As Object

		DauerauftragLesen(pv(0), pv(1), pv(2), pv(3), pv(4), pv(5), pv(6), pv(7), pv(8), pv(9), pv(10), pv(11), pv(12), pv(13), pv(14), pv(15))

        ' The With block fills the function's implicit return variable. Option Strict Off allows
        ' the narrowing conversions from Object. A Nothing slot becomes 0, False or the default
        ' Date, and a value that cannot be converted raises InvalidCastException.
        With RecordLesen
			.Nummer = pv(0)
			.Typ = pv(1)
			.Kennung = pv(2)
			.ObjektNr = pv(3)
			.Bezeichnung = pv(4)
			.SperrKennzeichen = pv(5)
			.StartZeitpunkt = pv(6)
			.LetzterZeitpunkt = pv(7)
			.ZeitBerechnung = pv(8)
			.Service = pv(9)
			.Parameter = pv(10)
			.Eingeplant = pv(11)
			.TatsächlicherLetzterZeitpunkt = pv(12)
			.ParameterInfo = pv(13)
			.DauerauftragInfo = pv(14)
			.Passwort = pv(15)
        End With
    End Function

    ''' <summary>
    ''' Sends every Record field except Eingeplant through DauerauftragSchreiben and returns the
    ''' number the call leaves in its ByRef Nummer argument.
    ''' </summary>
    <ComVisible(False)> Function RecordSchreiben(ByVal r As Record) As Integer
        ' An Object local is used so it can be passed to the ByRef Object parameter and read back
        ' afterwards.
        Dim Nummer As Object = r.Nummer

		DauerauftragSchreiben(Nummer, r.Typ, r.Kennung, r.ObjektNr, r.Bezeichnung, r.SperrKennzeichen, r.StartZeitpunkt, r.LetzterZeitpunkt, r.ZeitBerechnung, r.Service, r.Parameter, r.TatsächlicherLetzterZeitpunkt, r.ParameterInfo, r.DauerauftragInfo, r.Passwort)
        ' The Object is converted to Integer on return. For example, if r.Nummer is 0 and the call
        ' writes 42 into Nummer, the result is 42; if nothing is written back, the original
        ' r.Nummer is returned.
        RecordSchreiben = Nummer
    End Function
End Class
