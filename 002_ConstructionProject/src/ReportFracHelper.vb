''' <summary>
''' Plain data holders for report values: a task with per-period value sets, each set carrying
''' period bounds, a resource name and field/value pairs with an accumulated value, plus a
''' per-assignment dictionary keyed by field descriptor.
''' </summary>
Public Class ReportFieldPartValue

    Public Task As Microsoft.Office.Interop.MSProject.Task
    Public Values As List(Of ReportFieldValue)

End Class

Public Class ReportFieldValue
    Public FieldList As List(Of FieldValue) = New List(Of FieldValue)
    Public PeriodStart As Date
    Public PeriodEnd As Date
    Public ResourceName As String
End Class


Public Class FieldValue
    Public Field As FieldDesc
    Public Value As Object
    Public AccumValue As Object

    Public Sub New(ByVal field As FieldDesc, ByVal value As Object, ByVal accumValue As Object)
        Me.Field = field
        Me.Value = value
        Me.AccumValue = accumValue
    End Sub
End Class

Public Class FieldPartValue
    Public Task As Microsoft.Office.Interop.MSProject.Task
    Public Assignment As Microsoft.Office.Interop.MSProject.Assignment
    Public Values As Dictionary(Of FieldDesc, Object)

End Class
