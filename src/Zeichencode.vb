' Wraps one remote object as a COM-visible .NET class. Each public member forwards to a
' ClntOrbHelper routine, passing CheckRef, an operation name string, a per-instance array of
' parameter names and the caller's arguments, and hands back whatever that routine returns. Each
' forwarding member catches PCSVBException and rethrows it as a COMException whose HRESULT lies in
' the range VB uses for runtime errors, so COM and VB6 clients see ordinary Err numbers. The
' members follow a record-set style: open an object or record set, move a cursor, read or write
' fields, and edit, add, update or delete. A .NET-only Record structure, filled and sent by
' RecordLesen and RecordSchreiben, packs the six values of ZeichencodeLesen and
' ZeichencodeSchreiben into one typed value.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports CL4NET

''' <summary>
''' Class Zeichencode
''' </summary>
<ComVisible(True)> _
<Guid("6F49F558-422E-58F6-8C2C-F284F07A3ADB")> _
<ProgId("PriteRia.Zeichencode")> _
<ClassInterface(ClassInterfaceType.None)> _
<ComDefaultInterface(GetType(IZeichencode))> _
Public NotInheritable Class Zeichencode
    Inherits PCSObject
    Implements IZeichencode

    ''' <summary>
    ''' Returned by getId. The string has the shape of a CORBA repository ID: the interface path
    ''' IDL:PCS/Zeichencode followed by version 1.0.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Zeichencode:1.0"
    ''' <summary>
    ''' Exposed only through the protected ClassName override. It matches the VB class name, so both
    ''' should change together.
    ''' </summary>
    Private Const _sClassName As String = "Zeichencode"

    ''' <summary>
    ''' Overrides the PCSObject member and returns the constant type id, so every instance reports
    ''' the same value.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property
    
    ''' <summary>Zeichencode.Export()</summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IZeichencode.Export
        ' A Static local is built once per instance on the first call and then reused, so no array
        ' is allocated on later calls. Its entries must stay in the same order as the arguments
        ' that follow it in the helper call, because names and values are passed separately.
        Static x As String() = {"isStruktur"}
        Try
            ' isStruktur is forwarded as given, including Nothing when the caller omits it. The
            ' returned Object is passed straight back without conversion.
            Return ClntOrbHelper.fnv_vv(CheckRef, "Export", x, isStruktur)
        Catch v As PCSVBException
            ' -2146828288 is &H800A0000, the HRESULT base for VB runtime errors, and the
            ' PCSVBException number is added to it. For example, number 5 becomes -2146828283
            ' (&H800A0005), which a VB6 client sees as Err.Number 5. The description text is
            ' carried over unchanged. Exceptions of any other type are not caught and pass through
            ' as they are.
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode._Import()</summary>
    Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IZeichencode.Import
        ' The remote operation is named "_Import", not "Import", so the VB name and the sent name
        ' differ here. Renaming one without the other changes which operation is called.
        Static x As String() = {"vVorgabe", "vDummy"}
        Try
            ' Both arguments go out even when vDummy is omitted, in which case it is sent as
            ' Nothing.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", x, vVorgabe, vDummy)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.ObjektLeseFelder()</summary>
    Public Function ObjektLeseFelder() As Object Implements IZeichencode.ObjektLeseFelder
        ' Members without parameters still pass an empty name array, so every helper call keeps
        ' the same leading arguments: reference, operation name, names.
        Static x As String() = {}
        Try
            ' The result comes back as Object with no conversion. Callers must handle whatever
            ' shape the call returns.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.ObjektSchreibFelder()</summary>
    Public Function ObjektSchreibFelder() As Object Implements IZeichencode.ObjektSchreibFelder
        Static x As String() = {}
        Try
            ' Same call shape as ObjektLeseFelder; only the operation name differs.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.ObjektIdentifikationsFelder()</summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IZeichencode.ObjektIdentifikationsFelder
        Static x As String() = {}
        Try
            ' Same call shape as ObjektLeseFelder; only the operation name sent differs.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.ZeichencodeLesen()</summary>
    Public Sub ZeichencodeLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef sZeichencodeNachAnsi As Object = Nothing, Optional ByRef sAnsiNachZeichencode As Object = Nothing, Optional ByRef MIMEName As Object = Nothing)
        ' These six names line up one to one with the six ByRef arguments below. Reordering either
        ' list alone pairs names with the wrong values.
        Static x As String() = {"nNummer", "sKennung", "sBezeichnung", "sZeichencodeNachAnsi", "sAnsiNachZeichencode", "MIMEName"}
        Try
            ' All six parameters are ByRef, so values written back by the call land in the
            ' caller's variables; RecordLesen depends on this. The method has no Implements
            ' clause, so with ClassInterfaceType.None it is not reached through IZeichencode.
            ClntOrbHelper.prc_rvrvrvrvrvrv(CheckRef, "ZeichencodeLesen", x, nNummer, sKennung, sBezeichnung, sZeichencodeNachAnsi, sAnsiNachZeichencode, MIMEName)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.ModifikationsNachweisLesen()</summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        ' The umlauts are part of the name strings and are sent as written.
        Static x As String() = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ' All four parameters are ByRef, so this works only as an output call. Like
            ' ZeichencodeLesen, it is not part of IZeichencode.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", x, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.ZeichencodeSchreiben()</summary>
    Public Sub ZeichencodeSchreiben(Optional ByRef Nummer As Object = Nothing, Optional sKennung As Object = Nothing, Optional sBezeichnung As Object = Nothing, Optional sZeichencodeNachAnsi As Object = Nothing, Optional sAnsiNachZeichencode As Object = Nothing, Optional MIMEName As Object = Nothing)
        Static x As String() = {"Nummer", "sKennung", "sBezeichnung", "sZeichencodeNachAnsi", "sAnsiNachZeichencode", "MIMEName"}
        Try
            ' Only Nummer is ByRef; the other five are ByVal inputs. Nummer is therefore the only
            ' value that can flow back to the caller, which is what RecordSchreiben reads after
            ' the call.
            ClntOrbHelper.prc_rvvvvvvvvvvv(CheckRef, "ZeichencodeSchreiben", x, Nummer, sKennung, sBezeichnung, sZeichencodeNachAnsi, sAnsiNachZeichencode, MIMEName)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.Nummer()</summary>
    Public ReadOnly Property Nummer() As Integer Implements IZeichencode.Nummer
        Get
            ' The Get and Set blocks of a property each keep their own Static array. A getter
            ' without arguments uses an empty one.
            Static x As String() = {}
            Try
                ' Property getters send "get_" plus the property name, and setters send "put_".
                ' Nummer has no setter, so only get_Nummer exists here.
                Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.Feld()</summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IZeichencode.Feld
        Get
            ' The getter sends only the field name, so the array has one entry.
            Static x As String() = {"sFeldName"}
            Try
                ' Feld is the default indexed property, so VB callers can write obj("Name")
                ' instead of obj.Feld("Name"). The value comes back as Object.
                Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", x, sFeldName)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter sends the field name and the new value together to put_Feld, in that
            ' order, matching the two-entry name array.
            Static x As String() = {"sFeldName", "value"}
            Try
                ' value is passed as Object and no conversion happens on this side.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", x, sFeldName, value)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Set
    End Property

    ''' <summary>Zeichencode.ObjektKennung()</summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IZeichencode.ObjektKennung
        Get
            Static x As String() = {}
            Try
                ' The result is returned as Object, unlike ObjektEintrag, which is declared
                ' String.
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.ObjektEintrag()</summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IZeichencode.ObjektEintrag
        Get
            Static x As String() = {}
            Try
                ' Declared String, so the helper's result must be convertible to String. Option
                ' Strict Off lets such narrowing compile.
                Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.ObjektKriterien()</summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IZeichencode.ObjektKriterien
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.RecordSetAusgabe()</summary>
    Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IZeichencode.RecordSetAusgabe
        Static x As String() = {"sFelder"}
        Try
            ' An omitted sFelder is sent as Nothing.
            Return ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", x, sFelder)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.OpenObject()</summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IZeichencode.OpenObject
        Static x As String() = {"sSessionId"}
        Try
            ' sSessionId is passed ByVal as a String. CloseObject takes no arguments.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", x, sSessionId)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.CloseObject()</summary>
    Public Sub CloseObject() Implements IZeichencode.CloseObject
        Static x As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.OpenRecordSet()</summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IZeichencode.OpenRecordSet
        ' Three names for three arguments; bNoReadFirst is an Object, not a Boolean, so any value
        ' passes through unchecked.
        Static x As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' All three options are forwarded even when omitted, each then as Nothing.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", x, sWhere, sSortedBy, bNoReadFirst)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.CloseRecordSet()</summary>
    Public Sub CloseRecordSet() Implements IZeichencode.CloseRecordSet
        Static x As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.ObjektLeseFelderAnzahl()</summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IZeichencode.ObjektLeseFelderAnzahl
        Static x As String() = {}
        Try
            ' The count comes back as Integer. ObjektSchreibFelderAnzahl below has the same shape.
            Return ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.ObjektSchreibFelderAnzahl()</summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IZeichencode.ObjektSchreibFelderAnzahl
        Static x As String() = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.set_RecordSet()</summary>
    Public Sub set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements IZeichencode.set_RecordSet
        ' Two names because both the field selector and the value travel to the remote side.
        Static x As String() = {"sFelder", "value"}
        Try
            ' This is a plain method rather than a property, yet it sends "put_RecordSet",
            ' following the setter naming used elsewhere in the class. get_RecordSet sends the
            ' matching getter name.
            ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", x, sFelder, value)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.get_RecordSet()</summary>
    Public Function get_RecordSet(ByVal sFelder As Object) As Object Implements IZeichencode.get_RecordSet
        Static x As String() = {"sFelder"}
        Try
            ' Same call shape as Objekt and RecordSetAusgabe, but sFelder is required here rather
            ' than optional.
            Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", x, sFelder)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.Objekt()</summary>
    Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IZeichencode.Objekt
        Static x As String() = {"sFelder"}
        Try
            ' An omitted sFelder is forwarded as Nothing.
            Return ClntOrbHelper.fnv_vv(CheckRef, "Objekt", x, sFelder)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.Liste()</summary>
    Public ReadOnly Property Liste() As Object Implements IZeichencode.Liste
        Get
            Static x As String() = {}
            Try
                ' The list comes back as Object, with no conversion on this side.
                Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.FeldLesen()</summary>
    Public Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements IZeichencode.FeldLesen
        ' The order of the names matches the arguments: the field first, then the where text.
        Static x As String() = {"Feld", "Where"}
        Try
            ' Feld is ByRef, so the call may replace the caller's field-name string as well as
            ' return a value.
            Return ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", x, Feld, Where)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.FelderLesen()</summary>
    Public Function FelderLesen(Felder As Object, Where As String) As Object Implements IZeichencode.FelderLesen
        Static x As String() = {"Felder", "Where"}
        Try
            ' FelderLesen and RecordSetLesen have the same signature and differ only in the
            ' operation name sent.
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", x, Felder, Where)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.RecordSetLesen()</summary>
    Public Function RecordSetLesen(Felder As Object, Where As String) As Object Implements IZeichencode.RecordSetLesen
        Static x As String() = {"Felder", "Where"}
        Try
            ' The result is returned as Object without inspection.
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", x, Felder, Where)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.AbsolutePosition()</summary>
    Public Property AbsolutePosition() As Integer Implements IZeichencode.AbsolutePosition
        Get
            Static x As String() = {}
            Try
                ' Reading the position issues get_AbsolutePosition, and assigning one issues
                ' put_AbsolutePosition with the Integer value.
                Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static x As String() = {"value"}
            Try
                ' The setter's name array holds "value", matching the argument that is sent.
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", x, value)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Set
    End Property

    ''' <summary>Zeichencode.BOF()</summary>
    Public ReadOnly Property BOF() As Boolean Implements IZeichencode.BOF
        Get
            Static x As String() = {}
            Try
                ' BOF, EOF, LockEdits and Restartable all use the same Boolean-returning helper,
                ' each with its own get_ name.
                Return ClntOrbHelper.fnb_(CheckRef, "get_BOF", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.Count()</summary>
    Public ReadOnly Property Count() As Integer Implements IZeichencode.Count
        Get
            Static x As String() = {}
            Try
                ' Count and RowCount are separate remote getters, and nothing here relates one to
                ' the other.
                Return ClntOrbHelper.fnl_(CheckRef, "get_Count", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.EOF()</summary>
    Public ReadOnly Property EOF() As Boolean Implements IZeichencode.EOF
        Get
            Static x As String() = {}
            Try
                ' EOF is read fresh on each access, so a loop that tests it once per row makes one
                ' call per test.
                Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.LockEdits()</summary>
    Public ReadOnly Property LockEdits() As Boolean Implements IZeichencode.LockEdits
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.NameEnvironment()</summary>
    Public ReadOnly Property NameEnvironment() As String Implements IZeichencode.NameEnvironment
        Get
            Static x As String() = {}
            Try
                ' NameEnvironment, NameConnection and NameRecordSet each send their own get_
                ' operation and return String.
                Return ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.NameConnection()</summary>
    Public ReadOnly Property NameConnection() As String Implements IZeichencode.NameConnection
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameConnection", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.NameRecordSet()</summary>
    Public ReadOnly Property NameRecordSet() As String Implements IZeichencode.NameRecordSet
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.PercentPosition()</summary>
    Public Property PercentPosition() As Single Implements IZeichencode.PercentPosition
        Get
            Static x As String() = {}
            Try
                ' PercentPosition is a Single, so it uses a different getter helper than the
                ' Integer position properties.
                Return ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static x As String() = {"value"}
            Try
                ' The Single value is sent as is and is not range-checked on this side.
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", x, value)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Set
    End Property

    ''' <summary>Zeichencode.Restartable()</summary>
    Public ReadOnly Property Restartable() As Boolean Implements IZeichencode.Restartable
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_Restartable", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.RowCount()</summary>
    Public ReadOnly Property RowCount() As Integer Implements IZeichencode.RowCount
        Get
            Static x As String() = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.Updatable()</summary>
    Public ReadOnly Property Updatable() As Integer Implements IZeichencode.Updatable
        Get
            Static x As String() = {}
            Try
                ' Updatable is declared Integer, not Boolean like LockEdits, so callers get a
                ' number.
                Return ClntOrbHelper.fnl_(CheckRef, "get_Updatable", x)
            Catch v As PCSVBException
                Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
            End Try
        End Get
    End Property

    ''' <summary>Zeichencode.NummerZiehen()</summary>
    Public Function NummerZiehen() As Integer Implements IZeichencode.NummerZiehen
        Static x As String() = {}
        Try
            ' Each call sends NummerZiehen and returns the Integer result.
            Return ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Function

    ''' <summary>Zeichencode.Edit()</summary>
    Public Sub Edit() Implements IZeichencode.Edit
        Static x As String() = {}
        Try
            ' Edit, Update and Delete send only their operation name and no arguments.
            ClntOrbHelper.prc_(CheckRef, "Edit", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.AddNew()</summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing) Implements IZeichencode.AddNew
        Static x As String() = {"nNummer"}
        Try
            ' An omitted nNummer is sent as Nothing.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", x, nNummer)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.Update()</summary>
    Public Sub Update() Implements IZeichencode.Update
        Static x As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.Delete()</summary>
    Public Sub Delete() Implements IZeichencode.Delete
        Static x As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", x)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.Move()</summary>
    Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IZeichencode.Move
        Static x As String() = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is an Integer and is forwarded together with the optional KennungLesen.
            ' Negative values are not rejected here.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", x, nZeilen, KennungLesen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.MoveFirst()</summary>
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IZeichencode.MoveFirst
        Static x As String() = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape and differ only in
            ' the operation name.
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", x, KennungLesen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.MoveLast()</summary>
    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IZeichencode.MoveLast
        Static x As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", x, KennungLesen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.MoveNext()</summary>
    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IZeichencode.MoveNext
        Static x As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", x, KennungLesen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.MovePrevious()</summary>
    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IZeichencode.MovePrevious
        Static x As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", x, KennungLesen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>Zeichencode.Requery()</summary>
    Public Sub Requery(nZeilen As Integer) Implements IZeichencode.Requery
        Static x As String() = {"nZeilen"}
        Try
            ' Only nZeilen is sent. Unlike Move, Requery has no KennungLesen argument.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", x, nZeilen)
        Catch v As PCSVBException
            Throw New Runtime.InteropServices.COMException(v.p_description, -2146828288 + v.number)
        End Try
    End Sub

    ''' <summary>
    ''' The override adds the IZeichencode.StringRef mapping. Both accessors simply forward to
    ''' PCSObject, so the behavior is the base class's.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IZeichencode.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' The override attaches the IZeichencode.NoDestroy mapping. Get and Set delegate to the base
    ''' class unchanged.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IZeichencode.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property


    '==========================================
    'Viewbezogene Properties und Funktionen.
    '==========================================

    <System.Serializable(), ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' RecordLesen fills this field from the first ZeichencodeLesen output.
        ''' </summary>
        Public nNummer As Integer
        ''' <summary>
        ''' RecordSchreiben sends this field as its ByRef number. RecordLesen does not set it, so it
        ''' stays 0 in records that RecordLesen returns.
        ''' </summary>
        Public Nummer As Integer
        ''' <summary>
        ''' This field and the text fields below map in order to the second through sixth arguments
        ''' of ZeichencodeLesen and ZeichencodeSchreiben.
        ''' </summary>
        Public sKennung As String
        Public sBezeichnung As String
        Public sZeichencodeNachAnsi As String
        Public sAnsiNachZeichencode As String
        Public MIMEName As String

    End Structure

    ''' <summary>
    ''' Hidden from COM, so only .NET callers see it. It turns the six ByRef outputs of
    ''' ZeichencodeLesen into one typed Record.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' arr(5) declares six elements, indexes 0 to 5, one per output. The elements can be passed
        ' ByRef because VB passes array elements by reference.
        Dim arr(5) As Object
        ZeichencodeLesen(arr(0), arr(1), arr(2), arr(3), arr(4), arr(5))
        Dim r As New Record
        ' Convert.ToInt32 turns Nothing into 0 and "12" into 12. A non-numeric string throws
        ' FormatException here, outside the COMException mapping.
        r.nNummer = Convert.ToInt32(arr(0))
        ' Convert.ToString turns Nothing into an empty string, so an output the call leaves unset
        ' never produces a null String in the record.
        r.sKennung = Convert.ToString(arr(1))
        r.sBezeichnung = Convert.ToString(arr(2))
        r.sZeichencodeNachAnsi = Convert.ToString(arr(3))
        r.sAnsiNachZeichencode = Convert.ToString(arr(4))
        r.MIMEName = Convert.ToString(arr(5))
        Return r
    End Function

    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' The number is held in an Object so it can be boxed, passed ByRef and replaced by the
        ' call.
        Dim arr As Object
        arr = r.Nummer
        ' r.Nummer is what goes out as the number; nNummer is not used when writing.
        ZeichencodeSchreiben(arr, r.sKennung, r.sBezeichnung, r.sZeichencodeNachAnsi, r.sAnsiNachZeichencode, r.MIMEName)
        ' Returns the number as it stands after the call. If the call leaves arr alone, an input
        ' of 7 returns 7; a value written back replaces it, and Nothing would become 0.
        Return Convert.ToInt32(arr)
    End Function


End Class
