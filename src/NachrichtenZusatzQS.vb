' Exposes NachrichtenZusatzQS records to COM clients by forwarding each call. Every member passes
' CheckRef, an operation name, an array of parameter names and its own arguments to a helper, and
' returns whatever that helper yields. The class declares no instance fields, so record, cursor
' and session state all sit behind CheckRef and the inherited PCSObject. A PCSVBException from any
' forwarded call is rethrown as a COMException whose HRESULT is built from the exception number.
' Properties forward under get_ and put_ names and methods under their own names, except Import.
' RecordLesen and RecordSchreiben wrap the four-field read and write calls in the typed Record
' structure for .NET callers.
Imports VBOrbFassade.VBOrbFassade
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops COM interop from generating a class interface, so COM clients see
''' only INachrichtenZusatzQS, named as the default. The fixed Guid and the ProgId are what
''' registered clients bind to, so changing either breaks existing late-bound or early-bound
''' callers.
''' </summary>
<Guid("66D18BEA-9A00-553D-91FF-063C8378B0F6"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(INachrichtenZusatzQS)), _
 ComVisible(True), _
 ProgId("PriteRia.NachrichtenZusatzQS")> _
Public NotInheritable Class NachrichtenZusatzQS
    Inherits PCSObject
    Implements INachrichtenZusatzQS

#Region "Structures"
    ''' <summary>
    ''' Typed .NET view of the four values exchanged by NachrichtenZusatzQSLesen and
    ''' NachrichtenZusatzQSSchreiben. It is hidden from COM because COM callers use the Object-typed
    ''' ByRef parameters instead. Field order matches the ao(0) to ao(3) slots used in RecordLesen.
    ''' </summary>
    <Serializable, ComVisible(False)> _
    Structure Record
        Dim Nummer As Int32
        Dim AbsenderIK As String
        Dim EmpfängerIK As String
        Dim ExterneID As String
    End Structure
#End Region ' Structures

#Region "Constanten"
    ''' <summary>
    ''' Identifier in the IDL:name:version form that getId reports for this type. It is kept
    ''' separate from the shorter name returned by ClassName.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/NachrichtenZusatzQS:1.0"
    Private Const _sClassName As String = "NachrichtenZusatzQS"
