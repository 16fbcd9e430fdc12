Namespace RLTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TASKS_RMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TASKS_RM"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("TASK_UID", "TASK_UID")
            tableMapping.ColumnMappings.Add("TASK_ID", "TASK_ID")
            tableMapping.ColumnMappings.Add("TASK_PARENT_UID", "TASK_PARENT_UID")
            tableMapping.ColumnMappings.Add("TASK_GUID", "TASK_GUID")
            tableMapping.ColumnMappings.Add("TASK_START_DATE", "TASK_START_DATE")
            tableMapping.ColumnMappings.Add("TASK_FINISH_DATE", "TASK_FINISH_DATE")
            tableMapping.ColumnMappings.Add("TASK_WBS", "TASK_WBS")
            tableMapping.ColumnMappings.Add("TASK_NAME", "TASK_NAME")
            tableMapping.ColumnMappings.Add("TASK_RES_NAME", "TASK_RES_NAME")
            tableMapping.ColumnMappings.Add("TASK_OUTLINE_LEVEL", "TASK_OUTLINE_LEVEL")
            tableMapping.ColumnMappings.Add("TASK_OUTLINE_NUM", "TASK_OUTLINE_NUM")
            tableMapping.ColumnMappings.Add("TASK_PCT_COMP", "TASK_PCT_COMP")
            tableMapping.ColumnMappings.Add("TASK_PCT_WORK_COMP", "TASK_PCT_WORK_COMP")
            tableMapping.ColumnMappings.Add("TASK_PHY_PCT_COMP", "TASK_PHY_PCT_COMP")
            tableMapping.ColumnMappings.Add("TASK_ACT_START", "TASK_ACT_START")
            tableMapping.ColumnMappings.Add("TASK_ACT_FINISH", "TASK_ACT_FINISH")
            tableMapping.ColumnMappings.Add("TASK_WORK", "TASK_WORK")
            tableMapping.ColumnMappings.Add("TASK_ACT_WORK", "TASK_ACT_WORK")
            tableMapping.ColumnMappings.Add("TASK_REM_WORK", "TASK_REM_WORK")
            tableMapping.ColumnMappings.Add("TASK_DUR", "TASK_DUR")
            tableMapping.ColumnMappings.Add("TASK_ACT_DUR", "TASK_ACT_DUR")
            tableMapping.ColumnMappings.Add("TASK_REM_DUR", "TASK_REM_DUR")
            tableMapping.ColumnMappings.Add("TASK_FIXED_COST", "TASK_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_COST", "TASK_COST")
            tableMapping.ColumnMappings.Add("TASK_COST1", "TASK_COST1")
            tableMapping.ColumnMappings.Add("TASK_COST2", "TASK_COST2")
            tableMapping.ColumnMappings.Add("TASK_COST3", "TASK_COST3")
            tableMapping.ColumnMappings.Add("TASK_COST4", "TASK_COST4")
            tableMapping.ColumnMappings.Add("TASK_COST5", "TASK_COST5")
            tableMapping.ColumnMappings.Add("TASK_COST6", "TASK_COST6")
            tableMapping.ColumnMappings.Add("TASK_COST7", "TASK_COST7")
            tableMapping.ColumnMappings.Add("TASK_COST8", "TASK_COST8")
            tableMapping.ColumnMappings.Add("TASK_COST9", "TASK_COST9")
            tableMapping.ColumnMappings.Add("TASK_COST10", "TASK_COST10")
            tableMapping.ColumnMappings.Add("TASK_FLAG1", "TASK_FLAG1")
            tableMapping.ColumnMappings.Add("TASK_FLAG2", "TASK_FLAG2")
            tableMapping.ColumnMappings.Add("TASK_FLAG3", "TASK_FLAG3")
            tableMapping.ColumnMappings.Add("TASK_FLAG4", "TASK_FLAG4")
            tableMapping.ColumnMappings.Add("TASK_FLAG5", "TASK_FLAG5")
            tableMapping.ColumnMappings.Add("TASK_FLAG6", "TASK_FLAG6")
            tableMapping.ColumnMappings.Add("TASK_FLAG7", "TASK_FLAG7")
            tableMapping.ColumnMappings.Add("TASK_FLAG8", "TASK_FLAG8")
            tableMapping.ColumnMappings.Add("TASK_FLAG9", "TASK_FLAG9")
            tableMapping.ColumnMappings.Add("TASK_FLAG10", "TASK_FLAG10")
            tableMapping.ColumnMappings.Add("TASK_NUM1", "TASK_NUM1")
            tableMapping.ColumnMappings.Add("TASK_NUM2", "TASK_NUM2")
            tableMapping.ColumnMappings.Add("TASK_NUM3", "TASK_NUM3")
            tableMapping.ColumnMappings.Add("TASK_NUM4", "TASK_NUM4")
            tableMapping.ColumnMappings.Add("TASK_NUM5", "TASK_NUM5")
            tableMapping.ColumnMappings.Add("TASK_NUM6", "TASK_NUM6")
            tableMapping.ColumnMappings.Add("TASK_NUM7", "TASK_NUM7")
            tableMapping.ColumnMappings.Add("TASK_NUM8", "TASK_NUM8")
            tableMapping.ColumnMappings.Add("TASK_NUM9", "TASK_NUM9")
            tableMapping.ColumnMappings.Add("TASK_NUM10", "TASK_NUM10")
            tableMapping.ColumnMappings.Add("TASK_NUM11", "TASK_NUM11")
            tableMapping.ColumnMappings.Add("TASK_NUM12", "TASK_NUM12")
            tableMapping.ColumnMappings.Add("TASK_NUM13", "TASK_NUM13")
            tableMapping.ColumnMappings.Add("TASK_NUM14", "TASK_NUM14")
            tableMapping.ColumnMappings.Add("TASK_NUM15", "TASK_NUM15")
            tableMapping.ColumnMappings.Add("TASK_NUM16", "TASK_NUM16")
            tableMapping.ColumnMappings.Add("TASK_NUM17", "TASK_NUM17")
            tableMapping.ColumnMappings.Add("TASK_NUM18", "TASK_NUM18")
            tableMapping.ColumnMappings.Add("TASK_NUM19", "TASK_NUM19")
            tableMapping.ColumnMappings.Add("TASK_NUM20", "TASK_NUM20")
            tableMapping.ColumnMappings.Add("TASK_DATE1", "TASK_DATE1")
            tableMapping.ColumnMappings.Add("TASK_DATE2", "TASK_DATE2")
            tableMapping.ColumnMappings.Add("TASK_DATE3", "TASK_DATE3")
            tableMapping.ColumnMappings.Add("TASK_DATE4", "TASK_DATE4")
            tableMapping.ColumnMappings.Add("TASK_DATE5", "TASK_DATE5")
            tableMapping.ColumnMappings.Add("TASK_DATE6", "TASK_DATE6")
            tableMapping.ColumnMappings.Add("TASK_DATE7", "TASK_DATE7")
            tableMapping.ColumnMappings.Add("TASK_DATE8", "TASK_DATE8")
            tableMapping.ColumnMappings.Add("TASK_DATE9", "TASK_DATE9")
            tableMapping.ColumnMappings.Add("TASK_DATE10", "TASK_DATE10")
            tableMapping.ColumnMappings.Add("TASK_TEXT1", "TASK_TEXT1")
            tableMapping.ColumnMappings.Add("TASK_TEXT2", "TASK_TEXT2")
            tableMapping.ColumnMappings.Add("TASK_TEXT3", "TASK_TEXT3")
            tableMapping.ColumnMappings.Add("TASK_TEXT4", "TASK_TEXT4")
            tableMapping.ColumnMappings.Add("TASK_TEXT5", "TASK_TEXT5")
            tableMapping.ColumnMappings.Add("TASK_TEXT6", "TASK_TEXT6")
            tableMapping.ColumnMappings.Add("TASK_TEXT7", "TASK_TEXT7")
            tableMapping.ColumnMappings.Add("TASK_TEXT8", "TASK_TEXT8")
            tableMapping.ColumnMappings.Add("TASK_TEXT9", "TASK_TEXT9")
            tableMapping.ColumnMappings.Add("TASK_TEXT10", "TASK_TEXT10")
            tableMapping.ColumnMappings.Add("TASK_TEXT11", "TASK_TEXT11")
            tableMapping.ColumnMappings.Add("TASK_TEXT12", "TASK_TEXT12")
            tableMapping.ColumnMappings.Add("TASK_TEXT13", "TASK_TEXT13")
            tableMapping.ColumnMappings.Add("TASK_TEXT14", "TASK_TEXT14")
            tableMapping.ColumnMappings.Add("TASK_TEXT15", "TASK_TEXT15")
            tableMapping.ColumnMappings.Add("TASK_TEXT16", "TASK_TEXT16")
            tableMapping.ColumnMappings.Add("TASK_TEXT17", "TASK_TEXT17")
            tableMapping.ColumnMappings.Add("TASK_TEXT18", "TASK_TEXT18")
            tableMapping.ColumnMappings.Add("TASK_TEXT19", "TASK_TEXT19")
            tableMapping.ColumnMappings.Add("TASK_TEXT20", "TASK_TEXT20")
            tableMapping.ColumnMappings.Add("TASK_BASE_DUR", "TASK_BASE_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE_START", "TASK_BASE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE_FINISH", "TASK_BASE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE_WORK", "TASK_BASE_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE_COST", "TASK_BASE_COST")
            tableMapping.ColumnMappings.Add("TASK_DEADLINE", "TASK_DEADLINE")
            tableMapping.ColumnMappings.Add("TASK_NOTES", "TASK_NOTES")
            tableMapping.ColumnMappings.Add("TASK_IS_MILESTONE", "TASK_IS_MILESTONE")
            tableMapping.ColumnMappings.Add("TASK_IS_SUMMARY", "TASK_IS_SUMMARY")
            tableMapping.ColumnMappings.Add("TASK_IS_SUBPROJ", "TASK_IS_SUBPROJ")
            tableMapping.ColumnMappings.Add("change_flag", "change_flag")
            tableMapping.ColumnMappings.Add("PM_TASK_GUID", "PM_TASK_GUID")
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
            Me._commandCollection(0).CommandText = "msp.TASKS_RM"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As RL.TASKS_RMDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As RL.TASKS_RMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As RL.TASKS_RMDataTable = New RL.TASKS_RMDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
