Partial Public Class UASTSds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RESURSDataTable
        Inherits Global.System.Data.TypedTableBase(Of RESURSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RESURSDataTable = CType(MyBase.Clone,RESURSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RESURSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDPARENT = MyBase.Columns("IDPARENT")
            Me.columnIDPD = MyBase.Columns("IDPD")
            Me.columnTIP = MyBase.Columns("TIP")
            Me.columnOBOSNOV = MyBase.Columns("OBOSNOV")
            Me.columnSIZER = MyBase.Columns("SIZER")
            Me.columnNAMER = MyBase.Columns("NAMER")
            Me.columnNORMR = MyBase.Columns("NORMR")
            Me.columnNORMV = MyBase.Columns("NORMV")
            Me.columnSMTPV = MyBase.Columns("SMTPV")
            Me.columnSMTPR = MyBase.Columns("SMTPR")
            Me.columnSMTO = MyBase.Columns("SMTO")
            Me.columnSMTT = MyBase.Columns("SMTT")
            Me.columnSMTZ = MyBase.Columns("SMTZ")
            Me.columnSMTZP = MyBase.Columns("SMTZP")
            Me.columnSMTTRUD = MyBase.Columns("SMTTRUD")
            Me.columnRAZRIAD = MyBase.Columns("RAZRIAD")
            Me.columnMASSA = MyBase.Columns("MASSA")
            Me.columnCOREN_Id = MyBase.Columns("COREN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDPARENT = New Global.System.Data.DataColumn("IDPARENT", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIDPARENT)
            Me.columnIDPD = New Global.System.Data.DataColumn("IDPD", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIDPD)
            Me.columnTIP = New Global.System.Data.DataColumn("TIP", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTIP)
            Me.columnOBOSNOV = New Global.System.Data.DataColumn("OBOSNOV", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOBOSNOV)
            Me.columnSIZER = New Global.System.Data.DataColumn("SIZER", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSIZER)
            Me.columnNAMER = New Global.System.Data.DataColumn("NAMER", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMER)
            Me.columnNORMR = New Global.System.Data.DataColumn("NORMR", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNORMR)
            Me.columnNORMV = New Global.System.Data.DataColumn("NORMV", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNORMV)
            Me.columnSMTPV = New Global.System.Data.DataColumn("SMTPV", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTPV)
            Me.columnSMTPR = New Global.System.Data.DataColumn("SMTPR", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTPR)
            Me.columnSMTO = New Global.System.Data.DataColumn("SMTO", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTO)
            Me.columnSMTT = New Global.System.Data.DataColumn("SMTT", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTT)
            Me.columnSMTZ = New Global.System.Data.DataColumn("SMTZ", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTZ)
            Me.columnSMTZP = New Global.System.Data.DataColumn("SMTZP", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTZP)
            Me.columnSMTTRUD = New Global.System.Data.DataColumn("SMTTRUD", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSMTTRUD)
            Me.columnRAZRIAD = New Global.System.Data.DataColumn("RAZRIAD", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRAZRIAD)
            Me.columnMASSA = New Global.System.Data.DataColumn("MASSA", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMASSA)
            Me.columnCOREN_Id = New Global.System.Data.DataColumn("COREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCOREN_Id)
            Me.columnIDPARENT.Namespace = ""
            Me.columnIDPD.Namespace = ""
            Me.columnTIP.Namespace = ""
            Me.columnOBOSNOV.Namespace = ""
            Me.columnSIZER.Namespace = ""
            Me.columnNAMER.Namespace = ""
            Me.columnNORMR.Namespace = ""
            Me.columnNORMR.DefaultValue = CType(0,Double)
            Me.columnNORMV.Namespace = ""
            Me.columnNORMV.DefaultValue = CType(0,Double)
            Me.columnSMTPV.Namespace = ""
            Me.columnSMTPV.DefaultValue = CType(0,Double)
            Me.columnSMTPR.Namespace = ""
            Me.columnSMTPR.DefaultValue = CType(0,Double)
            Me.columnSMTO.Namespace = ""
            Me.columnSMTO.DefaultValue = CType(0,Double)
            Me.columnSMTT.Namespace = ""
            Me.columnSMTT.DefaultValue = CType(0,Double)
            Me.columnSMTZ.Namespace = ""
            Me.columnSMTZ.DefaultValue = CType(0,Double)
            Me.columnSMTZP.Namespace = ""
            Me.columnSMTZP.DefaultValue = CType(0,Double)
            Me.columnSMTTRUD.Namespace = ""
            Me.columnSMTTRUD.DefaultValue = CType(0,Double)
            Me.columnRAZRIAD.Namespace = ""
            Me.columnRAZRIAD.DefaultValue = CType(0,Double)
            Me.columnMASSA.Namespace = ""
            Me.columnMASSA.DefaultValue = CType(0,Double)
            Me.columnCOREN_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRESURSRow() As RESURSRow
            Return CType(Me.NewRow,RESURSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RESURSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RESURSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RESURSRowChangedEvent) Is Nothing) Then
                RaiseEvent RESURSRowChanged(Me, New RESURSRowChangeEvent(CType(e.Row,RESURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RESURSRowChangingEvent) Is Nothing) Then
                RaiseEvent RESURSRowChanging(Me, New RESURSRowChangeEvent(CType(e.Row,RESURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RESURSRowDeletedEvent) Is Nothing) Then
                RaiseEvent RESURSRowDeleted(Me, New RESURSRowChangeEvent(CType(e.Row,RESURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RESURSRowDeletingEvent) Is Nothing) Then
                RaiseEvent RESURSRowDeleting(Me, New RESURSRowChangeEvent(CType(e.Row,RESURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRESURSRow(ByVal row As RESURSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UASTSds = New UASTSds()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RESURSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDP As Global.System.Data.DataColumn
        
        Private columnTIP As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        Private columnSHIFR As Global.System.Data.DataColumn
        
        Private columnNUMZ As Global.System.Data.DataColumn
        
        Private columnNAMEB As Global.System.Data.DataColumn
        
        Private columnCONTN As Global.System.Data.DataColumn
        
        Private columnCONTD As Global.System.Data.DataColumn
        
        Private columnCODEB As Global.System.Data.DataColumn
        
        Private columnCODEI As Global.System.Data.DataColumn
        
        Private columnNAMEI As Global.System.Data.DataColumn
        
        Private columnMAILI As Global.System.Data.DataColumn
        
        Private columnCODEZ As Global.System.Data.DataColumn
        
        Private columnNAMEZ As Global.System.Data.DataColumn
        
        Private columnCODEK As Global.System.Data.DataColumn
        
        Private columnNAMEK As Global.System.Data.DataColumn
        
        Private columnMAILK As Global.System.Data.DataColumn
        
        Private columnCODES As Global.System.Data.DataColumn
        
        Private columnNAMES As Global.System.Data.DataColumn
        
        Private columnMAILS As Global.System.Data.DataColumn
        
        Private columnCOREN_Id As Global.System.Data.DataColumn
        
        Private columnOKPOI As Global.System.Data.DataColumn
        
        Private columnSUBCONTN As Global.System.Data.DataColumn
        
        Private columnSUBCONTD As Global.System.Data.DataColumn
        
        Private columnIDDC As Global.System.Data.DataColumn
        
        Private columnDATEO As Global.System.Data.DataColumn
        
        Private columnNUMACTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SHIFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NUMZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAILIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAILI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMEZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAILKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAILK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CODESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NAMESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAILSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAILS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COREN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOREN_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OKPOIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOKPOI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUBCONTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBCONTN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUBCONTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBCONTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DATEOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATEO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NUMACTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMACTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTRow
            Get
                Return CType(Me.Rows(index),PROJECTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PROJECTRowChanging As PROJECTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PROJECTRowChanged As PROJECTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PROJECTRowDeleting As PROJECTRowChangeEventHandler
        
    End Class
    
End Class
