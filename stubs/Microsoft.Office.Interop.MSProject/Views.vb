' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the project's tables (their columns) and filters, kept by name as they are set. The stand-in
' draws no view.
Namespace Microsoft.Office.Interop.MSProject

    Public Class Tables
        Inherits _Collection(Of Table)

        ''' <summary>A table by its name or 1-based index; a name no table has is made empty.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Table
            Get
                If TypeOf Index Is String Then
                    For Each t In Items
                        If String.Equals(t.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return t
                    Next
                    Dim created As New Table With {.Name = CStr(Index)}
                    Items.Add(created)
                    Return created
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Table
        Public Property Name As String
        Public ReadOnly Property TableFields As New TableFields()
    End Class

    Public Class TableFields
        Inherits _Collection(Of TableField)

        Default Public ReadOnly Property Item(Index As Object) As TableField
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>A new column showing the field; Before (1-based) places it ahead of that column.</summary>
        Public Function Add(Field As PjField, Optional AlignData As Object = Nothing, Optional Width As Object = Nothing, Optional Title As Object = Nothing,
                            Optional AlignTitle As Object = Nothing, Optional Before As Object = Nothing, Optional WrapText As Object = Nothing) As TableField
            Dim f As New TableField With {.Field = Field, .Width = If(Width Is Nothing, 10, Width), .Title = If(Title Is Nothing, "", CStr(Title))}
            If Before IsNot Nothing AndAlso IsNumeric(Before) AndAlso CInt(Before) >= 1 AndAlso CInt(Before) <= Items.Count Then
                Items.Insert(CInt(Before) - 1, f)
            Else
                Items.Add(f)
            End If
            Return f
        End Function
    End Class

    Public Class TableField
        Public Property Field As PjField
        Public Property Width As Object
        Public Property Title As String
    End Class

    Public Class Filters
        Inherits _Collection(Of FilterDefinition)

        ''' <summary>A filter by its name; Nothing when the project has none of that name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As FilterDefinition
            Get
                If TypeOf Index Is String Then
                    Return Items.FirstOrDefault(Function(f) String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Friend Function GetOrAdd(name As String) As FilterDefinition
            Dim f = Item(name)
            If f Is Nothing Then
                f = New FilterDefinition(Me) With {.Name = name}
                Items.Add(f)
            End If
            Return f
        End Function
    End Class

    ''' <summary>A filter of the project (the host's Filter; named apart from the server
    ''' library's Filter, which files import together with this namespace).</summary>
    Public Class FilterDefinition
        Private ReadOnly owner As Filters

        Friend Sub New(owner As Filters)
            Me.owner = owner
        End Sub

        Public Property Name As String

        Public Sub Delete()
            owner.Items.Remove(Me)
        End Sub
    End Class

End Namespace
