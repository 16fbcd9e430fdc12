''' <summary>
''' Data holders with public fields: one links task and resource identifiers to an Excel row index,
''' the other holds one task's resource usage values.
''' </summary>
Public Class TaskResourceExcelKeys
    Public TaskUid As String
    Public ResourceUid As String
    Public ExcelRowIndex As Integer
End Class
Public Class TaskUsagePartValues
    Public TaskUid As Integer = 0
    Public ResGroupName As String = ""
    Public ResUid As Integer = 0
    Public ResName As String
    Public IncomeGroupName As String = ""
    Public IsReadonly As Boolean
    Public isSubcontractor As Boolean
End Class
