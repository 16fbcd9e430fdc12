' The enumerations of the Admin web service that the proxy generator writes beside the
' proxy class; each lists the members its callers name.
Option Strict Off
Option Explicit On

Namespace AdminWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum DatabaseTimeoutType
        
        '''<remarks/>
        Core
        
        '''<remarks/>
        Reporting
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum ADSyncStatus
        
        '''<remarks/>
        NotStarted
        
        '''<remarks/>
        InProgress
        
        '''<remarks/>
        Succeeded
        
        '''<remarks/>
        Failed
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum ADSyncFrequencyUnit
        
        '''<remarks/>
        Days
        
        '''<remarks/>
        Weeks
        
        '''<remarks/>
        Months
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum PeriodState
        
        '''<remarks/>
        All
        
        '''<remarks/>
        Open
        
        '''<remarks/>
        Closed
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum LineClassType
        
        '''<remarks/>
        All
        
        '''<remarks/>
        Standard
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum LineClassState
        
        '''<remarks/>
        All
        
        '''<remarks/>
        Active
        
        '''<remarks/>
        Inactive
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Enum AuditType
        
        '''<remarks/>
        All
    End Enum

End Namespace
