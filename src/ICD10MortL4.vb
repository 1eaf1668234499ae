' Exposes a COM-visible client object in which every method and property except StringRef,
' NoDestroy, RecordLesen and RecordSchreiben forwards one call to a remote object through
' ClntOrbHelper. Each such call passes Me.CheckRef(), a remote method name string, an array of
' parameter names and the arguments, and hands back the helper's result unchanged. A
' PCSVBException raised during the call is rethrown as a COMException whose error code is
' -2146828288 plus the exception's number, so COM callers see the same error form from every
' forwarding member. RecordLesen and RecordSchreiben are .NET-only helpers that pack the three
' fields of a list entry into the Record structure and unpack them again.
Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

Imports vb = Microsoft.VisualBasic
Imports vbs = Microsoft.VisualBasic.Strings
Imports ixrorio = IXRORIOComUtils.Common.TableDefinition
Imports IXRORIOComUtils.IXRORIOExc.IXRORIOExceptionHandler
Imports IXRORIOComUtils.Common
Imports VB6 = IXRORIOComUtils.VB6

Imports IXRORIOComUtils.MDAccess.AccessTabellen
Imports IXRORIOComUtils.Setup.BaseSetterGetter
Imports IXRORIOComUtils.Common.BaseApplicationTable
Imports IXRORIOComUtils.Common.DsVirtualGetter
Imports IXRORIOComUtils.IXRORIODatumFunktionen.Datum


Imports System.Web
Imports IXRORIOComProxy.Const
Imports IXRORIOComProxy.RemotingManager

''' <summary>
''' The fixed Guid and ProgId set the COM identity. ClassInterfaceType.None together with
''' ComDefaultInterface means COM clients bind only through IICD10MortL4, so a new member reaches
''' COM only if it is also declared on that interface and tied to it with Implements.
''' </summary>
<ComVisible(True),
Guid("EF5B5B08-74F7-5721-9467-3CC7A33D0910"),
ProgId("PriteRia.ICD10MortL4"),
ClassInterface(ClassInterfaceType.None),
ComDefaultInterface(GetType(IICD10MortL4))>
Public NotInheritable Class ICD10MortL4
    Inherits IXRORIOObject
    Implements IICD10MortL4

#Region "Definitioen für GetID"
    ''' <summary>
    ''' getId returns this constant unchanged, so editing it changes the identifier every instance
    ''' reports.
    ''' </summary>
    Const sTypeId = "IDL:IXRORIO/ICD10MortL4:1.0"
#End Region

    ' ClassName should be a short form of the class name to be used in the error handling
    Const _sClassName = "ICD10MortL4"

    ''' <summary>
    ''' Overrides the base getId, so code holding the object as IXRORIOObject still gets this
    ''' class's identifier.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function


    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

