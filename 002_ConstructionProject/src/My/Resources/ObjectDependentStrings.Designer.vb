Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, used for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ObjectDependentStrings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ConstructionProject.ObjectDependentStrings", GetType(ObjectDependentStrings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property DeadlineTaskName_default() As String
            Get
                Return ResourceManager.GetString("DeadlineTaskName_default", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_Budget() As String
            Get
                Return ResourceManager.GetString("DLV_Budget", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_Deadline() As String
            Get
                Return ResourceManager.GetString("DLV_Deadline", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DLV_Work() As String
            Get
                Return ResourceManager.GetString("DLV_Work", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Implementation_task_name() As String
            Get
                Return ResourceManager.GetString("Implementation_task_name", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property localCopyesOfEnterpriseFieldsManager() As String
            Get
                Return ResourceManager.GetString("localCopyesOfEnterpriseFieldsManager", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property localCopyesOfEnterpriseResFieldsManager() As String
            Get
                Return ResourceManager.GetString("localCopyesOfEnterpriseResFieldsManager", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ltMultiRes() As String
            Get
                Return ResourceManager.GetString("ltMultiRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Main_task_in_template() As String
            Get
                Return ResourceManager.GetString("Main_task_in_template", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property notDefined() As String
            Get
                Return ResourceManager.GetString("notDefined", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NSubProjMask() As String
            Get
                Return ResourceManager.GetString("NSubProjMask", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property program() As String
            Get
                Return ResourceManager.GetString("program", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property resMove_Default() As String
            Get
                Return ResourceManager.GetString("resMove_Default", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property resTransferProjName() As String
            Get
                Return ResourceManager.GetString("resTransferProjName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property settingsLocation() As String
            Get
                Return ResourceManager.GetString("settingsLocation", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_CUMRES_RESNAME_MONEY() As String
            Get
                Return ResourceManager.GetString("TP_CUMRES_RESNAME_MONEY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_CUMRES_TASKNAME_ASSETS() As String
            Get
                Return ResourceManager.GetString("TP_CUMRES_TASKNAME_ASSETS", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_CUMRES_TASKNAME_MONEY() As String
            Get
                Return ResourceManager.GetString("TP_CUMRES_TASKNAME_MONEY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_CUMRES_TASKNAME_TOTAL() As String
            Get
                Return ResourceManager.GetString("TP_CUMRES_TASKNAME_TOTAL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_CORRCOEFF() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_CORRCOEFF", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_EQUIPMENT() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_EQUIPMENT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_MACHINERY() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_MACHINERY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_MACHINISTSALARY() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_MACHINISTSALARY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_MATERIAL() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_MATERIAL", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_MULTIRES() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_MULTIRES", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_RESGROUP_SALARY() As String
            Get
                Return ResourceManager.GetString("TP_RESGROUP_SALARY", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_TASKTYPE_GROUP() As String
            Get
                Return ResourceManager.GetString("TP_TASKTYPE_GROUP", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_TASKTYPE_IN() As String
            Get
                Return ResourceManager.GetString("TP_TASKTYPE_IN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_TASKTYPE_MAIN() As String
            Get
                Return ResourceManager.GetString("TP_TASKTYPE_MAIN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TP_TASKTYPE_OUT() As String
            Get
                Return ResourceManager.GetString("TP_TASKTYPE_OUT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property workVolResName() As String
            Get
                Return ResourceManager.GetString("workVolResName", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
