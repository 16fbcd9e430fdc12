namespace SvcLookupTable {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [System.Xml.Serialization.XmlRootAttribute("LookupTableDataSet")]
    [System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class LookupTableDataSet : System.Data.DataSet {
        
        private LookupTablesDataTable tableLookupTables;
        
        private LookupTableMasksDataTable tableLookupTableMasks;
        
        private LookupTableTreesDataTable tableLookupTableTrees;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public LookupTableDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTablesDataTable LookupTables {
            get {
                return this.tableLookupTables;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTableMasksDataTable LookupTableMasks {
            get {
                return this.tableLookupTableMasks;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTableTreesDataTable LookupTableTrees {
            get {
                return this.tableLookupTableTrees;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            LookupTableDataSet cln = ((LookupTableDataSet)(base.Clone()));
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
            this.tableLookupTables = ((LookupTablesDataTable)(base.Tables["LookupTables"]));
            if ((this.tableLookupTables != null)) {
                this.tableLookupTables.InitVars();
            }
            this.tableLookupTableMasks = ((LookupTableMasksDataTable)(base.Tables["LookupTableMasks"]));
            if ((this.tableLookupTableMasks != null)) {
                this.tableLookupTableMasks.InitVars();
            }
            this.tableLookupTableTrees = ((LookupTableTreesDataTable)(base.Tables["LookupTableTrees"]));
            if ((this.tableLookupTableTrees != null)) {
                this.tableLookupTableTrees.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "LookupTableDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/LookupTableDataSet/";
            this.EnforceConstraints = true;
            this.tableLookupTables = new LookupTablesDataTable();
            base.Tables.Add(this.tableLookupTables);
            this.tableLookupTableMasks = new LookupTableMasksDataTable();
            base.Tables.Add(this.tableLookupTableMasks);
            this.tableLookupTableTrees = new LookupTableTreesDataTable();
            base.Tables.Add(this.tableLookupTableTrees);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            LookupTableDataSet ds = new LookupTableDataSet();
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
        
        public partial class LookupTablesDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_UID;
            private System.Data.DataColumn columnLT_NAME;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTablesDataTable() {
                this.TableName = "LookupTables";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_UIDColumn {
                get {
                    return this.columnLT_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_NAMEColumn {
                get {
                    return this.columnLT_NAME;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTablesRow this[int index] {
                get {
                    return ((LookupTablesRow)(this.Rows[index]));
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddLookupTablesRow(LookupTablesRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTablesDataTable cln = ((LookupTablesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTablesDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_UID = base.Columns["LT_UID"];
                this.columnLT_NAME = base.Columns["LT_NAME"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.columnLT_NAME = new System.Data.DataColumn("LT_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_NAME);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTablesKey", new System.Data.DataColumn[] {
                        this.columnLT_UID}, true));
                this.columnLT_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTablesRow NewLookupTablesRow() {
                return ((LookupTablesRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTablesRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTablesRow);
            }
        }
        
        public partial class LookupTablesRow : System.Data.DataRow {
            
            private LookupTablesDataTable tableLookupTables;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTablesRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTables = ((LookupTablesDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTables.LT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTables.LT_UIDColumn] = value;
                }
            }
        }
        
        public partial class LookupTableMasksDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_UID;
            private System.Data.DataColumn columnLT_MASK_STRUCT_LEVEL;
            private System.Data.DataColumn columnLT_MASK_STRUCT_TYPE_ENUM;
            private System.Data.DataColumn columnLT_MASK_STRUCT_LENGTH;
            private System.Data.DataColumn columnLT_MASK_VALUE_SEPARATOR;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMasksDataTable() {
                this.TableName = "LookupTableMasks";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_UIDColumn {
                get {
                    return this.columnLT_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_MASK_STRUCT_LEVELColumn {
                get {
                    return this.columnLT_MASK_STRUCT_LEVEL;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_MASK_STRUCT_TYPE_ENUMColumn {
                get {
                    return this.columnLT_MASK_STRUCT_TYPE_ENUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_MASK_STRUCT_LENGTHColumn {
                get {
                    return this.columnLT_MASK_STRUCT_LENGTH;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_MASK_VALUE_SEPARATORColumn {
                get {
                    return this.columnLT_MASK_VALUE_SEPARATOR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddLookupTableMasksRow(LookupTableMasksRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableMasksDataTable cln = ((LookupTableMasksDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableMasksDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_UID = base.Columns["LT_UID"];
                this.columnLT_MASK_STRUCT_LEVEL = base.Columns["LT_MASK_STRUCT_LEVEL"];
                this.columnLT_MASK_STRUCT_TYPE_ENUM = base.Columns["LT_MASK_STRUCT_TYPE_ENUM"];
                this.columnLT_MASK_STRUCT_LENGTH = base.Columns["LT_MASK_STRUCT_LENGTH"];
                this.columnLT_MASK_VALUE_SEPARATOR = base.Columns["LT_MASK_VALUE_SEPARATOR"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.columnLT_MASK_STRUCT_LEVEL = new System.Data.DataColumn("LT_MASK_STRUCT_LEVEL", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_STRUCT_LEVEL);
                this.columnLT_MASK_STRUCT_TYPE_ENUM = new System.Data.DataColumn("LT_MASK_STRUCT_TYPE_ENUM", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_STRUCT_TYPE_ENUM);
                this.columnLT_MASK_STRUCT_LENGTH = new System.Data.DataColumn("LT_MASK_STRUCT_LENGTH", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_STRUCT_LENGTH);
                this.columnLT_MASK_VALUE_SEPARATOR = new System.Data.DataColumn("LT_MASK_VALUE_SEPARATOR", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_VALUE_SEPARATOR);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableMasksKey", new System.Data.DataColumn[] {
                        this.columnLT_UID,
                        this.columnLT_MASK_STRUCT_LEVEL}, true));
                this.columnLT_UID.AllowDBNull = false;
                this.columnLT_MASK_STRUCT_LEVEL.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMasksRow NewLookupTableMasksRow() {
                return ((LookupTableMasksRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableMasksRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableMasksRow);
            }
        }
        
        public partial class LookupTableMasksRow : System.Data.DataRow {
            
            private LookupTableMasksDataTable tableLookupTableMasks;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableMasksRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableMasks = ((LookupTableMasksDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableMasks.LT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableMasks.LT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_MASK_STRUCT_LEVEL {
                get {
                    return ((int)(this[this.tableLookupTableMasks.LT_MASK_STRUCT_LEVELColumn]));
                }
                set {
                    this[this.tableLookupTableMasks.LT_MASK_STRUCT_LEVELColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte LT_MASK_STRUCT_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_STRUCT_TYPE_ENUM\' in table \'LookupTableMasks\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMasks.LT_MASK_STRUCT_TYPE_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_MASK_STRUCT_LENGTH {
                get {
                    try {
                        return ((int)(this[this.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_STRUCT_LENGTH\' in table \'LookupTableMasks\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMasks.LT_MASK_STRUCT_LENGTHColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_MASK_VALUE_SEPARATOR {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_VALUE_SEPARATOR\' in table \'LookupTableMasks\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMasks.LT_MASK_VALUE_SEPARATORColumn] = value;
                }
            }
        }
        
        public partial class LookupTableTreesDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_STRUCT_UID;
            private System.Data.DataColumn columnLT_UID;
            private System.Data.DataColumn columnLT_PARENT_STRUCT_UID;
            private System.Data.DataColumn columnLT_VALUE_TEXT;
            private System.Data.DataColumn columnLT_VALUE_DESC;
            private System.Data.DataColumn columnLT_VALUE_FULL;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableTreesDataTable() {
                this.TableName = "LookupTableTrees";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_STRUCT_UIDColumn {
                get {
                    return this.columnLT_STRUCT_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_UIDColumn {
                get {
                    return this.columnLT_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_PARENT_STRUCT_UIDColumn {
                get {
                    return this.columnLT_PARENT_STRUCT_UID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_VALUE_TEXTColumn {
                get {
                    return this.columnLT_VALUE_TEXT;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_VALUE_DESCColumn {
                get {
                    return this.columnLT_VALUE_DESC;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_VALUE_FULLColumn {
                get {
                    return this.columnLT_VALUE_FULL;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddLookupTableTreesRow(LookupTableTreesRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableTreesDataTable cln = ((LookupTableTreesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableTreesDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_STRUCT_UID = base.Columns["LT_STRUCT_UID"];
                this.columnLT_UID = base.Columns["LT_UID"];
                this.columnLT_PARENT_STRUCT_UID = base.Columns["LT_PARENT_STRUCT_UID"];
                this.columnLT_VALUE_TEXT = base.Columns["LT_VALUE_TEXT"];
                this.columnLT_VALUE_DESC = base.Columns["LT_VALUE_DESC"];
                this.columnLT_VALUE_FULL = base.Columns["LT_VALUE_FULL"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_STRUCT_UID = new System.Data.DataColumn("LT_STRUCT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_STRUCT_UID);
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.columnLT_PARENT_STRUCT_UID = new System.Data.DataColumn("LT_PARENT_STRUCT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_PARENT_STRUCT_UID);
                this.columnLT_VALUE_TEXT = new System.Data.DataColumn("LT_VALUE_TEXT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_TEXT);
                this.columnLT_VALUE_DESC = new System.Data.DataColumn("LT_VALUE_DESC", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_DESC);
                this.columnLT_VALUE_FULL = new System.Data.DataColumn("LT_VALUE_FULL", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_FULL);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableTreesKey", new System.Data.DataColumn[] {
                        this.columnLT_STRUCT_UID}, true));
                this.columnLT_STRUCT_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableTreesRow NewLookupTableTreesRow() {
                return ((LookupTableTreesRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableTreesRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableTreesRow);
            }
        }
        
        public partial class LookupTableTreesRow : System.Data.DataRow {
            
            private LookupTableTreesDataTable tableLookupTableTrees;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableTreesRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableTrees = ((LookupTableTreesDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_STRUCT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableTrees.LT_STRUCT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableTrees.LT_STRUCT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableLookupTableTrees.LT_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_UID\' in table \'LookupTableTrees\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableTrees.LT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_PARENT_STRUCT_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_PARENT_STRUCT_UID\' in table \'LookupTableTrees\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_VALUE_TEXT {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableTrees.LT_VALUE_TEXTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_TEXT\' in table \'LookupTableTrees\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableTrees.LT_VALUE_TEXTColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_VALUE_DESC {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableTrees.LT_VALUE_DESCColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_DESC\' in table \'LookupTableTrees\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableTrees.LT_VALUE_DESCColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_VALUE_FULL {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableTrees.LT_VALUE_FULLColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_FULL\' in table \'LookupTableTrees\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableTrees.LT_VALUE_FULLColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void SetLT_PARENT_STRUCT_UIDNull() {
                this[this.tableLookupTableTrees.LT_PARENT_STRUCT_UIDColumn] = System.Convert.DBNull;
            }
        }
    }
}
