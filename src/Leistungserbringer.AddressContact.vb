' Exposes the address and contact data of a Leistungserbringer as string properties: IK, name,
' street, postal code, city, phone, note, and the contact person with their direct line, phone and
' fax. No value is stored in this class. Every getter passes CheckRef() and a "get_" operation
' name to ClntOrbHelper.fns_ and returns its string, and every setter passes a "put_" name, the
' parameter-name list {"value"} and the new value to ClntOrbHelper.prc_vs. Each read and write is
' therefore its own helper call, and any PCSVBException it raises reaches the caller as a
' COMException.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Leistungserbringer
    Inherits PCSObject
    Implements ILeistungserbringer

#Region "Leistungserbringer"

#Region "BenutzerModifiziert"
    ''' <summary>letzter benutzer der die extension modifiziert hat</summary>
    Public ReadOnly Property BenutzerModifiziert() As String
        Get
            ' Static keeps this empty parameter-name array alive across calls on the same
            ' instance, so it is allocated once and not on every read; it is empty because the get
            ' operation takes no named arguments.
            Static asCVB As String() = New String() {}
            Try
                ' CheckRef() is evaluated before the helper runs and supplies its first argument;
                ' the operation is selected only by this string, so a typo compiles fine and fails
                ' only at run time.
                Return ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", asCVB)
            Catch ex As PCSVBException
                ' The COMException's HRESULT is vbObjectError (&H80040000) plus the helper's error
                ' number, e.g. number 12 gives &H8004000C, and its message is p_description; the
                ' PCSVBException is not attached as an inner exception, so its stack trace ends
                ' here.
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
    End Property
#End Region
#Region "IK"
    ''' <summary>ik der Netz</summary>
    Public Property IK() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The string from the helper is returned as is, with no trimming or format check
                ' on the IK.
                Return ClntOrbHelper.fns_(CheckRef(), "get_IK", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            ' The single name "value" pairs with the one value argument given to prc_vs; names and
            ' arguments must stay in step if a setter ever passes more than one.
            Static asCVB As String() = New String() {"value"}
            Try
                ' Nothing, empty or over-long strings are passed unchanged to put_IK; this setter
                ' applies no rule of its own.
                ClntOrbHelper.prc_vs(CheckRef(), "put_IK", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "Name"
    ''' <summary>name des leistungserbringers z.b. für Netz</summary>
    Public Property Name() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' Each read asks the helper again, so two reads in a row can differ if the value
                ' changed elsewhere in between.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Name", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' When put_Name fails, the caller only sees the COMException; no local state is
                ' touched either way.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Name", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "Straße"
    ''' <summary>straße des leistungserbringers</summary>
    Public Property Straße() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The property is spelled Straße, but its operation names use the ASCII form
                ' "Strasse"; this string must not be derived from the property name.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Strasse", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' The same "Strasse" spelling applies to the write; renaming this pair to match
                ' the property would break the mapping.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Strasse", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "PLZ"
    ''' <summary>postleitzahl des leistungserbringers</summary>
    Public Property PLZ() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The postal code is a String, so a value such as 01067 keeps its leading zero; a
                ' numeric type would lose it.
                Return ClntOrbHelper.fns_(CheckRef(), "get_PLZ", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' There is no length or digit check, so "ABC" is forwarded as readily as a
                ' five-digit code.
                ClntOrbHelper.prc_vs(CheckRef(), "put_PLZ", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "Ort"
    ''' <summary>ort des leistungserbringers</summary>
    Public Property Ort() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The city is read with the same call shape as the other getters, and only the
                ' operation name differs.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Ort", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Ort", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "Telefon"
    ''' <summary>telefon des leistungserbringers</summary>
    Public Property Telefon() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' Phone numbers are plain text here, e.g. "+49 30 123" keeps its plus sign and
                ' spaces, since no normalisation happens in this class.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Telefon", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' Whatever text the caller gives is sent to put_Telefon exactly as typed.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Telefon", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "Hinweis"
    ''' <summary>zusätzlicher Information zum leistungserbringer</summary>
    Public Property Hinweis() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The note is free text and is returned without any length limit applied here.
                Return ClntOrbHelper.fns_(CheckRef(), "get_Hinweis", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Hinweis", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "AnsprechPartner"
    ''' <summary>name des Ansprechpartners im Netz vom leistungserbringer </summary>
    Public Property AnsprechPartner() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' This operation name keeps the capital P of AnsprechPartner, unlike the
                ' "Ansprechpartner..." operations below; copy each string exactly and do not build
                ' it from a pattern.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechPartner", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' The same capital P spelling as the getter is used on write; changing the case on
                ' one side only would split read and write.
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechPartner", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "AnsprechpartnerDirektruf"
    ''' <summary>Rufnummer des Ansprechpartners im Netz vom leistungserbringer</summary>
    Public Property AnsprechpartnerDirektruf() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The direct line of the contact person is a separate operation from
                ' AnsprechpartnerTelefon, so both can hold different numbers.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerDirektruf", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "AnsprechpartnerTelefon"
    ''' <summary>Telefon des Ansprechpartners im Netz vom leistungserbringer</summary>
    Public Property AnsprechpartnerTelefon() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The contact's phone is fetched on its own call, so reading all contact fields
                ' costs one helper call per field.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerTelefon", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region
#Region "AnsprechpartnerFax"
    ''' <summary>Fax des Ansprechpartners im Netz vom leistungserbringer</summary>
    Public Property AnsprechpartnerFax() As String
        Get
            Static asCVB As String() = New String() {}
            Try
                ' The fax number is returned as text, like all other fields in this class.
                Return ClntOrbHelper.fns_(CheckRef(), "get_AnsprechpartnerFax", asCVB)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asCVB As String() = New String() {"value"}
            Try
                ' This is the last of the setters, and like the others it only forwards the value
                ' and rethrows errors as COMException.
                ClntOrbHelper.prc_vs(CheckRef(), "put_AnsprechpartnerFax", asCVB, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, vbObjectError + ex.number)
            End Try
        End Set
    End Property
#End Region

#End Region

End Class
