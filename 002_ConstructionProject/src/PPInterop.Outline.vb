Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Friend Module PPInterop

    ''' <summary>
    ''' The last task of the summary's outline: its last child, that child's last child, and so on.
    ''' A task without children is its own last task. A task added at this ID + 1 lands right after
    ''' the summary's block.
    ''' </summary>
    Friend Function GetLastTaskWithinSummary(ByVal summary As MSProject.Task) As MSProject.Task
        Dim last As MSProject.Task = summary
        Do While last.OutlineChildren IsNot Nothing AndAlso last.OutlineChildren.Count > 0
            last = last.OutlineChildren(last.OutlineChildren.Count)
        Loop
        Return last
    End Function

End Module
