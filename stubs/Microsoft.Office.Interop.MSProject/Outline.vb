' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' outline codes with their code masks and lookup tables, kept in memory with the project.
Namespace Microsoft.Office.Interop.MSProject

    Public Class OutlineCodes
        Inherits _Collection(Of OutlineCode)
        Private ReadOnly project As Project

        Friend Sub New(project As Project)
            Me.project = project
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As OutlineCode
            Get
                If TypeOf Index Is String Then
                    For Each c In Items
                        If String.Equals(c.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return c
                    Next
                    Throw New ArgumentException("No outline code named " & CStr(Index))
                End If
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(FieldID As PjCustomField, Name As String) As OutlineCode
            Dim c As New OutlineCode With {.FieldID = FieldID, .Name = Name}
            Items.Add(c)
            project.Aliases(CInt(FieldID)) = Name
            Return c
        End Function

        ''' <summary>As the host does, a value set on a task's outline code field that the code's
        ''' lookup table does not hold is added to the table, level by level (parts joined by "."),
        ''' unless the code takes only the table's codes (OnlyLookUpTableCodes).</summary>
        Friend Sub Entered(name As String, value As Object)
            Dim id = FieldTable.ConstantOrZero(name, PjFieldType.pjTask)
            Dim code = Items.FirstOrDefault(Function(c) CInt(c.FieldID) = id)
            If code Is Nothing OrElse code.OnlyLookUpTableCodes OrElse CStr(value) = "" Then Return
            Dim entry As LookupTableEntry = Nothing
            For Each part In CStr(value).Split("."c)
                Dim parent = entry
                entry = If(code.LookupTable.Items.FirstOrDefault(Function(e) e.ParentEntry Is parent AndAlso e.Name = part),
                           code.LookupTable.AddChild(part, If(parent Is Nothing, 0, parent.UniqueID)))
            Next
        End Sub
    End Class

    Public Class OutlineCode
        Public Property Name As String
        Public Property FieldID As PjCustomField
        Public Property OnlyLookUpTableCodes As Boolean
        Public Property SortOrder As PjListOrder
        Public ReadOnly Property CodeMask As New CodeMask()
        Public ReadOnly Property LookupTable As New LookupTable() With {.Parent = Me}
    End Class

    Public Class CodeMask
        Inherits _Collection(Of CodeMaskLevel)

        Default Public ReadOnly Property Item(Index As Object) As CodeMaskLevel
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(Optional Sequence As Object = Nothing, Optional Length As Object = Nothing, Optional Separator As Object = Nothing) As CodeMaskLevel
            Dim l As New CodeMaskLevel(Me) With {.Level = Items.Count + 1}
            If Sequence IsNot Nothing AndAlso Not TypeOf Sequence Is System.Reflection.Missing Then l.Sequence = CType(Sequence, PjCustomOutlineCodeSequence)
            If Length IsNot Nothing AndAlso Not TypeOf Length Is System.Reflection.Missing Then l.Length = Length
            If Separator IsNot Nothing AndAlso Not TypeOf Separator Is System.Reflection.Missing Then l.Separator = CStr(Separator)
            Items.Add(l)
            Return l
        End Function
    End Class

    Public Class CodeMaskLevel
        Private ReadOnly owner As CodeMask

        Friend Sub New(owner As CodeMask)
            Me.owner = owner
        End Sub

        Public Property Level As Integer
        Public Property Sequence As PjCustomOutlineCodeSequence
        ''' <summary>The level's length; "Any" when unlimited.</summary>
        Public Property Length As Object = "Any"
        Public Property Separator As String = "."

        Public Sub Delete()
            owner.Items.Remove(Me)
        End Sub
    End Class

    Public Class LookupTable
        Inherits _Collection(Of LookupTableEntry)

        Default Public ReadOnly Property Item(Index As Object) As LookupTableEntry
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Property Parent As Object

        ''' <summary>A new entry under ParentUniqueID (top level when 0 or missing).</summary>
        Public Function AddChild(Name As String, Optional ParentUniqueID As Object = Nothing) As LookupTableEntry
            Dim parentEntry As LookupTableEntry = Nothing
            If ParentUniqueID IsNot Nothing AndAlso Not TypeOf ParentUniqueID Is System.Reflection.Missing AndAlso CInt(ParentUniqueID) <> 0 Then
                parentEntry = Items.First(Function(e) e.UniqueID = CInt(ParentUniqueID))
            End If
            Dim entry As New LookupTableEntry(Me) With {.Name = Name, .ParentEntry = parentEntry,
                .UniqueID = If(Items.Count = 0, 1, Items.Max(Function(e) e.UniqueID) + 1)}
            Items.Add(entry)
            Return entry
        End Function
    End Class

    Public Class LookupTableEntry
        Private ReadOnly owner As LookupTable

        Friend Sub New(owner As LookupTable)
            Me.owner = owner
        End Sub

        Public Property Name As String
        Public Property Description As String = ""
        Public Property UniqueID As Integer
        Public Property ParentEntry As LookupTableEntry

        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentEntry Is Nothing, 1, ParentEntry.Level + 1)
            End Get
        End Property

        ''' <summary>The entry's code with its parents', joined by the level separators.</summary>
        Public ReadOnly Property FullName As String
            Get
                If ParentEntry Is Nothing Then Return Name
                Return ParentEntry.FullName & "." & Name
            End Get
        End Property

        ''' <summary>Removes the entry and those under it.</summary>
        Public Sub Delete()
            For Each child In owner.Items.Where(Function(e) e.ParentEntry Is Me).ToList()
                child.Delete()
            Next
            owner.Items.Remove(Me)
        End Sub
    End Class

End Namespace
