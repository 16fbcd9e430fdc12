' Holds a resource's integer identifier together with the exchange schema used to export it; both
' are set by the constructor.
Namespace SkyDriveIntegration
    Public Class DocumentTrackingInfoFields
        Public ResourceUID As Integer = 0
        Public exportSchema As ExchangeSchema

        Public Sub New(ResourceUID As Integer, exportSchema As ExchangeSchema)
            Me.ResourceUID = ResourceUID
            Me.exportSchema = exportSchema
        End Sub

    End Class
End Namespace
