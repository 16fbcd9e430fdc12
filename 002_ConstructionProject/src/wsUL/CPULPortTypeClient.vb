' Gives the program a typed client for a remote service described by the CPULPortType contract, so
' callers can invoke each operation with plain arguments instead of message objects. Every
' operation follows one path: a public overload copies its arguments into a request wrapper, then
' calls through a CPULPortType cast of Me to the member that implements the contract, and that
' member passes the wrapper to the channel owned by ClientBase. The synchronous overloads unwrap
' the reply's return field, while the asynchronous ones hand back the task of the whole response.
' All calls on one instance share that single channel, so the endpoint is fixed when the client is
' constructed. A call that fails can leave the channel faulted for every later call on the same
' object.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace wsUL
    
    ''' <summary>
    ''' Deriving from ClientBase supplies the channel, its lifetime and Close/Abort, while
    ''' implementing CPULPortType lets the same object be passed to code that knows only the
    ''' interface. The debugger step-through attribute makes the debugger skip over these forwarding
    ''' bodies instead of stepping into each one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CPULPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of ConstructionProject.wsUL.CPULPortType)
        Implements ConstructionProject.wsUL.CPULPortType
        
        ''' <summary>
        ''' Uses the one endpoint for CPULPortType in the application configuration. ClientBase
        ''' throws if the configuration has no endpoint for this contract or has more than one, and
        ''' a named overload is then required.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element whose name equals endpointConfigurationName and takes its
        ''' binding and address from it. A name that is not in the configuration makes the base
        ''' constructor throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but replaces its address with
        ''' remoteAddress. The string must parse as an absolute URI, so one configuration entry can
        ''' point the client at a different host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string-address overload but accepts a prepared EndpointAddress, which can
        ''' carry identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration lookup. The caller must choose
        ''' a binding that matches what the service expects, or the first call fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's user_add by passing the wrapper to the base channel, which
        ''' serializes it, sends it and turns the reply into a user_addResponse. The attribute hides
        ''' this overload from IntelliSense, but a VB Function with no access modifier is Public, so
        ''' it is still callable on the class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function user_add(ByVal request As ConstructionProject.wsUL.user_addRequest) As ConstructionProject.wsUL.user_addResponse Implements ConstructionProject.wsUL.CPULPortType.user_add
            ' Channel is read on every call, and the base class creates and opens the channel on
            ' first use. Calls made after Close or Abort therefore fail here instead of
            ' reconnecting.
            Return MyBase.Channel.user_add(request)
        End Function
        
        ''' <summary>
        ''' Copies the four strings field by field into a new user_addRequest and returns the String
        ''' from the reply's return field unchanged. Nothing is trimmed, validated or transformed on
        ''' this side, so each argument reaches the service exactly as passed.
        ''' </summary>
        Public Function user_add(ByVal user_name As String, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String) As String
            Dim inValue As ConstructionProject.wsUL.user_addRequest = New ConstructionProject.wsUL.user_addRequest()
            inValue.user_name = user_name
            inValue.user_pwd = user_pwd
            inValue.user_salt = user_salt
            inValue.user_sqst = user_sqst
            ' Going through the CPULPortType cast reaches whichever class member implements the
            ' contract operation, whatever it is called in this class. The same line works for
            ' operations whose implementing member was given a prefixed name.
            Dim retVal As ConstructionProject.wsUL.user_addResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).user_add(inValue)
            ' Execution gets here only on success. Transport errors, timeouts and service faults
            ' are raised as exceptions by the call above, and after one of them the channel may be
            ' Faulted, so the client then needs Abort and replacing.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the contract call. The task completes when the reply has been
        ''' received and deserialized, and a communication failure appears as the task's exception
        ''' instead of being thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function user_addAsync(ByVal request As ConstructionProject.wsUL.user_addRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_addResponse) Implements ConstructionProject.wsUL.CPULPortType.user_addAsync
            Return MyBase.Channel.user_addAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same four fields as the synchronous overload but does not unwrap anything.
        ''' Awaiting code gets a user_addResponse and must read its return field itself to get the
        ''' String that user_add returns directly.
        ''' </summary>
        Public Function user_addAsync(ByVal user_name As String, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_addResponse)
            Dim inValue As ConstructionProject.wsUL.user_addRequest = New ConstructionProject.wsUL.user_addRequest()
            inValue.user_name = user_name
            inValue.user_pwd = user_pwd
            inValue.user_salt = user_salt
            inValue.user_sqst = user_sqst
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).user_addAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The contract's user_check is implemented under a prefixed member name, so it can be
        ''' reached only through a CPULPortType reference. That is exactly how the public user_check
        ''' below calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_user_check(ByVal request As ConstructionProject.wsUL.user_checkRequest) As ConstructionProject.wsUL.user_checkResponse Implements ConstructionProject.wsUL.CPULPortType.user_check
            Return MyBase.Channel.user_check(request)
        End Function
        
        ''' <summary>
        ''' Sends only the user name and returns the UsrCrd object taken from the response. No
        ''' Nothing check is made here, so whatever the reply holds, including Nothing, goes
        ''' straight to the caller.
        ''' </summary>
        Public Function user_check(ByVal user_name As String) As ConstructionProject.wsUL.UsrCrd
            Dim inValue As ConstructionProject.wsUL.user_checkRequest = New ConstructionProject.wsUL.user_checkRequest()
            inValue.user_name = user_name
            Dim retVal As ConstructionProject.wsUL.user_checkResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).user_check(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Also implemented under a prefixed name, so only code holding a CPULPortType reference
        ''' can reach it by its contract name user_checkAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_user_checkAsync(ByVal request As ConstructionProject.wsUL.user_checkRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_checkResponse) Implements ConstructionProject.wsUL.CPULPortType.user_checkAsync
            Return MyBase.Channel.user_checkAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the whole user_checkResponse. The UsrCrd value that the synchronous
        ''' overload hands back is found in that response's return field after the task completes.
        ''' </summary>
        Public Function user_checkAsync(ByVal user_name As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_checkResponse)
            Dim inValue As ConstructionProject.wsUL.user_checkRequest = New ConstructionProject.wsUL.user_checkRequest()
            inValue.user_name = user_name
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).user_checkAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes user_chPwdRequest through unchanged. Its member name matches the contract, so it
        ''' is visible on the class as well as through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function user_chPwd(ByVal request As ConstructionProject.wsUL.user_chPwdRequest) As ConstructionProject.wsUL.user_chPwdResponse Implements ConstructionProject.wsUL.CPULPortType.user_chPwd
            Return MyBase.Channel.user_chPwd(request)
        End Function
        
        ''' <summary>
        ''' Identifies the target by the Integer user_id rather than by name, as user_add does, and
        ''' copies the three strings as given. The Integer read from the reply is returned without
        ''' interpretation, so its meaning is set by the service.
        ''' </summary>
        Public Function user_chPwd(ByVal user_id As Integer, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String) As Integer
            Dim inValue As ConstructionProject.wsUL.user_chPwdRequest = New ConstructionProject.wsUL.user_chPwdRequest()
            inValue.user_id = user_id
            inValue.user_pwd = user_pwd
            inValue.user_salt = user_salt
            inValue.user_sqst = user_sqst
            Dim retVal As ConstructionProject.wsUL.user_chPwdResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).user_chPwd(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for user_chPwd. It starts the request on the shared channel and
        ''' returns the pending task without waiting for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function user_chPwdAsync(ByVal request As ConstructionProject.wsUL.user_chPwdRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_chPwdResponse) Implements ConstructionProject.wsUL.CPULPortType.user_chPwdAsync
            Return MyBase.Channel.user_chPwdAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same four-field wrapper as the synchronous overload and returns the task of
        ''' user_chPwdResponse. The Integer result has to be read from its return field once the
        ''' task completes.
        ''' </summary>
        Public Function user_chPwdAsync(ByVal user_id As Integer, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.user_chPwdResponse)
            Dim inValue As ConstructionProject.wsUL.user_chPwdRequest = New ConstructionProject.wsUL.user_chPwdRequest()
            inValue.user_id = user_id
            inValue.user_pwd = user_pwd
            inValue.user_salt = user_salt
            inValue.user_sqst = user_sqst
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).user_chPwdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' comps_check is implemented under a prefixed name, so callers outside the interface use
        ''' the public overload that takes an Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_comps_check(ByVal request As ConstructionProject.wsUL.comps_checkRequest) As ConstructionProject.wsUL.comps_checkResponse Implements ConstructionProject.wsUL.CPULPortType.comps_check
            Return MyBase.Channel.comps_check(request)
        End Function
        
        ''' <summary>
        ''' Returns the UsrComp array held by the response, without copying it. Depending on what
        ''' the service sends, an empty result may arrive as Nothing or as a zero-length array, so
        ''' code that loops over it should handle both.
        ''' </summary>
        Public Function comps_check(ByVal user_id As Integer) As ConstructionProject.wsUL.UsrComp()
            Dim inValue As ConstructionProject.wsUL.comps_checkRequest = New ConstructionProject.wsUL.comps_checkRequest()
            inValue.user_id = user_id
            Dim retVal As ConstructionProject.wsUL.comps_checkResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).comps_check(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation that forwards the wrapper to the channel's
        ''' comps_checkAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_comps_checkAsync(ByVal request As ConstructionProject.wsUL.comps_checkRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.comps_checkResponse) Implements ConstructionProject.wsUL.CPULPortType.comps_checkAsync
            Return MyBase.Channel.comps_checkAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single user_id and returns the task of the full response. Its return field
        ''' holds the same UsrComp array, possibly Nothing, that comps_check gives back directly.
        ''' </summary>
        Public Function comps_checkAsync(ByVal user_id As Integer) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.comps_checkResponse)
            Dim inValue As ConstructionProject.wsUL.comps_checkRequest = New ConstructionProject.wsUL.comps_checkRequest()
            inValue.user_id = user_id
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).comps_checkAsync(inValue)
        End Function
        
        ''' <summary>
        ''' gfl is implemented under a prefixed name, so the public gfl below reaches it only
        ''' through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_gfl(ByVal request As ConstructionProject.wsUL.gflRequest) As ConstructionProject.wsUL.gflResponse Implements ConstructionProject.wsUL.CPULPortType.gfl
            Return MyBase.Channel.gfl(request)
        End Function
        
        ''' <summary>
        ''' Sends one string, named value, and returns the reply's string unchanged. There is no
        ''' length check here, so a reply larger than the binding's MaxReceivedMessageSize (65536
        ''' bytes by default on the standard bindings) makes the call throw.
        ''' </summary>
        Public Function gfl(ByVal value As String) As String
            Dim inValue As ConstructionProject.wsUL.gflRequest = New ConstructionProject.wsUL.gflRequest()
            inValue.value = value
            Dim retVal As ConstructionProject.wsUL.gflResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).gfl(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of gfl that hands the wrapper to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_gflAsync(ByVal request As ConstructionProject.wsUL.gflRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.gflResponse) Implements ConstructionProject.wsUL.CPULPortType.gflAsync
            Return MyBase.Channel.gflAsync(request)
        End Function
        
        ''' <summary>
        ''' Same one-field wrapper as gfl. The caller awaits gflResponse and reads its return field
        ''' to get the string.
        ''' </summary>
        Public Function gflAsync(ByVal value As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.gflResponse)
            Dim inValue As ConstructionProject.wsUL.gflRequest = New ConstructionProject.wsUL.gflRequest()
            inValue.value = value
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).gflAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for tfl, forwarded unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function tfl(ByVal request As ConstructionProject.wsUL.tflRequest) As ConstructionProject.wsUL.tflResponse Implements ConstructionProject.wsUL.CPULPortType.tfl
            Return MyBase.Channel.tfl(request)
        End Function
        
        ''' <summary>
        ''' Puts fname and fcontent into one tflRequest, so the whole of fcontent travels inside a
        ''' single request message. A large value counts against the receiving side's message-size
        ''' quota, and this call blocks the calling thread until the reply string arrives.
        ''' </summary>
        Public Function tfl(ByVal fname As String, ByVal fcontent As String) As String
            Dim inValue As ConstructionProject.wsUL.tflRequest = New ConstructionProject.wsUL.tflRequest()
            inValue.fname = fname
            inValue.fcontent = fcontent
            Dim retVal As ConstructionProject.wsUL.tflResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).tfl(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for tfl. The request may still be in progress when this returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function tflAsync(ByVal request As ConstructionProject.wsUL.tflRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.tflResponse) Implements ConstructionProject.wsUL.CPULPortType.tflAsync
            Return MyBase.Channel.tflAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request as tfl and returns the task of tflResponse, so a large
        ''' fcontent can be sent without blocking the caller.
        ''' </summary>
        Public Function tflAsync(ByVal fname As String, ByVal fcontent As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.tflResponse)
            Dim inValue As ConstructionProject.wsUL.tflRequest = New ConstructionProject.wsUL.tflRequest()
            inValue.fname = fname
            inValue.fcontent = fcontent
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).tflAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for tr_create, forwarded straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function tr_create(ByVal request As ConstructionProject.wsUL.tr_createRequest) As ConstructionProject.wsUL.tr_createResponse Implements ConstructionProject.wsUL.CPULPortType.tr_create
            Return MyBase.Channel.tr_create(request)
        End Function
        
        ''' <summary>
        ''' Copies the five values into tr_createRequest and returns the Integer reply. Total is a
        ''' Single with about seven significant digits, so 12345678.9 is sent as 12345679. EXPDate
        ''' is a ready-made string passed without parsing, so its format must already be the one the
        ''' service expects.
        ''' </summary>
        Public Function tr_create(ByVal USERID As Integer, ByVal PCID As String, ByVal EXPDate As String, ByVal LTYPE As Integer, ByVal Total As Single) As Integer
            Dim inValue As ConstructionProject.wsUL.tr_createRequest = New ConstructionProject.wsUL.tr_createRequest()
            inValue.USERID = USERID
            inValue.PCID = PCID
            inValue.EXPDate = EXPDate
            inValue.LTYPE = LTYPE
            inValue.Total = Total
            Dim retVal As ConstructionProject.wsUL.tr_createResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).tr_create(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for tr_create. It returns at once with a task for
        ''' tr_createResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function tr_createAsync(ByVal request As ConstructionProject.wsUL.tr_createRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.tr_createResponse) Implements ConstructionProject.wsUL.CPULPortType.tr_createAsync
            Return MyBase.Channel.tr_createAsync(request)
        End Function
        
        ''' <summary>
        ''' Takes the same five arguments as tr_create, including the Single Total with its
        ''' precision limit, and returns the task of the whole response rather than the Integer.
        ''' </summary>
        Public Function tr_createAsync(ByVal USERID As Integer, ByVal PCID As String, ByVal EXPDate As String, ByVal LTYPE As Integer, ByVal Total As Single) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.tr_createResponse)
            Dim inValue As ConstructionProject.wsUL.tr_createRequest = New ConstructionProject.wsUL.tr_createRequest()
            inValue.USERID = USERID
            inValue.PCID = PCID
            inValue.EXPDate = EXPDate
            inValue.LTYPE = LTYPE
            inValue.Total = Total
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).tr_createAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for snpw, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function snpw(ByVal request As ConstructionProject.wsUL.snpwRequest) As ConstructionProject.wsUL.snpwResponse Implements ConstructionProject.wsUL.CPULPortType.snpw
            Return MyBase.Channel.snpw(request)
        End Function
        
        ''' <summary>
        ''' Sends user_name and user_pwd exactly as passed and returns the Integer read from the
        ''' reply. No transformation is applied to either string before it enters the request.
        ''' </summary>
        Public Function snpw(ByVal user_name As String, ByVal user_pwd As String) As Integer
            Dim inValue As ConstructionProject.wsUL.snpwRequest = New ConstructionProject.wsUL.snpwRequest()
            inValue.user_name = user_name
            inValue.user_pwd = user_pwd
            Dim retVal As ConstructionProject.wsUL.snpwResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).snpw(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for snpw on the shared channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function snpwAsync(ByVal request As ConstructionProject.wsUL.snpwRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.snpwResponse) Implements ConstructionProject.wsUL.CPULPortType.snpwAsync
            Return MyBase.Channel.snpwAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two-field wrapper as snpw. The Integer result is read from snpwResponse's return
        ''' field after awaiting.
        ''' </summary>
        Public Function snpwAsync(ByVal user_name As String, ByVal user_pwd As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.snpwResponse)
            Dim inValue As ConstructionProject.wsUL.snpwRequest = New ConstructionProject.wsUL.snpwRequest()
            inValue.user_name = user_name
            inValue.user_pwd = user_pwd
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).snpwAsync(inValue)
        End Function
        
        ''' <summary>
        ''' get_prices is implemented under a prefixed name, so it is reachable only through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_get_prices(ByVal request As ConstructionProject.wsUL.get_pricesRequest) As ConstructionProject.wsUL.get_pricesResponse Implements ConstructionProject.wsUL.CPULPortType.get_prices
            Return MyBase.Channel.get_prices(request)
        End Function
        
        ''' <summary>
        ''' Sends four strings and returns a Single taken from the reply. A Single cannot hold most
        ''' decimal fractions exactly, for example 0.1 becomes about 0.100000001, so comparing
        ''' prices for equality or summing many of them can show small rounding differences.
        ''' </summary>
        Public Function get_prices(ByVal product As String, ByVal version As String, ByVal term As String, ByVal currency As String) As Single
            Dim inValue As ConstructionProject.wsUL.get_pricesRequest = New ConstructionProject.wsUL.get_pricesRequest()
            inValue.product = product
            inValue.version = version
            inValue.term = term
            inValue.currency = currency
            Dim retVal As ConstructionProject.wsUL.get_pricesResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).get_prices(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of get_prices that forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_get_pricesAsync(ByVal request As ConstructionProject.wsUL.get_pricesRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.get_pricesResponse) Implements ConstructionProject.wsUL.CPULPortType.get_pricesAsync
            Return MyBase.Channel.get_pricesAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the four-string request and returns the task of get_pricesResponse. Its return
        ''' field carries the same single-precision value.
        ''' </summary>
        Public Function get_pricesAsync(ByVal product As String, ByVal version As String, ByVal term As String, ByVal currency As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.get_pricesResponse)
            Dim inValue As ConstructionProject.wsUL.get_pricesRequest = New ConstructionProject.wsUL.get_pricesRequest()
            inValue.product = product
            inValue.version = version
            inValue.term = term
            inValue.currency = currency
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).get_pricesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for check_if_free_requested, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function check_if_free_requested(ByVal request As ConstructionProject.wsUL.check_if_free_requestedRequest) As ConstructionProject.wsUL.check_if_free_requestedResponse Implements ConstructionProject.wsUL.CPULPortType.check_if_free_requested
            Return MyBase.Channel.check_if_free_requested(request)
        End Function
        
        ''' <summary>
        ''' Sends user_id and comp_pcid and returns the Integer reply. request_free sends these same
        ''' two values plus an expiry string, so both calls identify their target the same way.
        ''' </summary>
        Public Function check_if_free_requested(ByVal user_id As Integer, ByVal comp_pcid As String) As Integer
            Dim inValue As ConstructionProject.wsUL.check_if_free_requestedRequest = New ConstructionProject.wsUL.check_if_free_requestedRequest()
            inValue.user_id = user_id
            inValue.comp_pcid = comp_pcid
            Dim retVal As ConstructionProject.wsUL.check_if_free_requestedResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).check_if_free_requested(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for check_if_free_requested.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function check_if_free_requestedAsync(ByVal request As ConstructionProject.wsUL.check_if_free_requestedRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.check_if_free_requestedResponse) Implements ConstructionProject.wsUL.CPULPortType.check_if_free_requestedAsync
            Return MyBase.Channel.check_if_free_requestedAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two-field request. The Integer result comes from check_if_free_requestedResponse
        ''' once the task completes.
        ''' </summary>
        Public Function check_if_free_requestedAsync(ByVal user_id As Integer, ByVal comp_pcid As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.check_if_free_requestedResponse)
            Dim inValue As ConstructionProject.wsUL.check_if_free_requestedRequest = New ConstructionProject.wsUL.check_if_free_requestedRequest()
            inValue.user_id = user_id
            inValue.comp_pcid = comp_pcid
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).check_if_free_requestedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for request_free, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function request_free(ByVal request As ConstructionProject.wsUL.request_freeRequest) As ConstructionProject.wsUL.request_freeResponse Implements ConstructionProject.wsUL.CPULPortType.request_free
            Return MyBase.Channel.request_free(request)
        End Function
        
        ''' <summary>
        ''' Adds EXPDate to the user_id and comp_pcid pair and returns the service's Integer.
        ''' Nothing on this side stops the same request from being sent twice, so repeated calls are
        ''' handled only by the service.
        ''' </summary>
        Public Function request_free(ByVal user_id As Integer, ByVal comp_pcid As String, ByVal EXPDate As String) As Integer
            Dim inValue As ConstructionProject.wsUL.request_freeRequest = New ConstructionProject.wsUL.request_freeRequest()
            inValue.user_id = user_id
            inValue.comp_pcid = comp_pcid
            inValue.EXPDate = EXPDate
            Dim retVal As ConstructionProject.wsUL.request_freeResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).request_free(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for request_free.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function request_freeAsync(ByVal request As ConstructionProject.wsUL.request_freeRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.request_freeResponse) Implements ConstructionProject.wsUL.CPULPortType.request_freeAsync
            Return MyBase.Channel.request_freeAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same three-field request as request_free and returns the pending task of its
        ''' response.
        ''' </summary>
        Public Function request_freeAsync(ByVal user_id As Integer, ByVal comp_pcid As String, ByVal EXPDate As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.request_freeResponse)
            Dim inValue As ConstructionProject.wsUL.request_freeRequest = New ConstructionProject.wsUL.request_freeRequest()
            inValue.user_id = user_id
            inValue.comp_pcid = comp_pcid
            inValue.EXPDate = EXPDate
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).request_freeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for corp_request, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_request(ByVal request As ConstructionProject.wsUL.corp_requestRequest) As ConstructionProject.wsUL.corp_requestResponse Implements ConstructionProject.wsUL.CPULPortType.corp_request
            Return MyBase.Channel.corp_request(request)
        End Function
        
        ''' <summary>
        ''' Copies eight values, seven of them Strings, into fields of the same names. Two String
        ''' arguments swapped at a call site still compile and are sent without any error, so named
        ''' arguments make calls easier to check. Returns the Integer reply.
        ''' </summary>
        Public Function corp_request(ByVal company As String, ByVal comp_pcid As String, ByVal ltype As Integer, ByVal user_name As String, ByVal user_email As String, ByVal user_phone As String, ByVal request_date As String, ByVal info As String) As Integer
            Dim inValue As ConstructionProject.wsUL.corp_requestRequest = New ConstructionProject.wsUL.corp_requestRequest()
            inValue.company = company
            inValue.comp_pcid = comp_pcid
            inValue.ltype = ltype
            inValue.user_name = user_name
            inValue.user_email = user_email
            inValue.user_phone = user_phone
            inValue.request_date = request_date
            inValue.info = info
            Dim retVal As ConstructionProject.wsUL.corp_requestResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).corp_request(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for corp_request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_requestAsync(ByVal request As ConstructionProject.wsUL.corp_requestRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_requestResponse) Implements ConstructionProject.wsUL.CPULPortType.corp_requestAsync
            Return MyBase.Channel.corp_requestAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the same eight fields as corp_request. The caller reads the Integer from the
        ''' awaited corp_requestResponse.
        ''' </summary>
        Public Function corp_requestAsync(ByVal company As String, ByVal comp_pcid As String, ByVal ltype As Integer, ByVal user_name As String, ByVal user_email As String, ByVal user_phone As String, ByVal request_date As String, ByVal info As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_requestResponse)
            Dim inValue As ConstructionProject.wsUL.corp_requestRequest = New ConstructionProject.wsUL.corp_requestRequest()
            inValue.company = company
            inValue.comp_pcid = comp_pcid
            inValue.ltype = ltype
            inValue.user_name = user_name
            inValue.user_email = user_email
            inValue.user_phone = user_phone
            inValue.request_date = request_date
            inValue.info = info
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).corp_requestAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for prf_request, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function prf_request(ByVal request As ConstructionProject.wsUL.prf_requestRequest) As ConstructionProject.wsUL.prf_requestResponse Implements ConstructionProject.wsUL.CPULPortType.prf_request
            Return MyBase.Channel.prf_request(request)
        End Function
        
        ''' <summary>
        ''' Copies ten values of mixed types into prf_requestRequest, with Total again a Single.
        ''' ExpDate and TRtime are plain strings passed without parsing, and LicPeriod and
        ''' LicPeriodLocalName are not checked against each other here. Returns the Integer reply.
        ''' </summary>
        Public Function prf_request(ByVal user_id As Integer, ByVal comp_id As String, ByVal LicPeriod As Integer, ByVal LicPeriodLocalName As String, ByVal Total As Single, ByVal Currency As String, ByVal ExpDate As String, ByVal LTYPE As Integer, ByVal TRtime As String, ByVal TranCode As String) As Integer
            Dim inValue As ConstructionProject.wsUL.prf_requestRequest = New ConstructionProject.wsUL.prf_requestRequest()
            inValue.user_id = user_id
            inValue.comp_id = comp_id
            inValue.LicPeriod = LicPeriod
            inValue.LicPeriodLocalName = LicPeriodLocalName
            inValue.Total = Total
            inValue.Currency = Currency
            inValue.ExpDate = ExpDate
            inValue.LTYPE = LTYPE
            inValue.TRtime = TRtime
            inValue.TranCode = TranCode
            Dim retVal As ConstructionProject.wsUL.prf_requestResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).prf_request(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for prf_request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function prf_requestAsync(ByVal request As ConstructionProject.wsUL.prf_requestRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.prf_requestResponse) Implements ConstructionProject.wsUL.CPULPortType.prf_requestAsync
            Return MyBase.Channel.prf_requestAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same ten-field request and returns the task of prf_requestResponse. Argument
        ''' order matters just as it does in the synchronous form.
        ''' </summary>
        Public Function prf_requestAsync(ByVal user_id As Integer, ByVal comp_id As String, ByVal LicPeriod As Integer, ByVal LicPeriodLocalName As String, ByVal Total As Single, ByVal Currency As String, ByVal ExpDate As String, ByVal LTYPE As Integer, ByVal TRtime As String, ByVal TranCode As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.prf_requestResponse)
            Dim inValue As ConstructionProject.wsUL.prf_requestRequest = New ConstructionProject.wsUL.prf_requestRequest()
            inValue.user_id = user_id
            inValue.comp_id = comp_id
            inValue.LicPeriod = LicPeriod
            inValue.LicPeriodLocalName = LicPeriodLocalName
            inValue.Total = Total
            inValue.Currency = Currency
            inValue.ExpDate = ExpDate
            inValue.LTYPE = LTYPE
            inValue.TRtime = TRtime
            inValue.TranCode = TranCode
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).prf_requestAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for checklic, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function checklic(ByVal request As ConstructionProject.wsUL.checklicRequest) As ConstructionProject.wsUL.checklicResponse Implements ConstructionProject.wsUL.CPULPortType.checklic
            Return MyBase.Channel.checklic(request)
        End Function
        
        ''' <summary>
        ''' Sends user_id with the string comp_id and returns the reply's String as is. The field is
        ''' named comp_id here, while check_if_free_requested and request_free name their string
        ''' comp_pcid.
        ''' </summary>
        Public Function checklic(ByVal user_id As Integer, ByVal comp_id As String) As String
            Dim inValue As ConstructionProject.wsUL.checklicRequest = New ConstructionProject.wsUL.checklicRequest()
            inValue.user_id = user_id
            inValue.comp_id = comp_id
            Dim retVal As ConstructionProject.wsUL.checklicResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).checklic(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for checklic.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function checklicAsync(ByVal request As ConstructionProject.wsUL.checklicRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.checklicResponse) Implements ConstructionProject.wsUL.CPULPortType.checklicAsync
            Return MyBase.Channel.checklicAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two-field request. The String result sits in checklicResponse's return field once
        ''' the task completes.
        ''' </summary>
        Public Function checklicAsync(ByVal user_id As Integer, ByVal comp_id As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.checklicResponse)
            Dim inValue As ConstructionProject.wsUL.checklicRequest = New ConstructionProject.wsUL.checklicRequest()
            inValue.user_id = user_id
            inValue.comp_id = comp_id
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).checklicAsync(inValue)
        End Function
        
        ''' <summary>
        ''' getreq_corp is implemented under a prefixed name, so it is reachable only through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_getreq_corp(ByVal request As ConstructionProject.wsUL.getreq_corpRequest) As ConstructionProject.wsUL.getreq_corpResponse Implements ConstructionProject.wsUL.CPULPortType.getreq_corp
            Return MyBase.Channel.getreq_corp(request)
        End Function
        
        ''' <summary>
        ''' The brackets escape the VB keyword In so it can be used as a parameter and field name,
        ''' and the value is copied unchanged. The returned UsrCompCorp array is the same element
        ''' type corp_update accepts, so a fetched array can be changed and sent back through
        ''' corp_update.
        ''' </summary>
        Public Function getreq_corp(ByVal [in] As String) As ConstructionProject.wsUL.UsrCompCorp()
            Dim inValue As ConstructionProject.wsUL.getreq_corpRequest = New ConstructionProject.wsUL.getreq_corpRequest()
            inValue.[in] = [in]
            Dim retVal As ConstructionProject.wsUL.getreq_corpResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_corp(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of getreq_corp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_getreq_corpAsync(ByVal request As ConstructionProject.wsUL.getreq_corpRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_corpResponse) Implements ConstructionProject.wsUL.CPULPortType.getreq_corpAsync
            Return MyBase.Channel.getreq_corpAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single bracketed argument and returns the task of getreq_corpResponse. The
        ''' UsrCompCorp array is in its return field.
        ''' </summary>
        Public Function getreq_corpAsync(ByVal [in] As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_corpResponse)
            Dim inValue As ConstructionProject.wsUL.getreq_corpRequest = New ConstructionProject.wsUL.getreq_corpRequest()
            inValue.[in] = [in]
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_corpAsync(inValue)
        End Function
        
        ''' <summary>
        ''' getreq_pers is implemented under a prefixed name, reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_getreq_pers(ByVal request As ConstructionProject.wsUL.getreq_persRequest) As ConstructionProject.wsUL.getreq_persResponse Implements ConstructionProject.wsUL.CPULPortType.getreq_pers
            Return MyBase.Channel.getreq_pers(request)
        End Function
        
        ''' <summary>
        ''' Same single argument as getreq_corp, but it returns an array of UsrCompPers. These
        ''' elements are a different type from UsrCompCorp, so they cannot be passed to corp_update.
        ''' </summary>
        Public Function getreq_pers(ByVal [in] As String) As ConstructionProject.wsUL.UsrCompPers()
            Dim inValue As ConstructionProject.wsUL.getreq_persRequest = New ConstructionProject.wsUL.getreq_persRequest()
            inValue.[in] = [in]
            Dim retVal As ConstructionProject.wsUL.getreq_persResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_pers(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of getreq_pers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsUL_CPULPortType_getreq_persAsync(ByVal request As ConstructionProject.wsUL.getreq_persRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_persResponse) Implements ConstructionProject.wsUL.CPULPortType.getreq_persAsync
            Return MyBase.Channel.getreq_persAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of getreq_persResponse, whose return field holds the UsrCompPers array.
        ''' </summary>
        Public Function getreq_persAsync(ByVal [in] As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_persResponse)
            Dim inValue As ConstructionProject.wsUL.getreq_persRequest = New ConstructionProject.wsUL.getreq_persRequest()
            inValue.[in] = [in]
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_persAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for getreq_perstrtd, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getreq_perstrtd(ByVal request As ConstructionProject.wsUL.getreq_perstrtdRequest) As ConstructionProject.wsUL.getreq_perstrtdResponse Implements ConstructionProject.wsUL.CPULPortType.getreq_perstrtd
            Return MyBase.Channel.getreq_perstrtd(request)
        End Function
        
        ''' <summary>
        ''' Adds the Integer TRID to the bracketed string and returns one CompPersTrData object
        ''' rather than an array. That object is whatever the reply holds and is not checked for
        ''' Nothing here.
        ''' </summary>
        Public Function getreq_perstrtd(ByVal [in] As String, ByVal TRID As Integer) As ConstructionProject.wsUL.CompPersTrData
            Dim inValue As ConstructionProject.wsUL.getreq_perstrtdRequest = New ConstructionProject.wsUL.getreq_perstrtdRequest()
            inValue.[in] = [in]
            inValue.TRID = TRID
            Dim retVal As ConstructionProject.wsUL.getreq_perstrtdResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_perstrtd(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for getreq_perstrtd.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getreq_perstrtdAsync(ByVal request As ConstructionProject.wsUL.getreq_perstrtdRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_perstrtdResponse) Implements ConstructionProject.wsUL.CPULPortType.getreq_perstrtdAsync
            Return MyBase.Channel.getreq_perstrtdAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two-field request. The CompPersTrData is read from the awaited response's return
        ''' field.
        ''' </summary>
        Public Function getreq_perstrtdAsync(ByVal [in] As String, ByVal TRID As Integer) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.getreq_perstrtdResponse)
            Dim inValue As ConstructionProject.wsUL.getreq_perstrtdRequest = New ConstructionProject.wsUL.getreq_perstrtdRequest()
            inValue.[in] = [in]
            inValue.TRID = TRID
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).getreq_perstrtdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for corp_compapproved, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_compapproved(ByVal request As ConstructionProject.wsUL.corp_compapprovedRequest) As ConstructionProject.wsUL.corp_compapprovedResponse Implements ConstructionProject.wsUL.CPULPortType.corp_compapproved
            Return MyBase.Channel.corp_compapproved(request)
        End Function
        
        ''' <summary>
        ''' Sends the bracketed string, the Integer PK and an EXPDate string, and returns the
        ''' Integer reply. pers_compapproved and pers_compapprovedfree take exactly this argument
        ''' list but build different request types, so the method called, not its arguments, decides
        ''' which service operation runs.
        ''' </summary>
        Public Function corp_compapproved(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As Integer
            Dim inValue As ConstructionProject.wsUL.corp_compapprovedRequest = New ConstructionProject.wsUL.corp_compapprovedRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Dim retVal As ConstructionProject.wsUL.corp_compapprovedResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).corp_compapproved(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for corp_compapproved.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_compapprovedAsync(ByVal request As ConstructionProject.wsUL.corp_compapprovedRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_compapprovedResponse) Implements ConstructionProject.wsUL.CPULPortType.corp_compapprovedAsync
            Return MyBase.Channel.corp_compapprovedAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same three-field request and returns the task of corp_compapprovedResponse.
        ''' </summary>
        Public Function corp_compapprovedAsync(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_compapprovedResponse)
            Dim inValue As ConstructionProject.wsUL.corp_compapprovedRequest = New ConstructionProject.wsUL.corp_compapprovedRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).corp_compapprovedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for corp_compdelete, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_compdelete(ByVal request As ConstructionProject.wsUL.corp_compdeleteRequest) As ConstructionProject.wsUL.corp_compdeleteResponse Implements ConstructionProject.wsUL.CPULPortType.corp_compdelete
            Return MyBase.Channel.corp_compdelete(request)
        End Function
        
        ''' <summary>
        ''' Shares its first two arguments with corp_compapproved but takes an Integer withcommpay
        ''' instead of a date string. The value is sent as given, and which values are accepted is
        ''' decided by the service.
        ''' </summary>
        Public Function corp_compdelete(ByVal [in] As String, ByVal PK As Integer, ByVal withcommpay As Integer) As Integer
            Dim inValue As ConstructionProject.wsUL.corp_compdeleteRequest = New ConstructionProject.wsUL.corp_compdeleteRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.withcommpay = withcommpay
            Dim retVal As ConstructionProject.wsUL.corp_compdeleteResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).corp_compdelete(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for corp_compdelete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_compdeleteAsync(ByVal request As ConstructionProject.wsUL.corp_compdeleteRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_compdeleteResponse) Implements ConstructionProject.wsUL.CPULPortType.corp_compdeleteAsync
            Return MyBase.Channel.corp_compdeleteAsync(request)
        End Function
        
        ''' <summary>
        ''' Same three-field request. The Integer result comes from corp_compdeleteResponse after
        ''' the task completes.
        ''' </summary>
        Public Function corp_compdeleteAsync(ByVal [in] As String, ByVal PK As Integer, ByVal withcommpay As Integer) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_compdeleteResponse)
            Dim inValue As ConstructionProject.wsUL.corp_compdeleteRequest = New ConstructionProject.wsUL.corp_compdeleteRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.withcommpay = withcommpay
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).corp_compdeleteAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for pers_compapproved, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pers_compapproved(ByVal request As ConstructionProject.wsUL.pers_compapprovedRequest) As ConstructionProject.wsUL.pers_compapprovedResponse Implements ConstructionProject.wsUL.CPULPortType.pers_compapproved
            Return MyBase.Channel.pers_compapproved(request)
        End Function
        
        ''' <summary>
        ''' Has the same argument list as corp_compapproved but sends a pers_compapprovedRequest, so
        ''' it reaches a separate service operation. Returns the Integer reply.
        ''' </summary>
        Public Function pers_compapproved(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As Integer
            Dim inValue As ConstructionProject.wsUL.pers_compapprovedRequest = New ConstructionProject.wsUL.pers_compapprovedRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Dim retVal As ConstructionProject.wsUL.pers_compapprovedResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).pers_compapproved(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for pers_compapproved.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pers_compapprovedAsync(ByVal request As ConstructionProject.wsUL.pers_compapprovedRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.pers_compapprovedResponse) Implements ConstructionProject.wsUL.CPULPortType.pers_compapprovedAsync
            Return MyBase.Channel.pers_compapprovedAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the three-field pers_compapprovedRequest and returns the pending task of its
        ''' response.
        ''' </summary>
        Public Function pers_compapprovedAsync(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.pers_compapprovedResponse)
            Dim inValue As ConstructionProject.wsUL.pers_compapprovedRequest = New ConstructionProject.wsUL.pers_compapprovedRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).pers_compapprovedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for pers_compapprovedfree, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pers_compapprovedfree(ByVal request As ConstructionProject.wsUL.pers_compapprovedfreeRequest) As ConstructionProject.wsUL.pers_compapprovedfreeResponse Implements ConstructionProject.wsUL.CPULPortType.pers_compapprovedfree
            Return MyBase.Channel.pers_compapprovedfree(request)
        End Function
        
        ''' <summary>
        ''' Third method with the string, Integer and EXPDate argument list. It builds
        ''' pers_compapprovedfreeRequest, so choosing it instead of pers_compapproved changes which
        ''' operation the service receives.
        ''' </summary>
        Public Function pers_compapprovedfree(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As Integer
            Dim inValue As ConstructionProject.wsUL.pers_compapprovedfreeRequest = New ConstructionProject.wsUL.pers_compapprovedfreeRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Dim retVal As ConstructionProject.wsUL.pers_compapprovedfreeResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).pers_compapprovedfree(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for pers_compapprovedfree.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pers_compapprovedfreeAsync(ByVal request As ConstructionProject.wsUL.pers_compapprovedfreeRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.pers_compapprovedfreeResponse) Implements ConstructionProject.wsUL.CPULPortType.pers_compapprovedfreeAsync
            Return MyBase.Channel.pers_compapprovedfreeAsync(request)
        End Function
        
        ''' <summary>
        ''' Same three-field request. The caller awaits pers_compapprovedfreeResponse and reads its
        ''' return field.
        ''' </summary>
        Public Function pers_compapprovedfreeAsync(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.pers_compapprovedfreeResponse)
            Dim inValue As ConstructionProject.wsUL.pers_compapprovedfreeRequest = New ConstructionProject.wsUL.pers_compapprovedfreeRequest()
            inValue.[in] = [in]
            inValue.PK = PK
            inValue.EXPDate = EXPDate
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).pers_compapprovedfreeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for corp_update, forwarded to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_update(ByVal request As ConstructionProject.wsUL.corp_updateRequest) As ConstructionProject.wsUL.corp_updateResponse Implements ConstructionProject.wsUL.CPULPortType.corp_update
            Return MyBase.Channel.corp_update(request)
        End Function
        
        ''' <summary>
        ''' Assigning an array copies only its reference, so the request holds the caller's own
        ''' UsrCompCorp array. Nothing or a zero-length array is not rejected here and reaches the
        ''' service in whatever form the serializer produces. Returns the String reply.
        ''' </summary>
        Public Function corp_update(ByVal [in] As String, ByVal updatedcomps() As ConstructionProject.wsUL.UsrCompCorp) As String
            Dim inValue As ConstructionProject.wsUL.corp_updateRequest = New ConstructionProject.wsUL.corp_updateRequest()
            inValue.[in] = [in]
            inValue.updatedcomps = updatedcomps
            Dim retVal As ConstructionProject.wsUL.corp_updateResponse = CType(Me,ConstructionProject.wsUL.CPULPortType).corp_update(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Async contract member for corp_update on the shared channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function corp_updateAsync(ByVal request As ConstructionProject.wsUL.corp_updateRequest) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_updateResponse) Implements ConstructionProject.wsUL.CPULPortType.corp_updateAsync
            Return MyBase.Channel.corp_updateAsync(request)
        End Function
        
        ''' <summary>
        ''' Puts the caller's array into the request by reference, as corp_update does, and returns
        ''' the pending task. Leaving the array unchanged until that task completes guarantees the
        ''' service receives the contents as they were at the time of the call.
        ''' </summary>
        Public Function corp_updateAsync(ByVal [in] As String, ByVal updatedcomps() As ConstructionProject.wsUL.UsrCompCorp) As System.Threading.Tasks.Task(Of ConstructionProject.wsUL.corp_updateResponse)
            Dim inValue As ConstructionProject.wsUL.corp_updateRequest = New ConstructionProject.wsUL.corp_updateRequest()
            inValue.[in] = [in]
            inValue.updatedcomps = updatedcomps
            Return CType(Me,ConstructionProject.wsUL.CPULPortType).corp_updateAsync(inValue)
        End Function
    End Class
    
End Namespace
