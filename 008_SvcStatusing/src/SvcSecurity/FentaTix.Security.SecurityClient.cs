namespace SvcSecurity {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    public class SecurityClient : System.ServiceModel.ClientBase<Security>, Security {
        public SecurityClient() {
        }
        public SecurityClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        public SecurityClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        public SecurityClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        public SecurityClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public SecurityTemplatesDataSet ReadTemplateList() {
            return base.Channel.ReadTemplateList();
        }
        
        public void SetTemplates(SecurityTemplatesDataSet templates) {
            base.Channel.SetTemplates(templates);
        }
        
        public void CreateTemplates(SecurityTemplatesDataSet templates) {
            base.Channel.CreateTemplates(templates);
        }
        
        public void DeleteTemplates(System.Guid[] templateUids) {
            base.Channel.DeleteTemplates(templateUids);
        }

        public PermissionMode ReadPermissionMode() {
            return base.Channel.ReadPermissionMode();
        }
        
        public bool CheckUserGlobalPermission(System.Guid globalPermissionUid) {
            return base.Channel.CheckUserGlobalPermission(globalPermissionUid);
        }
        
        public bool[] CheckUserGlobalPermissions(System.Guid[] globalPermissionUids) {
            return base.Channel.CheckUserGlobalPermissions(globalPermissionUids);
        }
        
        public bool CheckUserObjectPermission(System.Guid objectUid, System.Guid objectTypeUid, System.Guid categoryPermissionUid) {
            return base.Channel.CheckUserObjectPermission(objectUid, objectTypeUid, categoryPermissionUid);
        }
        
        public bool[] CheckUserObjectPermissions(System.Guid objectUid, System.Guid objectTypeUid, System.Guid[] categoryPermissionUids) {
            return base.Channel.CheckUserObjectPermissions(objectUid, objectTypeUid, categoryPermissionUids);
        }
        
        public bool CheckUserProjectPermission(System.Guid projectUid, System.Guid categoryPermissionUid) {
            return base.Channel.CheckUserProjectPermission(projectUid, categoryPermissionUid);
        }
        
        public bool[] CheckUserProjectPermissions(System.Guid projectUid, System.Guid[] categoryPermissionUids) {
            return base.Channel.CheckUserProjectPermissions(projectUid, categoryPermissionUids);
        }
        
        public bool CheckUserResourcePermission(System.Guid resourceUid, System.Guid categoryPermissionUid) {
            return base.Channel.CheckUserResourcePermission(resourceUid, categoryPermissionUid);
        }
        
        public bool[] CheckUserResourcePermissions(System.Guid resourceUid, System.Guid[] categoryPermissionUids) {
            return base.Channel.CheckUserResourcePermissions(resourceUid, categoryPermissionUids);
        }
        
        public void SetGroups(SecurityGroupsDataSet group) {
            base.Channel.SetGroups(group);
        }
        
        public void CreateGroups(SecurityGroupsDataSet groups) {
            base.Channel.CreateGroups(groups);
        }
        
        public SecurityGroupsDataSet ReadGroup(System.Guid groupUid) {
            return base.Channel.ReadGroup(groupUid);
        }
        
        public SecurityGroupsDataSet ReadGroupList() {
            return base.Channel.ReadGroupList();
        }

        public void DeleteGroups(System.Guid[] groupUids) {
            base.Channel.DeleteGroups(groupUids);
        }
        
        public void CreateCategories(SecurityCategoriesDataSet categories) {
            base.Channel.CreateCategories(categories);
        }
        
        public void SetCategories(SecurityCategoriesDataSet categories) {
            base.Channel.SetCategories(categories);
        }
        
        public SecurityCategoriesDataSet ReadCategory(System.Guid categoryUid) {
            return base.Channel.ReadCategory(categoryUid);
        }
        
        public SecurityCategoriesDataSet ReadCategoryList() {
            return base.Channel.ReadCategoryList();
        }
        
        public PermissionDataSet ReadGlobalPermissions() {
            return base.Channel.ReadGlobalPermissions();
        }
        
        public PermissionDataSet ReadCategoryPermissions() {
            return base.Channel.ReadCategoryPermissions();
        }

        public void DeleteCategories(System.Guid[] categoryUids) {
            base.Channel.DeleteCategories(categoryUids);
        }

        public void CreateProjectCategories(SecurityProjectCategoriesDataSet categories) {
            base.Channel.CreateProjectCategories(categories);
        }
        
        public void UpdateProjectCategories(SecurityProjectCategoriesDataSet categories) {
            base.Channel.UpdateProjectCategories(categories);
        }
        
        public void DeleteProjectCategories(System.Guid[] projUids) {
            base.Channel.DeleteProjectCategories(projUids);
        }
        
        public SecurityProjectCategoriesDataSet ReadProjectCategory(System.Guid projUid) {
            return base.Channel.ReadProjectCategory(projUid);
        }
        
        public PermissionDataSet ReadProjectCategoryPermissionsAll() {
            return base.Channel.ReadProjectCategoryPermissionsAll();
        }
        
        public SecurityOrganizationalPermissionsDataSet ReadOrganizationalPermissions() {
            return base.Channel.ReadOrganizationalPermissions();
        }
        
        public void UpdateOrganizationalPermissions(SecurityOrganizationalPermissionsDataSet permissions) {
            base.Channel.UpdateOrganizationalPermissions(permissions);
        }
        
        public SecurityTemplatesDataSet ReadTemplate(System.Guid templateUid) {
            return base.Channel.ReadTemplate(templateUid);
        }
    }
}
