''' <summary>
''' Names the system columns, such as code, outline level, parent and date stamp, as string
''' constants so that callers share one spelling.
''' </summary>
Public Class MetadataSysFields
    Public Const SysCode As String = "Code"
    Public Const SysOutlineLevel As String = "OutlineLevel"
    Public Const SysParent As String = "Parent"
    Public Const SysOutlineCode As String = "OutlineCode"
    Public Const SysOrderOutline As String = "OrderOutline"
    Public Const SysSummary As String = "Summary"
    Public Const SysDate As String = "DateTS"
    Public Const SysKey As String = "Key"
    Public Const SysName As String = "Name"
    Public Const SysPath As String = "Path"
End Class
