' Wraps a remote SOAP service that reads, creates, updates, deletes, checks out, checks in,
' activates and deactivates resources and reads or sets their authorization. Each operation comes
' as a blocking call plus two asynchronous overloads; the asynchronous path lazily caches a
' completion delegate, hands it to InvokeAsync, and the matching private handler turns the base
' class's InvokeCompletedEventArgs into a per-operation Completed event. The endpoint URL comes
' from application settings. The Url and UseDefaultCredentials properties share one flag, so a
' localhost URL on port 1024 or above enables default credentials until the caller either sets
' credentials explicitly or points the client at a non-local URL.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ResourceWS
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding and namespace that every operation below
    ''' belongs to; DebuggerStepThrough makes the debugger step over these members, and
    ''' DesignerCategory("code") opens the class in the code editor rather than a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ResourceSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Resource/")>  _
    Public Class Resource
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these SendOrPostCallback fields caches the delegate for one operation's
        ''' completion handler. A field stays Nothing until the first asynchronous call of that
        ''' operation, which creates it; later calls reuse the same delegate instead of allocating a
        ''' new one each time.
        ''' </summary>
        Private ReadResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadResourceAvailabilityForGridOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadResourceAssignmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResourceUidsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckOutResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckInResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadUserListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentUserUidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadResourceAuthorizationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadResourceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetResourceAuthorizationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The sixteen callback fields pair one-to-one with the sixteen operations and sixteen
        ''' Completed events below, so adding an operation means adding a field, an event, a
        ''' blocking method, two async overloads and a handler together.
        ''' </summary>
        Private DeactivateResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials are considered chosen by the caller, either through the shadowed
        ''' UseDefaultCredentials setter or because the constructor found a non-local URL. While it
        ''' is False, the Url setter may switch default credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor reads the endpoint from settings and then decides on credentials.
        ''' Because the Url assignment goes through the shadowed setter, it runs that setter's
        ''' credential check before the local-URL test here.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The setting value must be an absolute URI, because IsLocalFileSystemWebService
            ' parses it with System.Uri, and a relative or malformed string makes that constructor
            ' throw out of New.
            Me.Url = My.MySettings.Default.psiinterop_ResourceWS_Resource
            ' Local here means host name "localhost" (any case) with a port of 1024 or higher; a
            ' remote host or a low port takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through Me goes to the shadowed setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' This line must follow the previous one: it undoes the True written by the
                ' shadowed setter, so that the automatic choice of default credentials can still
                ' be reverted if Url later moves off localhost.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL nothing is switched on automatically, and marking the choice
                ' as explicit means the Url setter will never touch UseDefaultCredentials for this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property rather than overriding it, so the credential logic runs
        ''' only when the client is accessed through a variable typed as Resource; code holding it
        ''' as the base protocol type sets the URL without this check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are turned off only when all three hold: the current URL is
                ' local, the constructor enabled them automatically, and the new URL is not local.
                ' Example: built with a localhost URL on port 8080 (credentials on, flag False),
                ' then given a URL on another host, credentials become False; had the caller set
                ' UseDefaultCredentials first, the flag would be True and they would stay on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so that the explicit flag stays False;
                    ' going through Me.UseDefaultCredentials would mark the choice as the
                    ' caller's.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored after the check because the check compares the old base URL
                ' with the incoming value; swapping the order would test the new URL twice.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Url: the setter must record that the caller made a
        ''' choice, which the base property cannot do.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, this flag is never reset by any member shown, so after any explicit
                ' assignment a later Url change leaves credentials as they are.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event fires from the matching private handler after an asynchronous call
        ''' ends, whether it succeeded, failed or was cancelled; the outcome travels in the event
        ''' arguments, not as a thrown exception.
        ''' </summary>
        Public Event ReadResourcesCompleted As ReadResourcesCompletedEventHandler
        
        Public Event ReadResourceAvailabilityForGridCompleted As ReadResourceAvailabilityForGridCompletedEventHandler
        
        Public Event ReadResourceAssignmentsCompleted As ReadResourceAssignmentsCompletedEventHandler
        
        Public Event GetResourceUidsCompleted As GetResourceUidsCompletedEventHandler
        
        ''' <summary>
        ''' Create and update share the same parameter shape, so their events and handlers differ
        ''' only in name and argument class.
        ''' </summary>
        Public Event CreateResourcesCompleted As CreateResourcesCompletedEventHandler
        
        Public Event UpdateResourcesCompleted As UpdateResourcesCompletedEventHandler
        
        ''' <summary>
        ''' The events for operations with no return value use plain AsyncCompletedEventArgs,
        ''' carrying only error, cancellation and user state.
        ''' </summary>
        Public Event DeleteResourcesCompleted As DeleteResourcesCompletedEventHandler
        
        Public Event CheckOutResourcesCompleted As CheckOutResourcesCompletedEventHandler
        
        Public Event CheckInResourcesCompleted As CheckInResourcesCompletedEventHandler
        
        Public Event ReadUserListCompleted As ReadUserListCompletedEventHandler
        
        Public Event GetCurrentUserUidCompleted As GetCurrentUserUidCompletedEventHandler
        
        Public Event ReadResourceAuthorizationCompleted As ReadResourceAuthorizationCompletedEventHandler
        
        Public Event ReadResourceCompleted As ReadResourceCompletedEventHandler
        
        Public Event SetResourceAuthorizationCompleted As SetResourceAuthorizationCompletedEventHandler
        
        Public Event ActivateResourcesCompleted As ActivateResourcesCompletedEventHandler
        
        Public Event DeactivateResourcesCompleted As DeactivateResourcesCompletedEventHandler
        
        ''' <summary>
        ''' The attribute gives the SOAPAction header, split across two literals only for line
        ''' length, and says the message uses literal encoding with parameters wrapped in an element
        ''' named after the operation; the request and response namespaces must match the binding's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResou"& _ 
            "rces", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadResources(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean) As ResourceDataSet
            ' Invoke looks up this method by the name passed and serialises the array by position
            ' against its parameters, so the array order must match the parameter list exactly.
            ' The call blocks until the response arrives and throws on a SOAP fault or transport
            ' error.
            Dim results() As Object = Me.Invoke("ReadResources", New Object() {xmlFilter, autoCheckOut})
            ' Element 0 of the result array holds the return value; the cast fails at run time if
            ' the response deserialised to another type.
            Return CType(results(0),ResourceDataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state, which leaves no distinct token
        ''' to cancel this particular call with CancelAsync later.
        ''' </summary>
        Public Overloads Sub ReadResourcesAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean)
            Me.ReadResourcesAsync(xmlFilter, autoCheckOut, Nothing)
        End Sub
        
        Public Overloads Sub ReadResourcesAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal userState As Object)
            ' Lazy creation of the cached completion delegate; the same pattern repeats in every
            ' async overload below with its own field.
            If (Me.ReadResourcesOperationCompleted Is Nothing) Then
                Me.ReadResourcesOperationCompleted = AddressOf Me.OnReadResourcesOperationCompleted
            End If
            ' InvokeAsync returns at once; when the call finishes the base class invokes the
            ' cached delegate with an InvokeCompletedEventArgs, and userState comes back unchanged
            ' in that argument so callers can match responses to requests.
            Me.InvokeAsync("ReadResources", New Object() {xmlFilter, autoCheckOut}, Me.ReadResourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ReadResources. Its arg parameter is typed Object only because
        ''' SendOrPostCallback requires it; the value is always the InvokeCompletedEventArgs that
        ''' InvokeAsync passes.
        ''' </summary>
        Private Sub OnReadResourcesOperationCompleted(ByVal arg As Object)
            ' ReadResourcesCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the event; testing it for Nothing skips building event arguments when no handler
            ' is attached, and the result is then dropped.
            If (Not (Me.ReadResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed along untouched; reading the typed result is
                ' left to the arguments class, which receives the error and cancellation flag at
                ' the same time.
                RaiseEvent ReadResourcesCompleted(Me, New ReadResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an array of resource GUIDs, a date range, a timeScale code and a flag, and gets
        ''' availability back as a plain DataSet whose tables are not typed by this client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResou"& _ 
            "rceAvailabilityForGrid", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadResourceAvailabilityForGrid(ByVal resUIDs() As System.Guid, ByVal startDate As Date, ByVal endDate As Date, ByVal timeScale As Short, ByVal includeProposedBookings As Boolean) As System.Data.DataSet
            ' Five arguments, in parameter order; the Short and Date values are boxed into the
            ' Object array before serialisation.
            Dim results() As Object = Me.Invoke("ReadResourceAvailabilityForGrid", New Object() {resUIDs, startDate, endDate, timeScale, includeProposedBookings})
            ' Unlike ReadResources, the result is cast to the untyped System.Data.DataSet, so
            ' callers look up tables and columns by name.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReadResourceAvailabilityForGridAsync(ByVal resUIDs() As System.Guid, ByVal startDate As Date, ByVal endDate As Date, ByVal timeScale As Short, ByVal includeProposedBookings As Boolean)
            Me.ReadResourceAvailabilityForGridAsync(resUIDs, startDate, endDate, timeScale, includeProposedBookings, Nothing)
        End Sub
        
        Public Overloads Sub ReadResourceAvailabilityForGridAsync(ByVal resUIDs() As System.Guid, ByVal startDate As Date, ByVal endDate As Date, ByVal timeScale As Short, ByVal includeProposedBookings As Boolean, ByVal userState As Object)
            If (Me.ReadResourceAvailabilityForGridOperationCompleted Is Nothing) Then
                Me.ReadResourceAvailabilityForGridOperationCompleted = AddressOf Me.OnReadResourceAvailabilityForGridOperationCompleted
            End If
            ' Same async pattern as ReadResourcesAsync, with the five-argument array and this
            ' operation's cached callback.
            Me.InvokeAsync("ReadResourceAvailabilityForGrid", New Object() {resUIDs, startDate, endDate, timeScale, includeProposedBookings}, Me.ReadResourceAvailabilityForGridOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadResourceAvailabilityForGridOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadResourceAvailabilityForGridCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results again travel raw into the operation-specific arguments class.
                RaiseEvent ReadResourceAvailabilityForGridCompleted(Me, New ReadResourceAvailabilityForGridCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResou"& _ 
            "rceAssignments", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadResourceAssignments(ByVal filter As String) As ResourceAssignmentDataSet
            ' Single-argument operation: the filter string is sent as the sole array element and a
            ' typed assignment DataSet is expected back.
            Dim results() As Object = Me.Invoke("ReadResourceAssignments", New Object() {filter})
            Return CType(results(0),ResourceAssignmentDataSet)
        End Function
        
        Public Overloads Sub ReadResourceAssignmentsAsync(ByVal filter As String)
            Me.ReadResourceAssignmentsAsync(filter, Nothing)
        End Sub
        
        Public Overloads Sub ReadResourceAssignmentsAsync(ByVal filter As String, ByVal userState As Object)
            If (Me.ReadResourceAssignmentsOperationCompleted Is Nothing) Then
                Me.ReadResourceAssignmentsOperationCompleted = AddressOf Me.OnReadResourceAssignmentsOperationCompleted
            End If
            ' The callback field for assignments is created once on first use and shared by all
            ' later calls.
            Me.InvokeAsync("ReadResourceAssignments", New Object() {filter}, Me.ReadResourceAssignmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadResourceAssignmentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadResourceAssignmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadResourceAssignmentsCompleted(Me, New ReadResourceAssignmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps integer resource IDs to their GUIDs; from here on the attributes write the
        ''' binding-use value in bracketed form, which names the same enum member.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/GetResour"& _ 
            "ceUids", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceUids(ByVal resIDs() As Integer) As System.Guid()
            ' The whole Integer array is one element of the argument array, not spread across it,
            ' because the operation takes a single array parameter.
            Dim results() As Object = Me.Invoke("GetResourceUids", New Object() {resIDs})
            ' The return value is cast to a Guid array, so element 0 of results is itself an
            ' array.
            Return CType(results(0),System.Guid())
        End Function
        
        Public Overloads Sub GetResourceUidsAsync(ByVal resIDs() As Integer)
            Me.GetResourceUidsAsync(resIDs, Nothing)
        End Sub
        
        Public Overloads Sub GetResourceUidsAsync(ByVal resIDs() As Integer, ByVal userState As Object)
            If (Me.GetResourceUidsOperationCompleted Is Nothing) Then
                Me.GetResourceUidsOperationCompleted = AddressOf Me.OnGetResourceUidsOperationCompleted
            End If
            Me.InvokeAsync("GetResourceUids", New Object() {resIDs}, Me.GetResourceUidsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceUidsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetResourceUidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceUidsCompleted(Me, New GetResourceUidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Create sends a typed ResourceDataSet plus validateOnly and autoCheckIn flags and returns
        ''' a ResourceDataSet from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/CreateRe"& _ 
            "sources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateResources(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean) As ResourceDataSet
            ' The DataSet object goes into the array as-is and is serialised by XmlSerializer
            ' together with the two Booleans.
            Dim results() As Object = Me.Invoke("CreateResources", New Object() {rds, validateOnly, autoCheckIn})
            Return CType(results(0),ResourceDataSet)
        End Function
        
        Public Overloads Sub CreateResourcesAsync(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.CreateResourcesAsync(rds, validateOnly, autoCheckIn, Nothing)
        End Sub
        
        Public Overloads Sub CreateResourcesAsync(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.CreateResourcesOperationCompleted Is Nothing) Then
                Me.CreateResourcesOperationCompleted = AddressOf Me.OnCreateResourcesOperationCompleted
            End If
            ' Same three arguments as the blocking form, in the same order, plus the cached
            ' callback and caller state.
            Me.InvokeAsync("CreateResources", New Object() {rds, validateOnly, autoCheckIn}, Me.CreateResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateResourcesCompleted(Me, New CreateResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UpdateResources has exactly the same signature and result handling as CreateResources;
        ''' only the operation name and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/UpdateRes"& _ 
            "ources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateResources(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean) As ResourceDataSet
            ' Because Invoke matches by method name, a typo in this string would bind to no method
            ' and fail at call time rather than compile time.
            Dim results() As Object = Me.Invoke("UpdateResources", New Object() {rds, validateOnly, autoCheckIn})
            Return CType(results(0),ResourceDataSet)
        End Function
        
        Public Overloads Sub UpdateResourcesAsync(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.UpdateResourcesAsync(rds, validateOnly, autoCheckIn, Nothing)
        End Sub
        
        Public Overloads Sub UpdateResourcesAsync(ByVal rds As ResourceDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.UpdateResourcesOperationCompleted Is Nothing) Then
                Me.UpdateResourcesOperationCompleted = AddressOf Me.OnUpdateResourcesOperationCompleted
            End If
            Me.InvokeAsync("UpdateResources", New Object() {rds, validateOnly, autoCheckIn}, Me.UpdateResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateResourcesCompleted(Me, New UpdateResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes resources by GUID with a comment and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/DeleteRes"& _ 
            "ources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteResources(ByVal arrayRes() As System.Guid, ByVal deletionComment As String)
            ' The result array of Invoke is discarded, since the operation declares no return
            ' value; failures still surface as exceptions.
            Me.Invoke("DeleteResources", New Object() {arrayRes, deletionComment})
        End Sub
        
        Public Overloads Sub DeleteResourcesAsync(ByVal arrayRes() As System.Guid, ByVal deletionComment As String)
            Me.DeleteResourcesAsync(arrayRes, deletionComment, Nothing)
        End Sub
        
        Public Overloads Sub DeleteResourcesAsync(ByVal arrayRes() As System.Guid, ByVal deletionComment As String, ByVal userState As Object)
            If (Me.DeleteResourcesOperationCompleted Is Nothing) Then
                Me.DeleteResourcesOperationCompleted = AddressOf Me.OnDeleteResourcesOperationCompleted
            End If
            Me.InvokeAsync("DeleteResources", New Object() {arrayRes, deletionComment}, Me.DeleteResourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for a void operation: there are no Results to pass on.
        ''' </summary>
        Private Sub OnDeleteResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs carries the error, cancellation flag and user
                ' state; callers should check Error before assuming the deletion happened.
                RaiseEvent DeleteResourcesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Check-out takes only an array of resource GUIDs and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/CheckOutRe"& _ 
            "sources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckOutResources(ByVal array() As System.Guid)
            ' The parameter named array shadows nothing here; it is just the GUID list sent as the
            ' operation's single argument.
            Me.Invoke("CheckOutResources", New Object() {array})
        End Sub
        
        Public Overloads Sub CheckOutResourcesAsync(ByVal array() As System.Guid)
            Me.CheckOutResourcesAsync(array, Nothing)
        End Sub
        
        Public Overloads Sub CheckOutResourcesAsync(ByVal array() As System.Guid, ByVal userState As Object)
            If (Me.CheckOutResourcesOperationCompleted Is Nothing) Then
                Me.CheckOutResourcesOperationCompleted = AddressOf Me.OnCheckOutResourcesOperationCompleted
            End If
            Me.InvokeAsync("CheckOutResources", New Object() {array}, Me.CheckOutResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckOutResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckOutResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckOutResourcesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Check-in adds a force flag after the GUID list, and the argument array keeps that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/CheckInRes"& _ 
            "ources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckInResources(ByVal array() As System.Guid, ByVal force As Boolean)
            Me.Invoke("CheckInResources", New Object() {array, force})
        End Sub
        
        Public Overloads Sub CheckInResourcesAsync(ByVal array() As System.Guid, ByVal force As Boolean)
            Me.CheckInResourcesAsync(array, force, Nothing)
        End Sub
        
        Public Overloads Sub CheckInResourcesAsync(ByVal array() As System.Guid, ByVal force As Boolean, ByVal userState As Object)
            If (Me.CheckInResourcesOperationCompleted Is Nothing) Then
                Me.CheckInResourcesOperationCompleted = AddressOf Me.OnCheckInResourcesOperationCompleted
            End If
            Me.InvokeAsync("CheckInResources", New Object() {array, force}, Me.CheckInResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckInResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckInResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the other void operations, completion yields only error, cancellation
                ' and state.
                RaiseEvent CheckInResourcesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads a user list filtered by a ResourceActiveFilter value, which is serialised as an
        ''' XML enumeration value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadUserL"& _ 
            "ist", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadUserList(ByVal filter As ResourceActiveFilter) As ResourceDataSet
            ' The enum is boxed into the argument array; the response is a ResourceDataSet like
            ' ReadResources.
            Dim results() As Object = Me.Invoke("ReadUserList", New Object() {filter})
            Return CType(results(0),ResourceDataSet)
        End Function
        
        Public Overloads Sub ReadUserListAsync(ByVal filter As ResourceActiveFilter)
            Me.ReadUserListAsync(filter, Nothing)
        End Sub
        
        Public Overloads Sub ReadUserListAsync(ByVal filter As ResourceActiveFilter, ByVal userState As Object)
            If (Me.ReadUserListOperationCompleted Is Nothing) Then
                Me.ReadUserListOperationCompleted = AddressOf Me.OnReadUserListOperationCompleted
            End If
            Me.InvokeAsync("ReadUserList", New Object() {filter}, Me.ReadUserListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadUserListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadUserListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadUserListCompleted(Me, New ReadUserListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation with no parameters that returns the caller's own resource GUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/GetCurren"& _ 
            "tUserUid", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentUserUid() As System.Guid
            ' New Object(-1) {} builds a zero-length array, since Visual Basic array bounds give
            ' the upper index and -1 means no elements; Invoke still needs an array, not Nothing.
            Dim results() As Object = Me.Invoke("GetCurrentUserUid", New Object(-1) {})
            ' Guid is a value type, so this cast unboxes element 0; the caller always receives a
            ' Guid value, never Nothing.
            Return CType(results(0),System.Guid)
        End Function
        
        Public Overloads Sub GetCurrentUserUidAsync()
            Me.GetCurrentUserUidAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentUserUidAsync(ByVal userState As Object)
            If (Me.GetCurrentUserUidOperationCompleted Is Nothing) Then
                Me.GetCurrentUserUidOperationCompleted = AddressOf Me.OnGetCurrentUserUidOperationCompleted
            End If
            ' Same zero-length argument array as the blocking form, paired with this operation's
            ' cached callback.
            Me.InvokeAsync("GetCurrentUserUid", New Object(-1) {}, Me.GetCurrentUserUidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentUserUidOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentUserUidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentUserUidCompleted(Me, New GetCurrentUserUidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads the authorization data for one resource identified by its GUID into a
        ''' ResourceAuthorizationDataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResou"& _ 
            "rceAuthorization", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadResourceAuthorization(ByVal resourceUid As System.Guid) As ResourceAuthorizationDataSet
            ' A single Guid is boxed as the only argument.
            Dim results() As Object = Me.Invoke("ReadResourceAuthorization", New Object() {resourceUid})
            Return CType(results(0),ResourceAuthorizationDataSet)
        End Function
        
        Public Overloads Sub ReadResourceAuthorizationAsync(ByVal resourceUid As System.Guid)
            Me.ReadResourceAuthorizationAsync(resourceUid, Nothing)
        End Sub
        
        Public Overloads Sub ReadResourceAuthorizationAsync(ByVal resourceUid As System.Guid, ByVal userState As Object)
            If (Me.ReadResourceAuthorizationOperationCompleted Is Nothing) Then
                Me.ReadResourceAuthorizationOperationCompleted = AddressOf Me.OnReadResourceAuthorizationOperationCompleted
            End If
            Me.InvokeAsync("ReadResourceAuthorization", New Object() {resourceUid}, Me.ReadResourceAuthorizationOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadResourceAuthorizationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadResourceAuthorizationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadResourceAuthorizationCompleted(Me, New ReadResourceAuthorizationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one resource by GUID; it returns the same ResourceDataSet type as ReadResources,
        ''' which takes an XML filter string instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/ReadResou"& _ 
            "rce", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadResource(ByVal resourceUid As System.Guid) As ResourceDataSet
            ' The argument array and the cast follow the same one-in, one-out shape as
            ' ReadResourceAuthorization.
            Dim results() As Object = Me.Invoke("ReadResource", New Object() {resourceUid})
            Return CType(results(0),ResourceDataSet)
        End Function
        
        Public Overloads Sub ReadResourceAsync(ByVal resourceUid As System.Guid)
            Me.ReadResourceAsync(resourceUid, Nothing)
        End Sub
        
        Public Overloads Sub ReadResourceAsync(ByVal resourceUid As System.Guid, ByVal userState As Object)
            If (Me.ReadResourceOperationCompleted Is Nothing) Then
                Me.ReadResourceOperationCompleted = AddressOf Me.OnReadResourceOperationCompleted
            End If
            Me.InvokeAsync("ReadResource", New Object() {resourceUid}, Me.ReadResourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadResourceOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadResourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadResourceCompleted(Me, New ReadResourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Writes authorization data back from a ResourceAuthorizationDataSet, the same type
        ''' ReadResourceAuthorization returns, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/SetResour"& _ 
            "ceAuthorization", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SetResourceAuthorization(ByVal users As ResourceAuthorizationDataSet)
            ' Only the DataSet is sent; any error comes back as an exception from Invoke.
            Me.Invoke("SetResourceAuthorization", New Object() {users})
        End Sub
        
        Public Overloads Sub SetResourceAuthorizationAsync(ByVal users As ResourceAuthorizationDataSet)
            Me.SetResourceAuthorizationAsync(users, Nothing)
        End Sub
        
        Public Overloads Sub SetResourceAuthorizationAsync(ByVal users As ResourceAuthorizationDataSet, ByVal userState As Object)
            If (Me.SetResourceAuthorizationOperationCompleted Is Nothing) Then
                Me.SetResourceAuthorizationOperationCompleted = AddressOf Me.OnSetResourceAuthorizationOperationCompleted
            End If
            Me.InvokeAsync("SetResourceAuthorization", New Object() {users}, Me.SetResourceAuthorizationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetResourceAuthorizationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetResourceAuthorizationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetResourceAuthorizationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Activate and deactivate take the same GUID array and validateOnly flag and differ only
        ''' in operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/Activate"& _ 
            "Resources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateResources(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean)
            ' Both arguments are sent in declaration order; the validateOnly value is passed
            ' through to the service unchanged.
            Me.Invoke("ActivateResources", New Object() {resourceGuids, validateOnly})
        End Sub
        
        Public Overloads Sub ActivateResourcesAsync(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean)
            Me.ActivateResourcesAsync(resourceGuids, validateOnly, Nothing)
        End Sub
        
        Public Overloads Sub ActivateResourcesAsync(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean, ByVal userState As Object)
            If (Me.ActivateResourcesOperationCompleted Is Nothing) Then
                Me.ActivateResourcesOperationCompleted = AddressOf Me.OnActivateResourcesOperationCompleted
            End If
            ' Async activation reuses the cached callback created on the first call.
            Me.InvokeAsync("ActivateResources", New Object() {resourceGuids, validateOnly}, Me.ActivateResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateResourcesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart of ActivateResources with identical parameters and no return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/Resource/Deactiva"& _ 
            "teResources", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/Resource/", Use:=System.Web.Services.Description.SoapBindingUse.[Literal], ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeactivateResources(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean)
            Me.Invoke("DeactivateResources", New Object() {resourceGuids, validateOnly})
        End Sub
        
        Public Overloads Sub DeactivateResourcesAsync(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean)
            Me.DeactivateResourcesAsync(resourceGuids, validateOnly, Nothing)
        End Sub
        
        Public Overloads Sub DeactivateResourcesAsync(ByVal resourceGuids() As System.Guid, ByVal validateOnly As Boolean, ByVal userState As Object)
            If (Me.DeactivateResourcesOperationCompleted Is Nothing) Then
                Me.DeactivateResourcesOperationCompleted = AddressOf Me.OnDeactivateResourcesOperationCompleted
            End If
            ' Arguments and callback mirror DeactivateResources, with user state appended for
            ' matching or cancelling.
            Me.InvokeAsync("DeactivateResources", New Object() {resourceGuids, validateOnly}, Me.DeactivateResourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler; like the other void operations it raises its event with
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnDeactivateResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeactivateResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeactivateResourcesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base method, which cancels the pending asynchronous call registered with
        ''' this userState; the matching Completed event then reports Cancelled instead of a result.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as local for the credential logic: True only for host
        ''' "localhost", compared case-insensitively, on port 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' Nothing and the empty-string reference return False before parsing, so an unset URL
            ' never counts as local.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' System.Uri requires an absolute URI and throws UriFormatException otherwise; that
            ' exception propagates to the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            ' Example: localhost on port 8080 gives True; localhost on port 80 gives False because
            ' 80 is below 1024; a loopback IP address gives False because only the host name
            ' "localhost" is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host, or a localhost URL on a port below 1024, falls through to False.
            Return false
        End Function
    End Class
    
End Namespace
