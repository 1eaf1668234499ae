''' <summary>
''' Gives COM clients a segment-type object and forwards its data, navigation and editing operations
''' to a remote object through ClntOrbHelper, so almost no work is done locally. Each forwarding
''' member passes the reference from CheckRef(), an operation name and a per-instance array of
''' parameter names to a ClntOrbHelper routine, then turns any PCSVBException into a COMException
''' with a VB-style HRESULT. ClassInterfaceType.None with ComDefaultInterface means COM clients see
''' only the ISegmentTyp members; the Private members in the last region implement that interface by
''' calling the public members, so COM and .NET callers follow one path. The Guid and ProgId
''' identify the class in COM registration, and clients that create it by either value depend on
''' them staying fixed. RecordLesen and RecordSchreiben are hidden from COM and wrap the eight-value
''' read and write calls in the typed Record structure.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), _
 System.Runtime.InteropServices.Guid("4F687EFF-0A63-510D-B9DB-7857F59707ED"), _
 System.Runtime.InteropServices.ProgId("PriteRia.SegmentTyp"), _
 System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), _
 System.Runtime.InteropServices.ComDefaultInterface(GetType(ISegmentTyp))> _
Public NotInheritable Class SegmentTyp
    Inherits PCSObject
    Implements ISegmentTyp

#Region "Sub-system/Class-Constants"
    ''' <summary>
    ''' getId returns this value. It uses the "IDL:&lt;name&gt;:&lt;major&gt;.&lt;minor&gt;"
    ''' repository-id form, so changing it changes the type identity this object reports.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/SegmentTyp:1.0"
    Private Const _sClassName As String = "SegmentTyp"
    ''' <summary>
    ''' Supplies the fixed class name to PCSObject through a Protected override, without any remote
    ''' call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Answers from the constant alone, so unlike the forwarding members it never calls CheckRef or
    ''' goes through ClntOrbHelper.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' An omitted isStruktur reaches the helper as Nothing, not as a "missing" marker, so the
    ''' remote side cannot tell an omitted argument from an explicit Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' A Static local in an instance method is created once per object on the first call and
        ' reused after that. The names in the array must stay in the same order as the arguments
        ' passed after it.
        Static sParamNames() As String = New String() {"isStruktur"}
        Try
            ' The string argument is the operation name sent to the remote side. Renaming the VB
            ' method does not change it, and renaming the string changes which remote operation
            ' runs.
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Export", sParamNames, isStruktur)
        Catch e As PCSVBException
            ' Only PCSVBException is translated here; any other exception passes through
            ' unchanged. &H800A0000 is the HRESULT base used for VB runtime errors, so error
            ' number 13 becomes &H800A000D. The literal does not fit a positive Integer, so it is
            ' stored as a negative value.
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function

    ''' <summary>
    ''' vVorgabe is required and vDummy is optional. Both are sent by value, so nothing comes back
    ''' to the caller except an exception.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        Static sParamNames() As String = New String() {"vVorgabe", "vDummy"}
        Try
            ' The operation name sent here is "_Import", not the method name "Import". Keep that
            ' string as it is when editing.
            Call ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sParamNames, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Takes no arguments, so the Static name array is empty, and the helper's result is returned
    ''' unchanged as Object.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        Static sParamNames() As String = New String() {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Static sParamNames() As String = New String() {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Third no-argument query of the same shape; the result is passed straight through without
    ''' conversion.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object
        Static sParamNames() As String = New String() {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Every parameter is ByRef, so values the helper writes reach the caller's variables. An
    ''' omitted Optional ByRef argument is bound to a temporary, so any value written to it is
    ''' discarded.
    ''' </summary>
    Public Sub SegmentTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef SegmentKennung As Object = Nothing, Optional ByRef TabellenNameAnzeige As Object = Nothing, Optional ByRef TabellenNameDB As Object = Nothing, Optional ByRef VarianteArt As Object = Nothing, Optional ByRef VarianteFeldNr As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef ÜbersichtsFreigabe As Object = Nothing)
        ' The order of these names matches the argument order and the indexes RecordLesen uses:
        ' Nummer is 0 and ÜbersichtsFreigabe is 7. Reordering them would silently shuffle the
        ' Record fields.
        Static sParamNames() As String = New String() {"Nummer", "SegmentKennung", "TabellenNameAnzeige", "TabellenNameDB", "VarianteArt", "VarianteFeldNr", "GesetzesVorlage", "ÜbersichtsFreigabe"}
        Try
            ' The eight caller variables are handed on by reference, so whatever the helper stores
            ' in them is what SegmentTypLesen returns.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrv(CheckRef(), "SegmentTypLesen", sParamNames, Nummer, SegmentKennung, TabellenNameAnzeige, TabellenNameDB, VarianteArt, VarianteFeldNr, GesetzesVorlage, ÜbersichtsFreigabe)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Four ByRef outputs filled by one remote call. Callers may omit any of them, and the omitted
    ''' values are lost.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing)
        Static sParamNames() As String = New String() {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", sParamNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Only Nummer is ByRef. Changes the helper makes to the other seven ByVal parameters never
    ''' reach the caller.
    ''' </summary>
    Public Sub SegmentTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal SegmentKennung As Object = Nothing, Optional ByVal TabellenNameAnzeige As Object = Nothing, Optional ByVal TabellenNameDB As Object = Nothing, Optional ByVal VarianteArt As Object = Nothing, Optional ByVal VarianteFeldNr As Object = Nothing, Optional ByVal GesetzesVorlage As Object = Nothing, Optional ByVal ÜbersichtsFreigabe As Object = Nothing)
        Static sParamNames() As String = New String() {"Nummer", "SegmentKennung", "TabellenNameAnzeige", "TabellenNameDB", "VarianteArt", "VarianteFeldNr", "GesetzesVorlage", "ÜbersichtsFreigabe"}
        Try
            ' The parameter names match those of SegmentTypLesen, but seven values travel one way
            ' only. RecordSchreiben relies on Nummer being the one value that can come back.
            Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvv(CheckRef(), "SegmentTypSchreiben", sParamNames, Nummer, SegmentKennung, TabellenNameAnzeige, TabellenNameDB, VarianteArt, VarianteFeldNr, GesetzesVorlage, ÜbersichtsFreigabe)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Read-only on this class, and fetched from the remote side on every access rather than
    ''' cached, so two reads can differ if the remote state changes in between.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' As the Default property it allows obj("Name") syntax, and every such access is a remote call
    ''' keyed by the field name.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Static sParamNames() As String = New String() {"sFeldName"}
            Try
                ' The name is sent by value, and the returned Object is whatever the remote side
                ' holds for that field.
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sParamNames, sFeldName)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The parameter names include "value", so the remote put_Feld receives both the field
            ' name and the new value.
            Static sParamNames() As String = New String() {"sFeldName", "value"}
            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sParamNames, sFeldName, value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Read-only and untyped; the result is returned exactly as the helper gives it.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Unlike its neighbours this returns String, so the string-returning helper routine is used
    ''' instead of the Object one.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Another read-only remote query with no arguments and no local caching.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' An omitted sFelder is sent as Nothing; the result comes back as Object.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static sParamNames() As String = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sParamNames, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' The session id is sent as a string. This class holds no session state of its own.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static sParamNames() As String = New String() {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sParamNames, sSessionId)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends only the operation name; the empty name array shows there are no arguments.
    ''' </summary>
    Public Sub CloseObject()
        Static sParamNames() As String = New String() {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "CloseObject", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' All three arguments are optional and go out by value. Omitted ones arrive at the remote side
    ''' as Nothing, including bNoReadFirst, which is typed Object rather than Boolean.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        Static sParamNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sParamNames, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' One remote call with no arguments; nothing is reset on this side.
    ''' </summary>
    Public Sub CloseRecordSet()
        Static sParamNames() As String = New String() {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' An indexed property: both accessors send sFelder. ISegmentTyp declares the two accessors as
    ''' separate set_RecordSet and get_RecordSet members, which the interface region maps back onto
    ''' this property.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal value As Object)
            Static sParamNames() As String = New String() {"sFelder", "value"}
            Try
                ' Setting sends both sFelder and the new value under "put_RecordSet", using the
                ' two-name array declared just above.
                Call ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sParamNames, sFelder, value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Set
        Get
            Static sParamNames() As String = New String() {"sFelder"}
            Try
                ' Reading sends only sFelder under "get_RecordSet", so the getter's name array has
                ' one entry while the setter's has two.
                Return ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sParamNames, sFelder)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same call shape as RecordSetAusgabe, but sent under the operation name "Objekt".
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static sParamNames() As String = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sParamNames, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' A read-only property with no arguments; each read is a fresh remote call.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef, so the helper can overwrite the caller's string. A literal passed for Feld is
    ''' bound to a temporary, and any such change is lost.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sParamNames() As String = New String() {"Feld", "Where"}
        Try
            Return ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sParamNames, Feld, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Felder goes out as Object and Where as String; the result is returned untyped.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sParamNames() As String = New String() {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sParamNames, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' The argument and result shape is identical to FelderLesen; only the operation name sent
    ''' differs.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sParamNames() As String = New String() {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sParamNames, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' Both accessors talk to the remote side: reading sends "get_AbsolutePosition" and writing
    ''' sends "put_AbsolutePosition" with the Integer value.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sParamNames() As String = New String() {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sParamNames, value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The Boolean comes from the remote side on each read, so a loop that tests it makes one
    ''' remote call per iteration.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Fetched remotely on every read and never cached on this side.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static sParamNames() As String = New String() {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sParamNames)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns the Integer produced by the remote operation; this class does not store it.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static sParamNames() As String = New String() {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Function
    ''' <summary>
    ''' A single remote call with no arguments and no local state change.
    ''' </summary>
    Public Sub Edit()
        Static sParamNames() As String = New String() {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "Edit", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' An omitted nNummer is sent as Nothing.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static sParamNames() As String = New String() {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sParamNames, nNummer)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' A single remote call; any failure surfaces as a COMException.
    ''' </summary>
    Public Sub Update()
        Static sParamNames() As String = New String() {}
        Try
            Call ClntOrbHelper.prc_(CheckRef(), "Update", sParamNames)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' An omitted Nummer is sent as Nothing; the shown code does not fall back to the Nummer
    ''' property.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Static sParamNames() As String = New String() {"Nummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "Delete", sParamNames, Nummer)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen goes out as an Integer, and KennungLesen, if omitted, as Nothing.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static sParamNames() As String = New String() {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sParamNames, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape and differ only in the
    ''' operation name sent.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static sParamNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends "MoveLast" with the optional KennungLesen value.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sParamNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends "MoveNext"; callers that loop on EOF make two remote calls per step.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sParamNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends "MovePrevious" with the optional KennungLesen value.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sParamNames() As String = New String() {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sParamNames, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is required here, unlike the optional arguments of the Move methods.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static sParamNames() As String = New String() {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParamNames, nZeilen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, &H800A0000 + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Overrides PCSObject but only delegates to MyBase, so the base class alone decides the
    ''' behaviour. The interface region's _StringRef reaches the base class through this override.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get

            Return MyBase.StringRef

        End Get
        Set(ByVal Value As String)

            MyBase.StringRef = Value

        End Set
    End Property
    ''' <summary>
    ''' Pure pass-through to PCSObject, exposed here so ISegmentTyp can map _NoDestroy onto it.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get

            Return MyBase.NoDestroy

        End Get
        Set(ByVal Value As Boolean)

            MyBase.NoDestroy = Value

        End Set
    End Property
    ''' <summary>
    ''' Hidden from COM, so only .NET callers can use this typed read.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' Dim arg(7) gives eight slots, indexes 0 through 7, one per SegmentTypLesen parameter.
        Dim arg(7) As Object
        ' Array elements passed ByRef are written back, so each slot holds what the helper stored,
        ' or Nothing if it stored nothing.
        SegmentTypLesen(arg(0), arg(1), arg(2), arg(3), arg(4), arg(5), arg(6), arg(7))

        ' Each slot is converted by position. Nothing becomes 0 or False; a Double 2.5 becomes 2,
        ' because Convert.ToInt32 rounds halves to even; a non-numeric string throws
        ' FormatException, which no code here translates to a COMException.
        Return New Record With {
            .Nummer = Convert.ToInt32(arg(0)),
            .SegmentKennung = Convert.ToString(arg(1)),
            .TabellenNameAnzeige = Convert.ToString(arg(2)),
            .TabellenNameDB = Convert.ToString(arg(3)),
            .VarianteArt = Convert.ToString(arg(4)),
            .VarianteFeldNr = Convert.ToInt32(arg(5)),
            .GesetzesVorlage = Convert.ToInt32(arg(6)),
            .ÜbersichtsFreigabe = Convert.ToBoolean(arg(7))}
    End Function

    ''' <summary>
    ''' The .NET-only typed write. It returns the number found in the Nummer slot after the remote
    ''' call.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r.Nummer is boxed into a local so it can go to the ByRef Nummer parameter. r is passed
        ' ByVal, so the caller's Record is never updated.
        Dim arg As Object = r.Nummer
        SegmentTypSchreiben(arg, r.SegmentKennung, r.TabellenNameAnzeige, r.TabellenNameDB, r.VarianteArt, r.VarianteFeldNr, r.GesetzesVorlage, r.ÜbersichtsFreigabe)
        ' If the helper leaves the slot alone, the original r.Nummer comes back; for example, 42
        ' in gives 42 out.
        RecordSchreiben = Convert.ToInt32(arg)

    End Function
    ''' <summary>
    ''' Not visible to COM and marked Serializable. Its fields follow the SegmentTypLesen parameter
    ''' order.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> _
    <Serializable()> _
    Public Structure Record
        Public Nummer As Integer
        Public SegmentKennung As String
        Public TabellenNameAnzeige As String
        Public TabellenNameDB As String
        Public VarianteArt As String
        Public VarianteFeldNr As Integer
        Public GesetzesVorlage As Integer
        Public ÜbersichtsFreigabe As Boolean
    End Structure
#Region "Explizite Schnittstellenimplementation"
    ''' <summary>
    ''' The members below are Private and reachable only through ISegmentTyp. Each one forwards to
    ''' the public member of the same name, so behaviour lives in one place.
    ''' </summary>
    Private Function ISegmentTyp_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ISegmentTyp.Export
        Return [Export](isStruktur)
    End Function

    ''' <summary>
    ''' The brackets only escape the identifier; the call goes to the public Import, which sends
    ''' "_Import".
    ''' </summary>
    Private Sub ISegmentTyp_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ISegmentTyp.Import
        [Import](vVorgabe, vDummy)
    End Sub
    Private Function ISegmentTyp_ObjektLeseFelder() As Object Implements ISegmentTyp.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function
    Private Function ISegmentTyp_ObjektSchreibFelder() As Object Implements ISegmentTyp.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function
    Private Function ISegmentTyp_ObjektIdentifikationsFelder() As Object Implements ISegmentTyp.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function
    ''' <summary>
    ''' The ByRef chain runs through both layers, so a COM caller's variables receive what the
    ''' helper writes.
    ''' </summary>
    Private Sub ISegmentTyp_SegmentTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef SegmentKennung As Object = Nothing, Optional ByRef TabellenNameAnzeige As Object = Nothing, Optional ByRef TabellenNameDB As Object = Nothing, Optional ByRef VarianteArt As Object = Nothing, Optional ByRef VarianteFeldNr As Object = Nothing, Optional ByRef GesetzesVorlage As Object = Nothing, Optional ByRef ÜbersichtsFreigabe As Object = Nothing) Implements ISegmentTyp.SegmentTypLesen
        SegmentTypLesen(Nummer, SegmentKennung, TabellenNameAnzeige, TabellenNameDB, VarianteArt, VarianteFeldNr, GesetzesVorlage, ÜbersichtsFreigabe)
    End Sub
    Private Sub ISegmentTyp_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements ISegmentTyp.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    End Sub
    ''' <summary>
    ''' Keeps the same mix of one ByRef and seven ByVal parameters as the public method, so only
    ''' Nummer returns to a COM caller.
    ''' </summary>
    Private Sub ISegmentTyp_SegmentTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal SegmentKennung As Object = Nothing, Optional ByVal TabellenNameAnzeige As Object = Nothing, Optional ByVal TabellenNameDB As Object = Nothing, Optional ByVal VarianteArt As Object = Nothing, Optional ByVal VarianteFeldNr As Object = Nothing, Optional ByVal GesetzesVorlage As Object = Nothing, Optional ByVal ÜbersichtsFreigabe As Object = Nothing) Implements ISegmentTyp.SegmentTypSchreiben
        SegmentTypSchreiben(Nummer, SegmentKennung, TabellenNameAnzeige, TabellenNameDB, VarianteArt, VarianteFeldNr, GesetzesVorlage, ÜbersichtsFreigabe)
    End Sub
    Private ReadOnly Property ISegmentTyp_Nummer() As Integer Implements ISegmentTyp.Nummer
        Get
            Return Nummer
        End Get
    End Property
    ''' <summary>
    ''' Both accessors go through the Default Feld property, and therefore each one makes one remote
    ''' call.
    ''' </summary>
    Private Property ISegmentTyp_Feld(ByVal sFeldName As String) As Object Implements ISegmentTyp.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            Feld(sFeldName) = value
        End Set
    End Property
    Private ReadOnly Property ISegmentTyp_ObjektKennung() As Object Implements ISegmentTyp.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property
    Private ReadOnly Property ISegmentTyp_ObjektEintrag() As String Implements ISegmentTyp.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property
    Private ReadOnly Property ISegmentTyp_ObjektKriterien() As Object Implements ISegmentTyp.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property
    Private Function ISegmentTyp_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentTyp.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function
    Private Sub ISegmentTyp_OpenObject(ByVal sSessionId As String) Implements ISegmentTyp.OpenObject
        OpenObject(sSessionId)
    End Sub
    Private Sub ISegmentTyp_CloseObject() Implements ISegmentTyp.CloseObject
        CloseObject()
    End Sub
    Private Sub ISegmentTyp_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements ISegmentTyp.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub
    Private Sub ISegmentTyp_CloseRecordSet() Implements ISegmentTyp.CloseRecordSet
        CloseRecordSet()
    End Sub
    ''' <summary>
    ''' Maps the interface's separate setter member onto the indexed RecordSet property.
    ''' </summary>
    Private Sub ISegmentTyp_set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements ISegmentTyp.set_RecordSet
        RecordSet(sFelder) = value
    End Sub
    ''' <summary>
    ''' The getter counterpart: it reads the indexed RecordSet property with the same sFelder.
    ''' </summary>
    Private Function ISegmentTyp_get_RecordSet(ByVal sFelder As Object) As Object Implements ISegmentTyp.get_RecordSet
        Return RecordSet(sFelder)
    End Function
    Private Function ISegmentTyp_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentTyp.Objekt
        Return Objekt(sFelder)
    End Function
    Private ReadOnly Property ISegmentTyp_Liste() As Object Implements ISegmentTyp.Liste
        Get
            Return Liste
        End Get
    End Property
    ''' <summary>
    ''' Feld stays ByRef through this layer too, so a changed field name reaches the COM caller.
    ''' </summary>
    Private Function ISegmentTyp_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ISegmentTyp.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function
    Private Function ISegmentTyp_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentTyp.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function
    Private Function ISegmentTyp_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentTyp.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function
    ''' <summary>
    ''' Both directions go through the public AbsolutePosition, so reads and writes each cost one
    ''' remote call.
    ''' </summary>
    Private Property ISegmentTyp_AbsolutePosition() As Integer Implements ISegmentTyp.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            AbsolutePosition = value
        End Set
    End Property
    Private ReadOnly Property ISegmentTyp_EOF() As Boolean Implements ISegmentTyp.EOF
        Get
            Return EOF
        End Get
    End Property
    Private ReadOnly Property ISegmentTyp_RowCount() As Integer Implements ISegmentTyp.RowCount
        Get
            Return RowCount
        End Get
    End Property
    Private Function ISegmentTyp_NummerZiehen() As Integer Implements ISegmentTyp.NummerZiehen
        Return NummerZiehen()
    End Function
    Private Sub ISegmentTyp_Edit() Implements ISegmentTyp.Edit
        Edit()
    End Sub
    Private Sub ISegmentTyp_AddNew(Optional ByVal nNummer As Object = Nothing) Implements ISegmentTyp.AddNew
        AddNew(nNummer)
    End Sub
    Private Sub ISegmentTyp_Update() Implements ISegmentTyp.Update
        Update()
    End Sub
    Private Sub ISegmentTyp_Delete(Optional ByVal Nummer As Object = Nothing) Implements ISegmentTyp.Delete
        Delete(Nummer)
    End Sub
    Private Sub ISegmentTyp_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTyp.Move
        Move(nZeilen, KennungLesen)
    End Sub
    Private Sub ISegmentTyp_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTyp.MoveFirst
        MoveFirst(KennungLesen)
    End Sub
    Private Sub ISegmentTyp_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTyp.MoveLast
        MoveLast(KennungLesen)
    End Sub
    Private Sub ISegmentTyp_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTyp.MoveNext
        MoveNext(KennungLesen)
    End Sub
    Private Sub ISegmentTyp_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentTyp.MovePrevious
        MovePrevious(KennungLesen)
    End Sub
    Private Sub ISegmentTyp_Requery(ByVal nZeilen As Integer) Implements ISegmentTyp.Requery
        Requery(nZeilen)
    End Sub
    ''' <summary>
    ''' Calls the overriding StringRef, which in turn calls MyBase, so the base class holds the
    ''' value.
    ''' </summary>
    Private Property _StringRef() As String Implements ISegmentTyp.StringRef
        Get

            Return StringRef

        End Get
        Set(ByVal Value As String)

            StringRef = Value

        End Set
    End Property
    ''' <summary>
    ''' Forwards through the NoDestroy override to PCSObject in both directions.
    ''' </summary>
    Private Property _NoDestroy() As Boolean Implements ISegmentTyp.NoDestroy
        Get

            Return NoDestroy

        End Get
        Set(ByVal Value As Boolean)

            NoDestroy = Value

        End Set
    End Property
#End Region
End Class
