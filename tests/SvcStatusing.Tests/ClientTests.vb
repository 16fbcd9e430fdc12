Imports System.ServiceModel
Imports System.ServiceModel.Description

''' <summary>
''' The clients are built the way the add-in builds them: a binding and an address made from the
''' project's server URL. Nothing here opens a channel.
''' </summary>
Public Class ClientTests

    Private Const ServerUrl As String = "http://localhost/pwa"
    Private Const Psi As String = "http://schemas.microsoft.com/office/project/server/webservices/"

    Private Shared Function NtlmBinding() As BasicHttpBinding
        Dim bind As New BasicHttpBinding(BasicHttpSecurityMode.TransportCredentialOnly)
        bind.Security.Transport.ClientCredentialType = HttpClientCredentialType.Ntlm
        Return bind
    End Function

    Private Shared Sub AssertEndpoint(endpoint As ServiceEndpoint, bind As BasicHttpBinding, path As String, service As String, operation As String)
        Assert.Equal(New Uri(ServerUrl & path), endpoint.Address.Uri)
        Assert.Same(bind, endpoint.Binding)
        Assert.Equal(service, endpoint.Contract.Name)
        Assert.Equal(Psi & service & "/", endpoint.Contract.Namespace)
        Assert.Equal(Psi & service & "/" & operation, endpoint.Contract.Operations.Find(operation).Messages(0).Action)
    End Sub

    <Fact>
    Public Sub ClientsTalkToTheAddressAndBindingTheCallerGives()
        Dim bind = NtlmBinding()
        Dim lookup As New SvcLookupTable.LookupTableClient(bind, New EndpointAddress(ServerUrl & "/_vti_bin/psi/lookuptable.asmx"))
        lookup.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = System.Security.Principal.TokenImpersonationLevel.Impersonation
        AssertEndpoint(lookup.Endpoint, bind, "/_vti_bin/psi/lookuptable.asmx", "LookupTable", "ReadLookupTables")
        AssertEndpoint(New SvcCustomFields.CustomFieldsClient(bind, New EndpointAddress(ServerUrl & "/_vti_bin/psi/customfields.asmx")).Endpoint,
                       bind, "/_vti_bin/psi/customfields.asmx", "CustomFields", "CreateCustomFields")
        AssertEndpoint(New SvcResource.ResourceClient(bind, New EndpointAddress(ServerUrl & "/_vti_bin/psi/resource.asmx")).Endpoint,
                       bind, "/_vti_bin/psi/resource.asmx", "Resource", "ReadResourceListByDepartment")
        AssertEndpoint(New SvcQueueSystem.QueueSystemClient(bind, New EndpointAddress(ServerUrl & "/_vti_bin/psi/QueueSystem.asmx")).Endpoint,
                       bind, "/_vti_bin/psi/QueueSystem.asmx", "QueueSystem", "ReadMyJobStatus")
    End Sub

    <Fact>
    Public Sub ClientWithoutAConfiguredEndpointHasNoAddressOfItsOwn()
        Assert.Throws(Of InvalidOperationException)(Function() New SvcLookupTable.LookupTableClient())
        Assert.Throws(Of InvalidOperationException)(Function() New SvcStatusing.StatusingClient())
    End Sub

End Class
