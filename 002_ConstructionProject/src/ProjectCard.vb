''' <summary>
''' The card of a project: its properties (code, type, status, customer, …) kept in the project,
''' as ProjectProperties reads and writes them.
''' </summary>
Public Class ProjectCard
    Inherits ProjectProperties

    Public Sub New(ByVal pj As Microsoft.Office.Interop.MSProject.Project)
        MyBase.New(pj)
    End Sub

    ''' <summary>Writes the card to the plan's record in the database (see Publish).</summary>
    Public Function Save() As Boolean
        Return Publish()
    End Function
End Class
