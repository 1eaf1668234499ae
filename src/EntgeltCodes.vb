' A COM-visible client proxy for Entgelt code records, with no data of its own. Each interface
' member forwards one remote operation to ClntOrbHelper, passing the reference from Me.CheckRef,
' an operation name string, an array of parameter names and the arguments. Operations come in
' several groups: single records are read and written through positional ByRef or ByVal
' parameters, record sets are opened, moved through and closed, and rows are edited, added,
' updated and deleted. Every call maps a PCSVBException to a COMException in the same way. The
' typed Record structure, with RecordLesen and RecordSchreiben, wraps the positional read and
' write calls for .NET callers.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach only
''' IEntgeltCodes members. RecordLesen, RecordSchreiben and Record have no Implements clause and are
''' marked ComVisible(False), so only .NET code can use them.
''' </summary>
<Guid("3E8DD613-3517-511C-A5F4-92AB959072B0"),
 ProgId("PriteRia.EntgeltCodes"),
 ComVisible(True),
 ClassInterface(ClassInterfaceType.None),
 ComDefaultInterface(GetType(IEntgeltCodes))>
Public NotInheritable Class EntgeltCodes
    Inherits IXRORIOObject
    Implements IEntgeltCodes

    ''' <summary>
    ''' Returned unchanged by getId. The string follows the IDL:name:version layout of a CORBA
    ''' repository id, so editing it changes the identity this proxy reports.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/EntgeltCodes:1.0"
    ''' <summary>
    ''' Returned through the ClassName override so the base class receives this class's name without
    ''' reflection.
    ''' </summary>
    Private Const _sClassName As String = "EntgeltCodes"


