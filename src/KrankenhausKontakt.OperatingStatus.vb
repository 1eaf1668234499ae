' Exposes a restart timestamp, status flags and text fields of a contact object whose values live
' on the remote side, so no property keeps local state. Each getter and setter calls CheckRef()
' for the target reference and passes it, an operation name of the form get_X or put_X and an
' argument-name array to a ClntOrbHelper call chosen by the value type. Any
' IXRORIOVb.PCSVBException from that call is rethrown as a COMException, so COM clients see an
' HRESULT instead of the library's exception type. No property depends on another, so they can be
' used in any order.
Imports System.Runtime.InteropServices
Imports vb = Microsoft.VisualBasic
Imports IXRORIOComProxy
Imports IXRORIOVb.Konstanten
Imports at.ixrorio.pcsobjects.typenlib

Partial Public NotInheritable Class KrankenhausKontakt
    Inherits PCSObject
    Implements IKrankenhausKontakt


    ''' <summary>
    ''' The getter uses fnd_, the DateTime variant of the helper, and nothing is cached here, so
    ''' every read goes back to the remote object.
    ''' </summary>
    Public Property LetzterNeustart() As System.DateTime Implements IKrankenhausKontakt.LetzterNeustart
        Get

            ' An upper bound of -1 makes an empty array, which tells the helper that the getter
            ' sends no arguments; Static creates it once per instance and reuses it on later
            ' calls.
            Static fnArgTypes(-1) As String
            Try
                ' The remote side matches the operation name as a plain string, so renaming the
                ' property does not change it, and the compiler cannot catch a typo in it.
                Return ClntOrbHelper.fnd_(CheckRef(), "get_LetzterNeustart", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                ' -2146828288 is &H800A0000, the base for Visual Basic error HRESULTs, and
                ' eX.number is added to it, so a number of 5 becomes -2146828283 (&H800A0005);
                ' eX.p_description becomes the message, and exceptions of any other type pass
                ' through without being wrapped.
                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As System.DateTime)

            ' The single entry is the name for the one value that the put_ call sends.
            Static prArgTypes() As String = {"value"}
            Try
                ' prc_vd is the DateTime counterpart of fnd_ and returns nothing, and the setter
                ' updates no local field, so a failed call leaves no partial state in this object.
                ClntOrbHelper.prc_vd(CheckRef(), "put_LetzterNeustart", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The Boolean properties from here on follow the same pattern, with fnb_ for reads and prc_vb
    ''' for writes.
    ''' </summary>
    Public Property Sperrung() As Boolean Implements IKrankenhausKontakt.Sperrung
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Sperrung", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_Sperrung", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property SchlüsselOk() As Boolean Implements IKrankenhausKontakt.SchlüsselOk
        Get

            Static fnArgTypes(-1) As String
            Try
                ' The remote name spells the umlaut as ue (SchluesselOk) while the property keeps
                ' ü, so both the get_ and the put_ string must use the remote spelling.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_SchluesselOk", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_SchluesselOk", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property LizenzOk() As Boolean Implements IKrankenhausKontakt.LizenzOk
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_LizenzOk", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_LizenzOk", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property VerarbeitungOk() As Boolean Implements IKrankenhausKontakt.VerarbeitungOk
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_VerarbeitungOk", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_VerarbeitungOk", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property FehlOk() As Boolean Implements IKrankenhausKontakt.FehlOk
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_FehlOk", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_FehlOk", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property Gekündigt() As Boolean Implements IKrankenhausKontakt.Gekündigt
        Get

            Static fnArgTypes(-1) As String
            Try
                ' This uses the same transliteration as SchlüsselOk: Gekündigt maps to
                ' get_Gekuendigt and put_Gekuendigt.
                Return ClntOrbHelper.fnb_(CheckRef(), "get_Gekuendigt", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_Gekuendigt", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property AMBO() As Boolean Implements IKrankenhausKontakt.AMBO
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_AMBO", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_AMBO", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The string properties use fns_ and prc_vs, and their text passes through without any parsing
    ''' or formatting here.
    ''' </summary>
    Public Property BACKOZeiten() As String Implements IKrankenhausKontakt.BACKOZeiten
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_BACKOZeiten", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As String)

            Static prArgTypes() As String = {"value"}
            Try
                ' Value is forwarded as given, and a Nothing string reaches prc_vs without a
                ' check, so how it is sent is up to the helper.
                ClntOrbHelper.prc_vs(CheckRef(), "put_BACKOZeiten", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    Public Property VerarbeitungsInfo() As String Implements IKrankenhausKontakt.VerarbeitungsInfo
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_VerarbeitungsInfo", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As String)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_VerarbeitungsInfo", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Unlike LetzterNeustart, this property is typed String, so callers get whatever text the
    ''' remote side returns instead of a DateTime.
    ''' </summary>
    Public Property LetzterUpdate() As String Implements IKrankenhausKontakt.LetzterUpdate
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fns_(CheckRef(), "get_LetzterUpdate", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As String)

            Static prArgTypes() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_LetzterUpdate", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' To add a property, copy one of these blocks and change the interface member, both operation
    ''' names and the helper pair so they match the value type.
    ''' </summary>
    Public Property NurFehler() As Boolean Implements IKrankenhausKontakt.NurFehler
        Get

            Static fnArgTypes(-1) As String
            Try
                Return ClntOrbHelper.fnb_(CheckRef(), "get_NurFehler", fnArgTypes)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)

            Static prArgTypes() As String = {"value"}
            Try
                ' A failed put_ is reported with the same HRESULT scheme as a failed read, so the
                ' HRESULT alone does not show whether a get or a put failed.
                ClntOrbHelper.prc_vb(CheckRef(), "put_NurFehler", prArgTypes, Value)
            Catch eX As IXRORIOVb.PCSVBException

                Throw New COMException(eX.p_description, -2146828288 + eX.number)
            End Try
        End Set
    End Property
End Class
