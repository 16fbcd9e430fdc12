Imports Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Handlers
    ''' <summary>A project opened or created becomes the current one and, when it is the solution's, is prepared for calculation.</summary>
    Friend Shared Sub DALREBEX_OpenOrNewProject(pj As Project)
        If pj Is Nothing Then Exit Sub
        DALREBEX_Main.CurPj = pj
        ProjectOpened(pj)
    End Sub
End Class
