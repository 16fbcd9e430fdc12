Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml.Linq
Imports ConstructionProject

''' <summary>
''' The client side of the licence and web services, without a server: what a request carries, and
''' that nothing answers for the licence service, so the program stays unlicensed.
''' </summary>
Public Class ServicesTests

    <Fact>
    Public Sub LicenceCheckRequestCarriesUserAndComputerUnderItsAction()
        Dim sent = Capture(Of wsUL.CPULPortType)(New wsUL.CPULPortTypeClient(New BasicHttpBinding(BasicHttpSecurityMode.Transport), LocalEndpoint("https")),
                                                 Sub(c) DirectCast(c, wsUL.CPULPortTypeClient).checklic(42, "PC-7"))

        Assert.Equal("https://service.example/ws/server.php/checklic", sent.Action)
        Dim body = sent.Body.Element(XName.Get("checklic", "http://soapinterop.org/"))
        Assert.NotNull(body)
        Assert.Equal({"user_id", "comp_id"}, body.Elements().Select(Function(e) e.Name.LocalName))
        Assert.Equal({"42", "PC-7"}, body.Elements().Select(Function(e) e.Value))
    End Sub

    <Fact>
    Public Sub LoginSendsTheUserNameAsTheLoginPart()
        Dim sent = Capture(Of microsoftproject.ProjectControllerPortType)(New microsoftproject.ProjectControllerPortTypeClient(New BasicHttpBinding(), LocalEndpoint("http")),
                                                                          Sub(c) DirectCast(c, microsoftproject.ProjectControllerPortTypeClient).login("ivan", "pw", "PC-7", "host", "0", "1.0", ""))

        Assert.Equal("urn:ProjectController#login", sent.Action)
        Dim body = sent.Body.Elements().Single()
        Assert.Equal("login", body.Name.LocalName)
        Assert.Equal("ivan", body.Elements().First().Value)
        Assert.Equal("login", body.Elements().First().Name.LocalName)
    End Sub

    <Fact>
    Public Sub RefusedLicenceServiceLeavesTheProgramUnlicensedAndSaysSo()
        ' No licence archive is stored here and nothing answers at the licence service's address
        ' from the settings, so the archive download is refused. A type cached by an earlier
        ' reading is cleared first.
        SM.CurrLicense = String.Empty
        LicenseRestrictions.currentLic = String.Empty
        Dim shown As New List(Of String)
        Dim closer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().ToList()
                                        shown.Add(f.GetType().Name)
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            Assert.Equal("EDU", WsActivation.GetLicenseType())
            ' The type stays cached as EDU, so the next reading neither asks nor tells again.
            Assert.Equal("EDU", WsActivation.GetLicenseType())
        Finally
            closer.Stop()
        End Try
        Assert.Single(shown)
    End Sub

    ''' <summary>An address on this machine where nothing listens; no request leaves the process.</summary>
    Private Shared Function LocalEndpoint(scheme As String) As EndpointAddress
        Return New EndpointAddress(scheme & "://127.0.0.1:1/ws/server.php")
    End Function

    ''' <summary>
    ''' Runs one call of the client and keeps the request it was about to send; the request is
    ''' stopped before the transport, so the call ends in a CommunicationException.
    ''' </summary>
    Private Shared Function Capture(Of T As Class)(client As ClientBase(Of T), invoke As Action(Of ClientBase(Of T))) As SentRequest
        Dim grab As New RequestGrabber()
        client.Endpoint.EndpointBehaviors.Add(grab)
        Try
            Assert.Throws(Of CommunicationException)(Sub() invoke(client))
        Finally
            client.Abort()
        End Try
        Assert.NotNull(grab.Sent)
        Return grab.Sent
    End Function

    Private Class SentRequest
        Public Action As String
        Public Body As XElement
    End Class

    Private Class RequestGrabber
        Implements IClientMessageInspector, IEndpointBehavior

        Public Sent As SentRequest

        Public Function BeforeSendRequest(ByRef request As Message, channel As IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
            Dim envelope = XElement.Parse(request.CreateBufferedCopy(Integer.MaxValue).CreateMessage().ToString())
            Sent = New SentRequest With {.Action = request.Headers.Action,
                                         .Body = envelope.Elements().First(Function(e) e.Name.LocalName = "Body")}
            Throw New CommunicationException("stopped before sending")
        End Function

        Public Sub AfterReceiveReply(ByRef reply As Message, correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        End Sub

        Public Sub ApplyClientBehavior(endpoint As ServiceEndpoint, clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
            clientRuntime.MessageInspectors.Add(Me)
        End Sub

        Public Sub AddBindingParameters(endpoint As ServiceEndpoint, bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
        End Sub

        Public Sub ApplyDispatchBehavior(endpoint As ServiceEndpoint, endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
        End Sub

        Public Sub Validate(endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
        End Sub
    End Class
End Class
