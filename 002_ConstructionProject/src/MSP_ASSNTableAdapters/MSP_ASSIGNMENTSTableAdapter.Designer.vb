Option Strict Off
Option Explicit On

Namespace MSP_ASSNTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class MSP_ASSIGNMENTSTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.ConstructionProject.My.MySettings.Default.FenbeNiaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT" & vbCrLf & _
                "  PROJ_ID," & vbCrLf & "  TASK_UID," & vbCrLf & "  RES_UID," & vbCrLf & _
                "  TASK_GUID," & vbCrLf & "  RES_GUID," & vbCrLf & "  ASSN_GUID," & vbCrLf & _
                "  ASSN_START_DATE," & vbCrLf & "  ASSN_FINISH_DATE," & vbCrLf & "  ASSN_WBS," & vbCrLf & _
                "  ASSN_TASK_NAME," & vbCrLf & "  ASSN_SUMTASK_NAME," & vbCrLf & "  ASSN_RES_NAME," & vbCrLf & _
                "  ASSN_OUTLINE_NUM," & vbCrLf & "  ASSN_PCT_WORK_COMP," & vbCrLf & "  ASSN_ACT_START," & vbCrLf & _
                "  ASSN_ACT_FINISH," & vbCrLf & "  ASSN_WORK," & vbCrLf & "  ASSN_ACT_WORK," & vbCrLf & _
                "  ASSN_REM_WORK," & vbCrLf & "  ASSN_COST," & vbCrLf & _
                "  ASSN_COST1," & vbCrLf & "  ASSN_COST2," & vbCrLf & "  ASSN_COST3," & vbCrLf & _
                "  ASSN_COST4," & vbCrLf & "  ASSN_COST5," & vbCrLf & "  ASSN_COST6," & vbCrLf & _
                "  ASSN_COST7," & vbCrLf & "  ASSN_COST8," & vbCrLf & "  ASSN_COST9," & vbCrLf & _
                "  ASSN_COST10," & vbCrLf & _
                "  ASSN_FLAG1," & vbCrLf & "  ASSN_FLAG2," & vbCrLf & "  ASSN_FLAG3," & vbCrLf & _
                "  ASSN_FLAG4," & vbCrLf & "  ASSN_FLAG5," & vbCrLf & "  ASSN_FLAG6," & vbCrLf & _
                "  ASSN_FLAG7," & vbCrLf & "  ASSN_FLAG8," & vbCrLf & "  ASSN_FLAG9," & vbCrLf & _
                "  ASSN_FLAG10," & vbCrLf & "  ASSN_FLAG11," & vbCrLf & "  ASSN_FLAG12," & vbCrLf & _
                "  ASSN_FLAG13," & vbCrLf & "  ASSN_FLAG14," & vbCrLf & "  ASSN_FLAG15," & vbCrLf & _
                "  ASSN_FLAG16," & vbCrLf & "  ASSN_FLAG17," & vbCrLf & "  ASSN_FLAG18," & vbCrLf & _
                "  ASSN_FLAG19," & vbCrLf & "  ASSN_FLAG20," & vbCrLf & _
                "  ASSN_NUM1," & vbCrLf & "  ASSN_NUM2," & vbCrLf & "  ASSN_NUM3," & vbCrLf & _
                "  ASSN_NUM4," & vbCrLf & "  ASSN_NUM5," & vbCrLf & "  ASSN_NUM6," & vbCrLf & _
                "  ASSN_NUM7," & vbCrLf & "  ASSN_NUM8," & vbCrLf & "  ASSN_NUM9," & vbCrLf & _
                "  ASSN_NUM10," & vbCrLf & "  ASSN_NUM11," & vbCrLf & "  ASSN_NUM12," & vbCrLf & _
                "  ASSN_NUM13," & vbCrLf & "  ASSN_NUM14," & vbCrLf & "  ASSN_NUM15," & vbCrLf & _
                "  ASSN_NUM16," & vbCrLf & "  ASSN_NUM17," & vbCrLf & "  ASSN_NUM18," & vbCrLf & _
                "  ASSN_NUM19," & vbCrLf & "  ASSN_NUM20," & vbCrLf & _
                "  ASSN_DATE1," & vbCrLf & "  ASSN_DATE2," & vbCrLf & "  ASSN_DATE3," & vbCrLf & _
                "  ASSN_DATE4," & vbCrLf & "  ASSN_DATE5," & vbCrLf & "  ASSN_DATE6," & vbCrLf & _
                "  ASSN_DATE7," & vbCrLf & "  ASSN_DATE8," & vbCrLf & "  ASSN_DATE9," & vbCrLf & _
                "  ASSN_DATE10," & vbCrLf & _
                "  ASSN_TEXT1," & vbCrLf & "  ASSN_TEXT2," & vbCrLf & "  ASSN_TEXT3," & vbCrLf & _
                "  ASSN_TEXT4," & vbCrLf & "  ASSN_TEXT5," & vbCrLf & "  ASSN_TEXT6," & vbCrLf & _
                "  ASSN_TEXT7," & vbCrLf & "  ASSN_TEXT8," & vbCrLf & "  ASSN_TEXT9," & vbCrLf & _
                "  ASSN_TEXT10," & vbCrLf & "  ASSN_TEXT11," & vbCrLf & "  ASSN_TEXT12," & vbCrLf & _
                "  ASSN_TEXT13," & vbCrLf & "  ASSN_TEXT14," & vbCrLf & "  ASSN_TEXT15," & vbCrLf & _
                "  ASSN_TEXT16," & vbCrLf & "  ASSN_TEXT17," & vbCrLf & "  ASSN_TEXT18," & vbCrLf & _
                "  ASSN_TEXT19," & vbCrLf & "  ASSN_TEXT20," & vbCrLf & "  ASSN_TEXT21," & vbCrLf & _
                "  ASSN_TEXT22," & vbCrLf & "  ASSN_TEXT23," & vbCrLf & "  ASSN_TEXT24," & vbCrLf & _
                "  ASSN_TEXT25," & vbCrLf & "  ASSN_TEXT26," & vbCrLf & "  ASSN_TEXT27," & vbCrLf & _
                "  ASSN_TEXT28," & vbCrLf & "  ASSN_TEXT29," & vbCrLf & "  ASSN_TEXT30," & vbCrLf & _
                "  ASSN_BASE_START," & vbCrLf & "  ASSN_BASE_FINISH," & vbCrLf & "  ASSN_BASE_WORK," & vbCrLf & _
                "  ASSN_BASE1_WORK," & vbCrLf & "  ASSN_BASE2_WORK," & vbCrLf & "  ASSN_BASE3_WORK," & vbCrLf & _
                "  ASSN_BASE4_WORK," & vbCrLf & "  ASSN_BASE5_WORK," & vbCrLf & "  ASSN_BASE6_WORK," & vbCrLf & _
                "  ASSN_BASE7_WORK," & vbCrLf & "  ASSN_BASE8_WORK," & vbCrLf & "  ASSN_BASE9_WORK," & vbCrLf & _
                "  ASSN_BASE10_WORK," & vbCrLf & "  ASSN_BASE_COST," & vbCrLf & _
                "  ASSN_BASE1_COST," & vbCrLf & "  ASSN_BASE2_COST," & vbCrLf & "  ASSN_BASE3_COST," & vbCrLf & _
                "  ASSN_BASE4_COST," & vbCrLf & "  ASSN_BASE5_COST," & vbCrLf & "  ASSN_BASE6_COST," & vbCrLf & _
                "  ASSN_BASE7_COST," & vbCrLf & "  ASSN_BASE8_COST," & vbCrLf & "  ASSN_BASE9_COST," & vbCrLf & _
                "  ASSN_BASE10_COST," & vbCrLf & "  ASSN_NOTES," & vbCrLf & "  ASSN_UNITS," & vbCrLf & _
                "  change_flag" & vbCrLf & "FROM msp.ASSIGNMENTS WITH (NOLOCK)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ASSN_ACT_WORK, ASSN_UNITS, ASSN_WORK, PROJ_ID, RES_UID, TASK_UID, change_fl"& _ 
                "ag FROM msp.vASSIGNMENTS WHERE (change_flag = 1) AND (PROJ_ID = @projID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@projID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As MSP_ASSN.MSP_ASSIGNMENTSDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As MSP_ASSN.MSP_ASSIGNMENTSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MSP_ASSN.MSP_ASSIGNMENTSDataTable = New MSP_ASSN.MSP_ASSIGNMENTSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByChange(ByVal projID As Global.System.Nullable(Of Integer)) As MSP_ASSN.MSP_ASSIGNMENTSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (projID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(projID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As MSP_ASSN.MSP_ASSIGNMENTSDataTable = New MSP_ASSN.MSP_ASSIGNMENTSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As MSP_ASSN.MSP_ASSIGNMENTSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As MSP_ASSN) As Integer
            Return Me.Adapter.Update(dataSet, "MSP_ASSIGNMENTS")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
