namespace SvcResource {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [System.Xml.Serialization.XmlRootAttribute("ResourceDataSet")]
    [System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class ResourceDataSet : System.Data.DataSet {
        
        private ResourcesDataTable tableResources;
        
        private ResourceCustomFieldsDataTable tableResourceCustomFields;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public ResourceDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ResourcesDataTable Resources {
            get {
                return this.tableResources;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public ResourceCustomFieldsDataTable ResourceCustomFields {
            get {
                return this.tableResourceCustomFields;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            ResourceDataSet cln = ((ResourceDataSet)(base.Clone()));
            cln.InitVars();
            return cln;
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        protected override void ReadXmlSerializable(System.Xml.XmlReader reader) {
            this.Clear();
            this.ReadXml(reader);
            this.InitVars();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        protected override System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            System.IO.MemoryStream stream = new System.IO.MemoryStream();
            this.WriteXmlSchema(new System.Xml.XmlTextWriter(stream, null));
            stream.Position = 0;
            return System.Xml.Schema.XmlSchema.Read(new System.Xml.XmlTextReader(stream), null);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        internal void InitVars() {
            this.tableResources = ((ResourcesDataTable)(base.Tables["Resources"]));
            if ((this.tableResources != null)) {
                this.tableResources.InitVars();
            }
            this.tableResourceCustomFields = ((ResourceCustomFieldsDataTable)(base.Tables["ResourceCustomFields"]));
            if ((this.tableResourceCustomFields != null)) {
                this.tableResourceCustomFields.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "ResourceDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/ResourceDataSet/";
            this.EnforceConstraints = true;
            this.tableResources = new ResourcesDataTable();
            base.Tables.Add(this.tableResources);
            this.tableResourceCustomFields = new ResourceCustomFieldsDataTable();
            base.Tables.Add(this.tableResourceCustomFields);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            ResourceDataSet ds = new ResourceDataSet();
            System.Xml.Schema.XmlSchemaComplexType type = new System.Xml.Schema.XmlSchemaComplexType();
            System.Xml.Schema.XmlSchemaSequence sequence = new System.Xml.Schema.XmlSchemaSequence();
            System.Xml.Schema.XmlSchemaAny any = new System.Xml.Schema.XmlSchemaAny();
            any.Namespace = ds.Namespace;
            sequence.Items.Add(any);
            type.Particle = sequence;
            System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
            if (!xs.Contains(dsSchema.TargetNamespace)) {
                xs.Add(dsSchema);
            }
            return type;
        }
        
        public partial class ResourcesDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnRES_UID;
            private System.Data.DataColumn columnRES_ID;
            private System.Data.DataColumn columnRES_TYPE;
            private System.Data.DataColumn columnRES_NAME;
            private System.Data.DataColumn columnRES_INITIALS;
            private System.Data.DataColumn columnRES_MATERIAL_LABEL;
            private System.Data.DataColumn columnRES_IS_WINDOWS_USER;
            private System.Data.DataColumn columnRES_CODE;
            private System.Data.DataColumn columnRES_IS_TEAM;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ResourcesDataTable() {
                this.TableName = "Resources";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_UIDColumn {
                get {
                    return this.columnRES_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_IDColumn {
                get {
                    return this.columnRES_ID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_TYPEColumn {
                get {
                    return this.columnRES_TYPE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_NAMEColumn {
                get {
                    return this.columnRES_NAME;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_INITIALSColumn {
                get {
                    return this.columnRES_INITIALS;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_MATERIAL_LABELColumn {
                get {
                    return this.columnRES_MATERIAL_LABEL;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_IS_WINDOWS_USERColumn {
                get {
                    return this.columnRES_IS_WINDOWS_USER;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_CODEColumn {
                get {
                    return this.columnRES_CODE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_IS_TEAMColumn {
                get {
                    return this.columnRES_IS_TEAM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddResourcesRow(ResourcesRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                ResourcesDataTable cln = ((ResourcesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new ResourcesDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnRES_UID = base.Columns["RES_UID"];
                this.columnRES_ID = base.Columns["RES_ID"];
                this.columnRES_TYPE = base.Columns["RES_TYPE"];
                this.columnRES_NAME = base.Columns["RES_NAME"];
                this.columnRES_INITIALS = base.Columns["RES_INITIALS"];
                this.columnRES_MATERIAL_LABEL = base.Columns["RES_MATERIAL_LABEL"];
                this.columnRES_IS_WINDOWS_USER = base.Columns["RES_IS_WINDOWS_USER"];
                this.columnRES_CODE = base.Columns["RES_CODE"];
                this.columnRES_IS_TEAM = base.Columns["RES_IS_TEAM"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnRES_UID = new System.Data.DataColumn("RES_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID);
                this.columnRES_ID = new System.Data.DataColumn("RES_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_ID);
                this.columnRES_TYPE = new System.Data.DataColumn("RES_TYPE", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_TYPE);
                this.columnRES_NAME = new System.Data.DataColumn("RES_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_NAME);
                this.columnRES_INITIALS = new System.Data.DataColumn("RES_INITIALS", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_INITIALS);
                this.columnRES_MATERIAL_LABEL = new System.Data.DataColumn("RES_MATERIAL_LABEL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_MATERIAL_LABEL);
                this.columnRES_IS_WINDOWS_USER = new System.Data.DataColumn("RES_IS_WINDOWS_USER", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_IS_WINDOWS_USER);
                this.columnRES_CODE = new System.Data.DataColumn("RES_CODE", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_CODE);
                this.columnRES_IS_TEAM = new System.Data.DataColumn("RES_IS_TEAM", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_IS_TEAM);
                this.Constraints.Add(new System.Data.UniqueConstraint("ResourcesKey", new System.Data.DataColumn[] {
                        this.columnRES_UID}, true));
                this.columnRES_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ResourcesRow NewResourcesRow() {
                return ((ResourcesRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new ResourcesRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(ResourcesRow);
            }
        }
        
        public partial class ResourcesRow : System.Data.DataRow {
            
            private ResourcesDataTable tableResources;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal ResourcesRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableResources = ((ResourcesDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid RES_UID {
                get {
                    return ((System.Guid)(this[this.tableResources.RES_UIDColumn]));
                }
                set {
                    this[this.tableResources.RES_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int RES_TYPE {
                get {
                    try {
                        return ((int)(this[this.tableResources.RES_TYPEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_TYPE\' in table \'Resources\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResources.RES_TYPEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string RES_NAME {
                get {
                    try {
                        return ((string)(this[this.tableResources.RES_NAMEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_NAME\' in table \'Resources\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResources.RES_NAMEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string RES_INITIALS {
                get {
                    try {
                        return ((string)(this[this.tableResources.RES_INITIALSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_INITIALS\' in table \'Resources\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResources.RES_INITIALSColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string RES_MATERIAL_LABEL {
                get {
                    try {
                        return ((string)(this[this.tableResources.RES_MATERIAL_LABELColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_MATERIAL_LABEL\' in table \'Resources\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResources.RES_MATERIAL_LABELColumn] = value;
                }
            }
        }
        
        public partial class ResourceCustomFieldsDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnCUSTOM_FIELD_UID;
            private System.Data.DataColumn columnRES_UID;
            private System.Data.DataColumn columnMD_PROP_UID;
            private System.Data.DataColumn columnFLAG_VALUE;
            private System.Data.DataColumn columnMD_PROP_NAME;
            private System.Data.DataColumn columnFIELD_TYPE_ENUM;
            private System.Data.DataColumn columnCODE_VALUE;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ResourceCustomFieldsDataTable() {
                this.TableName = "ResourceCustomFields";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn CUSTOM_FIELD_UIDColumn {
                get {
                    return this.columnCUSTOM_FIELD_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn RES_UIDColumn {
                get {
                    return this.columnRES_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_UIDColumn {
                get {
                    return this.columnMD_PROP_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn FLAG_VALUEColumn {
                get {
                    return this.columnFLAG_VALUE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_NAMEColumn {
                get {
                    return this.columnMD_PROP_NAME;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn FIELD_TYPE_ENUMColumn {
                get {
                    return this.columnFIELD_TYPE_ENUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn CODE_VALUEColumn {
                get {
                    return this.columnCODE_VALUE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddResourceCustomFieldsRow(ResourceCustomFieldsRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                ResourceCustomFieldsDataTable cln = ((ResourceCustomFieldsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new ResourceCustomFieldsDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnCUSTOM_FIELD_UID = base.Columns["CUSTOM_FIELD_UID"];
                this.columnRES_UID = base.Columns["RES_UID"];
                this.columnMD_PROP_UID = base.Columns["MD_PROP_UID"];
                this.columnFLAG_VALUE = base.Columns["FLAG_VALUE"];
                this.columnMD_PROP_NAME = base.Columns["MD_PROP_NAME"];
                this.columnFIELD_TYPE_ENUM = base.Columns["FIELD_TYPE_ENUM"];
                this.columnCODE_VALUE = base.Columns["CODE_VALUE"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnCUSTOM_FIELD_UID = new System.Data.DataColumn("CUSTOM_FIELD_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCUSTOM_FIELD_UID);
                this.columnRES_UID = new System.Data.DataColumn("RES_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnRES_UID);
                this.columnMD_PROP_UID = new System.Data.DataColumn("MD_PROP_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_UID);
                this.columnFLAG_VALUE = new System.Data.DataColumn("FLAG_VALUE", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnFLAG_VALUE);
                this.columnMD_PROP_NAME = new System.Data.DataColumn("MD_PROP_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_NAME);
                this.columnFIELD_TYPE_ENUM = new System.Data.DataColumn("FIELD_TYPE_ENUM", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnFIELD_TYPE_ENUM);
                this.columnCODE_VALUE = new System.Data.DataColumn("CODE_VALUE", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnCODE_VALUE);
                this.Constraints.Add(new System.Data.UniqueConstraint("ResourceCustomFieldsKey", new System.Data.DataColumn[] {
                        this.columnCUSTOM_FIELD_UID}, true));
                this.columnCUSTOM_FIELD_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public ResourceCustomFieldsRow NewResourceCustomFieldsRow() {
                return ((ResourceCustomFieldsRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new ResourceCustomFieldsRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(ResourceCustomFieldsRow);
            }
        }
        
        public partial class ResourceCustomFieldsRow : System.Data.DataRow {
            
            private ResourceCustomFieldsDataTable tableResourceCustomFields;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal ResourceCustomFieldsRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableResourceCustomFields = ((ResourceCustomFieldsDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid CUSTOM_FIELD_UID {
                get {
                    return ((System.Guid)(this[this.tableResourceCustomFields.CUSTOM_FIELD_UIDColumn]));
                }
                set {
                    this[this.tableResourceCustomFields.CUSTOM_FIELD_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid RES_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableResourceCustomFields.RES_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'RES_UID\' in table \'ResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResourceCustomFields.RES_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid MD_PROP_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableResourceCustomFields.MD_PROP_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_UID\' in table \'ResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResourceCustomFields.MD_PROP_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public bool FLAG_VALUE {
                get {
                    try {
                        return ((bool)(this[this.tableResourceCustomFields.FLAG_VALUEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'FLAG_VALUE\' in table \'ResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResourceCustomFields.FLAG_VALUEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte FIELD_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableResourceCustomFields.FIELD_TYPE_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'FIELD_TYPE_ENUM\' in table \'ResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResourceCustomFields.FIELD_TYPE_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid CODE_VALUE {
                get {
                    try {
                        return ((System.Guid)(this[this.tableResourceCustomFields.CODE_VALUEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'CODE_VALUE\' in table \'ResourceCustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableResourceCustomFields.CODE_VALUEColumn] = value;
                }
            }
        }
    }
}
