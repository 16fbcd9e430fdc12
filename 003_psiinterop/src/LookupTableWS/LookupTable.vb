' Client proxy for a lookup-table SOAP service: each remote operation is exposed as a blocking
' method that calls Invoke and as a pair of Async overloads that call InvokeAsync and report back
' through a matching Completed event. Every async operation follows the same route: the Async
' overload lazily creates a SendOrPostCallback, InvokeAsync runs the request and hands its
' InvokeCompletedEventArgs to that callback, and the callback raises the event only when a handler
' is attached. The Url and UseDefaultCredentials properties share one flag, so that default
' credentials switched on automatically for a localhost endpoint are switched off again when the
' URL moves elsewhere, unless the caller set them explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LookupTableWS

    ''' <summary>
    ''' The binding name and namespace in these attributes, together with the SoapDocumentMethod
    ''' attribute on each operation, decide the SOAP action and the XML element names sent on the
    ''' wire, so they must match the service's contract exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="LookupTableSoap", [Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/")>  _
    Public Class LookupTable
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' One callback field per operation; each stays Nothing until its Async method is first
        ''' called, and from then on that one delegate is reused for every call of that operation on
        ''' this instance.
        ''' </summary>
        Private CheckOutLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        Private CheckInLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadLookupTablesMultiLangOperationCompleted As System.Threading.SendOrPostCallback

        Private CreateLookupTablesMultiLangOperationCompleted As System.Threading.SendOrPostCallback

        Private DeleteLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        Private UpdateLookupTablesMultiLangOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadLookupTablesByUidsOperationCompleted As System.Threading.SendOrPostCallback

        Private ReadLookupTablesMultiLangByUidsOperationCompleted As System.Threading.SendOrPostCallback

        Private CreateLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        Private UpdateLookupTablesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once credential handling has been decided by the caller or by the constructor for a
        ''' non-local URL; while False, moving Url off a localhost endpoint resets
        ''' UseDefaultCredentials to False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' Builds the proxy from the application setting and picks the credential mode from whether
        ''' that URL counts as a local endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter, so the reset check there runs against
            ' whatever base URL was in place before and can only act if that earlier URL was
            ' itself local.
            Me.Url = My.MySettings.Default.psiinterop_LookupTableWS_LookupTable
            ' A setting that is null, empty or not an absolute URI is handled by
            ' IsLocalFileSystemWebService: null or empty counts as not local, and a string the Uri
            ' constructor cannot parse throws from here.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed property, whose setter sets the flag
                ' to True, so the next line must follow it to mark the credentials as automatic
                ' rather than chosen by the caller.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the credentials are left at the base class default and
                ' treated as settled, so later Url changes never touch them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can undo default credentials that were
        ''' only switched on because the old endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through the
                    ' shadowed setter would mark the credentials as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the check, because the check has to read the old URL from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base property only so that any assignment by a caller is recorded as
        ''' explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once set, the Url setter never resets the credentials again for the life of this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Each Completed event is raised by the matching On...OperationCompleted callback; a
        ''' handler reads Error before any result, and UserState tells apart concurrent calls of the
        ''' same operation.
        ''' </summary>
        Public Event CheckOutLookupTablesCompleted As CheckOutLookupTablesCompletedEventHandler

        Public Event CheckInLookupTablesCompleted As CheckInLookupTablesCompletedEventHandler

        Public Event ReadLookupTablesMultiLangCompleted As ReadLookupTablesMultiLangCompletedEventHandler

        Public Event CreateLookupTablesMultiLangCompleted As CreateLookupTablesMultiLangCompletedEventHandler

        Public Event DeleteLookupTablesCompleted As DeleteLookupTablesCompletedEventHandler

        Public Event UpdateLookupTablesMultiLangCompleted As UpdateLookupTablesMultiLangCompletedEventHandler

        Public Event ReadLookupTablesCompleted As ReadLookupTablesCompletedEventHandler

        Public Event ReadLookupTablesByUidsCompleted As ReadLookupTablesByUidsCompletedEventHandler

        Public Event ReadLookupTablesMultiLangByUidsCompleted As ReadLookupTablesMultiLangByUidsCompletedEventHandler

        Public Event CreateLookupTablesCompleted As CreateLookupTablesCompletedEventHandler

        Public Event UpdateLookupTablesCompleted As UpdateLookupTablesCompletedEventHandler

        ''' <summary>
        ''' Blocking call: sends the GUID array as the single wrapped request parameter and returns
        ''' nothing; a SOAP fault or transport failure comes back as an exception from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CheckOu"& _ 
            "tLookupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckOutLookupTables(ByVal array() As System.Guid)
            ' Invoke takes the parameters by position, so the order of this array must match the
            ' order of the method's parameters.
            Me.Invoke("CheckOutLookupTables", New Object() {array})
        End Sub

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; two such calls in flight at once
        ''' cannot be told apart in the event or cancelled one by one.
        ''' </summary>
        Public Overloads Sub CheckOutLookupTablesAsync(ByVal array() As System.Guid)
            Me.CheckOutLookupTablesAsync(array, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the call without blocking; userState is returned in the Completed event and is
        ''' the key CancelAsync uses to cancel this particular call.
        ''' </summary>
        Public Overloads Sub CheckOutLookupTablesAsync(ByVal array() As System.Guid, ByVal userState As Object)
            ' The delegate is created on first use and then reused, so repeated calls do not
            ' allocate a new one each time.
            If (Me.CheckOutLookupTablesOperationCompleted Is Nothing) Then
                Me.CheckOutLookupTablesOperationCompleted = AddressOf Me.OnCheckOutLookupTablesOperationCompleted
            End If
            Me.InvokeAsync("CheckOutLookupTables", New Object() {array}, Me.CheckOutLookupTablesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes as Object; if no handler
        ''' is attached, nothing is raised and any error from the call is dropped.
        ''' </summary>
        Private Sub OnCheckOutLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckOutLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns no value, so only the error, the cancel flag and the user
                ' state are passed on, in a plain AsyncCompletedEventArgs.
                RaiseEvent CheckOutLookupTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as check-out with a second parameter, force, sent as is after the GUID
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CheckIn"& _ 
            "LookupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckInLookupTables(ByVal array() As System.Guid, ByVal force As Boolean)
            Me.Invoke("CheckInLookupTables", New Object() {array, force})
        End Sub

        Public Overloads Sub CheckInLookupTablesAsync(ByVal array() As System.Guid, ByVal force As Boolean)
            Me.CheckInLookupTablesAsync(array, force, Nothing)
        End Sub

        Public Overloads Sub CheckInLookupTablesAsync(ByVal array() As System.Guid, ByVal force As Boolean, ByVal userState As Object)
            If (Me.CheckInLookupTablesOperationCompleted Is Nothing) Then
                Me.CheckInLookupTablesOperationCompleted = AddressOf Me.OnCheckInLookupTablesOperationCompleted
            End If
            Me.InvokeAsync("CheckInLookupTables", New Object() {array, force}, Me.CheckInLookupTablesOperationCompleted, userState)
        End Sub

        Private Sub OnCheckInLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckInLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckInLookupTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns the multi-language dataset built from the response; xmlFilter and autoCheckOut
        ''' are passed through unchanged, with no checks on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLo"& _ 
            "okupTablesMultiLang", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadLookupTablesMultiLang(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean) As LookupTableMultiLangDataSet
            Dim results() As Object = Me.Invoke("ReadLookupTablesMultiLang", New Object() {xmlFilter, autoCheckOut})
            ' With wrapped parameters the return value is the first element of the results array;
            ' the cast throws if the response was deserialized to some other type.
            Return CType(results(0),LookupTableMultiLangDataSet)
        End Function

        Public Overloads Sub ReadLookupTablesMultiLangAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean)
            Me.ReadLookupTablesMultiLangAsync(xmlFilter, autoCheckOut, Nothing)
        End Sub

        Public Overloads Sub ReadLookupTablesMultiLangAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal userState As Object)
            If (Me.ReadLookupTablesMultiLangOperationCompleted Is Nothing) Then
                Me.ReadLookupTablesMultiLangOperationCompleted = AddressOf Me.OnReadLookupTablesMultiLangOperationCompleted
            End If
            Me.InvokeAsync("ReadLookupTablesMultiLang", New Object() {xmlFilter, autoCheckOut}, Me.ReadLookupTablesMultiLangOperationCompleted, userState)
        End Sub

        Private Sub OnReadLookupTablesMultiLangOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadLookupTablesMultiLangCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Read operations wrap the whole Results array in a typed event-args class, so the
                ' handler receives the returned dataset along with the error and cancel state.
                RaiseEvent ReadLookupTablesMultiLangCompleted(Me, New ReadLookupTablesMultiLangCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends a whole multi-language dataset; validateOnly and autoCheckIn are forwarded
        ''' unchanged, and any rejection shows up as an exception here or as Error in the Completed
        ''' event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CreateLo"& _ 
            "okupTablesMultiLang", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateLookupTablesMultiLang(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.Invoke("CreateLookupTablesMultiLang", New Object() {ltds, validateOnly, autoCheckIn})
        End Sub

        Public Overloads Sub CreateLookupTablesMultiLangAsync(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.CreateLookupTablesMultiLangAsync(ltds, validateOnly, autoCheckIn, Nothing)
        End Sub

        Public Overloads Sub CreateLookupTablesMultiLangAsync(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.CreateLookupTablesMultiLangOperationCompleted Is Nothing) Then
                Me.CreateLookupTablesMultiLangOperationCompleted = AddressOf Me.OnCreateLookupTablesMultiLangOperationCompleted
            End If
            Me.InvokeAsync("CreateLookupTablesMultiLang", New Object() {ltds, validateOnly, autoCheckIn}, Me.CreateLookupTablesMultiLangOperationCompleted, userState)
        End Sub

        Private Sub OnCreateLookupTablesMultiLangOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateLookupTablesMultiLangCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateLookupTablesMultiLangCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends the list of lookup-table GUIDs to delete; there is no return value, so success can
        ''' only be seen as the absence of an exception or event error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/DeleteLo"& _ 
            "okupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteLookupTables(ByVal ltGuids() As System.Guid)
            Me.Invoke("DeleteLookupTables", New Object() {ltGuids})
        End Sub

        Public Overloads Sub DeleteLookupTablesAsync(ByVal ltGuids() As System.Guid)
            Me.DeleteLookupTablesAsync(ltGuids, Nothing)
        End Sub

        Public Overloads Sub DeleteLookupTablesAsync(ByVal ltGuids() As System.Guid, ByVal userState As Object)
            If (Me.DeleteLookupTablesOperationCompleted Is Nothing) Then
                Me.DeleteLookupTablesOperationCompleted = AddressOf Me.OnDeleteLookupTablesOperationCompleted
            End If
            Me.InvokeAsync("DeleteLookupTables", New Object() {ltGuids}, Me.DeleteLookupTablesOperationCompleted, userState)
        End Sub

        Private Sub OnDeleteLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteLookupTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same shape as the multi-language create: dataset first, then validateOnly and
        ''' autoCheckIn, in that order on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/Updat"& _ 
            "eLookupTablesMultiLang", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateLookupTablesMultiLang(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.Invoke("UpdateLookupTablesMultiLang", New Object() {ltds, validateOnly, autoCheckIn})
        End Sub

        Public Overloads Sub UpdateLookupTablesMultiLangAsync(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.UpdateLookupTablesMultiLangAsync(ltds, validateOnly, autoCheckIn, Nothing)
        End Sub

        Public Overloads Sub UpdateLookupTablesMultiLangAsync(ByVal ltds As LookupTableMultiLangDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.UpdateLookupTablesMultiLangOperationCompleted Is Nothing) Then
                Me.UpdateLookupTablesMultiLangOperationCompleted = AddressOf Me.OnUpdateLookupTablesMultiLangOperationCompleted
            End If
            Me.InvokeAsync("UpdateLookupTablesMultiLang", New Object() {ltds, validateOnly, autoCheckIn}, Me.UpdateLookupTablesMultiLangOperationCompleted, userState)
        End Sub

        Private Sub OnUpdateLookupTablesMultiLangOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateLookupTablesMultiLangCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateLookupTablesMultiLangCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-language read: the language integer is passed after the filter and the check-out
        ''' flag, and the result is a LookupTableDataSet, not the multi-language type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLo"& _ 
            "okupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadLookupTables(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal language As Integer) As LookupTableDataSet
            Dim results() As Object = Me.Invoke("ReadLookupTables", New Object() {xmlFilter, autoCheckOut, language})
            Return CType(results(0),LookupTableDataSet)
        End Function

        Public Overloads Sub ReadLookupTablesAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal language As Integer)
            Me.ReadLookupTablesAsync(xmlFilter, autoCheckOut, language, Nothing)
        End Sub

        Public Overloads Sub ReadLookupTablesAsync(ByVal xmlFilter As String, ByVal autoCheckOut As Boolean, ByVal language As Integer, ByVal userState As Object)
            If (Me.ReadLookupTablesOperationCompleted Is Nothing) Then
                Me.ReadLookupTablesOperationCompleted = AddressOf Me.OnReadLookupTablesOperationCompleted
            End If
            ' The parameter array here must keep the same order as in the blocking
            ' ReadLookupTables call, since both feed the same wrapped request element.
            Me.InvokeAsync("ReadLookupTables", New Object() {xmlFilter, autoCheckOut, language}, Me.ReadLookupTablesOperationCompleted, userState)
        End Sub

        Private Sub OnReadLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadLookupTablesCompleted(Me, New ReadLookupTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads tables selected by GUID list rather than by XML filter; otherwise the same as
        ''' ReadLookupTables, including the language argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLo"& _ 
            "okupTablesByUids", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadLookupTablesByUids(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean, ByVal language As Integer) As LookupTableDataSet
            Dim results() As Object = Me.Invoke("ReadLookupTablesByUids", New Object() {ltUidList, autoCheckOut, language})
            Return CType(results(0),LookupTableDataSet)
        End Function

        Public Overloads Sub ReadLookupTablesByUidsAsync(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean, ByVal language As Integer)
            Me.ReadLookupTablesByUidsAsync(ltUidList, autoCheckOut, language, Nothing)
        End Sub

        Public Overloads Sub ReadLookupTablesByUidsAsync(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean, ByVal language As Integer, ByVal userState As Object)
            If (Me.ReadLookupTablesByUidsOperationCompleted Is Nothing) Then
                Me.ReadLookupTablesByUidsOperationCompleted = AddressOf Me.OnReadLookupTablesByUidsOperationCompleted
            End If
            Me.InvokeAsync("ReadLookupTablesByUids", New Object() {ltUidList, autoCheckOut, language}, Me.ReadLookupTablesByUidsOperationCompleted, userState)
        End Sub

        Private Sub OnReadLookupTablesByUidsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadLookupTablesByUidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadLookupTablesByUidsCompleted(Me, New ReadLookupTablesByUidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Multi-language read by GUID list; it takes no language argument because the
        ''' multi-language dataset is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/ReadLo"& _ 
            "okupTablesMultiLangByUids", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadLookupTablesMultiLangByUids(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean) As LookupTableMultiLangDataSet
            Dim results() As Object = Me.Invoke("ReadLookupTablesMultiLangByUids", New Object() {ltUidList, autoCheckOut})
            Return CType(results(0),LookupTableMultiLangDataSet)
        End Function

        Public Overloads Sub ReadLookupTablesMultiLangByUidsAsync(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean)
            Me.ReadLookupTablesMultiLangByUidsAsync(ltUidList, autoCheckOut, Nothing)
        End Sub

        Public Overloads Sub ReadLookupTablesMultiLangByUidsAsync(ByVal ltUidList() As System.Guid, ByVal autoCheckOut As Boolean, ByVal userState As Object)
            If (Me.ReadLookupTablesMultiLangByUidsOperationCompleted Is Nothing) Then
                Me.ReadLookupTablesMultiLangByUidsOperationCompleted = AddressOf Me.OnReadLookupTablesMultiLangByUidsOperationCompleted
            End If
            Me.InvokeAsync("ReadLookupTablesMultiLangByUids", New Object() {ltUidList, autoCheckOut}, Me.ReadLookupTablesMultiLangByUidsOperationCompleted, userState)
        End Sub

        Private Sub OnReadLookupTablesMultiLangByUidsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadLookupTablesMultiLangByUidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadLookupTablesMultiLangByUidsCompleted(Me, New ReadLookupTablesMultiLangByUidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Single-language create; unlike UpdateLookupTables it sends no language argument, only
        ''' the dataset and the two flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/CreateLo"& _ 
            "okupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateLookupTables(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.Invoke("CreateLookupTables", New Object() {ltds, validateOnly, autoCheckIn})
        End Sub

        Public Overloads Sub CreateLookupTablesAsync(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean)
            Me.CreateLookupTablesAsync(ltds, validateOnly, autoCheckIn, Nothing)
        End Sub

        Public Overloads Sub CreateLookupTablesAsync(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal userState As Object)
            If (Me.CreateLookupTablesOperationCompleted Is Nothing) Then
                Me.CreateLookupTablesOperationCompleted = AddressOf Me.OnCreateLookupTablesOperationCompleted
            End If
            Me.InvokeAsync("CreateLookupTables", New Object() {ltds, validateOnly, autoCheckIn}, Me.CreateLookupTablesOperationCompleted, userState)
        End Sub

        Private Sub OnCreateLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateLookupTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The only write operation that takes a language; the four values go on the wire in the
        ''' order dataset, validateOnly, autoCheckIn, language.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/office/project/server/webservices/LookupTable/Updat"& _ 
            "eLookupTables", RequestNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", ResponseNamespace:="http://schemas.microsoft.com/office/project/server/webservices/LookupTable/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateLookupTables(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal language As Integer)
            Me.Invoke("UpdateLookupTables", New Object() {ltds, validateOnly, autoCheckIn, language})
        End Sub

        Public Overloads Sub UpdateLookupTablesAsync(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal language As Integer)
            Me.UpdateLookupTablesAsync(ltds, validateOnly, autoCheckIn, language, Nothing)
        End Sub

        Public Overloads Sub UpdateLookupTablesAsync(ByVal ltds As LookupTableDataSet, ByVal validateOnly As Boolean, ByVal autoCheckIn As Boolean, ByVal language As Integer, ByVal userState As Object)
            If (Me.UpdateLookupTablesOperationCompleted Is Nothing) Then
                Me.UpdateLookupTablesOperationCompleted = AddressOf Me.OnUpdateLookupTablesOperationCompleted
            End If
            ' Both overloads send the same four values; the userState passed here is kept on the
            ' client and never sent to the service.
            Me.InvokeAsync("UpdateLookupTables", New Object() {ltds, validateOnly, autoCheckIn, language}, Me.UpdateLookupTablesOperationCompleted, userState)
        End Sub

        Private Sub OnUpdateLookupTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateLookupTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateLookupTablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels the pending call started with this exact userState object; the matching
        ''' Completed event, if handled, then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Treats a URL as a local endpoint when its host is localhost, compared without regard to
        ''' case, and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty URL counts as not local, so neither the constructor nor the Url
            ' setter turns on default credentials for it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor accepts only absolute URIs; a relative or malformed string makes
            ' it throw rather than return False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
