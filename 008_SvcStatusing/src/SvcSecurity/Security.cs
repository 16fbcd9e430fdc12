namespace SvcSecurity {
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://schemas.microsoft.com/office/project/server/webservices/Security/", ConfigurationName="SvcSecurity.Security")]
    public interface Security {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadTemplateList", ReplyAction="*")]
        SecurityTemplatesDataSet ReadTemplateList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/SetTemplates", ReplyAction="*")]
        void SetTemplates(SecurityTemplatesDataSet templates);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CreateTemplates", ReplyAction="*")]
        void CreateTemplates(SecurityTemplatesDataSet templates);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/DeleteTemplates", ReplyAction="*")]
        void DeleteTemplates(System.Guid[] templateUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadPermissionMode", ReplyAction="*")]
        PermissionMode ReadPermissionMode();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserGlobalPermission", ReplyAction="*")]
        bool CheckUserGlobalPermission(System.Guid globalPermissionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserGlobalPermissions", ReplyAction="*")]
        bool[] CheckUserGlobalPermissions(System.Guid[] globalPermissionUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserObjectPermission", ReplyAction="*")]
        bool CheckUserObjectPermission(System.Guid objectUid, System.Guid objectTypeUid, System.Guid categoryPermissionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserObjectPermissions", ReplyAction="*")]
        bool[] CheckUserObjectPermissions(System.Guid objectUid, System.Guid objectTypeUid, System.Guid[] categoryPermissionUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserProjectPermission", ReplyAction="*")]
        bool CheckUserProjectPermission(System.Guid projectUid, System.Guid categoryPermissionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserProjectPermissions", ReplyAction="*")]
        bool[] CheckUserProjectPermissions(System.Guid projectUid, System.Guid[] categoryPermissionUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserResourcePermission", ReplyAction="*")]
        bool CheckUserResourcePermission(System.Guid resourceUid, System.Guid categoryPermissionUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CheckUserResourcePermissions", ReplyAction="*")]
        bool[] CheckUserResourcePermissions(System.Guid resourceUid, System.Guid[] categoryPermissionUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/SetGroups", ReplyAction="*")]
        void SetGroups(SecurityGroupsDataSet group);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CreateGroups", ReplyAction="*")]
        void CreateGroups(SecurityGroupsDataSet groups);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadGroup", ReplyAction="*")]
        SecurityGroupsDataSet ReadGroup(System.Guid groupUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadGroupList", ReplyAction="*")]
        SecurityGroupsDataSet ReadGroupList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/DeleteGroups", ReplyAction="*")]
        void DeleteGroups(System.Guid[] groupUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CreateCategories", ReplyAction="*")]
        void CreateCategories(SecurityCategoriesDataSet categories);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/SetCategories", ReplyAction="*")]
        void SetCategories(SecurityCategoriesDataSet categories);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadCategory", ReplyAction="*")]
        SecurityCategoriesDataSet ReadCategory(System.Guid categoryUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadCategoryList", ReplyAction="*")]
        SecurityCategoriesDataSet ReadCategoryList();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadGlobalPermissions", ReplyAction="*")]
        PermissionDataSet ReadGlobalPermissions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadCategoryPermissions", ReplyAction="*")]
        PermissionDataSet ReadCategoryPermissions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/DeleteCategories", ReplyAction="*")]
        void DeleteCategories(System.Guid[] categoryUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/CreateProjectCategories", ReplyAction="*")]
        void CreateProjectCategories(SecurityProjectCategoriesDataSet categories);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/UpdateProjectCategories", ReplyAction="*")]
        void UpdateProjectCategories(SecurityProjectCategoriesDataSet categories);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/DeleteProjectCategories", ReplyAction="*")]
        void DeleteProjectCategories(System.Guid[] projUids);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadProjectCategory", ReplyAction="*")]
        SecurityProjectCategoriesDataSet ReadProjectCategory(System.Guid projUid);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadProjectCategoryPermissionsAll", ReplyAction="*")]
        PermissionDataSet ReadProjectCategoryPermissionsAll();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadOrganizationalPermissions", ReplyAction="*")]
        SecurityOrganizationalPermissionsDataSet ReadOrganizationalPermissions();
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/UpdateOrganizationalPermissions", ReplyAction="*")]
        void UpdateOrganizationalPermissions(SecurityOrganizationalPermissionsDataSet permissions);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://schemas.microsoft.com/office/project/server/webservices/Security/ReadTemplate", ReplyAction="*")]
        SecurityTemplatesDataSet ReadTemplate(System.Guid templateUid);
    }
}
