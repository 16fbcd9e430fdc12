''' <summary>
''' Pairs a display name with a stored value, and ToString returns the name so list controls show
''' it.
''' </summary>
Public Class CBList
    Public Value As Object
    Public Name As String
    Public Sub New(ByVal NewValue As Object, ByVal NewName As String)
        Value = NewValue
        Name = NewName
    End Sub

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class
