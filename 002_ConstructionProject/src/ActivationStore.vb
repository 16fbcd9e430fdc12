Imports System.ServiceModel

Class ActivationStore

    ' The licence store and the licence service are read from the settings (LicStoreUrl,
    ' wsULendpoint), never from a fixed address.
    Private Shared ReadOnly _licStoreUrl As String = My.Settings.LicStoreUrl
    Private Shared ReadOnly _installUrl As String = $"https://vendor.example"

    ''' <summary>
    ''' A new object is built on every read, so a caller that changes it does not affect later
    ''' reads.
    ''' </summary>
    Public Shared ReadOnly Property wsULendpoint() As EndpointAddress
        Get
            Return New EndpointAddress(My.Settings.wsULendpoint)
        End Get
    End Property

    Public Shared ReadOnly Property HttpsBinding() As BasicHttpBinding
        Get
            ' Transport security requires an https address, which wsULendpoint uses.
            Return New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        End Get
    End Property

    Public Shared ReadOnly Property LicStoreUrl As String
        Get
            Return _licStoreUrl
        End Get
    End Property

    Public Shared ReadOnly Property InstallUrl As String
        Get
            Return _installUrl
        End Get
    End Property

End Class
