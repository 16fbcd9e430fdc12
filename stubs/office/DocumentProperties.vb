' Stand-in for the Office core library (Microsoft.Office.Core): a document's custom properties,
' kept in memory with the document.
Namespace Microsoft.Office.Core

    Public Enum MsoDocProperties
        msoPropertyTypeNumber = 1
        msoPropertyTypeBoolean = 2
        msoPropertyTypeDate = 3
        msoPropertyTypeString = 4
        msoPropertyTypeFloat = 5
    End Enum

    Public Class DocumentProperty
        Public Property Name As String
        Public Property Value As Object
        Public Property Type As MsoDocProperties
        Public Property LinkToContent As Boolean
        Friend owner As DocumentProperties

        Public Sub Delete()
            owner.Remove(Me)
        End Sub
    End Class

    Public Class DocumentProperties
        Implements IEnumerable

        Private ReadOnly items As New List(Of DocumentProperty)

        ''' <summary>A property by its name or 1-based index; a name no property has throws.</summary>
        Default Public ReadOnly Property Item(Index As Object) As DocumentProperty
            Get
                If TypeOf Index Is String Then
                    For Each p In items
                        If String.Equals(p.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return p
                    Next
                    Throw New ArgumentException("No document property named " & CStr(Index))
                End If
                Return items(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function Add(Name As String, LinkToContent As Boolean, Optional Type As Object = Nothing,
                            Optional Value As Object = Nothing, Optional LinkSource As Object = Nothing) As DocumentProperty
            For Each p In items
                If String.Equals(p.Name, Name, StringComparison.OrdinalIgnoreCase) Then
                    Throw New ArgumentException("A document property named " & Name & " exists")
                End If
            Next
            Dim prop As New DocumentProperty With {.Name = Name, .LinkToContent = LinkToContent, .Value = Value, .owner = Me,
                .Type = If(Type Is Nothing OrElse TypeOf Type Is System.Reflection.Missing, MsoDocProperties.msoPropertyTypeString, CType(Type, MsoDocProperties))}
            items.Add(prop)
            Return prop
        End Function

        Friend Sub Remove(p As DocumentProperty)
            items.Remove(p)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.ToArray().GetEnumerator()
        End Function
    End Class

End Namespace
