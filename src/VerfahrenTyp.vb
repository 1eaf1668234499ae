' Wraps a remote object behind a COM-visible .NET class: each operation and property hands
' CheckRef(), a method-name literal, a parameter-name array and its arguments to a ClntOrbHelper
' routine, and returns what that routine yields. The members cover reading and writing four
' columns, field-name metadata, opening and closing objects and record sets, moving through rows,
' and editing through Edit, AddNew, Update and Delete. The class declares no instance fields of
' its own, so any session, position or row state these calls rely on lives in the base class or
' behind the helper. Each member that calls ClntOrbHelper turns a PCSVBException into a
' COMException carrying an HRESULT. The nested Record structure with RecordLesen and
' RecordSchreiben gives .NET callers a typed row built on VerfahrenTypLesen and
' VerfahrenTypSchreiben.
Imports System.Runtime.InteropServices

''' <summary>
''' The Guid and ProgId are the identity registered COM clients bind to, so changing either breaks
''' existing registrations. ClassInterfaceType.None together with ComDefaultInterface means COM
''' clients reach the object only through IVerfahrenTyp, so a new public member is callable from COM
''' only once it is also declared on that interface and named in an Implements clause.
''' </summary>
<ComVisible(True)>
<Guid("844CEE68-8A5C-5AE8-91FA-C8CCE08A5156")>
<ProgId("PriteRia.VerfahrenTyp")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IVerfahrenTyp))>
Public NotInheritable Class VerfahrenTyp
    Inherits IXRORIOObject
    Implements IVerfahrenTyp

