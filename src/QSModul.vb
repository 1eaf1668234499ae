' Exposes a remote object to COM clients and .NET callers through a thin proxy class. Most members
' pass an operation name, a cached array of parameter names and their arguments to a ClntOrbHelper
' routine, together with the reference from CheckRef. They then return the result, or let ByRef
' arguments carry values back. Each of those calls catches PCSVBException and rethrows it as a
' COMException whose HRESULT is built from the helper's error number. Apart from constants and the
' cached name arrays the class holds no data of its own, so field values, position and row counts
' are read from the remote side on each access, and RecordLesen and RecordSchreiben add a typed
' Record view over the untyped read and write calls.
Imports ixrorioVB.IXRORIOSvrBase

''' <summary>
''' ClassInterfaceType.None means COM clients see only the implemented interfaces, with IQSModul as
''' the default. A public member without an Implements IQSModul clause, such as QSModulLesen,
''' QSModulSchreiben, RecordLesen or RecordSchreiben, can therefore be called from .NET but not
''' through COM.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("40AB3D21-28D6-5C97-BF88-6F5892A6E93C")>
<System.Runtime.InteropServices.ProgId("PriteRia.QSModul")>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
<System.Runtime.InteropServices.ComDefaultInterface(GetType(IQSModul))>
Public NotInheritable Class QSModul
    Inherits IXRORIOObject
    Implements IQSModul

    ''' <summary>
    ''' Identifier returned by getId, written in the CORBA repository-ID form IDL:name:version;
    ''' changing it changes what getId reports for every instance.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/QSModul:1.0"
    ''' <summary>
    ''' Name handed back through the ClassName override of the base class.
    ''' </summary>
    Private Const _sClassName As String = "QSModul"

    ''' <summary>
    ''' Typed, .NET-only snapshot of one row. Its eight fields follow the parameter order of
    ''' QSModulLesen and QSModulSchreiben, and RecordLesen and RecordSchreiben rely on that order
    ''' when they map array slots 0 to 7 onto fields. Serializable lets the value be copied with the
    ''' standard serializers.
    ''' </summary>
    <Serializable()>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public Nummer As Integer
        Public Kennung As String
        Public Bezeichnung As String
        Public Version As String
        Public Jahr As Integer
        Public Dokumentationspflicht As String
        ''' <summary>
        ''' Left untyped: RecordLesen stores here whatever the read call returned, with no
        ''' conversion, and RecordSchreiben sends it back unchanged.
        ''' </summary>
        Public Krankenhäuser As Object
        Public Fälle As Object
    End Structure


    ''' <summary>
    ''' Answers from the constant without any remote call.
    ''' </summary>
    Public Overrides Function getId() As String
        Return (sTypeId)
    End Function

    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return (_sClassName)
        End Get
    End Property

    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IQSModul.Export
        ' A Static local in an instance method is created once per object, so this name array is
        ' built on the first call and reused afterwards. Its entries are listed in the same order
        ' as the arguments passed after it, and that alignment must be kept when a parameter is
        ' added or reordered.
        Static asDescription() As String = {"isStruktur"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef, "Export", asDescription, isStruktur))
        Catch pex_ As PCSVBException
            ' -2146828288 is 0x800A0000, the failing HRESULT base for facility 10, and the
            ' helper's error number is added to it. For example, number 13 becomes -2146828275
            ' (0x800A000D), and COM clients receive that code with p_description as the message.
            ' Only PCSVBException is mapped; any other exception passes through unchanged.
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object,  _
    Optional ByVal vDummy As Object = Nothing) Implements IQSModul.Import
        Static asDescription() As String = {"vVorgabe", "vDummy"}
        Try
            ' The operation name sent here is "_Import", while the other members send strings
            ' equal to their method names, so renaming this method leaves the remote call
            ' untouched. vDummy is forwarded even when omitted, as Nothing.
            Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", asDescription, vVorgabe, vDummy)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IQSModul.ObjektLeseFelder
        ' Bounds 0 To -1 declare an allocated array with zero elements, so operations without
        ' parameters still pass an empty name list rather than Nothing.
        Static asDescription(0 To -1) As String
        Try
            Return (ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", asDescription))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IQSModul.ObjektSchreibFelder
        Static asDescription(0 To -1) As String
        Try
            Return (ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", asDescription))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object _
    Implements IQSModul.ObjektIdentifikationsFelder
        Static asDescription(0 To -1) As String
        Try
            Return (ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", asDescription))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    ''' <summary>
    ''' Every parameter is optional and ByRef, so the helper can write field values back into the
    ''' caller's variables. An omitted argument binds to a temporary whose result is discarded.
    ''' There is no Implements clause, so this method is not part of IQSModul.
    ''' </summary>
    Public Sub QSModulLesen( _
    Optional ByRef Nummer As Object = Nothing,  _
    Optional ByRef Kennung As Object = Nothing,  _
    Optional ByRef Bezeichnung As Object = Nothing,  _
    Optional ByRef Version As Object = Nothing,  _
    Optional ByRef Jahr As Object = Nothing,  _
    Optional ByRef Dokumentationspflicht As Object = Nothing,  _
    Optional ByRef Krankenhäuser As Object = Nothing,  _
    Optional ByRef Fälle As Object = Nothing)
        ' Names in the order of the eight ByRef arguments below; RecordLesen depends on this order
        ' through its args indices.
        Static asDescription() As String = {"Nummer", "Kennung", "Bezeichnung", "Version", "Jahr", "Dokumentationspflicht", "Krankenhäuser", "Fälle"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef, "QSModulLesen", asDescription, _
                Nummer, Kennung, Bezeichnung, Version, Jahr, Dokumentationspflicht,  _
                Krankenhäuser,  _
                Fälle)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' As with QSModulLesen, results arrive only through the ByRef arguments, and leaving one out
    ''' simply discards that value.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen( _
    Optional ByRef ZeitHinzugefügt As Object = Nothing,  _
    Optional ByRef BenutzerHinzugefügt As Object = Nothing,  _
    Optional ByRef ZeitModifiziert As Object = Nothing,  _
    Optional ByRef BenutzerModifiziert As Object = Nothing) _
    Implements IQSModul.ModifikationsNachweisLesen
        Static asDescription() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen",  _
                asDescription, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef, so it is the one argument whose value can differ after the call. The
    ''' other seven go out by value and the caller's copies stay as they were. RecordSchreiben reads
    ''' its return value from exactly this slot.
    ''' </summary>
    Public Sub QSModulSchreiben( _
    Optional ByRef Nummer As Object = Nothing,  _
    Optional ByVal Kennung As Object = Nothing,  _
    Optional ByVal Bezeichnung As Object = Nothing,  _
    Optional ByVal Version As Object = Nothing,  _
    Optional ByVal Jahr As Object = Nothing,  _
    Optional ByVal Dokumentationspflicht As Object = Nothing,  _
    Optional ByVal Krankenhäuser As Object = Nothing,  _
    Optional ByVal Fälle As Object = Nothing)
        Static asDescription() As String = {"Nummer", "Kennung", "Bezeichnung", "Version", "Jahr", "Dokumentationspflicht", "Krankenhäuser", "Fälle"}
        Try
            Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvv(CheckRef, "QSModulSchreiben",  _
                asDescription, Nummer,  _
                Kennung, Bezeichnung, Version, Jahr, Dokumentationspflicht, Krankenhäuser,  _
                Fälle)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As QSModul.Record
        ' Dim args(7) yields indices 0 to 7. Passing the elements ByRef lets the helper's output
        ' land directly in args(0) to args(7).
        Dim args(7) As Object
        QSModulLesen(args(0), args(1), args(2), args(3), args(4), args(5), args(6), args(7))
        ' Convert.ToInt32 turns Nothing into 0 and a numeric string such as "12" into 12. It
        ' throws FormatException for non-numeric text and rounds a Double of 2.5 to 2, to even.
        ' Krankenhäuser and Fälle are copied without conversion.
        Return (New QSModul.Record With {.Nummer = Convert.ToInt32(args(0)), .Kennung = Convert.ToString(args(1)), .Bezeichnung = Convert.ToString(args(2)), .Version = Convert.ToString(args(3)), .Jahr = Convert.ToInt32(args(4)), .Dokumentationspflicht = Convert.ToString(args(5)), .Krankenhäuser = args(6), .Fälle = args(7)})
    End Function

    ''' <summary>
    ''' Writes a Record through QSModulSchreiben and returns the value found in args(0) afterwards.
    ''' If the call leaves that slot untouched, the result equals r.Nummer; if it stores, say, 57
    ''' there, the method returns 57. A value Convert.ToInt32 cannot convert makes the method throw
    ''' after the write has already been sent.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As QSModul.Record) As Integer
        Dim args(7) As Object
        args(0) = r.Nummer
        args(1) = r.Kennung
        args(2) = r.Bezeichnung
        args(3) = r.Version
        args(4) = r.Jahr
        args(5) = r.Dokumentationspflicht
        args(6) = r.Krankenhäuser
        args(7) = r.Fälle
        ' The slots are passed individually so args(0) can receive a changed Nummer; the other
        ' slots are taken ByVal and keep the values set above.
        QSModulSchreiben(args(0), args(1), args(2), args(3), args(4), args(5), args(6), args(7))
        Return (Convert.ToInt32(args(0)))
    End Function

    ''' <summary>
    ''' Read remotely through get_Nummer on every access with no caching, and independent of
    ''' Record.Nummer, so two reads can differ if the remote value changes between them.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements IQSModul.Nummer
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default indexed property: q("Kennung") reads through get_Feld with "Kennung", and
    ''' q("Kennung") = "A1" sends put_Feld with "Kennung" and "A1". Getter and setter keep separate
    ''' Static name arrays because the setter also names its value argument.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IQSModul.Feld
        Get
            Static asDescription() As String = {"sFeldName"}
            Try
                Return (ClntOrbHelper.fnv_vs(CheckRef, "get_Feld",  _
                    asDescription, sFeldName))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
        Set(ByVal value As Object)
            Static asDescription() As String = {"sFeldName", "value"}
            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld",  _
                    asDescription, sFeldName,  _
                    value)
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung As Object Implements IQSModul.ObjektKennung
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared As String and served by fns_ instead of the fnv_ used by the neighbouring untyped
    ''' getters, so the helper call must match the String result type.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag As String Implements IQSModul.ObjektEintrag
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien As Object Implements IQSModul.ObjektKriterien
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional; when omitted it is sent as Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object _
    Implements IQSModul.RecordSetAusgabe
        Static asDescription() As String = {"sFelder"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe",  _
                asDescription, sFelder))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    ''' <summary>
    ''' The session id is the only argument. The class keeps no local record of it, so any effect of
    ''' opening exists only on the remote object.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IQSModul.OpenObject
        Static asDescription() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", asDescription, sSessionId)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub CloseObject() Implements IQSModul.CloseObject
        Static asDescription(0 To -1) As String
        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseObject", asDescription)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are forwarded even when omitted, so the helper always receives three
    ''' values, with Nothing for a missing one. Because bNoReadFirst is typed Object, an omitted
    ''' value arrives as Nothing, not as False.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing,  _
    Optional ByVal sSortedBy As Object = Nothing,  _
    Optional ByVal bNoReadFirst As Object = Nothing) Implements IQSModul.OpenRecordSet
        Static asDescription() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet",  _
                asDescription,  _
                sWhere, sSortedBy,  _
                bNoReadFirst)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IQSModul.CloseRecordSet
        Static asDescription(0 To -1) As String
        Try
            Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", asDescription)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' Indexed by sFelder in both directions. The setter passes the field spec and the new value to
    ''' put_RecordSet; the getter passes only the spec to get_RecordSet.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IQSModul.RecordSet
        Set(ByVal value As Object)
            Static asDescription() As String = {"sFelder", "value"}
            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet",  _
                    asDescription, sFelder, value)
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Set
        Get
            Static asDescription() As String = {"sFelder"}
            Try
                Return (ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet",  _
                    asDescription, sFelder))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IQSModul.Objekt
        Static asDescription() As String = {"sFelder"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef, "Objekt",  _
                asDescription, sFelder))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public ReadOnly Property Liste As Object Implements IQSModul.Liste
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnv_(CheckRef, "get_Liste",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the helper may replace the caller's field-name variable as well as
    ''' returning a value; Where goes by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String,  _
    ByVal Where As String) As Object Implements IQSModul.FeldLesen
        Static asDescription() As String = {"Feld", "Where"}
        Try
            Return (ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen",  _
                asDescription, Feld, Where))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen differ only in the operation name they send; both take an
    ''' untyped field list and a string condition.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object,  _
    ByVal Where As String) As Object Implements IQSModul.FelderLesen
        Static asDescription() As String = {"Felder", "Where"}
        Try
            Return (ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen",  _
                asDescription, Felder, Where))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object,  _
    ByVal Where As String) As Object Implements IQSModul.RecordSetLesen
        Static asDescription() As String = {"Felder", "Where"}
        Try
            Return (ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen",  _
                asDescription, Felder, Where))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    ''' <summary>
    ''' Both accessors go remote: the setter sends the Integer with put_AbsolutePosition and the
    ''' getter asks again, so no local position is kept.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements IQSModul.AbsolutePosition
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
        Set(ByVal value As Integer)
            Static asDescription() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition",  _
                    asDescription, value)
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Fetched remotely on each read, so a loop that tests EOF after every MoveNext makes one round
    ''' trip per test.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements IQSModul.EOF
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnb_(CheckRef, "get_EOF",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount As Integer Implements IQSModul.RowCount
        Get
            Static asDescription(0 To -1) As String
            Try
                Return (ClntOrbHelper.fnl_(CheckRef, "get_RowCount",  _
                    asDescription))
            Catch pex_ As PCSVBException
                Throw (New System.Runtime.InteropServices.COMException( _
                    pex_.p_description,  _
                    -2146828288 + pex_.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer produced by the remote NummerZiehen operation; nothing on this side
    ''' stores the value.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IQSModul.NummerZiehen
        Static asDescription(0 To -1) As String
        Try
            Return (ClntOrbHelper.fnl_(CheckRef, "NummerZiehen",  _
                asDescription))
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Function

    Public Sub Edit() Implements IQSModul.Edit
        Static asDescription(0 To -1) As String
        Try
            Call ClntOrbHelper.prc_(CheckRef, "Edit", asDescription)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional; when omitted it goes out as Nothing, which is distinct from an explicit
    ''' 0.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IQSModul.AddNew
        Static asDescription() As String = {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "AddNew",  _
                asDescription, nNummer)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub Update() Implements IQSModul.Update
        Static asDescription(0 To -1) As String
        Try
            Call ClntOrbHelper.prc_(CheckRef, "Update", asDescription)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' Inside this method the parameter Nummer hides the read-only Nummer property; when omitted it
    ''' is sent as Nothing.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IQSModul.Delete
        Static asDescription() As String = {"Nummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "Delete",  _
                asDescription, Nummer)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer sent with the optional KennungLesen. MoveFirst, MoveLast,
    ''' MoveNext and MovePrevious below follow the same shape but pass only KennungLesen.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) _
    Implements IQSModul.Move
        Static asDescription() As String = {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", asDescription, nZeilen, KennungLesen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IQSModul.MoveFirst
        Static asDescription() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst",  _
                asDescription, KennungLesen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IQSModul.MoveLast
        Static asDescription() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast",  _
                asDescription, KennungLesen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IQSModul.MoveNext
        Static asDescription() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext",  _
                asDescription, KennungLesen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) _
    Implements IQSModul.MovePrevious
        Static asDescription() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious",  _
                asDescription, KennungLesen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the Move family, there is no optional argument; nZeilen must always be supplied.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IQSModul.Requery
        Static asDescription() As String = {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef, "Requery", asDescription, nZeilen)
        Catch pex_ As PCSVBException
            Throw (New System.Runtime.InteropServices.COMException( _
                pex_.p_description,  _
                -2146828288 + pex_.number))
        End Try
    End Sub

    ''' <summary>
    ''' The override exists so this class can attach Implements IQSModul.StringRef. Both accessors
    ''' forward to the base, so behaviour is entirely the base class's.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IQSModul.StringRef
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
        Get
            Return (MyBase.StringRef)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as StringRef: forwards to the base so the member can carry the
    ''' IQSModul.NoDestroy implementation.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IQSModul.NoDestroy
        Set(ByVal val As Boolean)
            MyBase.NoDestroy = val
        End Set
        Get
            Return (MyBase.NoDestroy)
        End Get
    End Property
End Class
