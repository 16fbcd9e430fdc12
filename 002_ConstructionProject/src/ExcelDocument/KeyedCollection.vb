' A dictionary-backed collection that is keyed like a map but enumerates only its values, through
' DictionaryValueEnumerator. Add overwrites an existing key. The indexer returns the type's
' default value for a missing key instead of throwing.
Imports System.Collections.ObjectModel

Namespace ExcelDocument
Public Class KeyedCollection(Of KeyT, ValT)
    Implements IEnumerable

    Private valuesDic As New Dictionary(Of KeyT, ValT)

    Public Sub Add(ByVal key As KeyT, ByVal value As ValT)
        ' A Nothing key or value is silently ignored. A repeated key is removed first so the new
        ' value replaces the old one instead of throwing.
        If key IsNot Nothing And value IsNot Nothing Then
            If valuesDic.ContainsKey(key) Then
                valuesDic.Remove(key)
            End If
            valuesDic.Add(key, value)
        End If
    End Sub

    Public Sub Remove(ByVal key As KeyT)
        valuesDic.Remove(key)
    End Sub

    Default Public ReadOnly Property Item(ByVal key As KeyT)
        Get
            Dim value As ValT = Nothing
            ' TryGetValue leaves value at its default (Nothing for reference types) when the key
            ' is absent.
            valuesDic.TryGetValue(key, value)
            Return value
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return valuesDic.Count
        End Get
    End Property

    Public Function ContainsKey(ByVal key As KeyT) As Boolean
        Return valuesDic.ContainsKey(key)
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return New DictionaryValueEnumerator(valuesDic.GetEnumerator)
    End Function

End Class
End Namespace
