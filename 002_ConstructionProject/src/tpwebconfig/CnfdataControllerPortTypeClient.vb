' Client proxy built on the ClientBase class of System.ServiceModel. Each method passes its
' arguments unchanged to the matching operation of the CnfdataControllerPortType contract through
' the Channel property and returns the service's reply as it arrives. The operations cover stored
' configurations, templates, pull norms, projects, organisations and computer checks, and most of
' them take sid and computer_id first. No state is kept here beyond what ClientBase holds: one
' channel, created on first use and reused by later calls. Transport errors and service faults are
' not caught, and the class attribute makes the debugger step over these members.
Option Strict On
Option Explicit On


Namespace tpwebconfig
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CnfdataControllerPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of ConstructionProject.tpwebconfig.CnfdataControllerPortType)
        Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType
        
        ''' <summary>
        ''' Uses the endpoint for this contract from the application configuration. ClientBase
        ''' throws if the configuration has no matching endpoint or has more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint with this name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviours but sends to the given address string
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but takes an EndpointAddress object instead of a
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file entry, because both the binding and the address are supplied
        ''' in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like every operation here, the call blocks until the reply arrives or the binding's
        ''' timeout expires, and the String array is returned exactly as received.
        ''' </summary>
        Public Function getConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getConfigData
            ' Channel is created when this property is first read and reused afterwards. Once the
            ' client has faulted, calls through it throw instead of reaching the service.
            Return MyBase.Channel.getConfigData(sid, computer_id, typeConfig, configName, ownerId)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as getConfigData, isConfigExist, getConfigId and
        ''' deleteConfigData, all of which address a configuration by typeConfig, configName and
        ''' ownerId.
        ''' </summary>
        Public Function getConfigDataVersion(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getConfigDataVersion
            Return MyBase.Channel.getConfigDataVersion(sid, computer_id, typeConfig, configName, ownerId)
        End Function
        
        Public Function isConfigExist(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.isConfigExist
            Return MyBase.Channel.isConfigExist(sid, computer_id, typeConfig, configName, ownerId)
        End Function
        
        Public Function getConfigId(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getConfigId
            Return MyBase.Channel.getConfigId(sid, computer_id, typeConfig, configName, ownerId)
        End Function
        
        ''' <summary>
        ''' Addresses the configuration the same way as getConfigData and also sends the whole
        ''' fileContent plus cnfNumber, cnfText and cnfIconLink. Every value travels as a string, so
        ''' the caller must format numbers itself.
        ''' </summary>
        Public Function updateConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal fileContent As String, ByVal ownerId As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.updateConfigData
            Return MyBase.Channel.updateConfigData(sid, computer_id, typeConfig, configName, fileContent, ownerId, cnfNumber, cnfText, cnfIconLink)
        End Function
        
        ''' <summary>
        ''' The three add methods differ only in the owner argument: orgId here, none for the user
        ''' variant and projectId for the project variant. None of them takes typeConfig.
        ''' </summary>
        Public Function addOrgConfigData(ByVal sid As String, ByVal computer_id As String, ByVal orgId As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.addOrgConfigData
            Return MyBase.Channel.addOrgConfigData(sid, computer_id, orgId, fileContent, configName, cnfNumber, cnfText, cnfIconLink)
        End Function
        
        Public Function addUserConfigData(ByVal sid As String, ByVal computer_id As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.addUserConfigData
            Return MyBase.Channel.addUserConfigData(sid, computer_id, fileContent, configName, cnfNumber, cnfText, cnfIconLink)
        End Function
        
        Public Function addProjectConfigData(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal fileContent As String, ByVal configName As String, ByVal cnfNumber As String, ByVal cnfText As String, ByVal cnfIconLink As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.addProjectConfigData
            Return MyBase.Channel.addProjectConfigData(sid, computer_id, projectId, fileContent, configName, cnfNumber, cnfText, cnfIconLink)
        End Function
        
        Public Function deleteConfigData(ByVal sid As String, ByVal computer_id As String, ByVal typeConfig As String, ByVal configName As String, ByVal ownerId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.deleteConfigData
            Return MyBase.Channel.deleteConfigData(sid, computer_id, typeConfig, configName, ownerId)
        End Function
        
        ''' <summary>
        ''' Here isPublic, tplNumber and tplType are strings, whereas TemplateChange and
        ''' TemplateUpdate take the public flag as a Boolean.
        ''' </summary>
        Public Function uploadConfigTemplate(ByVal sid As String, ByVal computer_id As String, ByVal orgId As String, ByVal fileContent As String, ByVal tplName As String, ByVal isPublic As String, ByVal tplId As String, ByVal tplNumber As String, ByVal tplType As String, ByVal tplIconLink As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.uploadConfigTemplate
            Return MyBase.Channel.uploadConfigTemplate(sid, computer_id, orgId, fileContent, tplName, isPublic, tplId, tplNumber, tplType, tplIconLink)
        End Function
        
        Public Function getConfigTemplate(ByVal sid As String, ByVal computer_id As String, ByVal templateId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getConfigTemplate
            Return MyBase.Channel.getConfigTemplate(sid, computer_id, templateId)
        End Function
        
        ''' <summary>
        ''' Takes only sid and templateId, without computer_id. TemplateDelete1 has the same
        ''' signature but calls a separate operation of the contract.
        ''' </summary>
        Public Function TemplateDelete(ByVal sid As String, ByVal templateId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateDelete
            Return MyBase.Channel.TemplateDelete(sid, templateId)
        End Function
        
        ''' <summary>
        ''' startTemplateNum and countTemplateReturn are passed as strings, so the caller converts
        ''' paging values. TemplateSelectList1 takes the same arguments but calls a separate
        ''' operation.
        ''' </summary>
        Public Function TemplateSelectList(ByVal sid As String, ByVal computer_id As String, ByVal startTemplateNum As String, ByVal countTemplateReturn As String, ByVal orgId As String, ByVal typeTemplate As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateSelectList
            Return MyBase.Channel.TemplateSelectList(sid, computer_id, startTemplateNum, countTemplateReturn, orgId, typeTemplate)
        End Function
        
        Public Function TemplateChange(ByVal sid As String, ByVal tplId As String, ByVal tplName As String, ByVal tplType As String, ByVal tplImage As String, ByVal tplPublic As Boolean) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateChange
            Return MyBase.Channel.TemplateChange(sid, tplId, tplName, tplType, tplImage, tplPublic)
        End Function
        
        ''' <summary>
        ''' Sends only the name besides sid and computer_id. Any id the service assigns comes back
        ''' inside the returned array.
        ''' </summary>
        Public Function addProject(ByVal sid As String, ByVal computer_id As String, ByVal name As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.addProject
            Return MyBase.Channel.addProject(sid, computer_id, name)
        End Function
        
        ''' <summary>
        ''' Takes no sid and returns the service's Boolean directly rather than a String array.
        ''' </summary>
        Public Function isExistProject(ByVal project_id As String) As Boolean Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.isExistProject
            Return MyBase.Channel.isExistProject(project_id)
        End Function
        
        Public Function getOrgList(ByVal sid As String, ByVal computer_id As String, ByVal user_id As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getOrgList
            Return MyBase.Channel.getOrgList(sid, computer_id, user_id)
        End Function
        
        ''' <summary>
        ''' recalcCF and recalcCFNew take identical arguments but call separate operations.
        ''' </summary>
        Public Function recalcCF(ByVal sid As String, ByVal computer_id As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.recalcCF
            Return MyBase.Channel.recalcCF(sid, computer_id)
        End Function
        
        Public Function recalcCFNew(ByVal sid As String, ByVal computer_id As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.recalcCFNew
            Return MyBase.Channel.recalcCFNew(sid, computer_id)
        End Function
        
        ''' <summary>
        ''' A pull norm is created under a projectId. It is then updated, fetched, versioned,
        ''' checked and deleted by pullNormId, and getPullNormList lists them by projectId.
        ''' </summary>
        Public Function addPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal fileContent As String, ByVal pullNormNameFile As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.addPullNorm
            Return MyBase.Channel.addPullNorm(sid, computer_id, projectId, fileContent, pullNormNameFile)
        End Function
        
        ''' <summary>
        ''' Sends the whole fileContent again together with the file name. No partial update is
        ''' offered by this contract.
        ''' </summary>
        Public Function updatePullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String, ByVal fileContent As String, ByVal pullNormNameFile As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.updatePullNorm
            Return MyBase.Channel.updatePullNorm(sid, computer_id, pullNormId, fileContent, pullNormNameFile)
        End Function
        
        Public Function getPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getPullNorm
            Return MyBase.Channel.getPullNorm(sid, computer_id, pullNormId)
        End Function
        
        Public Function getPullNormVersion(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getPullNormVersion
            Return MyBase.Channel.getPullNormVersion(sid, computer_id, pullNormId)
        End Function
        
        Public Function isPullNormExist(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.isPullNormExist
            Return MyBase.Channel.isPullNormExist(sid, computer_id, pullNormId)
        End Function
        
        Public Function delPullNorm(ByVal sid As String, ByVal computer_id As String, ByVal pullNormId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.delPullNorm
            Return MyBase.Channel.delPullNorm(sid, computer_id, pullNormId)
        End Function
        
        Public Function getPullNormList(ByVal sid As String, ByVal computer_id As String, ByVal projectId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getPullNormList
            Return MyBase.Channel.getPullNormList(sid, computer_id, projectId)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and no sid.
        ''' </summary>
        Public Function getListTemplateTypes() As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.getListTemplateTypes
            Return MyBase.Channel.getListTemplateTypes
        End Function
        
        ''' <summary>
        ''' CompCheck and CompCheckTest take no sid and return an Integer, passed through untouched.
        ''' </summary>
        Public Function CompCheck(ByVal userId As String, ByVal computerId As String, ByVal computerName As String, ByVal orgName As String) As Integer Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.CompCheck
            Return MyBase.Channel.CompCheck(userId, computerId, computerName, orgName)
        End Function
        
        Public Function CompCheckTest(ByVal userId As String, ByVal computerId As String, ByVal computerName As String, ByVal orgName As String) As Integer Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.CompCheckTest
            Return MyBase.Channel.CompCheckTest(userId, computerId, computerName, orgName)
        End Function
        
        ''' <summary>
        ''' host and ip travel as plain strings next to computer_id.
        ''' </summary>
        Public Function checkComputerExist(ByVal sid As String, ByVal computer_id As String, ByVal host As String, ByVal ip As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.checkComputerExist
            Return MyBase.Channel.checkComputerExist(sid, computer_id, host, ip)
        End Function
        
        ''' <summary>
        ''' TemplateCreate sends a URL string and a description, whereas uploadConfigTemplate sends
        ''' fileContent.
        ''' </summary>
        Public Function TemplateCreate(ByVal sid As String, ByVal compId As String, ByVal tName As String, ByVal tDesc As String, ByVal priority As String, ByVal URL As String, ByVal typeId As String, ByVal isPublic As String, ByVal orgId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateCreate
            Return MyBase.Channel.TemplateCreate(sid, compId, tName, tDesc, priority, URL, typeId, isPublic, orgId)
        End Function
        
        Public Function TemplateSelectList1(ByVal sid As String, ByVal compId As String, ByVal startTemplateNum As String, ByVal countTemplateReturn As String, ByVal orgId As String, ByVal typeTemplate As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateSelectList1
            Return MyBase.Channel.TemplateSelectList1(sid, compId, startTemplateNum, countTemplateReturn, orgId, typeTemplate)
        End Function
        
        Public Function TemplateSelect(ByVal sid As String, ByVal compId As String, ByVal tplId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateSelect
            Return MyBase.Channel.TemplateSelect(sid, compId, tplId)
        End Function
        
        Public Function TemplateDelete1(ByVal sid As String, ByVal templateId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateDelete1
            Return MyBase.Channel.TemplateDelete1(sid, templateId)
        End Function
        
        ''' <summary>
        ''' Same as TemplateChange with an extra tplDesc argument. The two call separate operations.
        ''' </summary>
        Public Function TemplateUpdate(ByVal sid As String, ByVal tplId As String, ByVal tplName As String, ByVal tplType As String, ByVal tplImage As String, ByVal tplPublic As Boolean, ByVal tplDesc As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateUpdate
            Return MyBase.Channel.TemplateUpdate(sid, tplId, tplName, tplType, tplImage, tplPublic, tplDesc)
        End Function
        
        ''' <summary>
        ''' Takes tplId and orgId but no computer_id.
        ''' </summary>
        Public Function TemplateApplay(ByVal sid As String, ByVal tplId As String, ByVal orgId As String) As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.TemplateApplay
            Return MyBase.Channel.TemplateApplay(sid, tplId, orgId)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. Because any transport failure throws, a returned array shows that
        ''' the round trip to the service completed.
        ''' </summary>
        Public Function AreYouAlive() As String() Implements ConstructionProject.tpwebconfig.CnfdataControllerPortType.AreYouAlive
            Return MyBase.Channel.AreYouAlive
        End Function
    End Class
End Namespace
