' Holds two growable sequence containers used for marshalling. One holds PCSVBVariant values and
' the other holds PCSVBVariantSeq sequences. Each keeps a logical length separate from the
' capacity of its backing array. Each class reads from and writes to an IDB.Orb.Stream, fills from
' or inserts into an IDB.Orb.Any, and wraps every element's matching call between sequence markers
' or cursor moves. A bound of zero means unbounded; a positive bound, taken from maxLen or the
' Any's original type, is checked on resize and on marshalling. The outer class delegates each
' element to the inner one with bound zero.
Imports System.Runtime.InteropServices

<ComVisible(False)> _
Public Class PCSVBVariantSeq

    ''' <summary>
    ''' Logical length; the backing array may be larger, so every loop runs to this value rather
    ''' than to UBound.
    ''' </summary>
    Private _seqLen As Integer
    Private _seqBnd As Integer
    Private _seqArr() As PCSVBVariant
    ''' <summary>
    ''' False means the next positive Length allocates exactly Value slots and discards whatever
    ''' array was held before.
    ''' </summary>
    Private _seqIsDim As Boolean


    Property Length As Integer
        Get
            Length = _seqLen
        End Get
        Set(ByVal Value As Integer)
            ' Zero or negative releases the array entirely; shrinking to a positive value keeps
            ' the capacity and the old elements past the new length.
            If Value <= 0 Then
                _seqLen = 0
                _seqArr = Nothing
                _seqIsDim = False
                Exit Property
            End If
            If _seqBnd > 0 And Value > _seqBnd Then
                Throw New IDB.Orb.BadParamException(1, 1, Value & " > " & _seqBnd)
            End If
            _seqLen = Value
            If _seqIsDim Then
                If Value > UBound(_seqArr) + 1 Then
                    ' Grows capacity by about half: a capacity of 4 has UBound 3, giving (9+3)\2 =
                    ' 6, and the check below raises it to Value if that is still too small.
                    Dim newLen As Integer = (UBound(_seqArr) * 3 + 3) \ 2
                    If _seqBnd > 0 And Value > _seqBnd Then
                        newLen = _seqBnd
                    End If
                    If Value > newLen Then
                        newLen = Value
                    End If
                    ' Preserve keeps the existing elements; the added slots start as Nothing.
                    ReDim Preserve _seqArr(newLen - 1)
                End If
            Else
                ReDim _seqArr(Value - 1)
                _seqIsDim = True
            End If
        End Set
    End Property

    ReadOnly Property Boundary As Integer
        Get
            Boundary = _seqBnd
        End Get
    End Property

    ''' <summary>
    ''' The index goes straight to the backing array, so reads and writes past its capacity throw,
    ''' while slots between Length and capacity are reachable.
    ''' </summary>
    Property Item(ByVal index As Integer) As PCSVBVariant
        Get
            Item = _seqArr(index)
        End Get
        Set(ByVal Value As PCSVBVariant)
            _seqArr(index) = Value
        End Set
    End Property

    ''' <summary>
    ''' Arr must already have at least Length slots; the return value is the count copied.
    ''' </summary>
    Function getItems(ByRef Arr As PCSVBVariant()) As Integer
        ' Diese Methode kann anstelle der For-Each-Schleife zum Kopieren der Sequenz-Elemente in
        ' selbst bereitgestelle Array-Elemente (z.B. einen PCSVBVariant-Array) verwendet werden.
        Dim i As Integer
        For i = 0 To _seqLen - 1
            Arr(i) = _seqArr(i)
        Next
        getItems = _seqLen
    End Function

    Sub setItems(ByRef Arr As PCSVBVariant(), ByVal newLen As Integer)
        ' Diese Methode kann anstelle der For-Each-Schleife zum Kopieren der Elemente eines
        ' PCSVBVariant-Arrays in die Sequenz verwendet werden.
        Dim i As Integer
        ' Resizing first applies the bound check and ensures capacity, so Arr must hold at least
        ' newLen entries.
        Length = newLen
        For i = 0 To _seqLen - 1
            _seqArr(i) = Arr(i)
        Next
    End Sub

    Sub initByRead(ByVal oIn As IDB.Orb.Stream, ByVal maxLen As Integer)
        Dim arrLen, i As Integer
        ' The bound set here stays in effect for later Length changes.
        _seqBnd = maxLen
        arrLen = oIn.readSeqStart(_seqBnd, "")
        If _seqBnd > 0 And arrLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, arrLen & " > " & _seqBnd)
        End If
        ' Cleared so the first Length assignment in the loop allocates a fresh array instead of
        ' growing the previous one.
        _seqIsDim = False
        For i = 0 To arrLen - 1
            ' Capacity grows element by element: lengths 1, 2, 3, 4, 5 give capacities 1, 2, 3, 4,
            ' 6.
            Length = i + 1
            ' The loop stops early when the stream reports the sequence end before arrLen
            ' elements.
            If oIn.readSeqEnd() Then
                Exit For
            End If
            _seqArr(i) = New PCSVBVariant()
            _seqArr(i).initByRead(oIn)
        Next
        ' Closes the sequence on the stream after the elements.
        oIn.readSeqEnd()
    End Sub

    Sub writeMe(ByVal oOut As IDB.Orb.Stream, ByVal maxLen As Integer)
        Dim i As Integer
        ' Stores maxLen as the bound, so it also limits later Length changes.
        _seqBnd = maxLen
        If _seqBnd > 0 And _seqLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, _seqLen & " > " & _seqBnd)
        End If
        oOut.writeSeqStart(_seqLen, "")
        For i = 0 To _seqLen - 1
            ' Every element up to Length must be set, since each one writes itself.
            _seqArr(i).writeMe(oOut)
        Next
        oOut.writeSeqEnd()
    End Sub

    Sub initByAny(ByVal oAny As IDB.Orb.Any)
        Dim arrLen, i As Integer
        ' The bound comes from the length of the Any's original type, with zero meaning unbounded.
        _seqBnd = oAny.getOrigType().Length()
        arrLen = oAny.seqGetLength()
        If _seqBnd > 0 And arrLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, arrLen & " > " & _seqBnd)
        End If
        _seqIsDim = False
        Length = arrLen
        ' The Any acts as a cursor: each element reads the current component, then the cursor
        ' advances; rewind afterwards returns it to the start.
        For i = 0 To _seqLen - 1
            _seqArr(i) = New PCSVBVariant()
            _seqArr(i).initByAny(oAny.currentComponent())
            oAny.nextPos()
        Next
        oAny.rewind()
    End Sub

    Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
        Dim i As Integer
        ' The length is set first so that the Any has a component for each element to fill.
        oAny.seqSetLength(_seqLen)
        For i = 0 To _seqLen - 1
            _seqArr(i).insertIntoAny(oAny.currentComponent())
            oAny.nextPos()
        Next
        oAny.rewind()
    End Sub

End Class

<ComVisible(False)> _
Public Class PCSVBVariantSeqSeq

    Private _seqLen As Integer
    Private _seqBnd As Integer
    ''' <summary>
    ''' Each element is a whole inner sequence with its own length and capacity.
    ''' </summary>
    Private _seqArr() As PCSVBVariantSeq
    Private _seqIsDim As Boolean


    Property Length As Integer
        Get
            Length = _seqLen
        End Get
        Set(ByVal Value As Integer)
            If Value <= 0 Then
                _seqLen = 0
                _seqArr = Nothing
                _seqIsDim = False
                Exit Property
            End If
            If _seqBnd > 0 And Value > _seqBnd Then
                Throw New IDB.Orb.BadParamException(1, 1, Value & " > " & _seqBnd)
            End If
            _seqLen = Value
            If _seqIsDim Then
                If Value > UBound(_seqArr) + 1 Then
                    Dim newLen As Integer = (UBound(_seqArr) * 3 + 3) \ 2
                    ' Growth is capped at the bound: with bound 5 and capacity 4, newLen 6 drops
                    ' to 5, and Value still raises it if larger.
                    If _seqBnd > 0 And newLen > _seqBnd Then
                        newLen = _seqBnd
                    End If
                    If Value > newLen Then
                        newLen = Value
                    End If
                    ReDim Preserve _seqArr(newLen - 1)
                End If
            Else
                ReDim _seqArr(Value - 1)
                _seqIsDim = True
            End If
        End Set
    End Property

    ReadOnly Property Boundary As Integer
        Get
            Boundary = _seqBnd
        End Get
    End Property

    Property Item(ByVal index As Integer) As PCSVBVariantSeq
        Get
            Item = _seqArr(index)
        End Get
        Set(ByVal Value As PCSVBVariantSeq)
            _seqArr(index) = Value
        End Set
    End Property

    Function getItems(ByRef Arr As PCSVBVariantSeq()) As Integer
        ' Diese Methode kann anstelle der For-Each-Schleife zum Kopieren der Sequenz-Elemente in
        ' selbst bereitgestelle Array-Elemente (z.B. einen PCSVBVariantSeq-Array) verwendet werden.
        Dim i As Integer
        For i = 0 To _seqLen - 1
            Arr(i) = _seqArr(i)
        Next
        getItems = _seqLen
    End Function

    Sub setItems(ByRef Arr As PCSVBVariantSeq(), ByVal newLen As Integer)
        ' Diese Methode kann anstelle der For-Each-Schleife zum Kopieren der Elemente eines
        ' PCSVBVariantSeq-Arrays in die Sequenz verwendet werden.
        Dim i As Integer
        Length = newLen
        For i = 0 To _seqLen - 1
            _seqArr(i) = Arr(i)
        Next
    End Sub

    Sub initByRead(ByVal oIn As IDB.Orb.Stream, ByVal maxLen As Integer)
        Dim arrLen, i As Integer
        _seqBnd = maxLen
        arrLen = oIn.readSeqStart(_seqBnd, "")
        If _seqBnd > 0 And arrLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, arrLen & " > " & _seqBnd)
        End If
        _seqIsDim = False
        For i = 0 To arrLen - 1
            ' Same incremental growth as in PCSVBVariantSeq.initByRead.
            Length = i + 1
            If oIn.readSeqEnd() Then
                Exit For
            End If
            _seqArr(i) = New PCSVBVariantSeq()
            ' Inner sequences are read with bound 0, so they are unbounded.
            _seqArr(i).initByRead(oIn, 0)
        Next
        oIn.readSeqEnd()
    End Sub

    Sub writeMe(ByVal oOut As IDB.Orb.Stream, ByVal maxLen As Integer)
        Dim i As Integer
        _seqBnd = maxLen
        If _seqBnd > 0 And _seqLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, _seqLen & " > " & _seqBnd)
        End If
        oOut.writeSeqStart(_seqLen, "")
        For i = 0 To _seqLen - 1
            ' Inner sequences are written with bound 0, matching how initByRead reads them.
            _seqArr(i).writeMe(oOut, 0)
        Next
        oOut.writeSeqEnd()
    End Sub

    Sub initByAny(ByVal oAny As IDB.Orb.Any)
        Dim arrLen, i As Integer
        _seqBnd = oAny.getOrigType().Length()
        arrLen = oAny.seqGetLength()
        If _seqBnd > 0 And arrLen > _seqBnd Then
            Throw New IDB.Orb.MarshalException(1, 1, arrLen & " > " & _seqBnd)
        End If
        _seqIsDim = False
        Length = arrLen
        For i = 0 To _seqLen - 1
            _seqArr(i) = New PCSVBVariantSeq()
            ' Each component is itself a sequence Any, filled by PCSVBVariantSeq.initByAny, which
            ' rewinds its own cursor.
            _seqArr(i).initByAny(oAny.currentComponent())
            oAny.nextPos()
        Next
        oAny.rewind()
    End Sub

    Sub insertIntoAny(ByVal oAny As IDB.Orb.Any)
        Dim i As Integer
        oAny.seqSetLength(_seqLen)
        For i = 0 To _seqLen - 1
            ' The inner sequence fills the current component, then the outer cursor advances to
            ' the next.
            _seqArr(i).insertIntoAny(oAny.currentComponent())
            oAny.nextPos()
        Next
        oAny.rewind()
    End Sub

End Class
