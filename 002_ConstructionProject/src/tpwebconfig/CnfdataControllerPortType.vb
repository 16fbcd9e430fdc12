Option Strict On
Option Explicit On


Namespace tpwebconfig
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:CnfdataController", ConfigurationName:="tpwebconfig.CnfdataControllerPortType")>  _
    Public Interface CnfdataControllerPortType
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getConfigDataVersion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getConfigDataVersion(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#isConfigExist", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function isConfigExist(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getConfigId", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getConfigId(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#updateConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function updateConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal fileContent As String, ByVal ownerId As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#addOrgConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addOrgConfigData(ByVal sid As String, ByVal computer_id As String, ByVal orgId As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#addUserConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addUserConfigData(ByVal sid As String, ByVal computer_id As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#addProjectConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addProjectConfigData(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#deleteConfigData", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function deleteConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#uploadConfigTemplate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function uploadConfigTemplate(ByVal sid As String, ByVal computer_id As String, ByVal orgId As String, ByVal fileContent As String, ByVal tplName As String, ByVal isPublic As String, ByVal tplId As String, ByVal tplNumber As String, ByVal tplType As String, ByVal tplIconLink As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getConfigTemplate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getConfigTemplate(ByVal sid As String, ByVal computer_id As String, ByVal templateId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateDelete", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateDelete(ByVal sid As String, ByVal templateId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateSelectList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateSelectList(ByVal sid As String, ByVal computer_id As String, ByVal startTemplateNum As String, ByVal countTemplateReturn As String, ByVal orgId As String, ByVal typeTemplate As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateChange", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateChange(ByVal sid As String, ByVal tplId As String, ByVal tplName As String, ByVal tplType As String, ByVal tplImage As String, ByVal tplPublic As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#addProject", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addProject(ByVal sid As String, ByVal computer_id As String, ByVal name As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#isExistProject", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function isExistProject(ByVal project_id As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getOrgList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getOrgList(ByVal sid As String, ByVal computer_id As String, ByVal user_id As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#recalcCF", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function recalcCF(ByVal sid As String, ByVal computer_id As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#recalcCFNew", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function recalcCFNew(ByVal sid As String, ByVal computer_id As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#addPullNorm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function addPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal fileContent As String, ByVal pullNormNameFile As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#updatePullNorm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function updatePullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String, ByVal fileContent As String, ByVal pullNormNameFile As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getPullNorm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getPullNormVersion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getPullNormVersion(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#isPullNormExist", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function isPullNormExist(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#delPullNorm", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function delPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getPullNormList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getPullNormList(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#getListTemplateTypes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function getListTemplateTypes() As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#CompCheck", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function CompCheck(ByVal userId As String, ByVal computerId As String, ByVal computerName As String, ByVal orgName As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#CompCheckTest", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function CompCheckTest(ByVal userId As String, ByVal computerId As String, ByVal computerName As String, ByVal orgName As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#checkComputerExist", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function checkComputerExist(ByVal sid As String, ByVal computer_id As String, ByVal host As String, ByVal ip As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateCreate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateCreate(ByVal sid As String, ByVal compId As String, ByVal tName As String, ByVal tDesc As String, ByVal priority As String, ByVal URL As String, ByVal typeId As String, ByVal isPublic As String, ByVal orgId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateSelectList1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateSelectList1(ByVal sid As String, ByVal compId As String, ByVal startTemplateNum As String, ByVal countTemplateReturn As String, ByVal orgId As String, ByVal typeTemplate As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateSelect", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateSelect(ByVal sid As String, ByVal compId As String, ByVal tplId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateDelete1", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateDelete1(ByVal sid As String, ByVal templateId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateUpdate(ByVal sid As String, ByVal tplId As String, ByVal tplName As String, ByVal tplType As String, ByVal tplImage As String, ByVal tplPublic As Boolean, ByVal tplDesc As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#TemplateApplay", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TemplateApplay(ByVal sid As String, ByVal tplId As String, ByVal orgId As String) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:CnfdataController#AreYouAlive", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function AreYouAlive() As <System.ServiceModel.MessageParameterAttribute(Name:="return")> String()
        
    End Interface
End Namespace
