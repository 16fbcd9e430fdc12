namespace SvcLookupTable {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("svcutil", "4.0.30319.17929")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [System.Xml.Serialization.XmlRootAttribute("LookupTableMultiLangDataSet")]
    [System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class LookupTableMultiLangDataSet : System.Data.DataSet {
        
        private LookupTablesDataTable tableLookupTables;
        
        private LookupTableMaskStructuresDataTable tableLookupTableMaskStructures;
        
        private LookupTableMaskValuesDataTable tableLookupTableMaskValues;
        
        private LookupTableStructuresDataTable tableLookupTableStructures;
        
        private LookupTableValuesDataTable tableLookupTableValues;

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public LookupTableMultiLangDataSet() {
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
        public LookupTableMaskStructuresDataTable LookupTableMaskStructures {
            get {
                return this.tableLookupTableMaskStructures;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTableMaskValuesDataTable LookupTableMaskValues {
            get {
                return this.tableLookupTableMaskValues;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTableStructuresDataTable LookupTableStructures {
            get {
                return this.tableLookupTableStructures;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)]
        public LookupTableValuesDataTable LookupTableValues {
            get {
                return this.tableLookupTableValues;
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public override System.Data.DataSet Clone() {
            LookupTableMultiLangDataSet cln = ((LookupTableMultiLangDataSet)(base.Clone()));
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
            this.tableLookupTableMaskStructures = ((LookupTableMaskStructuresDataTable)(base.Tables["LookupTableMaskStructures"]));
            if ((this.tableLookupTableMaskStructures != null)) {
                this.tableLookupTableMaskStructures.InitVars();
            }
            this.tableLookupTableMaskValues = ((LookupTableMaskValuesDataTable)(base.Tables["LookupTableMaskValues"]));
            if ((this.tableLookupTableMaskValues != null)) {
                this.tableLookupTableMaskValues.InitVars();
            }
            this.tableLookupTableStructures = ((LookupTableStructuresDataTable)(base.Tables["LookupTableStructures"]));
            if ((this.tableLookupTableStructures != null)) {
                this.tableLookupTableStructures.InitVars();
            }
            this.tableLookupTableValues = ((LookupTableValuesDataTable)(base.Tables["LookupTableValues"]));
            if ((this.tableLookupTableValues != null)) {
                this.tableLookupTableValues.InitVars();
            }
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        private void InitClass() {
            this.DataSetName = "LookupTableMultiLangDataSet";
            this.Namespace = "http://schemas.microsoft.com/office/project/server/webservices/LookupTableMultiLangDataSet/";
            this.EnforceConstraints = true;
            this.tableLookupTables = new LookupTablesDataTable();
            base.Tables.Add(this.tableLookupTables);
            this.tableLookupTableMaskStructures = new LookupTableMaskStructuresDataTable();
            base.Tables.Add(this.tableLookupTableMaskStructures);
            this.tableLookupTableMaskValues = new LookupTableMaskValuesDataTable();
            base.Tables.Add(this.tableLookupTableMaskValues);
            this.tableLookupTableStructures = new LookupTableStructuresDataTable();
            base.Tables.Add(this.tableLookupTableStructures);
            this.tableLookupTableValues = new LookupTableValuesDataTable();
            base.Tables.Add(this.tableLookupTableValues);
        }

        [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
        public static System.Xml.Schema.XmlSchemaComplexType GetTypedDataSetSchema(System.Xml.Schema.XmlSchemaSet xs) {
            LookupTableMultiLangDataSet ds = new LookupTableMultiLangDataSet();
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
            private System.Data.DataColumn columnLT_SORT_ORDER_ENUM;
            private System.Data.DataColumn columnLT_PRIMARY_LCID;
            private System.Data.DataColumn columnLT_FILL_ALL_LEVELS;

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
            public System.Data.DataColumn LT_SORT_ORDER_ENUMColumn {
                get {
                    return this.columnLT_SORT_ORDER_ENUM;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_PRIMARY_LCIDColumn {
                get {
                    return this.columnLT_PRIMARY_LCID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_FILL_ALL_LEVELSColumn {
                get {
                    return this.columnLT_FILL_ALL_LEVELS;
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
                this.columnLT_SORT_ORDER_ENUM = base.Columns["LT_SORT_ORDER_ENUM"];
                this.columnLT_PRIMARY_LCID = base.Columns["LT_PRIMARY_LCID"];
                this.columnLT_FILL_ALL_LEVELS = base.Columns["LT_FILL_ALL_LEVELS"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.columnLT_NAME = new System.Data.DataColumn("LT_NAME", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_NAME);
                this.columnLT_SORT_ORDER_ENUM = new System.Data.DataColumn("LT_SORT_ORDER_ENUM", typeof(byte), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_SORT_ORDER_ENUM);
                this.columnLT_PRIMARY_LCID = new System.Data.DataColumn("LT_PRIMARY_LCID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_PRIMARY_LCID);
                this.columnLT_FILL_ALL_LEVELS = new System.Data.DataColumn("LT_FILL_ALL_LEVELS", typeof(bool), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_FILL_ALL_LEVELS);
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

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_NAME {
                get {
                    try {
                        return ((string)(this[this.tableLookupTables.LT_NAMEColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_NAME\' in table \'LookupTables\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTables.LT_NAMEColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte LT_SORT_ORDER_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableLookupTables.LT_SORT_ORDER_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_SORT_ORDER_ENUM\' in table \'LookupTables\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTables.LT_SORT_ORDER_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_PRIMARY_LCID {
                get {
                    try {
                        return ((int)(this[this.tableLookupTables.LT_PRIMARY_LCIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_PRIMARY_LCID\' in table \'LookupTables\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTables.LT_PRIMARY_LCIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public bool LT_FILL_ALL_LEVELS {
                get {
                    try {
                        return ((bool)(this[this.tableLookupTables.LT_FILL_ALL_LEVELSColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_FILL_ALL_LEVELS\' in table \'LookupTables\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTables.LT_FILL_ALL_LEVELSColumn] = value;
                }
            }
        }
        
        public partial class LookupTableMaskStructuresDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_UID;
            private System.Data.DataColumn columnLT_MASK_STRUCT_LEVEL;
            private System.Data.DataColumn columnLT_MASK_STRUCT_TYPE_ENUM;
            private System.Data.DataColumn columnLT_MASK_STRUCT_LENGTH;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMaskStructuresDataTable() {
                this.TableName = "LookupTableMaskStructures";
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
            public void AddLookupTableMaskStructuresRow(LookupTableMaskStructuresRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableMaskStructuresDataTable cln = ((LookupTableMaskStructuresDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableMaskStructuresDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_UID = base.Columns["LT_UID"];
                this.columnLT_MASK_STRUCT_LEVEL = base.Columns["LT_MASK_STRUCT_LEVEL"];
                this.columnLT_MASK_STRUCT_TYPE_ENUM = base.Columns["LT_MASK_STRUCT_TYPE_ENUM"];
                this.columnLT_MASK_STRUCT_LENGTH = base.Columns["LT_MASK_STRUCT_LENGTH"];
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
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableMaskStructuresKey", new System.Data.DataColumn[] {
                        this.columnLT_UID,
                        this.columnLT_MASK_STRUCT_LEVEL}, true));
                this.columnLT_UID.AllowDBNull = false;
                this.columnLT_MASK_STRUCT_LEVEL.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMaskStructuresRow NewLookupTableMaskStructuresRow() {
                return ((LookupTableMaskStructuresRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableMaskStructuresRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableMaskStructuresRow);
            }
        }
        
        public partial class LookupTableMaskStructuresRow : System.Data.DataRow {
            
            private LookupTableMaskStructuresDataTable tableLookupTableMaskStructures;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableMaskStructuresRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableMaskStructures = ((LookupTableMaskStructuresDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableMaskStructures.LT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableMaskStructures.LT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_MASK_STRUCT_LEVEL {
                get {
                    return ((int)(this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn]));
                }
                set {
                    this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_LEVELColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public byte LT_MASK_STRUCT_TYPE_ENUM {
                get {
                    try {
                        return ((byte)(this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_STRUCT_TYPE_ENUM\' in table \'LookupTableMaskStructures\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_TYPE_ENUMColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_MASK_STRUCT_LENGTH {
                get {
                    try {
                        return ((int)(this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_STRUCT_LENGTH\' in table \'LookupTableMaskStructures\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMaskStructures.LT_MASK_STRUCT_LENGTHColumn] = value;
                }
            }
        }
        
        public partial class LookupTableMaskValuesDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_UID;
            private System.Data.DataColumn columnLT_MASK_STRUCT_LEVEL;
            private System.Data.DataColumn columnLCID;
            private System.Data.DataColumn columnLT_MASK_VALUE_SEPARATOR;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMaskValuesDataTable() {
                this.TableName = "LookupTableMaskValues";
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
            public System.Data.DataColumn LCIDColumn {
                get {
                    return this.columnLCID;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Data.DataColumn LT_MASK_VALUE_SEPARATORColumn {
                get {
                    return this.columnLT_MASK_VALUE_SEPARATOR;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddLookupTableMaskValuesRow(LookupTableMaskValuesRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableMaskValuesDataTable cln = ((LookupTableMaskValuesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableMaskValuesDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_UID = base.Columns["LT_UID"];
                this.columnLT_MASK_STRUCT_LEVEL = base.Columns["LT_MASK_STRUCT_LEVEL"];
                this.columnLCID = base.Columns["LCID"];
                this.columnLT_MASK_VALUE_SEPARATOR = base.Columns["LT_MASK_VALUE_SEPARATOR"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.columnLT_MASK_STRUCT_LEVEL = new System.Data.DataColumn("LT_MASK_STRUCT_LEVEL", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_STRUCT_LEVEL);
                this.columnLCID = new System.Data.DataColumn("LCID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLCID);
                this.columnLT_MASK_VALUE_SEPARATOR = new System.Data.DataColumn("LT_MASK_VALUE_SEPARATOR", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_MASK_VALUE_SEPARATOR);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableMaskValuesKey", new System.Data.DataColumn[] {
                        this.columnLT_UID,
                        this.columnLT_MASK_STRUCT_LEVEL,
                        this.columnLCID}, true));
                this.columnLT_UID.AllowDBNull = false;
                this.columnLT_MASK_STRUCT_LEVEL.AllowDBNull = false;
                this.columnLCID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableMaskValuesRow NewLookupTableMaskValuesRow() {
                return ((LookupTableMaskValuesRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableMaskValuesRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableMaskValuesRow);
            }
        }
        
        public partial class LookupTableMaskValuesRow : System.Data.DataRow {
            
            private LookupTableMaskValuesDataTable tableLookupTableMaskValues;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableMaskValuesRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableMaskValues = ((LookupTableMaskValuesDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableMaskValues.LT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableMaskValues.LT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LT_MASK_STRUCT_LEVEL {
                get {
                    return ((int)(this[this.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn]));
                }
                set {
                    this[this.tableLookupTableMaskValues.LT_MASK_STRUCT_LEVELColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LCID {
                get {
                    return ((int)(this[this.tableLookupTableMaskValues.LCIDColumn]));
                }
                set {
                    this[this.tableLookupTableMaskValues.LCIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_MASK_VALUE_SEPARATOR {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_MASK_VALUE_SEPARATOR\' in table \'LookupTableMaskValues\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableMaskValues.LT_MASK_VALUE_SEPARATORColumn] = value;
                }
            }
        }
        
        public partial class LookupTableStructuresDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_STRUCT_UID;
            private System.Data.DataColumn columnLT_UID;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableStructuresDataTable() {
                this.TableName = "LookupTableStructures";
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
            public void AddLookupTableStructuresRow(LookupTableStructuresRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableStructuresDataTable cln = ((LookupTableStructuresDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableStructuresDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_STRUCT_UID = base.Columns["LT_STRUCT_UID"];
                this.columnLT_UID = base.Columns["LT_UID"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_STRUCT_UID = new System.Data.DataColumn("LT_STRUCT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_STRUCT_UID);
                this.columnLT_UID = new System.Data.DataColumn("LT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_UID);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableStructuresKey", new System.Data.DataColumn[] {
                        this.columnLT_STRUCT_UID}, true));
                this.columnLT_STRUCT_UID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableStructuresRow NewLookupTableStructuresRow() {
                return ((LookupTableStructuresRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableStructuresRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableStructuresRow);
            }
        }
        
        public partial class LookupTableStructuresRow : System.Data.DataRow {
            
            private LookupTableStructuresDataTable tableLookupTableStructures;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableStructuresRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableStructures = ((LookupTableStructuresDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_STRUCT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableStructures.LT_STRUCT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableStructures.LT_STRUCT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_UID {
                get {
                    try {
                        return ((System.Guid)(this[this.tableLookupTableStructures.LT_UIDColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_UID\' in table \'LookupTableStructures\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableStructures.LT_UIDColumn] = value;
                }
            }
        }
        
        public partial class LookupTableValuesDataTable : System.Data.DataTable, System.Collections.IEnumerable {
            private System.Data.DataColumn columnLT_STRUCT_UID;
            private System.Data.DataColumn columnLCID;
            private System.Data.DataColumn columnLT_VALUE_TEXT;
            private System.Data.DataColumn columnLT_VALUE_DESC;
            private System.Data.DataColumn columnLT_VALUE_SORT_INDEX;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableValuesDataTable() {
                this.TableName = "LookupTableValues";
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
            public System.Data.DataColumn LCIDColumn {
                get {
                    return this.columnLCID;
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
            public System.Data.DataColumn LT_VALUE_SORT_INDEXColumn {
                get {
                    return this.columnLT_VALUE_SORT_INDEX;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddLookupTableValuesRow(LookupTableValuesRow row) {
                this.Rows.Add(row);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public virtual System.Collections.IEnumerator GetEnumerator() {
                return this.Rows.GetEnumerator();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override System.Data.DataTable Clone() {
                LookupTableValuesDataTable cln = ((LookupTableValuesDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataTable CreateInstance() {
                return new LookupTableValuesDataTable();
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnLT_STRUCT_UID = base.Columns["LT_STRUCT_UID"];
                this.columnLCID = base.Columns["LCID"];
                this.columnLT_VALUE_TEXT = base.Columns["LT_VALUE_TEXT"];
                this.columnLT_VALUE_DESC = base.Columns["LT_VALUE_DESC"];
                this.columnLT_VALUE_SORT_INDEX = base.Columns["LT_VALUE_SORT_INDEX"];
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnLT_STRUCT_UID = new System.Data.DataColumn("LT_STRUCT_UID", typeof(System.Guid), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_STRUCT_UID);
                this.columnLCID = new System.Data.DataColumn("LCID", typeof(int), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLCID);
                this.columnLT_VALUE_TEXT = new System.Data.DataColumn("LT_VALUE_TEXT", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_TEXT);
                this.columnLT_VALUE_DESC = new System.Data.DataColumn("LT_VALUE_DESC", typeof(string), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_DESC);
                this.columnLT_VALUE_SORT_INDEX = new System.Data.DataColumn("LT_VALUE_SORT_INDEX", typeof(decimal), null, System.Data.MappingType.Element);
                base.Columns.Add(this.columnLT_VALUE_SORT_INDEX);
                this.Constraints.Add(new System.Data.UniqueConstraint("LookupTableValuesKey", new System.Data.DataColumn[] {
                        this.columnLT_STRUCT_UID,
                        this.columnLCID}, true));
                this.columnLT_STRUCT_UID.AllowDBNull = false;
                this.columnLCID.AllowDBNull = false;
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public LookupTableValuesRow NewLookupTableValuesRow() {
                return ((LookupTableValuesRow)(this.NewRow()));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Data.DataRow NewRowFromBuilder(System.Data.DataRowBuilder builder) {
                return new LookupTableValuesRow(builder);
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override System.Type GetRowType() {
                return typeof(LookupTableValuesRow);
            }
        }
        
        public partial class LookupTableValuesRow : System.Data.DataRow {
            
            private LookupTableValuesDataTable tableLookupTableValues;

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal LookupTableValuesRow(System.Data.DataRowBuilder rb) : 
                    base(rb) {
                this.tableLookupTableValues = ((LookupTableValuesDataTable)(this.Table));
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public System.Guid LT_STRUCT_UID {
                get {
                    return ((System.Guid)(this[this.tableLookupTableValues.LT_STRUCT_UIDColumn]));
                }
                set {
                    this[this.tableLookupTableValues.LT_STRUCT_UIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public int LCID {
                get {
                    return ((int)(this[this.tableLookupTableValues.LCIDColumn]));
                }
                set {
                    this[this.tableLookupTableValues.LCIDColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_VALUE_TEXT {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableValues.LT_VALUE_TEXTColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_TEXT\' in table \'LookupTableValues\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableValues.LT_VALUE_TEXTColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public string LT_VALUE_DESC {
                get {
                    try {
                        return ((string)(this[this.tableLookupTableValues.LT_VALUE_DESCColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_DESC\' in table \'LookupTableValues\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableValues.LT_VALUE_DESCColumn] = value;
                }
            }

            [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public decimal LT_VALUE_SORT_INDEX {
                get {
                    try {
                        return ((decimal)(this[this.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn]));
                    }
                    catch (System.InvalidCastException e) {
                        throw new System.Data.StrongTypingException("The value for column \'LT_VALUE_SORT_INDEX\' in table \'LookupTableValues\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableLookupTableValues.LT_VALUE_SORT_INDEXColumn] = value;
                }
            }
        }
    }
}
