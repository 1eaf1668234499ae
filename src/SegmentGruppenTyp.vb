' Exposes a COM-visible client object whose members do no work of their own: each one forwards a
' single call to ClntOrbHelper and returns whatever comes back. Every call passes CheckRef, a
' fixed remote call name, and a Static array of parameter names whose order matches the arguments
' that follow it. Property getters and setters, record-set navigation, editing calls and the
' Record helpers all use this same path. The class holds no data fields, so every read goes to the
' server again. A PCSVBException raised by any forwarded call is rethrown as a COMException whose
' error code is offset from a fixed base.
Imports System.Runtime.InteropServices


''' <summary>
''' The Guid and ProgId identify this class to COM registration, so changing either one detaches
''' existing COM clients. With ClassInterfaceType.None, COM callers see only the members declared on
''' ISegmentGruppenTyp through the default interface. Public members without an Implements clause,
''' such as SegmentGruppenTypLesen, are therefore not on that interface.
''' </summary>
<ComVisible(True) _
    , Guid("A9626ABB-4466-5A81-9E45-1FB93D198995") _
    , ProgId("PriteRia.SegmentGruppenTyp") _
    , ClassInterface(ClassInterfaceType.None) _
    , System.Runtime.InteropServices.ComDefaultInterfaceAttribute(GetType(ISegmentGruppenTyp))> _
    Public NotInheritable Class SegmentGruppenTyp
    Inherits PCSObject
    Implements ISegmentGruppenTyp
    ''' <summary>
    ''' getId returns this type identifier unchanged. Nothing in this class derives or checks it, so
    ''' an edit here changes what every getId caller receives.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/SegmentGruppenTyp:1.0"
    ''' <summary>
    ''' ClassName returns this name. It is declared without an As clause and initialised from a
    ''' string literal.
    ''' </summary>
    Private Const _sClassName = "SegmentGruppenTyp"
    ''' <summary>
    ''' Holds one row in plain .NET form for RecordLesen and RecordSchreiben. Because it is marked
    ''' ComVisible(False), COM clients cannot see it. Its six fields follow the order of
    ''' SegmentGruppenTypLesen's six ByRef parameters.
    ''' </summary>
    <Serializable(), ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' RecordLesen fills this field, but RecordSchreiben never sends it, because
        ''' SegmentGruppenTypSchreiben has no parameter for it.
        ''' </summary>
        Dim nNummer As Integer
        Dim sKennung As String
        Dim sTabellenNameAnzeige As String
        Dim sVarianteArt As String
        Dim lVarianteFeldNr As Integer
        Dim lGesetzesVorlage As Integer
    End Structure
    ''' <summary>
    ''' Overrides the base class member so that it reports sTypeId for this class.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function
    ''' <summary>
    ''' Overrides the base class property so that it reports this class's own name.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Shows the pattern that every member below repeats: a constant remote name, a parameter-name
    ''' list, one helper call inside a Try, and translation of PCSVBException. If the caller omits
    ''' isStruktur, Nothing is forwarded to the helper as the argument.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ISegmentGruppenTyp.Export
        Const sFuncName As String = "Export"
        ' A Static local in an instance method is created once per object and kept across calls,
        ' so this array is built on the first call only. Its entries must stay in the same order
        ' as the arguments passed after it.
        Static saParams() As String = {"isStruktur"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, sFuncName, saParams, isStruktur)
        Catch e As PCSVBException
            ' Only PCSVBException is caught here, and any other exception reaches the caller
            ' unchanged. The code is the base plus e.number; for example, e.number 13 gives
            ' -2146828288 + 13 = -2146828275. That value becomes the HRESULT a COM caller sees,
            ' and the description is carried over.
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ISegmentGruppenTyp.Import
        ' The remote name carries a leading underscore, unlike the .NET method name. A rename on
        ' the .NET side must leave this string as it is.
        Const sFuncName As String = "_Import"
        Static saParams() As String = {"vVorgabe", "vDummy"}
        Try
            Call ClntOrbHelper.prc_vvvv(CheckRef, sFuncName, saParams, vVorgabe, vDummy)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' An empty parameter-name list goes with a call that takes no arguments besides CheckRef and
    ''' the name. The result is passed back as an untyped Object, exactly as the helper returns it.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements ISegmentGruppenTyp.ObjektLeseFelder
        Const sFuncName As String = "ObjektLeseFelder"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object Implements ISegmentGruppenTyp.ObjektSchreibFelder
        Const sFuncName As String = "ObjektSchreibFelder"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements ISegmentGruppenTyp.ObjektIdentifikationsFelder
        Const sFuncName As String = "ObjektIdentifikationsFelder"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' All six parameters are ByRef, so RecordLesen reads the values back from its own array after
    ''' this call returns. Each one is Optional, so a caller can leave out fields it does not need.
    ''' This method has no Implements clause, so with ClassInterfaceType.None it is not part of the
    ''' COM default interface.
    ''' </summary>
    Public Sub SegmentGruppenTypLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sTabellenNameAnzeige As Object = Nothing, Optional ByRef sVarianteArt As Object = Nothing, Optional ByRef lVarianteFeldNr As Object = Nothing, Optional ByRef lGesetzesVorlage As Object = Nothing)
        Const sFuncName As String = "SegmentGruppenTypLesen"
        Static saParams() As String = {"nNummer", "sKennung", "sTabellenNameAnzeige", "sVarianteArt", "lVarianteFeldNr", "lGesetzesVorlage"}
        Try
            ' The six arguments are passed in the same order as the names in saParams. Reordering
            ' one list without the other pairs names with the wrong values.
            Call ClntOrbHelper.prc_rvrvrvrvrvrv(CheckRef, sFuncName, saParams, nNummer, sKennung, sTabellenNameAnzeige, sVarianteArt, lVarianteFeldNr, lGesetzesVorlage)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Marked ComVisible(False), so only .NET callers can use it. It wraps SegmentGruppenTypLesen
    ''' and converts the six untyped results into a typed Record.
    ''' </summary>
    <ComVisible(False)> _
        Public Function RecordLesen() As Record
        Dim r As New Record()
        ' The upper bound is 5, so the array has six elements, 0 to 5, one for each ByRef
        ' parameter.
        Dim v(5) As Object

        ' Each array element is passed ByRef, so the values written back by the call land in v
        ' before the conversions below run.
        SegmentGruppenTypLesen(v(0), v(1), v(2), v(3), v(4), v(5))
        ' Convert.ToInt32 turns Nothing into 0 and a numeric string such as "42" into 42. A
        ' non-numeric string throws FormatException, and because these lines are outside any Try,
        ' that exception is not turned into a COMException.
        r.nNummer = Convert.ToInt32(v(0))
        ' Convert.ToString with a Nothing object returns String.Empty, so a field that is not
        ' filled becomes "" rather than Nothing.
        r.sKennung = Convert.ToString(v(1))
        r.sTabellenNameAnzeige = Convert.ToString(v(2))
        r.sVarianteArt = Convert.ToString(v(3))
        r.lVarianteFeldNr = Convert.ToInt32(v(4))
        r.lGesetzesVorlage = Convert.ToInt32(v(5))
        Return r
    End Function

    ''' <summary>
    ''' Marked ComVisible(False), so only .NET callers can use it. It sends five of the Record's six
    ''' fields; nNummer is left out because the write call takes no number.
    ''' </summary>
    <ComVisible(False)> _
        Public Sub RecordSchreiben(ByVal r As Record)
        SegmentGruppenTypSchreiben(r.sKennung, r.sTabellenNameAnzeige, r.sVarianteArt, r.lVarianteFeldNr, r.lGesetzesVorlage)
    End Sub

    ''' <summary>
    ''' Returns four values through ByRef parameters in one forwarded call. The four read-only
    ''' properties further down fetch the same names one remote call at a time.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Const sFuncName As String = "ModifikationsNachweisLesen"
        Static saParams() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            Call ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFuncName, saParams, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the read call, these parameters are ByVal, so nothing comes back to the caller. Any
    ''' parameter the caller omits is forwarded as Nothing rather than skipped.
    ''' </summary>
    Public Sub SegmentGruppenTypSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sTabellenNameAnzeige As Object = Nothing, Optional ByVal sVarianteArt As Object = Nothing, Optional ByVal lVarianteFeldNr As Object = Nothing, Optional ByVal lGesetzesVorlage As Object = Nothing)
        Const sFuncName As String = "SegmentGruppenTypSchreiben"
        Static saParams() As String = {"sKennung", "sTabellenNameAnzeige", "sVarianteArt", "lVarianteFeldNr", "lGesetzesVorlage"}
        Try
            ' The five values follow the order of saParams, which starts at sKennung. There is no
            ' slot for a number here.
            Call ClntOrbHelper.prc_vvvvvvvvvv(CheckRef, sFuncName, saParams, sKennung, sTabellenNameAnzeige, sVarianteArt, lVarianteFeldNr, lGesetzesVorlage)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only on this class: no put_Nummer call exists here, and AddNew is the only member that
    ''' forwards a number.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements ISegmentGruppenTyp.Nummer
        Get
            ' Getter calls are sent under the name "get_" plus the property name, and setters
            ' under "put_" plus the property name. New properties must follow this scheme to match
            ' the names used here.
            Const sFuncName As String = "get_Nummer"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ZeitHinzugefügt() As String Implements ISegmentGruppenTyp.ZeitHinzugefügt
        Get
            ' The remote name spells the umlaut as "ue", while the .NET property name keeps the ü.
            ' A rename must keep this ASCII string.
            Const sFuncName As String = "get_ZeitHinzugefuegt"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String Implements ISegmentGruppenTyp.BenutzerHinzugefügt
        Get
            ' The same "ue" spelling is used here, whereas ModifikationsNachweisLesen lists its
            ' parameter names with the ü.
            Const sFuncName As String = "get_BenutzerHinzugefuegt"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ZeitModifiziert() As String Implements ISegmentGruppenTyp.ZeitModifiziert
        Get
            Const sFuncName As String = "get_ZeitModifiziert"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property BenutzerModifiziert() As String Implements ISegmentGruppenTyp.BenutzerModifiziert
        Get
            Const sFuncName As String = "get_BenutzerModifiziert"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' No value is cached on this side. A get right after a set returns whatever the server now
    ''' reports, and each access costs one forwarded call.
    ''' </summary>
    Public Property Kennung() As String Implements ISegmentGruppenTyp.Kennung
        Get
            Const sFuncName As String = "get_Kennung"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const sFuncName As String = "put_Kennung"
            ' Every setter uses the single lowercase name "value" for its argument, regardless of
            ' the property's own name.
            Static saParams() As String = {"value"}
            Try
                ' String setters use a different helper from the Integer setters such as
                ' put_VarianteFeldNr, so the helper must match the value's type.
                Call ClntOrbHelper.prc_vs(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    Public Property TabellenNameAnzeige() As String Implements ISegmentGruppenTyp.TabellenNameAnzeige
        Get
            Const sFuncName As String = "get_TabellenNameAnzeige"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const sFuncName As String = "put_TabellenNameAnzeige"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    Public Property VarianteArt() As String Implements ISegmentGruppenTyp.VarianteArt
        Get
            Const sFuncName As String = "get_VarianteArt"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Const sFuncName As String = "put_VarianteArt"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vs(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer getters and setters use the same helpers as the other Integer members, such as
    ''' Nummer and AbsolutePosition.
    ''' </summary>
    Public Property VarianteFeldNr() As Integer Implements ISegmentGruppenTyp.VarianteFeldNr
        Get
            Const sFuncName As String = "get_VarianteFeldNr"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const sFuncName As String = "put_VarianteFeldNr"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    Public Property GesetzesVorlage() As Integer Implements ISegmentGruppenTyp.GesetzesVorlage
        Get
            Const sFuncName As String = "get_GesetzesVorlage"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const sFuncName As String = "put_GesetzesVorlage"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Because this is the Default property, obj("Kennung") means the same as obj.Feld("Kennung").
    ''' The field name is forwarded without any check on this side, so an unknown name is left for
    ''' the helper to handle.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements ISegmentGruppenTyp.Feld
        Get
            Const sFuncName As String = "get_Feld"
            Static saParams() As String = {"sFeldName"}
            Try
                Return ClntOrbHelper.fnv_vs(CheckRef, sFuncName, saParams, sFeldName)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Const sFuncName As String = "put_Feld"
            ' The setter sends two names, in order: the field name first and the new value second.
            Static saParams() As String = {"sFeldName", "value"}
            Try
                Call ClntOrbHelper.prc_vsvv(CheckRef, sFuncName, saParams, sFeldName, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returns Object, so the caller gets the helper's result untyped.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements ISegmentGruppenTyp.ObjektKennung
        Get
            Const sFuncName As String = "get_ObjektKennung"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag() As String Implements ISegmentGruppenTyp.ObjektEintrag
        Get
            Const sFuncName As String = "get_ObjektEintrag"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same shape as ObjektKennung: it takes no arguments and returns the helper's Object result
    ''' unchanged.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements ISegmentGruppenTyp.ObjektKriterien
        Get
            Const sFuncName As String = "get_ObjektKriterien"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' If sFelder is omitted, Nothing is forwarded. Callers that pass no field list therefore send
    ''' a Nothing argument, not an empty one.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentGruppenTyp.RecordSetAusgabe
        Const sFuncName As String = "RecordSetAusgabe"
        Static saParams() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, sFuncName, saParams, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id goes through as a String, using the same helper as the String setters.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements ISegmentGruppenTyp.OpenObject
        Const sFuncName As String = "OpenObject"
        Static saParams() As String = {"sSessionId"}
        Try
            Call ClntOrbHelper.prc_vs(CheckRef, sFuncName, saParams, sSessionId)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments. This class keeps no open or closed flag of its own, so calling it
    ''' without an earlier OpenObject is not caught here.
    ''' </summary>
    Public Sub CloseObject() Implements ISegmentGruppenTyp.CloseObject
        Const sFuncName As String = "CloseObject"
        Static saParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are Object, so an omitted bNoReadFirst is sent as Nothing, not as False.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements ISegmentGruppenTyp.OpenRecordSet
        Const sFuncName As String = "OpenRecordSet"
        Static saParams() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, sFuncName, saParams, sWhere, sSortedBy, bNoReadFirst)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Like CloseObject, this forwards without checking on this side whether a record set was
    ''' opened.
    ''' </summary>
    Public Sub CloseRecordSet() Implements ISegmentGruppenTyp.CloseRecordSet
        Const sFuncName As String = "CloseRecordSet"
        Static saParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an Integer count from the server. It is a separate call from ObjektLeseFelder, so
    ''' the count and the list may be fetched at different moments.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements ISegmentGruppenTyp.ObjektLeseFelderAnzahl
        Const sFuncName As String = "ObjektLeseFelderAnzahl"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer Implements ISegmentGruppenTyp.ObjektSchreibFelderAnzahl
        Const sFuncName As String = "ObjektSchreibFelderAnzahl"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' A parameterised property: both get and set carry sFelder. The setter sends sFelder before
    ''' the value. The Set block comes before Get here, which does not change how either one
    ''' behaves.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements ISegmentGruppenTyp.RecordSet
        Set(ByVal Value As Object)
            Const sFuncName As String = "put_RecordSet"
            Static saParams() As String = {"sFelder", "value"}
            Try
                Call ClntOrbHelper.prc_vvvv(CheckRef, sFuncName, saParams, sFelder, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
        Get
            Const sFuncName As String = "get_RecordSet"
            Static saParams() As String = {"sFelder"}
            Try
                Return ClntOrbHelper.fnv_vv(CheckRef, sFuncName, saParams, sFelder)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same signature and helper as RecordSetAusgabe and the RecordSet getter; only the remote name
    ''' differs.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ISegmentGruppenTyp.Objekt
        Const sFuncName As String = "Objekt"
        Static saParams() As String = {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, sFuncName, saParams, sFelder)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements ISegmentGruppenTyp.Liste
        Get
            Const sFuncName As String = "get_Liste"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the caller's variable can be changed by the forwarded call. Where is
    ''' passed as a String, unchanged.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ISegmentGruppenTyp.FeldLesen
        Const sFuncName As String = "FeldLesen"
        Static saParams() As String = {"Feld", "Where"}
        Try
            Return ClntOrbHelper.fnv_rsvs(CheckRef, sFuncName, saParams, Feld, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen use the same helper and argument shape, and differ only in
    ''' the remote name they send.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentGruppenTyp.FelderLesen
        Const sFuncName As String = "FelderLesen"
        Static saParams() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, sFuncName, saParams, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ISegmentGruppenTyp.RecordSetLesen
        Const sFuncName As String = "RecordSetLesen"
        Static saParams() As String = {"Felder", "Where"}
        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, sFuncName, saParams, Felder, Where)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' Reading and setting the position are separate forwarded calls, and no range check is made on
    ''' this side.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements ISegmentGruppenTyp.AbsolutePosition
        Get
            Const sFuncName As String = "get_AbsolutePosition"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Const sFuncName As String = "put_AbsolutePosition"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vl(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' BOF and EOF each cost one remote call. A loop that tests EOF before every MoveNext therefore
    ''' makes two calls per row.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements ISegmentGruppenTyp.BOF
        Get
            Const sFuncName As String = "get_BOF"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote calls with separate names. This class does not relate
    ''' the two values.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements ISegmentGruppenTyp.Count
        Get
            Const sFuncName As String = "get_Count"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean Implements ISegmentGruppenTyp.EOF
        Get
            Const sFuncName As String = "get_EOF"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property LockEdits() As Boolean Implements ISegmentGruppenTyp.LockEdits
        Get
            Const sFuncName As String = "get_LockEdits"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameEnvironment() As String Implements ISegmentGruppenTyp.NameEnvironment
        Get
            Const sFuncName As String = "get_NameEnvironment"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String Implements ISegmentGruppenTyp.NameConnection
        Get
            Const sFuncName As String = "get_NameConnection"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String Implements ISegmentGruppenTyp.NameRecordSet
        Get
            Const sFuncName As String = "get_NameRecordSet"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The only Single member; it uses helpers that are not used anywhere else in this class.
    ''' </summary>
    Public Property PercentPosition() As Single Implements ISegmentGruppenTyp.PercentPosition
        Get
            Const sFuncName As String = "get_PercentPosition"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnf_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Const sFuncName As String = "put_PercentPosition"
            Static saParams() As String = {"value"}
            Try
                Call ClntOrbHelper.prc_vf(CheckRef, sFuncName, saParams, Value)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable() As Boolean Implements ISegmentGruppenTyp.Restartable
        Get
            Const sFuncName As String = "get_Restartable"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property RowCount() As Integer Implements ISegmentGruppenTyp.RowCount
        Get
            Const sFuncName As String = "get_RowCount"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Declared as Integer rather than Boolean, so callers receive the server's number unchanged.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements ISegmentGruppenTyp.Updatable
        Get
            Const sFuncName As String = "get_Updatable"
            Static saParams() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
            Catch e As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer the server hands out. AddNew takes an optional number, but this code
    ''' does not link the two calls.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements ISegmentGruppenTyp.NummerZiehen
        Const sFuncName As String = "NummerZiehen"
        Static saParams() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Function

    ''' <summary>
    ''' This class keeps no edit state. Any order that Edit, AddNew, Update and Delete need is not
    ''' checked here, and each call is forwarded as soon as it is made.
    ''' </summary>
    Public Sub Edit() Implements ISegmentGruppenTyp.Edit
        Const sFuncName As String = "Edit"
        Static saParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' An omitted nNummer is sent as Nothing, which is distinct from sending 0.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements ISegmentGruppenTyp.AddNew
        Const sFuncName As String = "AddNew"
        Static saParams() As String = {"nNummer"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, sFuncName, saParams, nNummer)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    Public Sub Update() Implements ISegmentGruppenTyp.Update
        Const sFuncName As String = "Update"
        Static saParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments, so which row is removed is decided on the server side, not by anything
    ''' passed from here.
    ''' </summary>
    Public Sub Delete() Implements ISegmentGruppenTyp.Delete
        Const sFuncName As String = "Delete"
        Static saParams() As String = {}
        Try
            Call ClntOrbHelper.prc_(CheckRef, sFuncName, saParams)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer. The optional KennungLesen is sent as Nothing when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTyp.Move
        Const sFuncName As String = "Move"
        Static saParams() As String = {"nZeilen", "KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vlvv(CheckRef, sFuncName, saParams, nZeilen, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape. Each forwards only
    ''' KennungLesen under its own remote name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTyp.MoveFirst
        Const sFuncName As String = "MoveFirst"
        Static saParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, sFuncName, saParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTyp.MoveLast
        Const sFuncName As String = "MoveLast"
        Static saParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, sFuncName, saParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTyp.MoveNext
        Const sFuncName As String = "MoveNext"
        Static saParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, sFuncName, saParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ISegmentGruppenTyp.MovePrevious
        Const sFuncName As String = "MovePrevious"
        Static saParams() As String = {"KennungLesen"}
        Try
            Call ClntOrbHelper.prc_vv(CheckRef, sFuncName, saParams, KennungLesen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same Integer argument name as Move, but sent under the remote name "Requery".
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements ISegmentGruppenTyp.Requery
        Const sFuncName As String = "Requery"
        Static saParams() As String = {"nZeilen"}
        Try
            Call ClntOrbHelper.prc_vl(CheckRef, sFuncName, saParams, nZeilen)
        Catch e As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(e.p_description, (-2146828288) + e.number)
        End Try
    End Sub
    ''' <summary>
    ''' Forwards to the base class in both directions. It exists in this class so that it can carry
    ''' the Implements clause that puts the property on ISegmentGruppenTyp for COM.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ISegmentGruppenTyp.StringRef
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
        Get
            Return MyBase.StringRef
        End Get
    End Property
    ''' <summary>
    ''' Like StringRef, it adds no behaviour: it re-declares the base property only so that it can
    ''' implement the interface member.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements ISegmentGruppenTyp.NoDestroy
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
        Get
            Return MyBase.NoDestroy
        End Get
    End Property
End Class
