' Holds one document property as a name and text value pair.
Namespace ExcelDocument
Public Class XDocProperty
    Public Name As String = String.Empty
    Public Value As String = String.Empty

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class
End Namespace
