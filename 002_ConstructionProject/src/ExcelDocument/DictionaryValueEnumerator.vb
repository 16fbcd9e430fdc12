' Wraps a dictionary enumerator so that a For Each over it yields only the stored values, not
' key-value entries. Moving and resetting are passed straight through to the wrapped enumerator.
Namespace ExcelDocument
Public Class DictionaryValueEnumerator
    Implements IEnumerator

    Private dicEnumerator As IDictionaryEnumerator

    Public Sub New(ByVal dicEnumerator As IDictionaryEnumerator)
        Me.dicEnumerator = dicEnumerator
    End Sub

    Public ReadOnly Property Current As Object Implements IEnumerator.Current
        Get
            ' Reading the value requires MoveNext to have been called and to have returned True on
            ' the wrapped enumerator.
            Return dicEnumerator.Value
        End Get
    End Property

    Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
        Return dicEnumerator.MoveNext
    End Function

    Public Sub Reset() Implements IEnumerator.Reset
        dicEnumerator.Reset()
    End Sub

End Class
End Namespace
