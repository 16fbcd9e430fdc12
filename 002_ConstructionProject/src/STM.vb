''' <summary>
''' A tree of construction objects (STM) as read from the estimate database: SObjects is the root,
''' an object of no task of its own (Id -1, outline level 0) whose subobjects are the top objects.
''' </summary>
Public Class STM
    Public ReadOnly SObjects As New SObject() With {.Id = -1, .OutlineLevel = 0}

    ''' <summary>
    ''' One object of the tree: a child is one outline level below its parent. SmetaId and Status
    ''' are copied to the task made for the object.
    ''' </summary>
    Public Class SObject
        Public Id As Integer
        Public OutlineLevel As Integer
        Public Code As String
        Public Name As String
        Public SmetaId As String
        Public Status As String
        Public ReadOnly subobjects As New List(Of SObject)
    End Class
End Class
