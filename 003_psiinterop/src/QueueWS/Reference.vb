' Wraps a remote SOAP queue-management service as a client class. The endpoint comes from
' application settings, and requests go out as document/literal wrapped messages. Each remote
' operation has a blocking method that calls Invoke and casts the returned object array. It also
' has two asynchronous overloads that call InvokeAsync and later reach a private completion
' callback, which raises a matching public event. The operations share only the base-class
' connection settings, the lazily cached callback delegates, and a flag that records whether the
' caller chose the credential mode. Attach handlers to a Completed event before the asynchronous
' call finishes, because a completion with no subscriber is dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QueueWS
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding and its namespace, and every operation below
    ''' repeats that namespace for both request and response. Changing it in one place but not the
    ''' others would leave the message elements in a namespace the binding does not declare.
    ''' DebuggerStepThrough keeps the debugger from stepping into these wrappers. The designer
    ''' category opens the class in code view instead of a design surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="QueueSystemSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Class QueueSystem
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field holds the delegate that one operation hands to
        ''' InvokeAsync. It is Nothing until that operation's first asynchronous call creates it,
        ''' and later calls on the same instance reuse it.
        ''' </summary>
        Private CancelJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached for the one-argument cancel; the delegate it holds leads to a plain
        ''' AsyncCompletedEventArgs, because that operation returns nothing.
        ''' </summary>
        Private CancelJobSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelCorrelationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The delegate cached here leads to the only completion path whose results carry two
        ''' slots: the job state and the error text.
        ''' </summary>
        Private GetJobCompletionStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnblockCorrelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetryJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetryCorrelationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueuePurgeArchivedJobsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here through the job wait time, the cached callbacks deliver an Integer in the
        ''' first result slot, wrapped in operation-specific event arguments.
        ''' </summary>
        Private GetProposedJobWaitTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobGroupWaitTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobGroupWaitTimeSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobWaitTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The status-reading callbacks cached from here deliver a QueueStatusDataSet in the first
        ''' result slot.
        ''' </summary>
        Private ReadAllJobStatusSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadAllJobStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadProjectJobStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadMyJobStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This count callback delivers an Integer, not a dataset, even though it sits among the
        ''' status reads.
        ''' </summary>
        Private GetMyJobCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadJobStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadJobStatusSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for the correlation-based job count, whose completion carries an
        ''' Integer result.
        ''' </summary>
        Private GetJobCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback whose completion carries the configuration text as a String in the
        ''' first result slot.
        ''' </summary>
        Private ReadQueueConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for the configuration write; like the other void operations, its
        ''' event receives only error, cancellation and user state.
        ''' </summary>
        Private SetQueueConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurgeQueueStatisticsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by the caller (True) or switched on
        ''' automatically by the constructor for a local endpoint (False). The Url setter reads it
        ''' so that it only undoes a credential choice the class made itself.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor sets up the protocol settings that the assignments below then
            ' overwrite.
            MyBase.New
            ' Assigning through Me.Url rather than MyBase.Url sends the settings value through the
            ' shadowed setter below, which compares it with the previous base URL.
            Me.Url = My.MySettings.Default.psiinterop_QueueWS_QueueSystem
            ' Only a URL whose host is localhost and whose port is 1024 or higher counts as local.
            ' For example, localhost on port 8080 enters this branch, while localhost on the
            ' default port 80, or any other host, goes to Else.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed property, which also sets the explicit
                ' flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' This reset must follow the assignment above, so that the credential choice is
                ' marked as automatic and a later move to a non-local Url can turn it off again.
                ' Swapping the two lines would leave the flag True and the credentials stuck on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credentials are not changed. Setting the flag to
                ' True here means the Url setter never resets UseDefaultCredentials for this
                ' instance, because only the local branch above ever stores False.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url, so assignments made through this class's own type run the
        ''' credential check. Code that holds the object as the base protocol type bypasses it and
        ''' sets the base Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reading forwards to the base value; this class keeps no copy of the URL.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are turned off only when all three tests hold: the current
                ' URL is local, the constructor rather than the caller switched credentials on,
                ' and the new value is not local. Example: an instance built for localhost port
                ' 8080 and then pointed at a remote host passes all three, so credentials are
                ' reset. Pointed at localhost port 9000 instead, it fails the third test and
                ' credentials stay on. A value that is not an absolute URI throws
                ' UriFormatException in the third test when the first two pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is used rather than Me so the explicit flag stays False. Going
                    ' through the shadowed property would record this automatic reset as a choice
                    ' made by the caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the test above has read the old one from
                ' MyBase.Url, so this step must stay last.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment through this class, even one that repeats the current
        ''' value, records the credential mode as the caller's decision.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes straight to the base property, which is what the transport
                ' actually uses when sending requests.
                MyBase.UseDefaultCredentials = value
                ' Nothing outside the constructor clears this flag. After any explicit assignment,
                ' later Url changes leave the credentials exactly as the caller set them.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CancelJobCompleted As CancelJobCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelJobSimpleCompleted As CancelJobSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelCorrelationCompleted As CancelCorrelationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobCompletionStateCompleted As GetJobCompletionStateCompletedEventHandler
        
        '''<remarks/>
        Public Event UnblockCorrelationCompleted As UnblockCorrelationCompletedEventHandler
        
        '''<remarks/>
        Public Event RetryJobCompleted As RetryJobCompletedEventHandler
        
        '''<remarks/>
        Public Event RetryCorrelationCompleted As RetryCorrelationCompletedEventHandler
        
        '''<remarks/>
        Public Event QueuePurgeArchivedJobsCompleted As QueuePurgeArchivedJobsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProposedJobWaitTimeCompleted As GetProposedJobWaitTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobGroupWaitTimeCompleted As GetJobGroupWaitTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobGroupWaitTimeSimpleCompleted As GetJobGroupWaitTimeSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobWaitTimeCompleted As GetJobWaitTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadAllJobStatusSimpleCompleted As ReadAllJobStatusSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadAllJobStatusCompleted As ReadAllJobStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadProjectJobStatusCompleted As ReadProjectJobStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadMyJobStatusCompleted As ReadMyJobStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMyJobCountCompleted As GetMyJobCountCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadJobStatusCompleted As ReadJobStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadJobStatusSimpleCompleted As ReadJobStatusSimpleCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobCountCompleted As GetJobCountCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadQueueConfigurationCompleted As ReadQueueConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event SetQueueConfigurationCompleted As SetQueueConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event PurgeQueueStatisticsCompleted As PurgeQueueStatisticsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelJob", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CancelJob(ByVal jobUID As System.Guid, ByVal cancelCorrelationJobs As Boolean, ByVal cancelSendIncompleteJobs As Boolean)
            ' Invoke matches the array by position to this method's parameters, so the array order
            ' must follow the signature. The string names the method whose SOAP attribute supplies
            ' the action and namespaces. The call blocks until the reply arrives or the protocol
            ' Timeout expires, and a SOAP fault surfaces as a SoapException thrown to the caller.
            Me.Invoke("CancelJob", New Object() {jobUID, cancelCorrelationJobs, cancelSendIncompleteJobs})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobAsync(ByVal jobUID As System.Guid, ByVal cancelCorrelationJobs As Boolean, ByVal cancelSendIncompleteJobs As Boolean)
            ' Convenience overload that passes Nothing as the user state, so the event's UserState
            ' will be Nothing and concurrent calls of this kind cannot be told apart by it.
            Me.CancelJobAsync(jobUID, cancelCorrelationJobs, cancelSendIncompleteJobs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobAsync(ByVal jobUID As System.Guid, ByVal cancelCorrelationJobs As Boolean, ByVal cancelSendIncompleteJobs As Boolean, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and stored for
            ' every later call on this instance.
            If (Me.CancelJobOperationCompleted Is Nothing) Then
                Me.CancelJobOperationCompleted = AddressOf Me.OnCancelJobOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply later reaches the cached callback as an
            ' InvokeCompletedEventArgs, posted through the synchronization context captured at
            ' call time, so in a UI application the event runs on the thread that started the
            ' call. userState comes back unchanged.
            Me.InvokeAsync("CancelJob", New Object() {jobUID, cancelCorrelationJobs, cancelSendIncompleteJobs}, Me.CancelJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into the public CancelJobCompleted event. With no subscriber,
        ''' the reply and any error it carries are discarded without notice.
        ''' </summary>
        Private Sub OnCancelJobOperationCompleted(ByVal arg As Object)
            ' CancelJobCompletedEvent is the hidden backing delegate that Visual Basic creates for
            ' the event. Testing it first avoids building arguments nobody would receive.
            If (Not (Me.CancelJobCompletedEvent) Is Nothing) Then
                ' The callback receives a plain Object. The cast relies on InvokeAsync supplying
                ' InvokeCompletedEventArgs to this delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so only Error, Cancelled and UserState are
                ' forwarded and Results is ignored. A handler must check Error before assuming the
                ' job was cancelled.
                RaiseEvent CancelJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelJobSimple", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CancelJobSimple(ByVal jobUID As System.Guid)
            ' Sends only the job GUID, without the correlated-job and send-incomplete flags that
            ' the three-argument CancelJob carries.
            Me.Invoke("CancelJobSimple", New Object() {jobUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobSimpleAsync(ByVal jobUID As System.Guid)
            ' Passes Nothing as the user state to the full overload.
            Me.CancelJobSimpleAsync(jobUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelJobSimpleAsync(ByVal jobUID As System.Guid, ByVal userState As Object)
            ' The same lazy check as for the other operations. Each operation keeps its own
            ' delegate so that completions reach the right event.
            If (Me.CancelJobSimpleOperationCompleted Is Nothing) Then
                Me.CancelJobSimpleOperationCompleted = AddressOf Me.OnCancelJobSimpleOperationCompleted
            End If
            ' The argument array holds just the GUID, matching the single parameter of the
            ' synchronous method named by the string.
            Me.InvokeAsync("CancelJobSimple", New Object() {jobUID}, Me.CancelJobSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the one-argument cancel's completion to its own event, separate from
        ''' CancelJobCompleted.
        ''' </summary>
        Private Sub OnCancelJobSimpleOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is tested before any work is done; unsubscribed
            ' completions end here.
            If (Not (Me.CancelJobSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome fields are passed on, since this call produces no result value.
                RaiseEvent CancelJobSimpleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/CancelCorrelati"& _ 
            "on", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CancelCorrelation(ByVal correlationUID As System.Guid, ByVal cancelSendIncompleteJobs As Boolean)
            ' Sends the correlation GUID and the send-incomplete flag in the same order as they
            ' appear in the signature.
            Me.Invoke("CancelCorrelation", New Object() {correlationUID, cancelSendIncompleteJobs})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelCorrelationAsync(ByVal correlationUID As System.Guid, ByVal cancelSendIncompleteJobs As Boolean)
            ' Overload without user state; the completion's UserState will be Nothing.
            Me.CancelCorrelationAsync(correlationUID, cancelSendIncompleteJobs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelCorrelationAsync(ByVal correlationUID As System.Guid, ByVal cancelSendIncompleteJobs As Boolean, ByVal userState As Object)
            ' Binds the correlation-cancel completion delegate on first use.
            If (Me.CancelCorrelationOperationCompleted Is Nothing) Then
                Me.CancelCorrelationOperationCompleted = AddressOf Me.OnCancelCorrelationOperationCompleted
            End If
            ' The call is queued through InvokeAsync, and this method returns before the service
            ' has acted.
            Me.InvokeAsync("CancelCorrelation", New Object() {correlationUID, cancelSendIncompleteJobs}, Me.CancelCorrelationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CancelCorrelationCompleted when a reply or error arrives for a correlation
        ''' cancel.
        ''' </summary>
        Private Sub OnCancelCorrelationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelCorrelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs is enough here because the operation returns nothing;
                ' failures show up only in Error.
                RaiseEvent CancelCorrelationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobComplet"& _ 
            "ionState", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobCompletionState(ByVal jobUID As System.Guid, ByRef errorString As String) As JobState
            ' For an operation with a ByRef parameter, Invoke returns the function's value first
            ' and the out values after it in signature order. Here results(0) is the job state and
            ' results(1) the error text, and only the job GUID is sent.
            Dim results() As Object = Me.Invoke("GetJobCompletionState", New Object() {jobUID})
            ' errorString is filled before the return. If its slot is Nothing, CType yields
            ' Nothing instead of throwing.
            errorString = CType(results(1),String)
            ' CType unboxes the deserialized value into the JobState enumeration; a Nothing slot
            ' would become the enumeration's zero value.
            Return CType(results(0),JobState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobCompletionStateAsync(ByVal jobUID As System.Guid)
            ' Passes Nothing as the user state to the overload below.
            Me.GetJobCompletionStateAsync(jobUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobCompletionStateAsync(ByVal jobUID As System.Guid, ByVal userState As Object)
            ' Binds the completion delegate for the state query the first time it is used.
            If (Me.GetJobCompletionStateOperationCompleted Is Nothing) Then
                Me.GetJobCompletionStateOperationCompleted = AddressOf Me.OnGetJobCompletionStateOperationCompleted
            End If
            ' Only the GUID is sent; the error text has no input value, so it is absent from the
            ' argument array.
            Me.InvokeAsync("GetJobCompletionState", New Object() {jobUID}, Me.GetJobCompletionStateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobCompletionStateCompleted with the reply, unless no handler is attached.
        ''' </summary>
        Private Sub OnGetJobCompletionStateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobCompletionStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, the whole Results array goes into
                ' GetJobCompletionStateCompletedEventArgs, so the asynchronous path carries both
                ' the state and the error string from the same reply.
                RaiseEvent GetJobCompletionStateCompleted(Me, New GetJobCompletionStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/Unblock"& _ 
            "Correlation", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UnblockCorrelation(ByVal correlationGUID As System.Guid)
            ' The GUID is sent as the single request element; nothing is returned, and faults
            ' arrive as exceptions.
            Me.Invoke("UnblockCorrelation", New Object() {correlationGUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnblockCorrelationAsync(ByVal correlationGUID As System.Guid)
            ' User-state-free overload; it forwards Nothing.
            Me.UnblockCorrelationAsync(correlationGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnblockCorrelationAsync(ByVal correlationGUID As System.Guid, ByVal userState As Object)
            ' Binds the unblock completion delegate on first use.
            If (Me.UnblockCorrelationOperationCompleted Is Nothing) Then
                Me.UnblockCorrelationOperationCompleted = AddressOf Me.OnUnblockCorrelationOperationCompleted
            End If
            ' Queues the unblock request and returns at once.
            Me.InvokeAsync("UnblockCorrelation", New Object() {correlationGUID}, Me.UnblockCorrelationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the unblock completion to UnblockCorrelationCompleted.
        ''' </summary>
        Private Sub OnUnblockCorrelationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnblockCorrelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only error, cancellation and user state are forwarded; there is no result to
                ' read.
                RaiseEvent UnblockCorrelationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/RetryJob", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RetryJob(ByVal JobGUID As System.Guid)
            ' In a wrapped literal message each parameter becomes a child element named after the
            ' parameter. Renaming JobGUID, including its capitalisation, would change the XML
            ' element that is sent.
            Me.Invoke("RetryJob", New Object() {JobGUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetryJobAsync(ByVal JobGUID As System.Guid)
            ' Forwards with Nothing as user state.
            Me.RetryJobAsync(JobGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetryJobAsync(ByVal JobGUID As System.Guid, ByVal userState As Object)
            ' Binds the retry completion delegate the first time an asynchronous retry runs.
            If (Me.RetryJobOperationCompleted Is Nothing) Then
                Me.RetryJobOperationCompleted = AddressOf Me.OnRetryJobOperationCompleted
            End If
            ' The GUID array matches the single parameter of the synchronous RetryJob, which
            ' supplies the message layout.
            Me.InvokeAsync("RetryJob", New Object() {JobGUID}, Me.RetryJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RetryJobCompleted for the asynchronous retry.
        ''' </summary>
        Private Sub OnRetryJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetryJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler learns success or failure only from Error, because the retry returns
                ' no value.
                RaiseEvent RetryJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/RetryCorre"& _ 
            "lation", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RetryCorrelation(ByVal correlationGUID As System.Guid)
            ' Sends the correlation GUID as the only request element; no value comes back.
            Me.Invoke("RetryCorrelation", New Object() {correlationGUID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetryCorrelationAsync(ByVal correlationGUID As System.Guid)
            ' Convenience overload passing Nothing as user state.
            Me.RetryCorrelationAsync(correlationGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetryCorrelationAsync(ByVal correlationGUID As System.Guid, ByVal userState As Object)
            ' Binds the correlation-retry completion delegate on first use.
            If (Me.RetryCorrelationOperationCompleted Is Nothing) Then
                Me.RetryCorrelationOperationCompleted = AddressOf Me.OnRetryCorrelationOperationCompleted
            End If
            ' Queues the correlation retry without waiting for the service.
            Me.InvokeAsync("RetryCorrelation", New Object() {correlationGUID}, Me.RetryCorrelationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the correlation-retry completion to its event.
        ''' </summary>
        Private Sub OnRetryCorrelationOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetryCorrelationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome fields only; Results is not consulted.
                RaiseEvent RetryCorrelationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/QueuePurge"& _ 
            "ArchivedJobs", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueuePurgeArchivedJobs(ByVal jobUid As System.Guid, ByVal queueId As QueueID, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal correlationUID As System.Nullable(Of System.Guid), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal messageType As System.Nullable(Of QueueMsgType), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal hoursHistory As System.Nullable(Of Integer))
            ' The XmlElement IsNullable attribute on the nullable parameters makes a Nothing value
            ' go out as an element marked xsi:nil instead of being left out. For example,
            ' hoursHistory = Nothing sends a nil element, and hoursHistory = 24 sends 24. The job
            ' GUID and queue ID are always sent with values.
            Me.Invoke("QueuePurgeArchivedJobs", New Object() {jobUid, queueId, correlationUID, messageType, hoursHistory})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueuePurgeArchivedJobsAsync(ByVal jobUid As System.Guid, ByVal queueId As QueueID, ByVal correlationUID As System.Nullable(Of System.Guid), ByVal messageType As System.Nullable(Of QueueMsgType), ByVal hoursHistory As System.Nullable(Of Integer))
            ' Passes all five filter arguments through and adds Nothing as the user state.
            Me.QueuePurgeArchivedJobsAsync(jobUid, queueId, correlationUID, messageType, hoursHistory, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueuePurgeArchivedJobsAsync(ByVal jobUid As System.Guid, ByVal queueId As QueueID, ByVal correlationUID As System.Nullable(Of System.Guid), ByVal messageType As System.Nullable(Of QueueMsgType), ByVal hoursHistory As System.Nullable(Of Integer), ByVal userState As Object)
            ' Binds the purge completion delegate on first use.
            If (Me.QueuePurgeArchivedJobsOperationCompleted Is Nothing) Then
                Me.QueuePurgeArchivedJobsOperationCompleted = AddressOf Me.OnQueuePurgeArchivedJobsOperationCompleted
            End If
            ' The asynchronous overloads lack the IsNullable attributes but serialize the same
            ' way. InvokeAsync looks up the message layout by the name QueuePurgeArchivedJobs,
            ' which belongs to the synchronous method above.
            Me.InvokeAsync("QueuePurgeArchivedJobs", New Object() {jobUid, queueId, correlationUID, messageType, hoursHistory}, Me.QueuePurgeArchivedJobsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises QueuePurgeArchivedJobsCompleted when the purge request finishes or fails.
        ''' </summary>
        Private Sub OnQueuePurgeArchivedJobsOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueuePurgeArchivedJobsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The purge returns nothing, so only error, cancellation and user state reach the
                ' handler.
                RaiseEvent QueuePurgeArchivedJobsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetProposedJ"& _ 
            "obWaitTime", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProposedJobWaitTime(ByVal correlationUID As System.Guid, ByVal messageType As QueueMsgType) As Integer
            ' The service's answer sits in the first slot, and CType unboxes it to Integer. A
            ' value of another type in that slot would throw InvalidCastException.
            Dim results() As Object = Me.Invoke("GetProposedJobWaitTime", New Object() {correlationUID, messageType})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProposedJobWaitTimeAsync(ByVal correlationUID As System.Guid, ByVal messageType As QueueMsgType)
            ' Forwards the two inputs with Nothing as user state.
            Me.GetProposedJobWaitTimeAsync(correlationUID, messageType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProposedJobWaitTimeAsync(ByVal correlationUID As System.Guid, ByVal messageType As QueueMsgType, ByVal userState As Object)
            ' Binds the proposed-wait completion delegate on first use.
            If (Me.GetProposedJobWaitTimeOperationCompleted Is Nothing) Then
                Me.GetProposedJobWaitTimeOperationCompleted = AddressOf Me.OnGetProposedJobWaitTimeOperationCompleted
            End If
            ' Sends the correlation GUID and message type in signature order.
            Me.InvokeAsync("GetProposedJobWaitTime", New Object() {correlationUID, messageType}, Me.GetProposedJobWaitTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetProposedJobWaitTimeCompleted with the Integer result when someone is
        ''' listening.
        ''' </summary>
        Private Sub OnGetProposedJobWaitTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProposedJobWaitTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed to the event arguments whole; a handler reads the
                ' wait time from there after checking Error.
                RaiseEvent GetProposedJobWaitTimeCompleted(Me, New GetProposedJobWaitTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobGrou"& _ 
            "pWaitTime", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobGroupWaitTime(ByVal trackingID As System.Guid, ByVal messageType As QueueMsgType) As Integer
            ' Takes a tracking GUID instead of a correlation GUID but otherwise has the same
            ' request shape and Integer result as the proposed-wait query.
            Dim results() As Object = Me.Invoke("GetJobGroupWaitTime", New Object() {trackingID, messageType})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobGroupWaitTimeAsync(ByVal trackingID As System.Guid, ByVal messageType As QueueMsgType)
            ' Overload without user state.
            Me.GetJobGroupWaitTimeAsync(trackingID, messageType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobGroupWaitTimeAsync(ByVal trackingID As System.Guid, ByVal messageType As QueueMsgType, ByVal userState As Object)
            ' Binds the group-wait completion delegate on first use.
            If (Me.GetJobGroupWaitTimeOperationCompleted Is Nothing) Then
                Me.GetJobGroupWaitTimeOperationCompleted = AddressOf Me.OnGetJobGroupWaitTimeOperationCompleted
            End If
            ' Queues the group-wait query with the tracking GUID and message type.
            Me.InvokeAsync("GetJobGroupWaitTime", New Object() {trackingID, messageType}, Me.GetJobGroupWaitTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobGroupWaitTimeCompleted, passing on the reply's Results.
        ''' </summary>
        Private Sub OnGetJobGroupWaitTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobGroupWaitTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer wait time travels inside the Results array given to the event
                ' arguments.
                RaiseEvent GetJobGroupWaitTimeCompleted(Me, New GetJobGroupWaitTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobGrou"& _ 
            "pWaitTimeSimple", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobGroupWaitTimeSimple(ByVal trackingID As System.Guid) As Integer
            ' Sends only the tracking GUID, without the message type, and unboxes the Integer
            ' result.
            Dim results() As Object = Me.Invoke("GetJobGroupWaitTimeSimple", New Object() {trackingID})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobGroupWaitTimeSimpleAsync(ByVal trackingID As System.Guid)
            ' Forwards with Nothing as user state.
            Me.GetJobGroupWaitTimeSimpleAsync(trackingID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobGroupWaitTimeSimpleAsync(ByVal trackingID As System.Guid, ByVal userState As Object)
            ' Binds the completion delegate for the simple group wait on first use.
            If (Me.GetJobGroupWaitTimeSimpleOperationCompleted Is Nothing) Then
                Me.GetJobGroupWaitTimeSimpleOperationCompleted = AddressOf Me.OnGetJobGroupWaitTimeSimpleOperationCompleted
            End If
            ' Queues the simple group-wait query.
            Me.InvokeAsync("GetJobGroupWaitTimeSimple", New Object() {trackingID}, Me.GetJobGroupWaitTimeSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the simple group-wait completion to its own event.
        ''' </summary>
        Private Sub OnGetJobGroupWaitTimeSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobGroupWaitTimeSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded so that handlers can read the Integer.
                RaiseEvent GetJobGroupWaitTimeSimpleCompleted(Me, New GetJobGroupWaitTimeSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobWait"& _ 
            "Time", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobWaitTime(ByVal jobID As System.Guid) As Integer
            ' Queries the wait for a single job by its GUID and returns the first result slot as
            ' an Integer.
            Dim results() As Object = Me.Invoke("GetJobWaitTime", New Object() {jobID})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobWaitTimeAsync(ByVal jobID As System.Guid)
            ' Passes Nothing as the user state.
            Me.GetJobWaitTimeAsync(jobID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobWaitTimeAsync(ByVal jobID As System.Guid, ByVal userState As Object)
            ' Binds the job-wait completion delegate on first use.
            If (Me.GetJobWaitTimeOperationCompleted Is Nothing) Then
                Me.GetJobWaitTimeOperationCompleted = AddressOf Me.OnGetJobWaitTimeOperationCompleted
            End If
            ' Queues the single-job wait query.
            Me.InvokeAsync("GetJobWaitTime", New Object() {jobID}, Me.GetJobWaitTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobWaitTimeCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnGetJobWaitTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobWaitTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The job's wait value reaches the handler through the Results array.
                RaiseEvent GetJobWaitTimeCompleted(Me, New GetJobWaitTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadAllJob"& _ 
            "StatusSimple", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadAllJobStatusSimple(ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder) As QueueStatusDataSet
            ' The dates go out as xs:dateTime values. maxRows, the wait-time switch and the sort
            ' settings are passed through unchanged, and the first result slot is cast to
            ' QueueStatusDataSet.
            Dim results() As Object = Me.Invoke("ReadAllJobStatusSimple", New Object() {fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadAllJobStatusSimpleAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder)
            ' Forwards all six filter values with Nothing as user state.
            Me.ReadAllJobStatusSimpleAsync(fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadAllJobStatusSimpleAsync(ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder, ByVal userState As Object)
            ' Binds the all-status completion delegate on first use.
            If (Me.ReadAllJobStatusSimpleOperationCompleted Is Nothing) Then
                Me.ReadAllJobStatusSimpleOperationCompleted = AddressOf Me.OnReadAllJobStatusSimpleOperationCompleted
            End If
            ' The argument array must keep the same six-item order as the synchronous signature.
            Me.InvokeAsync("ReadAllJobStatusSimple", New Object() {fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder}, Me.ReadAllJobStatusSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadAllJobStatusSimpleCompleted carrying the dataset reply.
        ''' </summary>
        Private Sub OnReadAllJobStatusSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadAllJobStatusSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The dataset sits in the Results array passed to the event arguments, and is
                ' unreadable until Error has been checked.
                RaiseEvent ReadAllJobStatusSimpleCompleted(Me, New ReadAllJobStatusSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadAllJob"& _ 
            "Status", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadAllJobStatus(ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder) As QueueStatusDataSet
            ' Adds arrays of job states and message types to the date, row-limit and sort filters
            ' of the simple form. The reply is cast from the first slot to QueueStatusDataSet.
            Dim results() As Object = Me.Invoke("ReadAllJobStatus", New Object() {jobStates, messageTypes, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadAllJobStatusAsync(ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder)
            ' Overload without user state; all eight filters are forwarded.
            Me.ReadAllJobStatusAsync(jobStates, messageTypes, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadAllJobStatusAsync(ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder, ByVal userState As Object)
            ' Binds the completion delegate for the filtered status read on first use.
            If (Me.ReadAllJobStatusOperationCompleted Is Nothing) Then
                Me.ReadAllJobStatusOperationCompleted = AddressOf Me.OnReadAllJobStatusOperationCompleted
            End If
            ' Queues the filtered status read with its eight arguments in signature order.
            Me.InvokeAsync("ReadAllJobStatus", New Object() {jobStates, messageTypes, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder}, Me.ReadAllJobStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadAllJobStatusCompleted for the filtered read.
        ''' </summary>
        Private Sub OnReadAllJobStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadAllJobStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so that the dataset reaches the handler.
                RaiseEvent ReadAllJobStatusCompleted(Me, New ReadAllJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadProjec"& _ 
            "tJobStatus", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadProjectJobStatus(ByVal projectGUIDs() As System.Guid, ByVal messageTypes() As QueueMsgType, ByVal JobCompletionStates() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder) As QueueStatusDataSet
            ' Narrows the status read to the given project GUIDs. Nine arguments are sent in
            ' signature order, and the dataset comes back in the first slot.
            Dim results() As Object = Me.Invoke("ReadProjectJobStatus", New Object() {projectGUIDs, messageTypes, JobCompletionStates, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadProjectJobStatusAsync(ByVal projectGUIDs() As System.Guid, ByVal messageTypes() As QueueMsgType, ByVal JobCompletionStates() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder)
            ' Passes the nine filters through with Nothing as user state.
            Me.ReadProjectJobStatusAsync(projectGUIDs, messageTypes, JobCompletionStates, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadProjectJobStatusAsync(ByVal projectGUIDs() As System.Guid, ByVal messageTypes() As QueueMsgType, ByVal JobCompletionStates() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder, ByVal userState As Object)
            ' Binds the project-status completion delegate on first use.
            If (Me.ReadProjectJobStatusOperationCompleted Is Nothing) Then
                Me.ReadProjectJobStatusOperationCompleted = AddressOf Me.OnReadProjectJobStatusOperationCompleted
            End If
            ' Queues the project status read; the array layout mirrors the synchronous method.
            Me.InvokeAsync("ReadProjectJobStatus", New Object() {projectGUIDs, messageTypes, JobCompletionStates, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder}, Me.ReadProjectJobStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadProjectJobStatusCompleted with the dataset reply.
        ''' </summary>
        Private Sub OnReadProjectJobStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadProjectJobStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the Results array from the reply.
                RaiseEvent ReadProjectJobStatusCompleted(Me, New ReadProjectJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadMyJobS"& _ 
            "tatus", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadMyJobStatus(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder) As QueueStatusDataSet
            ' Takes no user or project identifier, only filters. The dataset from the first slot
            ' is returned as is.
            Dim results() As Object = Me.Invoke("ReadMyJobStatus", New Object() {messageTypes, JobCompletionState, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadMyJobStatusAsync(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder)
            ' Forwards the eight filters with Nothing as user state.
            Me.ReadMyJobStatusAsync(messageTypes, JobCompletionState, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadMyJobStatusAsync(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder, ByVal userState As Object)
            ' Binds the completion delegate for this status read on first use.
            If (Me.ReadMyJobStatusOperationCompleted Is Nothing) Then
                Me.ReadMyJobStatusOperationCompleted = AddressOf Me.OnReadMyJobStatusOperationCompleted
            End If
            ' Queues the read; it returns before any rows are available.
            Me.InvokeAsync("ReadMyJobStatus", New Object() {messageTypes, JobCompletionState, fromDate, toDate, maxRows, includeWaitTime, sortColumn, sortOrder}, Me.ReadMyJobStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadMyJobStatusCompleted with the reply.
        ''' </summary>
        Private Sub OnReadMyJobStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadMyJobStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the dataset to the handler.
                RaiseEvent ReadMyJobStatusCompleted(Me, New ReadMyJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetMyJobC"& _ 
            "ount", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMyJobCount(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer) As Integer
            ' Uses the same filters as the status read but without sorting or wait time, and
            ' returns an Integer from the first slot instead of a dataset.
            Dim results() As Object = Me.Invoke("GetMyJobCount", New Object() {messageTypes, JobCompletionState, fromDate, toDate, maxRows})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMyJobCountAsync(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer)
            ' Forwards the five filters with Nothing as user state.
            Me.GetMyJobCountAsync(messageTypes, JobCompletionState, fromDate, toDate, maxRows, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMyJobCountAsync(ByVal messageTypes() As QueueMsgType, ByVal JobCompletionState() As JobState, ByVal fromDate As Date, ByVal toDate As Date, ByVal maxRows As Integer, ByVal userState As Object)
            ' Binds the count completion delegate on first use.
            If (Me.GetMyJobCountOperationCompleted Is Nothing) Then
                Me.GetMyJobCountOperationCompleted = AddressOf Me.OnGetMyJobCountOperationCompleted
            End If
            ' Queues the count query.
            Me.InvokeAsync("GetMyJobCount", New Object() {messageTypes, JobCompletionState, fromDate, toDate, maxRows}, Me.GetMyJobCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMyJobCountCompleted with the Integer reply.
        ''' </summary>
        Private Sub OnGetMyJobCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMyJobCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count is delivered inside the Results array.
                RaiseEvent GetMyJobCountCompleted(Me, New GetMyJobCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadJobSta"& _ 
            "tus", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadJobStatus(ByVal qsrDS As QueueStatusRequestDataSet, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder) As QueueStatusDataSet
            ' The filter criteria arrive as a typed request dataset instead of separate arguments.
            ' The reply dataset is cast from the first result slot.
            Dim results() As Object = Me.Invoke("ReadJobStatus", New Object() {qsrDS, includeWaitTime, sortColumn, sortOrder})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadJobStatusAsync(ByVal qsrDS As QueueStatusRequestDataSet, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder)
            ' Forwards the request dataset and options with Nothing as user state.
            Me.ReadJobStatusAsync(qsrDS, includeWaitTime, sortColumn, sortOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadJobStatusAsync(ByVal qsrDS As QueueStatusRequestDataSet, ByVal includeWaitTime As Boolean, ByVal sortColumn As SortColumn, ByVal sortOrder As SortOrder, ByVal userState As Object)
            ' Binds the completion delegate for the dataset-driven read on first use.
            If (Me.ReadJobStatusOperationCompleted Is Nothing) Then
                Me.ReadJobStatusOperationCompleted = AddressOf Me.OnReadJobStatusOperationCompleted
            End If
            ' Queues the read. The request dataset is serialized when the call is issued, so
            ' changes made to it afterwards are not meant to be part of this request.
            Me.InvokeAsync("ReadJobStatus", New Object() {qsrDS, includeWaitTime, sortColumn, sortOrder}, Me.ReadJobStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadJobStatusCompleted with the reply.
        ''' </summary>
        Private Sub OnReadJobStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadJobStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the QueueStatusDataSet reply.
                RaiseEvent ReadJobStatusCompleted(Me, New ReadJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadJobSta"& _ 
            "tusSimple", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadJobStatusSimple(ByVal jobUIDs() As System.Guid, ByVal includeWaitTime As Boolean) As QueueStatusDataSet
            ' Reads status for an explicit array of job GUIDs and casts the dataset from the first
            ' slot.
            Dim results() As Object = Me.Invoke("ReadJobStatusSimple", New Object() {jobUIDs, includeWaitTime})
            Return CType(results(0),QueueStatusDataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadJobStatusSimpleAsync(ByVal jobUIDs() As System.Guid, ByVal includeWaitTime As Boolean)
            ' Forwards the GUID array and switch with Nothing as user state.
            Me.ReadJobStatusSimpleAsync(jobUIDs, includeWaitTime, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadJobStatusSimpleAsync(ByVal jobUIDs() As System.Guid, ByVal includeWaitTime As Boolean, ByVal userState As Object)
            ' Binds the completion delegate for the per-job status read on first use.
            If (Me.ReadJobStatusSimpleOperationCompleted Is Nothing) Then
                Me.ReadJobStatusSimpleOperationCompleted = AddressOf Me.OnReadJobStatusSimpleOperationCompleted
            End If
            ' Queues the per-job status read.
            Me.InvokeAsync("ReadJobStatusSimple", New Object() {jobUIDs, includeWaitTime}, Me.ReadJobStatusSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadJobStatusSimpleCompleted with the reply.
        ''' </summary>
        Private Sub OnReadJobStatusSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadJobStatusSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The dataset is forwarded inside the Results array.
                RaiseEvent ReadJobStatusSimpleCompleted(Me, New ReadJobStatusSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/GetJobCoun"& _ 
            "t", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobCount(ByVal CorrelationGUIDs() As System.Guid, ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType) As Integer
            ' Counts jobs matching correlation GUIDs, job states and message types, and unboxes
            ' the Integer from the first slot.
            Dim results() As Object = Me.Invoke("GetJobCount", New Object() {CorrelationGUIDs, jobStates, messageTypes})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobCountAsync(ByVal CorrelationGUIDs() As System.Guid, ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType)
            ' Forwards the three arrays with Nothing as user state.
            Me.GetJobCountAsync(CorrelationGUIDs, jobStates, messageTypes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobCountAsync(ByVal CorrelationGUIDs() As System.Guid, ByVal jobStates() As JobState, ByVal messageTypes() As QueueMsgType, ByVal userState As Object)
            ' Binds the job-count completion delegate on first use.
            If (Me.GetJobCountOperationCompleted Is Nothing) Then
                Me.GetJobCountOperationCompleted = AddressOf Me.OnGetJobCountOperationCompleted
            End If
            ' Queues the count with its three filter arrays in signature order.
            Me.InvokeAsync("GetJobCount", New Object() {CorrelationGUIDs, jobStates, messageTypes}, Me.GetJobCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobCountCompleted with the Integer reply.
        ''' </summary>
        Private Sub OnGetJobCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The count reaches the handler through Results.
                RaiseEvent GetJobCountCompleted(Me, New GetJobCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/ReadQueue"& _ 
            "Configuration", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadQueueConfiguration(ByVal queueId As QueueID) As String
            ' Returns the text held in the first slot. A Nothing value passes through CType as
            ' Nothing.
            Dim results() As Object = Me.Invoke("ReadQueueConfiguration", New Object() {queueId})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadQueueConfigurationAsync(ByVal queueId As QueueID)
            ' Forwards the queue ID with Nothing as user state.
            Me.ReadQueueConfigurationAsync(queueId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadQueueConfigurationAsync(ByVal queueId As QueueID, ByVal userState As Object)
            ' Binds the configuration-read completion delegate on first use.
            If (Me.ReadQueueConfigurationOperationCompleted Is Nothing) Then
                Me.ReadQueueConfigurationOperationCompleted = AddressOf Me.OnReadQueueConfigurationOperationCompleted
            End If
            ' Queues the configuration read for the given queue.
            Me.InvokeAsync("ReadQueueConfiguration", New Object() {queueId}, Me.ReadQueueConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReadQueueConfigurationCompleted with the reply.
        ''' </summary>
        Private Sub OnReadQueueConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadQueueConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The configuration string travels in Results to the event arguments.
                RaiseEvent ReadQueueConfigurationCompleted(Me, New ReadQueueConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/SetQueueCo"& _ 
            "nfiguration", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetQueueConfiguration(ByVal queueId As QueueID, ByVal name As String, ByVal value As String)
            ' Sends the queue ID with a name and value pair as plain strings; nothing is returned
            ' and faults are thrown.
            Me.Invoke("SetQueueConfiguration", New Object() {queueId, name, value})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetQueueConfigurationAsync(ByVal queueId As QueueID, ByVal name As String, ByVal value As String)
            ' Forwards the three arguments with Nothing as user state.
            Me.SetQueueConfigurationAsync(queueId, name, value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetQueueConfigurationAsync(ByVal queueId As QueueID, ByVal name As String, ByVal value As String, ByVal userState As Object)
            ' Binds the configuration-write completion delegate on first use.
            If (Me.SetQueueConfigurationOperationCompleted Is Nothing) Then
                Me.SetQueueConfigurationOperationCompleted = AddressOf Me.OnSetQueueConfigurationOperationCompleted
            End If
            ' Queues the write; the service may still reject it, which only the completion's Error
            ' will show.
            Me.InvokeAsync("SetQueueConfiguration", New Object() {queueId, name, value}, Me.SetQueueConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetQueueConfigurationCompleted when the write finishes or fails.
        ''' </summary>
        Private Sub OnSetQueueConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetQueueConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only outcome fields are forwarded, since the write has no return value.
                RaiseEvent SetQueueConfigurationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/PurgeQueu"& _ 
            "eStatistics", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurgeQueueStatistics(ByVal messageTypes() As QueueMsgType)
            ' Sends the array of message types as the only request element; no value comes back.
            Me.Invoke("PurgeQueueStatistics", New Object() {messageTypes})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurgeQueueStatisticsAsync(ByVal messageTypes() As QueueMsgType)
            ' Forwards the array with Nothing as user state.
            Me.PurgeQueueStatisticsAsync(messageTypes, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurgeQueueStatisticsAsync(ByVal messageTypes() As QueueMsgType, ByVal userState As Object)
            ' Binds the statistics-purge completion delegate on first use.
            If (Me.PurgeQueueStatisticsOperationCompleted Is Nothing) Then
                Me.PurgeQueueStatisticsOperationCompleted = AddressOf Me.OnPurgeQueueStatisticsOperationCompleted
            End If
            ' Queues the purge and returns before it runs.
            Me.InvokeAsync("PurgeQueueStatistics", New Object() {messageTypes}, Me.PurgeQueueStatisticsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PurgeQueueStatisticsCompleted for the purge.
        ''' </summary>
        Private Sub OnPurgeQueueStatisticsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurgeQueueStatisticsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see only error, cancellation and user state, because nothing is
                ' returned.
                RaiseEvent PurgeQueueStatisticsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes straight through to the base method, which aborts the pending asynchronous
            ' call started with this userState. That call's completion then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint is treated as a local service for the credential logic in
        ''' the constructor and the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing is rejected here, because New Uri would throw on it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Parsing requires an absolute URI. A relative or malformed string throws
            ' UriFormatException out of this function, and so out of the constructor or Url setter
            ' that called it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every URL that fails either test, including remote hosts on high ports, ends here as
            ' non-local.
            Return false
        End Function
    End Class
    
End Namespace
