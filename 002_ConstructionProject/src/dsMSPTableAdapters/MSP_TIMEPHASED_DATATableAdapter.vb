Namespace dsMSPTableAdapters
    
    ' The adapter of the MSP_TIMEPHASED_DATA table: the changed time-phased rows of one project,
    ' read as MSP_ASSIGNMENTSTableAdapter.GetDataByChange reads the changed assignments.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MSP_TIMEPHASED_DATATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MSP_TIMEPHASED_DATA"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("TASK_UID", "TASK_UID")
            tableMapping.ColumnMappings.Add("RES_UID", "RES_UID")
            tableMapping.ColumnMappings.Add("PERIOD_ID", "PERIOD_ID")
            tableMapping.ColumnMappings.Add("TD_START", "TD_START")
            tableMapping.ColumnMappings.Add("TD_FINISH", "TD_FINISH")
            tableMapping.ColumnMappings.Add("ASSN_WORK", "ASSN_WORK")
            tableMapping.ColumnMappings.Add("ASSN_ACT_WORK", "ASSN_ACT_WORK")
            tableMapping.ColumnMappings.Add("ASSN_COST", "ASSN_COST")
            tableMapping.ColumnMappings.Add("ASSN_ACT_COST", "ASSN_ACT_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE_WORK", "ASSN_BASE_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE1_WORK", "ASSN_BASE1_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE2_WORK", "ASSN_BASE2_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE3_WORK", "ASSN_BASE3_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE4_WORK", "ASSN_BASE4_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE5_WORK", "ASSN_BASE5_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE6_WORK", "ASSN_BASE6_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE7_WORK", "ASSN_BASE7_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE8_WORK", "ASSN_BASE8_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE9_WORK", "ASSN_BASE9_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE10_WORK", "ASSN_BASE10_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE_COST", "ASSN_BASE_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE1_COST", "ASSN_BASE1_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE2_COST", "ASSN_BASE2_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE3_COST", "ASSN_BASE3_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE4_COST", "ASSN_BASE4_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE5_COST", "ASSN_BASE5_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE6_COST", "ASSN_BASE6_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE7_COST", "ASSN_BASE7_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE8_COST", "ASSN_BASE8_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE9_COST", "ASSN_BASE9_COST")
            tableMapping.ColumnMappings.Add("ASSN_BASE10_COST", "ASSN_BASE10_COST")
            tableMapping.ColumnMappings.Add("ASSN_PEAK_UNITS", "ASSN_PEAK_UNITS")
            tableMapping.ColumnMappings.Add("ASSN_GUID", "ASSN_GUID")
            tableMapping.ColumnMappings.Add("TASK_GUID", "TASK_GUID")
            tableMapping.ColumnMappings.Add("RES_GUID", "RES_GUID")
            tableMapping.ColumnMappings.Add("change_flag", "change_flag")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ConstructionProject.My.MySettings.Default.FenbeNiaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT "& _
                "PROJ_ID, TASK_UID, RES_UID, PERIOD_ID, TD_START, TD_FINISH, ASSN_WORK, ASSN_ACT_WORK, ASSN_COST, ASSN_ACT_COST, ASSN_BASE_WORK, ASSN_BASE1_WORK, ASSN_BASE2_WORK, ASSN_BASE3_WORK, ASSN_BASE4_WORK, ASSN_BASE5_WORK, ASSN_BASE6_WORK, ASSN_BASE7_WORK, ASSN_BASE8_WORK, ASSN_BASE9_WORK, ASSN_BASE10_WORK, ASSN_BASE_COST, ASSN_BASE1_COST, ASSN_BASE2_COST, ASSN_BASE3_COST, ASSN_BASE4_COST, ASSN_BASE5_COST, ASSN_BASE6_COST, ASSN_BASE7_COST, ASSN_BASE8_COST, ASSN_BASE9_COST, ASSN_BASE10_COST, ASSN_PEAK_UNITS, ASSN_GUID, TASK_GUID, RES_GUID, change_flag"& _
                " FROM msp.TIMEPHASED_DATA WHERE (change_flag = 1) AND (PROJ_ID = @projID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@projID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByChange(ByVal projID As Global.System.Nullable(Of Integer)) As dsMSP.MSP_TIMEPHASED_DATADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (projID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(projID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dsMSP.MSP_TIMEPHASED_DATADataTable = New dsMSP.MSP_TIMEPHASED_DATADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
