' Exposes a remote record-set object through ordinary VB members. Each method and property getter
' or setter forwards its call to ClntOrbHelper, passing the reference from CheckRef(), the remote
' member name, a Static array of parameter names, and the argument values in the same order.
' Properties use "get_" and "put_" prefixes on the remote name, while methods send their plain
' name. Any PCSVBException raised during the forward is turned into a COMException, so callers
' only ever see the COM error form.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class KrankenhausKontakt
    Inherits IXRORIOObject

    ''' <summary>
    ''' sFelder has no declared type, so it is an Object; when omitted it is sent as Nothing, and
    ''' the remote side decides what that means.
    ''' </summary>
    Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object
        ' A Static local is built once per instance for this method rather than on every call, and
        ' its entries must match the order of the arguments passed to the helper.
        Static sNames As String() = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            ' The HRESULT is the fixed base plus the exception's number; for example, number 5
            ' gives -2146828288 + 5 = -2146828283, and the description text is carried over
            ' unchanged.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends the session id as a String, unlike the untyped Optional parameters elsewhere in this
    ''' class.
    ''' </summary>
    Sub OpenObject(ByVal sSessionId As String)
        Static sNames As String() = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Sub CloseObject()
        ' An empty name array goes with a call that passes no arguments after the name array.
        Static sNames As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are untyped Optionals defaulting to Nothing, so any mix of them can be
    ''' left out and is still passed along positionally.
    ''' </summary>
    Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing)
        Static sNames As String() = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Sub CloseRecordSet()
        Static sNames As String() = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The helper's result is assigned to the function name, which makes it the return value; an
    ''' exception skips the assignment and is rethrown as a COMException.
    ''' </summary>
    Function ObjektLeseFelderAnzahl() As Integer
        Static sNames As String() = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Function ObjektSchreibFelderAnzahl() As Integer
        Static sNames As String() = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' A parameterised property: the field selector sFelder travels with both the read and the
    ''' write, so reads and writes with different selectors are separate remote calls.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object
        Set(ByVal value As Object)
            ' The setter lists two names because both the selector and the assigned value are
            ' sent, selector first.
            Static sNames As String() = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            ' The getter's own Static array lists only the selector, since nothing is written.
            Static sNames As String() = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Function Objekt(Optional ByVal sFelder = Nothing) As Object
        Static sNames As String() = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Read-only and takes no arguments; the result comes back untyped as Object.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sNames As String() = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is taken ByRef and handed to the helper as is, while Where is passed by value.
    ''' </summary>
    Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sNames As String() = {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Felders is untyped, so the caller may pass whatever shape the remote side accepts; the call
    ''' pattern is the same as RecordSetLesen, which differs only in the remote name.
    ''' </summary>
    Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames As String() = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames As String() = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Reading and writing the position are two separate remote calls, "get_AbsolutePosition" and
    ''' "put_AbsolutePosition"; neither caches the value locally.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static sNames As String() = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames As String() = {"value"}
            Try
                ' The new position is sent as-is, with no range check on this side.
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Boolean comes straight from the remote getter, with nothing combined or cached here.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static sNames As String() = {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each read of Count makes a fresh remote call, so reading it inside a loop repeats the round
    ''' trip every time.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static sNames As String() = {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean
        Get
            Static sNames As String() = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static sNames As String() = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet below all follow the same read-only String
    ''' pattern and differ only in the remote getter they name.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static sNames As String() = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameConnection() As String
        Get
            Static sNames As String() = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property NameRecordSet() As String
        Get
            Static sNames As String() = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property


End Class
