Option Strict Off
Option Explicit On

Partial Public Class UASTSds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROJECTDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PROJECTRowDeleted As PROJECTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPROJECTRow(ByVal row As PROJECTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPROJECTRow(ByVal ID As String, ByVal IDP As String, ByVal TIP As String, ByVal PRICE As String, ByVal SHIFR As String, ByVal NUMZ As String, ByVal NAMEB As String, ByVal CONTN As String, ByVal CONTD As String, ByVal CODEB As String, ByVal CODEI As String, ByVal NAMEI As String, ByVal MAILI As String, ByVal CODEZ As String, ByVal NAMEZ As String, ByVal CODEK As String, ByVal NAMEK As String, ByVal MAILK As String, ByVal CODES As String, ByVal NAMES As String, ByVal MAILS As String, ByVal parentCORENRowByCOREN_PROJECT As CORENRow, ByVal OKPOI As String, ByVal SUBCONTN As String, ByVal SUBCONTD As String, ByVal IDDC As String, ByVal DATEO As String, ByVal NUMACTS As String) As PROJECTRow
            Dim rowPROJECTRow As PROJECTRow = CType(Me.NewRow,PROJECTRow)
            Dim columnValuesArray() As Object = New Object() {ID, IDP, TIP, PRICE, SHIFR, NUMZ, NAMEB, CONTN, CONTD, CODEB, CODEI, NAMEI, MAILI, CODEZ, NAMEZ, CODEK, NAMEK, MAILK, CODES, NAMES, MAILS, Nothing, OKPOI, SUBCONTN, SUBCONTD, IDDC, DATEO, NUMACTS}
            If (Not (parentCORENRowByCOREN_PROJECT) Is Nothing) Then
                columnValuesArray(21) = parentCORENRowByCOREN_PROJECT(7)
            End If
            rowPROJECTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROJECTRow)
            Return rowPROJECTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTDataTable = CType(MyBase.Clone,PROJECTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDP = MyBase.Columns("IDP")
            Me.columnTIP = MyBase.Columns("TIP")
            Me.columnPRICE = MyBase.Columns("PRICE")
            Me.columnSHIFR = MyBase.Columns("SHIFR")
            Me.columnNUMZ = MyBase.Columns("NUMZ")
            Me.columnNAMEB = MyBase.Columns("NAMEB")
            Me.columnCONTN = MyBase.Columns("CONTN")
            Me.columnCONTD = MyBase.Columns("CONTD")
            Me.columnCODEB = MyBase.Columns("CODEB")
            Me.columnCODEI = MyBase.Columns("CODEI")
            Me.columnNAMEI = MyBase.Columns("NAMEI")
            Me.columnMAILI = MyBase.Columns("MAILI")
            Me.columnCODEZ = MyBase.Columns("CODEZ")
            Me.columnNAMEZ = MyBase.Columns("NAMEZ")
            Me.columnCODEK = MyBase.Columns("CODEK")
            Me.columnNAMEK = MyBase.Columns("NAMEK")
            Me.columnMAILK = MyBase.Columns("MAILK")
            Me.columnCODES = MyBase.Columns("CODES")
            Me.columnNAMES = MyBase.Columns("NAMES")
            Me.columnMAILS = MyBase.Columns("MAILS")
            Me.columnCOREN_Id = MyBase.Columns("COREN_Id")
            Me.columnOKPOI = MyBase.Columns("OKPOI")
            Me.columnSUBCONTN = MyBase.Columns("SUBCONTN")
            Me.columnSUBCONTD = MyBase.Columns("SUBCONTD")
            Me.columnIDDC = MyBase.Columns("IDDC")
            Me.columnDATEO = MyBase.Columns("DATEO")
            Me.columnNUMACTS = MyBase.Columns("NUMACTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDP = New Global.System.Data.DataColumn("IDP", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIDP)
            Me.columnTIP = New Global.System.Data.DataColumn("TIP", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTIP)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnPRICE)
            Me.columnSHIFR = New Global.System.Data.DataColumn("SHIFR", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSHIFR)
            Me.columnNUMZ = New Global.System.Data.DataColumn("NUMZ", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNUMZ)
            Me.columnNAMEB = New Global.System.Data.DataColumn("NAMEB", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMEB)
            Me.columnCONTN = New Global.System.Data.DataColumn("CONTN", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCONTN)
            Me.columnCONTD = New Global.System.Data.DataColumn("CONTD", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCONTD)
            Me.columnCODEB = New Global.System.Data.DataColumn("CODEB", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCODEB)
            Me.columnCODEI = New Global.System.Data.DataColumn("CODEI", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCODEI)
            Me.columnNAMEI = New Global.System.Data.DataColumn("NAMEI", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMEI)
            Me.columnMAILI = New Global.System.Data.DataColumn("MAILI", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMAILI)
            Me.columnCODEZ = New Global.System.Data.DataColumn("CODEZ", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCODEZ)
            Me.columnNAMEZ = New Global.System.Data.DataColumn("NAMEZ", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMEZ)
            Me.columnCODEK = New Global.System.Data.DataColumn("CODEK", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCODEK)
            Me.columnNAMEK = New Global.System.Data.DataColumn("NAMEK", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMEK)
            Me.columnMAILK = New Global.System.Data.DataColumn("MAILK", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMAILK)
            Me.columnCODES = New Global.System.Data.DataColumn("CODES", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCODES)
            Me.columnNAMES = New Global.System.Data.DataColumn("NAMES", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNAMES)
            Me.columnMAILS = New Global.System.Data.DataColumn("MAILS", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMAILS)
            Me.columnCOREN_Id = New Global.System.Data.DataColumn("COREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCOREN_Id)
            Me.columnOKPOI = New Global.System.Data.DataColumn("OKPOI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOKPOI)
            Me.columnSUBCONTN = New Global.System.Data.DataColumn("SUBCONTN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBCONTN)
            Me.columnSUBCONTD = New Global.System.Data.DataColumn("SUBCONTD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBCONTD)
            Me.columnIDDC = New Global.System.Data.DataColumn("IDDC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDC)
            Me.columnDATEO = New Global.System.Data.DataColumn("DATEO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATEO)
            Me.columnNUMACTS = New Global.System.Data.DataColumn("NUMACTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMACTS)
            Me.columnID.Namespace = ""
            Me.columnIDP.Namespace = ""
            Me.columnTIP.Namespace = ""
            Me.columnPRICE.Namespace = ""
            Me.columnSHIFR.Namespace = ""
            Me.columnNUMZ.Namespace = ""
            Me.columnNAMEB.Namespace = ""
            Me.columnCONTN.Namespace = ""
            Me.columnCONTD.Namespace = ""
            Me.columnCODEB.Namespace = ""
            Me.columnCODEI.Namespace = ""
            Me.columnNAMEI.Namespace = ""
            Me.columnMAILI.Namespace = ""
            Me.columnCODEZ.Namespace = ""
            Me.columnNAMEZ.Namespace = ""
            Me.columnCODEK.Namespace = ""
            Me.columnNAMEK.Namespace = ""
            Me.columnMAILK.Namespace = ""
            Me.columnCODES.Namespace = ""
            Me.columnNAMES.Namespace = ""
            Me.columnMAILS.Namespace = ""
            Me.columnCOREN_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPROJECTRow() As PROJECTRow
            Return CType(Me.NewRow,PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTRowChanged(Me, New PROJECTRowChangeEvent(CType(e.Row,PROJECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTRowChanging(Me, New PROJECTRowChangeEvent(CType(e.Row,PROJECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROJECTRowDeletedEvent) Is Nothing) Then
                RaiseEvent PROJECTRowDeleted(Me, New PROJECTRowChangeEvent(CType(e.Row,PROJECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROJECTRowDeletingEvent) Is Nothing) Then
                RaiseEvent PROJECTRowDeleting(Me, New PROJECTRowChangeEvent(CType(e.Row,PROJECTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePROJECTRow(ByVal row As PROJECTRow)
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
            attribute2.FixedValue = "PROJECTDataTable"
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
    Partial Public Class DOCUMSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DOCUMSRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDPARENT As Global.System.Data.DataColumn
        
        Private columnIDP As Global.System.Data.DataColumn
        
        Private columnTIP As Global.System.Data.DataColumn
        
        Private columnNAMED As Global.System.Data.DataColumn
        
        Private columnNUMD As Global.System.Data.DataColumn
        
        Private columnGLAVA As Global.System.Data.DataColumn
        
        Private columnCOREN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DOCUMS"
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
        Public ReadOnly Property NAMEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NUMDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLAVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLAVA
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DOCUMSRow
            Get
                Return CType(Me.Rows(index),DOCUMSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DOCUMSRowChanging As DOCUMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DOCUMSRowChanged As DOCUMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DOCUMSRowDeleting As DOCUMSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DOCUMSRowDeleted As DOCUMSRowChangeEventHandler
        
    End Class
    
End Class
