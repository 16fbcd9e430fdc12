Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AdminWS
    
    ''' <summary>
    ''' Client for the Admin SOAP service. Every operation uses this instance's Url and credentials.
    ''' Each operation has a blocking method, two Async overloads (with and without userState) and a
    ''' Completed event. DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AdminSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Class Admin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one completion callback. It stays Nothing until the first Async call
        ''' of that operation creates it, and later calls reuse the same delegate.
        ''' </summary>
        Private GetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActiveDirectorySyncGroupSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetActiveDirectorySyncGroupSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueueADSyncJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadLineClassesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadPeriodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PurgeTimesheetAuditLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadTimesheetAuditLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateReportingPeriodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateLineClassesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadPeriodsWithUnsubmittedTimesheetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetNotificationAdminInfoNoResultOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListInstalledLanguagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadServerVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadDepartmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadDepartmentsByEntityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSingleCurrencyEnforcedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSingleCurrencyEnforcedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServerCurrencyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetServerCurrencyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadStatusingSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateStatusingSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueueApplyResourceCapacityTimeRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDatabaseTimeoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetDatabaseTimeoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompatibilityModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCompatibilityModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectProfessionalMinimumBuildNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetProjectProfessionalMinimumBuildNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUserSyncSettingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetADSyncReplacementCharacterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetADSyncReplacementCharacterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadFiscalPeriodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadAllDefinedFiscalYearsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadTimeSheetSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTimeSheetSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when credentials were chosen by the caller, or when the endpoint was remote at
        ''' construction. False only while default credentials are on because the endpoint from
        ''' settings was local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Default credentials are switched on automatically only when the endpoint from settings
        ''' is local. The flag set below records whether the current credential choice was automatic
        ''' or explicit, and the Url setter relies on it.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the base Url and credential defaults exist
            ' before the settings value replaces the URL and the local-endpoint test reads it
            ' back.
            MyBase.New()
            ' This goes through the shadowing Url property. Its reset branch needs the previous
            ' URL to be local, which cannot be true before this first assignment, so nothing is
            ' reset here.
            Me.Url = My.MySettings.Default.psiinterop_AdminWS_Admin
            ' Example: a settings URL with host localhost and port 8080 passes the local test, so
            ' default credentials are switched on. The same host on port 80 fails the port test
            ' and is treated as remote.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True.
                Me.UseDefaultCredentials = true
                ' This must follow the line above. It undoes the True just written by the
                ' UseDefaultCredentials setter, marking the credentials as automatic so a later
                ' move to a remote URL can switch them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' When the endpoint starts out remote, the flag is True from the beginning. The
                ' Url setter's reset branch then never fires for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving from a local endpoint to a remote one drops default
        ''' credentials that were switched on automatically. Credentials the caller set through
        ''' UseDefaultCredentials are left as they are.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter reads straight from the base. A value written through a reference
                ' typed as SoapHttpClientProtocol skips this shadowing setter, but the getter
                ' still returns that value.
                Return MyBase.Url
            End Get
            Set
                ' Example: the client is built from a local settings URL, so the flag is False,
                ' and Url is then set to a remote host. All three tests hold, so default
                ' credentials go off. Setting another local URL leaves them on. Once the caller
                ' writes UseDefaultCredentials, the middle test fails for good.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit flag stays False.
                    ' Writing through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is written only after the test, because the test compares the old
                ' MyBase.Url with the incoming value. Writing first would compare the new URL with
                ' itself and never drop credentials.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller made a choice. After any write
        ''' here, changing Url no longer touches credentials on this instance.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This can read False without this property's setter ever running, because the Url
                ' setter can switch the base value off directly.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writing False also counts as an explicit choice. After that, a later
                ' local-to-remote Url change leaves credentials alone in either direction.
                MyBase.UseDefaultCredentials = value
                ' The flag is set on every write, including a write of the value already in
                ' effect.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised once per Async call of its operation. If no handler is
        ''' attached when the call finishes, the result and any error are discarded.
        ''' </summary>
        Public Event GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompleted As GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEventHandler
        
        ''' <summary>
        ''' The setter operation returns nothing, so this event carries plain
        ''' AsyncCompletedEventArgs. A handler sees only Error, Cancelled and UserState.
        ''' </summary>
        Public Event SetActiveDirectorySyncEnterpriseResourcePoolSettingsCompleted As SetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEventHandler
        
        Public Event GetActiveDirectorySyncGroupSettingsCompleted As GetActiveDirectorySyncGroupSettingsCompletedEventHandler
        
        Public Event SetActiveDirectorySyncGroupSettingsCompleted As SetActiveDirectorySyncGroupSettingsCompletedEventHandler
        
        ''' <summary>
        ''' Reports only whether the QueueADSyncJob call itself completed or failed. Nothing else
        ''' about the job comes back through this event.
        ''' </summary>
        Public Event QueueADSyncJobCompleted As QueueADSyncJobCompletedEventHandler
        
        Public Event ReadLineClassesCompleted As ReadLineClassesCompletedEventHandler
        
        Public Event ReadPeriodsCompleted As ReadPeriodsCompletedEventHandler
        
        Public Event PurgeTimesheetAuditLogCompleted As PurgeTimesheetAuditLogCompletedEventHandler
        
        Public Event ReadTimesheetAuditLogCompleted As ReadTimesheetAuditLogCompletedEventHandler
        
        Public Event UpdateReportingPeriodsCompleted As UpdateReportingPeriodsCompletedEventHandler
        
        Public Event UpdateLineClassesCompleted As UpdateLineClassesCompletedEventHandler
        
        Public Event ReadPeriodsWithUnsubmittedTimesheetCompleted As ReadPeriodsWithUnsubmittedTimesheetCompletedEventHandler
        
        Public Event SetNotificationAdminInfoNoResultCompleted As SetNotificationAdminInfoNoResultCompletedEventHandler
        
        Public Event ListInstalledLanguagesCompleted As ListInstalledLanguagesCompletedEventHandler
        
        ''' <summary>
        ''' The result delivered here is an untyped DataSet, so handlers must find its tables and
        ''' columns by name at run time.
        ''' </summary>
        Public Event ReadServerVersionCompleted As ReadServerVersionCompletedEventHandler
        
        Public Event ReadDepartmentsCompleted As ReadDepartmentsCompletedEventHandler
        
        Public Event ReadDepartmentsByEntityCompleted As ReadDepartmentsByEntityCompletedEventHandler
        
        Public Event GetSingleCurrencyEnforcedCompleted As GetSingleCurrencyEnforcedCompletedEventHandler
        
        Public Event SetSingleCurrencyEnforcedCompleted As SetSingleCurrencyEnforcedCompletedEventHandler
        
        Public Event GetServerCurrencyCompleted As GetServerCurrencyCompletedEventHandler
        
        Public Event SetServerCurrencyCompleted As SetServerCurrencyCompletedEventHandler
        
        Public Event ReadStatusingSettingsCompleted As ReadStatusingSettingsCompletedEventHandler
        
        Public Event UpdateStatusingSettingsCompleted As UpdateStatusingSettingsCompletedEventHandler
        
        Public Event QueueApplyResourceCapacityTimeRangeCompleted As QueueApplyResourceCapacityTimeRangeCompletedEventHandler
        
        Public Event GetDatabaseTimeoutCompleted As GetDatabaseTimeoutCompletedEventHandler
        
        Public Event SetDatabaseTimeoutCompleted As SetDatabaseTimeoutCompletedEventHandler
        
        Public Event GetCompatibilityModeCompleted As GetCompatibilityModeCompletedEventHandler
        
        Public Event SetCompatibilityModeCompleted As SetCompatibilityModeCompletedEventHandler
        
        Public Event GetProjectProfessionalMinimumBuildNumbersCompleted As GetProjectProfessionalMinimumBuildNumbersCompletedEventHandler
        
        Public Event SetProjectProfessionalMinimumBuildNumbersCompleted As SetProjectProfessionalMinimumBuildNumbersCompletedEventHandler
        
        Public Event UpdateUserSyncSettingCompleted As UpdateUserSyncSettingCompletedEventHandler
        
        Public Event SetADSyncReplacementCharacterCompleted As SetADSyncReplacementCharacterCompletedEventHandler
        
        ''' <summary>
        ''' This is the one event whose result can be an empty Nullable: a nil return element
        ''' reaches the handler as Nothing inside Results.
        ''' </summary>
        Public Event GetADSyncReplacementCharacterCompleted As GetADSyncReplacementCharacterCompletedEventHandler
        
        Public Event ReadFiscalPeriodsCompleted As ReadFiscalPeriodsCompletedEventHandler
        
        Public Event ReadAllDefinedFiscalYearsCompleted As ReadAllDefinedFiscalYearsCompletedEventHandler
        
        Public Event ReadTimeSheetSettingsCompleted As ReadTimeSheetSettingsCompletedEventHandler
        
        Public Event UpdateTimeSheetSettingsCompleted As UpdateTimeSheetSettingsCompletedEventHandler
        
        ''' <summary>
        ''' Invoke finds this method's SOAP metadata by the .NET method name it is given, so the
        ''' string passed to Invoke must equal this method's name. The action is split across two
        ''' literals, and the joined text must equal the namespace followed by the operation name.
        ''' In Wrapped style, parameter names become request element names, so renaming a parameter
        ''' changes the message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetActiveDir"& _ 
            "ectorySyncEnterpriseResourcePoolSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActiveDirectorySyncEnterpriseResourcePoolSettings() As ADSyncERPSettings
            ' New Object(-1) {} is an empty array because the operation takes no arguments.
            ' results(0) holds the deserialized return value.
            Dim results() As Object = Me.Invoke("GetActiveDirectorySyncEnterpriseResourcePoolSettings", New Object(-1) {})
            ' A missing return element comes back as Nothing and passes through this cast. A value
            ' of another type throws InvalidCastException.
            Return CType(results(0),ADSyncERPSettings)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as userState. A call started this way cannot be told apart
        ''' from other Nothing-state calls in the Completed handler.
        ''' </summary>
        Public Overloads Sub GetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync()
            ' This overload forwards to the userState overload, so both entry points share one
            ' delegate setup and one InvokeAsync call.
            Me.GetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once, and the outcome arrives through
        ''' GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompleted. The base class reports
        ''' completion on the synchronization context current at this call, so a caller on a UI
        ''' thread gets the event on that thread. A non-null userState must not already belong to a
        ''' pending call on this instance; the base class rejects a duplicate.
        ''' </summary>
        Public Overloads Sub GetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync(ByVal userState As Object)
            ' The delegate is created only once and stored, so later calls pass the same instance
            ' to InvokeAsync.
            If (Me.GetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the stored delegate keeps routing
                ' completions to this client's own events.
                Me.GetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted = AddressOf Me.OnGetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted
            End If
            ' The argument array here must have the same items, in the same order, as the blocking
            ' method's array.
            Me.InvokeAsync("GetActiveDirectorySyncEnterpriseResourcePoolSettings", New Object(-1) {}, Me.GetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the call ends. The implicit ...CompletedEvent field is
        ''' Nothing when no handler is attached, and in that case nothing is raised.
        ''' </summary>
        Private Sub OnGetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted(ByVal arg As Object)
            ' RaiseEvent already does nothing when no handler is attached. The outer test mainly
            ' avoids the cast and the event-args allocation in that case.
            If (Not (Me.GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs. Results is the same object array
                ' the blocking call returns. Error carries a server fault or transport failure
                ' instead of throwing it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args wrap Results, so the handler reads the return value from
                ' them rather than from invokeArgs.
                RaiseEvent GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompleted(Me, New GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call has no return value. A server-side failure surfaces as an exception from
        ''' Invoke in the blocking form, or as Error in the Async form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetActiveDirec"& _ 
            "torySyncEnterpriseResourcePoolSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetActiveDirectorySyncEnterpriseResourcePoolSettings(ByVal settings As ADSyncERPSettings)
            ' The single settings object becomes a one-item argument array. Invoke's returned
            ' array holds no return value for a Sub and is discarded, so only an exception signals
            ' failure.
            Me.Invoke("SetActiveDirectorySyncEnterpriseResourcePoolSettings", New Object() {settings})
        End Sub
        
        ''' <summary>
        ''' Nothing is forwarded as userState, so completions of overlapping calls started through
        ''' this overload look the same in the handler.
        ''' </summary>
        Public Overloads Sub SetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync(ByVal settings As ADSyncERPSettings)
            Me.SetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync(settings, Nothing)
        End Sub
        
        ''' <summary>
        ''' This mirrors the blocking setter: the same operation name and the same one-item array,
        ''' plus the stored completion delegate and the caller's userState.
        ''' </summary>
        Public Overloads Sub SetActiveDirectorySyncEnterpriseResourcePoolSettingsAsync(ByVal settings As ADSyncERPSettings, ByVal userState As Object)
            If (Me.SetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted Is Nothing) Then
                ' The delegate is created on first use and kept in the field, so one delegate
                ' serves every asynchronous call of this operation on the instance.
                Me.SetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted = AddressOf Me.OnSetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted
            End If
            ' The operation name string selects the blocking method's SOAP metadata, so the
            ' action, namespaces and element names all come from that method's attribute.
            Me.InvokeAsync("SetActiveDirectorySyncEnterpriseResourcePoolSettings", New Object() {settings}, Me.SetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg arrives typed as Object because SendOrPostCallback takes Object. The cast below
        ''' relies on the base class passing InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSetActiveDirectorySyncEnterpriseResourcePoolSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A Sub operation has no result, so plain AsyncCompletedEventArgs is used. Check
                ' Error to learn whether the server accepted the settings.
                RaiseEvent SetActiveDirectorySyncEnterpriseResourcePoolSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as the resource pool settings pair above, with ADSyncGroupSettings as the
        ''' payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetActiveDirect"& _ 
            "orySyncGroupSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActiveDirectorySyncGroupSettings() As ADSyncGroupSettings
            ' With an empty argument array, the request body is only the wrapper element named
            ' after the operation.
            Dim results() As Object = Me.Invoke("GetActiveDirectorySyncGroupSettings", New Object(-1) {})
            ' results(0) is the deserialized ADSyncGroupSettings, or Nothing when the response
            ' carried no return element. Any other type throws InvalidCastException.
            Return CType(results(0),ADSyncGroupSettings)
        End Function
        
        ''' <summary>
        ''' This overload forwards with Nothing as userState and otherwise behaves like the
        ''' two-argument form.
        ''' </summary>
        Public Overloads Sub GetActiveDirectorySyncGroupSettingsAsync()
            Me.GetActiveDirectorySyncGroupSettingsAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call starts a separate request. The base class tracks it by userState until its
        ''' completion callback runs.
        ''' </summary>
        Public Overloads Sub GetActiveDirectorySyncGroupSettingsAsync(ByVal userState As Object)
            If (Me.GetActiveDirectorySyncGroupSettingsOperationCompleted Is Nothing) Then
                Me.GetActiveDirectorySyncGroupSettingsOperationCompleted = AddressOf Me.OnGetActiveDirectorySyncGroupSettingsOperationCompleted
            End If
            ' No arguments are sent, and the same stored callback is used for every call of this
            ' operation.
            Me.InvokeAsync("GetActiveDirectorySyncGroupSettings", New Object(-1) {}, Me.GetActiveDirectorySyncGroupSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each finished request, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetActiveDirectorySyncGroupSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActiveDirectorySyncGroupSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on even when Error is set, so a handler should check Error
                ' before reading the settings.
                RaiseEvent GetActiveDirectorySyncGroupSettingsCompleted(Me, New GetActiveDirectorySyncGroupSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style: the request body is one element named
        ''' SetActiveDirectorySyncGroupSettings in the Admin namespace, with a settings child
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetActiveDirect"& _ 
            "orySyncGroupSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetActiveDirectorySyncGroupSettings(ByVal settings As ADSyncGroupSettings)
            ' The group settings go out as the only parameter. No result is read back, so success
            ' means Invoke returned without throwing.
            Me.Invoke("SetActiveDirectorySyncGroupSettings", New Object() {settings})
        End Sub
        
        Public Overloads Sub SetActiveDirectorySyncGroupSettingsAsync(ByVal settings As ADSyncGroupSettings)
            ' This form forwards the settings with Nothing as userState.
            Me.SetActiveDirectorySyncGroupSettingsAsync(settings, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload takes the same settings argument as the blocking setter, plus a userState
        ''' that identifies this call in the Completed event and in CancelAsync.
        ''' </summary>
        Public Overloads Sub SetActiveDirectorySyncGroupSettingsAsync(ByVal settings As ADSyncGroupSettings, ByVal userState As Object)
            If (Me.SetActiveDirectorySyncGroupSettingsOperationCompleted Is Nothing) Then
                Me.SetActiveDirectorySyncGroupSettingsOperationCompleted = AddressOf Me.OnSetActiveDirectorySyncGroupSettingsOperationCompleted
            End If
            ' The one-item argument array must match the blocking method's array, because
            ' InvokeAsync serializes it using that method's metadata.
            Me.InvokeAsync("SetActiveDirectorySyncGroupSettings", New Object() {settings}, Me.SetActiveDirectorySyncGroupSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The outcome of the group settings write is reported here, never as a return value.
        ''' </summary>
        Private Sub OnSetActiveDirectorySyncGroupSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetActiveDirectorySyncGroupSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server rejection appears as Error. Nothing is thrown on this path.
                RaiseEvent SetActiveDirectorySyncGroupSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' jobUid is supplied by the caller and sent unchanged. The two Boolean flags are
        ''' positional and share a type, so swapping them at a call site still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/QueueADSync"& _ 
            "Job", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueADSyncJob(ByVal jobUid As System.Guid, ByVal erpSync As Boolean, ByVal groupSync As Boolean)
            ' The array order must match the parameter order of this method. The serializer pairs
            ' items with parameters by position.
            Me.Invoke("QueueADSyncJob", New Object() {jobUid, erpSync, groupSync})
        End Sub
        
        ''' <summary>
        ''' This convenience form of the four-argument overload forwards the three job values in the
        ''' same order.
        ''' </summary>
        Public Overloads Sub QueueADSyncJobAsync(ByVal jobUid As System.Guid, ByVal erpSync As Boolean, ByVal groupSync As Boolean)
            Me.QueueADSyncJobAsync(jobUid, erpSync, groupSync, Nothing)
        End Sub
        
        ''' <summary>
        ''' If cancellation is needed, pass a distinct userState and hand the same object to
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub QueueADSyncJobAsync(ByVal jobUid As System.Guid, ByVal erpSync As Boolean, ByVal groupSync As Boolean, ByVal userState As Object)
            If (Me.QueueADSyncJobOperationCompleted Is Nothing) Then
                Me.QueueADSyncJobOperationCompleted = AddressOf Me.OnQueueADSyncJobOperationCompleted
            End If
            ' jobUid, erpSync and groupSync are boxed into the array in parameter order, matching
            ' the blocking method's array element for element.
            Me.InvokeAsync("QueueADSyncJob", New Object() {jobUid, erpSync, groupSync}, Me.QueueADSyncJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The operation returns nothing, so completion tells only whether the call succeeded.
        ''' Error holds any SoapException or transport failure.
        ''' </summary>
        Private Sub OnQueueADSyncJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueueADSyncJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True only when CancelAsync was called with this call's userState
                ' before it finished.
                RaiseEvent QueueADSyncJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are enums. The serializer sends each as its member name, so a value
        ''' outside the defined members cannot be serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadLineClasse"& _ 
            "s", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadLineClasses(ByVal type As LineClassType, ByVal classState As LineClassState) As TimesheetLineClassDataSet
            ' type is placed before classState. Because the two enum types differ, swapping them
            ' at a call site would not compile, unlike the Boolean pair in QueueADSyncJob.
            Dim results() As Object = Me.Invoke("ReadLineClasses", New Object() {type, classState})
            ' The cast yields the typed DataSet the serializer built from the response, or Nothing
            ' if no element came back.
            Return CType(results(0),TimesheetLineClassDataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards both enum values and Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReadLineClassesAsync(ByVal type As LineClassType, ByVal classState As LineClassState)
            Me.ReadLineClassesAsync(type, classState, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two enums are boxed into the argument array in the same order as in ReadLineClasses.
        ''' </summary>
        Public Overloads Sub ReadLineClassesAsync(ByVal type As LineClassType, ByVal classState As LineClassState, ByVal userState As Object)
            If (Me.ReadLineClassesOperationCompleted Is Nothing) Then
                Me.ReadLineClassesOperationCompleted = AddressOf Me.OnReadLineClassesOperationCompleted
            End If
            ' The stored callback ends in OnReadLineClassesOperationCompleted, which wraps Results
            ' in typed event args.
            Me.InvokeAsync("ReadLineClasses", New Object() {type, classState}, Me.ReadLineClassesOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadLineClassesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadLineClassesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The line class DataSet stays inside Results. A handler should read it only when
                ' Error is Nothing and Cancelled is False.
                RaiseEvent ReadLineClassesCompleted(Me, New ReadLineClassesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named p0, and that name is the request element name. Renaming it
        ''' changes the message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadPeriods",  _
         RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadPeriods(ByVal p0 As PeriodState) As TimePeriodDataSet
            ' p0 is the only argument, boxed into a one-item array. Its enum value is written by
            ' member name.
            Dim results() As Object = Me.Invoke("ReadPeriods", New Object() {p0})
            ' This returns the TimePeriodDataSet the serializer produced, or Nothing when the
            ' return element was missing.
            Return CType(results(0),TimePeriodDataSet)
        End Function
        
        ''' <summary>
        ''' This forwards p0 with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReadPeriodsAsync(ByVal p0 As PeriodState)
            Me.ReadPeriodsAsync(p0, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every ReadPeriods call on this instance shares one stored callback delegate. Overlapping
        ''' calls need different userState objects to be told apart.
        ''' </summary>
        Public Overloads Sub ReadPeriodsAsync(ByVal p0 As PeriodState, ByVal userState As Object)
            If (Me.ReadPeriodsOperationCompleted Is Nothing) Then
                Me.ReadPeriodsOperationCompleted = AddressOf Me.OnReadPeriodsOperationCompleted
            End If
            ' The argument array has the same single item as the blocking ReadPeriods.
            Me.InvokeAsync("ReadPeriods", New Object() {p0}, Me.ReadPeriodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadPeriodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadPeriodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The period data reaches the handler through the typed args built from Results.
                RaiseEvent ReadPeriodsCompleted(Me, New ReadPeriodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so there is no filter on what this asks the server to purge. The
        ''' call returns nothing to confirm what was removed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/PurgeTimeshee"& _ 
            "tAuditLog", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurgeTimesheetAuditLog()
            ' An empty parameter array is sent. The blocking call returns when the server replies,
            ' or throws SoapException or WebException.
            Me.Invoke("PurgeTimesheetAuditLog", New Object(-1) {})
        End Sub
        
        ''' <summary>
        ''' The asynchronous purge returns nothing either. Success means Error is Nothing in the
        ''' Completed handler.
        ''' </summary>
        Public Overloads Sub PurgeTimesheetAuditLogAsync()
            Me.PurgeTimesheetAuditLogAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a distinct userState here if the purge must later be cancelled or told apart from
        ''' another purge in flight.
        ''' </summary>
        Public Overloads Sub PurgeTimesheetAuditLogAsync(ByVal userState As Object)
            If (Me.PurgeTimesheetAuditLogOperationCompleted Is Nothing) Then
                Me.PurgeTimesheetAuditLogOperationCompleted = AddressOf Me.OnPurgeTimesheetAuditLogOperationCompleted
            End If
            ' No arguments are sent, matching the blocking PurgeTimesheetAuditLog.
            Me.InvokeAsync("PurgeTimesheetAuditLog", New Object(-1) {}, Me.PurgeTimesheetAuditLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurgeTimesheetAuditLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurgeTimesheetAuditLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reflects the client side only. This code receives nothing that tells
                ' whether the server acted before the cancel.
                RaiseEvent PurgeTimesheetAuditLogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four Date parameters are positional and share one type. Swapping auditStart/auditFinish
        ''' with periodStart/periodFinish compiles and sends a different request without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadTimeshee"& _ 
            "tAuditLog", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadTimesheetAuditLog(ByVal auditStart As Date, ByVal auditFinish As Date, ByVal periodStart As Date, ByVal periodFinish As Date, ByVal auditType As AuditType) As TimesheetAuditExportDataSet
            ' Keep this order in step with the parameter list above. The two audit dates come
            ' before the two period dates.
            Dim results() As Object = Me.Invoke("ReadTimesheetAuditLog", New Object() {auditStart, auditFinish, periodStart, periodFinish, auditType})
            ' The response is cast to TimesheetAuditExportDataSet. Nothing passes through, and any
            ' other deserialized type throws InvalidCastException.
            Return CType(results(0),TimesheetAuditExportDataSet)
        End Function
        
        ''' <summary>
        ''' This forwards all five filter values unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReadTimesheetAuditLogAsync(ByVal auditStart As Date, ByVal auditFinish As Date, ByVal periodStart As Date, ByVal periodFinish As Date, ByVal auditType As AuditType)
            Me.ReadTimesheetAuditLogAsync(auditStart, auditFinish, periodStart, periodFinish, auditType, Nothing)
        End Sub
        
        ''' <summary>
        ''' This takes the same five filters as the blocking call, plus userState. The four Date
        ''' values must be given in the order audit start, audit finish, period start, period
        ''' finish.
        ''' </summary>
        Public Overloads Sub ReadTimesheetAuditLogAsync(ByVal auditStart As Date, ByVal auditFinish As Date, ByVal periodStart As Date, ByVal periodFinish As Date, ByVal auditType As AuditType, ByVal userState As Object)
            If (Me.ReadTimesheetAuditLogOperationCompleted Is Nothing) Then
                Me.ReadTimesheetAuditLogOperationCompleted = AddressOf Me.OnReadTimesheetAuditLogOperationCompleted
            End If
            ' Uses the same argument order as the blocking call above.
            Me.InvokeAsync("ReadTimesheetAuditLog", New Object() {auditStart, auditFinish, periodStart, periodFinish, auditType}, Me.ReadTimesheetAuditLogOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when the audit read ends and wraps Results in
        ''' ReadTimesheetAuditLogCompletedEventArgs.
        ''' </summary>
        Private Sub OnReadTimesheetAuditLogOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadTimesheetAuditLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the server failed, Error is set and the audit DataSet in Results should not
                ' be used.
                RaiseEvent ReadTimesheetAuditLogCompleted(Me, New ReadTimesheetAuditLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' validationOnly is passed through as given. The blocking form returns nothing either way,
        ''' so the outcome is known only from whether an exception, or Error, appears.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateReportin"& _ 
            "gPeriods", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateReportingPeriods(ByVal dsDelta As TimePeriodDataSet, ByVal validationOnly As Boolean)
            ' dsDelta comes before validationOnly. The flag is sent as a Boolean element and
            ' nothing on this side changes because of its value.
            Me.Invoke("UpdateReportingPeriods", New Object() {dsDelta, validationOnly})
        End Sub
        
        ''' <summary>
        ''' This forwards the delta and the flag with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateReportingPeriodsAsync(ByVal dsDelta As TimePeriodDataSet, ByVal validationOnly As Boolean)
            Me.UpdateReportingPeriodsAsync(dsDelta, validationOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both values are placed in the array in the same order as in the blocking
        ''' UpdateReportingPeriods, and the caller's userState is passed through.
        ''' </summary>
        Public Overloads Sub UpdateReportingPeriodsAsync(ByVal dsDelta As TimePeriodDataSet, ByVal validationOnly As Boolean, ByVal userState As Object)
            If (Me.UpdateReportingPeriodsOperationCompleted Is Nothing) Then
                Me.UpdateReportingPeriodsOperationCompleted = AddressOf Me.OnUpdateReportingPeriodsOperationCompleted
            End If
            ' The DataSet reference goes into the array as is; this method makes no copy.
            Me.InvokeAsync("UpdateReportingPeriods", New Object() {dsDelta, validationOnly}, Me.UpdateReportingPeriodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateReportingPeriodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateReportingPeriodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result comes back, so Error is the only sign of a rejected update or a failed
                ' validation call.
                RaiseEvent UpdateReportingPeriodsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsDelta is sent as the typed DataSet's XML. Only what that DataSet holds when the call
        ''' is made reaches the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateLineClas"& _ 
            "ses", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateLineClasses(ByVal dsDelta As TimesheetLineClassDataSet)
            ' The typed DataSet is the single argument. Its XML form is what reaches the server.
            Me.Invoke("UpdateLineClasses", New Object() {dsDelta})
        End Sub
        
        ''' <summary>
        ''' This forwards the delta with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateLineClassesAsync(ByVal dsDelta As TimesheetLineClassDataSet)
            Me.UpdateLineClassesAsync(dsDelta, Nothing)
        End Sub
        
        ''' <summary>
        ''' This matches the blocking UpdateLineClasses argument for argument, plus userState.
        ''' </summary>
        Public Overloads Sub UpdateLineClassesAsync(ByVal dsDelta As TimesheetLineClassDataSet, ByVal userState As Object)
            If (Me.UpdateLineClassesOperationCompleted Is Nothing) Then
                Me.UpdateLineClassesOperationCompleted = AddressOf Me.OnUpdateLineClassesOperationCompleted
            End If
            ' The same one-item array as the blocking method, sent through the stored callback.
            Me.InvokeAsync("UpdateLineClasses", New Object() {dsDelta}, Me.UpdateLineClassesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateLineClassesOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateLineClassesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less operation, so only Error, Cancelled and UserState reach the
                ' handler.
                RaiseEvent UpdateLineClassesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Guid array is sent as one wrapped element, and its order is kept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadPeriodsWit"& _ 
            "hUnsubmittedTimesheet", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadPeriodsWithUnsubmittedTimesheet(ByVal periods() As System.Guid) As UnsubmittedTimesheetDataSet
            ' The array is wrapped as a single item of the outer object array. Passing the Guid
            ' array itself as the argument list would spread it across separate parameters.
            Dim results() As Object = Me.Invoke("ReadPeriodsWithUnsubmittedTimesheet", New Object() {periods})
            ' The return value is cast to UnsubmittedTimesheetDataSet, and Nothing passes through
            ' when the element is absent.
            Return CType(results(0),UnsubmittedTimesheetDataSet)
        End Function
        
        ''' <summary>
        ''' The array reference is forwarded, not a copy.
        ''' </summary>
        Public Overloads Sub ReadPeriodsWithUnsubmittedTimesheetAsync(ByVal periods() As System.Guid)
            Me.ReadPeriodsWithUnsubmittedTimesheetAsync(periods, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Guid array keeps its place as one argument, followed by the caller's userState.
        ''' </summary>
        Public Overloads Sub ReadPeriodsWithUnsubmittedTimesheetAsync(ByVal periods() As System.Guid, ByVal userState As Object)
            If (Me.ReadPeriodsWithUnsubmittedTimesheetOperationCompleted Is Nothing) Then
                Me.ReadPeriodsWithUnsubmittedTimesheetOperationCompleted = AddressOf Me.OnReadPeriodsWithUnsubmittedTimesheetOperationCompleted
            End If
            ' periods is again wrapped as the single item of the argument array, as in the
            ' blocking method.
            Me.InvokeAsync("ReadPeriodsWithUnsubmittedTimesheet", New Object() {periods}, Me.ReadPeriodsWithUnsubmittedTimesheetOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadPeriodsWithUnsubmittedTimesheetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadPeriodsWithUnsubmittedTimesheetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The unsubmitted-timesheet DataSet arrives inside Results. Check Error first.
                RaiseEvent ReadPeriodsWithUnsubmittedTimesheetCompleted(Me, New ReadPeriodsWithUnsubmittedTimesheetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The six upper-case parameter names are the request element names. Renaming any of them
        ''' changes the message. The SMTP port is an Integer, and the call returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetNotificatio"& _ 
            "nAdminInfoNoResult", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetNotificationAdminInfoNoResult(ByVal WADMIN_ORG_EMAIL_ADDRESS As String, ByVal WADMIN_NTFY_FROM_EMAIL As String, ByVal WADMIN_NTFY_EMAIL_TRAILER As String, ByVal WADMIN_SMTP_SERVER_NAME As String, ByVal WADMIN_SMTP_SERVER_PORT As Integer, ByVal WADMIN_EMAIL_CHARSET As String) As Integer
            ' Six values in parameter order: four strings, the Integer port, then the charset
            ' string. Swapping any two strings still compiles and sends different content.
            Dim results() As Object = Me.Invoke("SetNotificationAdminInfoNoResult", New Object() {WADMIN_ORG_EMAIL_ADDRESS, WADMIN_NTFY_FROM_EMAIL, WADMIN_NTFY_EMAIL_TRAILER, WADMIN_SMTP_SERVER_NAME, WADMIN_SMTP_SERVER_PORT, WADMIN_EMAIL_CHARSET})
            ' With Option Strict Off, CType of Nothing to Integer gives 0, so a missing return
            ' element reads as 0 instead of failing.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This forwards all six notification values unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SetNotificationAdminInfoNoResultAsync(ByVal WADMIN_ORG_EMAIL_ADDRESS As String, ByVal WADMIN_NTFY_FROM_EMAIL As String, ByVal WADMIN_NTFY_EMAIL_TRAILER As String, ByVal WADMIN_SMTP_SERVER_NAME As String, ByVal WADMIN_SMTP_SERVER_PORT As Integer, ByVal WADMIN_EMAIL_CHARSET As String)
            Me.SetNotificationAdminInfoNoResultAsync(WADMIN_ORG_EMAIL_ADDRESS, WADMIN_NTFY_FROM_EMAIL, WADMIN_NTFY_EMAIL_TRAILER, WADMIN_SMTP_SERVER_NAME, WADMIN_SMTP_SERVER_PORT, WADMIN_EMAIL_CHARSET, Nothing)
        End Sub
        
        ''' <summary>
        ''' The parameter list matches the blocking method, plus userState. Each value is passed in
        ''' the same position.
        ''' </summary>
        Public Overloads Sub SetNotificationAdminInfoNoResultAsync(ByVal WADMIN_ORG_EMAIL_ADDRESS As String, ByVal WADMIN_NTFY_FROM_EMAIL As String, ByVal WADMIN_NTFY_EMAIL_TRAILER As String, ByVal WADMIN_SMTP_SERVER_NAME As String, ByVal WADMIN_SMTP_SERVER_PORT As Integer, ByVal WADMIN_EMAIL_CHARSET As String, ByVal userState As Object)
            If (Me.SetNotificationAdminInfoNoResultOperationCompleted Is Nothing) Then
                Me.SetNotificationAdminInfoNoResultOperationCompleted = AddressOf Me.OnSetNotificationAdminInfoNoResultOperationCompleted
            End If
            ' The array order must match both the blocking method's array and its parameter list,
            ' or values land in the wrong request elements.
            Me.InvokeAsync("SetNotificationAdminInfoNoResult", New Object() {WADMIN_ORG_EMAIL_ADDRESS, WADMIN_NTFY_FROM_EMAIL, WADMIN_NTFY_EMAIL_TRAILER, WADMIN_SMTP_SERVER_NAME, WADMIN_SMTP_SERVER_PORT, WADMIN_EMAIL_CHARSET}, Me.SetNotificationAdminInfoNoResultOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetNotificationAdminInfoNoResultOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetNotificationAdminInfoNoResultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result travels inside Results and reaches the handler through typed
                ' event args.
                RaiseEvent SetNotificationAdminInfoNoResultCompleted(Me, New SetNotificationAdminInfoNoResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer array of language identifiers as sent by the server. A missing
        ''' element gives Nothing, not an empty array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ListInstalledL"& _ 
            "anguages", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListInstalledLanguages() As Integer()
            ' There are no arguments. The language identifiers come back as the only result
            ' element.
            Dim results() As Object = Me.Invoke("ListInstalledLanguages", New Object(-1) {})
            ' The cast returns the array object the serializer produced, not a copy.
            Return CType(results(0),Integer())
        End Function
        
        ''' <summary>
        ''' This forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ListInstalledLanguagesAsync()
            Me.ListInstalledLanguagesAsync(Nothing)
        End Sub
        
        Public Overloads Sub ListInstalledLanguagesAsync(ByVal userState As Object)
            If (Me.ListInstalledLanguagesOperationCompleted Is Nothing) Then
                Me.ListInstalledLanguagesOperationCompleted = AddressOf Me.OnListInstalledLanguagesOperationCompleted
            End If
            ' There are no arguments. Completion goes to
            ' OnListInstalledLanguagesOperationCompleted through the stored delegate.
            Me.InvokeAsync("ListInstalledLanguages", New Object(-1) {}, Me.ListInstalledLanguagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnListInstalledLanguagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListInstalledLanguagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer array inside Results may be Nothing when the response carried no
                ' element.
                RaiseEvent ListInstalledLanguagesCompleted(Me, New ListInstalledLanguagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is an untyped DataSet, so table and column names must be looked up at
        ''' run time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadServerVers"& _ 
            "ion", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadServerVersion() As System.Data.DataSet
            ' No arguments are sent. The server's version data comes back as the single result.
            Dim results() As Object = Me.Invoke("ReadServerVersion", New Object(-1) {})
            ' The cast is to plain DataSet, so whatever tables the response schema defines are
            ' kept, with no typed accessors.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReadServerVersionAsync()
            Me.ReadServerVersionAsync(Nothing)
        End Sub
        
        Public Overloads Sub ReadServerVersionAsync(ByVal userState As Object)
            If (Me.ReadServerVersionOperationCompleted Is Nothing) Then
                Me.ReadServerVersionOperationCompleted = AddressOf Me.OnReadServerVersionOperationCompleted
            End If
            ' This call has the same empty argument array as the blocking ReadServerVersion.
            Me.InvokeAsync("ReadServerVersion", New Object(-1) {}, Me.ReadServerVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadServerVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadServerVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The untyped DataSet reaches the handler through
                ' ReadServerVersionCompletedEventArgs.
                RaiseEvent ReadServerVersionCompleted(Me, New ReadServerVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' language is sent as an Integer without checking it against ListInstalledLanguages.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadDepartme"& _ 
            "nts", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadDepartments(ByVal language As Integer) As DepartmentsDataSet
            ' language is boxed as an Integer. No lookup or default is applied here, so the value
            ' given is the value sent.
            Dim results() As Object = Me.Invoke("ReadDepartments", New Object() {language})
            Return CType(results(0),DepartmentsDataSet)
        End Function
        
        ''' <summary>
        ''' This forwards language with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReadDepartmentsAsync(ByVal language As Integer)
            Me.ReadDepartmentsAsync(language, Nothing)
        End Sub
        
        Public Overloads Sub ReadDepartmentsAsync(ByVal language As Integer, ByVal userState As Object)
            If (Me.ReadDepartmentsOperationCompleted Is Nothing) Then
                Me.ReadDepartmentsOperationCompleted = AddressOf Me.OnReadDepartmentsOperationCompleted
            End If
            ' The one-item array matches the blocking ReadDepartments.
            Me.InvokeAsync("ReadDepartments", New Object() {language}, Me.ReadDepartmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadDepartmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadDepartmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The departments DataSet is in Results when Error is Nothing.
                RaiseEvent ReadDepartmentsCompleted(Me, New ReadDepartmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' entityUid and entityTypeUid are both Guid and positional, so swapping them compiles
        ''' silently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadDepartme"& _ 
            "ntsByEntity", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadDepartmentsByEntity(ByVal entityUid As System.Guid, ByVal entityTypeUid As System.Guid, ByVal language As Integer) As DepartmentsDataSet
            ' The array follows the parameter order: entityUid, entityTypeUid, language. Each Guid
            ' is sent as a value and is never left out.
            Dim results() As Object = Me.Invoke("ReadDepartmentsByEntity", New Object() {entityUid, entityTypeUid, language})
            ' This returns the same DataSet type as ReadDepartments, so callers can handle both
            ' results with one code path.
            Return CType(results(0),DepartmentsDataSet)
        End Function
        
        ''' <summary>
        ''' This forwards the two Guids and the language unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ReadDepartmentsByEntityAsync(ByVal entityUid As System.Guid, ByVal entityTypeUid As System.Guid, ByVal language As Integer)
            Me.ReadDepartmentsByEntityAsync(entityUid, entityTypeUid, language, Nothing)
        End Sub
        
        Public Overloads Sub ReadDepartmentsByEntityAsync(ByVal entityUid As System.Guid, ByVal entityTypeUid As System.Guid, ByVal language As Integer, ByVal userState As Object)
            If (Me.ReadDepartmentsByEntityOperationCompleted Is Nothing) Then
                Me.ReadDepartmentsByEntityOperationCompleted = AddressOf Me.OnReadDepartmentsByEntityOperationCompleted
            End If
            ' The array order here must match the blocking method, because only position links
            ' values to parameters.
            Me.InvokeAsync("ReadDepartmentsByEntity", New Object() {entityUid, entityTypeUid, language}, Me.ReadDepartmentsByEntityOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadDepartmentsByEntityOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadDepartmentsByEntityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadDepartmentsByEntityCompleted(Me, New ReadDepartmentsByEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters and a Boolean result, so the request is only the empty operation wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetSingleCurre"& _ 
            "ncyEnforced", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSingleCurrencyEnforced() As Boolean
            ' results(0) holds the boxed Boolean, or Nothing if the element was missing.
            Dim results() As Object = Me.Invoke("GetSingleCurrencyEnforced", New Object(-1) {})
            ' CType of Nothing to Boolean gives False, so a missing return element reads as "not
            ' enforced".
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetSingleCurrencyEnforcedAsync()
            Me.GetSingleCurrencyEnforcedAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetSingleCurrencyEnforcedAsync(ByVal userState As Object)
            If (Me.GetSingleCurrencyEnforcedOperationCompleted Is Nothing) Then
                Me.GetSingleCurrencyEnforcedOperationCompleted = AddressOf Me.OnGetSingleCurrencyEnforcedOperationCompleted
            End If
            ' This call has no arguments, like the blocking form. The Boolean arrives later
            ' through the Completed event.
            Me.InvokeAsync("GetSingleCurrencyEnforced", New Object(-1) {}, Me.GetSingleCurrencyEnforcedOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSingleCurrencyEnforcedOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSingleCurrencyEnforcedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean inside Results is valid only when Error is Nothing.
                RaiseEvent GetSingleCurrencyEnforcedCompleted(Me, New GetSingleCurrencyEnforcedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name bEnforced is the request element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetSingleCurre"& _ 
            "ncyEnforced", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetSingleCurrencyEnforced(ByVal bEnforced As Boolean)
            ' bEnforced is boxed as the single argument. Both True and False are sent as explicit
            ' elements.
            Me.Invoke("SetSingleCurrencyEnforced", New Object() {bEnforced})
        End Sub
        
        Public Overloads Sub SetSingleCurrencyEnforcedAsync(ByVal bEnforced As Boolean)
            ' This forwards the flag with Nothing as userState.
            Me.SetSingleCurrencyEnforcedAsync(bEnforced, Nothing)
        End Sub
        
        Public Overloads Sub SetSingleCurrencyEnforcedAsync(ByVal bEnforced As Boolean, ByVal userState As Object)
            If (Me.SetSingleCurrencyEnforcedOperationCompleted Is Nothing) Then
                Me.SetSingleCurrencyEnforcedOperationCompleted = AddressOf Me.OnSetSingleCurrencyEnforcedOperationCompleted
            End If
            ' The one-item array matches the blocking SetSingleCurrencyEnforced.
            Me.InvokeAsync("SetSingleCurrencyEnforced", New Object() {bEnforced}, Me.SetSingleCurrencyEnforcedOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetSingleCurrencyEnforcedOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSingleCurrencyEnforcedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less call: Error tells whether the setting was accepted.
                RaiseEvent SetSingleCurrencyEnforcedCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments and a String result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetServerCurrenc"& _ 
            "y", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServerCurrency() As String
            ' The currency value is the first and only item of the returned array.
            Dim results() As Object = Me.Invoke("GetServerCurrency", New Object(-1) {})
            ' A missing return element comes back as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetServerCurrencyAsync()
            Me.GetServerCurrencyAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetServerCurrencyAsync(ByVal userState As Object)
            If (Me.GetServerCurrencyOperationCompleted Is Nothing) Then
                Me.GetServerCurrencyOperationCompleted = AddressOf Me.OnGetServerCurrencyOperationCompleted
            End If
            ' This call has no arguments. The string arrives through GetServerCurrencyCompleted.
            Me.InvokeAsync("GetServerCurrency", New Object(-1) {}, Me.GetServerCurrencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetServerCurrencyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetServerCurrencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The currency string inside Results may be Nothing if no element came back.
                RaiseEvent GetServerCurrencyCompleted(Me, New GetServerCurrencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sCurrency is sent as given. Nothing leaves the element out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetServerCurrenc"& _ 
            "y", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetServerCurrency(ByVal sCurrency As String)
            ' sCurrency becomes the single argument, with no trimming or validation on this side.
            Me.Invoke("SetServerCurrency", New Object() {sCurrency})
        End Sub
        
        Public Overloads Sub SetServerCurrencyAsync(ByVal sCurrency As String)
            ' This forwards sCurrency with Nothing as userState.
            Me.SetServerCurrencyAsync(sCurrency, Nothing)
        End Sub
        
        Public Overloads Sub SetServerCurrencyAsync(ByVal sCurrency As String, ByVal userState As Object)
            If (Me.SetServerCurrencyOperationCompleted Is Nothing) Then
                Me.SetServerCurrencyOperationCompleted = AddressOf Me.OnSetServerCurrencyOperationCompleted
            End If
            ' The one-item array matches the blocking SetServerCurrency.
            Me.InvokeAsync("SetServerCurrency", New Object() {sCurrency}, Me.SetServerCurrencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetServerCurrencyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetServerCurrencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState come back, because the operation returns
                ' nothing.
                RaiseEvent SetServerCurrencyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters. The result is a typed StatusingSettingsDataSet, and
        ''' UpdateStatusingSettings takes the same type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadStatusing"& _ 
            "Settings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadStatusingSettings() As StatusingSettingsDataSet
            ' No arguments are sent. The settings DataSet is the only result element.
            Dim results() As Object = Me.Invoke("ReadStatusingSettings", New Object(-1) {})
            ' A missing element gives Nothing, not an empty DataSet.
            Return CType(results(0),StatusingSettingsDataSet)
        End Function
        
        Public Overloads Sub ReadStatusingSettingsAsync()
            Me.ReadStatusingSettingsAsync(Nothing)
        End Sub
        
        Public Overloads Sub ReadStatusingSettingsAsync(ByVal userState As Object)
            If (Me.ReadStatusingSettingsOperationCompleted Is Nothing) Then
                Me.ReadStatusingSettingsOperationCompleted = AddressOf Me.OnReadStatusingSettingsOperationCompleted
            End If
            ' This call has the same empty argument array as the blocking read.
            Me.InvokeAsync("ReadStatusingSettings", New Object(-1) {}, Me.ReadStatusingSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadStatusingSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadStatusingSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The settings DataSet is delivered inside Results through typed event args.
                RaiseEvent ReadStatusingSettingsCompleted(Me, New ReadStatusingSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same DataSet type that ReadStatusingSettings returns, so a read, edit and
        ''' write round trip can use one object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateStatusi"& _ 
            "ngSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateStatusingSettings(ByVal dsDelta As StatusingSettingsDataSet)
            ' The DataSet passed in is the only argument and is serialized as it stands at send
            ' time.
            Me.Invoke("UpdateStatusingSettings", New Object() {dsDelta})
        End Sub
        
        Public Overloads Sub UpdateStatusingSettingsAsync(ByVal dsDelta As StatusingSettingsDataSet)
            ' This forwards the DataSet with Nothing as userState.
            Me.UpdateStatusingSettingsAsync(dsDelta, Nothing)
        End Sub
        
        Public Overloads Sub UpdateStatusingSettingsAsync(ByVal dsDelta As StatusingSettingsDataSet, ByVal userState As Object)
            If (Me.UpdateStatusingSettingsOperationCompleted Is Nothing) Then
                Me.UpdateStatusingSettingsOperationCompleted = AddressOf Me.OnUpdateStatusingSettingsOperationCompleted
            End If
            ' The one-item array matches the blocking UpdateStatusingSettings.
            Me.InvokeAsync("UpdateStatusingSettings", New Object() {dsDelta}, Me.UpdateStatusingSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateStatusingSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateStatusingSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateStatusingSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' jobUid is supplied by the caller. forceFullSync is passed through unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/QueueApplyRes"& _ 
            "ourceCapacityTimeRange", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QueueApplyResourceCapacityTimeRange(ByVal jobUid As System.Guid, ByVal forceFullSync As Boolean)
            ' jobUid comes before forceFullSync. The types differ, so a swapped call site does not
            ' compile.
            Me.Invoke("QueueApplyResourceCapacityTimeRange", New Object() {jobUid, forceFullSync})
        End Sub
        
        Public Overloads Sub QueueApplyResourceCapacityTimeRangeAsync(ByVal jobUid As System.Guid, ByVal forceFullSync As Boolean)
            ' This forwards both values with Nothing as userState.
            Me.QueueApplyResourceCapacityTimeRangeAsync(jobUid, forceFullSync, Nothing)
        End Sub
        
        Public Overloads Sub QueueApplyResourceCapacityTimeRangeAsync(ByVal jobUid As System.Guid, ByVal forceFullSync As Boolean, ByVal userState As Object)
            If (Me.QueueApplyResourceCapacityTimeRangeOperationCompleted Is Nothing) Then
                Me.QueueApplyResourceCapacityTimeRangeOperationCompleted = AddressOf Me.OnQueueApplyResourceCapacityTimeRangeOperationCompleted
            End If
            ' The array matches the blocking method's order: jobUid, then forceFullSync.
            Me.InvokeAsync("QueueApplyResourceCapacityTimeRange", New Object() {jobUid, forceFullSync}, Me.QueueApplyResourceCapacityTimeRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueueApplyResourceCapacityTimeRangeOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueueApplyResourceCapacityTimeRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion says only whether the call went through. No job result is returned.
                RaiseEvent QueueApplyResourceCapacityTimeRangeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The timeout type is an enum sent by member name. The Integer result reads as 0 when the
        ''' return element is missing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetDatabaseTim"& _ 
            "eout", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDatabaseTimeout(ByVal timeoutType As DatabaseTimeoutType) As Integer
            ' The enum goes as the single argument. Each DatabaseTimeoutType value is read
            ' separately.
            Dim results() As Object = Me.Invoke("GetDatabaseTimeout", New Object() {timeoutType})
            ' An Integer result; a missing element reads as 0 under Option Strict Off.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetDatabaseTimeoutAsync(ByVal timeoutType As DatabaseTimeoutType)
            Me.GetDatabaseTimeoutAsync(timeoutType, Nothing)
        End Sub
        
        Public Overloads Sub GetDatabaseTimeoutAsync(ByVal timeoutType As DatabaseTimeoutType, ByVal userState As Object)
            If (Me.GetDatabaseTimeoutOperationCompleted Is Nothing) Then
                Me.GetDatabaseTimeoutOperationCompleted = AddressOf Me.OnGetDatabaseTimeoutOperationCompleted
            End If
            ' The enum is boxed in the same single-item array as in the blocking call.
            Me.InvokeAsync("GetDatabaseTimeout", New Object() {timeoutType}, Me.GetDatabaseTimeoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDatabaseTimeoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDatabaseTimeoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer timeout is inside Results. Check Error before trusting a 0.
                RaiseEvent GetDatabaseTimeoutCompleted(Me, New GetDatabaseTimeoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' timeoutType and timeout must stay in this order in the argument array below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetDatabaseTim"& _ 
            "eout", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetDatabaseTimeout(ByVal timeoutType As DatabaseTimeoutType, ByVal timeout As Integer)
            ' Example: SetDatabaseTimeout(t, 30) builds the array {t, 30}. The enum goes by member
            ' name and 30 as an Integer element. No range check runs here, so 0 or a negative
            ' value is sent as is.
            Me.Invoke("SetDatabaseTimeout", New Object() {timeoutType, timeout})
        End Sub
        
        Public Overloads Sub SetDatabaseTimeoutAsync(ByVal timeoutType As DatabaseTimeoutType, ByVal timeout As Integer)
            ' This forwards both values in the same order, with Nothing as userState.
            Me.SetDatabaseTimeoutAsync(timeoutType, timeout, Nothing)
        End Sub
        
        Public Overloads Sub SetDatabaseTimeoutAsync(ByVal timeoutType As DatabaseTimeoutType, ByVal timeout As Integer, ByVal userState As Object)
            If (Me.SetDatabaseTimeoutOperationCompleted Is Nothing) Then
                Me.SetDatabaseTimeoutOperationCompleted = AddressOf Me.OnSetDatabaseTimeoutOperationCompleted
            End If
            ' The argument array here must keep timeoutType first and timeout second, as in the
            ' blocking method.
            Me.InvokeAsync("SetDatabaseTimeout", New Object() {timeoutType, timeout}, Me.SetDatabaseTimeoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetDatabaseTimeoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetDatabaseTimeoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A rejected timeout shows up only as Error.
                RaiseEvent SetDatabaseTimeoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The mode is a bare Integer. This client gives its values no meaning and does no range
        ''' checking.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetCompatibilit"& _ 
            "yMode", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompatibilityMode() As Integer
            ' No arguments are sent. The mode comes back as a bare Integer.
            Dim results() As Object = Me.Invoke("GetCompatibilityMode", New Object(-1) {})
            ' A missing return element reads as 0 under Option Strict Off.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetCompatibilityModeAsync()
            Me.GetCompatibilityModeAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCompatibilityModeAsync(ByVal userState As Object)
            If (Me.GetCompatibilityModeOperationCompleted Is Nothing) Then
                Me.GetCompatibilityModeOperationCompleted = AddressOf Me.OnGetCompatibilityModeOperationCompleted
            End If
            ' This call has the same empty argument array. The Integer arrives through
            ' GetCompatibilityModeCompleted.
            Me.InvokeAsync("GetCompatibilityMode", New Object(-1) {}, Me.GetCompatibilityModeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCompatibilityModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCompatibilityModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A 0 inside Results can mean a missing element as well as a real mode, so check
                ' Error first.
                RaiseEvent GetCompatibilityModeCompleted(Me, New GetCompatibilityModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' mode is sent without validation, so any Integer reaches the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetCompatibilit"& _ 
            "yMode", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetCompatibilityMode(ByVal mode As Integer)
            ' mode is boxed as the single argument.
            Me.Invoke("SetCompatibilityMode", New Object() {mode})
        End Sub
        
        Public Overloads Sub SetCompatibilityModeAsync(ByVal mode As Integer)
            ' This forwards mode with Nothing as userState.
            Me.SetCompatibilityModeAsync(mode, Nothing)
        End Sub
        
        Public Overloads Sub SetCompatibilityModeAsync(ByVal mode As Integer, ByVal userState As Object)
            If (Me.SetCompatibilityModeOperationCompleted Is Nothing) Then
                Me.SetCompatibilityModeOperationCompleted = AddressOf Me.OnSetCompatibilityModeOperationCompleted
            End If
            ' The one-item array matches the blocking SetCompatibilityMode.
            Me.InvokeAsync("SetCompatibilityMode", New Object() {mode}, Me.SetCompatibilityModeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetCompatibilityModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCompatibilityModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error shows whether the server accepted the mode.
                RaiseEvent SetCompatibilityModeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a typed VersionsDataSet. SetProjectProfessionalMinimumBuildNumbers takes the
        ''' same type, so a read, edit and write can use one object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetProjectProf"& _ 
            "essionalMinimumBuildNumbers", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectProfessionalMinimumBuildNumbers() As VersionsDataSet
            ' No arguments. The typed VersionsDataSet is the single result.
            Dim results() As Object = Me.Invoke("GetProjectProfessionalMinimumBuildNumbers", New Object(-1) {})
            ' Nothing is returned when the response has no element.
            Return CType(results(0),VersionsDataSet)
        End Function
        
        Public Overloads Sub GetProjectProfessionalMinimumBuildNumbersAsync()
            Me.GetProjectProfessionalMinimumBuildNumbersAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetProjectProfessionalMinimumBuildNumbersAsync(ByVal userState As Object)
            If (Me.GetProjectProfessionalMinimumBuildNumbersOperationCompleted Is Nothing) Then
                Me.GetProjectProfessionalMinimumBuildNumbersOperationCompleted = AddressOf Me.OnGetProjectProfessionalMinimumBuildNumbersOperationCompleted
            End If
            ' This call has the same empty argument array as the blocking call.
            Me.InvokeAsync("GetProjectProfessionalMinimumBuildNumbers", New Object(-1) {}, Me.GetProjectProfessionalMinimumBuildNumbersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectProfessionalMinimumBuildNumbersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectProfessionalMinimumBuildNumbersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The VersionsDataSet reaches the handler inside Results.
                RaiseEvent GetProjectProfessionalMinimumBuildNumbersCompleted(Me, New GetProjectProfessionalMinimumBuildNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole DataSet passed in is serialized and sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetProjectPro"& _ 
            "fessionalMinimumBuildNumbers", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetProjectProfessionalMinimumBuildNumbers(ByVal versions As VersionsDataSet)
            ' versions is the only argument and goes out as the typed DataSet's XML.
            Me.Invoke("SetProjectProfessionalMinimumBuildNumbers", New Object() {versions})
        End Sub
        
        Public Overloads Sub SetProjectProfessionalMinimumBuildNumbersAsync(ByVal versions As VersionsDataSet)
            ' This forwards versions with Nothing as userState.
            Me.SetProjectProfessionalMinimumBuildNumbersAsync(versions, Nothing)
        End Sub
        
        Public Overloads Sub SetProjectProfessionalMinimumBuildNumbersAsync(ByVal versions As VersionsDataSet, ByVal userState As Object)
            If (Me.SetProjectProfessionalMinimumBuildNumbersOperationCompleted Is Nothing) Then
                Me.SetProjectProfessionalMinimumBuildNumbersOperationCompleted = AddressOf Me.OnSetProjectProfessionalMinimumBuildNumbersOperationCompleted
            End If
            ' The one-item array matches the blocking setter.
            Me.InvokeAsync("SetProjectProfessionalMinimumBuildNumbers", New Object() {versions}, Me.SetProjectProfessionalMinimumBuildNumbersOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetProjectProfessionalMinimumBuildNumbersOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetProjectProfessionalMinimumBuildNumbersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Nothing is returned, so Error is the only outcome signal.
                RaiseEvent SetProjectProfessionalMinimumBuildNumbersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name userSyncSetting is the request element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateUserSync"& _ 
            "Setting", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateUserSyncSetting(ByVal userSyncSetting As UserSyncSettings)
            ' The settings object is the only argument and becomes the userSyncSetting element.
            Me.Invoke("UpdateUserSyncSetting", New Object() {userSyncSetting})
        End Sub
        
        Public Overloads Sub UpdateUserSyncSettingAsync(ByVal userSyncSetting As UserSyncSettings)
            ' This forwards the setting with Nothing as userState.
            Me.UpdateUserSyncSettingAsync(userSyncSetting, Nothing)
        End Sub
        
        Public Overloads Sub UpdateUserSyncSettingAsync(ByVal userSyncSetting As UserSyncSettings, ByVal userState As Object)
            If (Me.UpdateUserSyncSettingOperationCompleted Is Nothing) Then
                Me.UpdateUserSyncSettingOperationCompleted = AddressOf Me.OnUpdateUserSyncSettingOperationCompleted
            End If
            ' The one-item array matches the blocking UpdateUserSyncSetting.
            Me.InvokeAsync("UpdateUserSyncSetting", New Object() {userSyncSetting}, Me.UpdateUserSyncSettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateUserSyncSettingOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateUserSyncSettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less call, so only Error, Cancelled and UserState are reported.
                RaiseEvent UpdateUserSyncSettingCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsNullable:=true makes Nothing go out as an element marked xsi:nil instead of being left
        ''' out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/SetADSyncRepla"& _ 
            "cementCharacter", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetADSyncReplacementCharacter(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal replacementCharacter As System.Nullable(Of Char))
            ' Passing a Nullable(Of Char) with no value sends the nil element described above.
            Me.Invoke("SetADSyncReplacementCharacter", New Object() {replacementCharacter})
        End Sub
        
        Public Overloads Sub SetADSyncReplacementCharacterAsync(ByVal replacementCharacter As System.Nullable(Of Char))
            ' The Async overloads drop the XmlElement attribute. The serializer takes parameter
            ' metadata from the blocking method named in InvokeAsync, so nil handling stays the
            ' same.
            Me.SetADSyncReplacementCharacterAsync(replacementCharacter, Nothing)
        End Sub
        
        ''' <summary>
        ''' This takes the same Nullable(Of Char) as the blocking method, plus userState.
        ''' </summary>
        Public Overloads Sub SetADSyncReplacementCharacterAsync(ByVal replacementCharacter As System.Nullable(Of Char), ByVal userState As Object)
            If (Me.SetADSyncReplacementCharacterOperationCompleted Is Nothing) Then
                Me.SetADSyncReplacementCharacterOperationCompleted = AddressOf Me.OnSetADSyncReplacementCharacterOperationCompleted
            End If
            ' The Nullable is boxed here. One with a value boxes as a Char, and one without a
            ' value boxes as Nothing, which the serializer writes as nil.
            Me.InvokeAsync("SetADSyncReplacementCharacter", New Object() {replacementCharacter}, Me.SetADSyncReplacementCharacterOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetADSyncReplacementCharacterOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetADSyncReplacementCharacterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less call; Error shows whether the character was accepted.
                RaiseEvent SetADSyncReplacementCharacterCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return element is nillable as well, so the server can answer with no character.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/GetADSyncRepla"& _ 
            "cementCharacter", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetADSyncReplacementCharacter() As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> System.Nullable(Of Char)
            ' No arguments are sent. The only result element may be nil.
            Dim results() As Object = Me.Invoke("GetADSyncReplacementCharacter", New Object(-1) {})
            ' The first item holds the return value, or Nothing when the element was nil.
            Dim result As Object = results(0)
            ' A nil element is returned as a Nullable with HasValue False.
            If (result Is Nothing) Then
                ' Return Nothing in a function typed Nullable(Of Char) gives an empty Nullable,
                ' not a Char with code zero.
                Return Nothing
            Else
                ' When the element is present, the boxed Char is converted to Nullable(Of Char).
                Return CType(result,System.Nullable(Of Char))
            End If
        End Function
        
        Public Overloads Sub GetADSyncReplacementCharacterAsync()
            Me.GetADSyncReplacementCharacterAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetADSyncReplacementCharacterAsync(ByVal userState As Object)
            If (Me.GetADSyncReplacementCharacterOperationCompleted Is Nothing) Then
                Me.GetADSyncReplacementCharacterOperationCompleted = AddressOf Me.OnGetADSyncReplacementCharacterOperationCompleted
            End If
            ' This call has the same empty argument array. The nullable result arrives through
            ' GetADSyncReplacementCharacterCompleted.
            Me.InvokeAsync("GetADSyncReplacementCharacter", New Object(-1) {}, Me.GetADSyncReplacementCharacterOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetADSyncReplacementCharacterOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetADSyncReplacementCharacterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole. A nil return element arrives there as Nothing, just as
                ' the blocking method sees it.
                RaiseEvent GetADSyncReplacementCharacterCompleted(Me, New GetADSyncReplacementCharacterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fiscalYear is sent as a plain Integer. Which values exist can be read with
        ''' ReadAllDefinedFiscalYears.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadFiscalPeri"& _ 
            "ods", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadFiscalPeriods(ByVal fiscalYear As Integer) As FiscalPeriodDataSet
            ' fiscalYear is boxed as the single Integer argument.
            Dim results() As Object = Me.Invoke("ReadFiscalPeriods", New Object() {fiscalYear})
            ' This returns the typed FiscalPeriodDataSet, or Nothing when the element is absent.
            Return CType(results(0),FiscalPeriodDataSet)
        End Function
        
        Public Overloads Sub ReadFiscalPeriodsAsync(ByVal fiscalYear As Integer)
            Me.ReadFiscalPeriodsAsync(fiscalYear, Nothing)
        End Sub
        
        Public Overloads Sub ReadFiscalPeriodsAsync(ByVal fiscalYear As Integer, ByVal userState As Object)
            If (Me.ReadFiscalPeriodsOperationCompleted Is Nothing) Then
                Me.ReadFiscalPeriodsOperationCompleted = AddressOf Me.OnReadFiscalPeriodsOperationCompleted
            End If
            ' The one-item array matches the blocking ReadFiscalPeriods.
            Me.InvokeAsync("ReadFiscalPeriods", New Object() {fiscalYear}, Me.ReadFiscalPeriodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadFiscalPeriodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadFiscalPeriodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The fiscal periods are inside Results. Check Error first.
                RaiseEvent ReadFiscalPeriodsCompleted(Me, New ReadFiscalPeriodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters. The result lists the fiscal years whose values ReadFiscalPeriods accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadAllDefine"& _ 
            "dFiscalYears", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadAllDefinedFiscalYears() As FiscalYearDataSet
            ' No arguments are sent. The typed FiscalYearDataSet is the single result.
            Dim results() As Object = Me.Invoke("ReadAllDefinedFiscalYears", New Object(-1) {})
            Return CType(results(0),FiscalYearDataSet)
        End Function
        
        Public Overloads Sub ReadAllDefinedFiscalYearsAsync()
            Me.ReadAllDefinedFiscalYearsAsync(Nothing)
        End Sub
        
        Public Overloads Sub ReadAllDefinedFiscalYearsAsync(ByVal userState As Object)
            If (Me.ReadAllDefinedFiscalYearsOperationCompleted Is Nothing) Then
                Me.ReadAllDefinedFiscalYearsOperationCompleted = AddressOf Me.OnReadAllDefinedFiscalYearsOperationCompleted
            End If
            ' This call has the same empty argument array as the blocking read.
            Me.InvokeAsync("ReadAllDefinedFiscalYears", New Object(-1) {}, Me.ReadAllDefinedFiscalYearsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadAllDefinedFiscalYearsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadAllDefinedFiscalYearsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The fiscal year DataSet reaches the handler through typed event args.
                RaiseEvent ReadAllDefinedFiscalYearsCompleted(Me, New ReadAllDefinedFiscalYearsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable type rather than the whole DataSet. UpdateTimeSheetSettings takes
        ''' the same table type, so the table read here can be edited and sent back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/ReadTimeShee"& _ 
            "tSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadTimeSheetSettings() As TimeSheetSettingsDataSet.TimeSheetSettingsDataTable
            ' No arguments. The result element holds a single settings table.
            Dim results() As Object = Me.Invoke("ReadTimeSheetSettings", New Object(-1) {})
            ' The cast targets the nested table type. A DataSet arriving here would throw
            ' InvalidCastException.
            Return CType(results(0),TimeSheetSettingsDataSet.TimeSheetSettingsDataTable)
        End Function
        
        Public Overloads Sub ReadTimeSheetSettingsAsync()
            Me.ReadTimeSheetSettingsAsync(Nothing)
        End Sub
        
        Public Overloads Sub ReadTimeSheetSettingsAsync(ByVal userState As Object)
            If (Me.ReadTimeSheetSettingsOperationCompleted Is Nothing) Then
                Me.ReadTimeSheetSettingsOperationCompleted = AddressOf Me.OnReadTimeSheetSettingsOperationCompleted
            End If
            ' This call has the same empty argument array. The table arrives through
            ' ReadTimeSheetSettingsCompleted.
            Me.InvokeAsync("ReadTimeSheetSettings", New Object(-1) {}, Me.ReadTimeSheetSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadTimeSheetSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadTimeSheetSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The settings table is in Results only when the call succeeded.
                RaiseEvent ReadTimeSheetSettingsCompleted(Me, New ReadTimeSheetSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsDelta is a DataTable despite its name. The table passed in is serialized as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Admin/UpdateTimeShe"& _ 
            "etSettings", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Admin/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTimeSheetSettings(ByVal dsDelta As TimeSheetSettingsDataSet.TimeSheetSettingsDataTable)
            ' The DataTable is the only argument, sent without copying or checking on this side.
            Me.Invoke("UpdateTimeSheetSettings", New Object() {dsDelta})
        End Sub
        
        Public Overloads Sub UpdateTimeSheetSettingsAsync(ByVal dsDelta As TimeSheetSettingsDataSet.TimeSheetSettingsDataTable)
            ' This forwards the table with Nothing as userState.
            Me.UpdateTimeSheetSettingsAsync(dsDelta, Nothing)
        End Sub
        
        Public Overloads Sub UpdateTimeSheetSettingsAsync(ByVal dsDelta As TimeSheetSettingsDataSet.TimeSheetSettingsDataTable, ByVal userState As Object)
            If (Me.UpdateTimeSheetSettingsOperationCompleted Is Nothing) Then
                Me.UpdateTimeSheetSettingsOperationCompleted = AddressOf Me.OnUpdateTimeSheetSettingsOperationCompleted
            End If
            ' The one-item array matches the blocking UpdateTimeSheetSettings.
            Me.InvokeAsync("UpdateTimeSheetSettings", New Object() {dsDelta}, Me.UpdateTimeSheetSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTimeSheetSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTimeSheetSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last of the result-less completions: Error, Cancelled and UserState only.
                RaiseEvent UpdateTimeSheetSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows CancelAsync only to expose it on this type. Cancelling needs the same userState
        ''' object given to the Async call. A call started with Nothing as state cannot be singled
        ''' out this way.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A cancelled call still ends through its Completed handler, with Cancelled set, if a
            ' handler is attached.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at this machine by name on a port of 1024 or above. The
        ''' constructor and the Url setter call it, the setter on both the old and the new URL.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null is rejected before a Uri is built, so an unset URL counts as not local instead
            ' of throwing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for a relative or malformed
            ' string. A bad endpoint value therefore fails here, in the constructor or in the Url
            ' setter, before any call is made.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must hold. The host test is an ordinal, case-insensitive text match with
            ' no name resolution, so "LOCALHOST" matches but an IP address for the same machine
            ' does not.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Example: host localhost with port 8080 passes both tests. Port 80 fails the
                ' first test, and any other host name fails the second, so both of those return
                ' False.
                Return true
            End If
            ' Any other absolute URL, including localhost on a port below 1024, counts as remote,
            ' so the constructor leaves default credentials off and marks the choice explicit.
            Return false
        End Function
    End Class
    
End Namespace
