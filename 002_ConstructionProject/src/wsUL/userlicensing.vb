' Defines the data shapes exchanged with a SOAP licensing service. UsrComp is a bindable record
' whose properties report each assignment. Each of the other classes wraps the parameters of one
' service operation in a named wrapper element. The request classes hold no logic: their public
' fields go into the message body in ascending Order value, and element names come from the field
' names, so field order, spelling, case, wrapper names and namespaces must all stay as they are
' for the receiving side to read them. A request is filled either through its parameterized
' constructor or by setting fields after the parameterless one.
Option Explicit On
Option Infer Off
Option Strict On

Namespace wsUL
''' <summary>
''' SOAP-encoded record in the service's namespace. It implements INotifyPropertyChanged so bound
''' views refresh when a property is set. Every setter raises PropertyChanged, even when the new
''' value equals the old one, so listeners see each assignment.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://licensing.example/ws/server.php")>  _
Public Class UsrComp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer key of the record; it stays 0 until assigned.
    ''' </summary>
    Private pkField As Integer
    
    Private pCIDField As String
    
    Private lTYPEField As Integer
    
    ''' <summary>
    ''' Expiry date kept as text exactly as assigned; nothing here parses or validates its format.
    ''' </summary>
    Private eXPDateField As String
    
    Private freeRequestedField As Integer
    
    ''' <summary>
    ''' Also plain text, with no date parsing, so comparisons on it are string comparisons unless
    ''' the caller converts it.
    ''' </summary>
    Private freeRequestDateField As String
    
    Public Property PK() As Integer
        Get
            Return Me.pkField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads PK back
            ' already sees the new value.
            Me.pkField = value
            ' The name passed must match the property name exactly; renaming PK without updating
            ' this literal would leave listeners that filter by name unaware of the change.
            Me.RaisePropertyChanged("PK")
        End Set
    End Property
    
    Public Property PCID() As String
        Get
            Return Me.pCIDField
        End Get
        Set
            Me.pCIDField = value
            ' Same store-then-notify order as PK, and the same literal-name rule.
            Me.RaisePropertyChanged("PCID")
        End Set
    End Property
    
    Public Property LTYPE() As Integer
        Get
            Return Me.lTYPEField
        End Get
        Set
            Me.lTYPEField = value
            ' LTYPE is kept only as an integer; this class gives its values no meaning.
            Me.RaisePropertyChanged("LTYPE")
        End Set
    End Property
    
    Public Property EXPDate() As String
        Get
            Return Me.eXPDateField
        End Get
        Set
            Me.eXPDateField = value
            ' Listeners receive "EXPDate" with this exact casing.
            Me.RaisePropertyChanged("EXPDate")
        End Set
    End Property
    
    Public Property FreeRequested() As Integer
        Get
            Return Me.freeRequestedField
        End Get
        Set
            Me.freeRequestedField = value
            ' FreeRequested is an Integer, so any whole number is accepted; no range is enforced
            ' here.
            Me.RaisePropertyChanged("FreeRequested")
        End Set
    End Property
    
    Public Property FreeRequestDate() As String
        Get
            Return Me.freeRequestDateField
        End Get
        Set
            Me.freeRequestDateField = value
            ' Last of the six notifying properties, all of which follow the same pattern.
            Me.RaisePropertyChanged("FreeRequestDate")
        End Set
    End Property
    
    ''' <summary>
    ''' With no subscribers attached, RaiseEvent in Visual Basic does nothing, so setters work
    ''' without any listener.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise notifications for its own properties through the same
    ''' event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built per call and carries only the name, not the old
        ' or new value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request body for the user_chPwd operation. IsWrapped puts the four fields inside a user_chPwd
''' element in the soapinterop.org namespace.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="user_chPwd", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class user_chPwdRequest
    
    ''' <summary>
    ''' The empty Namespace makes the element unqualified. Order 0 sends user_id first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public user_id As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public user_pwd As String
    
    ''' <summary>
    ''' The salt is sent as its own element, next to the password rather than combined with it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public user_salt As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
    Public user_sqst As String
    
    ''' <summary>
    ''' Leaves every field at its default: 0 for user_id and Nothing for the strings.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter names shadow the fields, so Me. is what directs each assignment to the field.
    ''' </summary>
    Public Sub New(ByVal user_id As Integer, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String)
        MyBase.New
        Me.user_id = user_id
        Me.user_pwd = user_pwd
        Me.user_salt = user_salt
        Me.user_sqst = user_sqst
    End Sub
End Class