#Region "Export"
    ''' <summary>
    ''' When isStruktur is omitted, Nothing is forwarded and the remote side decides what that
    ''' means.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10MortL4.Export
        ' Static locals in an instance method are created once per instance, not on every call.
        ' The names must stay in the same order as the arguments passed to the helper.
        Static s() As String = {"isStruktur"}
        Try

            ' CheckRef() is evaluated again on every call, so each member depends on whatever
            ' reference the base object holds at that moment.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "Export", s, isStruktur)
        Catch ex As PCSVBException
            ' The COM error code is computed by simple addition. For example, an exception number
            ' of 5 gives -2146828288 + 5 = -2146828283. The description becomes the COMException
            ' message.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "Import"
    ''' <summary>
    ''' The remote name used below is "_Import", with a leading underscore, not "Import". Renaming
    ''' this Sub must leave that string as it is.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10MortL4.Import
        Static s() As String = {"vVorgabe", "vDummy"}
        Try

            ' Both arguments go across even when vDummy is omitted, in which case Nothing is sent.
            ClntOrbHelper.prc_vvvv(Me.CheckRef(), "_Import", s, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "ObjektLeseFelder"
    ''' <summary>
    ''' Takes no arguments, so an empty names array is passed. The same pattern is used by every
    ''' other parameterless member.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IICD10MortL4.ObjektLeseFelder
        Static s() As String = {}
        Try

            ' The result comes back as Object, so callers must cast it to whatever shape the
            ' remote side returns.
            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektLeseFelder", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "ObjektSchreibFelder"
    Public Function ObjektSchreibFelder() As Object Implements IICD10MortL4.ObjektSchreibFelder
        Static s() As String = {}
        Try

            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektSchreibFelder", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "ObjektIdentifikationsFelder"
    Public Function ObjektIdentifikationsFelder() As Object Implements IICD10MortL4.ObjektIdentifikationsFelder
        Static s() As String = {}
        Try

            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektIdentifikationsFelder", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "ICD10_MortalitätsListe_4Lesen"
    ''' <summary>
    ''' All three parameters are ByRef. RecordLesen relies on this call leaving the read values in
    ''' its three array slots.
    ''' </summary>
    Public Sub ICD10_MortalitätsListe_4Lesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef MortL4Code As Object = Nothing, Optional ByRef MortL4Ti As Object = Nothing) Implements IICD10MortL4.ICD10_MortalitätsListe_4Lesen
        Static s() As String = {"Nummer", "MortL4Code", "MortL4Ti"}
        Try

            ' The remote name is written "Mortalitaets" without the umlaut, while the .NET name
            ' has "ä". The string must keep that spelling.
            ClntOrbHelper.prc_rvrvrv(Me.CheckRef(), "ICD10_MortalitaetsListe_4Lesen", s, Nummer, MortL4Code, MortL4Ti)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "ICD10_MortalitätsListe_4Schreiben"
    ''' <summary>
    ''' Only Nummer is ByRef. A caller's Nummer variable can therefore change after the call, while
    ''' the code and title values are only sent.
    ''' </summary>
    Public Sub ICD10_MortalitätsListe_4Schreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal MortL4Code As Object = Nothing, Optional ByVal MortL4Ti As Object = Nothing) Implements IICD10MortL4.ICD10_MortalitätsListe_4Schreiben
        Static s() As String = {"Nummer", "MortL4Code", "MortL4Ti"}
        Try

            ' Uses a different helper from the read path because just the first argument is ByRef
            ' here.
            ClntOrbHelper.prc_rvvvvv(Me.CheckRef(), "ICD10_MortalitaetsListe_4Schreiben", s, Nummer, MortL4Code, MortL4Ti)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Nummer"
    ''' <summary>
    ''' Shadows hides the base member rather than overriding it, so code holding this object as
    ''' IXRORIOObject reaches the base Nummer and not this remote call. The same holds for every
    ''' Shadows member below.
    ''' </summary>
    Shadows ReadOnly Property Nummer() As Integer Implements IICD10MortL4.Nummer
        Get
            Static s() As String = {}
            Try

                ' Property getters are forwarded under a "get_" prefix and setters under "put_".
                ' These strings must keep that form when properties are renamed.
                Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_Nummer", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "Feld"
    ''' <summary>
    ''' Default makes obj("FieldName") shorthand for this property, so both reading and assigning an
    ''' indexed field go to the remote object.
    ''' </summary>
    Default Public Overloads Property Feld(ByVal sFeldName As String) As Object Implements IICD10MortL4.Feld
        Get
            Static s() As String = {"sFeldName"}
            Try

                ' The field name is sent as a string. The value comes back untyped.
                Return ClntOrbHelper.fnv_vs(Me.CheckRef(), "get_Feld", s, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter's names array lists the field name and then "value", matching the
            ' argument order passed to the helper.
            Static s() As String = {"sFeldName", "value"}
            Try

                ' The assignment takes effect only on the remote object. Nothing is stored on this
                ' side.
                ClntOrbHelper.prc_vsvv(Me.CheckRef(), "put_Feld", s, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

#End Region

#Region "ObjektKennung"
    ''' <summary>
    ''' Read-only, so there is no put_ counterpart. The result is returned as Object.
    ''' </summary>
    ReadOnly Property ObjektKennung() As Object Implements IICD10MortL4.ObjektKennung
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_ObjektKennung", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "ObjektEintrag"
    ''' <summary>
    ''' Unlike the neighbouring properties, the result is typed String and fetched through fns_.
    ''' </summary>
    ReadOnly Property ObjektEintrag() As String Implements IICD10MortL4.ObjektEintrag
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ObjektEintrag", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "ObjektKriterien"
    ''' <summary>
    ''' A read-only pass-through with no arguments. The result is returned as Object.
    ''' </summary>
    ReadOnly Property ObjektKriterien() As Object Implements IICD10MortL4.ObjektKriterien
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_ObjektKriterien", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "RecordSetAusgabe"
    ''' <summary>
    ''' If sFelder is omitted, Nothing is sent in its place.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL4.RecordSetAusgabe
        Static s() As String = {"sFelder"}
        Try

            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "RecordSetAusgabe", s, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "OpenObject"
    ''' <summary>
    ''' The session id is passed as a string, exactly as given.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IICD10MortL4.OpenObject
        Static s() As String = {"sSessionId"}
        Try

            ClntOrbHelper.prc_vs(Me.CheckRef(), "OpenObject", s, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "CloseObject"
    ''' <summary>
    ''' A parameterless counterpart to OpenObject, forwarded under "CloseObject".
    ''' </summary>
    Public Sub CloseObject() Implements IICD10MortL4.CloseObject
        Static s() As String = {}
        Try

            ClntOrbHelper.prc_(Me.CheckRef(), "CloseObject", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "OpenRecordSet"
    ''' <summary>
    ''' All three parameters are Object so that omitted ones can reach the remote side as Nothing.
    ''' Their defaults are decided there.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10MortL4.OpenRecordSet
        Static s() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try

            ' The names array lists exactly the three argument names, in the same order as the
            ' arguments.
            ClntOrbHelper.prc_vvvvvv(Me.CheckRef(), "OpenRecordSet", s, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "CloseRecordSet"
    Public Sub CloseRecordSet() Implements IICD10MortL4.CloseRecordSet
        Static s() As String = {}
        Try

            ClntOrbHelper.prc_(Me.CheckRef(), "CloseRecordSet", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "RecordSet"
    ''' <summary>
    ''' A parameterized property. The setter sends sFelder together with the new value, and the
    ''' getter sends only sFelder. The order of Set and Get in the source has no effect.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IICD10MortL4.RecordSet
        Set(ByVal value As Object)
            Static s() As String = {"sFelder", "value"}
            Try

                ' Forwarded under "put_RecordSet". Both the field selection and the value go
                ' across as Object.
                ClntOrbHelper.prc_vvvv(Me.CheckRef(), "put_RecordSet", s, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static s() As String = {"sFelder"}
            Try

                Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "get_RecordSet", s, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "Objekt"
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10MortL4.Objekt
        Static s() As String = {"sFelder"}
        Try

            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "Objekt", s, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "Liste"
    ReadOnly Property Liste() As Object Implements IICD10MortL4.Liste
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_Liste", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "FeldLesen"
    ''' <summary>
    ''' Feld is ByRef, so whatever the helper leaves in that argument reaches the caller's variable.
    ''' Where is sent by value.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10MortL4.FeldLesen
        Static s() As String = {"Feld", "Where"}
        Try

            Return ClntOrbHelper.fnv_rsvs(Me.CheckRef(), "FeldLesen", s, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "FelderLesen"
    ''' <summary>
    ''' Shares its signature and helper with RecordSetLesen. The two differ only in the remote name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL4.FelderLesen
        Static s() As String = {"Felder", "Where"}
        Try

            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), "FelderLesen", s, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "RecordSetLesen"
    ''' <summary>
    ''' Identical to FelderLesen apart from the remote method name "RecordSetLesen".
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10MortL4.RecordSetLesen
        Static s() As String = {"Felder", "Where"}
        Try

            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), "RecordSetLesen", s, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

#End Region

#Region "AbsolutePosition"
    ''' <summary>
    ''' Shadows this member as well. The setter sends an Integer through prc_vl, and the getter
    ''' reads one back through fnl_.
    ''' </summary>
    Public Shadows Property AbsolutePosition() As Integer Implements IICD10MortL4.AbsolutePosition
        Set(ByVal value As Integer)
            Static s() As String = {"value"}
            Try

                ClntOrbHelper.prc_vl(Me.CheckRef(), "put_AbsolutePosition", s, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_AbsolutePosition", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "EOF"
    ''' <summary>
    ''' Read-only Boolean, fetched through fnb_ under "get_EOF".
    ''' </summary>
    ReadOnly Property EOF() As Boolean Implements IICD10MortL4.EOF
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnb_(Me.CheckRef(), "get_EOF", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "RowCount"
    ''' <summary>
    ''' Read-only Integer, fetched through fnl_ under "get_RowCount".
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IICD10MortL4.RowCount
        Get
            Static s() As String = {}
            Try

                Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_RowCount", s)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "NummerZiehen"
    ''' <summary>
    ''' Returns an Integer straight from the remote "NummerZiehen" call.
    ''' </summary>
    Public Shadows Function NummerZiehen() As Integer Implements IICD10MortL4.NummerZiehen
        Static s() As String = {}
        Try

            Return ClntOrbHelper.fnl_(Me.CheckRef(), "NummerZiehen", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
#End Region

#Region "Edit"
    ''' <summary>
    ''' Takes no arguments. Any state it changes lives on the remote object.
    ''' </summary>
    Public Shadows Sub Edit() Implements IICD10MortL4.Edit
        Static s() As String = {}
        Try

            ClntOrbHelper.prc_(Me.CheckRef(), "Edit", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "AddNew"
    ''' <summary>
    ''' Nummer is optional. When it is left out, Nothing is forwarded.
    ''' </summary>
    Public Shadows Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL4.AddNew
        Static s() As String = {"Nummer"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "AddNew", s, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Update"
    ''' <summary>
    ''' A parameterless call, forwarded under "Update".
    ''' </summary>
    Public Shadows Sub Update() Implements IICD10MortL4.Update
        Static s() As String = {}
        Try

            ClntOrbHelper.prc_(Me.CheckRef(), "Update", s)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Delete"
    ''' <summary>
    ''' Follows the same argument pattern as AddNew: an optional Nummer, sent as Nothing when
    ''' omitted.
    ''' </summary>
    Public Shadows Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IICD10MortL4.Delete
        Static s() As String = {"Nummer"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "Delete", s, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Move"
    ''' <summary>
    ''' The row count is sent as an Integer alongside the optional KennungLesen, so the names array
    ''' has two entries.
    ''' </summary>
    Public Overloads Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IICD10MortL4.Move
        Static s() As String = {"nZeilen", "KennungLesen"}
        Try

            ClntOrbHelper.prc_vlvv(Me.CheckRef(), "Move", s, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "MoveFirst"
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: only the optional
    ''' KennungLesen is sent, under the member's own name.
    ''' </summary>
    Public Overloads Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IICD10MortL4.MoveFirst
        Static s() As String = {"KennungLesen"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveFirst", s, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "MoveLast"
    ''' <summary>
    ''' Same shape as MoveFirst, forwarded under "MoveLast".
    ''' </summary>
    Public Overloads Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IICD10MortL4.MoveLast
        Static s() As String = {"KennungLesen"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveLast", s, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "MoveNext"
    ''' <summary>
    ''' Same shape as MoveFirst, forwarded under "MoveNext".
    ''' </summary>
    Public Overloads Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IICD10MortL4.MoveNext
        Static s() As String = {"KennungLesen"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveNext", s, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "MovePrevious"
    ''' <summary>
    ''' Same shape as MoveFirst, forwarded under "MovePrevious".
    ''' </summary>
    Public Overloads Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IICD10MortL4.MovePrevious
        Static s() As String = {"KennungLesen"}
        Try

            ClntOrbHelper.prc_vv(Me.CheckRef(), "MovePrevious", s, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Requery"
    ''' <summary>
    ''' The only member besides Move that sends an Integer row count. It goes through prc_vl.
    ''' </summary>
    Public Shadows Sub Requery(ByVal nZeilen As Integer) Implements IICD10MortL4.Requery
        Static s() As String = {"nZeilen"}
        Try

            ClntOrbHelper.prc_vl(Me.CheckRef(), "Requery", s, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "SetOrbContext - requiered for XP Default Security"
    ''' <summary>
    ''' Adds no behaviour. It overrides only to hand the base value through and to bind it to
    ''' IICD10MortL4 so COM clients can reach it.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IICD10MortL4.StringRef
        Get
            ' The value is read from the base object. This class keeps no copy of it.
            Return MyBase.StringRef
        End Get
        Set(Value As String)
            ' The assignment is stored on the base object, the same place the getter reads from.
            MyBase.StringRef = Value
        End Set
    End Property
#End Region

#Region "NoDestroy - notwendig für SPInsert wg. Transaktion"
    ''' <summary>
    ''' Like StringRef, it only passes through to the base property. It exists so the interface can
    ''' expose it.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IICD10MortL4.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(Value As Boolean)
            ' The value is stored on the base object. Nothing is sent to the remote side.
            MyBase.NoDestroy = Value
        End Set
    End Property
#End Region


    ' Record in structierter Form ausgeben

#Region "RecordLesen"
    ''' <summary>
    ''' Hidden from COM because Record is a .NET structure. It makes one read call and copies the
    ''' three ByRef results into a new Record.
    ''' </summary>
    <ComVisible(False)> Public Function RecordLesen() As Record
        ' A VB upper bound of 2 gives three slots, 0 to 2, one for each parameter of the read
        ' call.
        Dim datensatz(2) As Object
        ' Slots are matched by position: 0 gets Nummer, 1 gets MortL4Code and 2 gets MortL4Ti.
        ' Reordering the arguments would put the values in the wrong fields.
        ICD10_MortalitätsListe_4Lesen(datensatz(0), datensatz(1), datensatz(2))
        ' Assigns through the implicit return variable. It starts as a default Record with every
        ' field Nothing, so a field stays Nothing if the call leaves its slot empty.
        RecordLesen.Nummer = datensatz(0)
        RecordLesen.MortL4Code = datensatz(1)
        RecordLesen.MortL4Ti = datensatz(2)
    End Function
#End Region

#Region "RecordSchreiben"
    ''' <summary>
    ''' Hidden from COM. It unpacks a Record into the three arguments of the write call.
    ''' </summary>
    <ComVisible(False)> Public Sub RecordSchreiben(ByVal r As Record)
        ' Nummer is ByRef on the write call, so a local copy is passed. Any value written back
        ' lands in this local and is dropped when the Sub ends.
        Dim nummer As Object = r.Nummer
        ' The code and title are ByVal on the write call, so the structure fields can be passed to
        ' it directly.
        ICD10_MortalitätsListe_4Schreiben(nummer, r.MortL4Code, r.MortL4Ti)
    End Sub
#End Region

    ' structuierter datentyp für recordset()
    <Serializable(), ComVisible(False)> Public Structure Record
        ''' <summary>
        ''' All fields are Object, so the Record holds whatever the remote read returns without
        ''' conversion. Serializable lets it be serialized like any other .NET value.
        ''' </summary>
        Public Nummer As Object
        Public MortL4Code As Object
        Public MortL4Ti As Object
    End Structure


End Class
