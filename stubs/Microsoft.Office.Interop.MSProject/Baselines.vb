' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' baselines. Saving one copies each task's and assignment's current start, finish, duration,
' work and cost into that baseline's fields (an interim plan keeps start and finish only);
' clearing empties them.
Namespace Microsoft.Office.Interop.MSProject

    Partial Public Class Project
        Public ReadOnly Property TaskTables As New Tables()
        Public ReadOnly Property ResourceTables As New Tables()
        Public ReadOnly Property TaskFilters As New Filters()
        Public ReadOnly Property ResourceFilters As New Filters()
        Public Property DisplayProjectSummaryTask As Boolean
        Public Property AutoLinkTasks As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property UniqueID As Integer

        ''' <summary>The project's name without the file extension.</summary>
        Public ReadOnly Property Project As String
            Get
                Return IO.Path.GetFileNameWithoutExtension(Name)
            End Get
        End Property

        Public ReadOnly Property ResourceCount As Integer
            Get
                Return Resources.Count
            End Get
        End Property

        ''' <summary>The date baseline n was last saved; "NA" when it never was.</summary>
        Public ReadOnly Property BaselineSavedDate(Baseline As PjBaselines) As Object
            Get
                Dim v As Object = Nothing
                If Values.TryGetValue("~BaselineSaved" & CInt(Baseline), v) Then Return v
                Return "NA"
            End Get
        End Property

        ''' <summary>The project's identity on the server; a local project has none.</summary>
        Public Function GetServerProjectGuid() As String
            Return ""
        End Function
    End Class

    Partial Public MustInherit Class _MSProject
        ''' <summary>The host's filter dialog; the stand-in shows none.</summary>
        Public Function Filters() As Boolean
            Return True
        End Function

        ''' <summary>Copies the current values of every task (and its assignments) into the
        ''' baseline or interim plan Into: 10 is the baseline, 11 to 20 baselines 1 to 10,
        ''' 0 to 9 the interim plans Start1/Finish1 to Start10/Finish10.</summary>
        Public Function BaselineSave(Optional All As Object = Nothing, Optional Copy As Object = Nothing, Optional Into As Object = Nothing,
                                     Optional RollupToSummaryTasks As Object = Nothing, Optional RollupFromSubtasks As Object = Nothing,
                                     Optional SetDate As Object = Nothing) As Boolean
            Dim p = ActiveProject
            If p Is Nothing Then Return False
            Dim target = If(Into Is Nothing OrElse TypeOf Into Is System.Reflection.Missing, 10, CInt(Into))
            For Each t In p.Tasks.Items
                CopyInto(t, target)
                For Each a In t.Assignments.Items
                    CopyInto(a, target)
                Next
            Next
            If target >= 10 Then p.SetValue("~BaselineSaved" & (target - 10), Date.Now)
            Return True
        End Function

        ''' <summary>Empties the baseline or interim plan From (numbered as in BaselineSave).</summary>
        Public Function BaselineClear(Optional All As Object = Nothing, Optional From As Object = Nothing) As Boolean
            Dim p = ActiveProject
            If p Is Nothing Then Return False
            Dim target = If(From Is Nothing OrElse TypeOf From Is System.Reflection.Missing, 10, CInt(From))
            For Each t In p.Tasks.Items
                ClearFrom(t, target)
                For Each a In t.Assignments.Items
                    ClearFrom(a, target)
                Next
            Next
            If target >= 10 Then p.Values.Remove("~BaselineSaved" & (target - 10))
            Return True
        End Function

        Private Shared Function Names(target As Integer) As (Source As String, Target As String)()
            If target < 10 Then Return {("Start", "Start" & (target + 1)), ("Finish", "Finish" & (target + 1))}
            Dim b = "Baseline" & If(target = 10, "", CStr(target - 10))
            Return {("Start", b & "Start"), ("Finish", b & "Finish"), ("Duration", b & "Duration"), ("Work", b & "Work"), ("Cost", b & "Cost")}
        End Function

        Private Shared Sub CopyInto(item As _FieldStore, target As Integer)
            For Each n In Names(target)
                item.Values(n.Target) = item.GetValue(n.Source)
            Next
        End Sub

        Private Shared Sub ClearFrom(item As _FieldStore, target As Integer)
            For Each n In Names(target)
                item.Values.Remove(n.Target)
            Next
        End Sub

        ''' <summary>Calculates every open project (CalculateProject).</summary>
        Public Function CalculateAll() As Boolean
            For Each p In Projects.Items.ToList()
                ActiveProject = p
                CalculateProject()
            Next
            Return True
        End Function
    End Class

End Namespace