#End Region ' Constanten

    ''' <summary>
    ''' Returns the constant type identifier and makes no call through CheckRef, so it works even
    ''' before OpenObject.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

#Region "Funktionen"

    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatzQS.Export
        ' Static makes this array a per-instance local that is built once rather than on every
        ' call. Every member follows the same pattern, and the names must stay in the same order
        ' as the arguments passed after it.
        Static saPara() As String = {"isStruktur"}
            Try
                ' The optional isStruktur is forwarded as is, so Nothing reaches the helper when
                ' the caller omits it.
                Return fnv_vv(CheckRef, "Export", saPara, isStruktur)
            Catch e As PCSVBException
                ' The error number is added to a fixed negative base, so the HRESULT stays
                ' negative and COM treats it as a failure. For example, e.number = 5 gives
                ' -2146828283. The same mapping is repeated in every member, so a change here must
                ' be made everywhere.
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    ''' <summary>
    ''' vDummy is only forwarded and has no effect inside this class.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatzQS.Import
        Static saPara() As String = {"vVorgabe", "vDummy"}
            Try
                ' The operation name sent here is "_Import", with a leading underscore, unlike the
                ' public method name and unlike every other method; keep it when renaming.
                prc_vvvv(CheckRef, "_Import", saPara, vVorgabe, vDummy)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, so an empty name array is passed; the same holds for every parameterless
    ''' member below.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements INachrichtenZusatzQS.ObjektLeseFelder
        Static saPara() As String = {}
            Try
                Return fnv_(CheckRef, "ObjektLeseFelder", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements INachrichtenZusatzQS.ObjektSchreibFelder
        Static saPara() As String = {}
            Try
                Return fnv_(CheckRef, "ObjektSchreibFelder", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    ''' <summary>
    ''' All four parameters are ByRef, and RecordLesen reads them back after the call, so values
    ''' come out through these arguments rather than a return value. Omitted arguments are passed as
    ''' Nothing.
    ''' </summary>
    Public Sub NachrichtenZusatzQSLesen(Optional ByRef Nummer As Object = Nothing, _
                                      Optional ByRef AbsenderIK As Object = Nothing, _
                                      Optional ByRef EmpfängerIK As Object = Nothing, _
                                      Optional ByRef ExterneID As Object = Nothing) Implements INachrichtenZusatzQS.NachrichtenZusatzQSLesen
        Static saPara() As String = {"Nummer", "AbsenderIK", "EmpfängerIK", "ExterneID"}
            Try
                ' The four arguments travel in the order Nummer, AbsenderIK, EmpfängerIK,
                ' ExterneID, matching saPara and the Record fields.
                prc_rvrvrvrv(CheckRef, "NachrichtenZusatzQSLesen", saPara, Nummer, AbsenderIK, EmpfängerIK, ExterneID)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef. RecordSchreiben returns its value after the call, so the number can
    ''' come back changed, while the three other values are passed in only.
    ''' </summary>
    Public Sub NachrichtenZusatzQSSchreiben(Optional ByRef Nummer As Object = Nothing, _
                                          Optional ByVal AbsenderIK As Object = Nothing, _
                                          Optional ByVal EmpfängerIK As Object = Nothing, _
                                          Optional ByVal ExterneID As Object = Nothing) Implements INachrichtenZusatzQS.NachrichtenZusatzQSSchreiben
        Static saPara() As String = {"Nummer", "AbsenderIK", "EmpfängerIK", "ExterneID"}
            Try
                prc_rvvvvvvv(CheckRef, "NachrichtenZusatzQSSchreiben", saPara, Nummer, AbsenderIK, EmpfängerIK, ExterneID)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

#End Region ' Funktionen

   
#Region "Eigenschaften"

    ''' <summary>
    ''' Read-only here and forwarded as get_Nummer. The Int32 result goes straight through from the
    ''' helper, so nothing in this class caches it.
    ''' </summary>
    Public ReadOnly Property Nummer() As Int32 Implements INachrichtenZusatzQS.Nummer
        Get
            Static saPara() As String = {}
                Try
                    Return fnl_(CheckRef, "get_Nummer", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared Default, so callers can write obj("FieldName") for both reading and assignment. The
    ''' getter and setter both send sFeldName first.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatzQS.Feld
        Get
            Static saPara() As String = {"sFeldName"}
                Try
                    Return fnv_vs(CheckRef, "get_Feld", saPara, sFeldName)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
        Set(ByVal value As Object)
            Static saPara() As String = {"sFeldName", "value"}
                Try
                    ' The setter sends the field name first and then the new value, under
                    ' put_Feld, matching the two-entry name array.
                    prc_vsvv(CheckRef, "put_Feld", saPara, sFeldName, value)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatzQS.ObjektKennung
        Get
            Static saPara() As String = {}
                Try
                    Return fnv_(CheckRef, "get_ObjektKennung", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' The only string-typed property here; the others return Object, Int32 or Boolean through
    ''' different helpers.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements INachrichtenZusatzQS.ObjektEintrag
        Get
            Static saPara() As String = {}
                Try
                    Return fns_(CheckRef, "get_ObjektEintrag", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatzQS.ObjektKriterien
        Get
            Static saPara() As String = {}
                Try
                    Return fnv_(CheckRef, "get_ObjektKriterien", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and is forwarded as Nothing when omitted, as with Objekt and the getter
    ''' of RecordSet.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzQS.RecordSetAusgabe
        Static saPara() As String = {"sFelder"}
            Try
                Return fnv_vv(CheckRef, "RecordSetAusgabe", saPara, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    ''' <summary>
    ''' Passes the session id through; since no state is kept in this class, any session binding
    ''' lives behind CheckRef.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatzQS.OpenObject
        Static saPara() As String = {"sSessionId"}
            Try
                prc_vs(CheckRef, "OpenObject", saPara, sSessionId)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub CloseObject() Implements INachrichtenZusatzQS.CloseObject
        Static saPara() As String = {}
            Try
                prc_(CheckRef, "CloseObject", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects and are forwarded even when omitted, so the helper
    ''' receives Nothing for the missing ones.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatzQS.OpenRecordSet
        Static saPara() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
            Try
                prc_vvvvvv(CheckRef, "OpenRecordSet", saPara, sWhere, sSortedBy, bNoReadFirst)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub CloseRecordSet() Implements INachrichtenZusatzQS.CloseRecordSet
        Static saPara() As String = {}
            Try
                prc_(CheckRef, "CloseRecordSet", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' A parameterised property whose getter and setter both take sFelder first. The setter then
    ''' appends the assigned value and forwards as put_RecordSet.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatzQS.RecordSet
        Get
            Static saPara() As String = {"sFelder"}
                Try
                    Return fnv_vv(CheckRef, "get_RecordSet", saPara, sFelder)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
        Set(ByVal value As Object)
            Static saPara() As String = {"sFelder", "value"}
                Try
                    prc_vvvv(CheckRef, "put_RecordSet", saPara, sFelder, value)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Set
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatzQS.Objekt
        Static saPara() As String = {"sFelder"}
            Try
                Return fnv_vv(CheckRef, "Objekt", saPara, sFelder)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatzQS.Liste
        Get
            Static saPara() As String = {}
                Try
                    Return fnv_(CheckRef, "get_Liste", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String while Where is ByVal, so the field name can come back altered after the
    ''' call.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachrichtenZusatzQS.FeldLesen
        Static saPara() As String = {"Feld", "Where"}
            Try
                Return fnv_rsvs(CheckRef, "FeldLesen", saPara, Feld, Where)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen share one signature and forward identically; they differ only
    ''' in the operation name sent.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzQS.FelderLesen
        Static saPara() As String = {"Felder", "Where"}
            Try
                Return fnv_vvvs(CheckRef, "FelderLesen", saPara, Felder, Where)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatzQS.RecordSetLesen
        Static saPara() As String = {"Felder", "Where"}
            Try
                Return fnv_vvvs(CheckRef, "RecordSetLesen", saPara, Felder, Where)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    ''' <summary>
    ''' The getter and setter forward under get_AbsolutePosition and put_AbsolutePosition. The
    ''' setter sends the Int32 as a single value named "value".
    ''' </summary>
    Public Property AbsolutePosition() As Int32 Implements INachrichtenZusatzQS.AbsolutePosition
        Get
            Static saPara() As String = {}
                Try
                    Return fnl_(CheckRef, "get_AbsolutePosition", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
        Set(ByVal value As Int32)
            Static saPara() As String = {"value"}
                Try
                    prc_vl(CheckRef, "put_AbsolutePosition", saPara, value)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF and EOF are evaluated remotely on each read, so they reflect the position after the most
    ''' recent Move, MoveFirst, MoveLast, MoveNext or MovePrevious call.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatzQS.BOF
        Get
            Static saPara() As String = {}
                Try
                    Return fnb_(CheckRef, "get_BOF", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote operations with the same Int32 shape; this class does
    ''' not relate their values.
    ''' </summary>
    Public ReadOnly Property Count() As Int32 Implements INachrichtenZusatzQS.Count
        Get
            Static saPara() As String = {}
                Try
                    Return fnl_(CheckRef, "get_Count", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatzQS.EOF
        Get
            Static saPara() As String = {}
                Try
                    Return fnb_(CheckRef, "get_EOF", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Int32 Implements INachrichtenZusatzQS.RowCount
        Get
            Static saPara() As String = {}
                Try
                    Return fnl_(CheckRef, "get_RowCount", saPara)
                Catch e As PCSVBException
                    Throw New COMException(e.p_description, -2146828288 + e.number)
                End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an Int32 from the remote operation NummerZiehen and keeps nothing locally, so each
    ''' call makes a fresh request.
    ''' </summary>
    Public Function NummerZiehen() As Int32 Implements INachrichtenZusatzQS.NummerZiehen
        Static saPara() As String = {}
            Try
                Return fnl_(CheckRef, "NummerZiehen", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Function

    Public Sub Edit() Implements INachrichtenZusatzQS.Edit
        Static saPara() As String = {}
            Try
                prc_(CheckRef, "Edit", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and reaches the helper as Nothing when omitted.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatzQS.AddNew
        Static saPara() As String = {"nNummer"}
            Try
                prc_vv(CheckRef, "AddNew", saPara, nNummer)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub Update() Implements INachrichtenZusatzQS.Update
        Static saPara() As String = {}
            Try
                prc_(CheckRef, "Update", saPara)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional here and is forwarded as Nothing when omitted.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements INachrichtenZusatzQS.Delete
        Static saPara() As String = {"Nummer"}
            Try
                prc_vv(CheckRef, "Delete", saPara, Nummer)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Int32, while KennungLesen stays optional; the Move family all pass
    ''' KennungLesen the same way.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Int32, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzQS.Move
        Static saPara() As String = {"nZeilen", "KennungLesen"}
            Try
                prc_vlvv(CheckRef, "Move", saPara, nZeilen, KennungLesen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzQS.MoveFirst
        Static saPara() As String = {"KennungLesen"}
            Try
                prc_vv(CheckRef, "MoveFirst", saPara, KennungLesen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzQS.MoveLast
        Static saPara() As String = {"KennungLesen"}
            Try
                prc_vv(CheckRef, "MoveLast", saPara, KennungLesen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzQS.MoveNext
        Static saPara() As String = {"KennungLesen"}
            Try
                prc_vv(CheckRef, "MoveNext", saPara, KennungLesen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatzQS.MovePrevious
        Static saPara() As String = {"KennungLesen"}
            Try
                prc_vv(CheckRef, "MovePrevious", saPara, KennungLesen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

    ''' <summary>
    ''' Takes only a required Int32 row count and no KennungLesen, unlike the Move methods.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Int32) Implements INachrichtenZusatzQS.Requery
        Static saPara() As String = {"nZeilen"}
            Try
                prc_vl(CheckRef, "Requery", saPara, nZeilen)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
    End Sub

#End Region ' Eigenschaften

#Region "Überschriebene Eigenschaften"

    ''' <summary>
    ''' The override only delegates to the base property. It exists so that a member declared in
    ''' this class can carry the Implements clause for INachrichtenZusatzQS.StringRef.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements INachrichtenZusatzQS.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ' Override this property if you want to use "NoDestroy" in a client application without
    ' strong names.
    Public Overrides Property NoDestroy() As Boolean Implements INachrichtenZusatzQS.NoDestroy
        Get
            ' Delegates to the base value unchanged.
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

#End Region ' Überschriebene Eigenschaften

#Region "RecordFunktionen"

    ''' <summary>
    ''' Hidden from COM because it returns the non-COM-visible Record. It goes through the public
    ''' NachrichtenZusatzQSLesen, so it gets the same COMException mapping.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Dim ao(3) gives four slots, 0 to 3, one per ByRef parameter of NachrichtenZusatzQSLesen.
        Dim ao(3) As Object

        NachrichtenZusatzQSLesen(ao(0), ao(1), ao(2), ao(3))

        Dim rec As Record

        ' Convert.ToInt32 turns a slot left as Nothing into 0 and accepts numeric strings, for
        ' example "42" becomes 42. A value that cannot be converted throws here, after the remote
        ' call has already returned.
        rec.Nummer = Convert.ToInt32(ao(0))
        rec.AbsenderIK = Convert.ToString(ao(1))
        rec.EmpfängerIK = Convert.ToString(ao(2))
        rec.ExterneID = Convert.ToString(ao(3))

        Return rec
    End Function

    ''' <summary>
    ''' Hidden from COM for the same reason as RecordLesen. The Int32 result is the Nummer value as
    ''' it stands after the write call.
    ''' </summary>
    <ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Int32
        Dim o As Object

        ' Boxes the Int32 into an Object so it can be passed to the ByRef Object parameter Nummer.
        o = r.Nummer

        ' The three strings are passed to ByVal Object parameters, so only o can come back
        ' changed.
        NachrichtenZusatzQSSchreiben(o, r.AbsenderIK, r.EmpfängerIK, r.ExterneID)

        ' If the call leaves o unchanged, the input number is returned, for example 17 in and 17
        ' out. Otherwise whatever came back is converted to Int32.
        Return Convert.ToInt32(o)
    End Function

#End Region ' RecordFunktionen
End Class ' NachrichtenZusatzQS
