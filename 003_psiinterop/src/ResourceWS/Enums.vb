' The enumerations of the Resource web service that the proxy generator writes beside the
' proxy class; each lists the members its callers name.
Option Strict Off
Option Explicit On

Namespace ResourceWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Resource/")>  _
    Public Enum ResourceActiveFilter
        
        '''<remarks/>
        All
        
        '''<remarks/>
        Active
        
        '''<remarks/>
        Inactive
    End Enum

End Namespace
