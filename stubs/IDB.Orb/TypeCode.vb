' Stand-in for the ORB library IDB.Orb (not the real product): type codes, kept by the ORB by
' repository id, and the Any that holds values of a type code, as the type classes in
' src/CorbaClient.vb and src/IXRORIOTypes.vb use them.

''' <summary>Kinds of type codes (numbered as the CORBA TCKind).</summary>
Public Enum CBType
    TCK_SHORT = 2
    TCK_LONG = 3
    TCK_FLOAT = 6
    TCK_DOUBLE = 7
    TCK_BOOLEAN = 8
    TCK_OCTET = 10
    TCK_OBJREF = 14
    TCK_STRUCT = 15
    TCK_UNION = 16
    TCK_ENUM = 17
    TCK_STRING = 18
    TCK_SEQUENCE = 19
    TCK_ALIAS = 21
    TCK_EXCEPT = 22
End Enum

Public Class TypeCode
    Private ReadOnly _orb As OrbImpl
    Friend Kind As CBType
    Friend ReadOnly Id As String
    Friend Name As String
    Friend Defined As Boolean = True        ' False while a createRecursiveTc placeholder
    Friend Bound As Integer                 ' string and sequence
    Friend ContentType As TypeCode          ' sequence element, alias original
    Friend EnumMembers As StringSeq
    Friend StructMembers As CBStructMemberSeq
    Friend UnionMembers As CBUnionMemberSeq
    Friend DiscriminatorType As TypeCode

    Friend Sub New(orb As OrbImpl, kind As CBType, id As String, name As String)
        _orb = orb
        Me.Kind = kind
        Me.Id = id
        Me.Name = name
    End Sub

    ''' <summary>The bound of a string or sequence type; 0 means unbounded.</summary>
    Public Function Length() As Integer
        Return Bound
    End Function

    Public Sub setRecTc2StructTc(sName As String, aMembers As CBStructMemberSeq)
        Define(CBType.TCK_STRUCT, sName)
        StructMembers = aMembers
    End Sub

    Public Sub setRecTc2ExceptionTc(sName As String, aMembers As CBStructMemberSeq)
        Define(CBType.TCK_EXCEPT, sName)
        StructMembers = aMembers
    End Sub

    Public Sub setRecTc2UnionTc(sName As String, oDiscriminatorTc As TypeCode, aMembers As CBUnionMemberSeq)
        Define(CBType.TCK_UNION, sName)
        DiscriminatorType = oDiscriminatorTc
        UnionMembers = aMembers
    End Sub

    Private Sub Define(eKind As CBType, sName As String)
        Kind = eKind
        Name = sName
        Defined = True
    End Sub

    ''' <summary>Removes the type code from the ORB's registry.</summary>
    Public Sub destroy()
        If Id <> "" Then _orb.Unregister(Me)
    End Sub

    ''' <summary>The type with aliases resolved.</summary>
    Friend Function OrigType() As TypeCode
        Dim oTc As TypeCode = Me
        While oTc.Kind = CBType.TCK_ALIAS
            oTc = oTc.ContentType
        End While
        Return oTc
    End Function

    ''' <summary>The type of component i of a value of this type.</summary>
    Friend Function ComponentType(i As Integer) As TypeCode
        Dim oTc As TypeCode = OrigType()
        If oTc.Kind = CBType.TCK_SEQUENCE Then Return oTc.ContentType
        If oTc.StructMembers IsNot Nothing AndAlso i < oTc.StructMembers.Length Then Return oTc.StructMembers(i).p_type
        Return Nothing
    End Function
End Class

Public Class CBStructMember
    Public name As String
    Public p_type As TypeCode
End Class

Public Class CBUnionMember
    Public label As Any
    Public name As String
    Public p_type As TypeCode
End Class

''' <summary>A sequence of T whose Length can be set, indexed from 0.</summary>
Public Class Seq(Of T)
    Private _items As T() = {}

    Public Property Length As Integer
        Get
            Return _items.Length
        End Get
        Set(value As Integer)
            ReDim Preserve _items(value - 1)
        End Set
    End Property

    Default Public Property Item(index As Integer) As T
        Get
            Return _items(index)
        End Get
        Set(value As T)
            _items(index) = value
        End Set
    End Property
End Class

Public Class CBStructMemberSeq : Inherits Seq(Of CBStructMember)
End Class

Public Class CBUnionMemberSeq : Inherits Seq(Of CBUnionMember)
End Class

Public Class StringSeq : Inherits Seq(Of String)
End Class

''' <summary>
''' A value of a type code: its components (struct members, sequence elements, or the one value of
''' a simple type) in order, with a position that insert*/get*/currentComponent work at.
''' </summary>
Public Class Any
    Private ReadOnly _type As TypeCode
    Private ReadOnly _values As New List(Of Object)
    Private _pos As Integer

    Public Sub New(oTc As TypeCode)
        _type = oTc
    End Sub

    Private Sub Put(value As Object)
        While _values.Count <= _pos
            _values.Add(Nothing)
        End While
        _values(_pos) = value
    End Sub

    Private Function Current() As Object
        If _pos < _values.Count Then Return _values(_pos)
        Throw New BadParamException(0, 0, "no value at position " & _pos)
    End Function

    ''' <summary>Sets the value of an enum Any (the enumerator's index).</summary>
    Public Sub enumSetAsUlong(lValue As Integer)
        Put(lValue)
    End Sub

    Public Sub insertDouble(dValue As Double)
        Put(dValue)
    End Sub

    Public Sub insertLong(lValue As Integer)
        Put(lValue)
    End Sub

    Public Sub insertString(sValue As String)
        Put(sValue)
    End Sub

    Public Function getDouble() As Double
        Return CDbl(Current())
    End Function

    Public Function getLong() As Integer
        Return CInt(Current())
    End Function

    Public Function getString() As String
        Return CStr(Current())
    End Function

    Public Sub nextPos()
        _pos += 1
    End Sub

    Public Sub rewind()
        _pos = 0
    End Sub

    ''' <summary>The component at the position as an Any of its own type (made on first use).</summary>
    Public Function currentComponent() As Any
        If _pos >= _values.Count OrElse Not TypeOf _values(_pos) Is Any Then
            Put(New Any(_type.ComponentType(_pos)))
        End If
        Return DirectCast(_values(_pos), Any)
    End Function

    Public Sub seqSetLength(lLength As Integer)
        While _values.Count > lLength
            _values.RemoveAt(_values.Count - 1)
        End While
        While _values.Count < lLength
            _values.Add(Nothing)
        End While
    End Sub

    Public Function seqGetLength() As Integer
        Return _values.Count
    End Function

    ''' <summary>The Any's type code with aliases resolved.</summary>
    Public Function getOrigType() As TypeCode
        Return _type.OrigType()
    End Function
End Class
