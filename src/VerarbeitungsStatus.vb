' Wraps a remote object as a COM-visible class. Most public members pass CheckRef(), a remote
' operation name, an array of parameter names and the caller's arguments to one helper routine,
' then return or store what that helper yields. A PCSVBException from any of these helper calls is
' rethrown as a COMException whose HRESULT is -2146828288 plus the exception's number. The private
' members at the end implement IVerarbeitungsStatus by calling the public ones, so COM and .NET
' callers reach the same remote calls. RecordLesen and RecordSchreiben pack the seventeen status
' values into a typed Record for .NET-only callers.
Imports System.Runtime.InteropServices
Imports PriteRia.ClntOrbHelper

Imports VB = Microsoft.VisualBasic


''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients reach this
''' object through IVerarbeitungsStatus, the declared default interface. The ProgId lets late-bound
''' clients create it by name. Members marked ComVisible(False) further down stay reachable from
''' .NET only.
''' </summary>
<ComVisible(True),
 Guid("E5CCF7CA-203A-5E56-A4C0-2DE6B6D5D5F3"),
 ProgId("PriteRia.VerarbeitungsStatus"),
 ClassInterface(ClassInterfaceType.None),
 ComDefaultInterface(GetType(IVerarbeitungsStatus))>
Public NotInheritable Class VerarbeitungsStatus
     Inherits PCSObject
     Implements IVerarbeitungsStatus
 
#Region "ClassInfo"
    ''' <summary>
    ''' getId returns this constant unchanged, so any edit here changes the type identifier the
    ''' object reports. The text follows the IDL:name:version repository-ID layout.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/VerarbeitungsStatus:1.0"
    ''' <summary>
    ''' Backs the ClassName override. It holds the bare class name, while sTypeId carries the full
    ''' typed identifier.
    ''' </summary>
    Private Const _sClassName As String = "VerarbeitungsStatus"
    ''' <summary>
    ''' Overrides the PCSObject member and returns sTypeId as it stands, with no remote call.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function
    ''' <summary>
    ''' Returns the local constant, so the class name is fixed at compile time and costs no remote
    ''' round trip.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            ClassName = _sClassName
        End Get
    End Property
#End Region
 
