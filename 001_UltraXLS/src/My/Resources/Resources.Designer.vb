Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Public Class Images
        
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
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UltraXLS.Images", GetType(Images).Assembly)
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
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public Shared ReadOnly Property _Error() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_Error", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Add() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Add", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property AddField() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AddField", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Calendar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Calendar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property CalendarSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CalendarSmall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property CleanBackground() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CleanBackground", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Delete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property DelField() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DelField", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property DownField() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DownField", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Edit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Expand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Expand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property IncreaseLevel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IncreaseLevel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property KeyField() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeyField", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Links() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Links", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property LinksSmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LinksSmall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property LoverLevel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LoverLevel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Reference() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Reference", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Resource() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Resource", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Responsible() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Responsible", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Scheme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Scheme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Settings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Settings", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Table() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Table", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property Turn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Turn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Public Shared ReadOnly Property UpField() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UpField", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Имеет строгую типизацию ресурс-класса для поиска локализованных строк и т.д.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UltraXLS.Strings", GetType(Strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Перезаписывает свойство CurrentUICulture текущего потока для всех
        '''  обращений к ресурсу с помощью этого класса ресурса со строгой типизацией.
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
        
        Friend Shared ReadOnly Property FormEditor_Edit() As String
            Get
                Return ResourceManager.GetString("FormEditor_Edit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormEditor_New() As String
            Get
                Return ResourceManager.GetString("FormEditor_New", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LicenseExpired() As String
            Get
                Return ResourceManager.GetString("LicenseExpired", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LinksEditor_CreateLink() As String
            Get
                Return ResourceManager.GetString("LinksEditor_CreateLink", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LinksEditor_EditLink() As String
            Get
                Return ResourceManager.GetString("LinksEditor_EditLink", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProjectName() As String
            Get
                Return ResourceManager.GetString("ProjectName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_CreateScheme() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_CreateScheme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_EditScheme() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_EditScheme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_NewView() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_NewView", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_NewViewMd() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_NewViewMd", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditorMd_CreateScheme() As String
            Get
                Return ResourceManager.GetString("SchemeEditorMd_CreateScheme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditorMd_EditScheme() As String
            Get
                Return ResourceManager.GetString("SchemeEditorMd_EditScheme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditorControl_Init_NewTableEn() As String
            Get
                Return ResourceManager.GetString("TableEditorControl_Init_NewTableEn", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditorControl_TableCreate() As String
            Get
                Return ResourceManager.GetString("TableEditorControl_TableCreate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditorControl_TableEdit() As String
            Get
                Return ResourceManager.GetString("TableEditorControl_TableEdit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableTimeScaleEditor() As String
            Get
                Return ResourceManager.GetString("TableTimeScaleEditor", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Имеет строгую типизацию ресурс-класса для поиска локализованных строк и т.д.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Warning
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Возвращает кэшированный экземпляр ResourceManager, использованный этим классом.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UltraXLS.Warning", GetType(Warning).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Перезаписывает свойство CurrentUICulture текущего потока для всех
        '''  обращений к ресурсу с помощью этого класса ресурса со строгой типизацией.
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
        
        Friend Shared ReadOnly Property CloseFreeUltra() As String
            Get
                Return ResourceManager.GetString("CloseFreeUltra", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeleteConfirm() As String
            Get
                Return ResourceManager.GetString("DeleteConfirm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FieldEmpty() As String
            Get
                Return ResourceManager.GetString("FieldEmpty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FieldIsExist() As String
            Get
                Return ResourceManager.GetString("FieldIsExist", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FieldName() As String
            Get
                Return ResourceManager.GetString("FieldName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormEditor_NameEmpty() As String
            Get
                Return ResourceManager.GetString("FormEditor_NameEmpty", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormEditor_SchemeCount() As String
            Get
                Return ResourceManager.GetString("FormEditor_SchemeCount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormEditor_UserCount() As String
            Get
                Return ResourceManager.GetString("FormEditor_UserCount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormManagerControl_TaskNotFound() As String
            Get
                Return ResourceManager.GetString("FormManagerControl_TaskNotFound", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeCheckScript() As String
            Get
                Return ResourceManager.GetString("SchemeCheckScript", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_ChangingTables() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_ChangingTables", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_FieldNotSelected() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_FieldNotSelected", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_FiledCount() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_FiledCount", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditor_FiledCountAndKey() As String
            Get
                Return ResourceManager.GetString("SchemeEditor_FiledCountAndKey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeEditorMD_NotLinksTable() As String
            Get
                Return ResourceManager.GetString("SchemeEditorMD_NotLinksTable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeFieldControl_NotRefView() As String
            Get
                Return ResourceManager.GetString("SchemeFieldControl_NotRefView", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeFieldControl_OneRefView() As String
            Get
                Return ResourceManager.GetString("SchemeFieldControl_OneRefView", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeSecurity_Exists() As String
            Get
                Return ResourceManager.GetString("SchemeSecurity_Exists", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeSecurity_Role() As String
            Get
                Return ResourceManager.GetString("SchemeSecurity_Role", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeSecurity_SelectRoleUser() As String
            Get
                Return ResourceManager.GetString("SchemeSecurity_SelectRoleUser", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SchemeSecurity_User() As String
            Get
                Return ResourceManager.GetString("SchemeSecurity_User", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SysFieldName() As String
            Get
                Return ResourceManager.GetString("SysFieldName", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SaveTable() As String
            Get
                Return ResourceManager.GetString("TableEditor_SaveTable", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetKeyInRef() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetKeyInRef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetKeyInRes() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetKeyInRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetKeyInRespons() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetKeyInRespons", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResInKey() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResInKey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResInRef() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResInRef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResInRespons() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResInRespons", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResponsInKey() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResponsInKey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResponsInRef() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResponsInRef", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableEditor_SetResponsInRes() As String
            Get
                Return ResourceManager.GetString("TableEditor_SetResponsInRes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableKeyNotSet() As String
            Get
                Return ResourceManager.GetString("TableKeyNotSet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableSetKey() As String
            Get
                Return ResourceManager.GetString("TableSetKey", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TableSysSqlField() As String
            Get
                Return ResourceManager.GetString("TableSysSqlField", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
