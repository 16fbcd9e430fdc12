Option Strict On
Option Explicit On


Namespace microsoftproject
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:ProjectController", ConfigurationName:="microsoftproject.ProjectControllerPortType")>  _
    Public Interface ProjectControllerPortType
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#login", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function login(<System.ServiceModel.MessageParameterAttribute(Name:="login")> ByVal login1 As String, ByVal password As String, ByVal computer_id As String, ByVal host As String, ByVal isBatman As String, ByVal tpVersion As String, ByVal sid As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#loginNew", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function loginNew(ByVal login As String, ByVal password As String, ByVal computer_id As String, ByVal host As String, ByVal isBatman As String, ByVal tpVersion As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#RecalcCFUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function RecalcCFUser(ByVal userId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#RecalcCFUserNew", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function RecalcCFUserNew(ByVal userId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#logout", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function logout(ByVal sid As String, ByVal computer_id As String, ByVal remoteIp As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#addLogMessage", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addLogMessage(ByVal login As String, ByVal sid As String, ByVal computer_id As String, ByVal messageType As String, ByVal messageSubType As String, ByVal message As String, ByVal number1 As String, ByVal number2 As String, ByVal number3 As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#addBugMessage", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addBugMessage(ByVal login As String, ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal taskType As String, ByVal openedBy As String, ByVal itemSummary As String, ByVal detailedDesc As String, ByVal productCategory As String, ByVal productVersion As String, ByVal operatingSystem As String, ByVal taskSeverity As String, ByVal taskPriority As String, ByVal assignedUser As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#checkUserPhone", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function checkUserPhone(ByVal sid As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#updateUserPhone", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function updateUserPhone(ByVal sid As String, ByVal phone As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#checkclient", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function checkclient(ByVal username As String, ByVal password As String, ByVal isBatman As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#checkSid", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function checkSid(ByVal sid As String, ByVal computer_id As String, ByVal remoteAddr As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#checkOrg", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function checkOrg(ByVal orgId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#regUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function regUser(ByVal email As String, ByVal name As String, ByVal organization As String, ByVal password As String, ByVal login As String, ByVal subscribe As String, ByVal invite_seminars As String, ByVal state As String, ByVal position As String, ByVal staff As String, ByVal webSite As String, ByVal phone As String, ByVal mobile As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#Info_SelectVersion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function Info_SelectVersion() As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#Info_UpdateVersion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function Info_UpdateVersion(ByVal sid As String, ByVal version As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#UserVersion_SelectCurrent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function UserVersion_SelectCurrent(ByVal sid As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#UserVersion_SelectAll", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function UserVersion_SelectAll(ByVal sid As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#AreYouAlive", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function AreYouAlive() As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ProjectController#TestMethod", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestMethod() As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
    End Interface
End Namespace
