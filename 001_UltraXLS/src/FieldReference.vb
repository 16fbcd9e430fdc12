''' <summary>
''' Pairs two field names, set by the two-argument constructor or left Nothing otherwise.
''' </summary>
Public Class FieldReference
    Public BaseField As String
    Public RefField As String
    Sub New()

    End Sub
    Sub New(ByVal baseF As String, ByVal refF As String)
        BaseField = baseF
        RefField = refF
    End Sub
End Class