#Region "Instance Variables"

    ' Present a type id to the outside world
    Private Const sTypeId As String = "IDL:IXRORIO/VerfahrenTyp:1.0"
    ''' <summary>
    ''' Handed to the base class through the protected ClassName override below. It is a separate
    ''' literal that merely equals the .NET class name, so renaming the class does not change what
    ''' the base class receives.
    ''' </summary>
    Private Const _sClassName As String = "VerfahrenTyp"

#End Region

#Region "Standard Object Methods"

    ' Return the type id
    Public Overrides Function getId() As String
        ' Returns the fixed sTypeId, so all instances of this class report the same string no
        ' matter which reference CheckRef() yields at the time.
        Return sTypeId
    End Function
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' ClassName is the only way the base class learns this subclass's name from the code
            ' here, so it must keep returning _sClassName.
            Return _sClassName
        End Get
    End Property
#End Region

#Region "Default Extension"

    ' Exportieren
    Public Function Export(Optional ByVal isStruktur As Object = Nothing _
        ) As Object Implements IVerfahrenTyp.Export

        ' Every forwarding member has this shape: the constant is the operation name the helper
        ' receives, and the names array lists parameter names in the same order as the values
        ' passed after it. CheckRef() is evaluated afresh on each call and supplies the first
        ' helper argument. When a parameter is added, the names array and the argument list must
        ' both gain the entry in the same position.
        Const vb_sMethod As String = "Export"
        ' A Static local in an instance method is initialised once per object and then reused, so
        ' the names array is built on the first call rather than on every call. Changing its
        ' contents would affect all later calls on the same object.
        Static vb_sParamNames() As String = {"isStruktur"}

        ' Call client orb method
        Try

            ' Assigning to the function name sets VB's implicit return value. Only PCSVBException
            ' is caught; any other exception from the helper or from CheckRef() reaches the caller
            ' unchanged.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), vb_sMethod, vb_sParamNames, isStruktur)

        Catch e As PCSVBException

            ' -2146828288 is 0x800A0000, so the helper's error number lands in the low word:
            ' e.number 5 gives -2146828283, which is 0x800A0005, and a COM client can subtract the
            ' same base to get 5 back. Numbers above 65535 would carry into the upper word. Only
            ' the description and the number cross over; the caught exception is not attached as
            ' InnerException.
            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Importieren
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing _
        ) Implements IVerfahrenTyp.Import

        ' The forwarded name carries a leading underscore, unlike the .NET member and unlike
        ' Export. The helper receives this literal, not the member name, so renaming Import leaves
        ' the remote operation unchanged.
        Const vb_sMethod As String = "_Import"
        ' Both names are always sent. An omitted vDummy arrives as Nothing and is forwarded as
        ' such, so the helper cannot tell an omitted argument from an explicit Nothing.
        Static vb_sParamNames() As String = {"vVorgabe", "vDummy"}

        ' Call client orb method
        Try

            ClntOrbHelper.prc_vvvv(CheckRef(), vb_sMethod, vb_sParamNames, vVorgabe, vDummy)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Liefert die Namen der Objekt-Felder
    Public Function ObjektLeseFelder( _
        ) As Object Implements IVerfahrenTyp.ObjektLeseFelder

        Const vb_sMethod As String = "ObjektLeseFelder"
        ' An array declared with upper bound -1 has zero elements but is not Nothing, so
        ' parameterless operations still pass a valid, empty names list.
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ' The field-name list and its count from ObjektLeseFelderAnzahl come from two separate
            ' helper calls, and nothing here checks that they agree.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Liefert die Namen der Objekt-Felder, die geschrieben werden können
    Public Function ObjektSchreibFelder( _
        ) As Object Implements IVerfahrenTyp.ObjektSchreibFelder

        Const vb_sMethod As String = "ObjektSchreibFelder"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ' This is the write-side counterpart of ObjektLeseFelder. Its count comes from
            ' ObjektSchreibFelderAnzahl, a separate call, so a caller sizing a loop should not
            ' assume both values come from one consistent snapshot.
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Liefert die Namen der identifizierenden Objekt-Felder
    Public Function ObjektIdentifikationsFelder( _
        ) As Object Implements IVerfahrenTyp.ObjektIdentifikationsFelder

        Const vb_sMethod As String = "ObjektIdentifikationsFelder"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Lesen der Eigenschaften
    Public Sub VerfahrenTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef sOLESchlüssel As Object = Nothing _
        ) Implements IVerfahrenTyp.VerfahrenTypLesen

        Const vb_sMethod As String = "VerfahrenTypLesen"
        ' The parameter names keep the umlaut exactly as in the .NET signature, while operation
        ' names such as get_OLESchluessel spell it as ue. Each literal is sent as it stands, so
        ' the two spellings must not be unified in only one place.
        Static vb_sParamNames() As String = {"nNummer", "sKennung", "sTyp", "sOLESchlüssel"}

        ' Call client orb method
        Try

            ' All four parameters are ByRef, so values the helper places in them are seen by the
            ' caller afterwards. RecordLesen relies on this and expects them in the order number,
            ' Kennung, Typ, OLESchlüssel, the same order as the names array.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), vb_sMethod, vb_sParamNames, nNummer, sKennung, sTyp, sOLESchlüssel)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Lesen der Eigenschaften
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing _
        ) Implements IVerfahrenTyp.ModifikationsNachweisLesen

        Const vb_sMethod As String = "ModifikationsNachweisLesen"
        Static vb_sParamNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

        ' Call client orb method
        Try

            ' This returns four values through a single helper call; the four read-only properties
            ' further down fetch similarly named values with one call each.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), vb_sMethod, vb_sParamNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Schreiben der Eigenschaften
    Public Sub VerfahrenTypSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTyp As Object = Nothing, Optional ByVal sOLESchlüssel As Object = Nothing _
        ) Implements IVerfahrenTyp.VerfahrenTypSchreiben

        Const vb_sMethod As String = "VerfahrenTypSchreiben"
        Static vb_sParamNames() As String = {"sKennung", "sTyp", "sOLESchlüssel"}

        ' Call client orb method
        Try

            ' Only three values are written and there is no number parameter. Outside this method,
            ' the only members that accept or produce a number are AddNew's optional nNummer and
            ' NummerZiehen, and Nummer is read-only.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), vb_sMethod, vb_sParamNames, sKennung, sTyp, sOLESchlüssel)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

#End Region

#Region "Properties"

    ' Nummer
    Public ReadOnly Property Nummer( _
        ) As Integer Implements IVerfahrenTyp.Nummer

        Get

            Const vb_sMethod As String = "get_Nummer"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' Nothing is cached: each read of Nummer is a new helper call, so reading it
                ' inside a loop costs one call per read.
                Nummer = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' ZeitHinzugefügt
    Public ReadOnly Property ZeitHinzugefügt( _
        ) As String Implements IVerfahrenTyp.ZeitHinzugefügt

        Get

            ' The forwarded name spells ü as ue, while the .NET property keeps the umlaut; the
            ' helper only ever sees this literal.
            Const vb_sMethod As String = "get_ZeitHinzugefuegt"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' BenutzerHinzugefügt
    Public ReadOnly Property BenutzerHinzugefügt( _
        ) As String Implements IVerfahrenTyp.BenutzerHinzugefügt

        Get

            Const vb_sMethod As String = "get_BenutzerHinzugefuegt"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' ZeitModifiziert
    Public ReadOnly Property ZeitModifiziert( _
        ) As String Implements IVerfahrenTyp.ZeitModifiziert

        Get

            Const vb_sMethod As String = "get_ZeitModifiziert"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' BenutzerModifiziert
    Public ReadOnly Property BenutzerModifiziert( _
        ) As String Implements IVerfahrenTyp.BenutzerModifiziert

        Get

            Const vb_sMethod As String = "get_BenutzerModifiziert"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' Like the other three audit-style properties, this forwards a parameterless
                ' getter and returns the helper's String result as is.
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Kennung
    Public Property Kennung(
        ) As String Implements IVerfahrenTyp.Kennung

        Get

            ' Getter and setter forward under separate operation names with get_ and put_
            ' prefixes. The setter sends its single argument under the name "value", so the remote
            ' side sees that name, not Kennung.
            Const vb_sMethod As String = "get_Kennung"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                Kennung = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As String)

            Const vb_sMethod As String = "put_Kennung"
            Static vb_sParamNames() As String = {"value"}

            ' Call client orb method
            Try

                ClntOrbHelper.prc_vs(CheckRef(), vb_sMethod, vb_sParamNames, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' Typ
    Public Property Typ(
        ) As String Implements IVerfahrenTyp.Typ

        Get

            Const vb_sMethod As String = "get_Typ"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' Reads go through the same parameterless string getter pattern as Kennung. The
                ' two properties differ only in the operation name.
                Typ = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As String)

            Const vb_sMethod As String = "put_Typ"
            Static vb_sParamNames() As String = {"value"}

            ' Call client orb method
            Try

                ClntOrbHelper.prc_vs(CheckRef(), vb_sMethod, vb_sParamNames, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' OLESchlüssel
    Public Property OLESchlüssel(
        ) As String Implements IVerfahrenTyp.OLESchlüssel

        Get

            ' Like the ZeitHinzugefügt getter, the operation name replaces ü with ue while the
            ' property name keeps it.
            Const vb_sMethod As String = "get_OLESchluessel"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                OLESchlüssel = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As String)

            Const vb_sMethod As String = "put_OLESchluessel"
            Static vb_sParamNames() As String = {"value"}

            ' Call client orb method
            Try

                ClntOrbHelper.prc_vs(CheckRef(), vb_sMethod, vb_sParamNames, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' Feld
    Public Default Property Feld( _
        ByVal sFeldName As String) As Object Implements IVerfahrenTyp.Feld

        Get

            ' Feld is the class's default property, so in VB the forms vt(name) and vt(name) = x
            ' go through get_Feld and put_Feld. The field name is forwarded unchanged; nothing
            ' here checks it against ObjektLeseFelder or ObjektSchreibFelder.
            Const vb_sMethod As String = "get_Feld"
            Static vb_sParamNames() As String = {"sFeldName"}

            ' Call client orb method
            Try

                Feld = ClntOrbHelper.fnv_vs(CheckRef(), vb_sMethod, vb_sParamNames, sFeldName)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As Object)

            Const vb_sMethod As String = "put_Feld"
            ' The field name is sent before the value, matching the order of the indexed-property
            ' argument and the setter value in the signature.
            Static vb_sParamNames() As String = {"sFeldName", "value"}

            ' Call client orb method
            Try

                ClntOrbHelper.prc_vsvv(CheckRef(), vb_sMethod, vb_sParamNames, sFeldName, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' ObjektKennung
    Public ReadOnly Property ObjektKennung(
        ) As Object Implements IVerfahrenTyp.ObjektKennung

        Get

            Const vb_sMethod As String = "get_ObjektKennung"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' ObjektEintrag
    Public ReadOnly Property ObjektEintrag(
        ) As String Implements IVerfahrenTyp.ObjektEintrag

        Get

            Const vb_sMethod As String = "get_ObjektEintrag"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' ObjektKriterien
    Public ReadOnly Property ObjektKriterien(
        ) As Object Implements IVerfahrenTyp.ObjektKriterien

        Get

            Const vb_sMethod As String = "get_ObjektKriterien"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

#End Region

#Region "Methods"

    ' Lesen der Eigenschaften
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing _
        ) As Object Implements IVerfahrenTyp.RecordSetAusgabe

        Const vb_sMethod As String = "RecordSetAusgabe"
        Static vb_sParamNames() As String = {"sFelder"}

        ' Call client orb method
        Try

            ' This has the same call shape as Objekt and the RecordSet getter: one optional field
            ' selection forwarded as an Object. Only the operation name distinguishes them.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), vb_sMethod, vb_sParamNames, sFelder)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Objekt öffnen
    Public Sub OpenObject(ByVal sSessionId As String) Implements IVerfahrenTyp.OpenObject

        Const vb_sMethod As String = "OpenObject"
        Static vb_sParamNames() As String = {"sSessionId"}

        ' Call client orb method
        Try

            ' The session id is a required String, unlike most optional Object parameters here, so
            ' VB callers must supply it.
            ClntOrbHelper.prc_vs(CheckRef(), vb_sMethod, vb_sParamNames, sSessionId)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Objekt schliessen
    Public Sub CloseObject( _
        ) Implements IVerfahrenTyp.CloseObject

        Const vb_sMethod As String = "CloseObject"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ClntOrbHelper.prc_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Record öffnen
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing _
        ) Implements IVerfahrenTyp.OpenRecordSet

        Const vb_sMethod As String = "OpenRecordSet"
        Static vb_sParamNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        ' Call client orb method
        Try

            ' All three arguments are optional Objects; omitted ones reach the helper as Nothing.
            ' The where and sort texts are forwarded unaltered, with no quoting or validation on
            ' this side.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), vb_sMethod, vb_sParamNames, sWhere, sSortedBy, bNoReadFirst)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Record schliessen
    Public Sub CloseRecordSet( _
        ) Implements IVerfahrenTyp.CloseRecordSet

        Const vb_sMethod As String = "CloseRecordSet"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ClntOrbHelper.prc_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Liefert Anzahl der Felder, die gelesen werden können
    Public Function ObjektLeseFelderAnzahl( _
        ) As Integer Implements IVerfahrenTyp.ObjektLeseFelderAnzahl

        Const vb_sMethod As String = "ObjektLeseFelderAnzahl"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ' This returns the helper result as an Integer, the same return type used by Count,
            ' RowCount and NummerZiehen.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Liefert Anzahl der Felder, die geschrieben werden können
    Public Function ObjektSchreibFelderAnzahl( _
        ) As Integer Implements IVerfahrenTyp.ObjektSchreibFelderAnzahl

        Const vb_sMethod As String = "ObjektSchreibFelderAnzahl"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' RecordSet
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IVerfahrenTyp.RecordSet

        ' Neue Daten in Liste schreibt alles auf einmal
        Set(ByVal value As Object)

            Const vb_sMethod As String = "put_RecordSet"
            Static vb_sParamNames() As String = {"sFelder", "value"}

            ' Call client orb method
            Try

                ' In the setter, sFelder is sent first and the assigned value second, matching the
                ' names array. Both travel as untyped Objects.
                ClntOrbHelper.prc_vvvv(CheckRef(), vb_sMethod, vb_sParamNames, sFelder, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

        ' Lesen einer Menge bestimmt die Länge selbst
        Get

            Const vb_sMethod As String = "get_RecordSet"
            Static vb_sParamNames() As String = {"sFelder"}

            ' Call client orb method
            Try

                ' The getter forwards only sFelder. The length of the returned set is whatever the
                ' helper produces; no size is requested from this side.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), vb_sMethod, vb_sParamNames, sFelder)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Kapselung des sich ändernden Objekts
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing _
        ) As Object Implements IVerfahrenTyp.Objekt

        Const vb_sMethod As String = "Objekt"
        Static vb_sParamNames() As String = {"sFelder"}

        ' Call client orb method
        Try

            ' The optional sFelder is forwarded as Nothing when omitted, exactly as in
            ' RecordSetAusgabe.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), vb_sMethod, vb_sParamNames, sFelder)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Kapselung der sich ändernden Liste
    Public ReadOnly Property Liste(
        ) As Object Implements IVerfahrenTyp.Liste

        Get

            Const vb_sMethod As String = "get_Liste"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                Liste = ClntOrbHelper.fnv_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Liest ein Feld über WHERE-Klausel
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IVerfahrenTyp.FeldLesen

        Const vb_sMethod As String = "FeldLesen"
        Static vb_sParamNames() As String = {"Feld", "Where"}

        ' Call client orb method
        Try

            ' Feld is ByRef, so the helper call may replace the caller's string. A caller passing
            ' a literal gets no write-back, because VB passes a temporary in that case.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), vb_sMethod, vb_sParamNames, Feld, Where)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Liest mehrere Felder über WHERE-Klausel
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerfahrenTyp.FelderLesen

        Const vb_sMethod As String = "FelderLesen"
        Static vb_sParamNames() As String = {"Felder", "Where"}

        ' Call client orb method
        Try

            ' FelderLesen and RecordSetLesen use an identical argument shape and differ only in
            ' the operation name sent.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), vb_sMethod, vb_sParamNames, Felder, Where)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Liest ganze Liste über WHERE-Klausel
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IVerfahrenTyp.RecordSetLesen

        Const vb_sMethod As String = "RecordSetLesen"
        Static vb_sParamNames() As String = {"Felder", "Where"}

        ' Call client orb method
        Try

            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), vb_sMethod, vb_sParamNames, Felder, Where)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Absolut zu bewegende Position
    Public Property AbsolutePosition(
        ) As Integer Implements IVerfahrenTyp.AbsolutePosition

        Get

            Const vb_sMethod As String = "get_AbsolutePosition"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' The getter and setter use different helper routines, both working with Integer
                ' values. No range check is made here, so negative or too-large positions are
                ' forwarded as given.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As Integer)

            Const vb_sMethod As String = "put_AbsolutePosition"
            Static vb_sParamNames() As String = {"value"}

            ' Call client orb method
            Try

                ' The setter passes value through a helper routine distinct from the String
                ' setters above, because the argument here is an Integer.
                ClntOrbHelper.prc_vl(CheckRef(), vb_sMethod, vb_sParamNames, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' Liefert True, falls Beginn der Liste überschritten wurde
    Public ReadOnly Property BOF(
        ) As Boolean Implements IVerfahrenTyp.BOF

        Get

            Const vb_sMethod As String = "get_BOF"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' BOF and EOF are read as separate helper calls. A caller testing both pays for
                ' two calls and may see them reflect different moments.
                BOF = ClntOrbHelper.fnb_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Anzahl der Datensätze
    Public ReadOnly Property Count(
        ) As Integer Implements IVerfahrenTyp.Count

        Get

            Const vb_sMethod As String = "get_Count"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' Count and RowCount are separate remote operations. Nothing here relates the two
                ' values to each other.
                Count = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Liefert True, falls Ende der Liste überschritten wurde
    Public ReadOnly Property EOF(
        ) As Boolean Implements IVerfahrenTyp.EOF

        Get

            Const vb_sMethod As String = "get_EOF"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                EOF = ClntOrbHelper.fnb_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' WriteLock?
    Public ReadOnly Property LockEdits(
        ) As Boolean Implements IVerfahrenTyp.LockEdits

        Get

            Const vb_sMethod As String = "get_LockEdits"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                LockEdits = ClntOrbHelper.fnb_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Name der Umgebung
    Public ReadOnly Property NameEnvironment(
        ) As String Implements IVerfahrenTyp.NameEnvironment

        Get

            Const vb_sMethod As String = "get_NameEnvironment"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Name der Verbindung
    Public ReadOnly Property NameConnection(
        ) As String Implements IVerfahrenTyp.NameConnection

        Get

            Const vb_sMethod As String = "get_NameConnection"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                NameConnection = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Name des Record Sets
    Public ReadOnly Property NameRecordSet(
        ) As String Implements IVerfahrenTyp.NameRecordSet

        Get

            Const vb_sMethod As String = "get_NameRecordSet"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Relative Position im Recordset
    Public Property PercentPosition(
        ) As Single Implements IVerfahrenTyp.PercentPosition

        Get

            Const vb_sMethod As String = "get_PercentPosition"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' PercentPosition travels as a Single in both directions. The setter forwards the
                ' value unchecked, so any range limit is applied, if at all, beyond this class.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

        Set(ByVal value As Single)

            Const vb_sMethod As String = "put_PercentPosition"
            Static vb_sParamNames() As String = {"value"}

            ' Call client orb method
            Try

                ClntOrbHelper.prc_vf(CheckRef(), vb_sMethod, vb_sParamNames, value)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Set

    End Property

    ' Ungehinder Abruf von Teilstücken möglich?
    Public ReadOnly Property Restartable(
        ) As Boolean Implements IVerfahrenTyp.Restartable

        Get

            Const vb_sMethod As String = "get_Restartable"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                Restartable = ClntOrbHelper.fnb_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Liefert die Anzahl der gelesenen Zeilen
    Public ReadOnly Property RowCount(
        ) As Integer Implements IVerfahrenTyp.RowCount

        Get

            Const vb_sMethod As String = "get_RowCount"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                RowCount = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' Objekt ist für Update by Concurrency verfügbar
    Public ReadOnly Property Updatable(
        ) As Integer Implements IVerfahrenTyp.Updatable

        Get

            Const vb_sMethod As String = "get_Updatable"
            Static vb_sParamNames(-1) As String

            ' Call client orb method
            Try

                ' The value is returned as an Integer straight from the helper, with no conversion
                ' to Boolean.
                Updatable = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

            Catch e As PCSVBException

                Throw New COMException(e.p_description, -2146828288 + e.number)

            End Try

        End Get

    End Property

    ' neue Nummer ziehen
    Public Function NummerZiehen( _
        ) As Integer Implements IVerfahrenTyp.NummerZiehen

        Const vb_sMethod As String = "NummerZiehen"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ' Each call is a fresh helper request, so calling it twice issues two requests and may
            ' yield two different numbers.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Function

    ' Edit ausführen
    Public Sub Edit( _
        ) Implements IVerfahrenTyp.Edit

        Const vb_sMethod As String = "Edit"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ClntOrbHelper.prc_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' neuen Satz anlegen
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing _
        ) Implements IVerfahrenTyp.AddNew

        Const vb_sMethod As String = "AddNew"
        Static vb_sParamNames() As String = {"nNummer"}

        ' Call client orb method
        Try

            ' The optional nNummer reaches the helper as Nothing when omitted, so it cannot be
            ' distinguished from an explicit Nothing.
            ClntOrbHelper.prc_vv(CheckRef(), vb_sMethod, vb_sParamNames, nNummer)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Update ausführen
    Public Sub Update( _
        ) Implements IVerfahrenTyp.Update

        Const vb_sMethod As String = "Update"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ClntOrbHelper.prc_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Delete ausführen
    Public Sub Delete( _
        ) Implements IVerfahrenTyp.Delete

        Const vb_sMethod As String = "Delete"
        Static vb_sParamNames(-1) As String

        ' Call client orb method
        Try

            ClntOrbHelper.prc_(CheckRef(), vb_sMethod, vb_sParamNames)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Position
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing _
        ) Implements IVerfahrenTyp.Move

        Const vb_sMethod As String = "Move"
        Static vb_sParamNames() As String = {"nZeilen", "KennungLesen"}

        ' Call client orb method
        Try

            ' nZeilen is forwarded as an Integer, and KennungLesen is forwarded as Nothing when
            ' omitted. No bounds or sign check is made here, so moves past the ends are left to
            ' the helper and to the BOF and EOF properties.
            ClntOrbHelper.prc_vlvv(CheckRef(), vb_sMethod, vb_sParamNames, nZeilen, KennungLesen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' zum ersten Satz
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing _
        ) Implements IVerfahrenTyp.MoveFirst

        Const vb_sMethod As String = "MoveFirst"
        Static vb_sParamNames() As String = {"KennungLesen"}

        ' Call client orb method
        Try

            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this one-argument shape and
            ' differ only in the operation name.
            ClntOrbHelper.prc_vv(CheckRef(), vb_sMethod, vb_sParamNames, KennungLesen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' zum letzten Satz
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing _
        ) Implements IVerfahrenTyp.MoveLast

        Const vb_sMethod As String = "MoveLast"
        Static vb_sParamNames() As String = {"KennungLesen"}

        ' Call client orb method
        Try

            ClntOrbHelper.prc_vv(CheckRef(), vb_sMethod, vb_sParamNames, KennungLesen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' zum nächsten Satz
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing _
        ) Implements IVerfahrenTyp.MoveNext

        Const vb_sMethod As String = "MoveNext"
        Static vb_sParamNames() As String = {"KennungLesen"}

        ' Call client orb method
        Try

            ClntOrbHelper.prc_vv(CheckRef(), vb_sMethod, vb_sParamNames, KennungLesen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' zum vorhergehenden Satz
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing _
        ) Implements IVerfahrenTyp.MovePrevious

        Const vb_sMethod As String = "MovePrevious"
        Static vb_sParamNames() As String = {"KennungLesen"}

        ' Call client orb method
        Try

            ClntOrbHelper.prc_vv(CheckRef(), vb_sMethod, vb_sParamNames, KennungLesen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

    ' Liste erneut erstellen
    Public Sub Requery(ByVal nZeilen As Integer) Implements IVerfahrenTyp.Requery

        Const vb_sMethod As String = "Requery"
        Static vb_sParamNames() As String = {"nZeilen"}

        ' Call client orb method
        Try

            ' The Integer row count is forwarded unchecked, including zero or negative values.
            ClntOrbHelper.prc_vl(CheckRef(), vb_sMethod, vb_sParamNames, nZeilen)

        Catch e As PCSVBException

            Throw New COMException(e.p_description, -2146828288 + e.number)

        End Try

    End Sub

#End Region

#Region "Additional Properties"

    ''' <summary>
    ''' Overrides the base property and also implements the interface member, so the inherited
    ''' behaviour becomes reachable through IVerfahrenTyp. Both accessors only delegate to MyBase.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IVerfahrenTyp.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' As with StringRef, this exists to put the base property on the COM interface. Reads and
    ''' writes pass straight to MyBase.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IVerfahrenTyp.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#End Region

#Region "Beziehung Record - Records"

    ' Repräsentiert eine Zeile der Tabelle
    <Serializable()>
    <ComVisible(False)>
    Structure Record
        ''' <summary>
        ''' The field order and types mirror VerfahrenTypLesen's parameters. ComVisible(False) keeps
        ''' the structure out of what COM sees, so only .NET callers can use Record and the two
        ''' methods below.
        ''' </summary>
        Dim nNummer As Integer
        Dim sKennung As String
        Dim sTyp As String
        Dim sOLESchlüssel As String
    End Structure

    ' Die Zeile der aktuellen Position lesen und in record kopieren
    <ComVisible(False)>
    Overloads Function RecordLesen() As Record

        ' o(3) creates four elements, indexes 0 to 3, one for each ByRef parameter. All start as
        ' Nothing.
        Dim o(3) As Object

        ' Array elements passed to ByRef parameters are passed as the elements themselves, so
        ' anything written into a parameter lands directly in o.
        VerfahrenTypLesen(o(0), o(1), o(2), o(3))

        ' Convert.ToInt32(Nothing) is 0 and Convert.ToString(Nothing) is an empty string, so
        ' unfilled slots become defaults. A Double 2.5 converts to 2 under banker's rounding and
        ' the String "42" to 42, while a non-numeric string throws FormatException.
        Return New Record With {.nNummer = Convert.ToInt32(o(0)), .sKennung = Convert.ToString(o(1)), .sTyp = Convert.ToString(o(2)), .sOLESchlüssel = Convert.ToString(o(3))}

    End Function

    ' Eine Zeile mit Daten aus record schreiben
    <ComVisible(False)>
    Overloads Sub RecordSchreiben(ByVal r As Record)

        Dim oKennung As Object

        oKennung = r.sKennung

        ' Kennung travels via the Object variable, while sTyp and sOLESchlüssel are widened to
        ' Object at the call. Because the parameters are ByVal, r is not changed, and r.nNummer is
        ' never sent.
        VerfahrenTypSchreiben(oKennung, r.sTyp, r.sOLESchlüssel)

    End Sub
#End Region

End Class
