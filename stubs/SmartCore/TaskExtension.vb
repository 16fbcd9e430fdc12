' Stand-in for the SmartCore helper library: the task extension that tells whether a task of the
' plan already stands for an item of an estimate.
Namespace SmartCore.Extensions
    Public Module TaskExtension
        ''' <summary>
        ''' True when the task already stands for an estimate item: the add-in writes the item's ID
        ''' (document, header, position or roll-up mark) into Text19 of every task it creates or
        ''' links. A blank row (Nothing) is no such task.
        ''' </summary>
        Public Function TaskExists(t As Microsoft.Office.Interop.MSProject.Task) As Boolean
            If t Is Nothing Then Return False
            Return Not String.IsNullOrEmpty(t.Text19)
        End Function
    End Module
End Namespace
