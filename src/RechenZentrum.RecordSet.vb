' Forwards each record-set operation of RechenZentrum to a remote object through ClntOrbHelper.
' None of these members keeps data of its own, so each one is a single round trip. Every call
' passes the [CheckRef] value, the remote member name, a static array of parameter names and the
' arguments in that same order, then returns whatever the helper gives back. Property accessors
' send get_ or put_ prefixed names, while plain methods send their own name. A PCSVBException from
' the helper becomes a COMException carrying its description and a shifted error code. Any other
' exception passes through untouched, and no call order is checked on this side.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class RechenZentrum
    Inherits IXRORIOObject
    Implements IRechenZentrum


#Region "Functions"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Schliesst das Objekt
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Sub CloseObject() Implements IRechenZentrum.CloseObject
        ' Because the array is Static, it is built once per instance and reused on later calls; it
        ' is empty because no arguments follow in the call below.
        Static ots As String() = {}
        Try
            ' Only the helper call sits inside Try, so only a PCSVBException raised there is
            ' translated; anything thrown elsewhere keeps its own type.
            ClntOrbHelper.prc_([CheckRef], "CloseObject", ots)
        Catch p_error As PCSVBException
            ' The COMException code is the fixed base -2146828288 plus the remote error number, so
            ' number 5 becomes -2146828283 and number 0 gives the bare base; callers reading
            ' ErrorCode see that sum, not the original number.
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Initialisiert das Recordset
    ''' </summary>
    ''' <param name="sWhere">
    '''     [Optional]
    '''     DbCondition: Selektionsbereich.
    ''' </param>
    ''' <param name="sSortedBy">
    '''     [Optional]
    '''     String: Sortierreihenfolge.
    ''' </param>
    ''' <param name="bNoReadFirst">
    '''     [Optional]
    '''     Boolean
    ''' </param>
    ''' --------------------------------------------------------------------------------
    Public Sub OpenRecordSet(
            Optional ByVal sWhere As Object = Nothing,
            Optional ByVal sSortedBy As Object = Nothing,
            Optional ByVal bNoReadFirst As Object = Nothing) Implements IRechenZentrum.OpenRecordSet
        ' The three names are listed in the same order as the three arguments that follow in the
        ' call, so renaming or reordering a parameter means changing this array to match.
        Static ots As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' Omitted optional arguments are still Nothing here and are forwarded as Nothing, so
            ' this side gives no meaning to an absent filter, sort order or bNoReadFirst flag. The
            ' Object types let any value through without conversion.
            ClntOrbHelper.prc_vvvvvv([CheckRef], "OpenRecordSet", ots, sWhere, sSortedBy, bNoReadFirst)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Schliesst das Recordset
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Sub CloseRecordSet() Implements IRechenZentrum.CloseRecordSet
        ' This is a separate empty array from the one in CloseObject, since each Static local
        ' belongs to its own method.
        Static ots As String() = {}
        Try
            ' Only the remote name differs from CloseObject. Nothing local is cleared because
            ' nothing is kept, so calling this twice simply makes two remote calls.
            ClntOrbHelper.prc_([CheckRef], "CloseRecordSet", ots)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liefert die anzahl Felder einer Objektliste
    ''' </summary>
    ''' <returns>
    '''     Integer
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function ObjektLeseFelderAnzahl() As Integer Implements IRechenZentrum.ObjektLeseFelderAnzahl
        Static ots As String() = {}
        Dim res As Integer
        Try
            ' The field count is not cached: each call is a new round trip, and two calls can
            ' return different numbers if the remote result changes in between.
            res = ClntOrbHelper.fnl_([CheckRef], "ObjektLeseFelderAnzahl", ots)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        ' This line is only reached when the helper returned normally, since every PCSVBException
        ' is rethrown above, so a failed call never returns the default value of res.
        Return res
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liefert die anzahl Felder zum Schreiben einer Objektliste
    ''' </summary>
    ''' <returns>
    '''     Integer
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements IRechenZentrum.ObjektSchreibFelderAnzahl
        Static ots As String() = {}
        Dim res As Integer
        Try
            ' This follows the same pattern as ObjektLeseFelderAnzahl but sends
            ' ObjektSchreibFelderAnzahl, so the read and write counts are fetched separately and
            ' need not agree.
            res = ClntOrbHelper.fnl_([CheckRef], "ObjektSchreibFelderAnzahl", ots)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        Return res
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liest/Schreibt einen Datenbankdatensatz
    ''' </summary>
    ''' <param name="sFelder">
    '''     IList
    ''' </param>
    ''' <value>
    '''     Object
    ''' </value>
    ''' <returns>
    '''     Object: einen vom Client lesbaren abgekürzten Objekt-Handle
    '''             also eine kompakte Schreibweise des Keys
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IRechenZentrum.RecordSet
        Get
            ' The getter and setter each keep their own Static array.
            Static ots As String() = {"sFelder"}
            Dim res As Object
            Try
                ' The indexed getter sends get_RecordSet with sFelder as its only argument, so
                ' every read of RecordSet(x) is one remote call.
                res = ClntOrbHelper.fnv_vv([CheckRef], "get_RecordSet", ots, sFelder)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
        Set(ByVal value As Object)
            ' The setter's list puts "value" after "sFelder", matching the order in which the two
            ' arguments are passed below.
            Static ots As String() = {"sFelder", "value"}
            Try
                ' Assigning RecordSet(x) = y sends sFelder first and the new value second under
                ' put_RecordSet. Neither value is checked locally before sending.
                ClntOrbHelper.prc_vvvv([CheckRef], "put_RecordSet", ots, sFelder, value)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
        End Set
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liest einen Datenbankdatensatz
    ''' </summary>
    ''' <param name="sFelder">
    '''     [Optional]
    '''     IList
    ''' </param>
    ''' <returns>
    '''     Object: einen vom Client lesbaren abgekürzten Objekt-Handle
    '''             also eine kompakte Schreibweise des Keys
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IRechenZentrum.Objekt
        Static ots As String() = {"sFelder"}
        Dim res As Object
        Try
            ' This uses the same helper variant and argument shape as the RecordSet getter but
            ' sends the name Objekt. When sFelder is omitted, Nothing is sent.
            res = ClntOrbHelper.fnv_vv([CheckRef], "Objekt", ots, sFelder)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        Return res
    End Function