#Region "Initializa/Terminate"

    ''' <summary>
    ''' Nothing is set up here. CheckRef, StringRef and NoDestroy all come from IXRORIOObject, so
    ''' any initialisation lives in the base constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


#End Region


    ' Liefert die Id des Objekts
    Public Overrides Function getId() As String
        Return sTypeId
    End Function


    ''' <summary>
    ''' Overrides the base member so code in IXRORIOObject can get the concrete name from the
    ''' _sClassName constant.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property


    ' IXRORIO System interne Functions, must be implemented by every Class
    Public Function [Export](Optional ByVal isStruktur As Object = Nothing) As Object Implements IEntgeltCodes.Export
        ' A Static local is initialised once per instance and reused on later calls. Its entries
        ' name the arguments in the exact order they follow it in the helper call, so adding a
        ' parameter means extending both lists together.
        Static sNames() As String = {"isStruktur"}
        
        Try
            ' The result is assigned to the function name, not returned with Return. Assigning
            ' [Export] is the only way this function produces a value.
            [Export] = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", sNames, isStruktur)
        Catch ex As PCSVBException
            ' The HRESULT is ex.number added to -2146828288. For example, number 91 gives
            ' -2146828197. A number below -655360 would take the sum past Int32.MinValue, so this
            ' line would raise OverflowException instead. Exceptions of other types pass through
            ' unchanged.
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IEntgeltCodes.Import
        Static sNames() As String = {"vVorgabe", "vDummy"}
        
        Try
            ' The operation name sent is "_Import", with a leading underscore, and is not the
            ' member name. A rename on this side must keep that string.
            ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Function ObjektLeseFelder() As Object Implements IEntgeltCodes.ObjektLeseFelder
        ' Declaring the upper bound as -1 creates an empty array, matching the empty argument list
        ' of the helper call below.
        Static sNames(-1) As String
        
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function


    Public Function ObjektSchreibFelder() As Object Implements IEntgeltCodes.ObjektSchreibFelder
        Static sNames(-1) As String
        
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function


    Public Function ObjektIdentifikationsFelder() As Object Implements IEntgeltCodes.ObjektIdentifikationsFelder
        Static sNames(-1) As String
        
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    <ComVisible(False)> _
    Public Function RecordLesen() As EntgeltCodes.Record
        ' Upper bound 7 gives eight slots, indexes 0 to 7, one for each ByRef output of
        ' EntgeltCodesLesen, in the same order.
        Dim werte(7) As Object

        ' Array elements passed to ByRef parameters are passed by reference, so whatever
        ' EntgeltCodesLesen assigns lands directly in werte.
        EntgeltCodesLesen(werte(0), werte(1), werte(2), werte(3), werte(4), werte(5), werte(6), werte(7))

        ' Convert.ToInt32 turns Nothing into 0, parses a numeric string such as "7" to 7, and
        ' rounds a Double half to even, so 12.5 becomes 12. A non-numeric string throws
        ' FormatException. Hinweis is copied without conversion.
        Return New EntgeltCodes.Record With {
            .Nummer = Convert.ToInt32(werte(0)),
            .Kennung = Convert.ToString(werte(1)),
            .Kapitel = Convert.ToInt32(werte(2)),
            .Gruppe = Convert.ToInt32(werte(3)),
            .Bezeichnung = Convert.ToString(werte(4)),
            .Anzahl = Convert.ToInt32(werte(5)),
            .Betrag = Convert.ToInt32(werte(6)),
            .Hinweis = werte(7)
        }
    End Function

    <ComVisible(False)> _
    Public Sub RecordSchreiben(r As Record)
        ' Nummer is never sent, so changing r.Nummer has no effect on the write. The remaining six
        ' fields go in the parameter order of EntgeltCodesSchreiben.
        EntgeltCodesSchreiben(r.Kennung, r.Kapitel, r.Gruppe, r.Bezeichnung, r.Anzahl, r.Betrag, r.Hinweis)
    End Sub

    ''' <summary>
    ''' The outputs come back through the ByRef parameters, and the list must match sNames in the
    ''' same order.
    ''' </summary>
    Public Sub EntgeltCodesLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Kapitel As Object = Nothing, Optional ByRef Gruppe As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef Anzahl As Object = Nothing, Optional ByRef Betrag As Object = Nothing, Optional ByRef Hinweis As Object = Nothing) Implements IEntgeltCodes.EntgeltCodesLesen
        Static sNames() As String = {"Nummer", "Kennung", "Kapitel", "Gruppe", "Bezeichnung", "Anzahl", "Betrag", "Hinweis"}
        
        Try
            ' Each of the eight ByRef arguments can be written back by the helper, which is how
            ' the outputs reach the caller. Omitted optional arguments still occupy their
            ' positions.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(Me.CheckRef, "EntgeltCodesLesen", sNames, Nummer, Kennung, Kapitel, Gruppe, Bezeichnung, Anzahl, Betrag, Hinweis)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IEntgeltCodes.ModifikationsNachweisLesen
        ' Returns the added and modified time and user through four ByRef outputs, in the order of
        ' the name array on the next line.
        Static sNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef, "ModifikationsNachweisLesen", sNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' The seven values line up with sNames. Nummer is absent.
    ''' </summary>
    Public Sub EntgeltCodesSchreiben(Optional ByVal Kennung As Object = Nothing, Optional ByVal Kapitel As Object = Nothing, Optional ByVal Gruppe As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal Anzahl As Object = Nothing, Optional ByVal Betrag As Object = Nothing, Optional ByVal Hinweis As Object = Nothing) Implements IEntgeltCodes.EntgeltCodesSchreiben
        Static sNames() As String = {"Kennung", "Kapitel", "Gruppe", "Bezeichnung", "Anzahl", "Betrag", "Hinweis"}
        
        Try
            ' All seven arguments go ByVal, so the helper cannot change the caller's variables,
            ' unlike the read counterpart.
            Call ClntOrbHelper.prc_vvvvvvvvvvvvvv(Me.CheckRef, "EntgeltCodesSchreiben", sNames, Kennung, Kapitel, Gruppe, Bezeichnung, Anzahl, Betrag, Hinweis)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' Read-only on this side. Nummer is otherwise only sent as the optional argument of AddNew and
    ''' Delete, and is left out of EntgeltCodesSchreiben.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IEntgeltCodes.Nummer
        Get
            Static sNames(-1) As String
            
            Try
                Nummer = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Default makes obj("Kennung") read a field and obj("Kennung") = x write one. The field name
    ''' is sent as given, without any check on this side.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IEntgeltCodes.Feld
        Get
            Static sNames() As String = {"sFeldName"}
            
            Try
                Feld = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", sNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
        Set(value As Object)
            ' The setter sends the field name before the value, matching the order of names here.
            ' The property name "value" is used as the second parameter name.
            Static sNames() As String = {"sFeldName", "value"}
            
            Try
                Call ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", sNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Set
    End Property
    Public ReadOnly Property ObjektKennung() As Object Implements IEntgeltCodes.ObjektKennung
        Get
            Static sNames(-1) As String
            
            Try
                ' Returns an untyped Object straight from get_ObjektKennung, without conversion.
                ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    Public ReadOnly Property ObjektEintrag() As String Implements IEntgeltCodes.ObjektEintrag
        Get
            Static sNames(-1) As String
            
            Try
                ' Unlike the Object-valued properties around it, this one is typed String.
                ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    Public ReadOnly Property ObjektKriterien() As Object Implements IEntgeltCodes.ObjektKriterien
        Get
            Static sNames(-1) As String
            
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    ''' <summary>
    ''' sFelder stays an Object, so one field name or a collection of names can pass through
    ''' unchanged. The helper receives Nothing when it is omitted.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltCodes.RecordSetAusgabe
        Static sNames() As String = {"sFelder"}
        
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    Public Sub OpenObject(ByVal sSessionId As String) Implements IEntgeltCodes.OpenObject
        Static sNames() As String = {"sSessionId"}
        
        Try
            ' The session id is the only argument. This proxy does not store it, and it is not
            ' sent with later calls.
            Call ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub CloseObject() Implements IEntgeltCodes.CloseObject
        Static sNames(-1) As String
        
        Try
            Call ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' All three arguments are optional Objects. Omitted ones are passed as Nothing, not as empty
    ''' strings or False.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IEntgeltCodes.OpenRecordSet
        Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        
        Try
            Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub CloseRecordSet() Implements IEntgeltCodes.CloseRecordSet
        Static sNames(-1) As String
        
        Try
            Call ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' A parameterised property: sFelder goes with both the put_RecordSet and get_RecordSet
    ''' operations, so reading and writing name the same field selection.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IEntgeltCodes.RecordSet
        Set(value As Object)
            Static sNames() As String = {"sFelder", "value"}
            
            Try
                Call ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Set
        Get
            Static sNames() As String = {"sFelder"}
            
            Try
                RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IEntgeltCodes.Objekt
        Static sNames() As String = {"sFelder"}
        
        Try
            Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function


    Public ReadOnly Property Liste() As Object Implements IEntgeltCodes.Liste
        Get
            Static sNames(-1) As String
            
            Try
                Liste = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is passed ByRef, so any value the helper assigns to it replaces the caller's string.
    ''' The [Where] brackets let a reserved word be used as the parameter name.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal [Where] As String) As Object Implements IEntgeltCodes.FeldLesen
        Static sNames() As String = {"Feld", "Where"}
        
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", sNames, Feld, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal [Where] As String) As Object Implements IEntgeltCodes.FelderLesen
        Static sNames() As String = {"Felder", "Where"}
        
        Try
            ' FelderLesen and RecordSetLesen take the same two arguments and send them the same
            ' way. They differ only in the operation name string.
            FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", sNames, Felder, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal [Where] As String) As Object Implements IEntgeltCodes.RecordSetLesen
        Static sNames() As String = {"Felder", "Where"}
        
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", sNames, Felder, [Where])
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function

    Public Property AbsolutePosition() As Integer Implements IEntgeltCodes.AbsolutePosition
        Get
            Static sNames(-1) As String
            
            Try
                ' The getter returns the server's Integer, and the setter sends the new position
                ' through put_AbsolutePosition. The proxy keeps no cached copy, so every read is a
                ' remote call.
                AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
        Set(value As Integer)
            Static sNames() As String = {"value"}
            
            Try
                Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Set
    End Property
    Public ReadOnly Property [EOF]() As Boolean Implements IEntgeltCodes.EOF
        Get
            Static sNames(-1) As String
            
            Try
                ' Each read queries get_EOF again, so a loop that tests EOF after each MoveNext
                ' makes two remote calls per row.
                [EOF] = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    Public ReadOnly Property RowCount() As Integer Implements IEntgeltCodes.RowCount
        Get
            Static sNames(-1) As String
            
            Try
                ' RowCount is fetched fresh on each access, like AbsolutePosition and EOF.
                RowCount = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
            End Try
        End Get
    End Property
    Public Function NummerZiehen() As Integer Implements IEntgeltCodes.NummerZiehen
        Static sNames(-1) As String
        
        Try
            ' Returns an Integer from the NummerZiehen operation. The value is not kept here, so a
            ' caller wanting it in AddNew must pass it in itself.
            NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Function


    Public Sub Edit() Implements IEntgeltCodes.Edit
        Static sNames(-1) As String
        
        Try
            Call ClntOrbHelper.prc_(Me.CheckRef, "Edit", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' nNummer is optional. When it is omitted, Nothing is sent and the server decides how to
    ''' handle it.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IEntgeltCodes.AddNew
        Static sNames() As String = {"nNummer"}
        
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", sNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub Update() Implements IEntgeltCodes.Update
        Static sNames(-1) As String
        
        Try
            Call ClntOrbHelper.prc_(Me.CheckRef, "Update", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IEntgeltCodes.Delete
        Static sNames() As String = {"Nummer"}
        
        Try
            ' Nummer is optional. When it is omitted, Nothing is sent and the choice of row is
            ' left to the server.
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "Delete", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' nZeilen is a typed Integer, unlike the Object-typed KennungLesen, so a non-integer value is
    ''' converted or rejected before the call.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltCodes.Move
        Static sNames() As String = {"nZeilen", "KennungLesen"}
        
        Try
            Call ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", sNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional KennungLesen
    ''' and a single call, differing only in the operation name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltCodes.MoveFirst
        Static sNames() As String = {"KennungLesen"}
        
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltCodes.MoveLast
        Static sNames() As String = {"KennungLesen"}
        
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltCodes.MoveNext
        Static sNames() As String = {"KennungLesen"}
        
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IEntgeltCodes.MovePrevious
        Static sNames() As String = {"KennungLesen"}
        
        Try
            Call ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub


    ''' <summary>
    ''' Requery sends the row count as an Integer, using the same helper as the AbsolutePosition
    ''' setter.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IEntgeltCodes.Requery
        Static sNames() As String = {"nZeilen"}
        
        Try
            Call ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", sNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + CInt(ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' This only forwards to the base property. It exists so the base value shows up as
    ''' IEntgeltCodes.StringRef for COM clients.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IEntgeltCodes.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to IXRORIOObject.NoDestroy in the same way, so it can be exposed on IEntgeltCodes.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IEntgeltCodes.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property


    ''' <summary>
    ''' The field order follows the outputs of EntgeltCodesLesen, which RecordLesen depends on when
    ''' it fills the fields from werte by index.
    ''' </summary>
    <Serializable, ComVisible(False)>
    Structure Record
#Disable Warning IDE1006 ' Benennungsstile
        Dim Nummer As Integer

        Dim Kennung As String

        Dim Kapitel As Integer

        Dim Gruppe As Integer

        Dim Bezeichnung As String

        Dim Anzahl As Integer

        Dim Betrag As Integer

        ''' <summary>
        ''' Left as Object because RecordLesen copies the value without conversion, and
        ''' RecordSchreiben passes it on unchanged.
        ''' </summary>
        Dim Hinweis As Object
#Enable Warning IDE1006 ' Benennungsstile
    End Structure


End Class
