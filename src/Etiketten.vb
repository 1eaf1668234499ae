Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None and IEtiketten as the default interface, COM clients can reach only
''' members that implement IEtiketten. The Guid and ProgId are the identity COM clients use to find
''' the class, so changing either breaks existing registrations.
''' </summary>
<Guid("75510D10-9DD5-5ED8-B889-ADCB52D25C54"), _
ComDefaultInterface(GetType(IEtiketten)), _
ClassInterface(ClassInterfaceType.None), _
ComVisible(True), ProgId("PriteRia.Etiketten")> _
Public NotInheritable Class Etiketten
    Inherits PCSObject
    Implements IEtiketten

    ''' <summary>
    ''' Written in IDL repository-id form (prefix, scoped name, version), this value leaves the
    ''' class only through getId.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Etiketten:1.0"
    ''' <summary>
    ''' ClassName returns this value, and it matches the class name as written.
    ''' </summary>
    Const _sClassName As String = "Etiketten"

    ''' <summary>
    ''' This overrides the base member, so base-class code that asks for the id gets sTypeId rather
    ''' than a value of its own.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' When isStruktur is omitted, the helper still receives an argument for it, set to Nothing.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IEtiketten.Export
        ' A Static local in an instance method has one copy per instance, so each Etiketten builds
        ' this array on its first call and reuses it. Its entries must stay in the same order as
        ' the arguments passed after it.
        Static sFuncParamListStatic As String() = {"isStruktur"}
        Try
            ' The helper's result is returned as Object, with no conversion or check here.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "Export", sFuncParamListStatic, isStruktur)
        Catch pcsE As PCSVBException
            ' The server error number is added to -2146828288 (hexadecimal 800A0000) to form the
            ' HRESULT. For example, number 13 gives -2146828275, and the description is kept as
            ' the message.
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IEtiketten.Import
        Static sProcParamListStatic As String() = {"vVorgabe", "vDummy"}
        Try
            ' The operation name sent is "_Import", with a leading underscore, unlike the member
            ' name. Renaming it would change which remote operation is called.
            ClntOrbHelper.prc_vvvv(Me.CheckRef(), "_Import", sProcParamListStatic, vVorgabe, vDummy)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Function ObjektLeseFelder() As Object Implements IEtiketten.ObjektLeseFelder
        Static sFuncParamListStatic As String() = {}
        Try
            ' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder differ only in
            ' the operation name. An empty name array goes with the empty argument list.
            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektLeseFelder", sFuncParamListStatic)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IEtiketten.ObjektSchreibFelder
        Static sFuncParamListStatic As String() = {}
        Try
            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektSchreibFelder", sFuncParamListStatic)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IEtiketten.ObjektIdentifikationsFelder
        Static sFuncParamListStatic As String() = {}
        Try
            Return ClntOrbHelper.fnv_(Me.CheckRef(), "ObjektIdentifikationsFelder", sFuncParamListStatic)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    ''' <summary>
    ''' All eleven arguments are ByRef, so the server's values are written back into the caller's
    ''' variables.
    ''' </summary>
    Public Sub EtikettenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Kennung As Object = Nothing, Optional ByRef Bezeichnung As Object = Nothing, Optional ByRef TopX As Object = Nothing, Optional ByRef TopY As Object = Nothing, Optional ByRef Width As Object = Nothing, Optional ByRef Height As Object = Nothing, Optional ByRef CountX As Object = Nothing, Optional ByRef CountY As Object = Nothing, Optional ByRef SkipX As Object = Nothing, Optional ByRef SkipY As Object = Nothing) Implements IEtiketten.EtikettenLesen
        ' These eleven names match the eleven ByRef parameters one for one and in order. Adding a
        ' layout field means changing this list, the call and the helper variant together.
        Static sProcParamListStatic As String() = {"Nummer", "Kennung", "Bezeichnung", "TopX", "TopY", "Width", "Height", "CountX", "CountY", "SkipX", "SkipY"}
        Try
            ' The helper's name has one "rv" pair per argument, matching the ByRef declarations.
            ' When an Optional ByRef argument is omitted, VB passes a hidden temporary, so the
            ' value written back for it is lost.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef(), "EtikettenLesen", sProcParamListStatic, Nummer, Kennung, Bezeichnung, TopX, TopY, Width, Height, CountX, CountY, SkipX, SkipY)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IEtiketten.ModifikationsNachweisLesen
        ' The name strings repeat the parameter names exactly, including the umlauts.
        Static sProcParamListStatic As String() = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef(), "ModifikationsNachweisLesen", sProcParamListStatic, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef: the other ten values are only sent, and only the number can come back
    ''' to the caller.
    ''' </summary>
    Public Sub EtikettenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Kennung As Object = Nothing, Optional ByVal Bezeichnung As Object = Nothing, Optional ByVal TopX As Object = Nothing, Optional ByVal TopY As Object = Nothing, Optional ByVal Width As Object = Nothing, Optional ByVal Height As Object = Nothing, Optional ByVal CountX As Object = Nothing, Optional ByVal CountY As Object = Nothing, Optional ByVal SkipX As Object = Nothing, Optional ByVal SkipY As Object = Nothing) Implements IEtiketten.EtikettenSchreiben
        Static sProcParamListStatic As String() = {"Nummer", "Kennung", "Bezeichnung", "TopX", "TopY", "Width", "Height", "CountX", "CountY", "SkipX", "SkipY"}
        Try
            ' The helper suffix is one "rv" pair for the ByRef Nummer followed by ten "vv" pairs,
            ' eleven pairs in all, one per argument.
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef(), "EtikettenSchreiben", sProcParamListStatic, Nummer, Kennung, Bezeichnung, TopX, TopY, Width, Height, CountX, CountY, SkipX, SkipY)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public ReadOnly Property Nummer() As Integer Implements IEtiketten.Nummer
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' Assigning to the property name sets the getter's return value. The same
                ' integer-returning helper also serves RowCount, AbsolutePosition and
                ' NummerZiehen.
                Nummer = ClntOrbHelper.fnl_(Me.CheckRef(), "get_Nummer", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Because Feld is Default, obj("Kennung") reads through get_Feld and obj("Kennung") = x writes
    ''' through put_Feld, each time with the field name sent as a String.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IEtiketten.Feld
        Get
            Static sPropParamListStatic As String() = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(Me.CheckRef(), "get_Feld", sPropParamListStatic, sFeldName)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
        Set(ByVal Value As Object)
            Static sPropParamListStatic As String() = {"sFeldName", "value"}
            Try
                ' The setter sends the field name first and the new value second, the same order
                ' as its two-entry name array.
                ClntOrbHelper.prc_vsvv(Me.CheckRef(), "put_Feld", sPropParamListStatic, sFeldName, Value)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object Implements IEtiketten.ObjektKennung
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' This read-only getter and the other argument-free Object getters below
                ' (ObjektKriterien, Liste) differ only in the operation name.
                ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef(), "get_ObjektKennung", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements IEtiketten.ObjektEintrag
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' This is the only getter that returns a String, so it uses the string-returning
                ' helper instead of the Object one.
                ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef(), "get_ObjektEintrag", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IEtiketten.ObjektKriterien
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef(), "get_ObjektKriterien", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IEtiketten.RecordSetAusgabe
        Static sFuncParamListStatic As String() = {"sFelder"}
        Try
            ' When sFelder is omitted, Nothing is sent in its place. The result is returned
            ' unchanged as Object.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "RecordSetAusgabe", sFuncParamListStatic, sFelder)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Sub OpenObject(ByVal sSessionId As String) Implements IEtiketten.OpenObject
        Static sProcParamListStatic As String() = {"sSessionId"}
        Try
            ' The session id goes across by value as a String, which the "vs" pair of the helper
            ' name reflects.
            ClntOrbHelper.prc_vs(Me.CheckRef(), "OpenObject", sProcParamListStatic, sSessionId)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub CloseObject() Implements IEtiketten.CloseObject
        Static sProcParamListStatic As String() = {}
        Try
            ' CloseObject sends no arguments and returns nothing. Apart from a COMException, the
            ' caller learns nothing about the result.
            ClntOrbHelper.prc_(Me.CheckRef(), "CloseObject", sProcParamListStatic)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IEtiketten.OpenRecordSet
        Static sProcParamListStatic As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' Three arguments give three letter pairs in the helper name. Omitted optional
            ' arguments arrive as Nothing.
            ClntOrbHelper.prc_vvvvvv(Me.CheckRef(), "OpenRecordSet", sProcParamListStatic, sWhere, sSortedBy, bNoReadFirst)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements IEtiketten.CloseRecordSet
        Static sProcParamListStatic As String() = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef(), "CloseRecordSet", sProcParamListStatic)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IEtiketten.RecordSet
        Set(ByVal Value As Object)
            Static sProcParamListStatic As String() = {"sFelder", "value"}
            Try
                ' The indexed setter sends sFelder and then the value to put_RecordSet. The getter
                ' below sends only sFelder to get_RecordSet.
                ClntOrbHelper.prc_vvvv(Me.CheckRef(), "put_RecordSet", sProcParamListStatic, sFelder, Value)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Set
        Get
            Static sPropParamListStatic As String() = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef(), "get_RecordSet", sPropParamListStatic, sFelder)
            Catch pcsE As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IEtiketten.Objekt
        Static sFuncParamListStatic As String() = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), "Objekt", sFuncParamListStatic, sFelder)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements IEtiketten.Liste
        Get
            Static sPropParamListStatic As String() = {}
            Try
                Liste = ClntOrbHelper.fnv_(Me.CheckRef(), "get_Liste", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IEtiketten.FeldLesen
        Static sFuncParamListStatic As String() = {"Feld", "Where"}
        Try
            ' Feld is a ByRef String ("rs" pair), so the helper can write a changed field name
            ' back into the caller's variable. Where is only sent.
            Return ClntOrbHelper.fnv_rsvs(Me.CheckRef(), "FeldLesen", sFuncParamListStatic, Feld, Where)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEtiketten.FelderLesen
        Static sFuncParamListStatic As String() = {"Felder", "Where"}
        Try
            ' FelderLesen and RecordSetLesen have the same shape and helper and differ only in the
            ' remote operation name.
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), "FelderLesen", sFuncParamListStatic, Felder, Where)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IEtiketten.RecordSetLesen
        Static sFuncParamListStatic As String() = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), "RecordSetLesen", sFuncParamListStatic, Felder, Where)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Property AbsolutePosition() As Integer Implements IEtiketten.AbsolutePosition
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' Each property is split into separate get_ and put_ operations. The getter
                ' returns an Integer and the setter sends one by value ("vl" pair).
                AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef(), "get_AbsolutePosition", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sPropParamListStatic As String() = {"value"}
            Try
                ClntOrbHelper.prc_vl(Me.CheckRef(), "put_AbsolutePosition", sPropParamListStatic, Value)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Set
    End Property

    Public ReadOnly Property EOF() As Boolean Implements IEtiketten.EOF
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' EOF is read remotely on every access, so each loop test against it makes one
                ' remote call.
                EOF = ClntOrbHelper.fnb_(Me.CheckRef(), "get_EOF", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer Implements IEtiketten.RowCount
        Get
            Static sPropParamListStatic As String() = {}
            Try
                ' RowCount is fetched fresh on each read and never cached in this class.
                RowCount = ClntOrbHelper.fnl_(Me.CheckRef(), "get_RowCount", sPropParamListStatic)
            Catch pcsE As PCSVBException
                Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
            End Try
        End Get
    End Property

    Public Function NummerZiehen() As Integer Implements IEtiketten.NummerZiehen
        Static sFuncParamListStatic As String() = {}
        Try
            ' NummerZiehen returns the server's Integer result directly and sends no arguments.
            Return ClntOrbHelper.fnl_(Me.CheckRef(), "NummerZiehen", sFuncParamListStatic)
        Catch pcsE As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Function

    Public Sub Edit() Implements IEtiketten.Edit
        Static sProcParamListStatic As String() = {}
        Try
            ' This class keeps no edit state, so nothing here checks that Edit or AddNew came
            ' before Update. A call out of order shows up here only as a COMException, and only if
            ' the server reports it.
            ClntOrbHelper.prc_(Me.CheckRef(), "Edit", sProcParamListStatic)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IEtiketten.AddNew
        Static sProcParamListStatic As String() = {"nNummer"}
        Try
            ' When nNummer is omitted, Nothing is sent, and choosing a number is left to the
            ' server.
            ClntOrbHelper.prc_vv(Me.CheckRef(), "AddNew", sProcParamListStatic, nNummer)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub Update() Implements IEtiketten.Update
        Static sProcParamListStatic As String() = {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef(), "Update", sProcParamListStatic)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IEtiketten.Delete
        Static sProcParamListStatic As String() = {"Nummer"}
        Try
            ' When Nummer is omitted, Delete still sends one argument, set to Nothing.
            ClntOrbHelper.prc_vv(Me.CheckRef(), "Delete", sProcParamListStatic, Nummer)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IEtiketten.Move
        Static sProcParamListStatic As String() = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen goes as a by-value Integer ("vl") and KennungLesen as an Object ("vv"), in
            ' that order.
            ClntOrbHelper.prc_vlvv(Me.CheckRef(), "Move", sProcParamListStatic, nZeilen, KennungLesen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IEtiketten.MoveFirst
        Static sProcParamListStatic As String() = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this one-argument shape and
            ' differ only in the operation name.
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveFirst", sProcParamListStatic, KennungLesen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IEtiketten.MoveLast
        Static sProcParamListStatic As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveLast", sProcParamListStatic, KennungLesen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IEtiketten.MoveNext
        Static sProcParamListStatic As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveNext", sProcParamListStatic, KennungLesen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IEtiketten.MovePrevious
        Static sProcParamListStatic As String() = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MovePrevious", sProcParamListStatic, KennungLesen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    Public Sub Requery(ByVal nZeilen As Integer) Implements IEtiketten.Requery
        Static sProcParamListStatic As String() = {"nZeilen"}
        Try
            ' Requery has one required Integer and no optional arguments, so the caller must
            ' always supply nZeilen.
            ClntOrbHelper.prc_vl(Me.CheckRef(), "Requery", sProcParamListStatic, nZeilen)
        Catch pcsE As PCSVBException
            Throw New COMException(pcsE.p_description, (-2146828288 + pcsE.number))
        End Try
    End Sub

    ''' <summary>
    ''' The override only passes through to PCSObject, so the value is held by the base. It lets the
    ''' base property also implement IEtiketten.StringRef.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IEtiketten.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy is likewise stored only in PCSObject. This override exists to bind it to the
    ''' interface member.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IEtiketten.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Record holds the eleven values of EtikettenLesen and EtikettenSchreiben in the same order,
    ''' with typed fields. ComVisible(False) keeps it out of COM, and Serializable allows it to be
    ''' serialized.
    ''' </summary>
    <Serializable(), ComVisible(False)> _
    Structure Record
        Public Nummer As System.Int32
        Public Kennung As System.String
        Public Bezeichnung As System.String
        Public TopX As System.Int32
        Public TopY As System.Int32
        Public Width As System.Int32
        Public Height As System.Int32
        Public CountX As System.Int32
        Public CountY As System.Int32
        Public SkipX As System.Int32
        Public SkipY As System.Int32

    End Structure

    ''' <summary>
    ''' RecordLesen goes through EtikettenLesen, so server errors reach its caller as COMException,
    ''' just as with the untyped call.
    ''' </summary>
    <ComVisibleAttribute(False)> Public Function RecordLesen() As Record
        Dim result As New Record
        ' anArg(10) declares eleven elements, 0 to 10, one per ByRef slot. Array elements can be
        ' passed ByRef, so the values written back land in the array.
        Dim anArg(10) As Object
        EtikettenLesen(anArg(0), anArg(1), anArg(2), anArg(3), anArg(4), anArg(5), anArg(6), anArg(7), anArg(8), anArg(9), anArg(10))
        ' Convert.ToInt32 turns Nothing into 0 and Convert.ToString turns it into an empty string,
        ' so slots left unset become 0 or "". A value that cannot be converted throws from Convert
        ' and is not turned into a COMException.
        result.Nummer = System.Convert.ToInt32(anArg(0))
        result.Kennung = System.Convert.ToString(anArg(1))
        result.Bezeichnung = System.Convert.ToString(anArg(2))
        result.TopX = System.Convert.ToInt32(anArg(3))
        result.TopY = System.Convert.ToInt32(anArg(4))
        result.Width = System.Convert.ToInt32(anArg(5))
        result.Height = System.Convert.ToInt32(anArg(6))
        result.CountX = System.Convert.ToInt32(anArg(7))
        result.CountY = System.Convert.ToInt32(anArg(8))
        result.SkipX = System.Convert.ToInt32(anArg(9))
        result.SkipY = System.Convert.ToInt32(anArg(10))
        Return (result)
    End Function

    ''' <summary>
    ''' RecordSchreiben sends all eleven fields and returns the number as it stands after the write.
    ''' </summary>
    <ComVisibleAttribute(False)> Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' Nummer is boxed into an Object variable so it can be passed ByRef to EtikettenSchreiben
        ' and read again afterwards.
        Dim anArg As Object = r.Nummer
        EtikettenSchreiben(anArg, r.Kennung, r.Bezeichnung, r.TopX, r.TopY, r.Width, r.Height, r.CountX, r.CountY, r.SkipX, r.SkipY)
        ' For example, if r.Nummer is 0 and the server writes 42 back into Nummer, the function
        ' returns 42. If Nothing comes back, Convert.ToInt32 yields 0.
        Return (System.Convert.ToInt32(anArg))
    End Function
End Class
