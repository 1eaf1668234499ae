' Exposes a row-oriented set of RechenZentrum entries to COM and .NET callers. Each property and
' row operation in the first block hands ClntOrbHelper four things: the value of CheckRef, the
' member name as a string, a per-instance array of parameter names, and the argument values.
' Failures arrive as PCSVBException and are rethrown as COMException, so callers handle a single
' error type. RecordLesen and RecordSchreiben pack the long positional read and write calls into
' one Record value. The private members at the end satisfy IRechenZentrum by forwarding to the
' class's own members of matching name.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class RechenZentrum
    Inherits IXRORIOObject
    Implements IRechenZentrum

#Region " Proxy (Generated) "

#Region " Interface "

    ''' <summary>
    ''' The getter is invoked by the name "get_Restartable" with an empty signature, because it
    ''' takes no arguments; the Boolean comes straight from the helper call.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements IRechenZentrum.Restartable
        Get
            ' Static keeps the array alive with this instance, so it is built on the first call
            ' and reused on later ones. Its entries name the call's parameters in argument order;
            ' here there are none.
            Static signature As String() = New String() {}
            Try
                Return ClntOrbHelper.fnb_(Me.CheckRef(), "get_Restartable", signature)
            Catch e As PCSVBException
                ' The helper's error number is added to a fixed base to form the HRESULT, so
                ' number 5 gives -2146828283, and the description becomes the message. Exceptions
                ' of any other type pass through this handler untouched.
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as Restartable, invoking "get_RowCount" and returning the result as Integer.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IRechenZentrum.RowCount
        Get
            Static signature As String() = New String() {}
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_RowCount", signature)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared Integer rather than Boolean; the value from "get_Updatable" is returned as it
    ''' comes, with no mapping to True or False.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements IRechenZentrum.Updatable
        Get
            Static signature As String() = New String() {}
            Try
                Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_Updatable", signature)
            Catch e As PCSVBException
                Throw New COMException(e.p_description, -2146828288 + e.number)
            End Try
        End Get
    End Property

    Public Function NummerZiehen() As Integer Implements IRechenZentrum.NummerZiehen

        Static signature As String() = New String() {}
        Try
            ' Unlike the property getters, the helper's result is passed through CInt before it is
            ' returned.
            Return CInt(ClntOrbHelper.fnl_(Me.CheckRef(), "NummerZiehen", signature))
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Function

    ''' <summary>
    ''' Edit, Update and Delete send only their member name with an empty signature. No local state
    ''' is checked before forwarding, so the only error path here is the translated PCSVBException.
    ''' </summary>
    Public Sub Edit() Implements IRechenZentrum.Edit

        Static signature As String() = New String() {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef(), "Edit", signature)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' nNummer is optional and typed Object, so an omitted value is forwarded as Nothing. Its name
    ''' is the single signature entry, matching the single argument.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IRechenZentrum.AddNew

        Static signature As String() = New String() {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "AddNew", signature, nNummer)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub Update() Implements IRechenZentrum.Update

        Static signature As String() = New String() {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef(), "Update", signature)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub Delete() Implements IRechenZentrum.Delete

        Static signature As String() = New String() {}
        Try
            ClntOrbHelper.prc_(Me.CheckRef(), "Delete", signature)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' The signature lists nZeilen before KennungLesen, the same order in which the two values are
    ''' passed. The name array and the argument list must stay aligned if a parameter is added.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IRechenZentrum.Move

        Static signature As String() = New String() {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(Me.CheckRef(), "Move", signature, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: they take only KennungLesen,
    ''' which is forwarded as Nothing when the caller omits it.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IRechenZentrum.MoveFirst

        Static signature As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveFirst", signature, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IRechenZentrum.MoveLast

        Static signature As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveLast", signature, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IRechenZentrum.MoveNext

        Static signature As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MoveNext", signature, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IRechenZentrum.MovePrevious

        Static signature As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(Me.CheckRef(), "MovePrevious", signature, KennungLesen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike Move, nZeilen is required here and there is no KennungLesen argument.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IRechenZentrum.Requery

        Static signature As String() = New String() {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(Me.CheckRef(), "Requery", signature, nZeilen)
        Catch e As PCSVBException
            Throw New COMException(e.p_description, -2146828288 + e.number)
        End Try

    End Sub

    ''' <summary>
    ''' Overrides only to attach the interface mapping; reads and writes go straight to the base
    ''' class, so the behavior is that of IXRORIOObject.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IRechenZentrum.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same as StringRef: the interface mapping is added, and the value itself stays in the base
    ''' class.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IRechenZentrum.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#End Region

#End Region

    ''' <summary>
    ''' Hidden from COM, so only .NET callers see this typed wrapper around the 21-value read.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As RechenZentrum.Record
        ' An upper bound of 20 gives 21 slots, one per value of RechenZentrumLesen, indexed in
        ' that method's parameter order.
        Dim o(20) As Object
        ' The slots are passed as array elements so that a ByRef read can fill them in place; the
        ' record below is built from whatever was written into them.
        RechenZentrumLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20))
        ' Number fields go through Convert.ToInt32, so Nothing becomes 0 and the string "42"
        ' becomes 42. Text fields go through Convert.ToString. The v-prefixed fields and
        ' Kommunikation keep whatever object the read produced. Each index must match its argument
        ' position above: o(13) to o(16) are the four v fields in their declared order.
        Return New RechenZentrum.Record With {
            .nNummer = Convert.ToInt32(o(0)),
            .sIK = Convert.ToString(o(1)),
            .sName = Convert.ToString(o(2)),
            .sStraße = Convert.ToString(o(3)),
            .sPLZ = Convert.ToString(o(4)),
            .sOrt = Convert.ToString(o(5)),
            .sTelefon = Convert.ToString(o(6)),
            .sHinweis = Convert.ToString(o(7)),
            .sAnsprechpartner = Convert.ToString(o(8)),
            .sAnsprechpartnerDirektruf = Convert.ToString(o(9)),
            .sAnsprechpartnerTelefon = Convert.ToString(o(10)),
            .sAnsprechpartnerFax = Convert.ToString(o(11)),
            .sAnsprechpartnerVertreter = Convert.ToString(o(12)),
            .vNachrichtenFilter = o(13),
            .vZertifikat = o(14),
            .vBindungen = o(15),
            .vVerschlüsselung = o(16),
            .sBundesland = Convert.ToString(o(17)),
            .sKVBezirk = Convert.ToString(o(18)),
            .HinweisText = Convert.ToInt32(o(19)),
            .Kommunikation = o(20)}
    End Function

    ''' <summary>
    ''' Writes one Record back through the 18-value write. nNummer, vZertifikat and vBindungen have
    ''' no parameter there and are not sent.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As RechenZentrum.Record)
        ' This is a positional call, and vVerschlüsselung follows vNachrichtenFilter directly.
        ' Moving any argument would shift every later field into the wrong parameter.
        RechenZentrumSchreiben(r.sIK, r.sName, r.sStraße, r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, r.sAnsprechpartner, r.sAnsprechpartnerDirektruf, r.sAnsprechpartnerTelefon, r.sAnsprechpartnerFax, r.sAnsprechpartnerVertreter, r.vNachrichtenFilter, r.vVerschlüsselung, r.sBundesland, r.sKVBezirk, r.HinweisText, r.Kommunikation)
    End Sub

    ''' <summary>
    ''' Private implementations map each IRechenZentrum member onto the class member of the same
    ''' name, so interface callers and direct callers reach the same code.
    ''' </summary>
    Private Function IRechenZentrum_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IRechenZentrum.Export
        Return Export(isStruktur)
    End Function

    ''' <summary>
    ''' vDummy is passed on unchanged alongside vVorgabe.
    ''' </summary>
    Private Sub IRechenZentrum_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IRechenZentrum.Import
        Import(vVorgabe, vDummy)
    End Sub

    Private Function IRechenZentrum_ObjektLeseFelder() As Object Implements IRechenZentrum.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IRechenZentrum_ObjektSchreibFelder() As Object Implements IRechenZentrum.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IRechenZentrum_ObjektIdentifikationsFelder() As Object Implements IRechenZentrum.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The parameters stay ByRef through the forward, so values assigned by the read reach the
    ''' interface caller. Omitted arguments bind to their Optional defaults, and anything written to
    ''' them is dropped.
    ''' </summary>
    Private Sub IRechenZentrum_RechenZentrumLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing, Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing, Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef sAnsprechpartner As Object = Nothing, Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, Optional ByRef sAnsprechpartnerFax As Object = Nothing, Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, Optional ByRef vNachrichtenFilter As Object = Nothing, Optional ByRef vZertifikat As Object = Nothing, Optional ByRef vBindungen As Object = Nothing, Optional ByRef vVerschlüsselung As Object = Nothing, Optional ByRef sBundesland As Object = Nothing, Optional ByRef sKVBezirk As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef Kommunikation As Object = Nothing) Implements IRechenZentrum.RechenZentrumLesen
        RechenZentrumLesen(nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichtenFilter, vZertifikat, vBindungen, vVerschlüsselung, sBundesland, sKVBezirk, HinweisText, Kommunikation)
    End Sub

    ''' <summary>
    ''' Same ByRef forwarding for the four audit values: the times and users of addition and of last
    ''' modification.
    ''' </summary>
    Private Sub IRechenZentrum_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IRechenZentrum.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' These parameters are ByVal because the write only consumes values; any omitted argument is
    ''' sent on as Nothing.
    ''' </summary>
    Private Sub IRechenZentrum_RechenZentrumSchreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing, Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing, Optional ByVal sHinweis As Object = Nothing, Optional ByVal sAnsprechpartner As Object = Nothing, Optional ByVal sAnsprechpartnerDirektruf As Object = Nothing, Optional ByVal sAnsprechpartnerTelefon As Object = Nothing, Optional ByVal sAnsprechpartnerFax As Object = Nothing, Optional ByVal sAnsprechpartnerVertreter As Object = Nothing, Optional ByVal vNachrichtenFilter As Object = Nothing, Optional ByVal vVerschlüsselung As Object = Nothing, Optional ByVal sBundesland As Object = Nothing, Optional ByVal sKVBezirk As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal Kommunikation As Object = Nothing) Implements IRechenZentrum.RechenZentrumSchreiben
        RechenZentrumSchreiben(sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichtenFilter, vVerschlüsselung, sBundesland, sKVBezirk, HinweisText, Kommunikation)
    End Sub

    ''' <summary>
    ''' Nummer and the four audit properties that follow are read-only through the interface, since
    ''' none has a setter here.
    ''' </summary>
    Private ReadOnly Property IRechenZentrum_Nummer() As Integer Implements IRechenZentrum.Nummer
        Get
            Return Nummer
        End Get
    End Property

    Private ReadOnly Property IRechenZentrum_ZeitHinzugefügt() As String Implements IRechenZentrum.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IRechenZentrum_BenutzerHinzugefügt() As String Implements IRechenZentrum.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IRechenZentrum_ZeitModifiziert() As String Implements IRechenZentrum.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property IRechenZentrum_BenutzerModifiziert() As String Implements IRechenZentrum.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property

    ''' <summary>
    ''' IK through Hinweis are read-write: each getter and setter passes straight to the class
    ''' property of the same name.
    ''' </summary>
    Private Property IRechenZentrum_IK() As String Implements IRechenZentrum.IK
        Get
            Return IK
        End Get
        Set(ByVal value As String)
            IK = value
        End Set
    End Property

    Private Property IRechenZentrum_Name() As String Implements IRechenZentrum.Name
        Get
            Return Name
        End Get
        Set(ByVal value As String)
            Name = value
        End Set
    End Property

    Private Property IRechenZentrum_Straße() As String Implements IRechenZentrum.Straße
        Get
            Return Straße
        End Get
        Set(ByVal value As String)
            Straße = value
        End Set
    End Property

    Private Property IRechenZentrum_PLZ() As String Implements IRechenZentrum.PLZ
        Get
            Return PLZ
        End Get
        Set(ByVal value As String)
            PLZ = value
        End Set
    End Property

    Private Property IRechenZentrum_Ort() As String Implements IRechenZentrum.Ort
        Get
            Return Ort
        End Get
        Set(ByVal value As String)
            Ort = value
        End Set
    End Property

    Private Property IRechenZentrum_Telefon() As String Implements IRechenZentrum.Telefon
        Get
            Return Telefon
        End Get
        Set(ByVal value As String)
            Telefon = value
        End Set
    End Property

    Private Property IRechenZentrum_Hinweis() As String Implements IRechenZentrum.Hinweis
        Get
            Return Hinweis
        End Get
        Set(ByVal value As String)
            Hinweis = value
        End Set
    End Property

End Class
