' Declares a WCF service contract for a SOAP service. Each remote operation appears twice, as a
' blocking method and a Task-returning method, and both members of a pair share one Action so WCF
' treats them as a single operation. A channel or proxy built on this interface turns each call
' into a request message carrying that action and returns the matching response type. The blocking
' methods set the XmlSerializer RPC/encoded format. Every operation except user_add also registers
' the UsrComp, UsrCompCorp and UsrCompPers types for serialization. The interface holds no state
' and imposes no call order of its own.
Imports System.ServiceModel
Namespace wsUL

    ''' <summary>
    ''' GeneratedCode marks the interface as tool output. ConfigurationName is the key that an
    ''' endpoint's contract setting in configuration must match, so renaming it without updating
    ''' configuration leaves the endpoint unresolved. Namespace sets the XML namespace the
    ''' contract's messages are built in, and it must match the service's namespace for replies to
    ''' be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://service.example/ws/server.php", ConfigurationName:="wsUL.CPULPortType")>  _
    Public Interface CPULPortType
        
        ''' <summary>
        ''' Rpc style with Encoded use makes XmlSerializer, rather than the default
        ''' DataContractSerializer, map this operation's messages with SOAP encoding. SupportFaults
        ''' lets SOAP faults be read with the same serializer. Unlike every later operation, no
        ''' known types are listed here, so only the types reachable from the request and response
        ''' declarations are mapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_add", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function user_add(ByVal request As wsUL.user_addRequest) As wsUL.user_addResponse
        
        ''' <summary>
        ''' Task-returning twin of user_add, with the same name plus Async and the same Action, so
        ''' WCF folds both into one operation. This version can be awaited instead of blocking the
        ''' calling thread. ReplyAction "*" accepts a reply whatever its action header says.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_add", ReplyAction:="*")>  _
        Function user_addAsync(ByVal request As wsUL.user_addRequest) As System.Threading.Tasks.Task(Of wsUL.user_addResponse)
        
        ''' <summary>
        ''' The three ServiceKnownType entries register UsrComp, UsrCompCorp and UsrCompPers with
        ''' the serializer for this operation only. A message part can then arrive as any of them
        ''' when the encoded xsi:type names it. A reply naming a type absent from this list cannot
        ''' be mapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_check", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function user_check(ByVal request As wsUL.user_checkRequest) As wsUL.user_checkResponse
        
        ''' <summary>
        ''' Awaiting this Task completes when the reply arrives. A SOAP fault or a communication
        ''' failure surfaces as an exception from the await rather than as a response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_check", ReplyAction:="*")>  _
        Function user_checkAsync(ByVal request As wsUL.user_checkRequest) As System.Threading.Tasks.Task(Of wsUL.user_checkResponse)
        
        ''' <summary>
        ''' Blocks the caller until the reply or a fault arrives. No FaultContract is declared, so a
        ''' fault reaches the caller as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_chPwd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function user_chPwd(ByVal request As wsUL.user_chPwdRequest) As wsUL.user_chPwdResponse
        
        ''' <summary>
        ''' Shares its Action and message types with user_chPwd. A change to either method's
        ''' signature or Action has to be made to both, or WCF cannot combine the pair when the
        ''' contract is loaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/user_chPwd", ReplyAction:="*")>  _
        Function user_chPwdAsync(ByVal request As wsUL.user_chPwdRequest) As System.Threading.Tasks.Task(Of wsUL.user_chPwdResponse)
        
        ''' <summary>
        ''' Takes one request object and returns one response object, like every operation here. The
        ''' argument and result shapes therefore live entirely in those wsUL types rather than in
        ''' this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/comps_check", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function comps_check(ByVal request As wsUL.comps_checkRequest) As wsUL.comps_checkResponse
        
        ''' <summary>
        ''' Same operation as comps_check seen through a Task, so the two may be mixed freely on one
        ''' proxy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/comps_check", ReplyAction:="*")>  _
        Function comps_checkAsync(ByVal request As wsUL.comps_checkRequest) As System.Threading.Tasks.Task(Of wsUL.comps_checkResponse)
        
        ''' <summary>
        ''' The Action is a urn-style value rather than the contract namespace plus operation name
        ''' used elsewhere. The action header sent for gfl is therefore not derived from the method
        ''' name and has to stay exactly as the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:server#getFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function gfl(ByVal request As wsUL.gflRequest) As wsUL.gflResponse
        
        ''' <summary>
        ''' Carries the same urn-style Action as gfl, and that match is what lets WCF pair the two
        ''' methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:server#getFile", ReplyAction:="*")>  _
        Function gflAsync(ByVal request As wsUL.gflRequest) As System.Threading.Tasks.Task(Of wsUL.gflResponse)
        
        ''' <summary>
        ''' Also uses a urn-style Action, and the text after the hash differs from the method name.
        ''' Searching the code for the action text will not find this method by its name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:server#transferfile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function tfl(ByVal request As wsUL.tflRequest) As wsUL.tflResponse
        
        ''' <summary>
        ''' Async twin of tfl, tied to it by the identical urn-style Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:server#transferfile", ReplyAction:="*")>  _
        Function tflAsync(ByVal request As wsUL.tflRequest) As System.Threading.Tasks.Task(Of wsUL.tflResponse)
        
        ''' <summary>
        ''' Like every blocking method here, calling it on a UI thread stalls that thread for the
        ''' full round trip. The Async variant that follows avoids that stall.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/tr_create", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function tr_create(ByVal request As wsUL.tr_createRequest) As wsUL.tr_createResponse
        
        ''' <summary>
        ''' Returns a Task of tr_createResponse; the response object itself is the same one the
        ''' blocking method yields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/tr_create", ReplyAction:="*")>  _
        Function tr_createAsync(ByVal request As wsUL.tr_createRequest) As System.Threading.Tasks.Task(Of wsUL.tr_createResponse)
        
        ''' <summary>
        ''' Encoded use allows the service to send multi-referenced elements linked by id and href
        ''' attributes. Reading them depends on the Rpc and Encoded settings on this attribute
        ''' staying as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/snpw", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function snpw(ByVal request As wsUL.snpwRequest) As wsUL.snpwResponse
        
        ''' <summary>
        ''' Nothing in this signature allows cancellation, so a pending call ends only with its
        ''' reply, a fault or the binding's send timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/snpw", ReplyAction:="*")>  _
        Function snpwAsync(ByVal request As wsUL.snpwRequest) As System.Threading.Tasks.Task(Of wsUL.snpwResponse)
        
        ''' <summary>
        ''' Changing Style or Use here changes the wire format for this operation only. Each other
        ''' operation keeps its own attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/get_prices", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function get_prices(ByVal request As wsUL.get_pricesRequest) As wsUL.get_pricesResponse
        
        ''' <summary>
        ''' Async counterpart of get_prices; both resolve to the single operation defined by the
        ''' shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/get_prices", ReplyAction:="*")>  _
        Function get_pricesAsync(ByVal request As wsUL.get_pricesRequest) As System.Threading.Tasks.Task(Of wsUL.get_pricesResponse)
        
        ''' <summary>
        ''' Action is set explicitly, so renaming this method leaves the action header on the wire
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/check_if_free_requested", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function check_if_free_requested(ByVal request As wsUL.check_if_free_requestedRequest) As wsUL.check_if_free_requestedResponse
        
        ''' <summary>
        ''' Task-based form of check_if_free_requested with identical request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/check_if_free_requested", ReplyAction:="*")>  _
        Function check_if_free_requestedAsync(ByVal request As wsUL.check_if_free_requestedRequest) As System.Threading.Tasks.Task(Of wsUL.check_if_free_requestedResponse)
        
        ''' <summary>
        ''' No session requirement and no IsInitiating or IsTerminating settings appear on any
        ''' operation. The contract itself therefore allows these calls in any order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/request_free", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function request_free(ByVal request As wsUL.request_freeRequest) As wsUL.request_freeResponse
        
        ''' <summary>
        ''' Awaitable form of request_free; faults surface as exceptions when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/request_free", ReplyAction:="*")>  _
        Function request_freeAsync(ByVal request As wsUL.request_freeRequest) As System.Threading.Tasks.Task(Of wsUL.request_freeResponse)
        
        ''' <summary>
        ''' ServiceKnownType placed on a method applies to that operation alone, which is why the
        ''' list repeats on each one. A further type the service may send has to be added to every
        ''' operation that can carry it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_request", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function corp_request(ByVal request As wsUL.corp_requestRequest) As wsUL.corp_requestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_request", ReplyAction:="*")>  _
        Function corp_requestAsync(ByVal request As wsUL.corp_requestRequest) As System.Threading.Tasks.Task(Of wsUL.corp_requestResponse)
        
        ''' <summary>
        ''' Returns prf_requestResponse synchronously. Its Async twin returns the same type wrapped
        ''' in a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/prf_request", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function prf_request(ByVal request As wsUL.prf_requestRequest) As wsUL.prf_requestResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/prf_request", ReplyAction:="*")>  _
        Function prf_requestAsync(ByVal request As wsUL.prf_requestRequest) As System.Threading.Tasks.Task(Of wsUL.prf_requestResponse)
        
        ''' <summary>
        ''' ReplyAction "*" leaves the reply's action unchecked. The request-reply channel matches
        ''' the reply to this call, not the action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/checklic", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function checklic(ByVal request As wsUL.checklicRequest) As wsUL.checklicResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/checklic", ReplyAction:="*")>  _
        Function checklicAsync(ByVal request As wsUL.checklicRequest) As System.Threading.Tasks.Task(Of wsUL.checklicResponse)
        
        ''' <summary>
        ''' Each of the getreq operations has its own request and response classes. None shares a
        ''' message type with another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_corp", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function getreq_corp(ByVal request As wsUL.getreq_corpRequest) As wsUL.getreq_corpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_corp", ReplyAction:="*")>  _
        Function getreq_corpAsync(ByVal request As wsUL.getreq_corpRequest) As System.Threading.Tasks.Task(Of wsUL.getreq_corpResponse)
        
        ''' <summary>
        ''' Synchronous call with its own Action. The service tells it apart from getreq_corp and
        ''' getreq_perstrtd only by that action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_pers", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function getreq_pers(ByVal request As wsUL.getreq_persRequest) As wsUL.getreq_persResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_pers", ReplyAction:="*")>  _
        Function getreq_persAsync(ByVal request As wsUL.getreq_persRequest) As System.Threading.Tasks.Task(Of wsUL.getreq_persResponse)
        
        ''' <summary>
        ''' Its name extends getreq_pers, but it is a separate operation with a distinct Action and
        ''' distinct message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_perstrtd", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function getreq_perstrtd(ByVal request As wsUL.getreq_perstrtdRequest) As wsUL.getreq_perstrtdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/getreq_perstrtd", ReplyAction:="*")>  _
        Function getreq_perstrtdAsync(ByVal request As wsUL.getreq_perstrtdRequest) As System.Threading.Tasks.Task(Of wsUL.getreq_perstrtdResponse)
        
        ''' <summary>
        ''' The Async method that follows carries no format or known-type attributes of its own. It
        ''' is combined with this method into one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_compapproved", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function corp_compapproved(ByVal request As wsUL.corp_compapprovedRequest) As wsUL.corp_compapprovedResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_compapproved", ReplyAction:="*")>  _
        Function corp_compapprovedAsync(ByVal request As wsUL.corp_compapprovedRequest) As System.Threading.Tasks.Task(Of wsUL.corp_compapprovedResponse)
        
        ''' <summary>
        ''' Apart from an exception, corp_compdeleteResponse is the only way a result comes back to
        ''' the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_compdelete", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function corp_compdelete(ByVal request As wsUL.corp_compdeleteRequest) As wsUL.corp_compdeleteResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_compdelete", ReplyAction:="*")>  _
        Function corp_compdeleteAsync(ByVal request As wsUL.corp_compdeleteRequest) As System.Threading.Tasks.Task(Of wsUL.corp_compdeleteResponse)
        
        ''' <summary>
        ''' Blocking call whose reply is deserialized with the same encoded mapping and known types
        ''' as the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/pers_compapproved", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function pers_compapproved(ByVal request As wsUL.pers_compapprovedRequest) As wsUL.pers_compapprovedResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/pers_compapproved", ReplyAction:="*")>  _
        Function pers_compapprovedAsync(ByVal request As wsUL.pers_compapprovedRequest) As System.Threading.Tasks.Task(Of wsUL.pers_compapprovedResponse)
        
        ''' <summary>
        ''' Has a distinct Action from pers_compapproved even though the names share a prefix. The
        ''' service distinguishes the two by the full action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/pers_compapprovedfree", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function pers_compapprovedfree(ByVal request As wsUL.pers_compapprovedfreeRequest) As wsUL.pers_compapprovedfreeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/pers_compapprovedfree", ReplyAction:="*")>  _
        Function pers_compapprovedfreeAsync(ByVal request As wsUL.pers_compapprovedfreeRequest) As System.Threading.Tasks.Task(Of wsUL.pers_compapprovedfreeResponse)
        
        ''' <summary>
        ''' Follows the pattern used throughout: an attributed blocking method, then an Async twin
        ''' sharing its Action. Any added operation needs both halves to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_update", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompPers)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrCompCorp)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(wsUL.UsrComp))>  _
        Function corp_update(ByVal request As wsUL.corp_updateRequest) As wsUL.corp_updateResponse
        
        ''' <summary>
        ''' Awaiting this Task on a UI thread resumes on that thread afterward by default, unless
        ''' the caller uses ConfigureAwait(False).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://service.example/ws/server.php/corp_update", ReplyAction:="*")>  _
        Function corp_updateAsync(ByVal request As wsUL.corp_updateRequest) As System.Threading.Tasks.Task(Of wsUL.corp_updateResponse)
    End Interface
End Namespace