#Region "GENERATED CODE: Keine Anpassung notwendig"
    ''' <summary>
    ''' isStruktur is passed through untouched, Nothing included when the caller omits it; this
    ''' class applies no default of its own. The result is returned as the helper delivers it.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' A Static local in an instance member is created once per object and reused on every
        ' later call. The array lists parameter names in the same order as the arguments handed to
        ' the helper below, so adding or reordering a parameter means editing both together.
        Static sNames() As String = New String() {"isStruktur"}
        Try
            Export = fnv_vv(CheckRef(), "Export", sNames, isStruktur)
        Catch ex As PCSVBException
            ' Maps the helper's failure into COM terms: p_description becomes the message and the
            ' HRESULT is -2146828288 plus ex.number. For example, number 5 gives -2146828283,
            ' which stays negative, so COM reports a failure. Only PCSVBException is caught; any
            ' other exception type leaves the method unchanged.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' The remote name is "_Import", with a leading underscore, unlike the public method name. The
    ''' string alone selects the remote operation, so keep it as it is when renaming the method.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        Static sNames() As String = New String() {"vVorgabe", "vDummy"}
        Try
            prc_vvvv(CheckRef(), "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Takes no arguments, so an empty name array is sent. ObjektSchreibFelder and
    ''' ObjektIdentifikationsFelder below have the same shape and differ only in the operation name.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        Static sNames() As String = New String() {}
        Try
            ObjektLeseFelder = fnv_(CheckRef(), "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    Public Function ObjektSchreibFelder() As Object
        Static sNames() As String = New String() {}
        Try
            ObjektSchreibFelder = fnv_(CheckRef(), "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    Public Function ObjektIdentifikationsFelder() As Object
        Static sNames() As String = New String() {}
        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef(), "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' All seventeen parameters are ByRef Object, so the helper can write a value into each one and
    ''' the caller sees it after return. An omitted argument is still given a slot in its position.
    ''' RecordLesen relies on this by passing seventeen elements of one array.
    ''' </summary>
    Public Sub VerarbeitungsStatusLesen(Optional ByRef Nummer As Object = Nothing,
                                        Optional ByRef IstAktuell As Object = Nothing,
                                        Optional ByRef Tag As Object = Nothing,
                                        Optional ByRef IK As Object = Nothing,
                                        Optional ByRef GV As Object = Nothing,
                                        Optional ByRef Typ As Object = Nothing,
                                        Optional ByRef Ausprägung1 As Object = Nothing,
                                        Optional ByRef Ausprägung2 As Object = Nothing,
                                        Optional ByRef Richtung As Object = Nothing,
                                        Optional ByRef Anzahl As Object = Nothing,
                                        Optional ByRef AnzahlFehler As Object = Nothing,
                                        Optional ByRef IstAbgeschlossen As Object = Nothing,
                                        Optional ByRef ErstellDatum As Object = Nothing,
                                        Optional ByRef AnzahlUnterdrückt As Object = Nothing,
                                        Optional ByRef Vorsystem As Object = Nothing,
                                        Optional ByRef Test As Object = Nothing,
                                        Optional ByRef VerarbeitungsStand As Object = Nothing)
        ' Seventeen names in the parameter order above. The Record structure, RecordLesen and the
        ' interface member below all repeat this order, so a new field must be added to each of
        ' them at the same position.
        Static sNames() As String = New String() {"Nummer",
                                                  "IstAktuell",
                                                  "Tag",
                                                  "IK",
                                                  "GV",
                                                  "Typ",
                                                  "Ausprägung1",
                                                  "Ausprägung2",
                                                  "Richtung",
                                                  "Anzahl",
                                                  "AnzahlFehler",
                                                  "IstAbgeschlossen",
                                                  "ErstellDatum",
                                                  "AnzahlUnterdrückt",
                                                  "Vorsystem",
                                                  "Test",
                                                  "VerarbeitungsStand"
        }
        Try
            ' Every argument goes to the helper by reference in a single call, so all seventeen
            ' values are read in one round trip rather than one call per field.
            prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "VerarbeitungsStatusLesen", sNames, Nummer, IstAktuell, Tag, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Anzahl, AnzahlFehler, IstAbgeschlossen, ErstellDatum, AnzahlUnterdrückt, Vorsystem, Test, VerarbeitungsStand)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Unlike the read method, only Nummer is ByRef. The other sixteen values are inputs only, and
    ''' Nummer is the one value that can come back to the caller; RecordSchreiben returns it.
    ''' </summary>
    Public Sub VerarbeitungsStatusSchreiben(Optional ByRef Nummer As Object = Nothing,
                                            Optional ByVal IstAktuell As Object = Nothing,
                                            Optional ByVal Tag As Object = Nothing,
                                            Optional ByVal IK As Object = Nothing,
                                            Optional ByVal GV As Object = Nothing,
                                            Optional ByVal Typ As Object = Nothing,
                                            Optional ByVal Ausprägung1 As Object = Nothing,
                                            Optional ByVal Ausprägung2 As Object = Nothing,
                                            Optional ByVal Richtung As Object = Nothing,
                                            Optional ByVal Anzahl As Object = Nothing,
                                            Optional ByVal AnzahlFehler As Object = Nothing,
                                            Optional ByVal IstAbgeschlossen As Object = Nothing,
                                            Optional ByVal ErstellDatum As Object = Nothing,
                                            Optional ByVal AnzahlUnterdrückt As Object = Nothing,
                                            Optional ByVal Vorsystem As Object = Nothing,
                                            Optional ByVal Test As Object = Nothing,
                                            Optional ByVal VerarbeitungsStand As Object = Nothing)
        ' Same seventeen names in the same order as the read method. The two lists must stay
        ' identical in order so that a Record written and read back maps each field to the same
        ' slot.
        Static sNames() As String = New String() {"Nummer",
                                                  "IstAktuell",
                                                  "Tag",
                                                  "IK",
                                                  "GV",
                                                  "Typ",
                                                  "Ausprägung1",
                                                  "Ausprägung2",
                                                  "Richtung",
                                                  "Anzahl",
                                                  "AnzahlFehler",
                                                  "IstAbgeschlossen",
                                                  "ErstellDatum",
                                                  "AnzahlUnterdrückt",
                                                  "Vorsystem",
                                                  "Test",
                                                  "VerarbeitungsStand"
        }
        Try
            prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "VerarbeitungsStatusSchreiben", sNames, Nummer, IstAktuell, Tag, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Anzahl, AnzahlFehler, IstAbgeschlossen, ErstellDatum, AnzahlUnterdrückt, Vorsystem, Test, VerarbeitungsStand)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Getter-only property. Every property getter in this class sends its remote name with a get_
    ''' prefix, and every setter uses put_.
    ''' </summary>
    Public ReadOnly Property Nummer() As Int32
        Get
            Static sNames() As String = New String() {}
            Try
                ' The same Int32-returning helper also serves AbsolutePosition, RowCount and
                ' NummerZiehen, so the result needs no conversion here.
                Nummer = fnl_(CheckRef(), "get_Nummer", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' Default property, so callers can write obj("Name") to read a field or obj("Name") = x to
    ''' write one by name. Get and Set each keep their own static name array.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Static sNames() As String = New String() {"sFeldName"}
            Try
                Feld = fnv_vs(CheckRef(), "get_Feld", sNames, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter's list includes "value" because the new value travels as a second
            ' argument after the field name.
            Static sNames() As String = New String() {"sFeldName", "value"}
            Try
                prc_vsvv(CheckRef(), "put_Feld", sNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
 
    ''' <summary>
    ''' Returned as Object, with no conversion, exactly as the helper delivers it; ObjektKriterien
    ''' below behaves the same way.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sNames() As String = New String() {}
            Try
                ObjektKennung = fnv_(CheckRef(), "get_ObjektKennung", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' The only remote result in this class read through a string-typed helper, so the property can
    ''' be declared As String without a cast.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sNames() As String = New String() {}
            Try
                ObjektEintrag = fns_(CheckRef(), "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sNames() As String = New String() {}
            Try
                ObjektKriterien = fnv_(CheckRef(), "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' sFelder is optional and passed on as Nothing when omitted. Objekt below has the same shape
    ''' and differs only in the operation name.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static sNames() As String = New String() {"sFelder"}
        Try
            RecordSetAusgabe = fnv_vv(CheckRef(), "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
#End Region
 
#Region "NoGenerate"
#End Region
 
#Region "GENERATED CODE: Bitte implementieren"

    ''' <summary>
    ''' The session id is typed String here rather than Object, so a non-string argument is
    ''' converted at the call site before it reaches the helper.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static sNames() As String = New String() {"sSessionId"}
        Try
            prc_vs(CheckRef(), "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub CloseObject()
        Static sNames() As String = New String() {}
        Try
            prc_(CheckRef(), "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' All three options are optional Object values, so omitted ones reach the helper as Nothing.
    ''' bNoReadFirst is not converted to Boolean here; whatever the caller passes is sent as it is.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing,
                             Optional ByVal sSortedBy As Object = Nothing,
                             Optional ByVal bNoReadFirst As Object = Nothing)
        Static sNames() As String = New String() {"sWhere",
                                                  "sSortedBy",
                                                  "bNoReadFirst"
        }
        Try
            prc_vvvvvv(CheckRef(), "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub CloseRecordSet()
        Static sNames() As String = New String() {}
        Try
            prc_(CheckRef(), "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Parameterized property keyed by sFelder. The setter sends sFelder and the new value to
    ''' "put_RecordSet"; the getter sends only sFelder to "get_RecordSet".
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal value As Object)
            Static sNames() As String = New String() {"sFelder", "value"}
            Try
                prc_vvvv(CheckRef(), "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static sNames() As String = New String() {"sFelder"}
            Try
                RecordSet = fnv_vv(CheckRef(), "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static sNames() As String = New String() {"sFelder"}
        Try
            Objekt = fnv_vv(CheckRef(), "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' Getter-only and argument-free. Each read makes a fresh remote call; nothing is cached in
    ''' this class.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sNames() As String = New String() {}
            Try
                Liste = fnv_(CheckRef(), "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' Feld is ByRef String, so the helper may replace the caller's field name. The interface
    ''' member also forwards it ByRef, which keeps that write-back visible to COM callers. Where is
    ''' a plain string passed by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Feld", "Where"}
        Try
            FeldLesen = fnv_rsvs(CheckRef(), "FeldLesen", sNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' Same call shape as RecordSetLesen, differing only in the operation name. Felder stays Object
    ''' and is passed without conversion.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Felder", "Where"}
        Try
            FelderLesen = fnv_vvvs(CheckRef(), "FelderLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' Eleven ByRef Object parameters in the order of the name list below. Any value the helper
    ''' writes comes back through the matching parameter. Omitted ones still occupy their positions.
    ''' </summary>
    Public Sub RegelSchreiben(Optional ByRef Nummer As Object = Nothing,
                              Optional ByRef IK As Object = Nothing,
                              Optional ByRef GV As Object = Nothing,
                              Optional ByRef Typ As Object = Nothing,
                              Optional ByRef Ausprägung1 As Object = Nothing,
                              Optional ByRef Ausprägung2 As Object = Nothing,
                              Optional ByRef Richtung As Object = Nothing,
                              Optional ByRef Vorsystem As Object = Nothing,
                              Optional ByRef AusprägungStand As Object = Nothing,
                              Optional ByRef RegelService As Object = Nothing,
                              Optional ByRef RegelDialog As Object = Nothing)
        Static sNames() As String = New String() {"Nummer",
                                                  "IK",
                                                  "GV",
                                                  "Typ",
                                                  "Ausprägung1",
                                                  "Ausprägung2",
                                                  "Richtung",
                                                  "Vorsystem",
                                                  "AusprägungStand",
                                                  "RegelService",
                                                  "RegelDialog"
        }
        Try
            prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "RegelSchreiben", sNames, Nummer, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Vorsystem, AusprägungStand, RegelService, RegelDialog)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Takes a typed Int32, unlike Delete's optional Object, so the argument cannot be omitted and
    ''' any conversion happens at the call site.
    ''' </summary>
    Public Sub RegelLöschen(ByVal Nummer As Int32)
        Static sNames() As String = New String() {"Nummer"}
        Try
            ' The remote name spells the umlaut as "oe", while the public method keeps it. Keep
            ' the string as it is when renaming.
            prc_vl(CheckRef(), "RegelLoeschen", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Function RegelnLesen(ByVal sWhere As String) As Object
        Static sNames() As String = New String() {"sWhere"}
        Try
            RegelnLesen = fnv_vs(CheckRef(), "RegelnLesen", sNames, sWhere)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' lNummerVS goes by value, while iArt is ByRef, so a value set by the helper returns to the
    ''' caller. Omitting iArt gives the helper a Nothing slot.
    ''' </summary>
    Public Function VerarbeitungsStand(ByVal lNummerVS As Int32, Optional ByRef iArt As Object = Nothing) As Object
        Static sNames() As String = New String() {"lNummerVS",
                                                  "iArt"
        }
        Try
            VerarbeitungsStand = fnv_vlrv(CheckRef(), "VerarbeitungsStand", sNames, lNummerVS, iArt)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Felder", "Where"}
        Try
            RecordSetLesen = fnv_vvvs(CheckRef(), "RecordSetLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' Read/write property. The setter sends the Int32 to put_AbsolutePosition with no range check
    ''' here, so any value, including zero or a negative, is passed on.
    ''' </summary>
    Public Property AbsolutePosition() As Int32
        Get
            Static sNames() As String = New String() {}
            Try
                AbsolutePosition = fnl_(CheckRef(), "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Int32)
            Static sNames() As String = New String() {"value"}
            Try
                prc_vl(CheckRef(), "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
 
    ''' <summary>
    ''' The only member read through a Boolean helper. Like every property here, it asks the remote
    ''' side again on each read.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sNames() As String = New String() {}
            Try
                EOF = fnb_(CheckRef(), "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' Each read is a new remote call, so the count reflects the remote side at the moment of the
    ''' call.
    ''' </summary>
    Public ReadOnly Property RowCount() As Int32
        Get
            Static sNames() As String = New String() {}
            Try
                RowCount = fnl_(CheckRef(), "get_RowCount", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
 
    ''' <summary>
    ''' Takes no input. The Int32 result is whatever the remote call returns; it is not checked here
    ''' for zero or negative values.
    ''' </summary>
    Public Function NummerZiehen() As Int32
        Static sNames() As String = New String() {}
        Try
            NummerZiehen = fnl_(CheckRef(), "NummerZiehen", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
 
    ''' <summary>
    ''' Edit, AddNew, Update and Delete each send one remote call and keep no state in this class.
    ''' Any required pairing, such as Edit before Update, is not enforced on this side.
    ''' </summary>
    Public Sub Edit()
        Static sNames() As String = New String() {}
        Try
            prc_(CheckRef(), "Edit", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' nNummer is optional Object, so omitting it sends Nothing rather than 0.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static sNames() As String = New String() {"nNummer"}
        Try
            prc_vv(CheckRef(), "AddNew", sNames, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub Update()
        Static sNames() As String = New String() {}
        Try
            prc_(CheckRef(), "Update", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' Same optional-Object pattern as AddNew. An omitted Nummer is sent as Nothing and is not
    ''' replaced by the Nummer property.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Static sNames() As String = New String() {"Nummer"}
        Try
            prc_vv(CheckRef(), "Delete", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' nZeilen is a typed Int32 offset passed as it is, zero and negatives included. KennungLesen
    ''' is optional and sent as Nothing when omitted, as in the four MoveX methods that follow.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Int32, Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"nZeilen",
                                                  "KennungLesen"
        }
        Try
            prc_vlvv(CheckRef(), "Move", sNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveFirst", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveLast", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MoveNext", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}
        Try
            prc_vv(CheckRef(), "MovePrevious", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
 
    ''' <summary>
    ''' nZeilen is the only argument and goes through the same Int32 helper signature as
    ''' RegelLöschen and the AbsolutePosition setter.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Int32)
        Static sNames() As String = New String() {"nZeilen"}
        Try
            prc_vl(CheckRef(), "Requery", sNames, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Not Implemented"
#End Region

#Region "StrictMode"
    ''' <summary>
    ''' Passes straight through to PCSObject. IVerarbeitungsStatus_StringRef routes through this
    ''' override, so anything added here would also reach COM callers.
    ''' </summary>
    Public Overrides Property StringRef As String
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef. The interface property NoDestroy below reads and writes
    ''' through it.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property
#End Region

#Region "StrictMode Records"
    ''' <summary>
    ''' Typed .NET-side snapshot of one status whose fields follow the order and count of
    ''' VerarbeitungsStatusLesen's parameters. Serializable allows it to be serialized, and
    ''' ComVisible(False) keeps it off the COM surface.
    ''' </summary>
    <System.Serializable()>
    <ComVisible(False)>
    Public Structure Record
        Dim Nummer As Int32
        Dim IstAktuell As Boolean
        Dim Tag As DateTime
        Dim IK As String
        Dim GV As Int32
        Dim Typ As String
        Dim Ausprägung1 As String
        Dim Ausprägung2 As String
        Dim Richtung As String
        Dim Anzahl As Int32
        Dim AnzahlFehler As Int32
        Dim IstAbgeschlossen As Boolean
        Dim ErstellDatum As DateTime
        Dim AnzahlUnterdrückt As Int32
        Dim Vorsystem As Int32
        Dim Test As Int32
        ''' <summary>
        ''' Kept as Object because neither record method converts this value.
        ''' </summary>
        Dim VerarbeitungsStand As Object
    End Structure

    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Dim v(16) creates 17 elements, indexes 0 to 16, one per parameter of
        ' VerarbeitungsStatusLesen.
        Dim v(16) As Object
        ' VB passes array elements to ByRef parameters by reference, so values written by the
        ' helper land directly in v.
        Call VerarbeitungsStatusLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16))
        With RecordLesen
            ' Convert turns a Nothing slot into 0, False or DateTime.MinValue. A DBNull or
            ' unconvertible value throws instead; for example, DBNull in v(0) raises
            ' InvalidCastException before any later field is assigned.
            .Nummer = Convert.ToInt32(v(0))
            .IstAktuell = Convert.ToBoolean(v(1))
            .Tag = Convert.ToDateTime(v(2))
            .IK = Convert.ToString(v(3))
            .GV = Convert.ToInt32(v(4))
            .Typ = Convert.ToString(v(5))
            .Ausprägung1 = Convert.ToString(v(6))
            .Ausprägung2 = Convert.ToString(v(7))
            .Richtung = Convert.ToString(v(8))
            .Anzahl = Convert.ToInt32(v(9))
            .AnzahlFehler = Convert.ToInt32(v(10))
            .IstAbgeschlossen = Convert.ToBoolean(v(11))
            .ErstellDatum = Convert.ToDateTime(v(12))
            .AnzahlUnterdrückt = Convert.ToInt32(v(13))
            .Vorsystem = Convert.ToInt32(v(14))
            .Test = Convert.ToInt32(v(15))
            ' Copied without conversion, so the field holds whatever object the remote call
            ' delivered.
            .VerarbeitungsStand = v(16)
        End With
    End Function

    <ComVisible(False)>
    Public Function RecordSchreiben(r As Record) As Int32
        ' Boxed into a local Object so that the ByRef Nummer parameter has a variable to write
        ' back to. The result is then read from v, not from r.Nummer.
        Dim v As Object = r.Nummer
        ' The other sixteen fields are boxed from their typed values and sent by value. Defaults
        ' such as 0 or DateTime.MinValue are sent as those values, not as Nothing.
        Call VerarbeitungsStatusSchreiben(v, r.IstAktuell, r.Tag, r.IK, r.GV, r.Typ, r.Ausprägung1, r.Ausprägung2, r.Richtung, r.Anzahl, r.AnzahlFehler, r.IstAbgeschlossen, r.ErstellDatum, r.AnzahlUnterdrückt, r.Vorsystem, r.Test, r.VerarbeitungsStand)
        ' If the helper leaves v unchanged, the result equals r.Nummer; for example, 42 in gives
        ' 42 out. A non-numeric value written back makes Convert.ToInt32 throw.
        RecordSchreiben = Convert.ToInt32(v)
    End Function
#End Region

#Region "Explicit Interface Members"
    ''' <summary>
    ''' Each private member from here on implements one IVerarbeitungsStatus member by calling the
    ''' public member of the same name, so the remote names and error mapping above apply unchanged
    ''' through the interface.
    ''' </summary>
    Private Function IVerarbeitungsStatus_Export(Optional isStruktur As Object = Nothing) As Object Implements IVerarbeitungsStatus.Export
        IVerarbeitungsStatus_Export = Export(isStruktur)
    End Function

    Private Sub IVerarbeitungsStatus_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IVerarbeitungsStatus.Import
        Call Import(vVorgabe, vDummy)
    End Sub

    Private Function IVerarbeitungsStatus_ObjektLeseFelder() As Object Implements IVerarbeitungsStatus.ObjektLeseFelder
        IVerarbeitungsStatus_ObjektLeseFelder = ObjektLeseFelder()
    End Function

    Private Function IVerarbeitungsStatus_ObjektSchreibFelder() As Object Implements IVerarbeitungsStatus.ObjektSchreibFelder
        IVerarbeitungsStatus_ObjektSchreibFelder = ObjektSchreibFelder()
    End Function

    Private Function IVerarbeitungsStatus_ObjektIdentifikationsFelder() As Object Implements IVerarbeitungsStatus.ObjektIdentifikationsFelder
        IVerarbeitungsStatus_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' ByRef is kept on every parameter so that values written during the call reach the interface
    ''' caller.
    ''' </summary>
    Private Sub IVerarbeitungsStatus_VerarbeitungsStatusLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef IstAktuell As Object = Nothing, Optional ByRef Tag As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef GV As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Ausprägung1 As Object = Nothing, Optional ByRef Ausprägung2 As Object = Nothing, Optional ByRef Richtung As Object = Nothing, Optional ByRef Anzahl As Object = Nothing, Optional ByRef AnzahlFehler As Object = Nothing, Optional ByRef IstAbgeschlossen As Object = Nothing, Optional ByRef ErstellDatum As Object = Nothing, Optional ByRef AnzahlUnterdrückt As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef Test As Object = Nothing, Optional ByRef VerarbeitungsStand As Object = Nothing) Implements IVerarbeitungsStatus.VerarbeitungsStatusLesen
        Call VerarbeitungsStatusLesen(Nummer, IstAktuell, Tag, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Anzahl, AnzahlFehler, IstAbgeschlossen, ErstellDatum, AnzahlUnterdrückt, Vorsystem, Test, VerarbeitungsStand)
    End Sub

    ''' <summary>
    ''' Parameters without a modifier are ByVal in VB, so only Nummer is ByRef here, mirroring the
    ''' public method.
    ''' </summary>
    Private Sub IVerarbeitungsStatus_VerarbeitungsStatusSchreiben(Optional ByRef Nummer As Object = Nothing, Optional IstAktuell As Object = Nothing, Optional Tag As Object = Nothing, Optional IK As Object = Nothing, Optional GV As Object = Nothing, Optional Typ As Object = Nothing, Optional Ausprägung1 As Object = Nothing, Optional Ausprägung2 As Object = Nothing, Optional Richtung As Object = Nothing, Optional Anzahl As Object = Nothing, Optional AnzahlFehler As Object = Nothing, Optional IstAbgeschlossen As Object = Nothing, Optional ErstellDatum As Object = Nothing, Optional AnzahlUnterdrückt As Object = Nothing, Optional Vorsystem As Object = Nothing, Optional Test As Object = Nothing, Optional VerarbeitungsStand As Object = Nothing) Implements IVerarbeitungsStatus.VerarbeitungsStatusSchreiben
        Call VerarbeitungsStatusSchreiben(Nummer, IstAktuell, Tag, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Anzahl, AnzahlFehler, IstAbgeschlossen, ErstellDatum, AnzahlUnterdrückt, Vorsystem, Test, VerarbeitungsStand)
    End Sub

    ''' <summary>
    ''' Integer and Int32 are the same type in VB, so this signature matches the public Int32
    ''' property.
    ''' </summary>
    Private ReadOnly Property IVerarbeitungsStatus_Nummer As Integer Implements IVerarbeitungsStatus.Nummer
        Get
            Return Me.Nummer
        End Get
    End Property

    ''' <summary>
    ''' Both accessors go through the default property, so the get_Feld and put_Feld calls are the
    ''' same for interface and class callers.
    ''' </summary>
    Private Property IVerarbeitungsStatus_Feld(sFeldName As String) As Object Implements IVerarbeitungsStatus.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(value As Object)
            Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IVerarbeitungsStatus_ObjektKennung As Object Implements IVerarbeitungsStatus.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IVerarbeitungsStatus_ObjektEintrag As String Implements IVerarbeitungsStatus.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IVerarbeitungsStatus_ObjektKriterien As Object Implements IVerarbeitungsStatus.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IVerarbeitungsStatus_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IVerarbeitungsStatus.RecordSetAusgabe
        IVerarbeitungsStatus_RecordSetAusgabe = RecordSetAusgabe(sFelder)
    End Function

    Private Sub IVerarbeitungsStatus_OpenObject(sSessionId As String) Implements IVerarbeitungsStatus.OpenObject
        Call OpenObject(sSessionId)
    End Sub

    Private Sub IVerarbeitungsStatus_CloseObject() Implements IVerarbeitungsStatus.CloseObject
        Call CloseObject()
    End Sub

    Private Sub IVerarbeitungsStatus_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IVerarbeitungsStatus.OpenRecordSet
        Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IVerarbeitungsStatus_CloseRecordSet() Implements IVerarbeitungsStatus.CloseRecordSet
        Call CloseRecordSet()
    End Sub

    ''' <summary>
    ''' Forwards both accessors to RecordSet with the same sFelder key, so reading and writing
    ''' through the interface hits the same remote names.
    ''' </summary>
    Private Property IVerarbeitungsStatus_RecordSet(sFelder As Object) As Object Implements IVerarbeitungsStatus.RecordSet
        Get
            Return RecordSet(sFelder)
        End Get
        Set(value As Object)
            RecordSet(sFelder) = value
        End Set
    End Property

    Private Function IVerarbeitungsStatus_Objekt(Optional sFelder As Object = Nothing) As Object Implements IVerarbeitungsStatus.Objekt
        IVerarbeitungsStatus_Objekt = Objekt(sFelder)
    End Function

    Private ReadOnly Property IVerarbeitungsStatus_Liste As Object Implements IVerarbeitungsStatus.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld stays ByRef in this forwarding layer too, so a name rewritten by the remote call
    ''' returns to the interface caller.
    ''' </summary>
    Private Function IVerarbeitungsStatus_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IVerarbeitungsStatus.FeldLesen
        IVerarbeitungsStatus_FeldLesen = FeldLesen(Feld, Where)
    End Function

    Private Function IVerarbeitungsStatus_FelderLesen(Felder As Object, Where As String) As Object Implements IVerarbeitungsStatus.FelderLesen
        IVerarbeitungsStatus_FelderLesen = FelderLesen(Felder, Where)
    End Function

    Private Sub IVerarbeitungsStatus_RegelSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef GV As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Ausprägung1 As Object = Nothing, Optional ByRef Ausprägung2 As Object = Nothing, Optional ByRef Richtung As Object = Nothing, Optional ByRef Vorsystem As Object = Nothing, Optional ByRef AusprägungStand As Object = Nothing, Optional ByRef RegelService As Object = Nothing, Optional ByRef RegelDialog As Object = Nothing) Implements IVerarbeitungsStatus.RegelSchreiben
        Call RegelSchreiben(Nummer, IK, GV, Typ, Ausprägung1, Ausprägung2, Richtung, Vorsystem, AusprägungStand, RegelService, RegelDialog)
    End Sub

    ''' <summary>
    ''' The public method sends "RegelLoeschen", so this interface member carries the umlaut only in
    ''' its .NET name.
    ''' </summary>
    Private Sub IVerarbeitungsStatus_RegelLöschen(Nummer As Integer) Implements IVerarbeitungsStatus.RegelLöschen
        Call RegelLöschen(Nummer)
    End Sub

    Private Function IVerarbeitungsStatus_RegelnLesen(sWhere As String) As Object Implements IVerarbeitungsStatus.RegelnLesen
        IVerarbeitungsStatus_RegelnLesen = RegelnLesen(sWhere)
    End Function

    ''' <summary>
    ''' iArt stays ByRef here, so the value written by the helper passes through both layers back to
    ''' the caller.
    ''' </summary>
    Private Function IVerarbeitungsStatus_VerarbeitungsStand(lNummerVS As Integer, Optional ByRef iArt As Object = Nothing) As Object Implements IVerarbeitungsStatus.VerarbeitungsStand
        IVerarbeitungsStatus_VerarbeitungsStand = VerarbeitungsStand(lNummerVS, iArt)
    End Function

    Private Function IVerarbeitungsStatus_RecordSetLesen(Felder As Object, Where As String) As Object Implements IVerarbeitungsStatus.RecordSetLesen
        IVerarbeitungsStatus_RecordSetLesen = RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' Get and Set both route through the public property, so each access through the interface is
    ''' also one remote call.
    ''' </summary>
    Private Property IVerarbeitungsStatus_AbsolutePosition As Integer Implements IVerarbeitungsStatus.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(value As Integer)
            AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IVerarbeitungsStatus_EOF As Boolean Implements IVerarbeitungsStatus.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IVerarbeitungsStatus_RowCount As Integer Implements IVerarbeitungsStatus.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private Function IVerarbeitungsStatus_NummerZiehen() As Integer Implements IVerarbeitungsStatus.NummerZiehen
        IVerarbeitungsStatus_NummerZiehen = NummerZiehen()
    End Function

    Private Sub IVerarbeitungsStatus_Edit() Implements IVerarbeitungsStatus.Edit
        Call Edit()
    End Sub

    ''' <summary>
    ''' An omitted nNummer stays Nothing through both layers.
    ''' </summary>
    Private Sub IVerarbeitungsStatus_AddNew(Optional nNummer As Object = Nothing) Implements IVerarbeitungsStatus.AddNew
        Call AddNew(nNummer)
    End Sub

    Private Sub IVerarbeitungsStatus_Update() Implements IVerarbeitungsStatus.Update
        Call Update()
    End Sub

    Private Sub IVerarbeitungsStatus_Delete(Optional Nummer As Object = Nothing) Implements IVerarbeitungsStatus.Delete
        Call Delete(Nummer)
    End Sub

    ''' <summary>
    ''' nZeilen keeps its Integer type here, so no conversion happens between the two layers.
    ''' </summary>
    Private Sub IVerarbeitungsStatus_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IVerarbeitungsStatus.Move
        Call Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IVerarbeitungsStatus_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IVerarbeitungsStatus.MoveFirst
        Call MoveFirst(KennungLesen)
    End Sub

    Private Sub IVerarbeitungsStatus_MoveLast(Optional KennungLesen As Object = Nothing) Implements IVerarbeitungsStatus.MoveLast
        Call MoveLast(KennungLesen)
    End Sub

    Private Sub IVerarbeitungsStatus_MoveNext(Optional KennungLesen As Object = Nothing) Implements IVerarbeitungsStatus.MoveNext
        Call MoveNext(KennungLesen)
    End Sub

    Private Sub IVerarbeitungsStatus_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IVerarbeitungsStatus.MovePrevious
        Call MovePrevious(KennungLesen)
    End Sub

    Private Sub IVerarbeitungsStatus_Requery(nZeilen As Integer) Implements IVerarbeitungsStatus.Requery
        Call Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' Routes through the overriding property above, which in turn reads and writes PCSObject's
    ''' StringRef.
    ''' </summary>
    Private Property IVerarbeitungsStatus_StringRef As String Implements IVerarbeitungsStatus.StringRef
        Get
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same routing as StringRef: interface, then override, then PCSObject.
    ''' </summary>
    Private Property IVerarbeitungsStatus_NoDestroy As Boolean Implements IVerarbeitungsStatus.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property

#End Region
End Class
