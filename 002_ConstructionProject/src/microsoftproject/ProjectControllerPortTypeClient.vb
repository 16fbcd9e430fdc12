' Typed client for the ProjectControllerPortType service contract. Every operation passes its
' arguments unchanged to the channel that ClientBase creates and returns the service's reply,
' mostly as a string array. The constructors only decide where the endpoint, address and binding
' come from, and they pass these to ClientBase. The channel opens on the first call and is shared
' by every operation on the instance. A client is therefore created, called, then disposed, as
' CheckConnection does with a Using block. Any transport or fault error from a call reaches the
' caller as an exception.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace microsoftproject
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so stepping passes straight
    ''' through the forwarding calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProjectControllerPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of ConstructionProject.microsoftproject.ProjectControllerPortType)
        Implements ConstructionProject.microsoftproject.ProjectControllerPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; this is the
        ''' form CheckConnection uses.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for when several exist for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address with the given one,
        ''' parsed from a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all; binding and address are supplied entirely by the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The layout of the reply array is decided by the service. At the client, login differs
        ''' from loginNew only by the extra sid argument sent last.
        ''' </summary>
        Public Function login(ByVal login1 As String, ByVal password As String, ByVal computer_id As String, ByVal host As String, ByVal isBatman As String, ByVal tpVersion As String, ByVal sid As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.login
            Return MyBase.Channel.login(login1, password, computer_id, host, isBatman, tpVersion, sid)
        End Function
        
        Public Function loginNew(ByVal login As String, ByVal password As String, ByVal computer_id As String, ByVal host As String, ByVal isBatman As String, ByVal tpVersion As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.loginNew
            Return MyBase.Channel.loginNew(login, password, computer_id, host, isBatman, tpVersion)
        End Function
        
        ''' <summary>
        ''' Same signature as RecalcCFUserNew; the two differ only in the service operation they
        ''' invoke.
        ''' </summary>
        Public Function RecalcCFUser(ByVal userId As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.RecalcCFUser
            Return MyBase.Channel.RecalcCFUser(userId)
        End Function
        
        Public Function RecalcCFUserNew(ByVal userId As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.RecalcCFUserNew
            Return MyBase.Channel.RecalcCFUserNew(userId)
        End Function
        
        ''' <summary>
        ''' Like checkSid it takes sid, computer_id and an address string, though the last parameter
        ''' is named differently.
        ''' </summary>
        Public Function logout(ByVal sid As String, ByVal computer_id As String, ByVal remoteIp As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.logout
            Return MyBase.Channel.logout(sid, computer_id, remoteIp)
        End Function
        
        ''' <summary>
        ''' Returns a single string, not an array like most operations. The three number arguments
        ''' are strings too, so numbers must be turned into text before the call.
        ''' </summary>
        Public Function addLogMessage(ByVal login As String, ByVal sid As String, ByVal computer_id As String, ByVal messageType As String, ByVal messageSubType As String, ByVal message As String, ByVal number1 As String, ByVal number2 As String, ByVal number3 As String) As String Implements ConstructionProject.microsoftproject.ProjectControllerPortType.addLogMessage
            Return MyBase.Channel.addLogMessage(login, sid, computer_id, messageType, messageSubType, message, number1, number2, number3)
        End Function
        
        ''' <summary>
        ''' All fourteen fields go out as strings in exactly this order, each bound by position to
        ''' the contract.
        ''' </summary>
        Public Function addBugMessage(ByVal login As String, ByVal sid As String, ByVal computer_id As String, ByVal projectId As String, ByVal taskType As String, ByVal openedBy As String, ByVal itemSummary As String, ByVal detailedDesc As String, ByVal productCategory As String, ByVal productVersion As String, ByVal operatingSystem As String, ByVal taskSeverity As String, ByVal taskPriority As String, ByVal assignedUser As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.addBugMessage
            Return MyBase.Channel.addBugMessage(login, sid, computer_id, projectId, taskType, openedBy, itemSummary, detailedDesc, productCategory, productVersion, operatingSystem, taskSeverity, taskPriority, assignedUser)
        End Function
        
        ''' <summary>
        ''' checkUserPhone and updateUserPhone identify the user by sid alone.
        ''' </summary>
        Public Function checkUserPhone(ByVal sid As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.checkUserPhone
            Return MyBase.Channel.checkUserPhone(sid)
        End Function
        
        Public Function updateUserPhone(ByVal sid As String, ByVal phone As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.updateUserPhone
            Return MyBase.Channel.updateUserPhone(sid, phone)
        End Function
        
        ''' <summary>
        ''' Unlike login, checkclient sends no computer_id, host or version, only the credentials
        ''' and isBatman.
        ''' </summary>
        Public Function checkclient(ByVal username As String, ByVal password As String, ByVal isBatman As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.checkclient
            Return MyBase.Channel.checkclient(username, password, isBatman)
        End Function
        
        Public Function checkSid(ByVal sid As String, ByVal computer_id As String, ByVal remoteAddr As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.checkSid
            Return MyBase.Channel.checkSid(sid, computer_id, remoteAddr)
        End Function
        
        ''' <summary>
        ''' One of three operations returning a plain String, along with addLogMessage and
        ''' Info_SelectVersion.
        ''' </summary>
        Public Function checkOrg(ByVal orgId As String) As String Implements ConstructionProject.microsoftproject.ProjectControllerPortType.checkOrg
            Return MyBase.Channel.checkOrg(orgId)
        End Function
        
        ''' <summary>
        ''' Thirteen string fields; subscribe and invite_seminars are strings as well, not Booleans.
        ''' </summary>
        Public Function regUser(ByVal email As String, ByVal name As String, ByVal organization As String, ByVal password As String, ByVal login As String, ByVal subscribe As String, ByVal invite_seminars As String, ByVal state As String, ByVal position As String, ByVal staff As String, ByVal webSite As String, ByVal phone As String, ByVal mobile As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.regUser
            Return MyBase.Channel.regUser(email, name, organization, password, login, subscribe, invite_seminars, state, position, staff, webSite, phone, mobile)
        End Function
        
        ''' <summary>
        ''' Needs no session; returns a single string rather than an array.
        ''' </summary>
        Public Function Info_SelectVersion() As String Implements ConstructionProject.microsoftproject.ProjectControllerPortType.Info_SelectVersion
            Return MyBase.Channel.Info_SelectVersion
        End Function
        
        ''' <summary>
        ''' Sends a version string with the sid; both are passed as given, without any check here.
        ''' </summary>
        Public Function Info_UpdateVersion(ByVal sid As String, ByVal version As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.Info_UpdateVersion
            Return MyBase.Channel.Info_UpdateVersion(sid, version)
        End Function
        
        Public Function UserVersion_SelectCurrent(ByVal sid As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.UserVersion_SelectCurrent
            Return MyBase.Channel.UserVersion_SelectCurrent(sid)
        End Function
        
        ''' <summary>
        ''' UserVersion_SelectCurrent and UserVersion_SelectAll take the same sid and differ only in
        ''' the operation invoked.
        ''' </summary>
        Public Function UserVersion_SelectAll(ByVal sid As String) As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.UserVersion_SelectAll
            Return MyBase.Channel.UserVersion_SelectAll(sid)
        End Function
        
        ''' <summary>
        ''' CheckConnection calls this only to see whether the call throws; its returned array is
        ''' discarded there.
        ''' </summary>
        Public Function AreYouAlive() As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.AreYouAlive
            Return MyBase.Channel.AreYouAlive
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns an array, like AreYouAlive.
        ''' </summary>
        Public Function TestMethod() As String() Implements ConstructionProject.microsoftproject.ProjectControllerPortType.TestMethod
            Return MyBase.Channel.TestMethod
        End Function
    End Class
End Namespace
