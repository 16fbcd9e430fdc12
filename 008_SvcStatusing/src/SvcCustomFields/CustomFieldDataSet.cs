namespace SvcCustomFields {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [System.Xml.Serialization.XmlRootAttribute("CustomFieldDataSet")]
    [System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class CustomFieldDataSet : System.Data.DataSet {
        
        private CustomFieldsDataTable tableCustomFields;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public CustomFieldDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public CustomFieldsDataTable CustomFields {
            get {
                return this.tableCustomFields;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            CustomFieldDataSet cln = ((CustomFieldDataSet)(base.Clone()));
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
            this.tableCustomFields = ((CustomFieldsDataTable)(base.Tables["CustomFields"]));
            if ((this.tableCustomFields != null)) {
                this.tableCustomFields.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "CustomFieldDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/CustomFieldDataSet/";
            this.EnforceConstraints = true;
            this.tableCustomFields = new CustomFieldsDataTable();
            base.Tables.Add(this.tableCustomFields);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            CustomFieldDataSet ds = new CustomFieldDataSet();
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
        
        public partial class CustomFieldsDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnMD_PROP_UID;
            private System.Data.DataColumn columnMD_PROP_ID;
            private System.Data.DataColumn columnMD_ENT_TYPE_UID;
            private System.Data.DataColumn columnMD_PROP_NAME;
            private System.Data.DataColumn columnMD_LOOKUP_TABLE_UID;
            private System.Data.DataColumn columnMD_PROP_IS_REQUIRED;
            private System.Data.DataColumn columnMD_AGGREGATION_TYPE_ENUM;
            private System.Data.DataColumn columnMD_PROP_TYPE_ENUM;
            private System.Data.DataColumn columnMD_PROP_DEFAULT_VALUE;
            private System.Data.DataColumn columnMD_PROP_IS_LEAF_NODE_ONLY;
            private System.Data.DataColumn columnMD_PROP_ROLLDOWN_TO_ASSN;
            private System.Data.DataColumn columnMD_PROP_DESCRIPTION;
            private System.Data.DataColumn columnMD_PROP_CHECKOUTBY;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public CustomFieldsDataTable() {
                this.TableName = "CustomFields";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_UIDColumn {
                get {
                    return this.columnMD_PROP_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_IDColumn {
                get {
                    return this.columnMD_PROP_ID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_ENT_TYPE_UIDColumn {
                get {
                    return this.columnMD_ENT_TYPE_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_NAMEColumn {
                get {
                    return this.columnMD_PROP_NAME;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_LOOKUP_TABLE_UIDColumn {
                get {
                    return this.columnMD_LOOKUP_TABLE_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_IS_REQUIREDColumn {
                get {
                    return this.columnMD_PROP_IS_REQUIRED;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_AGGREGATION_TYPE_ENUMColumn {
                get {
                    return this.columnMD_AGGREGATION_TYPE_ENUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_TYPE_ENUMColumn {
                get {
                    return this.columnMD_PROP_TYPE_ENUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_DEFAULT_VALUEColumn {
                get {
                    return this.columnMD_PROP_DEFAULT_VALUE;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_IS_LEAF_NODE_ONLYColumn {
                get {
                    return this.columnMD_PROP_IS_LEAF_NODE_ONLY;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_ROLLDOWN_TO_ASSNColumn {
                get {
                    return this.columnMD_PROP_ROLLDOWN_TO_ASSN;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_DESCRIPTIONColumn {
                get {
                    return this.columnMD_PROP_DESCRIPTION;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn MD_PROP_CHECKOUTBYColumn {
                get {
                    return this.columnMD_PROP_CHECKOUTBY;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddCustomFieldsRow(CustomFieldsRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                CustomFieldsDataTable cln = ((CustomFieldsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new CustomFieldsDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnMD_PROP_UID = base.Columns["MD_PROP_UID"];
                this.columnMD_PROP_ID = base.Columns["MD_PROP_ID"];
                this.columnMD_ENT_TYPE_UID = base.Columns["MD_ENT_TYPE_UID"];
                this.columnMD_PROP_NAME = base.Columns["MD_PROP_NAME"];
                this.columnMD_LOOKUP_TABLE_UID = base.Columns["MD_LOOKUP_TABLE_UID"];
                this.columnMD_PROP_IS_REQUIRED = base.Columns["MD_PROP_IS_REQUIRED"];
                this.columnMD_AGGREGATION_TYPE_ENUM = base.Columns["MD_AGGREGATION_TYPE_ENUM"];
                this.columnMD_PROP_TYPE_ENUM = base.Columns["MD_PROP_TYPE_ENUM"];
                this.columnMD_PROP_DEFAULT_VALUE = base.Columns["MD_PROP_DEFAULT_VALUE"];
                this.columnMD_PROP_IS_LEAF_NODE_ONLY = base.Columns["MD_PROP_IS_LEAF_NODE_ONLY"];
                this.columnMD_PROP_ROLLDOWN_TO_ASSN = base.Columns["MD_PROP_ROLLDOWN_TO_ASSN"];
                this.columnMD_PROP_DESCRIPTION = base.Columns["MD_PROP_DESCRIPTION"];
                this.columnMD_PROP_CHECKOUTBY = base.Columns["MD_PROP_CHECKOUTBY"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnMD_PROP_UID = new System.Data.DataColumn("MD_PROP_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_UID);
                this.columnMD_PROP_ID = new System.Data.DataColumn("MD_PROP_ID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_ID);
                this.columnMD_ENT_TYPE_UID = new System.Data.DataColumn("MD_ENT_TYPE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_ENT_TYPE_UID);
                this.columnMD_PROP_NAME = new System.Data.DataColumn("MD_PROP_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_NAME);
                this.columnMD_LOOKUP_TABLE_UID = new System.Data.DataColumn("MD_LOOKUP_TABLE_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_LOOKUP_TABLE_UID);
                this.columnMD_PROP_IS_REQUIRED = new System.Data.DataColumn("MD_PROP_IS_REQUIRED", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_IS_REQUIRED);
                this.columnMD_AGGREGATION_TYPE_ENUM = new System.Data.DataColumn("MD_AGGREGATION_TYPE_ENUM", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_AGGREGATION_TYPE_ENUM);
                this.columnMD_PROP_TYPE_ENUM = new System.Data.DataColumn("MD_PROP_TYPE_ENUM", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_TYPE_ENUM);
                this.columnMD_PROP_DEFAULT_VALUE = new System.Data.DataColumn("MD_PROP_DEFAULT_VALUE", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_DEFAULT_VALUE);
                this.columnMD_PROP_IS_LEAF_NODE_ONLY = new System.Data.DataColumn("MD_PROP_IS_LEAF_NODE_ONLY", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_IS_LEAF_NODE_ONLY);
                this.columnMD_PROP_ROLLDOWN_TO_ASSN = new System.Data.DataColumn("MD_PROP_ROLLDOWN_TO_ASSN", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_ROLLDOWN_TO_ASSN);
                this.columnMD_PROP_DESCRIPTION = new System.Data.DataColumn("MD_PROP_DESCRIPTION", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_DESCRIPTION);
                this.columnMD_PROP_CHECKOUTBY = new System.Data.DataColumn("MD_PROP_CHECKOUTBY", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnMD_PROP_CHECKOUTBY);
                this.Constraints.Add(new System.Data.UniqueConstraint("CustomFieldsKey", new System.Data.DataColumn[] {
                        this.columnMD_PROP_UID}, true));
                this.columnMD_PROP_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public CustomFieldsRow NewCustomFieldsRow() {
                return ((CustomFieldsRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new CustomFieldsRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(CustomFieldsRow);
            }
        }
        
        public partial class CustomFieldsRow : System.Data.DataRow {
            
            private CustomFieldsDataTable tableCustomFields;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal CustomFieldsRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableCustomFields = ((CustomFieldsDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid MD_PROP_UID {
                get {
                    return ((System.Guid)(this[this.tableCustomFields.MD_PROP_UIDColumn]));
                }
                set {
                    this[this.tableCustomFields.MD_PROP_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid MD_ENT_TYPE_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableCustomFields.MD_ENT_TYPE_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_ENT_TYPE_UID\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_ENT_TYPE_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string MD_PROP_NAME {
                get {
                    try {
                        return ((string)(this[this.tableCustomFields.MD_PROP_NAMEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_NAME\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_NAMEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid MD_LOOKUP_TABLE_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_LOOKUP_TABLE_UID\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public bool MD_PROP_IS_REQUIRED {
                get {
                    try {
                        return ((bool)(this[this.tableCustomFields.MD_PROP_IS_REQUIREDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_IS_REQUIRED\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_IS_REQUIREDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte MD_AGGREGATION_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_AGGREGATION_TYPE_ENUM\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_AGGREGATION_TYPE_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte MD_PROP_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableCustomFields.MD_PROP_TYPE_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_TYPE_ENUM\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_TYPE_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid MD_PROP_DEFAULT_VALUE {
                get {
                    try {
                        return ((System.Guid)(this[this.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_DEFAULT_VALUE\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public bool MD_PROP_IS_LEAF_NODE_ONLY {
                get {
                    try {
                        return ((bool)(this[this.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_IS_LEAF_NODE_ONLY\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_IS_LEAF_NODE_ONLYColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public bool MD_PROP_ROLLDOWN_TO_ASSN {
                get {
                    try {
                        return ((bool)(this[this.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_ROLLDOWN_TO_ASSN\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_ROLLDOWN_TO_ASSNColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string MD_PROP_DESCRIPTION {
                get {
                    try {
                        return ((string)(this[this.tableCustomFields.MD_PROP_DESCRIPTIONColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'MD_PROP_DESCRIPTION\' in table \'CustomFields\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableCustomFields.MD_PROP_DESCRIPTIONColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void SetMD_LOOKUP_TABLE_UIDNull() {
                this[this.tableCustomFields.MD_LOOKUP_TABLE_UIDColumn] = System.Convert.DBNull;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void SetMD_PROP_DEFAULT_VALUENull() {
                this[this.tableCustomFields.MD_PROP_DEFAULT_VALUEColumn] = System.Convert.DBNull;
            }
        }
    }
}
