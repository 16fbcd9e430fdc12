Option Strict Off
Option Explicit On

Partial Public Class UASTSds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class STOIMOSTDataTable
        Inherits Global.System.Data.TypedTableBase(Of STOIMOSTRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event STOIMOSTRowDeleted As STOIMOSTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSTOIMOSTRow(ByVal row As STOIMOSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSTOIMOSTRow(ByVal ID As String, ByVal VIDZT As Short, ByVal ALLP As Double, ByVal OZP As Double, ByVal TRUD As Double, ByVal EMM As Double, ByVal ZPEMM As Double, ByVal TREMM As Double, ByVal MT As Double, ByVal LOGIS As Double, ByVal OPRA As Double, ByVal OPRZP As Double, ByVal OPRTR As Double, ByVal OPRFSS As Double, ByVal OPTOTH As Double, ByVal OPR5D As Double, ByVal RET As Double, ByVal All As Double, ByVal ALLOB As Double, ByVal NOB As Double, ByVal ALLOBV As Double, ByVal ALLNO As Double, ByVal NNO As Double, ByVal ALLNOV As Double, ByVal COREN_Id As Integer, ByVal PRB As Double) As STOIMOSTRow
            Dim rowSTOIMOSTRow As STOIMOSTRow = CType(Me.NewRow,STOIMOSTRow)
            Dim columnValuesArray() As Object = New Object() {ID, VIDZT, ALLP, OZP, TRUD, EMM, ZPEMM, TREMM, MT, LOGIS, OPRA, OPRZP, OPRTR, OPRFSS, OPTOTH, OPR5D, RET, All, ALLOB, NOB, ALLOBV, ALLNO, NNO, ALLNOV, COREN_Id, PRB}
            rowSTOIMOSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSTOIMOSTRow)
            Return rowSTOIMOSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As STOIMOSTDataTable = CType(MyBase.Clone,STOIMOSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New STOIMOSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVIDZT = MyBase.Columns("VIDZT")
            Me.columnALLP = MyBase.Columns("ALLP")
            Me.columnOZP = MyBase.Columns("OZP")
            Me.columnTRUD = MyBase.Columns("TRUD")
            Me.columnEMM = MyBase.Columns("EMM")
            Me.columnZPEMM = MyBase.Columns("ZPEMM")
            Me.columnTREMM = MyBase.Columns("TREMM")
            Me.columnMT = MyBase.Columns("MT")
            Me.columnLOGIS = MyBase.Columns("LOGIS")
            Me.columnOPRA = MyBase.Columns("OPRA")
            Me.columnOPRZP = MyBase.Columns("OPRZP")
            Me.columnOPRTR = MyBase.Columns("OPRTR")
            Me.columnOPRFSS = MyBase.Columns("OPRFSS")
            Me.columnOPTOTH = MyBase.Columns("OPTOTH")
            Me.columnOPR5D = MyBase.Columns("OPR5D")
            Me.columnRET = MyBase.Columns("RET")
            Me.columnAll = MyBase.Columns("All")
            Me.columnALLOB = MyBase.Columns("ALLOB")
            Me.columnNOB = MyBase.Columns("NOB")
            Me.columnALLOBV = MyBase.Columns("ALLOBV")
            Me.columnALLNO = MyBase.Columns("ALLNO")
            Me.columnNNO = MyBase.Columns("NNO")
            Me.columnALLNOV = MyBase.Columns("ALLNOV")
            Me.columnCOREN_Id = MyBase.Columns("COREN_Id")
            Me.columnPRB = MyBase.Columns("PRB")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnID)
            Me.columnVIDZT = New Global.System.Data.DataColumn("VIDZT", GetType(Short), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnVIDZT)
            Me.columnALLP = New Global.System.Data.DataColumn("ALLP", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnALLP)
            Me.columnOZP = New Global.System.Data.DataColumn("OZP", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOZP)
            Me.columnTRUD = New Global.System.Data.DataColumn("TRUD", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTRUD)
            Me.columnEMM = New Global.System.Data.DataColumn("EMM", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnEMM)
            Me.columnZPEMM = New Global.System.Data.DataColumn("ZPEMM", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnZPEMM)
            Me.columnTREMM = New Global.System.Data.DataColumn("TREMM", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTREMM)
            Me.columnMT = New Global.System.Data.DataColumn("MT", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMT)
            Me.columnLOGIS = New Global.System.Data.DataColumn("LOGIS", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnLOGIS)
            Me.columnOPRA = New Global.System.Data.DataColumn("OPRA", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPRA)
            Me.columnOPRZP = New Global.System.Data.DataColumn("OPRZP", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPRZP)
            Me.columnOPRTR = New Global.System.Data.DataColumn("OPRTR", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPRTR)
            Me.columnOPRFSS = New Global.System.Data.DataColumn("OPRFSS", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPRFSS)
            Me.columnOPTOTH = New Global.System.Data.DataColumn("OPTOTH", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPTOTH)
            Me.columnOPR5D = New Global.System.Data.DataColumn("OPR5D", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOPR5D)
            Me.columnRET = New Global.System.Data.DataColumn("RET", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRET)
            Me.columnAll = New Global.System.Data.DataColumn("All", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnAll)
            Me.columnALLOB = New Global.System.Data.DataColumn("ALLOB", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnALLOB)
            Me.columnNOB = New Global.System.Data.DataColumn("NOB", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNOB)
            Me.columnALLOBV = New Global.System.Data.DataColumn("ALLOBV", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnALLOBV)
            Me.columnALLNO = New Global.System.Data.DataColumn("ALLNO", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnALLNO)
            Me.columnNNO = New Global.System.Data.DataColumn("NNO", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNNO)
            Me.columnALLNOV = New Global.System.Data.DataColumn("ALLNOV", GetType(Double), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnALLNOV)
            Me.columnCOREN_Id = New Global.System.Data.DataColumn("COREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCOREN_Id)
            Me.columnPRB = New Global.System.Data.DataColumn("PRB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRB)
            Me.columnID.Namespace = ""
            Me.columnVIDZT.Namespace = ""
            Me.columnALLP.Namespace = ""
            Me.columnALLP.DefaultValue = CType(0,Double)
            Me.columnOZP.Namespace = ""
            Me.columnOZP.DefaultValue = CType(0,Double)
            Me.columnTRUD.Namespace = ""
            Me.columnTRUD.DefaultValue = CType(0,Double)
            Me.columnEMM.Namespace = ""
            Me.columnEMM.DefaultValue = CType(0,Double)
            Me.columnZPEMM.Namespace = ""
            Me.columnZPEMM.DefaultValue = CType(0,Double)
            Me.columnTREMM.Namespace = ""
            Me.columnTREMM.DefaultValue = CType(0,Double)
            Me.columnMT.Namespace = ""
            Me.columnMT.DefaultValue = CType(0,Double)
            Me.columnLOGIS.Namespace = ""
            Me.columnLOGIS.DefaultValue = CType(0,Double)
            Me.columnOPRA.Namespace = ""
            Me.columnOPRA.DefaultValue = CType(0,Double)
            Me.columnOPRZP.Namespace = ""
            Me.columnOPRZP.DefaultValue = CType(0,Double)
            Me.columnOPRTR.Namespace = ""
            Me.columnOPRTR.DefaultValue = CType(0,Double)
            Me.columnOPRFSS.Namespace = ""
            Me.columnOPRFSS.DefaultValue = CType(0,Double)
            Me.columnOPTOTH.Namespace = ""
            Me.columnOPTOTH.DefaultValue = CType(0,Double)
            Me.columnOPR5D.Namespace = ""
            Me.columnOPR5D.DefaultValue = CType(0,Double)
            Me.columnRET.Namespace = ""
            Me.columnRET.DefaultValue = CType(0,Double)
            Me.columnAll.Namespace = ""
            Me.columnAll.DefaultValue = CType(0,Double)
            Me.columnALLOB.Namespace = ""
            Me.columnALLOB.DefaultValue = CType(0,Double)
            Me.columnNOB.Namespace = ""
            Me.columnNOB.DefaultValue = CType(0,Double)
            Me.columnALLOBV.Namespace = ""
            Me.columnALLOBV.DefaultValue = CType(0,Double)
            Me.columnALLNO.Namespace = ""
            Me.columnALLNO.DefaultValue = CType(0,Double)
            Me.columnNNO.Namespace = ""
            Me.columnNNO.DefaultValue = CType(0,Double)
            Me.columnALLNOV.Namespace = ""
            Me.columnALLNOV.DefaultValue = CType(0,Double)
            Me.columnCOREN_Id.Namespace = ""
            Me.columnPRB.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSTOIMOSTRow() As STOIMOSTRow
            Return CType(Me.NewRow,STOIMOSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New STOIMOSTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(STOIMOSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.STOIMOSTRowChangedEvent) Is Nothing) Then
                RaiseEvent STOIMOSTRowChanged(Me, New STOIMOSTRowChangeEvent(CType(e.Row,STOIMOSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.STOIMOSTRowChangingEvent) Is Nothing) Then
                RaiseEvent STOIMOSTRowChanging(Me, New STOIMOSTRowChangeEvent(CType(e.Row,STOIMOSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.STOIMOSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent STOIMOSTRowDeleted(Me, New STOIMOSTRowChangeEvent(CType(e.Row,STOIMOSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.STOIMOSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent STOIMOSTRowDeleting(Me, New STOIMOSTRowChangeEvent(CType(e.Row,STOIMOSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSTOIMOSTRow(ByVal row As STOIMOSTRow)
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
            attribute2.FixedValue = "STOIMOSTDataTable"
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
    Partial Public Class TASKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDPARENT As Global.System.Data.DataColumn
        
        Private columnTIPT As Global.System.Data.DataColumn
        
        Private columnTNAME As Global.System.Data.DataColumn
        
        Private columnTSIZE As Global.System.Data.DataColumn
        
        Private columnTVOL As Global.System.Data.DataColumn
        
        Private columnALL As Global.System.Data.DataColumn
        
        Private columnALLNDS As Global.System.Data.DataColumn
        
        Private columnTRUD As Global.System.Data.DataColumn
        
        Private columnTREMM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TASK"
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
        Public ReadOnly Property IDPARENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPARENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TSIZEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSIZE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TVOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ALLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ALLNDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLNDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRUD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TREMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTREMM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TASKRow
            Get
                Return CType(Me.Rows(index),TASKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKRowChanging As TASKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKRowChanged As TASKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TASKRowDeleting As TASKRowChangeEventHandler
        
    End Class
    
End Class
