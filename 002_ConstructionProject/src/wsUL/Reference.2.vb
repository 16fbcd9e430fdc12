Option Strict On
Option Explicit On


Namespace wsUL
    
    ''' <summary>
    ''' IsWrapped set to true nests the body under a corp_compdelete element. The empty Namespace on
    ''' each member leaves the in, PK and withcommpay elements unqualified.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="corp_compdelete", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
    Public Class corp_compdeleteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public [in] As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PK As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public withcommpay As Integer
        
        ''' <summary>
        ''' The serializer can build an empty instance through this constructor, and the fields keep
        ''' their defaults: Nothing for the string and 0 for the integers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [in] As String, ByVal PK As Integer, ByVal withcommpay As Integer)
            MyBase.New
            ' The keyword In needs brackets only where it stands alone; after Me. it is read as
            ' the field name, so this copies the parameter into the field.
            Me.in = [in]
            Me.PK = PK
            Me.withcommpay = withcommpay
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pers_compapproved", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
    Public Class pers_compapprovedRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public [in] As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PK As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public EXPDate As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' EXPDate is a String, so the caller's text is sent unchanged and no date formatting is
        ''' applied here.
        ''' </summary>
        Public Sub New(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String)
            MyBase.New
            Me.in = [in]
            Me.PK = PK
            Me.EXPDate = EXPDate
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pers_compapprovedfree", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
    Public Class pers_compapprovedfreeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public [in] As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PK As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public EXPDate As String
        
        ''' <summary>
        ''' Fields, order and constructors match pers_compapprovedRequest; only the wrapper element
        ''' name pers_compapprovedfree differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String)
            MyBase.New
            Me.in = [in]
            Me.PK = PK
            Me.EXPDate = EXPDate
        End Sub
    End Class
    
End Namespace
