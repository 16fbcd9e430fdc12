Namespace RLTableAdapters
    
    ' The adapter of the ASSIGNMENTS_RM_ByTaskGuid table: the assignments of one task, read by the
    ' procedure of the same name, as TASKS_RMTableAdapter reads the tasks.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ASSIGNMENTS_RM_ByTaskGuidTableAdapter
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
            tableMapping.DataSetTable = "ASSIGNMENTS_RM_ByTaskGuid"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("TASK_UID", "TASK_UID")
            tableMapping.ColumnMappings.Add("RES_UID", "RES_UID")
            tableMapping.ColumnMappings.Add("ASSN_GUID", "ASSN_GUID")
            tableMapping.ColumnMappings.Add("ASSN_START_DATE", "ASSN_START_DATE")
            tableMapping.ColumnMappings.Add("ASSN_FINISH_DATE", "ASSN_FINISH_DATE")
            tableMapping.ColumnMappings.Add("ASSN_WBS", "ASSN_WBS")
            tableMapping.ColumnMappings.Add("ASSN_TASK_NAME", "ASSN_TASK_NAME")
            tableMapping.ColumnMappings.Add("ASSN_SUMTASK_NAME", "ASSN_SUMTASK_NAME")
            tableMapping.ColumnMappings.Add("ASSN_RES_NAME", "ASSN_RES_NAME")
            tableMapping.ColumnMappings.Add("ASSN_OUTLINE_NUM", "ASSN_OUTLINE_NUM")
            tableMapping.ColumnMappings.Add("ASSN_PCT_WORK_COMP", "ASSN_PCT_WORK_COMP")
            tableMapping.ColumnMappings.Add("ASSN_ACT_START", "ASSN_ACT_START")
            tableMapping.ColumnMappings.Add("ASSN_ACT_FINISH", "ASSN_ACT_FINISH")
            tableMapping.ColumnMappings.Add("ASSN_WORK", "ASSN_WORK")
            tableMapping.ColumnMappings.Add("ASSN_ACT_WORK", "ASSN_ACT_WORK")
            tableMapping.ColumnMappings.Add("ASSN_REM_WORK", "ASSN_REM_WORK")
            tableMapping.ColumnMappings.Add("ASSN_COST", "ASSN_COST")
            tableMapping.ColumnMappings.Add("ASSN_COST1", "ASSN_COST1")
            tableMapping.ColumnMappings.Add("ASSN_COST2", "ASSN_COST2")
            tableMapping.ColumnMappings.Add("ASSN_COST3", "ASSN_COST3")
            tableMapping.ColumnMappings.Add("ASSN_COST4", "ASSN_COST4")
            tableMapping.ColumnMappings.Add("ASSN_COST5", "ASSN_COST5")
            tableMapping.ColumnMappings.Add("ASSN_COST6", "ASSN_COST6")
            tableMapping.ColumnMappings.Add("ASSN_COST7", "ASSN_COST7")
            tableMapping.ColumnMappings.Add("ASSN_COST8", "ASSN_COST8")
            tableMapping.ColumnMappings.Add("ASSN_COST9", "ASSN_COST9")
            tableMapping.ColumnMappings.Add("ASSN_COST10", "ASSN_COST10")
            tableMapping.ColumnMappings.Add("ASSN_FLAG1", "ASSN_FLAG1")
            tableMapping.ColumnMappings.Add("ASSN_FLAG2", "ASSN_FLAG2")
            tableMapping.ColumnMappings.Add("ASSN_FLAG3", "ASSN_FLAG3")
            tableMapping.ColumnMappings.Add("ASSN_FLAG4", "ASSN_FLAG4")
            tableMapping.ColumnMappings.Add("ASSN_FLAG5", "ASSN_FLAG5")
            tableMapping.ColumnMappings.Add("ASSN_FLAG6", "ASSN_FLAG6")
            tableMapping.ColumnMappings.Add("ASSN_FLAG7", "ASSN_FLAG7")
            tableMapping.ColumnMappings.Add("ASSN_FLAG8", "ASSN_FLAG8")
            tableMapping.ColumnMappings.Add("ASSN_FLAG9", "ASSN_FLAG9")
            tableMapping.ColumnMappings.Add("ASSN_FLAG10", "ASSN_FLAG10")
            tableMapping.ColumnMappings.Add("ASSN_NUM1", "ASSN_NUM1")
            tableMapping.ColumnMappings.Add("ASSN_NUM2", "ASSN_NUM2")
            tableMapping.ColumnMappings.Add("ASSN_NUM3", "ASSN_NUM3")
            tableMapping.ColumnMappings.Add("ASSN_NUM4", "ASSN_NUM4")
            tableMapping.ColumnMappings.Add("ASSN_NUM5", "ASSN_NUM5")
            tableMapping.ColumnMappings.Add("ASSN_NUM6", "ASSN_NUM6")
            tableMapping.ColumnMappings.Add("ASSN_NUM7", "ASSN_NUM7")
            tableMapping.ColumnMappings.Add("ASSN_NUM8", "ASSN_NUM8")
            tableMapping.ColumnMappings.Add("ASSN_NUM9", "ASSN_NUM9")
            tableMapping.ColumnMappings.Add("ASSN_NUM10", "ASSN_NUM10")
            tableMapping.ColumnMappings.Add("ASSN_NUM11", "ASSN_NUM11")
            tableMapping.ColumnMappings.Add("ASSN_NUM12", "ASSN_NUM12")
            tableMapping.ColumnMappings.Add("ASSN_NUM13", "ASSN_NUM13")
            tableMapping.ColumnMappings.Add("ASSN_NUM14", "ASSN_NUM14")
            tableMapping.ColumnMappings.Add("ASSN_NUM15", "ASSN_NUM15")
            tableMapping.ColumnMappings.Add("ASSN_NUM16", "ASSN_NUM16")
            tableMapping.ColumnMappings.Add("ASSN_NUM17", "ASSN_NUM17")
            tableMapping.ColumnMappings.Add("ASSN_NUM18", "ASSN_NUM18")
            tableMapping.ColumnMappings.Add("ASSN_NUM19", "ASSN_NUM19")
            tableMapping.ColumnMappings.Add("ASSN_NUM20", "ASSN_NUM20")
            tableMapping.ColumnMappings.Add("ASSN_DATE1", "ASSN_DATE1")
            tableMapping.ColumnMappings.Add("ASSN_DATE2", "ASSN_DATE2")
            tableMapping.ColumnMappings.Add("ASSN_DATE3", "ASSN_DATE3")
            tableMapping.ColumnMappings.Add("ASSN_DATE4", "ASSN_DATE4")
            tableMapping.ColumnMappings.Add("ASSN_DATE5", "ASSN_DATE5")
            tableMapping.ColumnMappings.Add("ASSN_DATE6", "ASSN_DATE6")
            tableMapping.ColumnMappings.Add("ASSN_DATE7", "ASSN_DATE7")
            tableMapping.ColumnMappings.Add("ASSN_DATE8", "ASSN_DATE8")
            tableMapping.ColumnMappings.Add("ASSN_DATE9", "ASSN_DATE9")
            tableMapping.ColumnMappings.Add("ASSN_DATE10", "ASSN_DATE10")
            tableMapping.ColumnMappings.Add("ASSN_TEXT1", "ASSN_TEXT1")
            tableMapping.ColumnMappings.Add("ASSN_TEXT2", "ASSN_TEXT2")
            tableMapping.ColumnMappings.Add("ASSN_TEXT3", "ASSN_TEXT3")
            tableMapping.ColumnMappings.Add("ASSN_TEXT4", "ASSN_TEXT4")
            tableMapping.ColumnMappings.Add("ASSN_TEXT5", "ASSN_TEXT5")
            tableMapping.ColumnMappings.Add("ASSN_TEXT6", "ASSN_TEXT6")
            tableMapping.ColumnMappings.Add("ASSN_TEXT7", "ASSN_TEXT7")
            tableMapping.ColumnMappings.Add("ASSN_TEXT8", "ASSN_TEXT8")
            tableMapping.ColumnMappings.Add("ASSN_TEXT9", "ASSN_TEXT9")
            tableMapping.ColumnMappings.Add("ASSN_TEXT10", "ASSN_TEXT10")
            tableMapping.ColumnMappings.Add("ASSN_TEXT11", "ASSN_TEXT11")
            tableMapping.ColumnMappings.Add("ASSN_TEXT12", "ASSN_TEXT12")
            tableMapping.ColumnMappings.Add("ASSN_TEXT13", "ASSN_TEXT13")
            tableMapping.ColumnMappings.Add("ASSN_TEXT14", "ASSN_TEXT14")
            tableMapping.ColumnMappings.Add("ASSN_TEXT15", "ASSN_TEXT15")
            tableMapping.ColumnMappings.Add("ASSN_TEXT16", "ASSN_TEXT16")
            tableMapping.ColumnMappings.Add("ASSN_TEXT17", "ASSN_TEXT17")
            tableMapping.ColumnMappings.Add("ASSN_TEXT18", "ASSN_TEXT18")
            tableMapping.ColumnMappings.Add("ASSN_TEXT19", "ASSN_TEXT19")
            tableMapping.ColumnMappings.Add("ASSN_TEXT20", "ASSN_TEXT20")
            tableMapping.ColumnMappings.Add("ASSN_BASE_START", "ASSN_BASE_START")
            tableMapping.ColumnMappings.Add("ASSN_BASE_FINISH", "ASSN_BASE_FINISH")
            tableMapping.ColumnMappings.Add("ASSN_BASE_WORK", "ASSN_BASE_WORK")
            tableMapping.ColumnMappings.Add("ASSN_BASE_COST", "ASSN_BASE_COST")
            tableMapping.ColumnMappings.Add("ASSN_NOTES", "ASSN_NOTES")
            tableMapping.ColumnMappings.Add("ASSN_UNITS", "ASSN_UNITS")
            tableMapping.ColumnMappings.Add("change_flag", "change_flag")
            tableMapping.ColumnMappings.Add("PROJ_ID1", "PROJ_ID1")
            tableMapping.ColumnMappings.Add("RES_UID1", "RES_UID1")
            tableMapping.ColumnMappings.Add("RES_GUID", "RES_GUID")
            tableMapping.ColumnMappings.Add("RES_ID", "RES_ID")
            tableMapping.ColumnMappings.Add("RES_NAME", "RES_NAME")
            tableMapping.ColumnMappings.Add("RES_RTYPE", "RES_RTYPE")
            tableMapping.ColumnMappings.Add("change_flag1", "change_flag1")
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
            Me._commandCollection(0).CommandText = "msp.ASSIGNMENTS_RM_ByTaskGuid"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_GUID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData(ByVal TASK_GUID As String) As RL.ASSIGNMENTS_RM_ByTaskGuidDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (TASK_GUID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(TASK_GUID,String)
            End If
            Dim dataTable As RL.ASSIGNMENTS_RM_ByTaskGuidDataTable = New RL.ASSIGNMENTS_RM_ByTaskGuidDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
