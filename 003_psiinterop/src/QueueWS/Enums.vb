' The enumerations of the QueueSystem web service that the proxy generator writes beside the
' proxy class; each lists the members its callers name.
Option Strict Off
Option Explicit On

Namespace QueueWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Enum QueueMsgType
        
        '''<remarks/>
        ProjectCreate
        
        '''<remarks/>
        ProjectCheckIn
        
        '''<remarks/>
        ProjectUpdate
        
        '''<remarks/>
        ProjectPublish
        
        '''<remarks/>
        ProjectDelete
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Enum JobState
        
        '''<remarks/>
        Unknown
        
        '''<remarks/>
        ReadyForProcessing
        
        '''<remarks/>
        SendIncomplete
        
        '''<remarks/>
        Processing
        
        '''<remarks/>
        Success
        
        '''<remarks/>
        Failed
        
        '''<remarks/>
        FailedNotBlocking
        
        '''<remarks/>
        ProcessingDeferred
        
        '''<remarks/>
        CorrelationBlocked
        
        '''<remarks/>
        Canceled
        
        '''<remarks/>
        OnHold
        
        '''<remarks/>
        Sleeping
        
        '''<remarks/>
        ReadyForLaunch
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Enum SortColumn
        
        '''<remarks/>
        Undefined
        
        '''<remarks/>
        QueueTime
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Enum SortOrder
        
        '''<remarks/>
        Undefined
        
        '''<remarks/>
        Ascending
        
        '''<remarks/>
        Descending
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/")>  _
    Public Enum QueueID
        
        '''<remarks/>
        ProjectQueue
        
        '''<remarks/>
        TimesheetQueue
    End Enum

End Namespace
