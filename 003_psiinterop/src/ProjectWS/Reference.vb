' A SOAP client for a fixed set of remote project operations, such as checkout, creation, update,
' deletion, reads, publishing and workspace changes, sent to an endpoint whose URL comes from
' application settings. Each operation has a blocking method that passes its name and a positional
' argument array to Invoke and, where there is a result, casts element 0 of the returned array.
' Each operation also has two Async overloads that call InvokeAsync with a SendOrPostCallback,
' which is built on first use and then cached. That callback turns the base class's
' InvokeCompletedEventArgs into the operation's Completed event, and raises it only when a handler
' is attached. The Url and UseDefaultCredentials properties share one flag. Default credentials
' that were switched on for a localhost endpoint are switched off again when the URL moves
' elsewhere, unless the caller set credentials explicitly.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ProjectWS
    
    ''' <summary>
    ''' The binding attribute supplies the binding name and the namespace that the
    ''' SoapDocumentMethod attributes below also use. DebuggerStepThrough makes the debugger step
    ''' over these members rather than into them. The designer category keeps the class opened as
    ''' code rather than in a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ProjectSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Projec"& _ 
        "t/")>  _
    Public Class Project
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for CheckOutProjectAsync. It stays Nothing until the first async
        ''' call builds it, and every later call on this instance reuses it.
        ''' </summary>
        Private CheckOutProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueCheckInProjectAsync, created on first use and
        ''' pointing at OnQueueCheckInProjectOperationCompleted.
        ''' </summary>
        Private QueueCheckInProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueCreateProjectAsync. Both of its overloads end up
        ''' reading this one field.
        ''' </summary>
        Private QueueCreateProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueCreateProjectAndCheckOutAsync, filled lazily by the
        ''' userState overload.
        ''' </summary>
        Private QueueCreateProjectAndCheckOutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueAddToProjectAsync. It is one per client instance,
        ''' not one per call.
        ''' </summary>
        Private QueueAddToProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for CreateProjectFromTemplateAsync, whose handler forwards
        ''' the returned Guid through a typed args object.
        ''' </summary>
        Private CreateProjectFromTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueDeleteProjectsAsync.
        ''' </summary>
        Private QueueDeleteProjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueRenameProjectAsync.
        ''' </summary>
        Private QueueRenameProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadProjectAsync, whose handler passes the Results array
        ''' on to ReadProjectCompletedEventArgs.
        ''' </summary>
        Private ReadProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadProjectEntitiesAsync.
        ''' </summary>
        Private ReadProjectEntitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueUpdateProjectAsync.
        ''' </summary>
        Private QueueUpdateProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueDeleteFromProjectAsync.
        ''' </summary>
        Private QueueDeleteFromProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadProjectTeamAsync, whose handler carries a team data
        ''' set result.
        ''' </summary>
        Private ReadProjectTeamOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueUpdateProjectTeamAsync.
        ''' </summary>
        Private QueueUpdateProjectTeamOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadSchedulingContextAsync.
        ''' </summary>
        Private ReadSchedulingContextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for GetProjectNameFromProjectUidAsync, whose handler carries
        ''' a String result.
        ''' </summary>
        Private GetProjectNameFromProjectUidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadServerListSeparatorAsync, whose handler carries a
        ''' Char result.
        ''' </summary>
        Private ReadServerListSeparatorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadProjectStatusAsync.
        ''' </summary>
        Private ReadProjectStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueuePublishAsync. It is the only Queue operation here
        ''' whose handler forwards a result.
        ''' </summary>
        Private QueuePublishOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueUpgradeProjectAsync.
        ''' </summary>
        Private QueueUpgradeProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueCreateProposalProjectAndCheckoutAsync.
        ''' </summary>
        Private QueueCreateProposalProjectAndCheckoutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for CreateOperationsWorkFromWssListAsync, whose handler
        ''' forwards a Guid result.
        ''' </summary>
        Private CreateOperationsWorkFromWssListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for UpdateProjectWorkspaceAddressAsync.
        ''' </summary>
        Private UpdateProjectWorkspaceAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadProjectListAsync.
        ''' </summary>
        Private ReadProjectListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for QueueSynchronizeProjectWorkspaceAsync.
        ''' </summary>
        Private QueueSynchronizeProjectWorkspaceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor's URL
        ''' was not a localhost one. While it is False, the Url setter may switch default
        ''' credentials off by itself.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the protocol's own defaults exist before the URL
            ' and credentials below overwrite them.
            MyBase.New
            ' The endpoint is read from application settings, so a different server means a
            ' changed setting rather than changed code. The value must parse as an absolute URI,
            ' because the check on the next line builds a System.Uri from it.
            Me.Url = My.MySettings.Default.psiinterop_ProjectWS_Project
            ' Worked case: a settings URL with host localhost and port 8080 passes the check, so
            ' the process's default credentials are switched on. With port 80, or with a remote
            ' host, the Else branch runs instead.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing UseDefaultCredentials setter, which also sets
                ' the flag to True. The next line must therefore run after it to put the flag back
                ' to False. Swapping the two lines would leave the credentials looking
                ' caller-chosen.
                Me.UseDefaultCredentials = true
                ' False marks the credentials as turned on automatically. A later move to a
                ' non-local URL can then undo them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as explicit. After that, no Url assignment
                ' on this instance ever changes UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: code that holds this object through a SoapHttpClientProtocol or
        ''' WebClientProtocol reference sets the base Url directly and skips the credential check
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three tests hold. The current URL
                ' is localhost on port 1024 or higher, the flag shows the credentials were set
                ' automatically, and the new URL is not such a localhost one. Example: the client
                ' was constructed with host localhost on port 8080 and is then given a remote host
                ' on port 80. The first and third tests pass and the flag is False, so
                ' UseDefaultCredentials becomes False.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase, so the shadowing setter is bypassed and the flag
                    ' stays False. A later move back to a localhost URL does not switch the
                    ' credentials on again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check must read the old
                ' value from MyBase.Url first.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment made through this class also records
        ''' that the caller chose the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes to the base protocol, which uses it for outgoing requests.
                MyBase.UseDefaultCredentials = value
                ' Any assignment here, even of the value already in force, makes the choice stick.
                ' From then on, Url changes leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CheckOutProjectCompleted As CheckOutProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueCheckInProjectCompleted As QueueCheckInProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueCreateProjectCompleted As QueueCreateProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueCreateProjectAndCheckOutCompleted As QueueCreateProjectAndCheckOutCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueAddToProjectCompleted As QueueAddToProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateProjectFromTemplateCompleted As CreateProjectFromTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueDeleteProjectsCompleted As QueueDeleteProjectsCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueRenameProjectCompleted As QueueRenameProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectCompleted As ReadProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectEntitiesCompleted As ReadProjectEntitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueUpdateProjectCompleted As QueueUpdateProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueDeleteFromProjectCompleted As QueueDeleteFromProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectTeamCompleted As ReadProjectTeamCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueUpdateProjectTeamCompleted As QueueUpdateProjectTeamCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadSchedulingContextCompleted As ReadSchedulingContextCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectNameFromProjectUidCompleted As GetProjectNameFromProjectUidCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadServerListSeparatorCompleted As ReadServerListSeparatorCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectStatusCompleted As ReadProjectStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event QueuePublishCompleted As QueuePublishCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueUpgradeProjectCompleted As QueueUpgradeProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueCreateProposalProjectAndCheckoutCompleted As QueueCreateProposalProjectAndCheckoutCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateOperationsWorkFromWssListCompleted As CreateOperationsWorkFromWssListCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateProjectWorkspaceAddressCompleted As UpdateProjectWorkspaceAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectListCompleted As ReadProjectListCompletedEventHandler
        
        '''<remarks/>
        Public Event QueueSynchronizeProjectWorkspaceCompleted As QueueSynchronizeProjectWorkspaceCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/CheckOutProje"& _ 
            "ct", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckOutProject(ByVal projectUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String)
            ' Invoke finds the SOAP metadata of the method in this class that carries the given
            ' name, so the string must keep matching this method's name. The array values are
            ' serialized in the order of the declared parameters. Nothing is returned, so the
            ' result array is ignored, and a SOAP fault surfaces as an exception thrown from this
            ' call.
            Me.Invoke("CheckOutProject", New Object() {projectUid, sessionUid, sessionDescription})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckOutProjectAsync(ByVal projectUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String)
            ' Passing Nothing as userState gives handlers Nothing in UserState. It also leaves
            ' this call with no object of its own for CancelAsync to name.
            Me.CheckOutProjectAsync(projectUid, sessionUid, sessionDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckOutProjectAsync(ByVal projectUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal userState As Object)
            ' The delegate is created once and kept in the field, so repeated async checkouts
            ' share it. Its type is SendOrPostCallback because the base class posts completion
            ' through the synchronization context captured when the call starts.
            If (Me.CheckOutProjectOperationCompleted Is Nothing) Then
                Me.CheckOutProjectOperationCompleted = AddressOf Me.OnCheckOutProjectOperationCompleted
            End If
            ' InvokeAsync returns at once and reuses the metadata of the CheckOutProject method,
            ' so the array must keep the same order as the blocking call. userState comes back
            ' unchanged in the completion arguments.
            Me.InvokeAsync("CheckOutProject", New Object() {projectUid, sessionUid, sessionDescription}, Me.CheckOutProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckOutProjectOperationCompleted(ByVal arg As Object)
            ' Visual Basic stores an event's handlers in a hidden field named after the event plus
            ' Event. When it is Nothing no handler is attached, so the outcome is dropped without
            ' even casting arg.
            If (Not (Me.CheckOutProjectCompletedEvent) Is Nothing) Then
                ' For callbacks registered through InvokeAsync, the argument is the base class's
                ' InvokeCompletedEventArgs, which holds Error, Cancelled, UserState and Results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call does not throw here: its exception travels in Error, and Cancelled
                ' reports whether CancelAsync stopped it. Plain AsyncCompletedEventArgs is enough
                ' because checkout returns no value.
                RaiseEvent CheckOutProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCheckInP"& _ 
            "roject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueCheckInProject(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal force As Boolean, ByVal sessionUid As System.Guid, ByVal sessionDescription As String)
            ' Five values go out in declared order: the job Guid, the project Guid, the force
            ' flag, the session Guid and the description. Reordering the array would put values
            ' under the wrong element names while still compiling, because Option Strict Off and
            ' Object arrays allow any order.
            Me.Invoke("QueueCheckInProject", New Object() {jobUid, projectUid, force, sessionUid, sessionDescription})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCheckInProjectAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal force As Boolean, ByVal sessionUid As System.Guid, ByVal sessionDescription As String)
            ' Forwards to the full overload with Nothing as userState, so both overloads share one
            ' delegate and one completion path.
            Me.QueueCheckInProjectAsync(jobUid, projectUid, force, sessionUid, sessionDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCheckInProjectAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal force As Boolean, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal userState As Object)
            ' Built only on the first async check-in from this instance.
            If (Me.QueueCheckInProjectOperationCompleted Is Nothing) Then
                Me.QueueCheckInProjectOperationCompleted = AddressOf Me.OnQueueCheckInProjectOperationCompleted
            End If
            ' The array mirrors the blocking QueueCheckInProject call, because InvokeAsync
            ' resolves the same SOAP method by name.
            Me.InvokeAsync("QueueCheckInProject", New Object() {jobUid, projectUid, force, sessionUid, sessionDescription}, Me.QueueCheckInProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueCheckInProjectOperationCompleted(ByVal arg As Object)
            ' With no subscriber, completion is silent, including any Error the call produced.
            If (Not (Me.QueueCheckInProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is forwarded. Handlers learn of a failure only through Error and of
                ' cancellation only through Cancelled.
                RaiseEvent QueueCheckInProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreatePro"& _ 
            "ject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueCreateProject(ByVal jobUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' The ProjectDataSet is written into the request by XML serialization. validateOnly is
            ' sent as a plain Boolean element, and the proxy gives it no meaning of its own.
            Me.Invoke("QueueCreateProject", New Object() {jobUid, dataset, validateOnly})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProjectAsync(ByVal jobUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' Convenience overload that supplies Nothing for userState.
            Me.QueueCreateProjectAsync(jobUid, dataset, validateOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProjectAsync(ByVal jobUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean, ByVal userState As Object)
            ' Checked and filled before InvokeAsync, so the callback exists by the time the base
            ' class can complete the operation.
            If (Me.QueueCreateProjectOperationCompleted Is Nothing) Then
                Me.QueueCreateProjectOperationCompleted = AddressOf Me.OnQueueCreateProjectOperationCompleted
            End If
            ' Positional order jobUid, dataset, validateOnly must match the parameters of the
            ' blocking QueueCreateProject.
            Me.InvokeAsync("QueueCreateProject", New Object() {jobUid, dataset, validateOnly}, Me.QueueCreateProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueCreateProjectOperationCompleted(ByVal arg As Object)
            ' Without a handler the completion is ignored.
            If (Not (Me.QueueCreateProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sub operation, so only Error, Cancelled and UserState are passed on.
                RaiseEvent QueueCreateProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreatePro"& _ 
            "jectAndCheckOut", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueCreateProjectAndCheckOut(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' The session Guid and description come before the data set here, unlike
            ' QueueCreateProject, where the data set is second. Each array must follow its own
            ' method's parameter list.
            Me.Invoke("QueueCreateProjectAndCheckOut", New Object() {jobUid, sessionUid, sessionDescription, dataset, validateOnly})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProjectAndCheckOutAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' Delegates to the userState overload with Nothing.
            Me.QueueCreateProjectAndCheckOutAsync(jobUid, sessionUid, sessionDescription, dataset, validateOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProjectAndCheckOutAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean, ByVal userState As Object)
            ' Lazy creation of the shared completion delegate for this operation.
            If (Me.QueueCreateProjectAndCheckOutOperationCompleted Is Nothing) Then
                Me.QueueCreateProjectAndCheckOutOperationCompleted = AddressOf Me.OnQueueCreateProjectAndCheckOutOperationCompleted
            End If
            ' Same five values in the same order as QueueCreateProjectAndCheckOut, under that
            ' method's SOAP action.
            Me.InvokeAsync("QueueCreateProjectAndCheckOut", New Object() {jobUid, sessionUid, sessionDescription, dataset, validateOnly}, Me.QueueCreateProjectAndCheckOutOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueCreateProjectAndCheckOutOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody subscribed.
            If (Not (Me.QueueCreateProjectAndCheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the invoking client as sender, so one handler can serve several
                ' client instances.
                RaiseEvent QueueCreateProjectAndCheckOutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueAddToPro"& _ 
            "ject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueAddToProject(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' Sends the job and session Guids, the data set and the validation flag, and expects
            ' no return value.
            Me.Invoke("QueueAddToProject", New Object() {jobUid, sessionUid, dataset, validateOnly})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueAddToProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' userState defaults to Nothing.
            Me.QueueAddToProjectAsync(jobUid, sessionUid, dataset, validateOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueAddToProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean, ByVal userState As Object)
            ' The delegate field is written without locking. Concurrent first calls could each
            ' build one, and each would point at the same handler method.
            If (Me.QueueAddToProjectOperationCompleted Is Nothing) Then
                Me.QueueAddToProjectOperationCompleted = AddressOf Me.OnQueueAddToProjectOperationCompleted
            End If
            ' Mirrors the parameter order of QueueAddToProject.
            Me.InvokeAsync("QueueAddToProject", New Object() {jobUid, sessionUid, dataset, validateOnly}, Me.QueueAddToProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueAddToProjectOperationCompleted(ByVal arg As Object)
            ' Exits early without a subscriber.
            If (Not (Me.QueueAddToProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported without a result object.
                RaiseEvent QueueAddToProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/CreateProjectF"& _ 
            "romTemplate", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProjectFromTemplate(ByVal templateUid As System.Guid, ByVal projectName As String) As System.Guid
            ' The response's return values arrive in results in order, and this operation has
            ' exactly one. Element 0 is taken as the Guid the server returns.
            Dim results() As Object = Me.Invoke("CreateProjectFromTemplate", New Object() {templateUid, projectName})
            ' CType unboxes the element to Guid and throws InvalidCastException if the
            ' deserialized value has another type.
            Return CType(results(0),System.Guid)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateProjectFromTemplateAsync(ByVal templateUid As System.Guid, ByVal projectName As String)
            ' Supplies Nothing for userState.
            Me.CreateProjectFromTemplateAsync(templateUid, projectName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateProjectFromTemplateAsync(ByVal templateUid As System.Guid, ByVal projectName As String, ByVal userState As Object)
            ' Created on the first async call from templates and reused after that.
            If (Me.CreateProjectFromTemplateOperationCompleted Is Nothing) Then
                Me.CreateProjectFromTemplateOperationCompleted = AddressOf Me.OnCreateProjectFromTemplateOperationCompleted
            End If
            ' Only two values go out: the template Guid and the new name.
            Me.InvokeAsync("CreateProjectFromTemplate", New Object() {templateUid, projectName}, Me.CreateProjectFromTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProjectFromTemplateOperationCompleted(ByVal arg As Object)
            ' Without a handler the returned Guid is discarded.
            If (Not (Me.CreateProjectFromTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the Sub operations, the whole Results array goes to a dedicated args type
                ' that hands the Guid to handlers. Error and Cancelled travel with it, so a
                ' handler should test them before using the value.
                RaiseEvent CreateProjectFromTemplateCompleted(Me, New CreateProjectFromTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueDeletePro"& _ 
            "jects", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueDeleteProjects(ByVal jobUid As System.Guid, ByVal deleteWSS As Boolean, ByVal projectUids() As System.Guid, ByVal deleteBoth As Boolean)
            ' projectUids is one array parameter, so several projects travel in a single request.
            ' The two Boolean flags sit in positions two and four around it.
            Me.Invoke("QueueDeleteProjects", New Object() {jobUid, deleteWSS, projectUids, deleteBoth})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueDeleteProjectsAsync(ByVal jobUid As System.Guid, ByVal deleteWSS As Boolean, ByVal projectUids() As System.Guid, ByVal deleteBoth As Boolean)
            ' Forwards with Nothing as userState.
            Me.QueueDeleteProjectsAsync(jobUid, deleteWSS, projectUids, deleteBoth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueDeleteProjectsAsync(ByVal jobUid As System.Guid, ByVal deleteWSS As Boolean, ByVal projectUids() As System.Guid, ByVal deleteBoth As Boolean, ByVal userState As Object)
            ' Lazily creates the completion delegate for batch deletion.
            If (Me.QueueDeleteProjectsOperationCompleted Is Nothing) Then
                Me.QueueDeleteProjectsOperationCompleted = AddressOf Me.OnQueueDeleteProjectsOperationCompleted
            End If
            ' Same four positions as the blocking call, with the Guid array passed as one element.
            Me.InvokeAsync("QueueDeleteProjects", New Object() {jobUid, deleteWSS, projectUids, deleteBoth}, Me.QueueDeleteProjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueDeleteProjectsOperationCompleted(ByVal arg As Object)
            ' Returns without raising when there are no subscribers.
            If (Not (Me.QueueDeleteProjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is attached, so success shows only as Error being Nothing and
                ' Cancelled being False.
                RaiseEvent QueueDeleteProjectsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueRenamePr"& _ 
            "oject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueRenameProject(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal name As String)
            ' The new name travels as the last of four values, after three Guids.
            Me.Invoke("QueueRenameProject", New Object() {jobUid, sessionUid, projectUid, name})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueRenameProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal name As String)
            ' Defaults userState to Nothing.
            Me.QueueRenameProjectAsync(jobUid, sessionUid, projectUid, name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueRenameProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal name As String, ByVal userState As Object)
            ' One delegate per instance for rename completions.
            If (Me.QueueRenameProjectOperationCompleted Is Nothing) Then
                Me.QueueRenameProjectOperationCompleted = AddressOf Me.OnQueueRenameProjectOperationCompleted
            End If
            ' Array order must equal the blocking QueueRenameProject's parameters.
            Me.InvokeAsync("QueueRenameProject", New Object() {jobUid, sessionUid, projectUid, name}, Me.QueueRenameProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueRenameProjectOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing listens.
            If (Not (Me.QueueRenameProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain completion args, since rename returns nothing.
                RaiseEvent QueueRenameProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProject(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum) As ProjectDataSet
            ' dataStore is an enum value that is serialized by its XML name. The response is
            ' deserialized into the ProjectDataSet type declared as this method's return type.
            Dim results() As Object = Me.Invoke("ReadProject", New Object() {projectUid, dataStore})
            ' The deserializer already produced a ProjectDataSet, so CType only casts the
            ' reference.
            Return CType(results(0),ProjectDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectAsync(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum)
            ' Forwards with Nothing as userState.
            Me.ReadProjectAsync(projectUid, dataStore, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectAsync(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum, ByVal userState As Object)
            ' Built on the first async read.
            If (Me.ReadProjectOperationCompleted Is Nothing) Then
                Me.ReadProjectOperationCompleted = AddressOf Me.OnReadProjectOperationCompleted
            End If
            ' Two values: the project Guid and the data store selector.
            Me.InvokeAsync("ReadProject", New Object() {projectUid, dataStore}, Me.ReadProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadProjectOperationCompleted(ByVal arg As Object)
            ' With no subscriber the read data set is discarded.
            If (Not (Me.ReadProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, which holds the data set at index 0, goes to
                ' ReadProjectCompletedEventArgs together with the status fields.
                RaiseEvent ReadProjectCompleted(Me, New ReadProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectEn"& _ 
            "tities", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProjectEntities(ByVal projectUid As System.Guid, ByVal ProjectEntityType As Integer, ByVal dataStore As DataStoreEnum) As ProjectDataSet
            ' ProjectEntityType is a plain Integer, and the proxy sends any value without a range
            ' check. The values the server accepts are not encoded anywhere in this class.
            Dim results() As Object = Me.Invoke("ReadProjectEntities", New Object() {projectUid, ProjectEntityType, dataStore})
            ' The response becomes a ProjectDataSet, the same type that ReadProject returns.
            Return CType(results(0),ProjectDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectEntitiesAsync(ByVal projectUid As System.Guid, ByVal ProjectEntityType As Integer, ByVal dataStore As DataStoreEnum)
            ' userState becomes Nothing.
            Me.ReadProjectEntitiesAsync(projectUid, ProjectEntityType, dataStore, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectEntitiesAsync(ByVal projectUid As System.Guid, ByVal ProjectEntityType As Integer, ByVal dataStore As DataStoreEnum, ByVal userState As Object)
            ' Lazily created delegate for entity reads.
            If (Me.ReadProjectEntitiesOperationCompleted Is Nothing) Then
                Me.ReadProjectEntitiesOperationCompleted = AddressOf Me.OnReadProjectEntitiesOperationCompleted
            End If
            ' Three values in the order projectUid, ProjectEntityType, dataStore.
            Me.InvokeAsync("ReadProjectEntities", New Object() {projectUid, ProjectEntityType, dataStore}, Me.ReadProjectEntitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadProjectEntitiesOperationCompleted(ByVal arg As Object)
            ' Returns early without a handler.
            If (Not (Me.ReadProjectEntitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is forwarded through ReadProjectEntitiesCompletedEventArgs.
                RaiseEvent ReadProjectEntitiesCompleted(Me, New ReadProjectEntitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdatePr"& _ 
            "oject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueUpdateProject(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' This has the same shape as QueueAddToProject: job, session, data set and validation
            ' flag, with no return value.
            Me.Invoke("QueueUpdateProject", New Object() {jobUid, sessionUid, dataset, validateOnly})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpdateProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean)
            ' Defaults userState to Nothing.
            Me.QueueUpdateProjectAsync(jobUid, sessionUid, dataset, validateOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpdateProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal dataset As ProjectDataSet, ByVal validateOnly As Boolean, ByVal userState As Object)
            ' Created once, on the first async update.
            If (Me.QueueUpdateProjectOperationCompleted Is Nothing) Then
                Me.QueueUpdateProjectOperationCompleted = AddressOf Me.OnQueueUpdateProjectOperationCompleted
            End If
            ' Positions match the blocking QueueUpdateProject.
            Me.InvokeAsync("QueueUpdateProject", New Object() {jobUid, sessionUid, dataset, validateOnly}, Me.QueueUpdateProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueUpdateProjectOperationCompleted(ByVal arg As Object)
            ' No subscribers, no event.
            If (Not (Me.QueueUpdateProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result payload, so only the status fields are passed on.
                RaiseEvent QueueUpdateProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueDeleteFr"& _ 
            "omProject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueDeleteFromProject(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal projectEntityUids() As System.Guid)
            ' projectEntityUids is a Guid array sent as one element, after the job, session and
            ' project Guids.
            Me.Invoke("QueueDeleteFromProject", New Object() {jobUid, sessionUid, projectUid, projectEntityUids})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueDeleteFromProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal projectEntityUids() As System.Guid)
            ' Forwards with Nothing as userState.
            Me.QueueDeleteFromProjectAsync(jobUid, sessionUid, projectUid, projectEntityUids, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueDeleteFromProjectAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal projectEntityUids() As System.Guid, ByVal userState As Object)
            ' Lazily created completion delegate for entity deletion.
            If (Me.QueueDeleteFromProjectOperationCompleted Is Nothing) Then
                Me.QueueDeleteFromProjectOperationCompleted = AddressOf Me.OnQueueDeleteFromProjectOperationCompleted
            End If
            ' Same four values and order as QueueDeleteFromProject.
            Me.InvokeAsync("QueueDeleteFromProject", New Object() {jobUid, sessionUid, projectUid, projectEntityUids}, Me.QueueDeleteFromProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueDeleteFromProjectOperationCompleted(ByVal arg As Object)
            ' Skipped without a handler.
            If (Not (Me.QueueDeleteFromProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported without a result.
                RaiseEvent QueueDeleteFromProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectT"& _ 
            "eam", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProjectTeam(ByVal projectUid As System.Guid) As ProjectTeamDataSet
            ' Only the project Guid is sent. The reply is deserialized into ProjectTeamDataSet,
            ' the declared return type.
            Dim results() As Object = Me.Invoke("ReadProjectTeam", New Object() {projectUid})
            ' The element is cast to the team data set type, not to ProjectDataSet.
            Return CType(results(0),ProjectTeamDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectTeamAsync(ByVal projectUid As System.Guid)
            ' Supplies Nothing for userState.
            Me.ReadProjectTeamAsync(projectUid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectTeamAsync(ByVal projectUid As System.Guid, ByVal userState As Object)
            ' Built on the first async team read.
            If (Me.ReadProjectTeamOperationCompleted Is Nothing) Then
                Me.ReadProjectTeamOperationCompleted = AddressOf Me.OnReadProjectTeamOperationCompleted
            End If
            ' A one-element array holding the project Guid.
            Me.InvokeAsync("ReadProjectTeam", New Object() {projectUid}, Me.ReadProjectTeamOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadProjectTeamOperationCompleted(ByVal arg As Object)
            ' Returns without raising when nobody subscribed.
            If (Not (Me.ReadProjectTeamCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array goes to ReadProjectTeamCompletedEventArgs.
                RaiseEvent ReadProjectTeamCompleted(Me, New ReadProjectTeamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpdatePr"& _ 
            "ojectTeam", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueUpdateProjectTeam(ByVal JobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal dataset As ProjectTeamDataSet)
            ' The team data set is the last of four values, after the job, session and project
            ' Guids.
            Me.Invoke("QueueUpdateProjectTeam", New Object() {JobUid, sessionUid, projectUid, dataset})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpdateProjectTeamAsync(ByVal JobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal dataset As ProjectTeamDataSet)
            ' Forwards with Nothing as userState.
            Me.QueueUpdateProjectTeamAsync(JobUid, sessionUid, projectUid, dataset, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpdateProjectTeamAsync(ByVal JobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal projectUid As System.Guid, ByVal dataset As ProjectTeamDataSet, ByVal userState As Object)
            ' Lazily creates the team-update completion delegate.
            If (Me.QueueUpdateProjectTeamOperationCompleted Is Nothing) Then
                Me.QueueUpdateProjectTeamOperationCompleted = AddressOf Me.OnQueueUpdateProjectTeamOperationCompleted
            End If
            ' The argument order matches QueueUpdateProjectTeam.
            Me.InvokeAsync("QueueUpdateProjectTeam", New Object() {JobUid, sessionUid, projectUid, dataset}, Me.QueueUpdateProjectTeamOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueUpdateProjectTeamOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.QueueUpdateProjectTeamCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No return value to forward.
                RaiseEvent QueueUpdateProjectTeamCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadScheduling"& _ 
            "Context", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadSchedulingContext(ByVal projectUids() As System.Guid, ByVal resourceUids() As System.Guid) As ProjectContextDataSet
            ' Two Guid arrays are sent side by side, each as a single parameter element. The reply
            ' is a ProjectContextDataSet.
            Dim results() As Object = Me.Invoke("ReadSchedulingContext", New Object() {projectUids, resourceUids})
            ' Element 0 is cast to ProjectContextDataSet.
            Return CType(results(0),ProjectContextDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadSchedulingContextAsync(ByVal projectUids() As System.Guid, ByVal resourceUids() As System.Guid)
            ' Defaults userState to Nothing.
            Me.ReadSchedulingContextAsync(projectUids, resourceUids, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadSchedulingContextAsync(ByVal projectUids() As System.Guid, ByVal resourceUids() As System.Guid, ByVal userState As Object)
            ' Created on the first async scheduling-context read.
            If (Me.ReadSchedulingContextOperationCompleted Is Nothing) Then
                Me.ReadSchedulingContextOperationCompleted = AddressOf Me.OnReadSchedulingContextOperationCompleted
            End If
            ' Project array first, then resource array, as in the blocking method.
            Me.InvokeAsync("ReadSchedulingContext", New Object() {projectUids, resourceUids}, Me.ReadSchedulingContextOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadSchedulingContextOperationCompleted(ByVal arg As Object)
            ' Skips the event without subscribers.
            If (Not (Me.ReadSchedulingContextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result goes to ReadSchedulingContextCompletedEventArgs.
                RaiseEvent ReadSchedulingContextCompleted(Me, New ReadSchedulingContextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/GetProjectN"& _ 
            "ameFromProjectUid", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectNameFromProjectUid(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum) As String
            ' Sends the project Guid and data store selector and expects a single String back.
            Dim results() As Object = Me.Invoke("GetProjectNameFromProjectUid", New Object() {projectUid, dataStore})
            ' A Nothing element stays Nothing after CType to String, so callers must allow for a
            ' missing name.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectNameFromProjectUidAsync(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum)
            ' Forwards with Nothing as userState.
            Me.GetProjectNameFromProjectUidAsync(projectUid, dataStore, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectNameFromProjectUidAsync(ByVal projectUid As System.Guid, ByVal dataStore As DataStoreEnum, ByVal userState As Object)
            ' Lazily created delegate for name lookups.
            If (Me.GetProjectNameFromProjectUidOperationCompleted Is Nothing) Then
                Me.GetProjectNameFromProjectUidOperationCompleted = AddressOf Me.OnGetProjectNameFromProjectUidOperationCompleted
            End If
            ' Two values, in the same order as the blocking call.
            Me.InvokeAsync("GetProjectNameFromProjectUid", New Object() {projectUid, dataStore}, Me.GetProjectNameFromProjectUidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectNameFromProjectUidOperationCompleted(ByVal arg As Object)
            ' Returns early without a handler.
            If (Not (Me.GetProjectNameFromProjectUidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result travels in GetProjectNameFromProjectUidCompletedEventArgs.
                RaiseEvent GetProjectNameFromProjectUidCompleted(Me, New GetProjectNameFromProjectUidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadServerList"& _ 
            "Separator", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadServerListSeparator() As Char
            ' In Visual Basic an array bound is an upper bound, so New Object(-1) {} is a
            ' zero-length array. The request carries no parameters. A single Char comes back.
            Dim results() As Object = Me.Invoke("ReadServerListSeparator", New Object(-1) {})
            ' The element is converted to Char.
            Return CType(results(0),Char)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadServerListSeparatorAsync()
            ' The only overload without arguments, and it supplies Nothing for userState.
            Me.ReadServerListSeparatorAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadServerListSeparatorAsync(ByVal userState As Object)
            ' Built on the first async separator read.
            If (Me.ReadServerListSeparatorOperationCompleted Is Nothing) Then
                Me.ReadServerListSeparatorOperationCompleted = AddressOf Me.OnReadServerListSeparatorOperationCompleted
            End If
            ' Again an empty argument array, because the operation takes no input.
            Me.InvokeAsync("ReadServerListSeparator", New Object(-1) {}, Me.ReadServerListSeparatorOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadServerListSeparatorOperationCompleted(ByVal arg As Object)
            ' Without subscribers the Char is discarded.
            If (Not (Me.ReadServerListSeparatorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result goes to ReadServerListSeparatorCompletedEventArgs.
                RaiseEvent ReadServerListSeparatorCompleted(Me, New ReadServerListSeparatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectSt"& _ 
            "atus", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProjectStatus(ByVal projGuid As System.Guid, ByVal dataStore As DataStoreEnum, ByVal projName As String, ByVal projType As Integer) As ProjectDataSet
            ' Four values go out: the Guid, the data store, a name String and an Integer type
            ' code. The proxy passes the code through without checking it. The reply is a
            ' ProjectDataSet.
            Dim results() As Object = Me.Invoke("ReadProjectStatus", New Object() {projGuid, dataStore, projName, projType})
            ' Cast to ProjectDataSet, the same type ReadProject yields.
            Return CType(results(0),ProjectDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectStatusAsync(ByVal projGuid As System.Guid, ByVal dataStore As DataStoreEnum, ByVal projName As String, ByVal projType As Integer)
            ' Defaults userState to Nothing.
            Me.ReadProjectStatusAsync(projGuid, dataStore, projName, projType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectStatusAsync(ByVal projGuid As System.Guid, ByVal dataStore As DataStoreEnum, ByVal projName As String, ByVal projType As Integer, ByVal userState As Object)
            ' Lazily created delegate for status reads.
            If (Me.ReadProjectStatusOperationCompleted Is Nothing) Then
                Me.ReadProjectStatusOperationCompleted = AddressOf Me.OnReadProjectStatusOperationCompleted
            End If
            ' Order is projGuid, dataStore, projName, projType.
            Me.InvokeAsync("ReadProjectStatus", New Object() {projGuid, dataStore, projName, projType}, Me.ReadProjectStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadProjectStatusOperationCompleted(ByVal arg As Object)
            ' Skipped without a handler.
            If (Not (Me.ReadProjectStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The data set is forwarded in ReadProjectStatusCompletedEventArgs.
                RaiseEvent ReadProjectStatusCompleted(Me, New ReadProjectStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueuePublish", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QueuePublish(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal fullPublish As Boolean, ByVal WssURL As String) As ProjectRelationsDataSet
            ' WssURL is sent as an ordinary String, with no URI parsing on this side, unlike the
            ' Url property. The reply is a ProjectRelationsDataSet.
            Dim results() As Object = Me.Invoke("QueuePublish", New Object() {jobUid, projectUid, fullPublish, WssURL})
            ' Cast to ProjectRelationsDataSet, the declared return type.
            Return CType(results(0),ProjectRelationsDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QueuePublishAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal fullPublish As Boolean, ByVal WssURL As String)
            ' Forwards with Nothing as userState.
            Me.QueuePublishAsync(jobUid, projectUid, fullPublish, WssURL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueuePublishAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal fullPublish As Boolean, ByVal WssURL As String, ByVal userState As Object)
            ' Created on the first async publish.
            If (Me.QueuePublishOperationCompleted Is Nothing) Then
                Me.QueuePublishOperationCompleted = AddressOf Me.OnQueuePublishOperationCompleted
            End If
            ' The four values keep the order of QueuePublish.
            Me.InvokeAsync("QueuePublish", New Object() {jobUid, projectUid, fullPublish, WssURL}, Me.QueuePublishOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueuePublishOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned relations data set is dropped.
            If (Not (Me.QueuePublishCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' QueuePublishCompletedEventArgs carries the result, so this is the one Queue
                ' operation whose completion has a payload.
                RaiseEvent QueuePublishCompleted(Me, New QueuePublishCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueUpgradeP"& _ 
            "roject", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueUpgradeProject(ByVal projectUID As System.Guid)
            ' A one-element array holding just the project Guid, with no job Guid, unlike most
            ' Queue operations here.
            Me.Invoke("QueueUpgradeProject", New Object() {projectUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpgradeProjectAsync(ByVal projectUID As System.Guid)
            ' Supplies Nothing for userState.
            Me.QueueUpgradeProjectAsync(projectUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueUpgradeProjectAsync(ByVal projectUID As System.Guid, ByVal userState As Object)
            ' Lazily created upgrade completion delegate.
            If (Me.QueueUpgradeProjectOperationCompleted Is Nothing) Then
                Me.QueueUpgradeProjectOperationCompleted = AddressOf Me.OnQueueUpgradeProjectOperationCompleted
            End If
            ' Single Guid argument, as in the blocking call.
            Me.InvokeAsync("QueueUpgradeProject", New Object() {projectUID}, Me.QueueUpgradeProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueUpgradeProjectOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.QueueUpgradeProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to forward.
                RaiseEvent QueueUpgradeProjectCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueCreatePro"& _ 
            "posalProjectAndCheckout", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueCreateProposalProjectAndCheckout(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal projDS As ProjectDataSet, ByVal validateOnly As Boolean, ByVal publishProject As Boolean)
            ' Six values: job and session Guids, the description, the data set and two Boolean
            ' flags. Both flags are plain Booleans, so swapping them in the array would go
            ' unnoticed at compile time.
            Me.Invoke("QueueCreateProposalProjectAndCheckout", New Object() {jobUid, sessionUid, sessionDescription, projDS, validateOnly, publishProject})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProposalProjectAndCheckoutAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal projDS As ProjectDataSet, ByVal validateOnly As Boolean, ByVal publishProject As Boolean)
            ' Forwards with Nothing as userState.
            Me.QueueCreateProposalProjectAndCheckoutAsync(jobUid, sessionUid, sessionDescription, projDS, validateOnly, publishProject, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueCreateProposalProjectAndCheckoutAsync(ByVal jobUid As System.Guid, ByVal sessionUid As System.Guid, ByVal sessionDescription As String, ByVal projDS As ProjectDataSet, ByVal validateOnly As Boolean, ByVal publishProject As Boolean, ByVal userState As Object)
            ' Built on the first async proposal creation.
            If (Me.QueueCreateProposalProjectAndCheckoutOperationCompleted Is Nothing) Then
                Me.QueueCreateProposalProjectAndCheckoutOperationCompleted = AddressOf Me.OnQueueCreateProposalProjectAndCheckoutOperationCompleted
            End If
            ' The six positions mirror QueueCreateProposalProjectAndCheckout exactly.
            Me.InvokeAsync("QueueCreateProposalProjectAndCheckout", New Object() {jobUid, sessionUid, sessionDescription, projDS, validateOnly, publishProject}, Me.QueueCreateProposalProjectAndCheckoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueCreateProposalProjectAndCheckoutOperationCompleted(ByVal arg As Object)
            ' Skipped when nobody subscribed.
            If (Not (Me.QueueCreateProposalProjectAndCheckoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported without a result.
                RaiseEvent QueueCreateProposalProjectAndCheckoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/CreateOperati"& _ 
            "onsWorkFromWssList", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateOperationsWorkFromWssList(ByVal sessionUid As System.Guid, ByVal listDataXml As String, ByVal priorityMappingsXml As String, ByVal projectName As String, ByVal projectDescription As String, ByVal titleFieldName As String, ByVal startDateFieldName As String, ByVal finishDateFieldName As String, ByVal taskPriorityFieldName As String, ByVal percentCompleteFieldName As String, ByVal resourceFieldName As String, ByVal includeWorkflow As Boolean) As System.Guid
            ' Twelve positional values, eight of them Strings. The request elements take their
            ' names from the parameter positions, so swapping two field-name values in this array
            ' would still compile but would send each value under the wrong element. The two XML
            ' arguments go out as ordinary Strings.
            Dim results() As Object = Me.Invoke("CreateOperationsWorkFromWssList", New Object() {sessionUid, listDataXml, priorityMappingsXml, projectName, projectDescription, titleFieldName, startDateFieldName, finishDateFieldName, taskPriorityFieldName, percentCompleteFieldName, resourceFieldName, includeWorkflow})
            ' A single Guid comes back at index 0.
            Return CType(results(0),System.Guid)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateOperationsWorkFromWssListAsync(ByVal sessionUid As System.Guid, ByVal listDataXml As String, ByVal priorityMappingsXml As String, ByVal projectName As String, ByVal projectDescription As String, ByVal titleFieldName As String, ByVal startDateFieldName As String, ByVal finishDateFieldName As String, ByVal taskPriorityFieldName As String, ByVal percentCompleteFieldName As String, ByVal resourceFieldName As String, ByVal includeWorkflow As Boolean)
            ' Forwards all twelve values plus Nothing for userState.
            Me.CreateOperationsWorkFromWssListAsync(sessionUid, listDataXml, priorityMappingsXml, projectName, projectDescription, titleFieldName, startDateFieldName, finishDateFieldName, taskPriorityFieldName, percentCompleteFieldName, resourceFieldName, includeWorkflow, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateOperationsWorkFromWssListAsync(ByVal sessionUid As System.Guid, ByVal listDataXml As String, ByVal priorityMappingsXml As String, ByVal projectName As String, ByVal projectDescription As String, ByVal titleFieldName As String, ByVal startDateFieldName As String, ByVal finishDateFieldName As String, ByVal taskPriorityFieldName As String, ByVal percentCompleteFieldName As String, ByVal resourceFieldName As String, ByVal includeWorkflow As Boolean, ByVal userState As Object)
            ' Lazily created delegate for this operation.
            If (Me.CreateOperationsWorkFromWssListOperationCompleted Is Nothing) Then
                Me.CreateOperationsWorkFromWssListOperationCompleted = AddressOf Me.OnCreateOperationsWorkFromWssListOperationCompleted
            End If
            ' The array must stay identical in order to the blocking call's array.
            Me.InvokeAsync("CreateOperationsWorkFromWssList", New Object() {sessionUid, listDataXml, priorityMappingsXml, projectName, projectDescription, titleFieldName, startDateFieldName, finishDateFieldName, taskPriorityFieldName, percentCompleteFieldName, resourceFieldName, includeWorkflow}, Me.CreateOperationsWorkFromWssListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateOperationsWorkFromWssListOperationCompleted(ByVal arg As Object)
            ' Returns without raising when there are no subscribers.
            If (Not (Me.CreateOperationsWorkFromWssListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Guid result goes to CreateOperationsWorkFromWssListCompletedEventArgs.
                RaiseEvent CreateOperationsWorkFromWssListCompleted(Me, New CreateOperationsWorkFromWssListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/UpdateProjec"& _ 
            "tWorkspaceAddress", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateProjectWorkspaceAddress(ByVal projectUid As System.Guid, ByVal newWebName As String, ByVal newWSSServerUID As System.Guid)
            ' Sends the project Guid, a new name String and a second Guid, and expects nothing
            ' back.
            Me.Invoke("UpdateProjectWorkspaceAddress", New Object() {projectUid, newWebName, newWSSServerUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateProjectWorkspaceAddressAsync(ByVal projectUid As System.Guid, ByVal newWebName As String, ByVal newWSSServerUID As System.Guid)
            ' Supplies Nothing for userState.
            Me.UpdateProjectWorkspaceAddressAsync(projectUid, newWebName, newWSSServerUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateProjectWorkspaceAddressAsync(ByVal projectUid As System.Guid, ByVal newWebName As String, ByVal newWSSServerUID As System.Guid, ByVal userState As Object)
            ' Built on the first async address update.
            If (Me.UpdateProjectWorkspaceAddressOperationCompleted Is Nothing) Then
                Me.UpdateProjectWorkspaceAddressOperationCompleted = AddressOf Me.OnUpdateProjectWorkspaceAddressOperationCompleted
            End If
            ' Order is projectUid, newWebName, newWSSServerUID.
            Me.InvokeAsync("UpdateProjectWorkspaceAddress", New Object() {projectUid, newWebName, newWSSServerUID}, Me.UpdateProjectWorkspaceAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateProjectWorkspaceAddressOperationCompleted(ByVal arg As Object)
            ' Skipped without a handler.
            If (Not (Me.UpdateProjectWorkspaceAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result payload.
                RaiseEvent UpdateProjectWorkspaceAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/ReadProjectLi"& _ 
            "st", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProjectList() As ProjectDataSet
            ' Takes no input, so the argument array is the zero-length New Object(-1) {}. The
            ' whole list comes back as one ProjectDataSet.
            Dim results() As Object = Me.Invoke("ReadProjectList", New Object(-1) {})
            ' Cast to ProjectDataSet.
            Return CType(results(0),ProjectDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectListAsync()
            ' Forwards with Nothing as userState.
            Me.ReadProjectListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectListAsync(ByVal userState As Object)
            ' Created on the first async list read.
            If (Me.ReadProjectListOperationCompleted Is Nothing) Then
                Me.ReadProjectListOperationCompleted = AddressOf Me.OnReadProjectListOperationCompleted
            End If
            ' Empty argument array, matching the blocking call.
            Me.InvokeAsync("ReadProjectList", New Object(-1) {}, Me.ReadProjectListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadProjectListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the list is discarded.
            If (Not (Me.ReadProjectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The data set goes to ReadProjectListCompletedEventArgs.
                RaiseEvent ReadProjectListCompleted(Me, New ReadProjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Project/QueueSynchro"& _ 
            "nizeProjectWorkspace", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Project/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueSynchronizeProjectWorkspace(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal forceFullSync As Boolean)
            ' Three values: job Guid, project Guid and a Boolean, with no return value.
            Me.Invoke("QueueSynchronizeProjectWorkspace", New Object() {jobUid, projectUid, forceFullSync})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueSynchronizeProjectWorkspaceAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal forceFullSync As Boolean)
            ' Defaults userState to Nothing.
            Me.QueueSynchronizeProjectWorkspaceAsync(jobUid, projectUid, forceFullSync, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueueSynchronizeProjectWorkspaceAsync(ByVal jobUid As System.Guid, ByVal projectUid As System.Guid, ByVal forceFullSync As Boolean, ByVal userState As Object)
            ' Lazily created delegate for workspace synchronization.
            If (Me.QueueSynchronizeProjectWorkspaceOperationCompleted Is Nothing) Then
                Me.QueueSynchronizeProjectWorkspaceOperationCompleted = AddressOf Me.OnQueueSynchronizeProjectWorkspaceOperationCompleted
            End If
            ' Positions match QueueSynchronizeProjectWorkspace.
            Me.InvokeAsync("QueueSynchronizeProjectWorkspace", New Object() {jobUid, projectUid, forceFullSync}, Me.QueueSynchronizeProjectWorkspaceOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueSynchronizeProjectWorkspaceOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.QueueSynchronizeProjectWorkspaceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is reported without a result.
                RaiseEvent QueueSynchronizeProjectWorkspaceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class. Cancellation is matched by the userState object that the
            ' async call was started with, and the matching Completed event then reports Cancelled
            ' as True.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL counts as not local and returns before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string.
            ' Because of that, both the constructor and the Url setter need absolute URLs.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' True here lets the constructor switch on default credentials and lets the Url
                ' setter later switch them off.
                Return true
            End If
            ' Every other URL, whether remote or localhost on a port below 1024, is treated as not
            ' local.
            Return false
        End Function
    End Class
    
End Namespace
