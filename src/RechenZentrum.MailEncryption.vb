' Members that forward every property read, property write and method call of this class to a
' remote object instead of keeping values locally. Each one gets the target from CheckRef(), names
' the remote operation with a string, and passes it to a ClntOrbHelper routine. Getters use get_X,
' setters use put_X and methods use their own name. A static array of parameter names goes with
' each call, followed by the argument values in the same order. Any PCSVBException raised during
' the call is rethrown as a COMException, so callers through IRechenZentrum only ever see
' COM-style errors.
Imports System.Runtime.InteropServices
Imports IDB

Partial Public NotInheritable Class RechenZentrum
    Inherits IXRORIOObject
    Implements IRechenZentrum

    Public Property HinweisText() As Object Implements IRechenZentrum.HinweisText
        Get
            ' The array is empty because the getter sends no argument values, and Static makes it
            ' built once and reused on later reads rather than allocated on each call.
            Static sm_saFields As String() = New String(-1) {}
            Try
                ' Each read is a fresh remote call through the reference from CheckRef(), and the
                ' Object result is returned exactly as the helper gives it.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_HinweisText", sm_saFields)
            Catch exc As PCSVBException
                ' The remote error number is added to the fixed base -2146828288, so error 5, for
                ' example, surfaces as HResult -2146828283, and the remote description becomes the
                ' message; the PCSVBException is not attached as inner exception.
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The single name "value" pairs with the one value passed after it in the call below;
            ' names and values have to stay in the same order and count.
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_HinweisText", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' designates an String
    ''' </summary>
    Public Property SMTPUser() As String Implements IRechenZentrum.SMTPUser
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                ' String properties go through fns_ and hand back its result directly as String,
                ' while Object properties such as HinweisText use fnv_.
                Return ClntOrbHelper.fns_(CheckRef(), "get_SMTPUser", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_SMTPUser", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' designates an String
    ''' </summary>
    Public Property SMTPPasswort() As String Implements IRechenZentrum.SMTPPasswort
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_SMTPPasswort", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_SMTPPasswort", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' designates an String
    ''' </summary>
    Public Property IMAPUser() As String Implements IRechenZentrum.IMAPUser
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IMAPUser", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IMAPUser", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' designates an String
    ''' </summary>
    Public Property IMAPPasswort() As String Implements IRechenZentrum.IMAPPasswort
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_IMAPPasswort", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_IMAPPasswort", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    Public Property Verschlüsselung() As Object Implements IRechenZentrum.Verschlüsselung
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                ' The remote operation spells ü as ue, so renaming the property must leave this
                ' string untouched; the same holds for every umlaut member below, whose remote
                ' names differ from their local ones.
                Return ClntOrbHelper.fnv_(CheckRef(), "get_Verschluesselung", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As Object)
            Static sm_saFields() As String = New String() {"value"}
            Try
                ClntOrbHelper.prc_vv(CheckRef(), "put_Verschluesselung", sm_saFields, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default indexer that implements IRechenZentrum.Item under the local name Feld, so a caller
    ''' can read or write a field by name with the object's own indexing syntax.
    ''' </summary>
    Default Public Overloads Property Feld(ByVal sFeldName As String) As Object Implements IRechenZentrum.Item
        Get
            Static sm_saFields As String() = New String() {"sFeldName"}
            Try
                Return ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sm_saFields, sFeldName)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter sends two names in argument order, the field name first and then the new
            ' value, matching the order of the values passed to prc_vsvv.
            Static sm_saFields() As String = New String() {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sm_saFields, sFeldName, value)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so only a get_ operation is forwarded and no put_ counterpart is defined for it
    ''' here.
    ''' </summary>
    Public Overloads ReadOnly Property ObjektKennung() As Object Implements IRechenZentrum.ObjektKennung
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' designates an String
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IRechenZentrum.ObjektEintrag
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien() As Object Implements IRechenZentrum.ObjektKriterien
        Get
            Static sm_saFields As String() = New String(-1) {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sm_saFields)
            Catch exc As PCSVBException
                Throw New COMException(exc.p_description, -2146828288 + exc.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' When the caller omits sFelder, Nothing is still sent under the name sFelder, so the remote
    ''' operation always receives this argument.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IRechenZentrum.RecordSetAusgabe
        Static sm_saFields As String() = New String() {"sFelder"}
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sm_saFields, sFelder)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Function

    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array) Implements IRechenZentrum.ZertifikatSchlüsselAusDateiEinlesen
        Static sm_saFields As String() = New String() {"vDateiInhalt"}
        Try
            ' The array arrives ByRef and is handed to the helper as is, with vDateiInhalt as the
            ' only parameter name.
            ClntOrbHelper.prc_ray(CheckRef(), "ZertifikatSchluesselAusDateiEinlesen", sm_saFields, vDateiInhalt)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Overloads Sub SchlüsselAbholen() Implements IRechenZentrum.SchlüsselAbholen
        Static sm_saFields As String() = New String(-1) {}
        Try
            ' Parameterless remote actions send an empty name array and no values; failures come
            ' back as COMException like every other member.
            ClntOrbHelper.prc_(CheckRef(), "SchluesselAbholen", sm_saFields)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Overloads Sub SchlüsselBeantragen() Implements IRechenZentrum.SchlüsselBeantragen
        Static sm_saFields As String() = New String(-1) {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "SchluesselBeantragen", sm_saFields)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Overloads Sub CoCoNetSchlüsselÜbernehmen() Implements IRechenZentrum.CoCoNetSchlüsselÜbernehmen
        Static sm_saFields As String() = New String(-1) {}
        Try
            ' Here Ü becomes Ue and ü becomes ue in the remote name, which must be kept in sync
            ' with the remote side, not with the local method name.
            ClntOrbHelper.prc_(CheckRef(), "CoCoNetSchluesselUebernehmen", sm_saFields)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub

    Public Sub OpenObject(ByVal sSessionId As String) Implements IRechenZentrum.OpenObject
        Static sm_saFields As String() = New String() {"sSessionId"}
        Try
            ' The session id is sent as the one string argument under the name sSessionId; nothing
            ' here checks it for empty or Nothing before the call.
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sm_saFields, sSessionId)
        Catch exc As PCSVBException
            Throw New COMException(exc.p_description, -2146828288 + exc.number)
        End Try
    End Sub
End Class
