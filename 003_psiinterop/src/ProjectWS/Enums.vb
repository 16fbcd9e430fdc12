' The enumerations of the Project web service that the proxy generator writes beside the
' proxy class; each lists the members its callers name.
Option Strict Off
Option Explicit On

Namespace ProjectWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Project/")>  _
    Public Enum DataStoreEnum
        
        '''<remarks/>
        WorkingStore
        
        '''<remarks/>
        PublishedStore
    End Enum

End Namespace
