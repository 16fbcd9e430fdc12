' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the undo list. OpenUndoTransaction records the active project's state under a name; Undo
' puts the project back as it was when the newest entries were opened, and the host's window
' shows it at once.
Namespace Microsoft.Office.Interop.MSProject

    Partial Public Class Project
        Private ReadOnly undoList As New List(Of KeyValuePair(Of String, Action))

        Friend Sub PushUndo(name As String)
            undoList.Insert(0, New KeyValuePair(Of String, Action)(name, Snapshot()))
        End Sub

        Friend ReadOnly Property UndoCount As Integer
            Get
                Return undoList.Count
            End Get
        End Property

        Friend Function UndoName(index As Integer) As String
            Return undoList(index - 1).Key
        End Function

        Friend Sub UndoSteps(times As Integer)
            For i = 1 To Math.Min(times, undoList.Count)
                undoList(0).Value.Invoke()
                undoList.RemoveAt(0)
            Next
        End Sub

        ''' <summary>What puts the tasks, their links, resources and their values back as they are now.</summary>
        Private Function Snapshot() As Action
            Dim tasks = Me.Tasks.Items.ToList()
            Dim resources = Me.Resources.Items.ToList()
            Dim stores As New List(Of _FieldStore)(tasks)
            stores.AddRange(resources)
            stores.Add(ProjectSummaryTask)
            stores.Add(Me)
            Dim assignments = tasks.ToDictionary(Function(t) t, Function(t) t.Assignments.Items.ToList())
            stores.AddRange(assignments.Values.SelectMany(Function(l) l))
            Dim values = stores.ToDictionary(Function(s) s, Function(s) New Dictionary(Of String, Object)(s.Values, StringComparer.OrdinalIgnoreCase))
            Dim levels = tasks.ToDictionary(Function(t) t, Function(t) t.OutlineLevel)
            Dim links = tasks.ToDictionary(Function(t) t, Function(t) t.TaskDependencies.Items.ToList())
            Return Sub()
                       Me.Tasks.Items.Clear()
                       Me.Tasks.Items.AddRange(tasks)
                       Me.Tasks.Renumber()
                       Me.Resources.Items.Clear()
                       Me.Resources.Items.AddRange(resources)
                       Me.Resources.Renumber()
                       For Each kv In assignments
                           kv.Key.Assignments.Items.Clear()
                           kv.Key.Assignments.Items.AddRange(kv.Value)
                           kv.Key.Level = levels(kv.Key)
                           kv.Key.TaskDependencies.Items.Clear()
                           kv.Key.TaskDependencies.Items.AddRange(links(kv.Key))
                       Next
                       For Each kv In values
                           kv.Key.Values.Clear()
                           For Each v In kv.Value
                               kv.Key.Values(v.Key) = v.Value
                           Next
                       Next
                   End Sub
        End Function
    End Class

    Partial Public MustInherit Class _MSProject
        Private openTransactions As Integer

        ''' <summary>Starts an undo entry of that name on the active project; nested calls make one entry.</summary>
        Public Sub OpenUndoTransaction(Label As String, Optional GUID As Object = Nothing)
            openTransactions += 1
            If openTransactions = 1 AndAlso ActiveProject IsNot Nothing Then ActiveProject.PushUndo(Label)
        End Sub

        Public Sub CloseUndoTransaction()
            If openTransactions > 0 Then openTransactions -= 1
        End Sub

        Public Function GetUndoListCount() As Integer
            Return If(ActiveProject Is Nothing, 0, ActiveProject.UndoCount)
        End Function

        ''' <summary>The name of the Index-th newest undo entry (1 is the newest).</summary>
        Public Function GetUndoListItem(Index As Integer) As String
            Return ActiveProject.UndoName(Index)
        End Function

        Public Function Undo(Optional Times As Object = Nothing) As Boolean
            If ActiveProject Is Nothing Then Return False
            ActiveProject.UndoSteps(If(Times Is Nothing OrElse TypeOf Times Is System.Reflection.Missing, 1, CInt(Times)))
            OnRedraw()
            Return True
        End Function
    End Class

End Namespace
