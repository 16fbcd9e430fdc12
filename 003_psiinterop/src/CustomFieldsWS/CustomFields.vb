Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CustomFieldsWS

    ''' <summary>
    ''' Client proxy for the custom-field SOAP service, built on SoapHttpClientProtocol. Each
    ''' operation has three parts. A blocking method calls Invoke. A pair of Async overloads calls
    ''' InvokeAsync with a private callback. That callback turns the library's
    ''' InvokeCompletedEventArgs into the operation's Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CustomFieldsSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/")>  _
    Public Class CustomFields
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Callback for asynchronous check-out. It stays Nothing until the first
        ''' CheckOutCustomFieldsAsync call, which creates it once and reuses it for every later call
        ''' on this instance. The seven fields below follow the same pattern for their own
        ''' operations.
        ''' </summary>
        Private CheckOutCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private CheckInCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadCustomFieldsByMdPropUidsOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadCustomFieldsByEntityOperationCompleted As System.Threading.SendOrPostCallback

        Private CreateCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private UpdateCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        Private DeleteCustomFieldsOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True when the UseDefaultCredentials setting counts as a caller's choice rather than one
        ''' made automatically for a local address. The Url setter reads it to decide whether moving
        ''' away from a local address should turn default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' Loads the endpoint address from application settings through the shadowed Url setter
        ''' below. Its credential check runs before this constructor assigns the flag, so at that
        ''' moment the flag still holds its default False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.psiinterop.My.MySettings.Default.psiinterop_CustomFieldsWS_CustomFields
            ' Only a localhost address on port 1024 or higher counts as local here. Only then are
            ' the current user's default credentials switched on automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above, because the shadowed UseDefaultCredentials
                ' setter always marks the value as explicit. Resetting the flag here records that
                ' the constructor, not the caller, made this choice.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other address, including an empty setting, is treated as explicitly
                ' configured. Later Url changes then never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows rather than overrides, so this logic runs only through references typed as
        ''' CustomFields. Code holding the instance as a base-class reference sets the base address
        ''' directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, credentials were
                ' switched on by the constructor, and the new address is not local. Example: built
                ' with a localhost address on port 8080, UseDefaultCredentials is True and the
                ' flag False. Setting a remote host then clears default credentials. Setting
                ' another local address keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property so the shadowed setter does not mark this automatic
                    ' change as a caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check must compare the old address held
                ' in MyBase.Url with the incoming value.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Any assignment through this property, even of the same value, marks credentials as
        ''' explicit. After that, later Url changes leave them alone.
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
        ''' Each Completed event is raised once per asynchronous call, and only when the call
        ''' finishes. Handlers read Error, Cancelled and UserState. The three read operations raise
        ''' their own argument types, which also carry the results.
        ''' </summary>
        Public Event CheckOutCustomFieldsCompleted As CheckOutCustomFieldsCompletedEventHandler

        Public Event CheckInCustomFieldsCompleted As CheckInCustomFieldsCompletedEventHandler

        Public Event ReadCustomFieldsCompleted As ReadCustomFieldsCompletedEventHandler

        Public Event ReadCustomFieldsByMdPropUidsCompleted As ReadCustomFieldsByMdPropUidsCompletedEventHandler

        Public Event ReadCustomFieldsByEntityCompleted As ReadCustomFieldsByEntityCompletedEventHandler

        Public Event CreateCustomFieldsCompleted As CreateCustomFieldsCompletedEventHandler

        Public Event UpdateCustomFieldsCompleted As UpdateCustomFieldsCompletedEventHandler

        Public Event DeleteCustomFieldsCompleted As DeleteCustomFieldsCompletedEventHandler

        ''' <summary>
        ''' Document-literal, wrapped style: the request is one element named after the operation,
        ''' and each parameter becomes a child element named after that parameter. Renaming a
        ''' parameter therefore changes what is sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CheckOutCu"& _ 
            "stomFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckOutCustomFields(ByVal arrCustomFieldIDs() As System.Guid)
            ' Blocks until the response arrives. The operation returns no value, so the result
            ' array from Invoke is ignored. A SOAP fault from the service surfaces as an exception
            ' here.
            Me.Invoke("CheckOutCustomFields", New Object() {arrCustomFieldIDs})
        End Sub

        ''' <summary>
        ''' Convenience overload with no user state, so the Completed event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub CheckOutCustomFieldsAsync(ByVal arrCustomFieldIDs() As System.Guid)
            Me.CheckOutCustomFieldsAsync(arrCustomFieldIDs, Nothing)
        End Sub

        Public Overloads Sub CheckOutCustomFieldsAsync(ByVal arrCustomFieldIDs() As System.Guid, ByVal userState As Object)
            ' Lazy creation keeps a single delegate per operation, whatever the number of
            ' asynchronous calls.
            If (Me.CheckOutCustomFieldsOperationCompleted Is Nothing) Then
                Me.CheckOutCustomFieldsOperationCompleted = AddressOf Me.OnCheckOutCustomFieldsOperationCompleted
            End If
            ' Returns at once. When the response, a failure or a cancellation arrives, the base
            ' class invokes the callback with an InvokeCompletedEventArgs, passing along userState
            ' so the caller can match the event to this call.
            Me.InvokeAsync("CheckOutCustomFields", New Object() {arrCustomFieldIDs}, Me.CheckOutCustomFieldsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Unpacks the base-class completion data into the public event. If nothing is subscribed,
        ''' the outcome, including any error, is dropped without being raised anywhere.
        ''' </summary>
        Private Sub OnCheckOutCustomFieldsOperationCompleted(ByVal arg As Object)
            ' CheckOutCustomFieldsCompletedEvent is the backing field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached.
            If (Not (Me.CheckOutCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Check-out returns nothing, so the plain AsyncCompletedEventArgs carries only
                ' error, cancellation and state.
                RaiseEvent CheckOutCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CheckInCu"& _ 
            "stomFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckInCustomFields(ByVal arrCustomFieldIDs() As System.Guid, ByVal force As Boolean)
            ' The force flag is passed unchanged as the second wrapped element after the ID array.
            Me.Invoke("CheckInCustomFields", New Object() {arrCustomFieldIDs, force})
        End Sub

        Public Overloads Sub CheckInCustomFieldsAsync(ByVal arrCustomFieldIDs() As System.Guid, ByVal force As Boolean)
            Me.CheckInCustomFieldsAsync(arrCustomFieldIDs, force, Nothing)
        End Sub

        Public Overloads Sub CheckInCustomFieldsAsync(ByVal arrCustomFieldIDs() As System.Guid, ByVal force As Boolean, ByVal userState As Object)
            If (Me.CheckInCustomFieldsOperationCompleted Is Nothing) Then
                Me.CheckInCustomFieldsOperationCompleted = AddressOf Me.OnCheckInCustomFieldsOperationCompleted
            End If
            ' Argument order in the array must match the method signature, because the base class
            ' maps array positions to the method's parameters when building the request.
            Me.InvokeAsync("CheckInCustomFields", New Object() {arrCustomFieldIDs, force}, Me.CheckInCustomFieldsOperationCompleted, userState)
        End Sub

        Private Sub OnCheckInCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckInCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckInCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCusto"& _ 
            "mFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCustomFields(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean) As CustomFieldDataSet
            ' Invoke returns the response values in order. With a single return value, the dataset
            ' is at index 0.
            Dim results() As Object = Me.Invoke("ReadCustomFields", New Object() {xmlFilter, autoCheckOut})
            ' A Nothing result passes through as Nothing. A value of another type would raise
            ' InvalidCastException here.
            Return CType(results(0),CustomFieldDataSet)
        End Function

        Public Overloads Sub ReadCustomFieldsAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean)
            Me.ReadCustomFieldsAsync(xmlFilter, autoCheckOut, Nothing)
        End Sub

        Public Overloads Sub ReadCustomFieldsAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal userState As Object)
            If (Me.ReadCustomFieldsOperationCompleted Is Nothing) Then
                Me.ReadCustomFieldsOperationCompleted = AddressOf Me.OnReadCustomFieldsOperationCompleted
            End If
            ' The filter string and autoCheckOut flag travel exactly as given. This proxy neither
            ' parses nor validates the filter.
            Me.InvokeAsync("ReadCustomFields", New Object() {xmlFilter, autoCheckOut}, Me.ReadCustomFieldsOperationCompleted, userState)
        End Sub

        Private Sub OnReadCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the void operations, the whole Results array is handed on, so the event
                ' handler can reach the returned dataset.
                RaiseEvent ReadCustomFieldsCompleted(Me, New ReadCustomFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCusto"& _ 
            "mFieldsByMdPropUids", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCustomFieldsByMdPropUids(ByVal md_prop_uids() As System.Guid, ByVal autoCheckOut As Boolean) As CustomFieldDataSet
            ' Same pattern as ReadCustomFields: one returned dataset taken from index 0, with
            ' md_prop_uids sent as a repeated element under its parameter name.
            Dim results() As Object = Me.Invoke("ReadCustomFieldsByMdPropUids", New Object() {md_prop_uids, autoCheckOut})
            Return CType(results(0),CustomFieldDataSet)
        End Function

        Public Overloads Sub ReadCustomFieldsByMdPropUidsAsync(ByVal md_prop_uids() As System.Guid, ByVal autoCheckOut As Boolean)
            Me.ReadCustomFieldsByMdPropUidsAsync(md_prop_uids, autoCheckOut, Nothing)
        End Sub

        Public Overloads Sub ReadCustomFieldsByMdPropUidsAsync(ByVal md_prop_uids() As System.Guid, ByVal autoCheckOut As Boolean, ByVal userState As Object)
            If (Me.ReadCustomFieldsByMdPropUidsOperationCompleted Is Nothing) Then
                Me.ReadCustomFieldsByMdPropUidsOperationCompleted = AddressOf Me.OnReadCustomFieldsByMdPropUidsOperationCompleted
            End If
            ' Shares the pattern of the other Async overloads: one lazily created callback, and
            ' userState passed through to the event.
            Me.InvokeAsync("ReadCustomFieldsByMdPropUids", New Object() {md_prop_uids, autoCheckOut}, Me.ReadCustomFieldsByMdPropUidsOperationCompleted, userState)
        End Sub

        Private Sub OnReadCustomFieldsByMdPropUidsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadCustomFieldsByMdPropUidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array on, as the other read operations do.
                RaiseEvent ReadCustomFieldsByMdPropUidsCompleted(Me, New ReadCustomFieldsByMdPropUidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/ReadCusto"& _ 
            "mFieldsByEntity", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadCustomFieldsByEntity(ByVal entityUid As System.Guid) As CustomFieldDataSet
            ' Takes a single Guid rather than an array. The returned dataset is read from index 0
            ' as in the other reads.
            Dim results() As Object = Me.Invoke("ReadCustomFieldsByEntity", New Object() {entityUid})
            Return CType(results(0),CustomFieldDataSet)
        End Function

        Public Overloads Sub ReadCustomFieldsByEntityAsync(ByVal entityUid As System.Guid)
            Me.ReadCustomFieldsByEntityAsync(entityUid, Nothing)
        End Sub

        Public Overloads Sub ReadCustomFieldsByEntityAsync(ByVal entityUid As System.Guid, ByVal userState As Object)
            If (Me.ReadCustomFieldsByEntityOperationCompleted Is Nothing) Then
                Me.ReadCustomFieldsByEntityOperationCompleted = AddressOf Me.OnReadCustomFieldsByEntityOperationCompleted
            End If
            ' The Guid is boxed into the argument array, which the base class serializes as one
            ' element.
            Me.InvokeAsync("ReadCustomFieldsByEntity", New Object() {entityUid}, Me.ReadCustomFieldsByEntityOperationCompleted, userState)
        End Sub

        Private Sub OnReadCustomFieldsByEntityOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadCustomFieldsByEntityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the result array even when an error or cancellation
                ' is reported, so handlers should check Error before reading results.
                RaiseEvent ReadCustomFieldsByEntityCompleted(Me, New ReadCustomFieldsByEntityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/CreateCus"& _ 
            "tomFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateCustomFields(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            ' The whole dataset is serialized into the request. Both flags are sent alongside it,
            ' and nothing is returned.
            Me.Invoke("CreateCustomFields", New Object() {cfds, validateOnly, autoCheckIn})
        End Sub

        Public Overloads Sub CreateCustomFieldsAsync(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.CreateCustomFieldsAsync(cfds, validateOnly, autoCheckIn, Nothing)
        End Sub

        Public Overloads Sub CreateCustomFieldsAsync(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.CreateCustomFieldsOperationCompleted Is Nothing) Then
                Me.CreateCustomFieldsOperationCompleted = AddressOf Me.OnCreateCustomFieldsOperationCompleted
            End If
            ' The same dataset reference is placed in the argument array and serialized when the
            ' request is written, so changes made to it before then can affect what is sent.
            Me.InvokeAsync("CreateCustomFields", New Object() {cfds, validateOnly, autoCheckIn}, Me.CreateCustomFieldsOperationCompleted, userState)
        End Sub

        Private Sub OnCreateCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Create has no return value, so only error, cancellation and state reach the
                ' handler.
                RaiseEvent CreateCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/UpdateCus"& _ 
            "tomFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateCustomFields(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            ' Same wire shape as CreateCustomFields, sent under the Update operation's SOAP
            ' action.
            Me.Invoke("UpdateCustomFields", New Object() {cfds, validateOnly, autoCheckIn})
        End Sub

        Public Overloads Sub UpdateCustomFieldsAsync(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.UpdateCustomFieldsAsync(cfds, validateOnly, autoCheckIn, Nothing)
        End Sub

        Public Overloads Sub UpdateCustomFieldsAsync(ByVal cfds As CustomFieldDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.UpdateCustomFieldsOperationCompleted Is Nothing) Then
                Me.UpdateCustomFieldsOperationCompleted = AddressOf Me.OnUpdateCustomFieldsOperationCompleted
            End If
            ' Shares the argument layout of CreateCustomFieldsAsync, with the dataset first and
            ' the two flags after it.
            Me.InvokeAsync("UpdateCustomFields", New Object() {cfds, validateOnly, autoCheckIn}, Me.UpdateCustomFieldsOperationCompleted, userState)
        End Sub

        Private Sub OnUpdateCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like create and delete, reports completion without a result.
                RaiseEvent UpdateCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/CustomFields/DeleteCus"& _ 
            "tomFields", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/CustomFields/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteCustomFields(ByVal CustomFieldIDs() As System.Guid)
            ' The parameter is named CustomFieldIDs, not arrCustomFieldIDs as in check-out and
            ' check-in. Under wrapped style that name is the element name sent for this operation.
            Me.Invoke("DeleteCustomFields", New Object() {CustomFieldIDs})
        End Sub

        Public Overloads Sub DeleteCustomFieldsAsync(ByVal CustomFieldIDs() As System.Guid)
            Me.DeleteCustomFieldsAsync(CustomFieldIDs, Nothing)
        End Sub

        Public Overloads Sub DeleteCustomFieldsAsync(ByVal CustomFieldIDs() As System.Guid, ByVal userState As Object)
            If (Me.DeleteCustomFieldsOperationCompleted Is Nothing) Then
                Me.DeleteCustomFieldsOperationCompleted = AddressOf Me.OnDeleteCustomFieldsOperationCompleted
            End If
            ' The ID array is sent as given. An empty array still produces a request.
            Me.InvokeAsync("DeleteCustomFields", New Object() {CustomFieldIDs}, Me.DeleteCustomFieldsOperationCompleted, userState)
        End Sub

        Private Sub OnDeleteCustomFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCustomFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCustomFieldsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the base class, which cancels the pending call started with the same
        ''' userState object. That call's Completed event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether an address points at a local development server. Nothing gives False.
        ''' Otherwise the string is parsed as an absolute Uri. A malformed or relative string raises
        ''' UriFormatException, which propagates out of the constructor or the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
