' A SOAP client, built on SoapHttpClientProtocol, for a remote web service that exposes twelve
' operations. These operations read and update server, settings and project data, create, delete
' and check sites, and synchronize site membership. Each operation has a blocking method that
' calls Invoke and returns the first element of the result array. It also has two Async overloads
' that start InvokeAsync with a cached SendOrPostCallback, whose handler raises the matching
' Completed event. The endpoint comes from application settings, and the shadowed Url and
' UseDefaultCredentials properties share one flag, so that credentials chosen automatically for a
' local-host endpoint are dropped when the client is pointed elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WssInteropWS
    
    ''' <summary>
    ''' The binding attribute ties every SoapDocumentMethod below to the named SOAP binding and XML
    ''' namespace. DebuggerStepThrough makes the debugger step over these members rather than into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WssInteropSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/")>  _
    Public Class WssInterop
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one callback field per operation. Each starts as Nothing, is filled the first
        ''' time its Async overload runs, and is reused for every later call, so each operation
        ''' allocates only one delegate.
        ''' </summary>
        Private ReadWssServerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadWssSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateWssSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadWssDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWSSVServerURLsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWSSVServerURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private WSSWebExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateWssSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteWSSSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueueSynchronizeMembershipForWssSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMembershipForWssSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SynchronizeMembershipForPwaAppRootSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is False only while default credentials were turned on by the constructor's
        ''' local-host check and nobody has set UseDefaultCredentials since. The Url setter reads it
        ''' to decide whether it may undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The base constructor runs first, so the base protocol's defaults exist before Url and
        ''' credentials are adjusted here.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The shadowed Url setter runs here while MyBase.Url is still unset, so its local-host
            ' check on the old value finds nothing and leaves credentials alone. The endpoint can
            ' therefore be changed in configuration without touching code.
            Me.Url = Global.psiinterop.My.MySettings.Default.psiinterop_WssInteropWS_WssInterop
            ' For example, a settings URL on host localhost at port 8080 passes the check, so
            ' default credentials are turned on and recorded as automatic. A remote host, or
            ' localhost on port 80, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as explicit, so a later Url change never resets
                ' credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Url is declared Shadows, not Overrides, so code that sets Url through a
        ''' SoapHttpClientProtocol-typed reference bypasses this setter and its credential reset.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold. The old URL must be local, the credentials must
                ' still be the automatic choice, and the new URL must not be local. For example,
                ' moving from localhost:8080 to a remote host on port 80 turns default credentials
                ' off, while moving between two local-host ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is written here instead of Me.UseDefaultCredentials, so the flag
                    ' stays False and the change is still treated as automatic rather than as a
                    ' user choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment must come after the check above, because that check reads the old
                ' URL through MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even one that repeats the current value, marks
        ''' credentials as explicit. After that, the Url setter never changes them for the life of
        ''' the instance.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised only by its operation's Async overloads, and only when at
        ''' least one handler is attached. Operations that return data use their own event argument
        ''' types built from the raw result array. Operations that return nothing use plain
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Public Event ReadWssServerInfoCompleted As ReadWssServerInfoCompletedEventHandler
        
        Public Event ReadWssSettingsCompleted As ReadWssSettingsCompletedEventHandler
        
        Public Event UpdateWssSettingsCompleted As UpdateWssSettingsCompletedEventHandler
        
        Public Event ReadWssDataCompleted As ReadWssDataCompletedEventHandler
        
        Public Event GetWSSVServerURLsCompleted As GetWSSVServerURLsCompletedEventHandler
        
        Public Event GetWSSVServerURLCompleted As GetWSSVServerURLCompletedEventHandler
        
        Public Event WSSWebExistsCompleted As WSSWebExistsCompletedEventHandler
        
        Public Event CreateWssSiteCompleted As CreateWssSiteCompletedEventHandler
        
        Public Event DeleteWSSSiteCompleted As DeleteWSSSiteCompletedEventHandler
        
        Public Event QueueSynchronizeMembershipForWssSiteCompleted As QueueSynchronizeMembershipForWssSiteCompletedEventHandler
        
        Public Event UpdateMembershipForWssSiteCompleted As UpdateMembershipForWssSiteCompletedEventHandler
        
        Public Event SynchronizeMembershipForPwaAppRootSiteCompleted As SynchronizeMembershipForPwaAppRootSiteCompletedEventHandler
        
        ''' <summary>
        ''' The document/literal/wrapped style means the request body is one element named after the
        ''' operation in the given namespace, and parameters are serialized as its children. The
        ''' first attribute argument is the SOAPAction header sent with the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/ReadWssSer"& _ 
            "verInfo", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadWssServerInfo() As WssServersDataSet
            ' The zero-length array, created with an upper bound of -1, sends a request with no
            ' parameters. Invoke blocks until the response arrives, and a SOAP fault or transport
            ' error surfaces as an exception from this call.
            Dim results() As Object = Me.Invoke("ReadWssServerInfo", New Object(-1) {})
            ' Element 0 of the result array holds the operation's return value, deserialized into
            ' the dataset type before the cast.
            Return CType(results(0),WssServersDataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the completion event cannot tell this call
        ''' apart from other calls that also pass Nothing.
        ''' </summary>
        Public Overloads Sub ReadWssServerInfoAsync()
            Me.ReadWssServerInfoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried through to the completion event and is the key that CancelAsync
        ''' uses to find this pending call.
        ''' </summary>
        Public Overloads Sub ReadWssServerInfoAsync(ByVal userState As Object)
            ' The delegate is created only once and kept in its field, so repeated async calls
            ' reuse the same callback.
            If (Me.ReadWssServerInfoOperationCompleted Is Nothing) Then
                Me.ReadWssServerInfoOperationCompleted = AddressOf Me.OnReadWssServerInfoOperationCompleted
            End If
            ' The method returns right after the request starts. The outcome is delivered later
            ' through OnReadWssServerInfoOperationCompleted.
            Me.InvokeAsync("ReadWssServerInfo", New Object(-1) {}, Me.ReadWssServerInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base protocol calls this method with an InvokeCompletedEventArgs that packs the
        ''' results, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnReadWssServerInfoOperationCompleted(ByVal arg As Object)
            ' ReadWssServerInfoCompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. Testing it skips the cast and the allocation when nobody is
            ' listening.
            If (Not (Me.ReadWssServerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed over along with Error, so a handler should
                ' check Error and Cancelled before reading the result.
                RaiseEvent ReadWssServerInfoCompleted(Me, New ReadWssServerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/ReadWssSet"& _ 
            "tings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadWssSettings() As WssSettingsDataSet
            ' Like ReadWssServerInfo, this sends no parameters and casts the first result to the
            ' settings dataset type.
            Dim results() As Object = Me.Invoke("ReadWssSettings", New Object(-1) {})
            Return CType(results(0),WssSettingsDataSet)
        End Function
        
        Public Overloads Sub ReadWssSettingsAsync()
            Me.ReadWssSettingsAsync(Nothing)
        End Sub
        
        Public Overloads Sub ReadWssSettingsAsync(ByVal userState As Object)
            If (Me.ReadWssSettingsOperationCompleted Is Nothing) Then
                Me.ReadWssSettingsOperationCompleted = AddressOf Me.OnReadWssSettingsOperationCompleted
            End If
            ' Pending calls for different operations can overlap on one instance, because each
            ' operation keeps its own callback field.
            Me.InvokeAsync("ReadWssSettings", New Object(-1) {}, Me.ReadWssSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadWssSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadWssSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadWssSettingsCompleted(Me, New ReadWssSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/UpdateWssS"& _ 
            "ettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateWssSettings(ByVal wssSettingsDataSet As WssSettingsDataSet)
            ' The dataset is the only request parameter. Any returned values are discarded, and
            ' only exceptions from Invoke signal failure.
            Me.Invoke("UpdateWssSettings", New Object() {wssSettingsDataSet})
        End Sub
        
        Public Overloads Sub UpdateWssSettingsAsync(ByVal wssSettingsDataSet As WssSettingsDataSet)
            Me.UpdateWssSettingsAsync(wssSettingsDataSet, Nothing)
        End Sub
        
        Public Overloads Sub UpdateWssSettingsAsync(ByVal wssSettingsDataSet As WssSettingsDataSet, ByVal userState As Object)
            If (Me.UpdateWssSettingsOperationCompleted Is Nothing) Then
                Me.UpdateWssSettingsOperationCompleted = AddressOf Me.OnUpdateWssSettingsOperationCompleted
            End If
            ' The async form sends the same one-element parameter array and reports back through
            ' OnUpdateWssSettingsOperationCompleted.
            Me.InvokeAsync("UpdateWssSettings", New Object() {wssSettingsDataSet}, Me.UpdateWssSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateWssSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateWssSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, plain AsyncCompletedEventArgs is enough, so the Results
                ' from the base protocol are not passed on.
                RaiseEvent UpdateWssSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/ReadWssDat"& _ 
            "a", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadWssData(ByVal projectUID As System.Guid) As ProjectWSSInfoDataSet
            ' The Guid is boxed into the parameter array. Invoke serializes the array by position
            ' against this method's parameters, so the element order must match the signature.
            Dim results() As Object = Me.Invoke("ReadWssData", New Object() {projectUID})
            ' The reply is cast to the project dataset type. A reply of the wrong shape fails here
            ' with a cast error.
            Return CType(results(0),ProjectWSSInfoDataSet)
        End Function
        
        Public Overloads Sub ReadWssDataAsync(ByVal projectUID As System.Guid)
            Me.ReadWssDataAsync(projectUID, Nothing)
        End Sub
        
        Public Overloads Sub ReadWssDataAsync(ByVal projectUID As System.Guid, ByVal userState As Object)
            If (Me.ReadWssDataOperationCompleted Is Nothing) Then
                Me.ReadWssDataOperationCompleted = AddressOf Me.OnReadWssDataOperationCompleted
            End If
            ' The same projectUID travels in the async request, and the result reaches handlers
            ' through ReadWssDataCompletedEventArgs.
            Me.InvokeAsync("ReadWssData", New Object() {projectUID}, Me.ReadWssDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadWssDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadWssDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument type wraps the raw Results array; how it exposes the dataset
                ' is defined in that type.
                RaiseEvent ReadWssDataCompleted(Me, New ReadWssDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/GetWSSVSer"& _ 
            "verURLs", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWSSVServerURLs() As String()
            ' No parameters are sent. The reply is a string array, cast straight from element 0.
            Dim results() As Object = Me.Invoke("GetWSSVServerURLs", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetWSSVServerURLsAsync()
            Me.GetWSSVServerURLsAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetWSSVServerURLsAsync(ByVal userState As Object)
            If (Me.GetWSSVServerURLsOperationCompleted Is Nothing) Then
                Me.GetWSSVServerURLsOperationCompleted = AddressOf Me.OnGetWSSVServerURLsOperationCompleted
            End If
            ' Results come back later through OnGetWSSVServerURLsOperationCompleted and its own
            ' event argument type.
            Me.InvokeAsync("GetWSSVServerURLs", New Object(-1) {}, Me.GetWSSVServerURLsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWSSVServerURLsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetWSSVServerURLsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, along with the raw
                ' results.
                RaiseEvent GetWSSVServerURLsCompleted(Me, New GetWSSVServerURLsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/GetWSSVSer"& _ 
            "verURL", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWSSVServerURL(ByVal wssServerUID As System.Guid) As String
            ' The server Guid is the only parameter, and the single string reply is returned as
            ' is.
            Dim results() As Object = Me.Invoke("GetWSSVServerURL", New Object() {wssServerUID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetWSSVServerURLAsync(ByVal wssServerUID As System.Guid)
            Me.GetWSSVServerURLAsync(wssServerUID, Nothing)
        End Sub
        
        Public Overloads Sub GetWSSVServerURLAsync(ByVal wssServerUID As System.Guid, ByVal userState As Object)
            If (Me.GetWSSVServerURLOperationCompleted Is Nothing) Then
                Me.GetWSSVServerURLOperationCompleted = AddressOf Me.OnGetWSSVServerURLOperationCompleted
            End If
            ' The same parameter array is built for the async form, so both paths send identical
            ' requests.
            Me.InvokeAsync("GetWSSVServerURL", New Object() {wssServerUID}, Me.GetWSSVServerURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWSSVServerURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetWSSVServerURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results reach handlers through GetWSSVServerURLCompletedEventArgs.
                RaiseEvent GetWSSVServerURLCompleted(Me, New GetWSSVServerURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/WSSWebExis"& _ 
            "ts", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WSSWebExists(ByVal wssWebFullUrl As String) As Boolean
            ' The full web URL is sent as a plain string. The Boolean answer comes back in element
            ' 0.
            Dim results() As Object = Me.Invoke("WSSWebExists", New Object() {wssWebFullUrl})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub WSSWebExistsAsync(ByVal wssWebFullUrl As String)
            Me.WSSWebExistsAsync(wssWebFullUrl, Nothing)
        End Sub
        
        Public Overloads Sub WSSWebExistsAsync(ByVal wssWebFullUrl As String, ByVal userState As Object)
            If (Me.WSSWebExistsOperationCompleted Is Nothing) Then
                Me.WSSWebExistsOperationCompleted = AddressOf Me.OnWSSWebExistsOperationCompleted
            End If
            ' The async form reports its Boolean result through WSSWebExistsCompletedEventArgs.
            Me.InvokeAsync("WSSWebExists", New Object() {wssWebFullUrl}, Me.WSSWebExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnWSSWebExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.WSSWebExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState come from the base protocol's completion
                ' arguments.
                RaiseEvent WSSWebExistsCompleted(Me, New WSSWebExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/CreateWss"& _ 
            "Site", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateWssSite(ByVal projectUID As System.Guid, ByVal wssServerUID As System.Guid, ByVal wssWebFullUrl As String, ByVal webTemplateLcid As Integer, ByVal webTemplateName As String)
            ' The five values are placed in the order of the method's parameters: project, server,
            ' URL, template locale id and template name. Reordering the array without changing the
            ' signature would serialize values into the wrong elements.
            Me.Invoke("CreateWssSite", New Object() {projectUID, wssServerUID, wssWebFullUrl, webTemplateLcid, webTemplateName})
        End Sub
        
        Public Overloads Sub CreateWssSiteAsync(ByVal projectUID As System.Guid, ByVal wssServerUID As System.Guid, ByVal wssWebFullUrl As String, ByVal webTemplateLcid As Integer, ByVal webTemplateName As String)
            ' userState defaults to Nothing, as in the other single-call overloads.
            Me.CreateWssSiteAsync(projectUID, wssServerUID, wssWebFullUrl, webTemplateLcid, webTemplateName, Nothing)
        End Sub
        
        Public Overloads Sub CreateWssSiteAsync(ByVal projectUID As System.Guid, ByVal wssServerUID As System.Guid, ByVal wssWebFullUrl As String, ByVal webTemplateLcid As Integer, ByVal webTemplateName As String, ByVal userState As Object)
            If (Me.CreateWssSiteOperationCompleted Is Nothing) Then
                Me.CreateWssSiteOperationCompleted = AddressOf Me.OnCreateWssSiteOperationCompleted
            End If
            ' The array must stay in the same order as in the synchronous method, because both
            ' feed the same serialization by position.
            Me.InvokeAsync("CreateWssSite", New Object() {projectUID, wssServerUID, wssWebFullUrl, webTemplateLcid, webTemplateName}, Me.CreateWssSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateWssSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateWssSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Site creation returns nothing, so handlers only learn of success, failure or
                ' cancellation.
                RaiseEvent CreateWssSiteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/DeleteWSS"& _ 
            "Site", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteWSSSite(ByVal projectUID As System.Guid)
            ' Only the project Guid is sent. The method returns after the server replies, and a
            ' fault arrives as an exception.
            Me.Invoke("DeleteWSSSite", New Object() {projectUID})
        End Sub
        
        Public Overloads Sub DeleteWSSSiteAsync(ByVal projectUID As System.Guid)
            Me.DeleteWSSSiteAsync(projectUID, Nothing)
        End Sub
        
        Public Overloads Sub DeleteWSSSiteAsync(ByVal projectUID As System.Guid, ByVal userState As Object)
            If (Me.DeleteWSSSiteOperationCompleted Is Nothing) Then
                Me.DeleteWSSSiteOperationCompleted = AddressOf Me.OnDeleteWSSSiteOperationCompleted
            End If
            ' The async delete reports back through OnDeleteWSSSiteOperationCompleted with no
            ' result data.
            Me.InvokeAsync("DeleteWSSSite", New Object() {projectUID}, Me.DeleteWSSSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteWSSSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteWSSSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive only the error, the cancel flag and their userState.
                RaiseEvent DeleteWSSSiteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/QueueSync"& _ 
            "hronizeMembershipForWssSite", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueSynchronizeMembershipForWssSite(ByVal projectUID As System.Guid, ByVal jobUid As System.Guid)
            ' The project Guid comes first and the job Guid second, matching the parameter order.
            ' The call returns as soon as the server answers the request.
            Me.Invoke("QueueSynchronizeMembershipForWssSite", New Object() {projectUID, jobUid})
        End Sub
        
        Public Overloads Sub QueueSynchronizeMembershipForWssSiteAsync(ByVal projectUID As System.Guid, ByVal jobUid As System.Guid)
            Me.QueueSynchronizeMembershipForWssSiteAsync(projectUID, jobUid, Nothing)
        End Sub
        
        Public Overloads Sub QueueSynchronizeMembershipForWssSiteAsync(ByVal projectUID As System.Guid, ByVal jobUid As System.Guid, ByVal userState As Object)
            If (Me.QueueSynchronizeMembershipForWssSiteOperationCompleted Is Nothing) Then
                Me.QueueSynchronizeMembershipForWssSiteOperationCompleted = AddressOf Me.OnQueueSynchronizeMembershipForWssSiteOperationCompleted
            End If
            ' The async form sends the same two-element array in the same order.
            Me.InvokeAsync("QueueSynchronizeMembershipForWssSite", New Object() {projectUID, jobUid}, Me.QueueSynchronizeMembershipForWssSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueSynchronizeMembershipForWssSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueueSynchronizeMembershipForWssSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is returned, so plain AsyncCompletedEventArgs is used.
                RaiseEvent QueueSynchronizeMembershipForWssSiteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/UpdateMem"& _ 
            "bershipForWssSite", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateMembershipForWssSite(ByVal projectUID As System.Guid, ByVal lastRevCounter As Integer)
            ' The integer counter is boxed after the project Guid, in parameter order, and sent as
            ' the second child element.
            Me.Invoke("UpdateMembershipForWssSite", New Object() {projectUID, lastRevCounter})
        End Sub
        
        Public Overloads Sub UpdateMembershipForWssSiteAsync(ByVal projectUID As System.Guid, ByVal lastRevCounter As Integer)
            Me.UpdateMembershipForWssSiteAsync(projectUID, lastRevCounter, Nothing)
        End Sub
        
        Public Overloads Sub UpdateMembershipForWssSiteAsync(ByVal projectUID As System.Guid, ByVal lastRevCounter As Integer, ByVal userState As Object)
            If (Me.UpdateMembershipForWssSiteOperationCompleted Is Nothing) Then
                Me.UpdateMembershipForWssSiteOperationCompleted = AddressOf Me.OnUpdateMembershipForWssSiteOperationCompleted
            End If
            ' Both arguments travel in the same order as in the synchronous call.
            Me.InvokeAsync("UpdateMembershipForWssSite", New Object() {projectUID, lastRevCounter}, Me.UpdateMembershipForWssSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMembershipForWssSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMembershipForWssSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion carries only the error, the cancel flag and userState.
                RaiseEvent UpdateMembershipForWssSiteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/WssInterop/Synchroni"& _ 
            "zeMembershipForPwaAppRootSite", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/WssInterop/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SynchronizeMembershipForPwaAppRootSite()
            ' The request carries no parameters, sent as a zero-length array, and any returned
            ' values are ignored.
            Me.Invoke("SynchronizeMembershipForPwaAppRootSite", New Object(-1) {})
        End Sub
        
        Public Overloads Sub SynchronizeMembershipForPwaAppRootSiteAsync()
            Me.SynchronizeMembershipForPwaAppRootSiteAsync(Nothing)
        End Sub
        
        Public Overloads Sub SynchronizeMembershipForPwaAppRootSiteAsync(ByVal userState As Object)
            If (Me.SynchronizeMembershipForPwaAppRootSiteOperationCompleted Is Nothing) Then
                Me.SynchronizeMembershipForPwaAppRootSiteOperationCompleted = AddressOf Me.OnSynchronizeMembershipForPwaAppRootSiteOperationCompleted
            End If
            ' The async form has no arguments beyond userState and reports back through
            ' OnSynchronizeMembershipForPwaAppRootSiteOperationCompleted.
            Me.InvokeAsync("SynchronizeMembershipForPwaAppRootSite", New Object(-1) {}, Me.SynchronizeMembershipForPwaAppRootSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSynchronizeMembershipForPwaAppRootSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SynchronizeMembershipForPwaAppRootSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get only the error, the cancel flag and userState for this
                ' parameterless operation.
                RaiseEvent SynchronizeMembershipForPwaAppRootSiteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base protocol, which looks up the pending call by the userState object
        ''' passed to its Async overload. The matching Completed event then reports the call as
        ''' cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local development host. The constructor and the Url
        ''' setter both use it to drive the automatic default-credentials rule.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and empty input return False before a Uri is built, so the constructor and
            ' the setter can pass an unset URL without raising.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException,
            ' which reaches the constructor or the Url setter that called this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
