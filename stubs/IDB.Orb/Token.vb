' Stand-in for the ORB library IDB.Orb (not the real product): what a Stream carries.
' A stream is a list of tokens in the order they were written; the stand-in server reads and
' writes the same tokens.

Friend Enum TokenKind
    Value        ' a plain value written by write<Type> (Value holds the .NET value)
    Null         ' writeNull
    StructStart  ' writeStructStart
    StructEnd    ' writeStructEnd
    SeqStart     ' writeSeqStart (Value holds the count as Integer)
    SeqEnd       ' writeSeqEnd
    Dynamic      ' a value of the stand-in server whose wire form the reader chooses
End Enum

Friend Class Token
    Public Kind As TokenKind
    Public Label As String
    Public Value As Object

    Public Sub New(kind As TokenKind, label As String, Optional value As Object = Nothing)
        Me.Kind = kind
        Me.Label = If(label, "")
        Me.Value = value
    End Sub
End Class
