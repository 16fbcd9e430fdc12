' Stand-in for Microsoft.Office.Project.Server.Library.EntityCollection and Resource (the server
' edition's shared library): the entity ids custom fields are created for, and the resource
' types. The ids are this stand-in's own; no server reads them here.
Namespace Microsoft.Office.Project.Server.Library

    Public Class EntityCollection
        Public Class Entities
            Public Class TaskEntity
                Public Const UniqueId As String = "4a6c2b1e-0d3f-4e7a-9b58-1c2d3e4f5a01"
            End Class

            Public Class ResourceEntity
                Public Const UniqueId As String = "4a6c2b1e-0d3f-4e7a-9b58-1c2d3e4f5a02"
            End Class
        End Class
    End Class

    Public Class Resource
        ''' <summary>
        ''' The values match the type ids the add-in lists (1 material, 2 cost).
        ''' </summary>
        Public Enum Type
            Material = 1
            Cost = 2
        End Enum
    End Class
End Namespace
