' The Admin web service's user-synchronization settings type, as the proxy generator writes it
' beside the proxy class.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace AdminWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Partial Public Class UserSyncSettings
        
        '''<remarks/>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
