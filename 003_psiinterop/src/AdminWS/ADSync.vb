' Holds two settings records for directory synchronization, shaped for XML serialization under the
' Admin web service namespace. ADSyncERPSettings is tied to one directory group through its Guid
' and FQDN fields, and ADSyncGroupSettings has no group fields. Each class is a plain set of
' private backing fields behind public read/write properties. They hold no logic, no validation
' and no state shared between instances. XmlSerializer builds each object with the parameterless
' constructor and then fills it through the property setters, so the constructor must stay public
' and the setters must stay free of side effects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AdminWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Class ADSyncERPSettings
        
        ''' <summary>
        ''' Booleans start as False, so a fresh object reports scheduled updates off until a setter
        ''' or the serializer changes it.
        ''' </summary>
        Private scheduledUpdatesField As Boolean
        
        ''' <summary>
        ''' Starts at the enum's zero value. XmlSerializer writes enum values by member name.
        ''' </summary>
        Private statusField As ADSyncStatus
        
        ''' <summary>
        ''' Date is a value type, so an unset time is serialized as Date.MinValue rather than left
        ''' out.
        ''' </summary>
        Private lastUpdateTimeField As Date
        
        ''' <summary>
        ''' Starts as Guid.Empty and is written like any other Guid. Nothing checks that it matches
        ''' ADGroupFQDN.
        ''' </summary>
        Private aDGroupGuidField As System.Guid
        
        ''' <summary>
        ''' Starts as Nothing. With no IsNullable setting, XmlSerializer leaves the element out
        ''' while the value is Nothing.
        ''' </summary>
        Private aDGroupFQDNField As String
        
        ''' <summary>
        ''' Holds a bare count whose meaning depends on UpdateFrequencyUnit. Zero and negative
        ''' values are accepted as they stand.
        ''' </summary>
        Private updateFrequencyField As Integer
        
        Private updateFrequencyUnitField As ADSyncFrequencyUnit
        
        Private startUpdateTimeField As Date
        
        Private autoReactivateInactiveUsersField As Boolean
        
        '''<remarks/>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' XmlSerializer needs this public parameterless constructor to create instances during
            ' deserialization.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property ScheduledUpdates() As Boolean
            Get
                Return Me.scheduledUpdatesField
            End Get
            Set
                ' Setters store the value with no checks, so any combination of settings can be
                ' built or deserialized.
                Me.scheduledUpdatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As ADSyncStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdateTime() As Date
            Get
                Return Me.lastUpdateTimeField
            End Get
            Set
                Me.lastUpdateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ADGroupGuid() As System.Guid
            Get
                Return Me.aDGroupGuidField
            End Get
            Set
                ' ADGroupGuid and ADGroupFQDN are set independently, and no code keeps the two in
                ' step.
                Me.aDGroupGuidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ADGroupFQDN() As String
            Get
                Return Me.aDGroupFQDNField
            End Get
            Set
                Me.aDGroupFQDNField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdateFrequency() As Integer
            Get
                Return Me.updateFrequencyField
            End Get
            Set
                Me.updateFrequencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdateFrequencyUnit() As ADSyncFrequencyUnit
            Get
                Return Me.updateFrequencyUnitField
            End Get
            Set
                Me.updateFrequencyUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartUpdateTime() As Date
            Get
                Return Me.startUpdateTimeField
            End Get
            Set
                Me.startUpdateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoReactivateInactiveUsers() As Boolean
            Get
                Return Me.autoReactivateInactiveUsersField
            End Get
            Set
                Me.autoReactivateInactiveUsersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/office/project/server/webservices/Admin/")>  _
    Public Class ADSyncGroupSettings
        
        ''' <summary>
        ''' Repeats the ERP class's fields except ADGroupGuid and ADGroupFQDN. There is no common
        ''' base class, so a change to a shared field must be made in both classes.
        ''' </summary>
        Private scheduledUpdatesField As Boolean
        
        Private statusField As ADSyncStatus
        
        Private lastUpdateTimeField As Date
        
        Private updateFrequencyField As Integer
        
        Private updateFrequencyUnitField As ADSyncFrequencyUnit
        
        Private startUpdateTimeField As Date
        
        Private autoReactivateInactiveUsersField As Boolean
        
        '''<remarks/>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Kept public and parameterless for the same serializer requirement as the ERP class.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property ScheduledUpdates() As Boolean
            Get
                Return Me.scheduledUpdatesField
            End Get
            Set
                Me.scheduledUpdatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As ADSyncStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdateTime() As Date
            Get
                Return Me.lastUpdateTimeField
            End Get
            Set
                Me.lastUpdateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdateFrequency() As Integer
            Get
                Return Me.updateFrequencyField
            End Get
            Set
                Me.updateFrequencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdateFrequencyUnit() As ADSyncFrequencyUnit
            Get
                Return Me.updateFrequencyUnitField
            End Get
            Set
                Me.updateFrequencyUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartUpdateTime() As Date
            Get
                Return Me.startUpdateTimeField
            End Get
            Set
                Me.startUpdateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoReactivateInactiveUsers() As Boolean
            Get
                Return Me.autoReactivateInactiveUsersField
            End Get
            Set
                ' As in the other class, this is the last property. It starts False and is
                ' serialized as a plain boolean.
                Me.autoReactivateInactiveUsersField = value
            End Set
        End Property
    End Class
End Namespace