#End Region

#Region "Properties"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get Liste
    ''' </summary>
    ''' <value>
    '''     Object: einen vom Client lesbaren abgekürzten Objekt-Handle
    '''             also eine kompakte Schreibweise des Keys
    ''' </value>
    ''' <returns>
    '''     Object
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property Liste() As Object Implements IRechenZentrum.Liste
        Get
            Static ots As String() = {}
            Dim res As Object
            Try
                ' Liste takes no arguments and returns the untyped Object the helper produced, so
                ' callers must convert the result themselves.
                res = ClntOrbHelper.fnv_([CheckRef], "get_Liste", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liest eine Datenbankfeld
    ''' </summary>
    ''' <param name="Feld">
    '''     String: Name DB-Feld
    ''' </param>
    ''' <param name="Where">
    '''     String: Key
    ''' </param>
    ''' <returns>
    '''     Object
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IRechenZentrum.FeldLesen
        ' The names Feld and Where match the two arguments below, in that order.
        Static ots As String() = {"Feld", "Where"}
        Dim res As Object
        Try
            ' Feld is declared ByRef and handed straight on, so if the helper writes to its
            ' matching parameter, the caller's variable sees the change. Where is passed ByVal, so
            ' the caller's string cannot be replaced.
            res = ClntOrbHelper.fnv_rsvs([CheckRef], "FeldLesen", ots, Feld, Where)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        Return res
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liest die ersten Felder im Datensatz in einem IList
    ''' </summary>
    ''' <param name="Felder">
    '''     Object: IList
    ''' </param>
    ''' <param name="Where">
    '''     String: Key
    ''' </param>
    ''' <returns>
    '''     Object: IList
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IRechenZentrum.FelderLesen
        Static ots As String() = {"Felder", "Where"}
        Dim res As Object
        Try
            ' FelderLesen and RecordSetLesen share this exact call shape and differ only in the
            ' remote name string. Swapping the strings would swap their behaviour without any
            ' compile-time error.
            res = ClntOrbHelper.fnv_vvvs([CheckRef], "FelderLesen", ots, Felder, Where)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        Return res
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Liest Datenbankfelder in einem IList
    ''' </summary>
    ''' <param name="Felder">
    '''     Object: IList
    ''' </param>
    ''' <param name="Where">
    '''     String: Key
    ''' </param>
    ''' <returns>
    '''     Object: IList
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IRechenZentrum.RecordSetLesen
        Static ots As String() = {"Felder", "Where"}
        Dim res As Object
        Try
            ' Apart from the remote name RecordSetLesen, this is identical to the FelderLesen
            ' call; both return an untyped Object that the caller must convert.
            res = ClntOrbHelper.fnv_vvvs([CheckRef], "RecordSetLesen", ots, Felder, Where)
        Catch p_error As PCSVBException
            Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
        End Try
        Return res
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get/Set AbsolutePosition
    ''' </summary>
    ''' <value>
    '''     Integer: Aktueller Recordsetindex
    ''' </value>
    ''' <returns>
    '''     Integer
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Property AbsolutePosition() As Integer Implements IRechenZentrum.AbsolutePosition
        Get
            Static ots As String() = {}
            Dim res As Integer
            Try
                ' Reading and writing the position are separate remote calls, get_AbsolutePosition
                ' and put_AbsolutePosition, so a read right after a write is a second round trip
                ' rather than a local echo.
                res = ClntOrbHelper.fnl_([CheckRef], "get_AbsolutePosition", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
        Set(ByVal value As Integer)
            ' The setter's array holds only "value", the implicit parameter of Set, which is the
            ' single argument sent below.
            Static ots As String() = {"value"}
            Try
                ' The Integer is passed on as given, with no range check against Count on this
                ' side.
                ClntOrbHelper.prc_vl([CheckRef], "put_AbsolutePosition", ots, value)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
        End Set
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get BOF
    ''' </summary>
    ''' <value>
    '''     Boolean
    ''' </value>
    ''' <returns>
    '''     Boolean
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property BOF() As Boolean Implements IRechenZentrum.BOF
        Get
            Static ots As String() = {}
            Dim res As Boolean
            Try
                ' BOF and EOF each make their own remote call, so a loop that tests one of them
                ' before every step costs one round trip per test.
                res = ClntOrbHelper.fnb_([CheckRef], "get_BOF", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get Count
    ''' </summary>
    ''' <value>
    '''     Integer: Anzahl Datensätze
    ''' </value>
    ''' <returns>
    '''     Integer
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property Count() As Integer Implements IRechenZentrum.Count
        Get
            Static ots As String() = {}
            Dim res As Integer
            Try
                ' Count is fetched fresh on each access. Used as a For loop bound it is read once,
                ' because VB evaluates the bound once; in a While or Do condition it is read again
                ' on every iteration.
                res = ClntOrbHelper.fnl_([CheckRef], "get_Count", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get EOF
    ''' </summary>
    ''' <value>
    '''     Boolean
    ''' </value>
    ''' <returns>
    '''     Boolean
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property EOF() As Boolean Implements IRechenZentrum.EOF
        Get
            Static ots As String() = {}
            Dim res As Boolean
            Try
                ' This has the same shape as BOF but sends get_EOF; neither flag is derived from
                ' AbsolutePosition or Count locally.
                res = ClntOrbHelper.fnb_([CheckRef], "get_EOF", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get LockEdits
    ''' </summary>
    ''' <value>
    '''     Boolean
    ''' </value>
    ''' <returns>
    '''     Boolean
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property LockEdits() As Boolean Implements IRechenZentrum.LockEdits
        Get
            Static ots As String() = {}
            Dim res As Boolean
            Try
                ' Only get_LockEdits is ever sent, so this object offers no way to change the
                ' value.
                res = ClntOrbHelper.fnb_([CheckRef], "get_LockEdits", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get NameEnvironment
    ''' </summary>
    ''' <value>
    '''     String
    ''' </value>
    ''' <returns>
    '''     String
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property NameEnvironment() As String Implements IRechenZentrum.NameEnvironment
        Get
            Static ots As String() = {}
            Dim res As String
            Try
                ' NameEnvironment, NameConnection and NameRecordSet share one helper variant and
                ' differ only in the get_ name they send; each read is its own round trip.
                res = ClntOrbHelper.fns_([CheckRef], "get_NameEnvironment", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get NameConnection
    ''' </summary>
    ''' <value>
    '''     String
    ''' </value>
    ''' <returns>
    '''     String
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property NameConnection() As String Implements IRechenZentrum.NameConnection
        Get
            Static ots As String() = {}
            Dim res As String
            Try
                ' The String is returned exactly as the helper delivers it, with no trimming or
                ' defaulting applied here.
                res = ClntOrbHelper.fns_([CheckRef], "get_NameConnection", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get NameRecordSet
    ''' </summary>
    ''' <value>
    '''     String
    ''' </value>
    ''' <returns>
    '''     String
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public ReadOnly Property NameRecordSet() As String Implements IRechenZentrum.NameRecordSet
        Get
            Static ots As String() = {}
            Dim res As String
            Try
                ' This follows the same pattern as the other two Name properties, under
                ' get_NameRecordSet.
                res = ClntOrbHelper.fns_([CheckRef], "get_NameRecordSet", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
    End Property

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Get/Set PercentPosition
    ''' </summary>
    ''' <value>
    '''     Single
    ''' </value>
    ''' <returns>
    '''     Single
    ''' </returns>
    ''' --------------------------------------------------------------------------------
    Public Property PercentPosition() As Single Implements IRechenZentrum.PercentPosition
        Get
            Static ots As String() = {}
            Dim res As Single
            Try
                ' The position travels as a Single, and this side does no rounding, so 50.5 is
                ' returned as 50.5 if the helper delivers it that way.
                res = ClntOrbHelper.fnf_([CheckRef], "get_PercentPosition", ots)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
            Return res
        End Get
        Set(ByVal value As Single)
            Static ots As String() = {"value"}
            Try
                ' This mirrors the AbsolutePosition setter but uses the Single variant of the
                ' helper. The value is not clamped or validated here.
                ClntOrbHelper.prc_vf([CheckRef], "put_PercentPosition", ots, value)
            Catch p_error As PCSVBException
                Throw New COMException(p_error.p_description, -2146828288 + p_error.number)
            End Try
        End Set
    End Property
#End Region

End Class
