' Defines the data exchanged with a SOAP web service: one wrapped request message for adding a
' user, and four SOAP-encoded record classes. The request class maps its four public fields to
' ordered child elements of a user_add wrapper. Each record class keeps private backing fields
' behind public properties. Every setter stores the value and then calls RaisePropertyChanged with
' that property's own name, so bound controls and other listeners learn of each assignment.
' Nothing here validates, converts or parses values, and members whose names mention dates or
' times are held as plain strings.
Namespace wsUL
    
    ''' <summary>
    ''' Message contract for a wrapped call. IsWrapped:=true places all four body members inside a
    ''' single user_add element in the given wrapper namespace. DebuggerStepThrough makes the
    ''' debugger step over this class, and EditorBrowsable Advanced keeps it out of default
    ''' IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="user_add", WrapperNamespace:="http://soapinterop.org/", IsWrapped:=true)>  _
    Public Class user_addRequest
        
        ''' <summary>
        ''' Namespace:="" leaves each child element unqualified, and Order fixes its position inside
        ''' the wrapper, with user_name written first at 0. Renumbering or reordering any of these
        ''' four attributes changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public user_name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public user_pwd As String
        
        ''' <summary>
        ''' Order 2 places user_salt after user_pwd; the service sees the values by position and
        ''' element name, not by this field's place in the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public user_salt As String
        
        ''' <summary>
        ''' user_sqst is the last element in the wrapper at Order 3; a new body member would need
        ''' Order 4 or higher to keep the existing layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public user_sqst As String
        
        ''' <summary>
        ''' Leaves all four fields Nothing, for callers that fill the fields one at a time after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so the Me. prefix is what sends each argument to
        ''' its field instead of back to the parameter. Arguments are stored exactly as given,
        ''' Nothing included, with no checks.
        ''' </summary>
        Public Sub New(ByVal user_name As String, ByVal user_pwd As String, ByVal user_salt As String, ByVal user_sqst As String)
            MyBase.New
            Me.user_name = user_name
            Me.user_pwd = user_pwd
            Me.user_salt = user_salt
            Me.user_sqst = user_sqst
        End Sub
    End Class
    
    ''' <summary>
    ''' SOAP-encoded record with one integer and three strings. Serializable allows runtime
    ''' serialization, and SoapType sets the XML type namespace used when the XML serializer reads
    ''' or writes the type in SOAP encoding. Each property follows one pattern: the getter returns
    ''' its backing field, and the setter stores the value and then raises PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://licensing.example/ws/server.php")>  _
    Public Class UsrCrd
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer, so a UID that was never set reads as 0, which callers cannot tell apart from
        ''' a real 0.
        ''' </summary>
        Private uIDField As Integer
        
        ''' <summary>
        ''' The string backing fields stay Nothing until assigned or deserialized, so readers must
        ''' allow for Nothing as well as empty text.
        ''' </summary>
        Private pWDField As String
        
        Private sALTField As String
        
        Private sQSTField As String
        
        Public Property UID() As Integer
            Get
                Return Me.uIDField
            End Get
            Set
                ' There is no equality check here: assigning the current value again still stores
                ' it and still raises PropertyChanged, so listeners can receive repeated
                ' notifications.
                Me.uIDField = value
                ' The literal must match the property name exactly, because binding listeners
                ' compare it with their bound member name. Renaming UID without updating this
                ' string silently stops refreshes.
                Me.RaisePropertyChanged("UID")
            End Set
        End Property
        
        Public Property PWD() As String
            Get
                Return Me.pWDField
            End Get
            Set
                Me.pWDField = value
                Me.RaisePropertyChanged("PWD")
            End Set
        End Property
        
        Public Property SALT() As String
            Get
                Return Me.sALTField
            End Get
            Set
                Me.sALTField = value
                Me.RaisePropertyChanged("SALT")
            End Set
        End Property
        
        Public Property SQST() As String
            Get
                Return Me.sQSTField
            End Get
            Set
                Me.sQSTField = value
                Me.RaisePropertyChanged("SQST")
            End Set
        End Property
        
        ''' <summary>
        ''' The event that INotifyPropertyChanged requires. Visual Basic backs it with the hidden
        ''' PropertyChangedEvent delegate field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before testing it. A handler removed on another
            ' thread between the test and the call therefore cannot turn the invocation into a
            ' null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing. Otherwise the attached handlers run
            ' synchronously on the caller's thread, and an exception from a handler propagates out
            ' of the property setter that triggered it.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' SOAP-encoded record of nine members: TRID and LicPeriod are integers, TOTAL is a Single, and
    ''' the other six are strings. It uses the same store-then-notify pattern as UsrCrd, but the
    ''' classes share no base type, so any change to that pattern has to be repeated in each class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://licensing.example/ws/server.php")>  _
    Public Class CompPersTrData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tRIDField As Integer
        
        ''' <summary>
        ''' TRTIME and EXPDateNew keep the text exactly as received. Nothing here parses them, so
        ''' any comparison or calculation on them needs parsing elsewhere.
        ''' </summary>
        Private tRTIMEField As String
        
        Private eXPDateNewField As String
        
        ''' <summary>
        ''' LicPeriod is an integer and LicPeriodLocalName a separate string. Setting one never
        ''' updates the other, so callers must keep the two consistent themselves.
        ''' </summary>
        Private licPeriodField As Integer
        
        Private licPeriodLocalNameField As String
        
        ''' <summary>
        ''' A single-precision value holds roughly seven significant decimal digits. Large amounts
        ''' with fractional parts can lose their last digits, and a value such as 0.1 is stored only
        ''' approximately.
        ''' </summary>
        Private tOTALField As Single
        
        ''' <summary>
        ''' Currency is free text next to TOTAL; nothing ties the two together or checks the code.
        ''' </summary>
        Private currencyField As String
        
        Private tranCodeField As String
        
        Private tRSTATEField As String
        
        Public Property TRID() As Integer
            Get
                Return Me.tRIDField
            End Get
            Set
                Me.tRIDField = value
                Me.RaisePropertyChanged("TRID")
            End Set
        End Property
        
        Public Property TRTIME() As String
            Get
                Return Me.tRTIMEField
            End Get
            Set
                Me.tRTIMEField = value
                Me.RaisePropertyChanged("TRTIME")
            End Set
        End Property
        
        Public Property EXPDateNew() As String
            Get
                Return Me.eXPDateNewField
            End Get
            Set
                Me.eXPDateNewField = value
                Me.RaisePropertyChanged("EXPDateNew")
            End Set
        End Property
        
        Public Property LicPeriod() As Integer
            Get
                Return Me.licPeriodField
            End Get
            Set
                Me.licPeriodField = value
                Me.RaisePropertyChanged("LicPeriod")
            End Set
        End Property
        
        Public Property LicPeriodLocalName() As String
            Get
                Return Me.licPeriodLocalNameField
            End Get
            Set
                Me.licPeriodLocalNameField = value
                Me.RaisePropertyChanged("LicPeriodLocalName")
            End Set
        End Property
        
        Public Property TOTAL() As Single
            Get
                Return Me.tOTALField
            End Get
            Set
                Me.tOTALField = value
                Me.RaisePropertyChanged("TOTAL")
            End Set
        End Property
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        Public Property TranCode() As String
            Get
                Return Me.tranCodeField
            End Get
            Set
                Me.tranCodeField = value
                Me.RaisePropertyChanged("TranCode")
            End Set
        End Property
        
        ''' <summary>
        ''' TRSTATE is a string, so its allowed values are not enforced here; callers comparing it
        ''' must match the exact text and case.
        ''' </summary>
        Public Property TRSTATE() As String
            Get
                Return Me.tRSTATEField
            End Get
            Set
                Me.tRSTATEField = value
                Me.RaisePropertyChanged("TRSTATE")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as UsrCrd. With no handlers attached, setting any of the
            ' nine properties only stores the value.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' SOAP-encoded record of eleven members: LTYPE, FreeRequested, LTRID, USERID and PK are
    ''' integers, and the other six are strings. FirstTRID is a string while LTRID and the TRID of
    ''' CompPersTrData are integers, so comparing them needs an explicit conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://licensing.example/ws/server.php")>  _
    Public Class UsrCompPers
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' User is text, while USERID further down is a separate integer. The class keeps no link
        ''' between the two.
        ''' </summary>
        Private userField As String
        
        Private lTYPEField As Integer
        
        Private eXPDateField As String
        
        Private payStateField As String
        
        ''' <summary>
        ''' FreeRequested is an Integer, so if the incoming data lacks it the value stays 0, the
        ''' same as an explicit 0.
        ''' </summary>
        Private freeRequestedField As Integer
        
        ''' <summary>
        ''' FreeRequestDate and EXPDate are strings; an empty or missing value reaches callers as
        ''' empty text or Nothing rather than as a date.
        ''' </summary>
        Private freeRequestDateField As String
        
        Private pCIDField As String
        
        Private lTRIDField As Integer
        
        Private firstTRIDField As String
        
        Private uSERIDField As Integer
        
        Private pkField As Integer
        
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
                Me.RaisePropertyChanged("User")
            End Set
        End Property
        
        Public Property LTYPE() As Integer
            Get
                Return Me.lTYPEField
            End Get
            Set
                Me.lTYPEField = value
                Me.RaisePropertyChanged("LTYPE")
            End Set
        End Property
        
        Public Property EXPDate() As String
            Get
                Return Me.eXPDateField
            End Get
            Set
                Me.eXPDateField = value
                Me.RaisePropertyChanged("EXPDate")
            End Set
        End Property
        
        Public Property PayState() As String
            Get
                Return Me.payStateField
            End Get
            Set
                ' Like every setter here, this stores whatever string it receives, including
                ' Nothing, before notifying.
                Me.payStateField = value
                Me.RaisePropertyChanged("PayState")
            End Set
        End Property
        
        Public Property FreeRequested() As Integer
            Get
                Return Me.freeRequestedField
            End Get
            Set
                Me.freeRequestedField = value
                Me.RaisePropertyChanged("FreeRequested")
            End Set
        End Property
        
        Public Property FreeRequestDate() As String
            Get
                Return Me.freeRequestDateField
            End Get
            Set
                Me.freeRequestDateField = value
                Me.RaisePropertyChanged("FreeRequestDate")
            End Set
        End Property
        
        Public Property PCID() As String
            Get
                Return Me.pCIDField
            End Get
            Set
                Me.pCIDField = value
                Me.RaisePropertyChanged("PCID")
            End Set
        End Property
        
        Public Property LTRID() As Integer
            Get
                Return Me.lTRIDField
            End Get
            Set
                Me.lTRIDField = value
                Me.RaisePropertyChanged("LTRID")
            End Set
        End Property
        
        Public Property FirstTRID() As String
            Get
                Return Me.firstTRIDField
            End Get
            Set
                Me.firstTRIDField = value
                Me.RaisePropertyChanged("FirstTRID")
            End Set
        End Property
        
        Public Property USERID() As Integer
            Get
                Return Me.uSERIDField
            End Get
            Set
                Me.uSERIDField = value
                Me.RaisePropertyChanged("USERID")
            End Set
        End Property
        
        Public Property PK() As Integer
            Get
                Return Me.pkField
            End Get
            Set
                Me.pkField = value
                ' "PK" must stay identical to the property name for listeners to react. The same
                ' literal appears in UsrCompCorp, but each class raises it only for its own
                ' instance.
                Me.RaisePropertyChanged("PK")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as UsrCrd. Handlers run in the setter's thread, so a
            ' handler that touches UI controls needs the setter called on the UI thread.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' SOAP-encoded record of fifteen members: PK and LTYPE are integers and the other thirteen are
    ''' strings. It repeats PK, PCID, EXPDate and LTYPE with the same names and types as
    ''' UsrCompPers. The classes are unrelated types, though, so moving data between them means
    ''' copying member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="https://licensing.example/ws/server.php")>  _
    Public Class UsrCompCorp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private pkField As Integer
        
        Private companyIDField As String
        
        Private pCIDField As String
        
        Private eXPDateField As String
        
        Private lTYPEField As Integer
        
        ''' <summary>
        ''' UserName, UserEmail and UserPhone, like ContactName and ContactEmail below, are stored
        ''' as given with no format or length check.
        ''' </summary>
        Private userNameField As String
        
        Private userEmailField As String
        
        Private userPhoneField As String
        
        ''' <summary>
        ''' RequestState and RequestDate are both strings; ordering requests by RequestDate compares
        ''' text unless it is parsed first.
        ''' </summary>
        Private requestStateField As String
        
        Private requestDateField As String
        
        ''' <summary>
        ''' PCinfo is a separate string from PCID. Its mixed-case name is repeated exactly in the
        ''' notification literal, so both must change together.
        ''' </summary>
        Private pCinfoField As String
        
        Private companyNameField As String
        
        Private contactNameField As String
        
        Private contactEmailField As String
        
        Private companyInfoField As String
        
        Public Property PK() As Integer
            Get
                Return Me.pkField
            End Get
            Set
                Me.pkField = value
                Me.RaisePropertyChanged("PK")
            End Set
        End Property
        
        Public Property CompanyID() As String
            Get
                Return Me.companyIDField
            End Get
            Set
                Me.companyIDField = value
                Me.RaisePropertyChanged("CompanyID")
            End Set
        End Property
        
        Public Property PCID() As String
            Get
                Return Me.pCIDField
            End Get
            Set
                Me.pCIDField = value
                Me.RaisePropertyChanged("PCID")
            End Set
        End Property
        
        Public Property EXPDate() As String
            Get
                Return Me.eXPDateField
            End Get
            Set
                Me.eXPDateField = value
                Me.RaisePropertyChanged("EXPDate")
            End Set
        End Property
        
        Public Property LTYPE() As Integer
            Get
                Return Me.lTYPEField
            End Get
            Set
                Me.lTYPEField = value
                Me.RaisePropertyChanged("LTYPE")
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
                Me.RaisePropertyChanged("UserName")
            End Set
        End Property
        
        Public Property UserEmail() As String
            Get
                Return Me.userEmailField
            End Get
            Set
                Me.userEmailField = value
                Me.RaisePropertyChanged("UserEmail")
            End Set
        End Property
        
        Public Property UserPhone() As String
            Get
                Return Me.userPhoneField
            End Get
            Set
                Me.userPhoneField = value
                Me.RaisePropertyChanged("UserPhone")
            End Set
        End Property
        
        Public Property RequestState() As String
            Get
                Return Me.requestStateField
            End Get
            Set
                Me.requestStateField = value
                Me.RaisePropertyChanged("RequestState")
            End Set
        End Property
        
        Public Property RequestDate() As String
            Get
                Return Me.requestDateField
            End Get
            Set
                Me.requestDateField = value
                Me.RaisePropertyChanged("RequestDate")
            End Set
        End Property
        
        Public Property PCinfo() As String
            Get
                Return Me.pCinfoField
            End Get
            Set
                Me.pCinfoField = value
                Me.RaisePropertyChanged("PCinfo")
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
                Me.RaisePropertyChanged("CompanyName")
            End Set
        End Property
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
                Me.RaisePropertyChanged("ContactName")
            End Set
        End Property
        
        Public Property ContactEmail() As String
            Get
                Return Me.contactEmailField
            End Get
            Set
                Me.contactEmailField = value
                Me.RaisePropertyChanged("ContactEmail")
            End Set
        End Property
        
        Public Property CompanyInfo() As String
            Get
                Return Me.companyInfoField
            End Get
            Set
                Me.companyInfoField = value
                ' Last of the fifteen setters. Each one notifies under its own property name, so a
                ' listener can tell which member changed.
                Me.RaisePropertyChanged("CompanyInfo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as UsrCrd. If nothing has subscribed, assigning
            ' CompanyInfo or any other member raises no notification at all.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