''' <summary>
''' Single-field request for the gfl operation. Its wrapper namespace differs from the other
''' requests', so moving it into their namespace would change the wrapper element it is sent under.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="gfl", WrapperNamespace:="urn:server", IsWrapped:=true)>  _
Public Class gflRequest
    
    ''' <summary>
    ''' Sent as an element named "value", taken from the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public value As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal value As String)
        MyBase.New
        Me.value = value
    End Sub
End Class

''' <summary>
''' Request for tr_create. It carries five fields in the order USERID, PCID, EXPDate, LTYPE, Total.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="tr_create", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class tr_createRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public USERID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public PCID As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public EXPDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
    Public LTYPE As Integer
    
    ''' <summary>
    ''' Single keeps about seven significant digits. A total such as 123456.78 therefore cannot be
    ''' held exactly and is sent as the nearest Single value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
    Public Total As Single
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each argument is copied straight into the field of the same name, with no checks.
    ''' </summary>
    Public Sub New(ByVal USERID As Integer, ByVal PCID As String, ByVal EXPDate As String, ByVal LTYPE As Integer, ByVal Total As Single)
        MyBase.New
        Me.USERID = USERID
        Me.PCID = PCID
        Me.EXPDate = EXPDate
        Me.LTYPE = LTYPE
        Me.Total = Total
    End Sub
End Class

''' <summary>
''' Request for get_prices. All four parameters are free text in the order product, version, term,
''' currency, and nothing here restricts their values.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="get_prices", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class get_pricesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public product As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public version As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public term As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
    Public currency As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal product As String, ByVal version As String, ByVal term As String, ByVal currency As String)
        MyBase.New
        Me.product = product
        Me.version = version
        Me.term = term
        Me.currency = currency
    End Sub
End Class

''' <summary>
''' Request for request_free. It uses comp_pcid for the identifier that UsrComp and tr_createRequest
''' call PCID, so the element name on the wire differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="request_free", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class request_freeRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public user_id As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public comp_pcid As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public EXPDate As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Missing strings stay Nothing when passed as Nothing; no defaulting happens here.
    ''' </summary>
    Public Sub New(ByVal user_id As Integer, ByVal comp_pcid As String, ByVal EXPDate As String)
        MyBase.New
        Me.user_id = user_id
        Me.comp_pcid = comp_pcid
        Me.EXPDate = EXPDate
    End Sub
End Class

''' <summary>
''' Request for corp_request with eight ordered fields. Positions 3 to 5 carry the requester's name,
''' email and phone as unvalidated strings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="corp_request", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class corp_requestRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public company As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public comp_pcid As String
    
    ''' <summary>
    ''' Lowercase ltype produces an element named "ltype", unlike the "LTYPE" element sent by
    ''' tr_createRequest and prf_requestRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public ltype As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
    Public user_name As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
    Public user_email As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
    Public user_phone As String
    
    ''' <summary>
    ''' The request date travels as text, so the caller chooses its format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
    Public request_date As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=7)>  _
    Public info As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order matches the Order values 0 to 7, so positional calls line up with the
    ''' wire order.
    ''' </summary>
    Public Sub New(ByVal company As String, ByVal comp_pcid As String, ByVal ltype As Integer, ByVal user_name As String, ByVal user_email As String, ByVal user_phone As String, ByVal request_date As String, ByVal info As String)
        MyBase.New
        Me.company = company
        Me.comp_pcid = comp_pcid
        Me.ltype = ltype
        Me.user_name = user_name
        Me.user_email = user_email
        Me.user_phone = user_phone
        Me.request_date = request_date
        Me.info = info
    End Sub
End Class

''' <summary>
''' Request for prf_request, the largest message, with ten fields ordered 0 to 9.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="prf_request", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class prf_requestRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public user_id As Integer
    
    ''' <summary>
    ''' Named comp_id here, while request_free and corp_request use comp_pcid, so each operation
    ''' receives a differently named element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public comp_id As String
    
    ''' <summary>
    ''' LicPeriod is sent as an integer together with a separate text name for it in
    ''' LicPeriodLocalName.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public LicPeriod As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
    Public LicPeriodLocalName As String
    
    ''' <summary>
    ''' Same Single precision limit as tr_createRequest.Total.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
    Public Total As Single
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
    Public Currency As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
    Public ExpDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=7)>  _
    Public LTYPE As Integer
    
    ''' <summary>
    ''' TRtime and TranCode are plain strings passed through unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=8)>  _
    Public TRtime As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=9)>  _
    Public TranCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal user_id As Integer, ByVal comp_id As String, ByVal LicPeriod As Integer, ByVal LicPeriodLocalName As String, ByVal Total As Single, ByVal Currency As String, ByVal ExpDate As String, ByVal LTYPE As Integer, ByVal TRtime As String, ByVal TranCode As String)
        MyBase.New
        Me.user_id = user_id
        Me.comp_id = comp_id
        Me.LicPeriod = LicPeriod
        Me.LicPeriodLocalName = LicPeriodLocalName
        Me.Total = Total
        Me.Currency = Currency
        Me.ExpDate = ExpDate
        Me.LTYPE = LTYPE
        Me.TRtime = TRtime
        Me.TranCode = TranCode
    End Sub
End Class

''' <summary>
''' Request for corp_compapproved with three fields: a string, the integer PK, and EXPDate.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="corp_compapproved", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
Public Class corp_compapprovedRequest
    
    ''' <summary>
    ''' The brackets escape the Visual Basic keyword In, so the element is named "in".
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
    Public [in] As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
    Public PK As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
    Public EXPDate As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' [in] is also escaped in the parameter list, and Me.[in] = [in] copies the parameter into the
    ''' field.
    ''' </summary>
    Public Sub New(ByVal [in] As String, ByVal PK As Integer, ByVal EXPDate As String)
        MyBase.New
        Me.[in] = [in]
        Me.PK = PK
        Me.EXPDate = EXPDate
    End Sub
End Class

End Namespace
