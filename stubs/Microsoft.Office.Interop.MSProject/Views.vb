' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the project's tables (their columns) and filters, kept by name as they are set; a filter tells
' the tasks it shows. The stand-in draws no view.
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
        ''' <summary>The conditions in their order: field name (or alias), test, value and the
        ''' operation (And, Or) that joins each to those before it.</summary>
        Friend ReadOnly Conditions As New List(Of String())
        ''' <summary>Shows the summary tasks of the tasks that pass.</summary>
        Friend ShowSummaryTasks As Boolean

        Public Sub Delete()
            owner.Items.Remove(Me)
        End Sub

        ''' <summary>The project's tasks the filter shows, in their order: those that pass its
        ''' conditions (taken in turn, each joined to the ones before by its operation) and, with
        ''' ShowSummaryTasks, the summary tasks above them.</summary>
        Friend Function Shown(p As Project) As List(Of Task)
            Dim passing As New HashSet(Of Task)(p.Tasks.Items.Where(Function(t) Passes(t, p)))
            If ShowSummaryTasks Then
                For Each t In passing.ToList()
                    Dim parent = t.OutlineParent
                    While parent IsNot Nothing AndAlso parent IsNot p.ProjectSummaryTask
                        passing.Add(parent)
                        parent = parent.OutlineParent
                    End While
                Next
            End If
            Return p.Tasks.Items.Where(Function(t) passing.Contains(t)).ToList()
        End Function

        Private Function Passes(t As Task, p As Project) As Boolean
            Dim result = True
            For i = 0 To Conditions.Count - 1
                Dim c = Conditions(i)
                Dim field = FieldTable.ConstantOf(c(0), PjFieldType.pjTask, p.Aliases)
                Dim ok = Test(t.GetField(CType(field, PjField)), c(1), c(2))
                result = If(i = 0, ok, If(c(3).Equals("Or", StringComparison.OrdinalIgnoreCase), result OrElse ok, result AndAlso ok))
            Next
            Return result
        End Function

        ''' <summary>The host's tests the add-in names; an unknown test throws, as the host does.
        ''' Numbers ("100%" too) and dates compare as such, other text without regard to case;
        ''' "contains exactly" looks for the value as one item of a list such as Resource Names.</summary>
        Friend Shared Function Test(text As String, name As String, value As String) As Boolean
            Dim order = Compare(text, value)
            Select Case name.ToLowerInvariant()
                Case "equals" : Return order = 0
                Case "does not equal" : Return order <> 0
                Case "is greater than or equal to" : Return order >= 0
                Case "is less than or equal to" : Return order <= 0
                Case "contains exactly" : Return text.Split(","c, ";"c).Any(Function(item) String.Equals(item.Trim(), value, StringComparison.CurrentCultureIgnoreCase))
            End Select
            Throw New ArgumentException("The test " & name & " is not valid.")
        End Function

        Private Shared Function Compare(a As String, b As String) As Integer
            Dim x, y As Double, d, e As Date
            If Double.TryParse(a.TrimEnd("%"c), x) AndAlso Double.TryParse(b.TrimEnd("%"c), y) Then Return x.CompareTo(y)
            If Date.TryParse(a, d) AndAlso Date.TryParse(b, e) Then Return d.CompareTo(e)
            Return String.Compare(a, b, StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Class

End Namespace
